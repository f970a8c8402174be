''' <summary>
''' Shows the "new books" table in a grid. It lets the user fetch an update package, search titles,
''' and open, copy, export or queue book links. Loading hides several main-form controls, and
''' closing restores them, so the two handlers must stay in step. The update runs in stages: the
''' toolbar button starts an async download, the progress handler reports it, and the completion
''' handler runs the package, refills the table and highlights the added rows. The fields link,
''' file, valueDB and valueTXT are shared scratch values that each handler overwrites before use.
''' </summary>
Public Class frmNew

    Dim beforeUpdate, afterUpdate, i As Integer
    Dim link, file, valueDB, valueTXT As String
    
    ''' <summary>
    ''' Undoes the hiding done in frmNew_Load; the main grid is shown again only if it has rows, so
    ''' an empty grid stays hidden.
    ''' </summary>
    Private Sub frmNew_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainForm.btnShowDownloadForm.Visible = True
        If MainForm.DataGridView1.Rows.Count = 0 Then
            MainForm.DataGridView1.Visible = False
        Else
            MainForm.DataGridView1.Visible = True
        End If
        MainForm.ToolStripMenuItem1.Visible = True
        MainForm.ToolBar.Visible = True
        MainForm.ToolStrip1.Visible = True
        MainForm.ПоискКнигВИнтернетеToolStripMenuItem.Visible = True
    End Sub

    ''' <summary>
    ''' The descending sort on the first column must stay in place, because the download-completed
    ''' handler assumes newly added rows appear at the top of the grid.
    ''' </summary>
    Private Sub frmNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainForm.btnShowDownloadForm.Visible = False
        Try
            Me.BooksnewTableAdapter.Fill(Me.NewDataSet.booksnew)
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ошибка!")
        End Try
        MainForm.ToolStripMenuItem1.Visible = False
        MainForm.ToolBar.Visible = False
        MainForm.ToolStrip1.Visible = False
        MainForm.ПоискКнигВИнтернетеToolStripMenuItem.Visible = False
        WindowState = FormWindowState.Maximized
        frmFind.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Row count is taken before the refill so the difference after refilling gives the number of
    ''' new books.
    ''' </summary>
    Private Sub WCDownloadNew_DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WCDownloadNew.DownloadFileCompleted
        beforeUpdate = DataGridView1.Rows.Count
        Try
            If e.Error Is Nothing Then
                ProgressBar1.Visible = False
                ToolStripButton1.Enabled = True
                StatusLabel.Text = "Распаковка..."
                ' Shell waits (Wait = True, timeout -1) until the hidden new.exe process exits, so
                ' the table is refilled only after unpacking finishes.
                Shell(Application.StartupPath & "\new.exe", AppWinStyle.Hide, True, -1)
                StatusLabel.Text = "Загрузка базы..."
                Me.BooksnewTableAdapter.Fill(Me.NewDataSet.booksnew)
                afterUpdate = DataGridView1.Rows.Count
                StatusLabel.Text = ""
                ' If the refill leaves fewer rows than before, neither branch runs and no message
                ' is shown.
                If beforeUpdate = afterUpdate Then
                    MsgBox("Ничего нового не найдено!", MsgBoxStyle.Information, "Завершено!")
                End If
                If beforeUpdate < afterUpdate Then
                    MsgBox("Загружено новых книг: " & (afterUpdate - beforeUpdate).ToString & " шт.", MsgBoxStyle.Information, "Завершено!")
                    ' Relies on the descending sort set at load, which puts new rows first. For
                    ' example, 100 rows before and 103 after colour rows 0, 1 and 2 gold.
                    For i = 0 To afterUpdate - beforeUpdate - 1
                        DataGridView1.Rows(i).Cells("НазваниеDataGridViewTextBoxColumn").Style.BackColor = Color.Gold
                    Next
                End If
            Else
                StatusLabel.Text = "Не могу соединиться с сервером!"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ошибка!")
        End Try
    End Sub

    Private Sub WCDownloadNew_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles WCDownloadNew.DownloadProgressChanged
        Try
            ToolStripButton1.Enabled = False
            ProgressBar1.Visible = True
            ' Byte counts are shown in whole kilobytes; for example, 2560 bytes gives 2560 / 1024
            ' = 2.5, which Int truncates to 2.
            StatusLabel.Text = "Загрузка новых книг: " & Int(e.BytesReceived / 1024).ToString & " Кб. из " & Int(e.TotalBytesToReceive / 1024).ToString & " Кб."
            frm_load.TopLevel = True
            ProgressBar1.Value = e.ProgressPercentage
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Dim url As Uri
            url = New Uri("http://catalog-updates.example/new.exe")
            StatusLabel.Text = "Соединяемся с сервером..."
            ' The download runs asynchronously, so this Try only catches errors in starting it;
            ' network failures reach the completed handler through e.Error instead.
            WCDownloadNew.DownloadFileAsync(url, Application.StartupPath & "\new.exe")
        Catch ex As Exception
            StatusLabel.Text = "Не могу соединится с сервером!"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ошибка!")
        End Try
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' Only a click on a selected cell in column 3 starts a download prompt; column 1 holds the
        ' link and column 2 the file name.
        If DataGridView1.CurrentRow IsNot Nothing AndAlso DataGridView1.CurrentRow.Cells(3).Selected = True Then
            link = DataGridView1.CurrentRow.Cells(1).Value
            file = DataGridView1.CurrentRow.Cells(2).Value
            If MessageBox.Show("Загрузить файл: " & file & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Process.Start hands the link to the shell, which opens it with the system's
                ' default handler.
                Process.Start(link)
            Else
                StatusLabel.Text = "Загрузка отменена!"
            End If
        End If
    End Sub

    Private Sub txtSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.Click
        txtSearch.SelectAll()
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' Hiding the grid and showing the wait cursor cover the per-row loop; both are restored
        ' after the Try, so they come back even if the loop throws.
        DataGridView1.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Dim i%
        Try
            ' Moving to the last row first puts the currency position outside the rows scanned
            ' before any match is found.
            BooksnewBindingSource.MoveLast()
            For i = 0 To DataGridView1.Rows.Count - 1

                valueDB = DataGridView1.Rows(i).Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.ToLower
                valueTXT = txtSearch.Text.ToLower
                ' An empty search text is contained in every title, so clearing the box shows all
                ' rows again.
                If valueDB.Contains(valueTXT) Then
                    DataGridView1.Rows(i).Visible = True
                    ' A bound grid can't hide the row at the currency position, so the position
                    ' follows the matches; with no match the last row keeps it and stays shown.
                    BooksnewBindingSource.Position = i
                ElseIf i <> BooksnewBindingSource.Position Then
                    DataGridView1.Rows(i).Visible = False
                End If
            Next
        Catch ex As Exception

        End Try
        DataGridView1.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub СкачатьКнигуToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СкачатьКнигуToolStripMenuItem.Click
        ' Unlike the grid click, this menu action needs no particular column to be selected, only
        ' a current row.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        link = DataGridView1.CurrentRow.Cells(1).Value
        file = DataGridView1.CurrentRow.Cells(2).Value
        If MessageBox.Show("Загрузить файл: " & file & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Process.Start(link)
        Else
            StatusLabel.Text = "Загрузка отменена!"
        End If
    End Sub

    Private Sub СкопироватьВБуферToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СкопироватьВБуферToolStripMenuItem.Click
        Try
            ' Any failure here, such as no current row or an empty link, is swallowed by the empty
            ' Catch and no message is shown.
            link = DataGridView1.CurrentRow.Cells(1).Value
            Clipboard.SetText(link)
            MsgBox("Ссылка сохранена в буфере обмена", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Информация!")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ЭкспортСсылокToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЭкспортСсылокToolStripMenuItem.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Нечего сохранять! Выберите раздел!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Выбрать раздел...")
            Exit Sub
        End If

        ' The export file is recreated on each run, so links from an earlier export are replaced.
        Dim linksFile As New System.IO.StreamWriter(Application.StartupPath & "\exportlinks.txt")
        Dim rowLink As String
        Dim i As Integer
        Try
            ' Rows are written in grid order, one link per line; an exception reading a row ends
            ' the loop, and the file is still closed below.
            For i = 0 To DataGridView1.Rows.Count
                rowLink = DataGridView1.Rows(i).Cells(1).Value
                linksFile.WriteLine(rowLink)
            Next
        Catch ex As Exception

        End Try
        linksFile.Close()
        If MsgBox("Экспорт ссылок успешно завершен!" & vbCrLf & "Файл расположен здесь: " & Application.StartupPath & "\exportlinks.txt", MsgBoxStyle.YesNo + MsgBoxStyle.Question, " Открыть файл?") = MsgBoxResult.Yes Then
            Process.Start(Application.StartupPath & "\exportlinks.txt")
        End If
    End Sub

    Private Sub ЗакрытьРазделToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗакрытьРазделToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ДобавитьВЗагрузкиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДобавитьВЗагрузкиToolStripMenuItem.Click
        Dim W As IO.StreamWriter
        Dim R As IO.StreamReader
        Dim cl As Integer
        Try
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("Нечего сохранять! Выберите раздел!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Выбрать раздел...")
                ' Exit Try only leaves this block, so the download list file below is still read
                ' and rewritten even when there is nothing to add.
                Exit Try
            End If

            Dim rowLink As String = DataGridView1.CurrentRow.Cells(1).Value
            Dim FN As String = DataGridView1.CurrentRow.Cells(2).Value
            ' Each queued entry becomes one list item: the file name is the text, the link is
            ' subitem 1, and a status text is subitem 2.
            frmDownloader.FileList.Items.Add(FN)
            frmDownloader.FileList.Items(frmDownloader.FileList.Items.Count - 1).SubItems.Add(rowLink)
            frmDownloader.FileList.Items(frmDownloader.FileList.Items.Count - 1).SubItems.Add("Ожидание")
            frmDownloader.FileList.Items(frmDownloader.FileList.Items.Count - 1).StateImageIndex = 0
        Catch ex As Exception

        End Try

        Dim str As String
        ' DownloadList.opt is read in full and written back first, so new entries are appended
        ' after the existing content.
        R = New IO.StreamReader(Application.StartupPath & "\DownloadList.opt")
        str = R.ReadToEnd
        R.Close()
        W = New IO.StreamWriter(Application.StartupPath & "\DownloadList.opt")
        W.WriteLine(str)
        Try
            Dim i As Integer
            ' Each item is saved as two lines, the name and then the link; the loop ends when
            ' indexing past the last item throws into the empty Catch.
            For i = 0 To 9999999
                W.WriteLine(frmDownloader.FileList.Items(i).Text)
                W.WriteLine(frmDownloader.FileList.Items(i).SubItems(1).Text)
            Next
        Catch ex As Exception

        End Try

        W.Close()
        Try
            ' After saving, the list is emptied from the end backward, so the next call appends
            ' only newly added items to the file rather than duplicating saved ones.
            For cl = frmDownloader.FileList.Items.Count - 1 To 0 Step -1
                frmDownloader.FileList.Items.Remove(frmDownloader.FileList.Items(cl))
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
