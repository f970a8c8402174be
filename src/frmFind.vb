' Searches book titles across the main form's sections and lets the user download, copy, export or
' queue the links of the matches. btnFind_Click steps through the main form's section combo box
' and copies each matching row of the main grid into the local grid. The click and menu handlers
' then read the link ("Данные") and title ("Название") cells of the current result row into the
' shared link and filename fields. Downloads run through the form's WebClient, optionally via the
' proxy settings held on frmProxy, and its progress and completion events drive the progress bar,
' the captions and re-enabling of the grid. Loading the form hides several main form controls and
' closing it shows them again.
Imports System.IO

Public Class frmFind
    ''' <summary>
    ''' Set to True once a download has been started and back to False in the completion handler.
    ''' </summary>
    Dim isBusy As Boolean
    ''' <summary>
    ''' Position of the main grid row being scanned during a search pass.
    ''' </summary>
    Dim count As Integer
    Dim title As String
    Dim searchText As String
    ''' <summary>
    ''' Position in the main form's section combo box during a search, from 0 to 29.
    ''' </summary>
    Dim index As Integer
    ''' <summary>
    ''' Next free row in the local grid; it equals the number of matches found so far.
    ''' </summary>
    Dim resultRow As Integer
    Dim delrows As Integer
    Dim delrowsall As Integer
    ''' <summary>
    ''' Link and file name of the current result row, set by the grid click and download menu
    ''' handlers and read by the copy-to-clipboard handler.
    ''' </summary>
    Dim link As String
    Dim filename As String
    ''' <summary>
    ''' Clears earlier results and scans 30 sections in turn, then hides result rows with an empty
    ''' title. The bar maximum of 290 equals the last value the loop sets (29 * 10), so the
    ''' completion block below runs only after all 30 passes.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Me.DataGridView1.Rows.Clear()
        Me.resultRow = 0
        Me.ProgressBar1.Visible = True
        Me.ProgressBar1.Maximum = 290
        Me.DataGridView1.Visible = False
        Dim loadForm As New frm_load
        Me.index = 0
        ' Each pass selects combo entry index and rescans the main grid, so the combo box must
        ' hold at least 30 entries; a SelectedIndex beyond its item count raises an error.
        While index < 30
            Me.Text = "Идет поиск в: " + MainForm.ToolStripComboBox1.Text
            MainForm.ToolStripComboBox1.SelectedIndex = 0 + Me.index
            MainForm.DataGridView1.Visible = False
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            MainForm.DataGridView1.Select()
            ' Makes the main grid re-read its binding source, so the row count used by the inner
            ' loop belongs to the section just selected.
            MainForm.DataDataSetBindingSource.ResetBindings(True)
            Me.count = 0
            While Me.count <= MainForm.DataGridView1.Rows.Count - 1
                loadForm.Label1.Text = "Идет поиск..."
                Me.Update()
                ' Title and search text are both lowercased, so matching ignores case; an empty
                ' search box matches every title because Contains("") is True.
                Me.title = MainForm.DataGridView1.Rows(Me.count).Cells(1).Value.ToString.ToLower()
                Me.searchText = Me.txtSearchAll.Text.ToLower()
                If Me.title.Contains(Me.searchText) Then
                    ' Rows.Add appends the row that resultRow points to, which is why resultRow
                    ' only advances after a match.
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(Me.resultRow).Cells(1).Value = MainForm.DataGridView1.Rows(Me.count).Cells(1).Value
                    DataGridView1.Rows(Me.resultRow).Cells(2).Value = MainForm.DataGridView1.Rows(Me.count).Cells(2).Value
                    If MainForm.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
                        ' For these two named sections the link is taken straight from the matched
                        ' row's Column1.
                        DataGridView1.Rows(Me.resultRow).Cells(0).Value = (MainForm.DataGridView1.Rows(Me.count).Cells("Column1").Value)
                    ElseIf MainForm.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                        DataGridView1.Rows(Me.resultRow).Cells(0).Value = (MainForm.DataGridView1.Rows(Me.count).Cells("Column1").Value)
                    Else
                        ' Other sections build the link from row 2's Column1 as a template,
                        ' replacing "№" with the 1-based row number; a match at count 4 gets "5".
                        DataGridView1.Rows(Me.resultRow).Cells(0).Value = (MainForm.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.count + 1).ToString))
                    End If
                    If MainForm.ToolStripComboBox1.Text = "Дополнительно книги" Then
                        ' This runs after the branch above, so for this section it overwrites cell
                        ' 0 with an address built from the title column plus ".zip" and shows that
                        ' address in a message box.
                        DataGridView1.Rows(Me.resultRow).Cells(0).Value = "http://library.example/newitems/" + MainForm.DataGridView1.Rows(Me.count).Cells("НазваниеDataGridViewTextBoxColumn").Value + ".zip"
                        MsgBox(DataGridView1.Rows(Me.resultRow).Cells(0).Value)
                    End If
                    resultRow = resultRow + 1
                End If
                Me.count = Me.count + 1
            End While
            ' After pass index 29 the bar reads 290, its maximum, which the check below relies on.
            ProgressBar1.Value = Me.index * 10
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Me.index = Me.index + 1
        End While
        If Me.ProgressBar1.Value = 290 Then
            Me.StatusFind.Text = "Поиск завершен!"
            Me.ProgressBar1.Value = 0
            Me.ProgressBar1.Visible = False
            Me.DataGridView1.Visible = True
            Me.Text = "Поиск завершен!"
        End If
        ' Rows whose title cell equals "" are hidden, not removed, so Rows.Count further down
        ' still counts them; in Visual Basic a Nothing value also compares equal to "".
        Me.delrows = 0
        While Me.delrows <= Me.DataGridView1.Rows.Count
            'удаляем пустые строки
            On Error GoTo p1
            If Me.DataGridView1.Rows(Me.delrows).Cells(1).Value = "" Then
                DataGridView1.Rows(Me.delrows).Visible = False
            End If
            Me.delrows = Me.delrows + 1
        End While
p1:
        ' The grid stays hidden when no row was added at all.
        If Me.DataGridView1.Rows.Count = 0 Then
            Me.DataGridView1.Visible = False
            Return
        Else
            Me.DataGridView1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides every result row, leaving the loop through the same past-the-end error and jump to p1
    ''' as the search.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.delrowsall = 0
        While Me.delrowsall <= Me.DataGridView1.Rows.Count
            On Error GoTo p1
            DataGridView1.Rows(Me.delrowsall).Visible = False
            Me.delrowsall = Me.delrowsall + 1
        End While
p1:
    End Sub

    ''' <summary>
    ''' Acts only when the selected cell is column 3 of the current row. It writes the link into
    ''' that cell, disables the grid and asks for confirmation and a save path before starting the
    ''' download. The grid stays disabled until a cancel, an error branch or the completion handler
    ''' enables it again.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' The "Данные" cell gives the download address, and "Название" plus ".rar" gives the
        ' suggested file name.
        link = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells("Данные").Value
        filename = DataGridView1.CurrentRow.Cells("Название").Value + ".rar"
        'проверяем включен ли прокси сервер
        If frmProxy.CheckBox1.Checked = True Then
            ' The two checkbox tests below pick the proxy or the direct branch.
            SaveFile.FileName = filename

            'Если пользователь выделил ячейку Downloads, спрашиваем, 
            'хочет ли он загрузить отмеченный файл
            If Me.DataGridView1.CurrentRow.Cells(3).Selected = True Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", _
                    "Запрос!", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question) = _
                    Windows.Forms.DialogResult.Yes Then

                    'Показываем пользователю диалоги сохранения файла
                    If SaveFile.ShowDialog() = _
                        Windows.Forms.DialogResult.OK Then

                        'Выводим на экран текст и запускаем скачивание файла
                        Me.Text = "Идет соединение с сервером..."

                        'Запускаем метод DownloadFileAsync для объекта WebClient
                        Try
                            Dim uri As New System.Uri(link)
                            ' Assigning the text to an Integer converts it implicitly; port text
                            ' that is not a number throws, and the Catch reports it as a
                            ' connection error.
                            Dim port As Integer = frmProxy.TextBox2.Text
                            Dim credentials As New Net.NetworkCredential
                            Dim myProxy As New Net.WebProxy(frmProxy.TextBox1.Text, port)
                            credentials.UserName = frmProxy.txtLogin.Text
                            credentials.Password = frmProxy.txtPassword.Text
                            ' Credentials are set through WebClient.Proxy after the assignment, so
                            ' they land on the WebProxy object created above.
                            WebClient.Proxy = myProxy
                            WebClient.Proxy.Credentials = credentials
                            Me.ProgressBar1.Visible = True
                            Me.ProgressBar1.Value = 0
                            ' DownloadFileAsync returns at once; progress and the result arrive
                            ' through the two WebClient handlers below.
                            WebClient.DownloadFileAsync(uri, SaveFile.FileName)
                            isBusy = True
                        Catch ex As Exception
                            Me.DataGridView1.Enabled = True
                            Me.Text = "Ошибка соединения!"
                            MessageBox.Show("Ошибка: " & ex.Message & " попробуте позже, или напишите на support@library.example", "Ошибка!")
                        End Try
                    Else
                        Me.DataGridView1.Enabled = True
                        Me.Text = "Отменено!"
                    End If

                Else
                    Me.DataGridView1.Enabled = True
                    Me.Text = "Отменено!"
                End If

            End If
        End If

        ' Mirrors the branch above, with no proxy.
        If frmProxy.CheckBox1.Checked = False Then
            ' Same flow as the proxy branch, but Proxy is set to Nothing so the request goes out
            ' directly.
            SaveFile.FileName = filename

            'Если пользователь выделил ячейку Downloads, спрашиваем, 
            'хочет ли он загрузить отмеченный файл
            If Me.DataGridView1.CurrentRow.Cells(3).Selected = True Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", _
                    "Запрос!", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question) = _
                    Windows.Forms.DialogResult.Yes Then

                    'Показываем пользователю диалоги сохранения файла
                    If SaveFile.ShowDialog() = _
                        Windows.Forms.DialogResult.OK Then

                        'Выводим на экран текст и запускаем скачивание файла
                        Me.Text = "Идет соединение с сервером..."

                        'Запускаем метод DownloadFileAsync для объекта WebClient
                        Try
                            ' Only UriFormatException is caught in this branch, while the proxy
                            ' branch catches any Exception.
                            Dim uri As New System.Uri(link)
                            WebClient.Proxy = Nothing
                            Me.ProgressBar1.Visible = True
                            Me.ProgressBar1.Value = 0
                            WebClient.DownloadFileAsync(uri, SaveFile.FileName)
                            isBusy = True
                        Catch ex As UriFormatException
                            Me.DataGridView1.Enabled = True
                            Me.Text = "Ошибка соединения!"
                            MessageBox.Show(ex.Message)
                        End Try
                    Else
                        Me.DataGridView1.Enabled = True
                        Me.Text = "Отменено!"
                    End If

                Else
                    Me.DataGridView1.Enabled = True
                    Me.Text = "Отменено!"
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears isBusy and, in both outcomes, re-enables the grid and hides the bar; the error text
    ''' is shown only when e.Error is set.
    ''' </summary>
    Private Sub WebClient_DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WebClient.DownloadFileCompleted
        'Загрузка завершена, но может произойти ошибка
        isBusy = False
        If e.Error Is Nothing Then
            'Ошибок нет. Файл загружен
            Me.DataGridView1.Enabled = True
            Me.ProgressBar1.Visible = False
            Me.Text = "Загрузка завершена!"
            Me.StatusFind.Text = "Загрузка завершена!"
        Else
            'Была ошибка передачи. Возможно обрыв связи, файл не 
            'существует и.т.д.
            Me.DataGridView1.Enabled = True
            MessageBox.Show("Загрузка не завершена: " & e.Error.Message, "Ошибка!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.ProgressBar1.Visible = False
            Me.Text = "Загрузка не завершена!"
            Me.StatusFind.Text = "Ошибка! Загрузка не завершена!"
        End If
    End Sub
    ''' <summary>
    ''' Reports percentage and kilobytes; for example 1,536,000 bytes received gives Int(1500) =
    ''' 1500 KB.
    ''' </summary>
    Private Sub WebClient_DownloadProgressChanged(ByVal sender As System.Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles WebClient.DownloadProgressChanged
        Me.Text = "Идет загрузка файла ждите... завершено: " & e.ProgressPercentage.ToString & "%"

        'Обновляем состояние ProgressBar, относительно процента 
        'загрузки. Необходимо, чтобы в качестве максимального 
        'значения ProgressBar было 100, иначе наблюдаемый процесс 
        'будет неточно отображать текущее состояние

        Me.ProgressBar1.Maximum = 100
        ' Value stays within range because Maximum was reset to 100 just before, replacing the 290
        ' left by the search.
        Me.ProgressBar1.Value = e.ProgressPercentage
        ' When the server sends no length, TotalBytesToReceive is -1 and the shown total becomes
        ' Int(-1/1024) = -1.
        Me.StatusFind.Text = "Идет загрузка файла ждите... Загружено " & Int(e.BytesReceived / 1024).ToString & " Кб. из " & Int(e.TotalBytesToReceive / 1024).ToString & " Кб."
    End Sub

    ''' <summary>
    ''' Undoes frmFind_Load by showing the main form controls again; the main grid comes back only
    ''' if it has rows.
    ''' </summary>
    Private Sub frmFind_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If MainForm.DataGridView1.Rows.Count = 0 Then
            MainForm.DataGridView1.Visible = False
        Else
            MainForm.DataGridView1.Visible = True
        End If
        MainForm.btnShowDownloadForm.Visible = True
        MainForm.ToolStripMenuItem1.Visible = True
        MainForm.ToolStrip1.Visible = True
        MainForm.ToolBar.Visible = True
        MainForm.СкачатьНовинкиToolStripMenuItem.Visible = True
    End Sub

    ''' <summary>
    ''' Maximizes this form and hides the main form's toolbars, menu items, download button and grid
    ''' while the search is open.
    ''' </summary>
    Private Sub frmFind_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.WindowState = FormWindowState.Maximized
        MainForm.btnShowDownloadForm.Visible = False
        MainForm.ToolStripMenuItem1.Visible = False
        MainForm.ToolStrip1.Visible = False
        MainForm.ToolBar.Visible = False
        MainForm.СкачатьНовинкиToolStripMenuItem.Visible = False
        MainForm.DataGridView1.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels a pending download before closing, which then runs frmFind_FormClosed.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        WebClient.CancelAsync()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same download flow as the grid click, but it needs no column 3 selection.
    ''' </summary>
    Private Sub СкачатьКнигуToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СкачатьКнигуToolStripMenuItem.Click
        link = DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells("Данные").Value
        filename = DataGridView1.CurrentRow.Cells("Название").Value + ".rar"
        'проверяем включен ли прокси сервер
        If frmProxy.CheckBox1.Checked = True Then
            SaveFile.FileName = filename

            Me.DataGridView1.CurrentRow.Cells(3).Value = link
            Me.DataGridView1.Enabled = False
            If MessageBox.Show("Загрузить файл: " & filename & "?", _
                "Запрос!", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question) = _
                Windows.Forms.DialogResult.Yes Then

                'Показываем пользователю диалоги сохранения файла
                If SaveFile.ShowDialog() = _
                    Windows.Forms.DialogResult.OK Then

                    'Выводим на экран текст и запускаем скачивание файла
                    Me.Text = "Идет соединение с сервером..."

                    'Запускаем метод DownloadFileAsync для объекта WebClient
                    Try
                        Dim uri As New System.Uri(link)
                        Dim port As Integer = frmProxy.TextBox2.Text
                        Dim credentials As New Net.NetworkCredential
                        Dim myProxy As New Net.WebProxy(frmProxy.TextBox1.Text, port)
                        credentials.UserName = frmProxy.txtLogin.Text
                        credentials.Password = frmProxy.txtPassword.Text
                        WebClient.Proxy = myProxy
                        WebClient.Proxy.Credentials = credentials
                        Me.ProgressBar1.Visible = True
                        Me.ProgressBar1.Value = 0
                        WebClient.DownloadFileAsync(uri, SaveFile.FileName)
                        isBusy = True
                    Catch ex As Exception
                        Me.DataGridView1.Enabled = True
                        Me.Text = "Ошибка соединения!"
                        MessageBox.Show("Ошибка: " & ex.Message & " попробуте позже, или напишите на support@library.example", "Ошибка!")
                    End Try
                Else
                    Me.DataGridView1.Enabled = True
                    Me.Text = "Отменено!"
                End If

            Else
                Me.DataGridView1.Enabled = True
                Me.Text = "Отменено!"
            End If

        End If

        If frmProxy.CheckBox1.Checked = False Then
            SaveFile.FileName = filename

            Me.DataGridView1.CurrentRow.Cells(3).Value = link
            Me.DataGridView1.Enabled = False
            If MessageBox.Show("Загрузить файл: " & filename & "?", _
                "Запрос!", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question) = _
                Windows.Forms.DialogResult.Yes Then

                'Показываем пользователю диалоги сохранения файла
                If SaveFile.ShowDialog() = _
                    Windows.Forms.DialogResult.OK Then

                    'Выводим на экран текст и запускаем скачивание файла
                    Me.Text = "Идет соединение с сервером..."

                    'Запускаем метод DownloadFileAsync для объекта WebClient
                    Try
                        Dim uri As New System.Uri(link)
                        WebClient.Proxy = Nothing
                        Me.ProgressBar1.Visible = True
                        Me.ProgressBar1.Value = 0
                        WebClient.DownloadFileAsync(uri, SaveFile.FileName)
                        isBusy = True
                    Catch ex As UriFormatException
                        Me.DataGridView1.Enabled = True
                        Me.Text = "Ошибка соединения!"
                        MessageBox.Show(ex.Message)
                    End Try
                Else
                    Me.DataGridView1.Enabled = True
                    Me.Text = "Отменено!"
                End If

            Else
                Me.DataGridView1.Enabled = True
                Me.Text = "Отменено!"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the last link set by a click or download handler. Until then link is Nothing, so
    ''' SetText throws and the Catch skips the message.
    ''' </summary>
    Private Sub СкопироватьВБуферToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СкопироватьВБуферToolStripMenuItem.Click
        Try
            Clipboard.SetText(link)
            MsgBox("Ссылка сохранена в буфере обмена", MsgBoxStyle.Information, "Информация!")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites exportlinks.txt in the startup folder with the "Данные" value of each result row,
    ''' one per line, hidden rows included.
    ''' </summary>
    Private Sub ЭкспортСсылокToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЭкспортСсылокToolStripMenuItem.Click
        'проверяем есть ли вообще ссылки для сохранения.
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("Нечего сохранять! Выберите раздел!", MsgBoxStyle.Information, "Выбрать раздел...")
            Exit Sub
        End If
        Dim file As New StreamWriter(Windows.Forms.Application.StartupPath & "\exportlinks.txt")
        Dim index As Integer
        Try
            ' The bound runs one past the last row; the exception at index = Count ends the loop
            ' inside the Try, and the writer is then closed.
            For index = 0 To Me.DataGridView1.Rows.Count
                Dim links As String = DataGridView1.Rows(index).Cells("Данные").Value
                file.WriteLine(links)
            Next
        Catch ex As Exception
        End Try
        file.Close()
        If MsgBox("Экспорт ссылок успешно завершен!" & vbCrLf & "Файл расположен здесь: " & Windows.Forms.Application.StartupPath & "\exportlinks.txt", MsgBoxStyle.YesNo + MsgBoxStyle.Question, " Открыть файл?") = MsgBoxResult.Yes Then
            ' Process.Start opens the text file with the program associated with it.
            System.Diagnostics.Process.Start(Windows.Forms.Application.StartupPath & "\exportlinks.txt")
        End If
    End Sub

    Private Sub ЗакрытьПоискToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗакрытьПоискToolStripMenuItem.Click
        WebClient.CancelAsync()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds the current result row to frmDownloader.FileList with its link, a waiting state and
    ''' image 0. It then appends each FileList item's name and link to DownloadList.opt after the
    ''' file's earlier contents, and finally empties FileList.
    ''' </summary>
    Private Sub ДобавитьВЗагрузкиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДобавитьВЗагрузкиToolStripMenuItem.Click
        Try
            If Me.DataGridView1.Rows.Count = 0 Then
                MsgBox("Нечего сохранять! Выберите раздел!", MsgBoxStyle.Information, "Выбрать раздел...")
                ' Exit Try only skips the adding step; the file rewrite below still runs with an
                ' empty grid.
                Exit Try
            End If
            Dim Links As String = Me.DataGridView1.CurrentRow.Cells("Данные").Value
            Dim File As String = Me.DataGridView1.CurrentRow.Cells("Название").Value
            frmDownloader.FileList.Items.Add(File)
            frmDownloader.FileList.Items(frmDownloader.FileList.Items.Count - 1).SubItems.Add(Links)
            frmDownloader.FileList.Items(frmDownloader.FileList.Items.Count - 1).SubItems.Add("Ожидание")
            frmDownloader.FileList.Items(frmDownloader.FileList.Items.Count - 1).StateImageIndex = 0
        Catch ex As Exception

        End Try

        Dim FileData As StreamReader
        ' DownloadList.opt must already exist; a missing file throws here and nothing in this
        ' handler catches it.
        FileData = New StreamReader(Windows.Forms.Application.StartupPath & "\DownloadList.opt")
        Dim sFileData$ = FileData.ReadToEnd
        FileData.Close()
        Dim Save As IO.StreamWriter
        Save = New IO.StreamWriter(Windows.Forms.Application.StartupPath & "\DownloadList.opt")
        ' WriteLine adds a line break after the earlier contents, so each save adds one more line
        ' break before the appended entries.
        Save.WriteLine(sFileData)
        Try
            Dim i As Integer = 0
            ' The loop ends when Items(i) goes out of range at i = Items.Count and throws, which
            ' the Catch below absorbs.
            Do
                Save.WriteLine(frmDownloader.FileList.Items(i).Text)
                Save.WriteLine(frmDownloader.FileList.Items(i).SubItems(1).Text)
                i = i + 1
            Loop While i <= 9999999
        Catch ex As Exception
        End Try
        Save.Close()
        Dim index As Integer
        Try
            ' Items are removed from last to first, so each removal leaves the indexes still to be
            ' visited unchanged.
            For index = frmDownloader.FileList.Items.Count - 1 To 0 Step -1
                frmDownloader.FileList.Items.Remove(frmDownloader.FileList.Items(index))
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
