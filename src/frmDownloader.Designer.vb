<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDownloader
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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDownloader))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnStartDownload = New System.Windows.Forms.ToolStripButton()
        Me.btnDelDownload = New System.Windows.Forms.ToolStripButton()
        Me.btnMeClose = New System.Windows.Forms.ToolStripButton()
        Me.StatusTop = New System.Windows.Forms.ToolStripLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.StatusDown = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FileList = New System.Windows.Forms.ListView()
        Me.FileName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FileLink = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FileStatus = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnStartDownload, Me.btnDelDownload, Me.ToolStripButton1, Me.btnMeClose, Me.StatusTop})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(653, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnStartDownload
        '
        Me.btnStartDownload.Image = Global.GalleRen.My.Resources.Resources.saveHS
        Me.btnStartDownload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStartDownload.Name = "btnStartDownload"
        Me.btnStartDownload.Size = New System.Drawing.Size(110, 22)
        Me.btnStartDownload.Text = "Начать загрузку"
        '
        'btnDelDownload
        '
        Me.btnDelDownload.Image = Global.GalleRen.My.Resources.Resources.Delete
        Me.btnDelDownload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelDownload.Name = "btnDelDownload"
        Me.btnDelDownload.Size = New System.Drawing.Size(116, 22)
        Me.btnDelDownload.Text = "Удалить загрузку"
        '
        'btnMeClose
        '
        Me.btnMeClose.Image = Global.GalleRen.My.Resources.Resources.Stop_Complete
        Me.btnMeClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMeClose.Name = "btnMeClose"
        Me.btnMeClose.Size = New System.Drawing.Size(144, 22)
        Me.btnMeClose.Text = "Закрыть и остановить"
        '
        'StatusTop
        '
        Me.StatusTop.Name = "StatusTop"
        Me.StatusTop.Size = New System.Drawing.Size(0, 22)
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "cat.png")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.StatusDown})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 426)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusStrip1.Size = New System.Drawing.Size(653, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(250, 16)
        Me.ToolStripProgressBar1.Step = 1
        '
        'StatusDown
        '
        Me.StatusDown.Name = "StatusDown"
        Me.StatusDown.Size = New System.Drawing.Size(0, 17)
        '
        'FileList
        '
        Me.FileList.AllowColumnReorder = True
        Me.FileList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FileName, Me.FileLink, Me.FileStatus})
        Me.FileList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FileList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.FileList.Location = New System.Drawing.Point(0, 25)
        Me.FileList.Name = "FileList"
        Me.FileList.Size = New System.Drawing.Size(653, 401)
        Me.FileList.StateImageList = Me.ImageList1
        Me.FileList.TabIndex = 3
        Me.FileList.UseCompatibleStateImageBehavior = False
        Me.FileList.View = System.Windows.Forms.View.Details
        '
        'FileName
        '
        Me.FileName.Text = "Имя файла"
        Me.FileName.Width = 500
        '
        'FileLink
        '
        Me.FileLink.Text = "Ссылка"
        Me.FileLink.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FileLink.Width = 150
        '
        'FileStatus
        '
        Me.FileStatus.Text = "Состояние"
        Me.FileStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FileStatus.Width = 150
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.GalleRen.My.Resources.Resources.fff
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripButton1.Text = "Открыть загрузки"
        '
        'frmDownloader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 448)
        Me.Controls.Add(Me.FileList)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDownloader"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Мои загрузки"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnStartDownload As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnMeClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelDownload As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusDown As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FileList As System.Windows.Forms.ListView
    Friend WithEvents FileName As System.Windows.Forms.ColumnHeader
    Friend WithEvents FileLink As System.Windows.Forms.ColumnHeader
    Friend WithEvents FileStatus As System.Windows.Forms.ColumnHeader
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusTop As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
