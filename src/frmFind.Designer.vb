<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFind
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание. Следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFind))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.txtSearchAll = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnFind = New System.Windows.Forms.ToolStripButton
        Me.StatusFind = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Данные = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Название = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Размер = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Скачать = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.СкачатьКнигуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.СкопироватьВБуферToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЭкспортСсылокToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЗакрытьПоискToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebClient = New System.Net.WebClient
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ДобавитьВЗагрузкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 429)
        Me.ProgressBar1.Maximum = 270
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(612, 14)
        Me.ProgressBar1.TabIndex = 0
        Me.ProgressBar1.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.txtSearchAll, Me.ToolStripSeparator1, Me.btnFind, Me.StatusFind, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(612, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'txtSearchAll
        '
        Me.txtSearchAll.Name = "txtSearchAll"
        Me.txtSearchAll.Size = New System.Drawing.Size(350, 25)
        Me.txtSearchAll.Text = "Поиск книг по всем разделам..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnFind
        '
        Me.btnFind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFind.Image = Global.GalleRen.My.Resources.Resources.search
        Me.btnFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(23, 22)
        Me.btnFind.Text = "Найти"
        '
        'StatusFind
        '
        Me.StatusFind.Name = "StatusFind"
        Me.StatusFind.Size = New System.Drawing.Size(0, 22)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.GalleRen.My.Resources.Resources.exit2
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButton1.Text = "Закрыть"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Данные, Me.Название, Me.Размер, Me.Скачать})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(612, 404)
        Me.DataGridView1.TabIndex = 3
        Me.DataGridView1.Visible = False
        '
        'Данные
        '
        Me.Данные.HeaderText = "Данные"
        Me.Данные.Name = "Данные"
        Me.Данные.ReadOnly = True
        Me.Данные.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Данные.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Данные.Visible = False
        '
        'Название
        '
        Me.Название.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Название.HeaderText = "Название"
        Me.Название.Name = "Название"
        Me.Название.ReadOnly = True
        Me.Название.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Название.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Размер
        '
        Me.Размер.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Размер.HeaderText = "Размер"
        Me.Размер.Name = "Размер"
        Me.Размер.ReadOnly = True
        Me.Размер.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Размер.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Размер.Width = 53
        '
        'Скачать
        '
        Me.Скачать.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Скачать.HeaderText = "Скачать"
        Me.Скачать.Name = "Скачать"
        Me.Скачать.ReadOnly = True
        Me.Скачать.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Скачать.Text = "Скачать"
        Me.Скачать.UseColumnTextForButtonValue = True
        Me.Скачать.Width = 55
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СкачатьКнигуToolStripMenuItem, Me.СкопироватьВБуферToolStripMenuItem, Me.ЭкспортСсылокToolStripMenuItem, Me.ДобавитьВЗагрузкиToolStripMenuItem, Me.ЗакрытьПоискToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(195, 136)
        '
        'СкачатьКнигуToolStripMenuItem
        '
        Me.СкачатьКнигуToolStripMenuItem.Image = Global.GalleRen.My.Resources.Resources.saveHS
        Me.СкачатьКнигуToolStripMenuItem.Name = "СкачатьКнигуToolStripMenuItem"
        Me.СкачатьКнигуToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.СкачатьКнигуToolStripMenuItem.Text = "Скачать книгу"
        '
        'СкопироватьВБуферToolStripMenuItem
        '
        Me.СкопироватьВБуферToolStripMenuItem.Image = Global.GalleRen.My.Resources.Resources.copycc
        Me.СкопироватьВБуферToolStripMenuItem.Name = "СкопироватьВБуферToolStripMenuItem"
        Me.СкопироватьВБуферToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.СкопироватьВБуферToolStripMenuItem.Text = "Скопировать в буфер"
        '
        'ЭкспортСсылокToolStripMenuItem
        '
        Me.ЭкспортСсылокToolStripMenuItem.Image = Global.GalleRen.My.Resources.Resources.mc__winapp
        Me.ЭкспортСсылокToolStripMenuItem.Name = "ЭкспортСсылокToolStripMenuItem"
        Me.ЭкспортСсылокToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ЭкспортСсылокToolStripMenuItem.Text = "Извлечь ссылки"
        '
        'ЗакрытьПоискToolStripMenuItem
        '
        Me.ЗакрытьПоискToolStripMenuItem.Image = Global.GalleRen.My.Resources.Resources.exit2
        Me.ЗакрытьПоискToolStripMenuItem.Name = "ЗакрытьПоискToolStripMenuItem"
        Me.ЗакрытьПоискToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ЗакрытьПоискToolStripMenuItem.Text = "Закрыть поиск"
        '
        'WebClient
        '
        Me.WebClient.BaseAddress = ""
        Me.WebClient.CachePolicy = Nothing
        Me.WebClient.Encoding = CType(resources.GetObject("WebClient.Encoding"), System.Text.Encoding)
        Me.WebClient.Headers = CType(resources.GetObject("WebClient.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient.Proxy = Nothing
        Me.WebClient.QueryString = CType(resources.GetObject("WebClient.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient.UseDefaultCredentials = True
        '
        'SaveFile
        '
        Me.SaveFile.Filter = "Архив RAR|*.rar"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'ДобавитьВЗагрузкиToolStripMenuItem
        '
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Image = Global.GalleRen.My.Resources.Resources.Internet_Connections_1
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Name = "ДобавитьВЗагрузкиToolStripMenuItem"
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Text = "Добавить в загрузки"
        '
        'frmFind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(612, 443)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Поиск книг по всем разделам"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtSearchAll As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusFind As System.Windows.Forms.ToolStripLabel
    Friend WithEvents WebClient As System.Net.WebClient
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Данные As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Название As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Размер As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Скачать As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents СкачатьКнигуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СкопироватьВБуферToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЭкспортСсылокToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗакрытьПоискToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДобавитьВЗагрузкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
