''' <summary>
''' Checks for reg.txt beside the executable and, if present, shows MainForm and closes at once.
''' Otherwise it hosts frm_load as an MDI child and loads a remote banner into WebBrowser2. Timer1
''' then hands off to MainForm.
''' </summary>
Public Class banner
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        My.Forms.MainForm.Show()
        Me.Close()
    End Sub

    Private Sub banner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the file's existence matters; its contents are never read.
        If System.IO.File.Exists(Application.StartupPath & "\reg.txt") Then
            My.Forms.MainForm.Show()
            Me.Close()
        Else
            Dim f As New frm_load
            f.MdiParent = Me
            f.Show()
            Dim bannerUri As Uri = New Uri("http://banner-host.example/banner.txt")
            WebBrowser2.Url = bannerUri
        End If
    End Sub
    Private Sub WebBrowser2_DocumentCompleted1(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        ' The timer starts only after the page completes, so the countdown begins once the banner
        ' is visible.
        Timer1.Enabled = True
        WebBrowser2.Visible = True
    End Sub
    Private Sub WebBrowser2_DocumentTitleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser2.DocumentTitleChanged
        ' An exact title match skips the timer and opens MainForm immediately.
        If WebBrowser2.Document.Title = "Нет страницы для отображения" Then
            My.Forms.MainForm.Show()
            Me.Close()
        End If
    End Sub
End Class
