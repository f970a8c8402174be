''' <summary>The download queue (DownloadList.opt and "Мои загрузки", frmDownloader).</summary>
Public Class QueueTests
    Inherits FormsTest

    ''' <summary>
    ''' The link prefix shared by the chemistry section's books; 1.rar and 2.rar follow it for rows
    ''' 0 and 1.
    ''' </summary>
    Private Const Chemistry As String = "http://reader-app.example/books/24/"

    ''' <summary>
    ''' Each row is selected whole, through its header, before the menu item adds it to the queue.
    ''' </summary>
    Private Sub QueueRows(ByVal ParamArray rows() As Integer)
        ChooseSection("Химия")
        For Each row As Integer In rows
            SelectRow(Main.DataGridView1, row)
            Main.ДобавитьВЗагрузкиToolStripMenuItem.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Read from disk on every use, so it reflects the latest rewrite.
    ''' </summary>
    Private ReadOnly Property Queue As String
        Get
            Return File.ReadAllText(Path.Combine(Folder, "DownloadList.opt"))
        End Get
    End Property

    ''' <summary>
    ''' Each entry is an empty line, the title and the link, each ended by LF. Rows 0 and 1
    ''' therefore give LF, title 1, LF, link 1, LF, then LF, title 2, LF, link 2, LF.
    ''' </summary>
    <Test()> Public Sub AddingAppendsTitleAndLinkToTheQueueFile()
        QueueRows(0, 1)
        Assert.That(Queue, Iz.EqualTo(vbLf & "01 Общая химия" & vbLf & Chemistry & "1.rar" & vbLf & vbLf & "02 Органическая химия" & vbLf & Chemistry & "2.rar" & vbLf))
    End Sub

    ''' <summary>
    ''' Each entry shows as title, link and a waiting status. Starting the queue downloads every
    ''' entry into MyDownloads under the link's file name, so 1.rar and 2.rar must match the served
    ''' bytes.
    ''' </summary>
    <Test()> Public Sub MyDownloadsDownloadsTheQueueIntoMyDownloads()
        QueueRows(0, 1)
        Main.btnShowDownloadForm.PerformClick()
        Dim downloader As GalleRen.frmDownloader = GalleRen.My.Forms.frmDownloader
        Assert.That(downloader.MdiParent, Iz.SameAs(Main))
        Assert.That(downloader.FileList.Items.Cast(Of ListViewItem)().Select(Function(item) item.Text & " " & item.SubItems(1).Text & " " & item.SubItems(2).Text),
                    Iz.EqualTo({"01 Общая химия " & Chemistry & "1.rar Ожидание", "02 Органическая химия " & Chemistry & "2.rar Ожидание"}))
        Assert.That(Main.DataGridView1.Visible Or Main.ToolBar.Visible Or Main.ToolStrip1.Visible, Iz.False)
        ' With this flag on, touching the list from the worker thread throws, so status updates
        ' must reach the UI thread properly. The flag is reset in Finally.
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            downloader.btnStartDownload.PerformClick()
            Ui.WaitUntil(Function() downloader.FileList.Items.Cast(Of ListViewItem)().All(Function(item) item.SubItems(2).Text = "Завершено!"))
        Finally
            Control.CheckForIllegalCrossThreadCalls = False
        End Try
        For Each number As String In {"1", "2"}
            Assert.That(File.ReadAllBytes(Path.Combine(Folder, "MyDownloads", number & ".rar")), Iz.EqualTo(Served(Chemistry & number & ".rar")))
        Next
        Assert.That(downloader.StatusDown.Text, Iz.EqualTo("Завершено!"))
    End Sub

    ''' <summary>
    ''' Deleting the selected entry removes it from the list and rewrites the queue file with what
    ''' remains. A second delete with nothing selected changes neither the list nor the file.
    ''' </summary>
    <Test()> Public Sub DeletingAnEntryRewritesTheQueueFile()
        QueueRows(0, 1)
        Main.btnShowDownloadForm.PerformClick()
        Dim downloader As GalleRen.frmDownloader = GalleRen.My.Forms.frmDownloader
        downloader.FileList.Items(0).Selected = True
        downloader.btnDelDownload.PerformClick()
        Assert.That(downloader.FileList.Items.Count, Iz.EqualTo(1))
        Assert.That(Queue, Iz.EqualTo(vbLf & "02 Органическая химия" & vbLf & Chemistry & "2.rar" & vbLf))
        downloader.btnDelDownload.PerformClick()
        Assert.That(downloader.FileList.Items.Count, Iz.EqualTo(1), "nothing is selected now")
        Assert.That(Queue, Iz.EqualTo(vbLf & "02 Органическая химия" & vbLf & Chemistry & "2.rar" & vbLf))
    End Sub

    ''' <summary>
    ''' An empty queue reports an error on every start, including the second.
    ''' </summary>
    <Test()> Public Sub StartOnAnEmptyQueueSaysWhyEachTime()
        Main.btnShowDownloadForm.PerformClick()
        Dim downloader As GalleRen.frmDownloader = GalleRen.My.Forms.frmDownloader
        Ui.Answer(DialogResult.OK, DialogResult.OK)
        For Each time As Integer In {1, 2}
            downloader.btnStartDownload.PerformClick()
            Ui.WaitUntil(Function() Ui.Said.Count = time)
        Next
        Assert.That(Ui.Said(1), Does.StartWith("Ошибка!|"))
    End Sub

    ''' <summary>
    ''' The listener accepts the first connection but never replies, so the first download keeps
    ''' running. A second start during that time must not open another connection. Closing the
    ''' accepted connection at the end of Using lets the entry reach finished.
    ''' </summary>
    <Test()> Public Sub StartWhileTheQueueRunsLeavesItAlone()
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        silent.Start()
        Try
            ' The queue file is written directly, with one entry pointing at the listener's port.
            File.WriteAllText(Path.Combine(Folder, "DownloadList.opt"), vbLf & "01 Общая химия" & vbLf & "http://127.0.0.1:" & CType(silent.LocalEndpoint, Net.IPEndPoint).Port & "/1.rar" & vbLf)
            Main.btnShowDownloadForm.PerformClick()
            Dim downloader As GalleRen.frmDownloader = GalleRen.My.Forms.frmDownloader
            downloader.btnStartDownload.PerformClick()
            ' Pending turns true once the download has connected.
            Ui.WaitUntil(Function() silent.Pending())
            Using first As Net.Sockets.TcpClient = silent.AcceptTcpClient()
                ' The worker is already idle while the download still runs, so the second start
                ' comes after the worker has finished.
                Ui.WaitUntil(Function() Not downloader.BackgroundWorker1.IsBusy)
                downloader.btnStartDownload.PerformClick()
                ' Two seconds gives the second start time to connect, if it were going to.
                Dim later As Date = Date.Now.AddSeconds(2)
                Ui.WaitUntil(Function() Date.Now > later)
                Assert.That(downloader.FileList.Items(0).SubItems(2).Text, Iz.EqualTo("загрузка"), "the first download still runs")
                Assert.That(silent.Pending(), Iz.False)
            End Using
            Ui.WaitUntil(Function() downloader.FileList.Items(0).SubItems(2).Text = "Завершено!")
        Finally
            silent.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' The close button brings back the main grid and both bars.
    ''' </summary>
    <Test()> Public Sub CloseGivesTheMainWindowItsGridAndBarsBack()
        QueueRows(0)
        Main.btnShowDownloadForm.PerformClick()
        GalleRen.My.Forms.frmDownloader.btnMeClose.PerformClick()
        Assert.That(Main.DataGridView1.Visible And Main.ToolBar.Visible And Main.ToolStrip1.Visible)
    End Sub

    ''' <summary>
    ''' Opening the downloads folder hands it onward to be opened, which throws Win32Exception in
    ''' this environment.
    ''' </summary>
    <Test()> Public Sub OpenDownloadsHandsTheFolderToTheDesktop()
        Main.btnShowDownloadForm.PerformClick()
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() GalleRen.My.Forms.frmDownloader.ToolStripButton1.PerformClick())
    End Sub

End Class
