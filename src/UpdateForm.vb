''' <summary>
''' Checks for a program update and installs it, first when the form loads and again whenever
''' Button1 is clicked, both running the same sequence. A text file is downloaded synchronously; if
''' it is non-empty it is shown in a Yes/No box, and Yes starts an asynchronous download of the
''' installer into the application's startup folder. The WebClient1 event handlers then drive the
''' progress bar and labels, and on successful completion launch the installer and end this process.
''' Whether a proxy is used, and its host, port, login and password, are read from the controls of
''' frmProxy at the moment each check runs.
''' </summary>
Public Class UpdateForm


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' WebClient allows only one operation at a time, so a click during a running download is
        ' ignored instead of letting a second request throw.
        If WebClient1.IsBusy Then Exit Sub
        Try
            ' Exactly one of the two blocks runs, chosen by the proxy checkbox; the unchecked case
            ' uses WebClient1's current Proxy setting.
            If frmProxy.CheckBox1.Checked = False Then
                Dim strAddress As String
                Dim WebPath As String
                Label1.Text = "Поиск сервера..."
                strAddress = "http://updates.example/update.ini"

                WebPath = "http://updates.example/setup.exe"
                Dim updateText As String
                ' DownloadString blocks the UI thread until the text arrives; network errors jump
                ' to the outer Catch, which reports them and marks the update as not finished.
                updateText = WebClient1.DownloadString(strAddress)
                Me.Enabled = True
                ' An empty update text means there is nothing to install, so the method stops
                ' before any installer download is attempted.
                If updateText = "" Then
                    MsgBox("Обновлений нет", MsgBoxStyle.Information, "Информация.")
                    Exit Sub
                End If

                Dim url As New Uri(WebPath)
                Label1.Text = "Запрос потверждения!"
                ' The downloaded text itself is the message body, so the server's note is what the
                ' user confirms; only Yes proceeds.
                If MsgBox(updateText, MsgBoxStyle.YesNo, "Загрузить обновления?") = vbYes Then
                    Label1.Text = "Соединение с сервером..."
                    Try
                        ' The call returns at once; the file is written to gallerensetup.exe
                        ' beside the executable, and progress and completion arrive through the
                        ' WebClient1 event handlers below.
                        WebClient1.DownloadFileAsync(url, Application.StartupPath & "\gallerensetup.exe")
                        Label1.Text = "Идет загрузка... ждите..."
                    Catch urlFormatEx As UriFormatException
                        MessageBox.Show(urlFormatEx.Message, "Ошибка!")
                        ' On this path the label shows the full exception text, not just its
                        ' message.
                        Label1.Text = urlFormatEx.ToString
                    End Try
                Else
                    Label1.Text = "Обновление не завершено!"
                End If

            End If

            If frmProxy.CheckBox1.Checked = True Then
                Dim strAddress As String
                Dim WebPath As String
                Label1.Text = "Поиск сервера..."
                strAddress = "http://updates.example/update.ini"

                WebPath = "http://updates.example/setup.exe"
                Dim updateText As String
                ' CInt converts the port text, for example "8080" becomes 8080; non-numeric text
                ' such as "abc" throws, and the outer Catch reports it before any request is made.
                Dim PORTINT = CInt(frmProxy.TextBox2.Text)
                Dim wCred As New System.Net.NetworkCredential
                Dim wProxy As New System.Net.WebProxy(frmProxy.TextBox1.Text, PORTINT)
                wCred.UserName = frmProxy.txtLogin.Text
                wCred.Password = frmProxy.txtPassword.Text
                ' The proxy stays assigned to WebClient1, so the later asynchronous installer
                ' download also goes through it.
                WebClient1.Proxy = wProxy
                ' Credentials are attached to the WebProxy object just assigned, so they
                ' authenticate to the proxy, not to the update server.
                WebClient1.Proxy.Credentials = wCred
                updateText = WebClient1.DownloadString(strAddress)
                If updateText = "" Then
                    MsgBox("Обновлений нет", MsgBoxStyle.Information, "Информация.")
                    Exit Sub
                End If

                Dim url As New Uri(WebPath)
                Label1.Text = "Запрос потверждения!"
                If MsgBox(updateText, MsgBoxStyle.YesNo, "Загрузить обновления?") = vbYes Then
                    Label1.Text = "Соединение с сервером..."
                    Try
                        WebClient1.DownloadFileAsync(url, Application.StartupPath & "\gallerensetup.exe")
                        Label1.Text = "Идет загрузка... ждите..."
                    Catch urlFormatEx As UriFormatException
                        MessageBox.Show(urlFormatEx.Message, "Ошибка!")
                    End Try
                Else
                    Label1.Text = "Обновление не завершено!"
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Ошибка!")
            Label1.Text = "Обновление не завершено!"
        End Try

    End Sub

    Private Sub WebClient1_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WebClient1.DownloadFileCompleted
        ' The bar is reset whether the download succeeded, failed or was cancelled.
        ProgressBar1.Value = 0
        ' The installer starts only once its file is whole and closed.
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Ошибка!")
            Label1.Text = "Обновление не завершено!"
        ElseIf Not e.Cancelled Then
            Label1.Text = "Завершено! Запуск установки..."
            ' Shell starts the installer without waiting for it, and End then terminates this
            ' process at once.
            Shell(Application.StartupPath & "\gallerensetup.exe", AppWinStyle.MinimizedFocus, False)
            End
        End If
    End Sub

    Private Sub WebClient1_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles WebClient1.DownloadProgressChanged
        ' Disabling Button1 during the download keeps further clicks from starting another check.
        Button1.Enabled = False
        ProgressBar1.Value = e.ProgressPercentage
        Dim kbReceived As Double
        ' Int floors the kilobyte value: 1536000 bytes gives 1500, and 1500 bytes gives 1.
        kbReceived = Int(e.BytesReceived / 1024)
        Dim kbTotal As Double

        ' When the server sends no length, TotalBytesToReceive is -1, and Int(-1/1024) floors to
        ' -1, so the label shows "-1".
        kbTotal = Int(e.TotalBytesToReceive / 1024)

        lbStatus.Text = "Идет загрузка программы ждите... Загружено " & kbReceived.ToString & " Кб. из " & kbTotal.ToString & " Кб."

        Me.Text = "Состояние загрузки: " & e.ProgressPercentage.ToString & "%"
    End Sub

    Private Sub UpdateForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Cancelling a running download makes DownloadFileCompleted fire with Cancelled set, so
        ' the installer is not started after the form is gone.
        WebClient1.CancelAsync()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the same update check automatically when the form opens, without the IsBusy guard that
    ''' Button1 has.
    ''' </summary>
    Private Sub UpdateForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If frmProxy.CheckBox1.Checked = False Then
                Dim strAddress As String
                Dim WebPath As String
                Label1.Text = "Поиск сервера..."
                strAddress = "http://updates.example/update.ini"

                WebPath = "http://updates.example/setup.exe"
                Dim updateText As String
                updateText = WebClient1.DownloadString(strAddress)
                Me.Enabled = True
                If updateText = "" Then
                    MsgBox("Обновлений нет", MsgBoxStyle.Information, "Информация.")
                    Exit Sub
                End If

                Dim url As New Uri(WebPath)
                Label1.Text = "Запрос потверждения!"
                If MsgBox(updateText, MsgBoxStyle.YesNo, "Загрузить обновления?") = vbYes Then
                    Label1.Text = "Соединение с сервером..."
                    Try
                        WebClient1.DownloadFileAsync(url, Application.StartupPath & "\gallerensetup.exe")
                        Label1.Text = "Идет загрузка... ждите..."
                    Catch urlFormatEx As UriFormatException
                        MessageBox.Show(urlFormatEx.Message, "Ошибка!")
                        Label1.Text = urlFormatEx.ToString
                    End Try
                Else
                    Label1.Text = "Обновление не завершено!"
                End If

            End If

            If frmProxy.CheckBox1.Checked = True Then
                Dim strAddress As String
                Dim WebPath As String
                Label1.Text = "Поиск сервера..."
                strAddress = "http://updates.example/update.ini"

                WebPath = "http://updates.example/setup.exe"
                Dim updateText As String
                ' As in the click handler, a non-numeric port throws here and is reported by the
                ' outer Catch.
                Dim PORTINT = CInt(frmProxy.TextBox2.Text)
                Dim wCred As New System.Net.NetworkCredential
                Dim wProxy As New System.Net.WebProxy(frmProxy.TextBox1.Text, PORTINT)
                wCred.UserName = frmProxy.txtLogin.Text
                wCred.Password = frmProxy.txtPassword.Text
                WebClient1.Proxy = wProxy
                WebClient1.Proxy.Credentials = wCred
                updateText = WebClient1.DownloadString(strAddress)
                If updateText = "" Then
                    MsgBox("Обновлений нет", MsgBoxStyle.Information, "Информация.")
                    Exit Sub
                End If

                Dim url As New Uri(WebPath)
                Label1.Text = "Запрос потверждения!"
                If MsgBox(updateText, MsgBoxStyle.YesNo, "Загрузить обновления?") = vbYes Then
                    Label1.Text = "Соединение с сервером..."
                    Try
                        WebClient1.DownloadFileAsync(url, Application.StartupPath & "\gallerensetup.exe")
                        Label1.Text = "Идет загрузка... ждите..."
                    Catch urlFormatEx As UriFormatException
                        MessageBox.Show(urlFormatEx.Message, "Ошибка!")
                    End Try
                Else
                    Label1.Text = "Обновление не завершено!"
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Ошибка!")
            Label1.Text = "Обновление не завершено!"
        End Try

    End Sub
End Class
