' Shows the download queue stored in DownloadList.opt as rows, each with a name, a link and a
' status, and downloads the rows one after another into the MyDownloads folder under the program's
' folder. Opening the window loads the file and hides parts of MainForm, and closing it shows them
' again. The start button runs a background worker that starts the first download on the window's
' thread. Each completion handler then starts the next row, so n walks the rows in order. Deleting
' a row rewrites the whole file from the rows that remain.
Imports System.IO
Public Class frmDownloader
    ''' <summary>
    ''' Index of the row being downloaded. The progress and completion handlers both read it, and
    ''' the completion handler advances it.
    ''' </summary>
    Dim n As Integer
    Dim DownloadStatus As Boolean

    ''' <summary>
    ''' Undoes the hiding done on load, except that the grid stays hidden when it has no rows.
    ''' </summary>
    Private Sub frmDownloader_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MainForm.DataGridView1.Rows.Count = 0 Then
            MainForm.DataGridView1.Visible = False
        Else : MainForm.DataGridView1.Visible = True
        End If

        MainForm.ToolBar.Visible = True
        MainForm.ToolStrip1.Visible = True
        MainForm.СкачатьНовинкиToolStripMenuItem.Visible = True
        MainForm.ПоискКнигВИнтернетеToolStripMenuItem.Visible = True
        MainForm.ToolStripMenuItem1.Visible = True
    End Sub

    Private Sub frmDownloader_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The file holds three lines per row: one line that is skipped, the name, then the link.
        ' The delete button writes the file in that same form.
        Dim sr As New StreamReader(Application.StartupPath & "\DownloadList.opt")

        Try
            Dim z As Integer
            For z = 0 To FileList.Items.Count
                FileList.Items.Remove(FileList.Items.Item(z))
            Next
        Catch ex As Exception
        End Try

        ' Each pass reads one group of three lines and gives the new row the status "Ожидание" and
        ' state image 0. A file written as two groups yields two rows.
        Do
            sr.ReadLine()
            FileList.Items.Add(sr.ReadLine)
            FileList.Items(FileList.Items.Count - 1).SubItems.Add(sr.ReadLine)
            FileList.Items(FileList.Items.Count - 1).SubItems.Add("Ожидание")
            FileList.Items(FileList.Items.Count - 1).StateImageIndex = 0
        Loop Until sr.EndOfStream = True
        sr.Close()
        Me.WindowState = FormWindowState.Maximized
        MainForm.DataGridView1.Visible = False
        MainForm.ToolBar.Visible = False
        MainForm.ToolStrip1.Visible = False
        MainForm.СкачатьНовинкиToolStripMenuItem.Visible = False
        MainForm.ПоискКнигВИнтернетеToolStripMenuItem.Visible = False
        MainForm.ToolStripMenuItem1.Visible = False

        ' Reopens the file to read only its first line, then removes rows whose name equals that
        ' line.
        Dim dsr As New StreamReader(Application.StartupPath & "\DownloadList.opt")
        Try
            Dim aline As String
            aline = dsr.ReadLine
            Dim i As Integer
            For i = 0 To FileList.Items.Count
                If FileList.Items.Item(i).Text = aline Then
                    FileList.Items.Item(i).Remove()
                End If
            Next
        Catch ex As Exception
        End Try
        ' The loop above always ends by its exception, so the file is closed here, where the
        ' delete button's rewrite can open it again.
        dsr.Close()

    End Sub

    Private Sub btnStartDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartDownload.Click

        Try
            ' A click while the queue downloads is ignored; DownloadStatus is cleared when the
            ' chain of downloads ends or fails.
            If DownloadStatus Then Exit Sub
            DownloadStatus = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each progress report of the current download. The bottom status shows row n's name
    ''' and percent, and the top status shows kilobytes truncated by Int; for example, 1,536,000 of
    ''' 3,072,000 bytes reads 1500 Кб. / 3000 Кб.
    ''' </summary>
    Private Sub OnDownloadProgressChanged(ByVal sender As Object, ByVal e As Pantheon.Software.Networking.FileDownloadProgressChangedEventArgs)

        StatusDown.Text = "Идет загрузка: " & FileList.Items(n).Text & " Завершено: " & e.ProgressPercentage.ToString & "%"
        StatusTop.Text = "Загрузка...  Скачано: " & Int(e.BytesReceived / 1024).ToString & " Кб. / " & Int(e.TotalBytesToReceive / 1024).ToString & " Кб."
        Me.ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Value = e.ProgressPercentage
    End Sub

    ''' <summary>
    ''' Marks row n finished, moves n to the next row and starts that row's download with these same
    ''' two handlers attached, so each completion triggers the next. With three rows, completions
    ''' move n from 0 to 1, from 1 to 2 and from 2 to 3. At 3 the row count is reached, and
    ''' DownloadStatus is cleared so the start button can run again.
    ''' </summary>
    Private Sub OnDownloadCompleted(ByVal sender As Object, ByVal e As Pantheon.Software.Networking.FileDownloadCompletedEventArgs)

        ToolStripProgressBar1.Visible = False
        FileList.Items(n).SubItems(2).Text = "Завершено!"
        FileList.Items(n).ToolTipText = "Завершено!"
        MainForm.ProgressBar1.Visible = False
        n = n + 1
        If n <> FileList.Items.Count Then
            FileList.Items(n).SubItems(2).Text = "соединение"
            ' If the next row's link is not a valid URI or the download fails to start, the error
            ' is shown. The chain then stops, and that row keeps the "соединение" status.
            Try
                Dim theFileDownloader As Pantheon.Software.Networking.FileDownloader
                Dim theUri As System.Uri = _
                  New System.Uri(FileList.Items(n).SubItems(1).Text)
                Dim theDownloadFolder As String = Application.StartupPath & "\MyDownloads\"
                Dim fname As String = FileList.Items(n).Text

                theFileDownloader = New Pantheon.Software.Networking.FileDownloader()
                theFileDownloader.Proxy = System.Net.WebRequest.DefaultWebProxy
                theFileDownloader.Credentials = _
                  System.Net.CredentialCache.DefaultCredentials
                AddHandler theFileDownloader.DownloadCompleted, AddressOf OnDownloadCompleted
                AddHandler theFileDownloader.DownloadProgressChanged, AddressOf OnDownloadProgressChanged
                theFileDownloader.Download(theUri, theDownloadFolder)
                FileList.Items(n).SubItems(2).Text = "загрузка"
            Catch ex As Exception
                DownloadStatus = False
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Ошибка!")
            End Try
        Else
            DownloadStatus = False
        End If
        StatusDown.Text = "Завершено!"
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The list belongs to the window's thread, so the first download starts there; its
        ' events, and the downloads that follow, then arrive there too.
        Me.Invoke(Sub()
                      ' Each start begins again from the first row, whatever rows finished in an
                      ' earlier run.
                      n = 0
                      FileList.Items(n).SubItems(2).Text = "cоединение"
                      Dim theFileDownloader As Pantheon.Software.Networking.FileDownloader
                      Dim theUri As System.Uri = _
                        New System.Uri(FileList.Items(n).SubItems(1).Text)
                      Dim theDownloadFolder As String = Application.StartupPath & "\MyDownloads\"

                      theFileDownloader = New Pantheon.Software.Networking.FileDownloader()
                      theFileDownloader.Proxy = System.Net.WebRequest.DefaultWebProxy
                      theFileDownloader.Credentials = _
                        System.Net.CredentialCache.DefaultCredentials
                      AddHandler theFileDownloader.DownloadCompleted, AddressOf OnDownloadCompleted
                      AddHandler theFileDownloader.DownloadProgressChanged, AddressOf OnDownloadProgressChanged
                      FileList.Items(n).SubItems(2).Text = "загрузка"
                      theFileDownloader.Download(theUri, theDownloadFolder)
                  End Sub)
    End Sub

    ''' <summary>
    ''' An exception thrown while starting the first download passes out of Invoke and DoWork and
    ''' arrives here as e.Error. This handler then clears the guard and shows the message.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            DownloadStatus = False
            MsgBox(e.Error.Message, MsgBoxStyle.Critical, "Ошибка!")
        End If
    End Sub

    ''' <summary>
    ''' Asks the worker to stop, then closes the window; the FormClosing handler restores MainForm's
    ''' controls.
    ''' </summary>
    Private Sub btnMeClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeClose.Click
        BackgroundWorker1.CancelAsync()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does nothing when no row is selected. Otherwise it removes the row at selind, opens the file
    ''' with New StreamWriter (which overwrites it) and writes each remaining row as an empty line,
    ''' the name and the link, the form that Load reads back. ct counts from 1 and writes row ct-1
    ''' until ct-1 equals the row count. With two rows left, ct 1 and 2 write rows 0 and 1, and ct 3
    ''' stops the loop; with no rows left, the file ends up empty.
    ''' </summary>
    Private Sub btnDelDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelDownload.Click

        If FileList.SelectedItems.Count = 0 Then Exit Sub
        Dim sw As New StreamWriter(Application.StartupPath & "\DownloadList.opt")
        Dim ct As Int32

        Try
            FileList.Items(selind).Remove()
            Do
                ct += 1
                If ct - 1 <> FileList.Items.Count Then
                    sw.WriteLine()
                    sw.WriteLine(FileList.Items.Item(ct - 1).Text)
                    sw.WriteLine(FileList.Items.Item(ct - 1).SubItems.Item(1).Text)
                End If
            Loop Until ct - 1 = FileList.Items.Count
        Catch ex As Exception
        End Try
        sw.Close()
    End Sub

    ''' <summary>
    ''' Stores in selind the index of the last item in the selection. x runs over the selected
    ''' items, and indexes past their count throw and are caught. With rows 2 and 5 selected, selind
    ''' ends as 5.
    ''' </summary>
    Private Sub FileList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileList.SelectedIndexChanged
        Dim itemcollection As System.Windows.Forms.ListView.SelectedListViewItemCollection = FileList.SelectedItems
        Dim x As Integer

        For x = 0 To FileList.Items.Count
            Try
                Dim MyItem As System.Windows.Forms.ListViewItem = itemcollection.Item(x)
                selind = MyItem.Index
            Catch ex As Exception
            End Try

        Next
    End Sub

    ''' <summary>
    ''' Row index used by the delete button. It keeps its previous value when the selection becomes
    ''' empty.
    ''' </summary>
    Dim selind As Integer

    ''' <summary>
    ''' Asks the worker to stop, then opens the MyDownloads folder through the shell.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        BackgroundWorker1.CancelAsync()
        System.Diagnostics.Process.Start(Application.StartupPath & "\MyDownloads")

    End Sub
End Class
