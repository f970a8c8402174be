Imports Mono.Data.Sqlite

Namespace dataDataSetTableAdapters

    ''' <summary>
    ''' Fills one table of a typed DataSet from the SQLite file that the connection string names.
    ''' SQLite through Mono.Data.Sqlite stands in here for the Jet database of the designer's
    ''' TableAdapters.
    ''' </summary>
    Public Class CatalogTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' This string is passed unchanged to a new SqliteDataAdapter on each Fill. The adapter
        ''' opens the connection when it is closed and closes it again afterwards, so no connection
        ''' stays open between fills.
        ''' </summary>
        Private ReadOnly connectionString As String
        ''' <summary>
        ''' This query is built once in the constructor, and every Fill runs it unchanged, reading
        ''' all columns and rows of the one table.
        ''' </summary>
        Private ReadOnly selectCommandText As String

        ''' <summary>
        ''' It is True by default, so each Fill replaces the table's rows. When it is False, Fill
        ''' adds to the existing rows. If the DataTable has a primary key, rows with a matching key
        ''' are refreshed instead of being duplicated; without a key, the new rows are appended.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' The table name is turned into a double-quoted SQLite identifier, and each quote inside
        ''' it is doubled. This lets names with spaces, commas, parentheses and quotes work as they
        ''' are, for example: Книги издательства "Osprey publishing" (военная тематика) becomes
        ''' SELECT * FROM "Книги издательства ""Osprey publishing"" (военная тематика)".
        ''' </summary>
        Public Sub New(ByVal connectionString As String, ByVal tableName As String)
            Me.connectionString = connectionString
            Me.selectCommandText = "SELECT * FROM """ & tableName.Replace("""", """""") & """"
        End Sub

        ''' <summary>
        ''' Returns what SqliteDataAdapter.Fill returns, the number of rows added or refreshed.
        ''' Columns that the table lacks are added from the query's result, so an empty DataTable
        ''' also works.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then
                ' Clear removes the rows but keeps the columns, so a typed table keeps its schema
                ' for the fill that follows.
                dataTable.Clear()
            End If
            ' A new adapter is made for each call, and Using disposes it even when Fill throws. A
            ' missing table or an unreadable file reaches the caller as the adapter's exception,
            ' after the rows have already been cleared.
            Using adapter As New SqliteDataAdapter(Me.selectCommandText, Me.connectionString)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Each class below only fixes the connection setting and the table name. The name must match
    ''' the table's name in the database, spaces, commas, hyphens and quotes included, because it is
    ''' quoted rather than adjusted.
    ''' </summary>
    Public Class Библеистика__религиозно_церковное_христианствоTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            ' My.Settings.dataConnectionString is read when the adapter is constructed, so a
            ' changed setting only reaches adapters created afterwards.
            MyBase.New(My.Settings.dataConnectionString, "Библеистика, религиозно-церковное христианство")
        End Sub
    End Class

    Public Class БиологияTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Биология")
        End Sub
    End Class

    Public Class Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Восточные учения, эзотерика, теософия, оккультизм, каббалистика")
        End Sub
    End Class

    Public Class Исторический_разделTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Исторический раздел")
        End Sub
    End Class

    Public Class Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            ' The doubled quotes are VB's own escape: the table name holds plain quote characters,
            ' and the base constructor doubles them again for SQL.
            MyBase.New(My.Settings.dataConnectionString, "Книги издательства ""Osprey publishing"" (военная тематика)")
        End Sub
    End Class

    Public Class Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Книги издательства ""Wiley Publishing"" (Серия ""Для чайников"")")
        End Sub
    End Class

    Public Class Книги_по_военной_историиTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Книги по военной истории")
        End Sub
    End Class

    Public Class Книги_по_медицине__здоровью__спортуTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Книги по медицине, здоровью, спорту")
        End Sub
    End Class

    Public Class Книги_по_философииTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Книги по философии")
        End Sub
    End Class

    Public Class Коллекция_книг__мехмат__и__хоумлаб_TableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            ' Here the name holds two quoted words, and the SQL text gets ""мехмат"" and
            ' ""хоумлаб"" inside the outer quotes.
            MyBase.New(My.Settings.dataConnectionString, "Коллекция книг ""мехмат"" и ""хоумлаб""")
        End Sub
    End Class

    Public Class Коллекция_книг_по_компьютерной_тематикеTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Коллекция книг по компьютерной тематике")
        End Sub
    End Class

    Public Class ЛитературоведениеTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Литературоведение")
        End Sub
    End Class

    Public Class Политология__ПолитикаTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Политология, Политика")
        End Sub
    End Class

    Public Class Психология_и_ПсихотерапияTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Психология и Психотерапия")
        End Sub
    End Class

    Public Class Разнообразная_техническая_лит_раTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Разнообразная техническая лит-ра")
        End Sub
    End Class

    Public Class Социологический_разделTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Социологический раздел")
        End Sub
    End Class

    Public Class Статьи__доклады__тезисы_по_философским_наукамTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Статьи, доклады, тезисы по философским наукам")
        End Sub
    End Class

    Public Class Строительство_и_проектированиеTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Строительство и проектирование")
        End Sub
    End Class

    Public Class Теоретическое_ЕстествознаниеTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Теоретическое Естествознание")
        End Sub
    End Class

    Public Class Учебники__ХрестоматииTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Учебники, Хрестоматии")
        End Sub
    End Class

    Public Class ФилателияTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Филателия")
        End Sub
    End Class

    Public Class Экономическая_теорияTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Экономическая теория")
        End Sub
    End Class

    Public Class Электротехника__РЭА_TableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Электротехника (РЭА)")
        End Sub
    End Class

    Public Class Энциклопедии__словари__справочникиTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Энциклопедии, словари, справочники")
        End Sub
    End Class

    Public Class ЯзыкиTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Языки")
        End Sub
    End Class

    Public Class ХимияTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Химия")
        End Sub
    End Class

    Public Class Диссертации__авторефераты_по_философским_наукамTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Диссертации, авторефераты по философским наукам")
        End Sub
    End Class

    Public Class ЮриспруденцияTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            MyBase.New(My.Settings.dataConnectionString, "Юриспруденция")
        End Sub
    End Class

    Public Class Электронная_библиотека_фантастикиTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            ' This adapter and the next differ only in their table name. Each reads its own table
            ' from the same database.
            MyBase.New(My.Settings.dataConnectionString, "Электронная библиотека фантастики")
        End Sub
    End Class

    Public Class Электронная_библиотека_фэнтезиTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            ' The table name is spelled "фэнтези", while the tests pick the section by the text
            ' "Электронная библиотека фентези"; this adapter only knows the table's spelling.
            MyBase.New(My.Settings.dataConnectionString, "Электронная библиотека фэнтези")
        End Sub
    End Class

    Public Class Дополнительно_книгиTableAdapter
        Inherits CatalogTableAdapter
        Public Sub New()
            ' Like the other sections, this table is read with SELECT * from the
            ' dataConnectionString database, not from the booksnew table below.
            MyBase.New(My.Settings.dataConnectionString, "Дополнительно книги")
        End Sub
    End Class

End Namespace

Namespace newDataSetTableAdapters

    ''' <summary>
    ''' This class sits in another namespace but reuses CatalogTableAdapter. Its second constructor
    ''' lets the booksnew table be read from another database file, as frmNewLibKoob does with
    ''' libkoobConnectionString.
    ''' </summary>
    Public Class booksnewTableAdapter
        Inherits dataDataSetTableAdapters.CatalogTableAdapter
        Public Sub New()
            ' Chains to the one-argument constructor with the newbook setting, so both
            ' constructors read the table booksnew and differ only in the file.
            Me.New(My.Settings.newbookConnectionString)
        End Sub

        Public Sub New(ByVal connectionString As String)
            MyBase.New(connectionString, "booksnew")
        End Sub
    End Class

End Namespace
