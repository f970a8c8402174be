<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNew))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.StatusLabel = New System.Windows.Forms.ToolStripLabel()
        Me.WCDownloadNew = New System.Net.WebClient()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.КодDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ДанныеDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.НазваниеDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Скачать = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.СкачатьКнигуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.СкопироватьВБуферToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЭкспортСсылокToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ДобавитьВЗагрузкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЗакрытьРазделToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BooksnewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NewDataSet = New GalleRen.newDataSet()
        Me.BooksnewTableAdapter = New GalleRen.newDataSetTableAdapters.booksnewTableAdapter()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BooksnewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.txtSearch, Me.StatusLabel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(634, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.REFBAR
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripButton1.Text = "Найти новые книги"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.exit2
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButton2.Text = "Закрыть"
        '
        'txtSearch
        '
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(200, 25)
        Me.txtSearch.Text = "Поиск по разделу..."
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 22)
        '
        'WCDownloadNew
        '
        Me.WCDownloadNew.BaseAddress = ""
        Me.WCDownloadNew.CachePolicy = Nothing
        Me.WCDownloadNew.Credentials = Nothing
        Me.WCDownloadNew.Encoding = CType(resources.GetObject("WCDownloadNew.Encoding"), System.Text.Encoding)
        Me.WCDownloadNew.Headers = CType(resources.GetObject("WCDownloadNew.Headers"), System.Net.WebHeaderCollection)
        Me.WCDownloadNew.QueryString = CType(resources.GetObject("WCDownloadNew.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WCDownloadNew.UseDefaultCredentials = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 434)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(634, 14)
        Me.ProgressBar1.TabIndex = 5
        Me.ProgressBar1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.КодDataGridViewTextBoxColumn, Me.ДанныеDataGridViewTextBoxColumn, Me.НазваниеDataGridViewTextBoxColumn, Me.Скачать})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.BooksnewBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(634, 409)
        Me.DataGridView1.TabIndex = 6
        '
        'КодDataGridViewTextBoxColumn
        '
        Me.КодDataGridViewTextBoxColumn.DataPropertyName = "Код"
        Me.КодDataGridViewTextBoxColumn.HeaderText = "Код"
        Me.КодDataGridViewTextBoxColumn.Name = "КодDataGridViewTextBoxColumn"
        Me.КодDataGridViewTextBoxColumn.ReadOnly = True
        Me.КодDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.КодDataGridViewTextBoxColumn.Visible = False
        '
        'ДанныеDataGridViewTextBoxColumn
        '
        Me.ДанныеDataGridViewTextBoxColumn.DataPropertyName = "Данные"
        Me.ДанныеDataGridViewTextBoxColumn.HeaderText = "Данные"
        Me.ДанныеDataGridViewTextBoxColumn.Name = "ДанныеDataGridViewTextBoxColumn"
        Me.ДанныеDataGridViewTextBoxColumn.ReadOnly = True
        Me.ДанныеDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ДанныеDataGridViewTextBoxColumn.Visible = False
        '
        'НазваниеDataGridViewTextBoxColumn
        '
        Me.НазваниеDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.НазваниеDataGridViewTextBoxColumn.DataPropertyName = "Название"
        Me.НазваниеDataGridViewTextBoxColumn.HeaderText = "Название"
        Me.НазваниеDataGridViewTextBoxColumn.Name = "НазваниеDataGridViewTextBoxColumn"
        Me.НазваниеDataGridViewTextBoxColumn.ReadOnly = True
        Me.НазваниеDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.НазваниеDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СкачатьКнигуToolStripMenuItem, Me.СкопироватьВБуферToolStripMenuItem, Me.ЭкспортСсылокToolStripMenuItem, Me.ДобавитьВЗагрузкиToolStripMenuItem, Me.ЗакрытьРазделToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(195, 136)
        '
        'СкачатьКнигуToolStripMenuItem
        '
        Me.СкачатьКнигуToolStripMenuItem.Image = My.Resources.Resources.saveHS
        Me.СкачатьКнигуToolStripMenuItem.Name = "СкачатьКнигуToolStripMenuItem"
        Me.СкачатьКнигуToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.СкачатьКнигуToolStripMenuItem.Text = "Скачать книгу"
        '
        'СкопироватьВБуферToolStripMenuItem
        '
        Me.СкопироватьВБуферToolStripMenuItem.Image = My.Resources.Resources.copycc
        Me.СкопироватьВБуферToolStripMenuItem.Name = "СкопироватьВБуферToolStripMenuItem"
        Me.СкопироватьВБуферToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.СкопироватьВБуферToolStripMenuItem.Text = "Скопировать в буфер"
        '
        'ЭкспортСсылокToolStripMenuItem
        '
        Me.ЭкспортСсылокToolStripMenuItem.Image = My.Resources.Resources.mc__winapp
        Me.ЭкспортСсылокToolStripMenuItem.Name = "ЭкспортСсылокToolStripMenuItem"
        Me.ЭкспортСсылокToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ЭкспортСсылокToolStripMenuItem.Text = "Извлечь ссылки"
        '
        'ДобавитьВЗагрузкиToolStripMenuItem
        '
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Image = My.Resources.Resources.Internet_Connections_1
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Name = "ДобавитьВЗагрузкиToolStripMenuItem"
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Text = "Добавить в загрузки"
        '
        'ЗакрытьРазделToolStripMenuItem
        '
        Me.ЗакрытьРазделToolStripMenuItem.Image = My.Resources.Resources.exit2
        Me.ЗакрытьРазделToolStripMenuItem.Name = "ЗакрытьРазделToolStripMenuItem"
        Me.ЗакрытьРазделToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ЗакрытьРазделToolStripMenuItem.Text = "Закрыть раздел"
        '
        'BooksnewBindingSource
        '
        Me.BooksnewBindingSource.DataMember = "booksnew"
        Me.BooksnewBindingSource.DataSource = Me.NewDataSet
        '
        'NewDataSet
        '
        Me.NewDataSet.DataSetName = "newDataSet"
        Me.NewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BooksnewTableAdapter
        '
        Me.BooksnewTableAdapter.ClearBeforeFill = True
        '
        'frmNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(634, 448)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Скачать новые книги"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BooksnewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewDataSet As GalleRen.newDataSet
    Friend WithEvents WCDownloadNew As System.Net.WebClient
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BooksnewTableAdapter As GalleRen.newDataSetTableAdapters.booksnewTableAdapter
    Friend WithEvents BooksnewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents КодDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ДанныеDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents НазваниеDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Скачать As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents СкачатьКнигуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СкопироватьВБуферToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЭкспортСсылокToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗакрытьРазделToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДобавитьВЗагрузкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
