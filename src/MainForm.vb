' Runs a book-catalog window: choosing a section in the toolbar combo fills the matching typed
' dataset table through its table adapter and rebinds the grid to it. Grid clicks, double clicks
' and a menu item turn the current row into a download address and a save name, kept in the shared
' link and filename fields. After a confirmation and a save dialog, they start an asynchronous
' WebClient download, sent through the proxy set on frmProxy when its checkbox is ticked. The same
' WebClient's progress and completion handlers update the progress bar and status and re-enable
' the grid that the starters disabled. Other handlers filter rows by title, export links to a text
' file, queue a row into frmDownloader and DownloadList.opt, and use two timers for the row-count
' status and for the update and banner check.
Imports System.Net
Imports System.IO

Public Class MainForm
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Long, _
    ByVal lpOperation As String, ByVal lpFile As String, _
    ByVal lpParameters As String, ByVal lpDirectory As String, _
    ByVal nShowCmd As Long) As Long
    ''' <summary>
    ''' The address built by the most recent grid click, double click or download menu handler. Both
    ''' copy-to-clipboard handlers read it, so they copy whatever the last of those handlers set,
    ''' even if no download followed.
    ''' </summary>
    Dim link As String
    ''' <summary>
    ''' The suggested save name, taken from the title column. For ordinary sections the title's
    ''' first three characters are dropped and .rar or .zip is added; the two library sections use
    ''' the title unchanged.
    ''' </summary>
    Dim filename As String
    ''' <summary>
    ''' Set to True just after DownloadFileAsync is started and back to False when the completion
    ''' handler runs.
    ''' </summary>
    Dim isBusy As Boolean
    ''' <summary>
    ''' Runs when the asynchronous download ends. Only e.Error picks the branch; e.Cancelled is not
    ''' read, so a cancel from ToolStripButton1 lands in whichever branch its Error value selects.
    ''' </summary>
    Private Sub WebClient_DownloadFileCompleted( _
   ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) _
   Handles WebClient.DownloadFileCompleted
        ' Cleared first, so both branches below see the download as finished.
        isBusy = False
        ' No error means the file was written to the path chosen in the save dialog.
        If e.Error Is Nothing Then
            DataGridView1.Enabled = True
            ProgressBar1.Visible = False
            Me.ToolStripButton1.Visible = False
            Me.StatusLabel.Text = "Загрузка завершена!"
        Else
            ' The grid that the starting handler disabled is re-enabled before the modal error
            ' box, so it is usable again once the box closes.
            DataGridView1.Enabled = True
            MessageBox.Show("Загрузка не завершена: " + _
                e.Error.Message, "Ошибка!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.ToolStripButton1.Visible = False
            ProgressBar1.Visible = False
            Me.StatusLabel.Text = "Загрузка не завершена!"
        End If
    End Sub
    ''' <summary>
    ''' Raised repeatedly during DownloadFileAsync and marshalled to the UI thread by WebClient, so
    ''' the controls can be touched directly.
    ''' </summary>
    Private Sub WebClient_DownloadProgressChanged( _
    ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) _
    Handles WebClient.DownloadProgressChanged
        ' Reset on every event because the search handler sets Maximum to the row count.
        ' ProgressPercentage is 0 to 100 and must fit this range.
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = e.ProgressPercentage
        ' Int floors the kilobyte values: 1536 of 10240 bytes shows as 1 Kb of 10 Kb. When the
        ' server sends no length, TotalBytesToReceive is -1, and Int(-1/1024) gives -1.
        Me.StatusLabel.Text = "Идет загрузка файла ждите... Загружено " & Int((e.BytesReceived / 1024)).ToString & _
        " Кб. из " & Int((e.TotalBytesToReceive / 1024)).ToString & " Кб."
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Asks the running download to stop; the completion handler then resets the grid, button,
        ' bar and status. The button is only made visible once a download is being set up.
        WebClient.CancelAsync()
    End Sub

    ''' <summary>
    ''' Each If compares the combo text with one section title and loads that section. Since the
    ''' titles differ, at most one block runs, filling its dataset table and making it the binding
    ''' source's DataMember. Text that matches no title changes no binding, but the grid is still
    ''' rebound at the end.
    ''' </summary>
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged
        Me.DataGridView1.Select()
        ' No Try surrounds the fills, so an exception from a table adapter leaves this wait cursor
        ' set and skips the rebind below.
        Me.Cursor = Cursors.WaitCursor

        If ToolStripComboBox1.Text = "Библеистика, религиозно-церковное христианство" Then
            ' DataMember is the combo text itself, so for these sections the dataset table's name
            ' must equal the displayed title exactly. The generated property on the next line
            ' spells the same table with underscores.
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Библеистика__религиозно_церковное_христианствоTableAdapter.Fill(Me.DataDataSet._Библеистика__религиозно_церковное_христианство)
            ' Column 0 is hidden in every section.
            Me.DataGridView1.Columns(0).Visible = False
            ' Column 2 is shown here. The dissertation, law and both library sections further down
            ' hide it.
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If


        If ToolStripComboBox1.Text = "Языки" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.ЯзыкиTableAdapter.Fill(Me.DataDataSet.Языки)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Энциклопедии, словари, справочники" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Энциклопедии__словари__справочникиTableAdapter.Fill(Me.DataDataSet._Энциклопедии__словари__справочники)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Электротехника (РЭА)" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Электротехника__РЭА_TableAdapter.Fill(Me.DataDataSet._Электротехника__РЭА_)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Экономическая теория" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Экономическая_теорияTableAdapter.Fill(Me.DataDataSet.Экономическая_теория)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Химия" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.ХимияTableAdapter.Fill(Me.DataDataSet.Химия)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If
        If ToolStripComboBox1.Text = "Филателия" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.ФилателияTableAdapter.Fill(Me.DataDataSet.Филателия)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Учебники, Хрестоматии" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Учебники__ХрестоматииTableAdapter.Fill(Me.DataDataSet._Учебники__Хрестоматии)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Теоретическое Естествознание" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Теоретическое_ЕстествознаниеTableAdapter.Fill(Me.DataDataSet.Теоретическое_Естествознание)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Строительство и проектирование" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Строительство_и_проектированиеTableAdapter.Fill(Me.DataDataSet.Строительство_и_проектирование)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Статьи, доклады, тезисы по философским наукам" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Статьи__доклады__тезисы_по_философским_наукамTableAdapter.Fill(Me.DataDataSet._Статьи__доклады__тезисы_по_философским_наукам)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Социологический раздел" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Социологический_разделTableAdapter.Fill(Me.DataDataSet.Социологический_раздел)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Разнообразная техническая лит-ра" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Разнообразная_техническая_лит_раTableAdapter.Fill(Me.DataDataSet._Разнообразная_техническая_лит_ра)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Психология и Психотерапия" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Психология_и_ПсихотерапияTableAdapter.Fill(Me.DataDataSet.Психология_и_Психотерапия)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Политология, Политика" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Политология__ПолитикаTableAdapter.Fill(Me.DataDataSet._Политология__Политика)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Литературоведение" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.ЛитературоведениеTableAdapter.Fill(Me.DataDataSet.Литературоведение)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Коллекция книг по компьютерной тематике" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Коллекция_книг_по_компьютерной_тематикеTableAdapter.Fill(Me.DataDataSet.Коллекция_книг_по_компьютерной_тематике)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Коллекция книг мехмат и хоумлаб" Then
            ' DataMember comes from the table's own TableName here, so this entry's displayed
            ' title does not have to match the table name.
            DataDataSetBindingSource.DataMember = DataDataSet._Коллекция_книг__мехмат__и__хоумлаб_.TableName
            Me.Коллекция_книг__мехмат__и__хоумлаб_TableAdapter.Fill(Me.DataDataSet._Коллекция_книг__мехмат__и__хоумлаб_)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Книги по философии" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Книги_по_философииTableAdapter.Fill(Me.DataDataSet.Книги_по_философии)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Книги по медицине, здоровью, спорту" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Книги_по_медицине__здоровью__спортуTableAdapter.Fill(Me.DataDataSet._Книги_по_медицине__здоровью__спорту)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Книги по военной истории" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Книги_по_военной_историиTableAdapter.Fill(Me.DataDataSet.Книги_по_военной_истории)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Книги издательства Wiley Publishing (Серия Для чайников)" Then
            ' TableName is used again because the combo title and the table name differ in spacing
            ' and punctuation.
            DataDataSetBindingSource.DataMember = DataDataSet._Книги_издательства__Wiley_Publishing___Серия__Для_чайников__.TableName
            Me.Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter.Fill(Me.DataDataSet._Книги_издательства__Wiley_Publishing___Серия__Для_чайников__)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Книги издательства Osprey publishing (военная тематика)" Then
            ' As above, TableName avoids relying on the combo text matching the table name.
            DataDataSetBindingSource.DataMember = DataDataSet._Книги_издательства__Osprey_publishing___военная_тематика_.TableName
            Me.Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter.Fill(Me.DataDataSet._Книги_издательства__Osprey_publishing___военная_тематика_)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Исторический раздел" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Исторический_разделTableAdapter.Fill(Me.DataDataSet.Исторический_раздел)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Восточные учения, эзотерика, теософия, оккультизм, каббалистика" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter.Fill(Me.DataDataSet._Восточные_учения__эзотерика__теософия__оккультизм__каббалистика)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Биология" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.БиологияTableAdapter.Fill(Me.DataDataSet.Биология)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Диссертации, авторефераты по философским наукам" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Диссертации__авторефераты_по_философским_наукамTableAdapter.Fill(Me.DataDataSet._Диссертации__авторефераты_по_философским_наукам)
            Me.DataGridView1.Columns(0).Visible = False
            ' Column 2 is hidden for this section, as it is for the law section and both library
            ' sections.
            Me.DataGridView1.Columns(2).Visible = False
            Me.DataGridView1.Visible = True
        End If

        If ToolStripComboBox1.Text = "Юриспруденция" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.ЮриспруденцияTableAdapter.Fill(Me.DataDataSet.Юриспруденция)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = False
            Me.DataGridView1.Visible = True
        End If
        If ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
            ' The combo spells this section "фентези" while the table is named "фэнтези", so
            ' DataMember is a literal rather than the combo text.
            DataDataSetBindingSource.DataMember = "Электронная библиотека фэнтези"
            Me.Электронная_библиотека_фэнтезиTableAdapter.Fill(Me.DataDataSet.Электронная_библиотека_фэнтези)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = False
            Me.DataGridView1.Visible = True
        End If
        If ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            Me.Электронная_библиотека_фантастикиTableAdapter.Fill(Me.DataDataSet.Электронная_библиотека_фантастики)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = False
            Me.DataGridView1.Visible = True
        End If
        If ToolStripComboBox1.Text = "Дополнительно книги" Then
            DataDataSetBindingSource.DataMember = Me.ToolStripComboBox1.Text
            ' This section's rows are later turned into .zip links built from their titles instead
            ' of from a template row.
            Me.Дополнительно_книгиTableAdapter.Fill(Me.DataDataSet.Дополнительно_книги)
            Me.DataGridView1.Columns(0).Visible = False
            Me.DataGridView1.Columns(2).Visible = True
            Me.DataGridView1.Visible = True
        End If
        ' Mono's grid keeps the field positions of the first table it was bound to. Binding it
        ' again makes its columns find Данные, Название and Размер in the table just chosen.
        Me.DataGridView1.DataSource = Nothing
        Me.DataGridView1.DataSource = Me.DataDataSetBindingSource
        ' The cursor is restored only after the grid has been rebound to the newly chosen table.
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub ОбновлениеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Process.Start passes the address to the shell, which opens it with the default handler for
    ''' web addresses.
    ''' </summary>
    Private Sub GalleRenВИнтернетеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GalleRenВИнтернетеToolStripMenuItem.Click
        Process.Start("www.reader-app.example")

    End Sub

    Private Sub ОПрограммеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОПрограммеToolStripMenuItem.Click
        ' AboutForm is the VB default instance, so every open reuses the same form object.
        AboutForm.ShowDialog()

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Selects the whole current row, so the download handlers' CurrentRow.Selected test passes
        ' for the clicked row.
        Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Selected = True
    End Sub

    ''' <summary>
    ''' Runs on every click inside the grid. It refreshes link and filename for the current row, and
    ''' starts a download only when the current row's column 3 cell is the selected one.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            ' The empty Catch covers a click with no current row or a title that CStr can't
            ' convert; the status text then stays as it was.
            Me.StatusLabel.Text = CStr(DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value)

        Catch ex As Exception

        End Try

        ' Rows in this section carry their own full address in Column1, and the title is used as
        ' the file name unchanged.
        If Me.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
            link = CStr(Me.DataGridView1.CurrentRow.Cells("Column1").Value())
            filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString
        Else
            ' Index 2 of every ordinary section holds a link template in its Данные cell. "№" is
            ' replaced with the current row's 1-based number, so row index 4 gives "5". The section
            ' needs at least three rows.
            link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.CurrentRow.Index + 1).ToString)
            ' Remove(0, 3) drops the title's first three characters, so a title "01 Book" becomes
            ' " Book.rar". A title shorter than three characters makes Remove throw.
            filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".rar"
            ' The fantasy library replaces the template link with the row's own Column1 address
            ' and the raw title. Every other section just recomputes the same template values.
            If Me.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                link = CStr(Me.DataGridView1.CurrentRow.Cells("Column1").Value())
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString

            Else
                link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.CurrentRow.Index + 1).ToString)
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".rar"
            End If
            If Me.ToolStripComboBox1.Text = "Дополнительно книги" Then
                ' For this section the link is a fixed server folder plus the full title plus
                ' .zip, while the file name drops the title's first three characters. The + with
                ' the cell's Object value is resolved at run time as string concatenation.
                link = "http://reader-app.example/booksnew/" + DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value + ".zip"
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".zip"
            End If
        End If
        ' Two separate Ifs on the same checkbox choose the proxied path here and the direct path
        ' below. They differ only in how WebClient.Proxy is set and in which exceptions the Catch
        ' takes.
        If frmProxy.CheckBox1.Checked = True Then
            Me.SaveFile.FileName = filename
            ' Only a click whose current cell is column 3 offers a download. Clicks on other
            ' columns stop after refreshing link and filename, which is what the copy handlers
            ' need.
            If DataGridView1.CurrentRow.Cells(3).Selected Then
                ' The built link is written into that cell so the user sees the full address.
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                ' The grid stays disabled until one of the branches below, or the completion
                ' handler, enables it again. Each path in this proxied branch does so.
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    If Me.SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Me.ToolStripButton1.Visible = True
                        Me.StatusLabel.Text = "Идет соединение с сервером..."
                        Try
                            ' A malformed link makes New Uri throw UriFormatException, which ends
                            ' in the Catch with the same cleanup as a refusal.
                            Dim uri = New Uri(link)
                            Dim UserPort As Integer
                            ' CType throws on port text that can't be read as an integer; this
                            ' also reaches the Catch before any proxy is assigned.
                            UserPort = CType(frmProxy.TextBox2.Text, Integer)
                            Dim UserNameInfo As New System.Net.NetworkCredential
                            ' Host text and port come straight from the proxy dialog's controls at
                            ' the moment of the download, not from a saved copy.
                            Dim userProxy As New System.Net.WebProxy(frmProxy.TextBox1.Text, UserPort)
                            UserNameInfo.UserName = frmProxy.txtLogin.Text
                            UserNameInfo.Password = frmProxy.txtPassword.Text
                            ' WebClient.Proxy keeps this proxy after the download ends. Later
                            ' calls on the same WebClient use it too: the update and banner checks
                            ' in Timer2_Tick, until a download made with the checkbox off drops it.
                            WebClient.Proxy = userProxy
                            ' The credentials go on the proxy object just assigned, so they answer
                            ' the proxy's authentication and not the download server's.
                            WebClient.Proxy.Credentials = UserNameInfo
                            ProgressBar1.Visible = True
                            ProgressBar1.Value = 0
                            ' DownloadFileAsync returns at once. The progress and completion
                            ' events arrive later on the UI thread.
                            WebClient.DownloadFileAsync(uri, Me.SaveFile.FileName)
                            isBusy = True

                        Catch ex As Exception
                            DataGridView1.Enabled = True
                            Me.ToolStripButton1.Visible = False
                            Me.StatusLabel.Text = "Ошибка соединения!"
                            ' The Catch takes any exception here, including a failed port
                            ' conversion or a WebClient already busy with another download.
                            MessageBox.Show("Ошибка: " & ex.Message & " попробуте позже, или напишите на support@reader-app.example", "Ошибка!")
                        End Try
                    Else
                        ' The save dialog was cancelled, so nothing was started and the grid is
                        ' freed at once.
                        DataGridView1.Enabled = True
                        Me.ToolStripButton1.Visible = False
                        Me.StatusLabel.Text = "Отменено!"
                    End If
                Else
                    ' The user answered No to the confirmation.
                    DataGridView1.Enabled = True
                    Me.ToolStripButton1.Visible = False
                    Me.StatusLabel.Text = "Отменено!"

                End If

            End If
        End If
        If frmProxy.CheckBox1.Checked = False Then
            Me.SaveFile.FileName = filename
            ' Same column 3 condition as the proxied branch above.
            If DataGridView1.CurrentRow.Cells(3).Selected Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    If Me.SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Me.ToolStripButton1.Visible = True
                        Me.StatusLabel.Text = "Идет соединение с сервером..."
                        Try
                            ' An earlier proxied download's proxy is dropped, so this one goes direct,
                            ' as with the designer's Proxy Nothing.
                            Dim uri = New Uri(link)
                            WebClient.Proxy = Nothing
                            ProgressBar1.Visible = True
                            ProgressBar1.Value = 0
                            WebClient.DownloadFileAsync(uri, Me.SaveFile.FileName)
                            isBusy = True
                        Catch ex As System.UriFormatException
                            DataGridView1.Enabled = True
                            Me.ToolStripButton1.Visible = False
                            Me.StatusLabel.Text = "Ошибка соединения!"
                            MessageBox.Show(ex.Message)
                        End Try
                    Else
                        DataGridView1.Enabled = True
                        Me.ToolStripButton1.Visible = False
                        Me.StatusLabel.Text = "Отменено!"
                    End If
                Else
                    DataGridView1.Enabled = True
                    Me.ToolStripButton1.Visible = False
                    Me.StatusLabel.Text = "Отменено!"
                End If

            End If
        End If


    End Sub
    ''' <summary>
    ''' The search handler's loop variable. It is a field, not a local.
    ''' </summary>
    Private count As Integer
    ''' <summary>
    ''' Lower-cased title of the row being tested.
    ''' </summary>
    Private title As String
    ''' <summary>
    ''' Lower-cased search text. It is read again for every row, though it doesn't change during the
    ''' loop.
    ''' </summary>
    Private searchText As String
    ''' <summary>
    ''' Stays 0 while no row has matched and becomes 1 on the first match. It picks the message
    ''' after the loop.
    ''' </summary>
    Private itog As Integer
    ''' <summary>
    ''' Hides every row whose title does not contain the search text, comparing both sides after
    ''' ToLower. An empty search box matches every title, since Contains("") is True, so running it
    ''' then shows all rows again. Each row's visibility is set on every run, so an earlier search's
    ''' hiding does not carry over.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            ProgressBar1.Visible = True
            ' The maximum equals the row count, and the loop raises zapis once per row: with 50
            ' rows the bar goes from 1 to 50 and ends exactly full.
            ProgressBar1.Maximum = DataGridView1.Rows.Count
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            DataGridView1.Select()
            ' Currency starts on the last row, the row the rule at 463 spares from hiding until a
            ' match moves the position earlier.
            DataDataSetBindingSource.MoveLast()
            itog = 0
            ' zapis counts processed rows for the bar and the window title.
            zapis = 0
            Me.DataDataSetBindingSource.ResetBindings(True)
            For count = 0 To DataGridView1.Rows.Count - 1
                ' Cells(1) is the title column. A DBNull title becomes an empty string and matches
                ' only an empty search; a Nothing value throws and reaches the Catch.
                title = Me.DataGridView1.Rows(count).Cells(1).Value.ToString.ToLower
                searchText = Me.txtSearch.Text.ToLower
                If title.Contains(searchText) Then
                    DataGridView1.Rows(count).Visible = True
                    ' A bound grid can't hide the row at the currency position, so the position
                    ' follows the matches; with no match the last row keeps it and stays shown.
                    DataDataSetBindingSource.Position = count
                    ' Inside the outer match this test is always True, so itog becomes 1 on every
                    ' match.
                    If title.Contains(searchText) Then
                        itog = 1
                    Else
                        itog = -1
                    End If
                ElseIf count <> DataDataSetBindingSource.Position Then
                    ' A row is hidden only when it is not the currency row. After a match the
                    ' position is on an earlier row, so the last row can then be hidden.
                    DataGridView1.Rows(count).Visible = False
                End If
                zapis += 1
                ProgressBar1.Value = zapis
                ' The window title shows progress, for example "Обработано записей: 12 из 50",
                ' until it is reset after the loop.
                Me.Text = "Обработано записей: " & zapis.ToString & " из " & DataGridView1.Rows.Count.ToString
            Next count
            ' The message appears when no title matched, whether no section is loaded or the
            ' loaded section simply has no match.
            If itog = 0 Then
                MsgBox("Не выбран раздел!")
            End If


        Catch ex As Exception
            Cursor.Current = System.Windows.Forms.Cursors.Default
            Me.Text = Application.ProductName & " " & Application.ProductVersion
            ProgressBar1.Visible = False
            MessageBox.Show(ex.Message, "Ошибка!")
        End Try
        ' Runs after both the normal and the exception path, so the window title is back to
        ' product name and version either way.
        Me.Text = Application.ProductName & " " & Application.ProductVersion
        ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Row count shown by the status timer.
    ''' </summary>
    Private kol As Integer
    ''' <summary>
    ''' Size text shown by the status timer.
    ''' </summary>
    Private data As String
    ''' <summary>
    ''' Version text fetched by the update check.
    ''' </summary>
    Private version As String

    ''' <summary>
    ''' Rewrites the second status label on every tick with the row count and, for a non-empty grid,
    ''' a size text. The size comes from row index 1's Column1 cell for ordinary sections, so those
    ''' sections need at least two rows; the two library sections and the extra-books section use
    ''' fixed texts.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        kol = DataGridView1.RowCount
        If kol > 0 Then
            If Me.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
                data = "неизвестно"
            Else
                ' This check sits inside the Else of the test above, so the two library sections
                ' never read the size cell.
                If Me.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                    data = "неизвестно"
                Else
                    ' Row index 1 supplies the size, just as row index 2 supplies the link
                    ' template in the download handlers.
                    data = Me.DataGridView1.Rows(1).Cells("Column1").Value.ToString
                End If

                ' The extra-books section overrides the size cell with a fixed text.
                If Me.ToolStripComboBox1.Text = "Дополнительно книги" Then
                    data = "454 МБ"
                End If
            End If
            Me.StatusLabel2.Text = "Количество файлов в разделе: " & kol.ToString & " шт. Общий размер файлов: " & data

        Else
            ' With no rows, only the count (0) is shown.
            Me.StatusLabel2.Text = "Количество файлов в разделе: " & kol.ToString & " шт."
        End If
    End Sub
    ''' <summary>
    ''' Copies the link built by the last grid click or download handler. Before any of them has
    ''' run, link is Nothing; SetText then throws, and the empty Catch swallows it, so no message
    ''' appears.
    ''' </summary>
    Private Sub Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy.Click
        Try
            Clipboard.SetText(link)
            MsgBox("Ссылка сохранена в буфере обмена", vbInformation, "Информация!")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub НастройкаПроксиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmProxy.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads proxy settings from OptionProxy.dat, one value per line in this order: host, port,
    ''' enabled flag, login, password. The path is relative, so it resolves against the current
    ''' directory, not Application.StartupPath. Any error jumps to L0, which closes the file; fields
    ''' read before it keep their values, and the rest keep their designer values.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The window title is product name plus the assembly's four-part version. Other handlers
        ' restore it with Application.ProductVersion.
        Me.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString
        On Error GoTo L0
        ' If opening fails, d stays Nothing and control jumps to L0.
        Dim d As New System.IO.StreamReader("OptionProxy.dat")
        On Error GoTo L0
        frmProxy.TextBox1.Text = d.ReadLine()
        frmProxy.TextBox2.Text = d.ReadLine()
        ' CType converts the third line with VB rules, so "True" or "False" is accepted. Text it
        ' can't convert raises an error that jumps to L0, leaving login and password at their
        ' designer values.
        frmProxy.CheckBox1.Checked = CType(d.ReadLine(), Boolean)
        frmProxy.txtLogin.Text = d.ReadLine()
        frmProxy.txtPassword.Text = d.ReadLine()
        d.Close()
L0:
        ' After a full read the reader is already closed, and calling Close again on it does
        ' nothing. d is Nothing only when the file couldn't be opened.
        If d IsNot Nothing Then d.Close()
    End Sub

    Private Sub ПоискКнигВИнтернетеToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискКнигВИнтернетеToolStripMenuItem1.Click
        ' The address is handed to the shell, which opens it in the default browser.
        Process.Start("www.ebdb.ru")
    End Sub

    Private Sub ПоискКнигВИнтернетеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПоискКнигВИнтернетеToolStripMenuItem.Click
        ' Setting MdiParent needs this form to be an MDI container. The default-instance search
        ' form is then shown non-modally inside it.
        frmFind.MdiParent = Me
        frmFind.Show()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try


            version = WebClient.DownloadString("http://reader-app.example/version.ini")

            If version <> Application.ProductVersion Then

                ' The timer is stopped before the prompt, because WinForms timers keep ticking
                ' while a modal box is open.
                Timer2.Enabled = False
                If MsgBox("Доступна новая версия программы. Скачать?", MsgBoxStyle.YesNo, "Загрузить обновления?") = MsgBoxResult.Yes Then
                    ' Show, not ShowDialog, so the update form opens beside the main window.
                    UpdateForm.Show()

                End If

            End If

        Catch ex As Exception

        End Try
        ' A reg.txt beside the executable skips the banner. In that case this part does not stop
        ' Timer2, so when the versions matched the whole check repeats on every tick.
        If File.Exists(Application.StartupPath & "\reg.txt") Then


        Else
            Try

                ' The banner text is fetched synchronously. Timer2 is stopped whether this
                ' succeeds or fails.
                bannerBTN.Text = WebClient.DownloadString("http://reader-app.example/txtbanertext.ini")
                bannerBTN.Visible = True
                Timer2.Enabled = False
            Catch ex As Exception
                ' A failed fetch keeps the banner hidden.
                bannerBTN.Visible = False
                Timer2.Enabled = False

            End Try
        End If


    End Sub
    Private Sub bannerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bannerBTN.Click

        Try
            Dim bannerLink As String = WebClient.DownloadString("http://reader-app.example/txtbanerlink.ini").Trim()
            Dim bannerUri As Uri = Nothing
            If Not Uri.TryCreate(bannerLink, UriKind.Absolute, bannerUri) Then
                ' The result of the second attempt is not tested. On failure TryCreate leaves
                ' bannerUri as Nothing, which the next condition catches.
                Uri.TryCreate("http://" & bannerLink, UriKind.Absolute, bannerUri)
            End If
            If bannerUri IsNot Nothing AndAlso (bannerUri.Scheme = Uri.UriSchemeHttp OrElse bannerUri.Scheme = Uri.UriSchemeHttps) Then
                ' AbsoluteUri gives the normalized form of the address, and the shell opens it in
                ' the default browser.
                Process.Start(bannerUri.AbsoluteUri)
            End If
        Catch ex As Exception

            ' Any failure in fetching or opening hides the banner button.
            bannerBTN.Visible = False

        End Try

    End Sub

    Private Sub ЗапускWinDjViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗапускWinDjViewToolStripMenuItem.Click
        ' Shell resolves the bare file name against the current directory and the search path. A
        ' missing file throws FileNotFoundException, which nothing here catches.
        Shell("WinDjView-0.5.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub УстановитьHaaliReaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles УстановитьHaaliReaderToolStripMenuItem.Click

        ' Same resolution rules as the viewer launcher above.
        Shell("HaaliReader.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub СкачатьНовинкиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СкачатьНовинкиToolStripMenuItem.Click
        ' The grid stays hidden while the new-books child form is shown. Only the section change
        ' handler makes it visible again.
        DataGridView1.Visible = False
        frmNew.MdiParent = Me
        frmNew.Show()
    End Sub
    ''' <summary>
    ''' Running row counter for the search handler; it is reset to 0 at the start of each search.
    ''' </summary>
    Private zapis As Integer
    ''' <summary>
    ''' End stops the process at once, without raising FormClosing for open forms or running pending
    ''' Finally blocks.
    ''' </summary>
    Private Sub ЗакрытьGalleRenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗакрытьGalleRenToolStripMenuItem.Click
        End
    End Sub


    Private Sub ЗапускToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗапускToolStripMenuItem.Click
        Dim URL As String
        URL = "http://www.reader-app.example/stduviewer.exe"
        ' The shell opens this web address in the default browser, which then fetches the
        ' installer.
        Process.Start(URL)
    End Sub

    ''' <summary>
    ''' Writes one link per grid row to exportlinks.txt. The file is opened by a relative name, so
    ''' it lands in the current directory, and Process.Start later opens it by the same name. The
    ''' menu variant further down uses Application.StartupPath instead.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("Нечего сохранять! Выберите раздел!", MsgBoxStyle.Information, "Выбрать раздел...")
        Else
            Dim i As Integer
            ' The writer is created outside the Try, so an error opening the file leaves the
            ' handler before anything is written.
            Dim sw As StreamWriter = New StreamWriter("exportlinks.txt")
            Dim str As String
            Try
                ' The loop ends when Rows(i) throws one past the last row. The Catch absorbs that,
                ' so every row's line is already written by then.
                For i = 0 To Me.DataGridView1.Rows.Count
                    If Me.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
                        ' In this section each row supplies its own address from Column1.
                        str = CStr(DataGridView1.Rows(i).Cells("Column1").Value())
                    Else
                        ' Ordinary sections fill the template from row index 2 with the 1-based
                        ' row number: row index 9 gives "10".
                        str = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.Rows(i).Index + 1).ToString)
                        If Me.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                            ' For the fantasy library the export reads column 0 of each row, while
                            ' the download handlers read Column1.
                            str = CStr(DataGridView1.Rows(i).Cells(0).Value())
                        Else
                            str = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.Rows(i).Index + 1).ToString)
                        End If
                        If Me.ToolStripComboBox1.Text = "Дополнительно книги" Then
                            ' Same extra-books rule as the click handler: the full title from
                            ' Cells(1) plus .zip, appended to the fixed folder.
                            str = "http://reader-app.example/booksnew/" + DataGridView1.Rows(i).Cells(1).Value + ".zip"
                        End If
                    End If

                    sw.WriteLine(str)
                Next
            Catch ex As Exception

            End Try
            ' Closing after the Catch flushes every line written before the loop stopped.
            sw.Close()
            ' The message names the StartupPath location, whichever directory the relative file
            ' above was created in.
            If MsgBox("Экспорт ссылок успешно завершен!" & vbNewLine & _
                      "Файл расположен здесь: " & Application.StartupPath + "\exportlinks.txt", _
                       MsgBoxStyle.YesNo + MsgBoxStyle.Question, " Открыть файл?") = MsgBoxResult.Yes Then
                Process.Start("exportlinks.txt")
            End If


        End If
    End Sub

    Private Sub СкачатьКнигуToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СкачатьКнигуToolStripMenuItem.Click
        ' No Try here, so a menu use with no current row throws out of the handler.
        Me.StatusLabel.Text = CStr(DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value)

        ' Same link and file-name rules as the grid click handler, applied to the current row.
        If Me.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
            link = CStr(Me.DataGridView1.CurrentRow.Cells("Column1").Value())
            filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString
        Else
            link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.CurrentRow.Index + 1).ToString)
            filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".rar"
            If Me.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                link = CStr(Me.DataGridView1.CurrentRow.Cells("Column1").Value())
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString

            Else
                link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.CurrentRow.Index + 1).ToString)
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".rar"
            End If
            If Me.ToolStripComboBox1.Text = "Дополнительно книги" Then
                link = "http://reader-app.example/booksnew/" + DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value + ".zip"
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".zip"
            End If
        End If
        If frmProxy.CheckBox1.Checked = True Then
            Me.SaveFile.FileName = filename
            ' This menu path tests whether the whole current row is selected, not column 3's cell,
            ' so a row selected by a cell click qualifies from any column.
            If DataGridView1.CurrentRow.Selected Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    If Me.SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Me.ToolStripButton1.Visible = True
                        Me.StatusLabel.Text = "Идет соединение с сервером..."
                        Try
                            Dim uri = New Uri(link)
                            Dim UserPort As Integer
                            UserPort = CType(frmProxy.TextBox2.Text, Integer)
                            Dim UserNameInfo As New System.Net.NetworkCredential
                            Dim userProxy As New System.Net.WebProxy(frmProxy.TextBox1.Text, UserPort)
                            UserNameInfo.UserName = frmProxy.txtLogin.Text
                            UserNameInfo.Password = frmProxy.txtPassword.Text
                            ' Same proxy and credential assignment as in the click handler, with
                            ' the same lasting effect on later WebClient calls.
                            WebClient.Proxy = userProxy
                            WebClient.Proxy.Credentials = UserNameInfo
                            ProgressBar1.Visible = True
                            ProgressBar1.Value = 0
                            WebClient.DownloadFileAsync(uri, Me.SaveFile.FileName)
                            isBusy = True

                        Catch ex As Exception
                            DataGridView1.Enabled = True
                            Me.ToolStripButton1.Visible = False
                            Me.StatusLabel.Text = "Ошибка соединения!"
                            MessageBox.Show("Ошибка: " & ex.Message & " попробуте позже, или напишите на support@reader-app.example", "Ошибка!")
                        End Try
                    Else
                        DataGridView1.Enabled = True
                        Me.ToolStripButton1.Visible = False
                        Me.StatusLabel.Text = "Отменено!"
                    End If
                Else
                    DataGridView1.Enabled = True
                    Me.ToolStripButton1.Visible = False
                    Me.StatusLabel.Text = "Отменено!"

                End If

            End If
        End If
        If frmProxy.CheckBox1.Checked = False Then
            Me.SaveFile.FileName = filename
            ' The direct path also tests the whole row here, unlike the click handler.
            If DataGridView1.CurrentRow.Selected Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    If Me.SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Me.ToolStripButton1.Visible = True
                        Me.StatusLabel.Text = "Идет соединение с сервером..."
                        Try
                            Dim uri = New Uri(link)
                            ' Clears any proxy left by an earlier proxied download, so this one
                            ' goes direct.
                            WebClient.Proxy = Nothing
                            ProgressBar1.Visible = True
                            ProgressBar1.Value = 0
                            WebClient.DownloadFileAsync(uri, Me.SaveFile.FileName)
                            isBusy = True
                        Catch ex As System.UriFormatException
                            DataGridView1.Enabled = True
                            Me.ToolStripButton1.Visible = False
                            Me.StatusLabel.Text = "Ошибка соединения!"
                            MessageBox.Show(ex.Message)
                        End Try
                    Else
                        DataGridView1.Enabled = True
                        Me.ToolStripButton1.Visible = False
                        Me.StatusLabel.Text = "Отменено!"
                    End If
                Else
                    DataGridView1.Enabled = True
                    Me.ToolStripButton1.Visible = False
                    Me.StatusLabel.Text = "Отменено!"
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same export as the toolbar button, but the file is written and opened by a full path under
    ''' Application.StartupPath, so it matches the location the message reports.
    ''' </summary>
    Private Sub ЭкспортСсылокToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЭкспортСсылокToolStripMenuItem.Click
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("Нечего сохранять! Выберите раздел!", MsgBoxStyle.Information, "Выбрать раздел...")
        Else
            Dim i As Integer
            Dim sw As StreamWriter = New StreamWriter(Application.StartupPath + "\exportlinks.txt")
            Dim str As String
            Try
                ' Ends one past the last row in the same way; the Catch stops the loop with all
                ' rows written.
                For i = 0 To Me.DataGridView1.Rows.Count
                    If Me.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
                        str = CStr(DataGridView1.Rows(i).Cells("Column1").Value())
                    Else
                        str = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.Rows(i).Index + 1).ToString)
                        If Me.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                            ' Column 0 again for the fantasy library, as in the toolbar export.
                            str = CStr(DataGridView1.Rows(i).Cells(0).Value())
                        Else
                            str = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.Rows(i).Index + 1).ToString)
                        End If
                        If Me.ToolStripComboBox1.Text = "Дополнительно книги" Then
                            str = "http://reader-app.example/booksnew/" + DataGridView1.Rows(i).Cells(1).Value + ".zip"
                        End If
                    End If

                    sw.WriteLine(str)
                Next
            Catch ex As Exception

            End Try
            ' Flushes and closes the file whether or not the loop ended in an exception.
            sw.Close()
            If MsgBox("Экспорт ссылок успешно завершен!" & vbNewLine & _
                       "Файл расположен здесь: " & Application.StartupPath + "\exportlinks.txt", _
                       MsgBoxStyle.YesNo + MsgBoxStyle.Question, " Открыть файл?") = MsgBoxResult.Yes Then
                ' Opened by the same full path that was written.
                Process.Start(Application.StartupPath + "\exportlinks.txt")
            End If


        End If

    End Sub

    ''' <summary>
    ''' Same as the Copy button: it copies the last built link and silently does nothing while link
    ''' is still Nothing.
    ''' </summary>
    Private Sub СкопироватьВБуферToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СкопироватьВБуферToolStripMenuItem.Click
        Try
            Clipboard.SetText(link)
            MsgBox("Ссылка сохранена в буфере обмена", vbInformation, "Информация!")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds link and filename from the current row, then offers a download as the click handler
    ''' does.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' With the row selected here, the proxied path's CurrentRow.Selected test always passes.
        ' The direct path still tests column 3's cell, so a double click elsewhere offers a
        ' download only when the proxy is on.
        DataGridView1.CurrentRow.Selected = True
        Me.StatusLabel.Text = CStr(DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value)

        If Me.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
            link = CStr(Me.DataGridView1.CurrentRow.Cells("Column1").Value())
            filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString
        Else
            ' Row index 2's Column1 holds the template; the section needs at least three rows or
            ' this throws.
            link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.CurrentRow.Index + 1).ToString)
            filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".rar"
            If Me.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                link = CStr(Me.DataGridView1.CurrentRow.Cells("Column1").Value())
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString

            Else
                link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.CurrentRow.Index + 1).ToString)
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".rar"
            End If
            If Me.ToolStripComboBox1.Text = "Дополнительно книги" Then
                link = "http://reader-app.example/booksnew/" + DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value + ".zip"
                filename = Me.DataGridView1.CurrentRow.Cells("НазваниеDataGridViewTextBoxColumn").Value.ToString.Remove(0, 3) & ".zip"
            End If
        End If
        If frmProxy.CheckBox1.Checked = True Then
            Me.SaveFile.FileName = filename
            If DataGridView1.CurrentRow.Selected Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    If Me.SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Me.ToolStripButton1.Visible = True
                        Me.StatusLabel.Text = "Идет соединение с сервером..."
                        Try
                            Dim uri = New Uri(link)
                            Dim UserPort As Integer
                            UserPort = CType(frmProxy.TextBox2.Text, Integer)
                            Dim UserNameInfo As New System.Net.NetworkCredential
                            Dim userProxy As New System.Net.WebProxy(frmProxy.TextBox1.Text, UserPort)
                            UserNameInfo.UserName = frmProxy.txtLogin.Text
                            UserNameInfo.Password = frmProxy.txtPassword.Text
                            WebClient.Proxy = userProxy
                            ' Credentials go to the proxy just assigned, not to the target server.
                            WebClient.Proxy.Credentials = UserNameInfo
                            ProgressBar1.Visible = True
                            ProgressBar1.Value = 0
                            WebClient.DownloadFileAsync(uri, Me.SaveFile.FileName)
                            isBusy = True

                        Catch ex As Exception
                            DataGridView1.Enabled = True
                            Me.ToolStripButton1.Visible = False
                            Me.StatusLabel.Text = "Ошибка соединения!"
                            MessageBox.Show("Ошибка: " & ex.Message & " попробуте позже, или напишите на support@reader-app.example", "Ошибка!")
                        End Try
                    Else
                        DataGridView1.Enabled = True
                        Me.ToolStripButton1.Visible = False
                        Me.StatusLabel.Text = "Отменено!"
                    End If
                Else
                    DataGridView1.Enabled = True
                    Me.ToolStripButton1.Visible = False
                    Me.StatusLabel.Text = "Отменено!"

                End If

            End If
        End If
        If frmProxy.CheckBox1.Checked = False Then
            Me.SaveFile.FileName = filename
            ' Unlike the proxied branch above, this branch still needs column 3's cell to be
            ' selected.
            If DataGridView1.CurrentRow.Cells(3).Selected Then
                Me.DataGridView1.CurrentRow.Cells(3).Value = link
                Me.DataGridView1.Enabled = False
                If MessageBox.Show("Загрузить файл: " & filename & "?", "Запрос!", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    If Me.SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Me.ToolStripButton1.Visible = True
                        Me.StatusLabel.Text = "Идет соединение с сервером..."
                        Try
                            Dim uri = New Uri(link)
                            ' Clears any proxy kept from an earlier proxied download.
                            WebClient.Proxy = Nothing
                            ProgressBar1.Visible = True
                            ProgressBar1.Value = 0
                            WebClient.DownloadFileAsync(uri, Me.SaveFile.FileName)
                            isBusy = True
                        Catch ex As System.UriFormatException
                            DataGridView1.Enabled = True
                            Me.ToolStripButton1.Visible = False
                            Me.StatusLabel.Text = "Ошибка соединения!"
                            MessageBox.Show(ex.Message)
                        End Try
                    Else
                        DataGridView1.Enabled = True
                        Me.ToolStripButton1.Visible = False
                        Me.StatusLabel.Text = "Отменено!"
                    End If
                Else
                    DataGridView1.Enabled = True
                    Me.ToolStripButton1.Visible = False
                    Me.StatusLabel.Text = "Отменено!"
                End If

            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        ' Shown as an MDI child of this form.
        frmNewLibKoob.MdiParent = Me
        frmNewLibKoob.Show()
    End Sub

    Private Sub РегистрацияПрограммыToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles РегистрацияПрограммыToolStripMenuItem.Click
        ' Opened modally, so the main window waits until it closes.
        regform.ShowDialog()
    End Sub

    Private Sub НастройкаПроксиToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles НастройкаПроксиToolStripMenuItem.Click
        ' This dialog edits the controls that MainForm_Load filled from OptionProxy.dat; the
        ' download handlers read those controls each time a download starts.
        frmProxy.ShowDialog()
    End Sub

    Private Sub ОбновлениеToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбновлениеToolStripMenuItem.Click
        ' Opened modally, whereas the update check opens the same form non-modally.
        UpdateForm.ShowDialog()
    End Sub

    Private Sub btnShowDownloadForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowDownloadForm.Click
        ' Shows the download manager as an MDI child. The queueing handler below adds to its list
        ' and then empties it.
        frmDownloader.MdiParent = Me
        frmDownloader.Show()
    End Sub

    ''' <summary>
    ''' Adds the current row to frmDownloader's list with its link and a waiting state. It then
    ''' rewrites DownloadList.opt as its old content followed by a name line and a link line for
    ''' each list item, and finally empties the list. After every call the list is empty again and
    ''' the file holds the accumulated entries.
    ''' </summary>
    Private Sub ДобавитьВЗагрузкиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДобавитьВЗагрузкиToolStripMenuItem.Click
        If Me.DataGridView1.Rows.Count = 0 Then
            MsgBox("Нечего сохранять! Выберите раздел!", MsgBoxStyle.Information, "Выбрать раздел...")
        Else
            Try
                ' These locals hide the link and filename fields, so queueing leaves the text the
                ' copy handlers use unchanged.
                Dim link, filename As String
                If Me.ToolStripComboBox1.Text = "Электронная библиотека фантастики" Then
                    ' Rows(CurrentRow.Index) is the current row itself; this section takes the
                    ' address from its Column1.
                    link = CStr(Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Cells("Column1").Value())
                Else
                    ' Index + 1 is the current row's 1-based number, which replaces "№" in row
                    ' index 2's template.
                    link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Index + 1).ToString)
                    If Me.ToolStripComboBox1.Text = "Электронная библиотека фентези" Then
                        ' The fantasy library takes column 0, as the export handlers do.
                        link = CStr(Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Cells(0).Value())
                    Else
                        link = Me.DataGridView1.Rows(2).Cells("Column1").Value.ToString.Replace("№", (Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Index + 1).ToString)
                    End If
                    If Me.ToolStripComboBox1.Text = "Дополнительно книги" Then
                        ' Extra-books links are built from the full title in Cells(1).
                        link = "http://reader-app.example/booksnew/" + DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index).Cells(1).Value + ".zip"
                    End If
                End If
                ' The queued name is the full title from column 1, with no trim and no extension,
                ' unlike the save name in the download handlers.
                filename = CType(DataGridView1.CurrentRow.Cells(1).Value, String)
                GalleRen.frmDownloader.FileList.Items.Add(filename)
                ' Count - 1 is the item just added. Subitem 1 receives the link and subitem 2 the
                ' state text.
                GalleRen.frmDownloader.FileList.Items.Item(GalleRen.frmDownloader.FileList.Items.Count() - 1).SubItems().Add(link)
                GalleRen.frmDownloader.FileList.Items.Item(GalleRen.frmDownloader.FileList.Items.Count() - 1).SubItems().Add("Ожидание")
                ' State image 0 goes with the waiting text.
                GalleRen.frmDownloader.FileList.Items.Item(GalleRen.frmDownloader.FileList.Items.Count() - 1).StateImageIndex = 0
            Catch ex As Exception

            End Try
        End If
        ' The file part below runs even when the grid was empty or the add above failed, so it
        ' still copies whatever the list holds.
        Dim sr As StreamReader
        Dim sw As StreamWriter

        ' A missing DownloadList.opt makes this constructor throw, and nothing in this handler
        ' catches it.
        sr = New StreamReader(Application.StartupPath & "\DownloadList.opt")

        Dim str As String
        str = sr.ReadToEnd
        sr.Close()

        sw = New StreamWriter(Application.StartupPath & "\DownloadList.opt")
        ' WriteLine adds a line break after the old content, which already ends in one. Old text
        ' "a\r\nb\r\n" is written back as "a\r\nb\r\n\r\n", so each call adds one blank line
        ' before the new pairs.
        sw.WriteLine(str)
        Try
            Dim i As Integer
            ' The loop ends when Items.Item(i) throws past the last item. The Catch absorbs that
            ' after every item's two lines are written.
            For i = 0 To 9999999

                sw.WriteLine(GalleRen.frmDownloader.FileList.Items.Item(i).Text)
                sw.WriteLine(GalleRen.frmDownloader.FileList.Items.Item(i).SubItems.Item(1).Text)
            Next
        Catch ex As Exception

        End Try
        ' Closing here flushes the rewritten file before the list is emptied.
        sw.Close()
        Try
            ' Removes from the last index down, so each removal leaves the lower indexes valid;
            ' the list ends empty.
            For i = GalleRen.frmDownloader.FileList.Items.Count() - 1 To 0 Step -1
                GalleRen.frmDownloader.FileList.Items.Remove(GalleRen.frmDownloader.FileList.Items.Item(i))
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
