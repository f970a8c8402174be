''' <summary>The catalogue sections load, search, export and copy links (MainForm).</summary>
Public Class CatalogueTests
    Inherits FormsTest

    ''' <summary>
    ''' Goes through every entry of the section combo box. Each section is expected to fill exactly
    ''' four visible rows, with the first title beginning "01 ".
    ''' </summary>
    <Test()> Public Sub EverySectionFillsTheGrid()
        For Each section As String In Main.ToolStripComboBox1.Items
            ChooseSection(section)
            Assert.That(Main.DataGridView1.Rows.Count, Iz.EqualTo(4), section)
            Assert.That(Main.DataGridView1.Visible, section)
            Assert.That(CStr(Main.DataGridView1.Rows(0).Cells(1).Value), Does.StartWith("01 "), section)
        Next
    End Sub

    <Test()> Public Sub SizeColumnIsHiddenForDissertationsLawAndTheELibraries()
        ChooseSection("Химия")
        Assert.That(Main.DataGridView1.Columns(2).Visible)
        ' The size cell holds formatted text with a comma decimal separator, for example "1,2 МБ",
        ' not a number.
        Assert.That(Main.DataGridView1.Rows(0).Cells(2).Value, Iz.EqualTo("1,2 МБ"))
        For Each section As String In {"Диссертации, авторефераты по философским наукам", "Юриспруденция", "Электронная библиотека фентези", "Электронная библиотека фантастики"}
            ChooseSection(section)
            Assert.That(Main.DataGridView1.Columns(2).Visible, Iz.False, section)
        Next
    End Sub

    <Test()> Public Sub StatusLineGivesFilesAndTotalSize()
        ChooseSection("Химия")
        ' The total-size part of the status line appears after the grid fills, so the test waits
        ' before comparing. The expected total is taken from cell 0 of the second row rather than
        ' written out.
        Ui.WaitUntil(Function() Main.StatusLabel2.Text.Contains("Общий размер"))
        Assert.That(Main.StatusLabel2.Text, Iz.EqualTo("Количество файлов в разделе: 4 шт. Общий размер файлов: " & CStr(Main.DataGridView1.Rows(1).Cells(0).Value)))
        ChooseSection("Электронная библиотека фентези")
        ' A section without sizes ends the status line with "неизвестно", while Дополнительно
        ' книги ends it with a fixed "454 МБ".
        Ui.WaitUntil(Function() Main.StatusLabel2.Text.EndsWith("неизвестно"))
        ChooseSection("Дополнительно книги")
        Ui.WaitUntil(Function() Main.StatusLabel2.Text.EndsWith("454 МБ"))
    End Sub

    <Test()> Public Sub FindHidesRowsWithoutTheText()
        ChooseSection("Химия")
        ' Upper-case text still matches "Органическая", so the search ignores case. Only that row
        ' stays visible, and no message appears.
        Main.txtSearch.Text = "ОРГАНИЧЕСКАЯ"
        Main.ToolStripButton2.PerformClick()
        Dim shown = Main.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) CStr(r.Cells(1).Value))
        Assert.That(shown, Iz.EqualTo({"02 Органическая химия"}))
        Assert.That(Ui.Said, Iz.Empty)
    End Sub

    <Test()> Public Sub FindWithoutMatchSaysSo()
        ChooseSection("Химия")
        Ui.Answer(DialogResult.OK)
        Main.txtSearch.Text = "нет такой книги"
        Main.ToolStripButton2.PerformClick()
        Assert.That(Ui.Said.Single(), Does.EndWith("|Не выбран раздел!"))
        ' Only the end of the recorded message is checked. A search without a match still leaves
        ' one row visible.
        Assert.That(Main.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) r.Visible), Iz.EqualTo(1), "only the row at the currency position stays")
    End Sub

    ''' <summary>
    ''' Exports and answers the "Открыть файл?" question with No, keeping it in Ui.Said; returns
    ''' the exported links as the file holds them while the question is asked.
    ''' </summary>
    Private Function ExportAsOpened(ByVal export As ToolStripItem) As String()
        Dim seen As String() = Nothing
        ' The handler runs while the question is open, before PerformClick returns. The file is
        ' opened with FileShare.ReadWrite so reading works even if it is still held open.
        ' Splitting on LF alone keeps any CR on the entries, so the comparisons hold only for
        ' links written with bare LF line ends.
        Ui.Answer(New Action(Of Form)(Sub(question)
                                          Ui.Said.Add(Ui.Question(question))
                                          Using exported As New StreamReader(New FileStream(Path.Combine(Folder, "exportlinks.txt"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                                              seen = exported.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
                                          End Using
                                          ' Setting DialogResult on the modal question closes it
                                          ' with No.
                                          question.DialogResult = DialogResult.No
                                      End Sub))
        export.PerformClick()
        Return seen
    End Function

    <Test()> Public Sub ExportWritesOneLinkPerRow()
        ChooseSection("Химия")
        ' The Химия links run from 1.rar to 4.rar under books/24/, one line per grid row in row
        ' order.
        Assert.That(ExportAsOpened(Main.ToolStripButton3), Iz.EqualTo(Enumerable.Range(1, 4).Select(Function(n) "http://reader-app.example/books/24/" & n & ".rar")))
        Assert.That(Ui.Said.Single(), Does.StartWith(" Открыть файл?|Экспорт ссылок успешно завершен!"))
    End Sub

    <Test()> Public Sub ExportFromTheMenuTakesEachRowsOwnLinkInTheELibraries()
        ChooseSection("Электронная библиотека фентези")
        ' In this section each row carries its own full link on library.example instead of the
        ' books/ numbering.
        Assert.That(ExportAsOpened(Main.ЭкспортСсылокToolStripMenuItem), Iz.EqualTo(Enumerable.Range(1, 4).Select(Function(n) "http://library.example/fentezi/" & n & ".zip")))
        Assert.That(Ui.Said.Single(), Does.StartWith(" Открыть файл?|Экспорт ссылок успешно завершен!"))
        ChooseSection("Дополнительно книги")
        Ui.Answer(DialogResult.No)
        Main.ЭкспортСсылокToolStripMenuItem.PerformClick()
        ' For Дополнительно книги the link is built from the title under booksnew/, with its
        ' spaces left unescaped in the file.
        Assert.That(File.ReadAllLines(Path.Combine(Folder, "exportlinks.txt"))(0), Iz.EqualTo("http://reader-app.example/booksnew/01 Справочник электрика.zip"))
    End Sub

    <Test()> Public Sub ExportOfAnEmptyGridAsksForASection()
        Ui.Answer(DialogResult.OK)
        Main.ToolStripButton3.PerformClick()
        Assert.That(Ui.Said, Iz.EqualTo({"Выбрать раздел...|Нечего сохранять! Выберите раздел!"}))
        ' An empty grid only shows the message and never creates exportlinks.txt.
        Assert.That(File.Exists(Path.Combine(Folder, "exportlinks.txt")), Iz.False)
    End Sub

    <Test()> Public Sub CopyPutsTheClickedRowsLinkOnTheClipboard()
        ChooseSection("Химия")
        ClickCell(Main.DataGridView1, 3, 1)
        Ui.Answer(DialogResult.OK)
        Main.Copy.PerformClick()
        ' The copied link is 4.rar, the fourth link of the Химия export above, so the link comes
        ' from the clicked cell's row.
        Assert.That(Clipboard.GetText(), Iz.EqualTo("http://reader-app.example/books/24/4.rar"))
        Assert.That(Ui.Said, Iz.EqualTo({"Информация!|Ссылка сохранена в буфере обмена"}))
    End Sub

End Class
