''' <summary>New books (frmNew and new.db) and the archive that brings more.</summary>
Public Class NewBooksTests
    Inherits FormsTest

    ''' <summary>
    ''' Set before every test by OpenNewBooks, which NUnit runs after the base class's SetUp has
    ''' opened the main window.
    ''' </summary>
    Private NewBooks As GalleRen.frmNew

    <SetUp()> Public Sub OpenNewBooks()
        Main.СкачатьНовинкиToolStripMenuItem.PerformClick()
        NewBooks = GalleRen.My.Forms.frmNew
    End Sub

    ''' <summary>
    ''' Column 2 holds the title.
    ''' </summary>
    Private Function Titles(ByVal rows As IEnumerable(Of DataGridViewRow)) As String()
        Return rows.Select(Function(r) CStr(r.Cells(2).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Only visible rows count, because the search box filters by hiding rows rather than removing
    ''' them.
    ''' </summary>
    Private ReadOnly Property Shown As String()
        Get
            Return Titles(NewBooks.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible))
        End Get
    End Property

    ''' <summary>
    ''' The new-books form is a child of the main window, which hides its grid and toolbar. The four
    ''' books are listed newest first.
    ''' </summary>
    <Test()> Public Sub ListsTheNewBooksNewestFirst()
        Assert.That(NewBooks.MdiParent, Iz.SameAs(Main))
        Assert.That(Main.DataGridView1.Visible Or Main.ToolBar.Visible, Iz.False)
        Assert.That(Shown, Iz.EqualTo({"Краткий курс физики", "История России в датах", "Основы программирования", "Справочник инженера-механика"}))
    End Sub

    ''' <summary>
    ''' Typing filters at once and ignores case: "ИСТОРИЯ" leaves only the one matching title
    ''' visible.
    ''' </summary>
    <Test()> Public Sub SearchBoxFiltersAsYouType()
        NewBooks.txtSearch.Text = "ИСТОРИЯ"
        Assert.That(Shown, Iz.EqualTo({"История России в датах"}))
    End Sub

    ''' <summary>
    ''' new.db is backed up before the run and restored in Finally, so the other tests keep seeing
    ''' the same four books. The first run adds two books, marks their title cells gold and brings
    ''' the grid to 6 rows. A second run finds nothing new.
    ''' </summary>
    <Test()> Public Sub FindNewBooksRunsTheArchiveAndHighlightsWhatItBrought()
        Dim catalogue As String = Path.Combine(Folder, "new.db")
        File.Copy(catalogue, catalogue & ".before", True)
        Try
            Ui.Answer(DialogResult.OK)
            NewBooks.ToolStripButton1.PerformClick()
            ' The run finishes off the calling path, so the test waits for its single report
            ' before checking it.
            Ui.WaitUntil(Function() Ui.Said.Count = 1)
            Assert.That(Ui.Said, Iz.EqualTo({"Завершено!|Загружено новых книг: 2 шт."}))
            Dim gold As IEnumerable(Of DataGridViewRow) = NewBooks.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Cells(2).Style.BackColor = Drawing.Color.Gold)
            Assert.That(Titles(gold), Iz.EqualTo({"Самоучитель английского", "Энциклопедия для детей"}))
            Assert.That(NewBooks.DataGridView1.Rows.Count, Iz.EqualTo(6))

            Ui.Answer(DialogResult.OK)
            NewBooks.ToolStripButton1.PerformClick()
            Ui.WaitUntil(Function() Ui.Said.Count = 1)
            Assert.That(Ui.Said, Iz.EqualTo({"Завершено!|Ничего нового не найдено!"}))
        Finally
            File.Copy(catalogue & ".before", catalogue, True)
            File.Delete(catalogue & ".before")
            ' new.exe is left in the program folder by the run, so it is removed here.
            File.Delete(Path.Combine(Folder, "new.exe"))
        End Try
    End Sub

    ''' <summary>
    ''' Answering No gives the cancelled status. Answering Yes hands the link onward to be opened,
    ''' which throws Win32Exception in this environment. The question names the first row's title.
    ''' </summary>
    <Test()> Public Sub DownloadHandsTheBooksLinkToTheDesktop()
        Ui.Answer(DialogResult.No)
        ClickCell(NewBooks.DataGridView1, 0, 3)
        Assert.That(NewBooks.StatusLabel.Text, Iz.EqualTo("Загрузка отменена!"))
        Ui.Answer(DialogResult.Yes)
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() NewBooks.СкачатьКнигуToolStripMenuItem.PerformClick())
        Assert.That(Ui.Said, Iz.EqualTo({"Запрос!|Загрузить файл: Краткий курс физики?"}))
    End Sub

    ''' <summary>
    ''' With the dataset cleared the grid has no rows, so a click must not ask about a current row.
    ''' </summary>
    <Test()> Public Sub ClickInAnEmptyListAsksNothing()
        NewBooks.NewDataSet.booksnew.Clear()
        Raise(NewBooks.DataGridView1, "OnClick", EventArgs.Empty)
        Assert.That(Ui.Said, Iz.Empty)
    End Sub

    ''' <summary>
    ''' Copy and queue follow the row clicked last, whatever its column. Export writes every link in
    ''' grid order, newest first, from 4 down to 1.
    ''' </summary>
    <Test()> Public Sub CopyExportAndQueueTakeTheBooksLinks()
        Ui.Answer(DialogResult.No, DialogResult.OK, DialogResult.OK, DialogResult.No)
        ClickCell(NewBooks.DataGridView1, 1, 3)
        NewBooks.СкопироватьВБуферToolStripMenuItem.PerformClick()
        Assert.That(Clipboard.GetText(), Iz.EqualTo("http://reader-app.example/new/3.rar"))
        ClickCell(NewBooks.DataGridView1, 2, 2)
        NewBooks.СкопироватьВБуферToolStripMenuItem.PerformClick()
        Assert.That(Clipboard.GetText(), Iz.EqualTo("http://reader-app.example/new/2.rar"), "the link of the row clicked last")
        NewBooks.ЭкспортСсылокToolStripMenuItem.PerformClick()
        Assert.That(File.ReadAllLines(Path.Combine(Folder, "exportlinks.txt")), Iz.EqualTo({4, 3, 2, 1}.Select(Function(n) "http://reader-app.example/new/" & n & ".rar")))
        NewBooks.ДобавитьВЗагрузкиToolStripMenuItem.PerformClick()
        Assert.That(File.ReadAllText(Path.Combine(Folder, "DownloadList.opt")), Iz.EqualTo(vbLf & "Основы программирования" & vbLf & "http://reader-app.example/new/2.rar" & vbLf))
    End Sub

    ''' <summary>
    ''' Closing the section also restores the button that opens the download queue.
    ''' </summary>
    <Test()> Public Sub CloseSectionGivesTheMainWindowItsBarsBack()
        NewBooks.ЗакрытьРазделToolStripMenuItem.PerformClick()
        Assert.That(Main.ToolBar.Visible And Main.ToolStrip1.Visible And Main.btnShowDownloadForm.Visible)
    End Sub

End Class
