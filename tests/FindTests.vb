''' <summary>The search across all sections (frmFind).</summary>
Public Class FindTests
    Inherits FormsTest

    ''' <summary>
    ''' Set by Search, so every test here must call Search before using it.
    ''' </summary>
    Private Finder As GalleRen.frmFind

    ''' <summary>
    ''' Opens the search form from the main menu, then searches all sections for the text.
    ''' </summary>
    Private Sub Search(ByVal text As String)
        Main.ПоискКнигВИнтернетеToolStripMenuItem.PerformClick()
        Finder = GalleRen.My.Forms.frmFind
        Finder.txtSearchAll.Text = text
        Finder.btnFind.PerformClick()
    End Sub

    ''' <summary>
    ''' Each result row becomes its title (column 1), a space, then its link (column 0), in grid
    ''' order.
    ''' </summary>
    Private Function Results() As String()
        Return Finder.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value) & " " & CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' The search ignores case: "МЕХАНИКА" finds both mechanics books from different sections, each
    ''' with its own link. While the search form sits inside the main window, both main bars are
    ''' hidden. A second search replaces the earlier results instead of adding to them.
    ''' </summary>
    <Test()> Public Sub FindsEveryMatchOfEverySectionWithItsLink()
        Search("МЕХАНИКА")
        Assert.That(Finder.MdiParent, Iz.SameAs(Main))
        Assert.That(Main.ToolBar.Visible Or Main.ToolStrip1.Visible, Iz.False)
        Assert.That(Results(), Iz.EqualTo({"03 Механика сплошных сред http://reader-app.example/books/12/3.rar", "01 Теоретическая механика http://reader-app.example/books/21/1.rar"}))
        Assert.That(Finder.StatusFind.Text, Iz.EqualTo("Поиск завершен!"))
        Finder.txtSearchAll.Text = "Органическая"
        Finder.btnFind.PerformClick()
        Assert.That(Results(), Iz.EqualTo({"02 Органическая химия http://reader-app.example/books/24/2.rar"}))
    End Sub

    ''' <summary>
    ''' For this row, the link is built from the row's title, so the address ends in the title
    ''' itself followed by ".zip".
    ''' </summary>
    <Test()> Public Sub ExtraBooksLinkNamesTheRowFound()
        Ui.Answer(DialogResult.OK)
        Search("кулинарная")
        Assert.That(Results(), Iz.EqualTo({"04 Кулинарная книга http://library.example/newitems/04 Кулинарная книга.zip"}))
    End Sub

    ''' <summary>
    ''' The download cell (column 3) in the results works as in the main grid. The question names
    ''' the number, the title and ".rar".
    ''' </summary>
    <Test()> Public Sub DownloadCellDownloadsTheResult()
        Search("механика")
        Dim saved As String = SavePath("Механика сплошных сред.rar")
        Ui.Answer(DialogResult.Yes, saved)
        ClickCell(Finder.DataGridView1, 0, 3)
        Ui.WaitUntil(Function() Finder.StatusFind.Text = "Загрузка завершена!")
        Assert.That(Ui.Said, Iz.EqualTo({"Запрос!|Загрузить файл: 03 Механика сплошных сред.rar?"}))
        Assert.That(File.ReadAllBytes(saved), Iz.EqualTo(Served("http://reader-app.example/books/12/3.rar")))
    End Sub

    ''' <summary>
    ''' A port that is not a number is reported as an error here too, and the results grid stays
    ''' enabled.
    ''' </summary>
    <Test()> Public Sub ProxyPortThatIsNoNumberIsReported()
        UseProxy(8080)
        GalleRen.My.Forms.frmProxy.TextBox2.Text = "восемь"
        Search("механика")
        Ui.Answer(DialogResult.Yes, SavePath("Механика сплошных сред.rar"), DialogResult.OK)
        ClickCell(Finder.DataGridView1, 0, 3)
        Assert.That(Ui.Said(1), Does.StartWith("Ошибка!|Ошибка: "))
        Assert.That(Finder.DataGridView1.Enabled)
    End Sub

    ''' <summary>
    ''' The click makes row 1 current. Copy puts only that row's link on the clipboard, export
    ''' writes every result's link to exportlinks.txt in grid order, and adding to the queue appends
    ''' only the current row's title and link.
    ''' </summary>
    <Test()> Public Sub CopyExportAndQueueTakeTheResultsLinks()
        Search("механика")
        ClickCell(Finder.DataGridView1, 1, 1)
        Ui.Answer(DialogResult.OK, DialogResult.No)
        Finder.СкопироватьВБуферToolStripMenuItem.PerformClick()
        Assert.That(Clipboard.GetText(), Iz.EqualTo("http://reader-app.example/books/21/1.rar"))
        Finder.ЭкспортСсылокToolStripMenuItem.PerformClick()
        Assert.That(File.ReadAllLines(Path.Combine(Folder, "exportlinks.txt")), Iz.EqualTo({"http://reader-app.example/books/12/3.rar", "http://reader-app.example/books/21/1.rar"}))
        Finder.ДобавитьВЗагрузкиToolStripMenuItem.PerformClick()
        Assert.That(File.ReadAllText(Path.Combine(Folder, "DownloadList.opt")), Iz.EqualTo(vbLf & "01 Теоретическая механика" & vbLf & "http://reader-app.example/books/21/1.rar" & vbLf))
    End Sub

    ''' <summary>
    ''' Both the menu item and the toolbar button close the search and bring back the main window's
    ''' bars.
    ''' </summary>
    <Test()> Public Sub ClosingGivesTheMainWindowItsBarsBack()
        Search("механика")
        Finder.ЗакрытьПоискToolStripMenuItem.PerformClick()
        Assert.That(Main.ToolBar.Visible And Main.ToolStrip1.Visible And Main.DataGridView1.Visible)
        Search("механика")
        Finder.ToolStripButton1.PerformClick()
        Assert.That(Main.ToolBar.Visible And Main.ToolStrip1.Visible)
    End Sub

End Class
