Imports System.Net
Imports System.Net.Sockets

''' <summary>Books download directly, through the proxy, and through the download queue.</summary>
Public Class DownloadTests
    Inherits FormsTest

    ''' <summary>
    ''' Column 3 of the section grid is the download cell. One click there asks a single question
    ''' and saves the book to the chosen path, so the saved bytes must equal what the web server
    ''' returns for the book's address. Once the download finishes, the grid is enabled again and
    ''' both the progress bar and the cancel button are hidden.
    ''' </summary>
    <Test()> Public Sub DownloadCellAsksSavesAndDownloads()
        ChooseSection("Химия")
        Dim saved As String = SavePath("Общая химия.rar")
        Ui.Answer(DialogResult.Yes, saved)
        ClickCell(Main.DataGridView1, 0, 3)
        Ui.WaitUntil(Function() Main.StatusLabel.Text = "Загрузка завершена!")
        Assert.That(Ui.Said, Iz.EqualTo({"Запрос!|Загрузить файл: Общая химия.rar?"}))
        Assert.That(File.ReadAllBytes(saved), Iz.EqualTo(Served("http://reader-app.example/books/24/1.rar")))
        Assert.That(Main.DataGridView1.Enabled And Not Main.ProgressBar1.Visible And Not Main.ToolStripButton1.Visible)
    End Sub

    ''' <summary>
    ''' Column 1 holds the title. Clicking it only copies the row's title into the status label and
    ''' asks nothing.
    ''' </summary>
    <Test()> Public Sub ClickElsewhereInTheRowDoesNotDownload()
        ChooseSection("Химия")
        ClickCell(Main.DataGridView1, 0, 1)
        Assert.That(Main.StatusLabel.Text, Iz.EqualTo("01 Общая химия"))
        Assert.That(Ui.Said, Iz.Empty)
    End Sub

    ''' <summary>
    ''' The double-click path asks with the row's numbered title rather than a file name. Compare
    ''' this question with the one in DownloadCellAsksSavesAndDownloads.
    ''' </summary>
    <Test()> Public Sub DoubleClickDownloadsThroughTheProxy()
        UseProxy(8080)
        ChooseSection("Электронная библиотека фантастики")
        Dim saved As String = SavePath("Солярис.rar")
        Ui.Answer(DialogResult.Yes, saved)
        ' The cell is made current before the event is raised, as a real double-click would leave
        ' it, so the handler sees row 0.
        Main.DataGridView1.CurrentCell = Main.DataGridView1.Rows(0).Cells(1)
        Raise(Main.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        Ui.WaitUntil(Function() Main.StatusLabel.Text = "Загрузка завершена!")
        Assert.That(Ui.Said, Iz.EqualTo({"Запрос!|Загрузить файл: 01 Солярис?"}))
        Assert.That(File.ReadAllBytes(saved), Iz.EqualTo(Served("http://library.example/fantastika/1.zip")))
        ' A Via header in the main window's WebClient response shows that the request went through
        ' the proxy on port 8080.
        Assert.That(Main.WebClient.ResponseHeaders("Via"), Does.Contain("stand-in-proxy"))

        ' Unchecking the box on the same settings form switches the proxy off for the next
        ' download. The second download through the download cell must therefore come back without
        ' a Via header.
        GalleRen.My.Forms.frmProxy.CheckBox1.Checked = False
        Ui.Answer(DialogResult.Yes, SavePath("Солярис, снова.rar"))
        ClickCell(Main.DataGridView1, 0, 3)
        Ui.WaitUntil(Function() Main.StatusLabel.Text = "Загрузка завершена!")
        Assert.That(Main.WebClient.ResponseHeaders("Via"), Iz.Null, "the proxy is off")
    End Sub

    ''' <summary>
    ''' The listener is bound to port 0, so the system picks a free port. A background thread acts
    ''' as a proxy that refuses every request with 407 and records each Proxy-Authorization value.
    ''' That lets the test check that the typed login and password arrive as Basic credentials,
    ''' ASCII "reader:secret" base64-encoded after "Basic ".
    ''' </summary>
    <Test()> Public Sub ProxyGetsTheLoginAsTyped()
        Dim asking As New TcpListener(IPAddress.Loopback, 0)
        asking.Start()
        Dim logins As New List(Of String)
        ' IsBackground lets the test process end even while this thread is blocked in
        ' AcceptTcpClient.
        Dim proxy As New Threading.Thread(Sub() AskForLogin(asking, logins)) With {.IsBackground = True}
        proxy.Start()
        Try
            UseProxy(CType(asking.LocalEndpoint, IPEndPoint).Port)
            GalleRen.My.Forms.frmProxy.txtLogin.Text = "reader"
            GalleRen.My.Forms.frmProxy.txtPassword.Text = "secret"
            ChooseSection("Химия")
            Ui.Answer(DialogResult.Yes, SavePath("Общая химия.rar"), DialogResult.OK)
            ClickCell(Main.DataGridView1, 0, 3)
            ' The proxy never lets a request through, so the download ends with the not-finished
            ' status, and by then the credentials have been recorded.
            Ui.WaitUntil(Function() Main.StatusLabel.Text = "Загрузка не завершена!")
            ' The proxy thread also writes to logins, so the list is read under the same lock.
            SyncLock logins
                Assert.That(logins, Has.Member("Basic " & Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("reader:secret"))))
            End SyncLock
        Finally
            ' Stopping the listener makes the blocked AcceptTcpClient throw SocketException, which
            ' ends the loop in AskForLogin.
            asking.Stop()
        End Try
    End Sub

    ''' <summary>A proxy that asks every request for a login (407) and keeps the logins it is sent.</summary>
    Private Shared Sub AskForLogin(ByVal listener As TcpListener, ByVal logins As List(Of String))
        ' Content-Length 0 and Connection: close tell the client there is no body and that the
        ' connection will not be reused.
        Dim refusal As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 407 Proxy Authentication Required" & vbCrLf & "Proxy-Authenticate: Basic realm=""books""" & vbCrLf &
                                                             "Content-Length: 0" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        Try
            Do
                ' Each connection is closed by Using, so a client that sends again with
                ' credentials must open a new connection, which the next loop pass accepts.
                Using client As TcpClient = listener.AcceptTcpClient()
                    Dim request As New StreamReader(client.GetStream(), Text.Encoding.ASCII)
                    Dim line As String = request.ReadLine()
                    ' Headers are read up to the blank line that ends them; a Nothing from a
                    ' closed stream also ends the loop. Substring(21) drops the 21-character
                    ' "Proxy-Authorization: " prefix and keeps the scheme and credentials.
                    Do While Not String.IsNullOrEmpty(line)
                        If line.StartsWith("Proxy-Authorization: ") Then
                            SyncLock logins
                                logins.Add(line.Substring(21))
                            End SyncLock
                        End If
                        line = request.ReadLine()
                    Loop
                    ' The refusal is written only after the whole header block has been read.
                    client.GetStream().Write(refusal, 0, refusal.Length)
                End Using
            Loop
        Catch ex As SocketException
        End Try
    End Sub

    ''' <summary>
    ''' A port that is not a number fails the download before any connection is made. The error is
    ''' reported after the question, and the grid comes back enabled without the cancel button.
    ''' </summary>
    <Test()> Public Sub ProxyPortThatIsNoNumberIsReported()
        UseProxy(8080)
        GalleRen.My.Forms.frmProxy.TextBox2.Text = "восемь"
        ChooseSection("Химия")
        Ui.Answer(DialogResult.Yes, SavePath("Общая химия.rar"), DialogResult.OK)
        ClickCell(Main.DataGridView1, 0, 3)
        Assert.That(Ui.Said(1), Does.StartWith("Ошибка!|Ошибка: "))
        Assert.That(Main.DataGridView1.Enabled And Not Main.ToolStripButton1.Visible)
    End Sub

    ''' <summary>
    ''' Row 1 is selected whole before the menu item is used. Answering No, and answering Yes then
    ''' cancelling the save dialog, both lead to the cancelled status and leave the grid enabled.
    ''' </summary>
    <Test()> Public Sub AnsweringNoOrCancellingTheDialogCancels()
        ChooseSection("Химия")
        SelectRow(Main.DataGridView1, 1)
        Ui.Answer(DialogResult.No)
        Main.СкачатьКнигуToolStripMenuItem.PerformClick()
        Assert.That(Main.StatusLabel.Text, Iz.EqualTo("Отменено!"))
        Ui.Answer(DialogResult.Yes, DialogResult.Cancel)
        Main.СкачатьКнигуToolStripMenuItem.PerformClick()
        Assert.That(Main.StatusLabel.Text, Iz.EqualTo("Отменено!"))
        Assert.That(Main.DataGridView1.Enabled)
    End Sub

    ''' <summary>
    ''' Starting and stopping a listener leaves a local port on which nothing listens. The proxy
    ''' connection is refused, and the download reports that it did not finish.
    ''' </summary>
    <Test()> Public Sub FailedConnectionSaysTheDownloadDidNotFinish()
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        Dim port As Integer = CType(closed.LocalEndpoint, IPEndPoint).Port
        closed.Stop()
        UseProxy(port)
        ChooseSection("Химия")
        Ui.Answer(DialogResult.Yes, SavePath("Общая химия.rar"), DialogResult.OK)
        ClickCell(Main.DataGridView1, 0, 3)
        Ui.WaitUntil(Function() Main.StatusLabel.Text = "Загрузка не завершена!")
        Assert.That(Ui.Said(1), Does.StartWith("Ошибка!|Загрузка не завершена: "))
        Assert.That(Main.DataGridView1.Enabled)
    End Sub

    ''' <summary>
    ''' This listener is started but never accepts, so the connection hangs and the download is
    ''' still running when the cancel button is clicked. Cancelling ends with the not-finished
    ''' status and hides the button.
    ''' </summary>
    <Test()> Public Sub CancelStopsARunningDownload()
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Try
            UseProxy(CType(silent.LocalEndpoint, IPEndPoint).Port)
            ChooseSection("Химия")
            Ui.Answer(DialogResult.Yes, SavePath("Общая химия.rar"), DialogResult.OK)
            ClickCell(Main.DataGridView1, 0, 3)
            Assert.That(Main.ToolStripButton1.Visible, "the cancel button shows")
            Main.ToolStripButton1.PerformClick()
            Ui.WaitUntil(Function() Main.StatusLabel.Text = "Загрузка не завершена!")
            Assert.That(Main.ToolStripButton1.Visible, Iz.False)
        Finally
            ' The port is released in Finally even when an assertion fails.
            silent.Stop()
        End Try
    End Sub

End Class
