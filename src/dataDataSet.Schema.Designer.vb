Partial Public Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Библеистика, религиозно-церковное христианство")) Is Nothing) Then
                MyBase.Tables.Add(New _Библеистика__религиозно_церковное_христианствоDataTable(ds.Tables("Библеистика, религиозно-церковное христианство")))
            End If
            If (Not (ds.Tables("Биология")) Is Nothing) Then
                MyBase.Tables.Add(New БиологияDataTable(ds.Tables("Биология")))
            End If
            If (Not (ds.Tables("Восточные учения, эзотерика, теософия, оккультизм, каббалистика")) Is Nothing) Then
                MyBase.Tables.Add(New _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаDataTable(ds.Tables("Восточные учения, эзотерика, теософия, оккультизм, каббалистика")))
            End If
            If (Not (ds.Tables("Исторический раздел")) Is Nothing) Then
                MyBase.Tables.Add(New Исторический_разделDataTable(ds.Tables("Исторический раздел")))
            End If
            If (Not (ds.Tables("Книги издательства ""Osprey publishing"" (военная тематика)")) Is Nothing) Then
                MyBase.Tables.Add(New _Книги_издательства__Osprey_publishing___военная_тематика_DataTable(ds.Tables("Книги издательства ""Osprey publishing"" (военная тематика)")))
            End If
            If (Not (ds.Tables("Книги издательства ""Wiley Publishing"" (Серия ""Для чайников"")")) Is Nothing) Then
                MyBase.Tables.Add(New _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__DataTable(ds.Tables("Книги издательства ""Wiley Publishing"" (Серия ""Для чайников"")")))
            End If
            If (Not (ds.Tables("Книги по военной истории")) Is Nothing) Then
                MyBase.Tables.Add(New Книги_по_военной_историиDataTable(ds.Tables("Книги по военной истории")))
            End If
            If (Not (ds.Tables("Книги по медицине, здоровью, спорту")) Is Nothing) Then
                MyBase.Tables.Add(New _Книги_по_медицине__здоровью__спортуDataTable(ds.Tables("Книги по медицине, здоровью, спорту")))
            End If
            If (Not (ds.Tables("Книги по философии")) Is Nothing) Then
                MyBase.Tables.Add(New Книги_по_философииDataTable(ds.Tables("Книги по философии")))
            End If
            If (Not (ds.Tables("Коллекция книг ""мехмат"" и ""хоумлаб""")) Is Nothing) Then
                MyBase.Tables.Add(New _Коллекция_книг__мехмат__и__хоумлаб_DataTable(ds.Tables("Коллекция книг ""мехмат"" и ""хоумлаб""")))
            End If
            If (Not (ds.Tables("Коллекция книг по компьютерной тематике")) Is Nothing) Then
                MyBase.Tables.Add(New Коллекция_книг_по_компьютерной_тематикеDataTable(ds.Tables("Коллекция книг по компьютерной тематике")))
            End If
            If (Not (ds.Tables("Литературоведение")) Is Nothing) Then
                MyBase.Tables.Add(New ЛитературоведениеDataTable(ds.Tables("Литературоведение")))
            End If
            If (Not (ds.Tables("Политология, Политика")) Is Nothing) Then
                MyBase.Tables.Add(New _Политология__ПолитикаDataTable(ds.Tables("Политология, Политика")))
            End If
            If (Not (ds.Tables("Психология и Психотерапия")) Is Nothing) Then
                MyBase.Tables.Add(New Психология_и_ПсихотерапияDataTable(ds.Tables("Психология и Психотерапия")))
            End If
            If (Not (ds.Tables("Разнообразная техническая лит-ра")) Is Nothing) Then
                MyBase.Tables.Add(New _Разнообразная_техническая_лит_раDataTable(ds.Tables("Разнообразная техническая лит-ра")))
            End If
            If (Not (ds.Tables("Социологический раздел")) Is Nothing) Then
                MyBase.Tables.Add(New Социологический_разделDataTable(ds.Tables("Социологический раздел")))
            End If
            If (Not (ds.Tables("Статьи, доклады, тезисы по философским наукам")) Is Nothing) Then
                MyBase.Tables.Add(New _Статьи__доклады__тезисы_по_философским_наукамDataTable(ds.Tables("Статьи, доклады, тезисы по философским наукам")))
            End If
            If (Not (ds.Tables("Строительство и проектирование")) Is Nothing) Then
                MyBase.Tables.Add(New Строительство_и_проектированиеDataTable(ds.Tables("Строительство и проектирование")))
            End If
            If (Not (ds.Tables("Теоретическое Естествознание")) Is Nothing) Then
                MyBase.Tables.Add(New Теоретическое_ЕстествознаниеDataTable(ds.Tables("Теоретическое Естествознание")))
            End If
            If (Not (ds.Tables("Учебники, Хрестоматии")) Is Nothing) Then
                MyBase.Tables.Add(New _Учебники__ХрестоматииDataTable(ds.Tables("Учебники, Хрестоматии")))
            End If
            If (Not (ds.Tables("Филателия")) Is Nothing) Then
                MyBase.Tables.Add(New ФилателияDataTable(ds.Tables("Филателия")))
            End If
            If (Not (ds.Tables("Химия")) Is Nothing) Then
                MyBase.Tables.Add(New ХимияDataTable(ds.Tables("Химия")))
            End If
            If (Not (ds.Tables("Экономическая теория")) Is Nothing) Then
                MyBase.Tables.Add(New Экономическая_теорияDataTable(ds.Tables("Экономическая теория")))
            End If
            If (Not (ds.Tables("Электротехника (РЭА)")) Is Nothing) Then
                MyBase.Tables.Add(New _Электротехника__РЭА_DataTable(ds.Tables("Электротехника (РЭА)")))
            End If
            If (Not (ds.Tables("Энциклопедии, словари, справочники")) Is Nothing) Then
                MyBase.Tables.Add(New _Энциклопедии__словари__справочникиDataTable(ds.Tables("Энциклопедии, словари, справочники")))
            End If
            If (Not (ds.Tables("Языки")) Is Nothing) Then
                MyBase.Tables.Add(New ЯзыкиDataTable(ds.Tables("Языки")))
            End If
            If (Not (ds.Tables("Диссертации, авторефераты по философским наукам")) Is Nothing) Then
                MyBase.Tables.Add(New _Диссертации__авторефераты_по_философским_наукамDataTable(ds.Tables("Диссертации, авторефераты по философским наукам")))
            End If
            If (Not (ds.Tables("Юриспруденция")) Is Nothing) Then
                MyBase.Tables.Add(New ЮриспруденцияDataTable(ds.Tables("Юриспруденция")))
            End If
            If (Not (ds.Tables("Электронная библиотека фантастики")) Is Nothing) Then
                MyBase.Tables.Add(New Электронная_библиотека_фантастикиDataTable(ds.Tables("Электронная библиотека фантастики")))
            End If
            If (Not (ds.Tables("Электронная библиотека фэнтези")) Is Nothing) Then
                MyBase.Tables.Add(New Электронная_библиотека_фэнтезиDataTable(ds.Tables("Электронная библиотека фэнтези")))
            End If
            If (Not (ds.Tables("Дополнительно книги")) Is Nothing) Then
                MyBase.Tables.Add(New Дополнительно_книгиDataTable(ds.Tables("Дополнительно книги")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me._tableБиблеистика__религиозно_церковное_христианство = CType(MyBase.Tables("Библеистика, религиозно-церковное христианство"), _Библеистика__религиозно_церковное_христианствоDataTable)
        If (initTable = True) Then
            If (Not (Me._tableБиблеистика__религиозно_церковное_христианство) Is Nothing) Then
                Me._tableБиблеистика__религиозно_церковное_христианство.InitVars
            End If
        End If
        Me.tableБиология = CType(MyBase.Tables("Биология"), БиологияDataTable)
        If (initTable = True) Then
            If (Not (Me.tableБиология) Is Nothing) Then
                Me.tableБиология.InitVars
            End If
        End If
        Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика = CType(MyBase.Tables("Восточные учения, эзотерика, теософия, оккультизм, каббалистика"), _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаDataTable)
        If (initTable = True) Then
            If (Not (Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика) Is Nothing) Then
                Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.InitVars
            End If
        End If
        Me.tableИсторический_раздел = CType(MyBase.Tables("Исторический раздел"), Исторический_разделDataTable)
        If (initTable = True) Then
            If (Not (Me.tableИсторический_раздел) Is Nothing) Then
                Me.tableИсторический_раздел.InitVars
            End If
        End If
        Me._tableКниги_издательства__Osprey_publishing___военная_тематика_ = CType(MyBase.Tables("Книги издательства ""Osprey publishing"" (военная тематика)"), _Книги_издательства__Osprey_publishing___военная_тематика_DataTable)
        If (initTable = True) Then
            If (Not (Me._tableКниги_издательства__Osprey_publishing___военная_тематика_) Is Nothing) Then
                Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.InitVars
            End If
        End If
        Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__ = CType(MyBase.Tables("Книги издательства ""Wiley Publishing"" (Серия ""Для чайников"")"), _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__DataTable)
        If (initTable = True) Then
            If (Not (Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__) Is Nothing) Then
                Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.InitVars
            End If
        End If
        Me.tableКниги_по_военной_истории = CType(MyBase.Tables("Книги по военной истории"), Книги_по_военной_историиDataTable)
        If (initTable = True) Then
            If (Not (Me.tableКниги_по_военной_истории) Is Nothing) Then
                Me.tableКниги_по_военной_истории.InitVars
            End If
        End If
        Me._tableКниги_по_медицине__здоровью__спорту = CType(MyBase.Tables("Книги по медицине, здоровью, спорту"), _Книги_по_медицине__здоровью__спортуDataTable)
        If (initTable = True) Then
            If (Not (Me._tableКниги_по_медицине__здоровью__спорту) Is Nothing) Then
                Me._tableКниги_по_медицине__здоровью__спорту.InitVars
            End If
        End If
        Me.tableКниги_по_философии = CType(MyBase.Tables("Книги по философии"), Книги_по_философииDataTable)
        If (initTable = True) Then
            If (Not (Me.tableКниги_по_философии) Is Nothing) Then
                Me.tableКниги_по_философии.InitVars
            End If
        End If
        Me._tableКоллекция_книг__мехмат__и__хоумлаб_ = CType(MyBase.Tables("Коллекция книг ""мехмат"" и ""хоумлаб"""), _Коллекция_книг__мехмат__и__хоумлаб_DataTable)
        If (initTable = True) Then
            If (Not (Me._tableКоллекция_книг__мехмат__и__хоумлаб_) Is Nothing) Then
                Me._tableКоллекция_книг__мехмат__и__хоумлаб_.InitVars
            End If
        End If
        Me.tableКоллекция_книг_по_компьютерной_тематике = CType(MyBase.Tables("Коллекция книг по компьютерной тематике"), Коллекция_книг_по_компьютерной_тематикеDataTable)
        If (initTable = True) Then
            If (Not (Me.tableКоллекция_книг_по_компьютерной_тематике) Is Nothing) Then
                Me.tableКоллекция_книг_по_компьютерной_тематике.InitVars
            End If
        End If
        Me.tableЛитературоведение = CType(MyBase.Tables("Литературоведение"), ЛитературоведениеDataTable)
        If (initTable = True) Then
            If (Not (Me.tableЛитературоведение) Is Nothing) Then
                Me.tableЛитературоведение.InitVars
            End If
        End If
        Me._tableПолитология__Политика = CType(MyBase.Tables("Политология, Политика"), _Политология__ПолитикаDataTable)
        If (initTable = True) Then
            If (Not (Me._tableПолитология__Политика) Is Nothing) Then
                Me._tableПолитология__Политика.InitVars
            End If
        End If
        Me.tableПсихология_и_Психотерапия = CType(MyBase.Tables("Психология и Психотерапия"), Психология_и_ПсихотерапияDataTable)
        If (initTable = True) Then
            If (Not (Me.tableПсихология_и_Психотерапия) Is Nothing) Then
                Me.tableПсихология_и_Психотерапия.InitVars
            End If
        End If
        Me._tableРазнообразная_техническая_лит_ра = CType(MyBase.Tables("Разнообразная техническая лит-ра"), _Разнообразная_техническая_лит_раDataTable)
        If (initTable = True) Then
            If (Not (Me._tableРазнообразная_техническая_лит_ра) Is Nothing) Then
                Me._tableРазнообразная_техническая_лит_ра.InitVars
            End If
        End If
        Me.tableСоциологический_раздел = CType(MyBase.Tables("Социологический раздел"), Социологический_разделDataTable)
        If (initTable = True) Then
            If (Not (Me.tableСоциологический_раздел) Is Nothing) Then
                Me.tableСоциологический_раздел.InitVars
            End If
        End If
        Me._tableСтатьи__доклады__тезисы_по_философским_наукам = CType(MyBase.Tables("Статьи, доклады, тезисы по философским наукам"), _Статьи__доклады__тезисы_по_философским_наукамDataTable)
        If (initTable = True) Then
            If (Not (Me._tableСтатьи__доклады__тезисы_по_философским_наукам) Is Nothing) Then
                Me._tableСтатьи__доклады__тезисы_по_философским_наукам.InitVars
            End If
        End If
        Me.tableСтроительство_и_проектирование = CType(MyBase.Tables("Строительство и проектирование"), Строительство_и_проектированиеDataTable)
        If (initTable = True) Then
            If (Not (Me.tableСтроительство_и_проектирование) Is Nothing) Then
                Me.tableСтроительство_и_проектирование.InitVars
            End If
        End If
        Me.tableТеоретическое_Естествознание = CType(MyBase.Tables("Теоретическое Естествознание"), Теоретическое_ЕстествознаниеDataTable)
        If (initTable = True) Then
            If (Not (Me.tableТеоретическое_Естествознание) Is Nothing) Then
                Me.tableТеоретическое_Естествознание.InitVars
            End If
        End If
        Me._tableУчебники__Хрестоматии = CType(MyBase.Tables("Учебники, Хрестоматии"), _Учебники__ХрестоматииDataTable)
        If (initTable = True) Then
            If (Not (Me._tableУчебники__Хрестоматии) Is Nothing) Then
                Me._tableУчебники__Хрестоматии.InitVars
            End If
        End If
        Me.tableФилателия = CType(MyBase.Tables("Филателия"), ФилателияDataTable)
        If (initTable = True) Then
            If (Not (Me.tableФилателия) Is Nothing) Then
                Me.tableФилателия.InitVars
            End If
        End If
        Me.tableХимия = CType(MyBase.Tables("Химия"), ХимияDataTable)
        If (initTable = True) Then
            If (Not (Me.tableХимия) Is Nothing) Then
                Me.tableХимия.InitVars
            End If
        End If
        Me.tableЭкономическая_теория = CType(MyBase.Tables("Экономическая теория"), Экономическая_теорияDataTable)
        If (initTable = True) Then
            If (Not (Me.tableЭкономическая_теория) Is Nothing) Then
                Me.tableЭкономическая_теория.InitVars
            End If
        End If
        Me._tableЭлектротехника__РЭА_ = CType(MyBase.Tables("Электротехника (РЭА)"), _Электротехника__РЭА_DataTable)
        If (initTable = True) Then
            If (Not (Me._tableЭлектротехника__РЭА_) Is Nothing) Then
                Me._tableЭлектротехника__РЭА_.InitVars
            End If
        End If
        Me._tableЭнциклопедии__словари__справочники = CType(MyBase.Tables("Энциклопедии, словари, справочники"), _Энциклопедии__словари__справочникиDataTable)
        If (initTable = True) Then
            If (Not (Me._tableЭнциклопедии__словари__справочники) Is Nothing) Then
                Me._tableЭнциклопедии__словари__справочники.InitVars
            End If
        End If
        Me.tableЯзыки = CType(MyBase.Tables("Языки"), ЯзыкиDataTable)
        If (initTable = True) Then
            If (Not (Me.tableЯзыки) Is Nothing) Then
                Me.tableЯзыки.InitVars
            End If
        End If
        Me._tableДиссертации__авторефераты_по_философским_наукам = CType(MyBase.Tables("Диссертации, авторефераты по философским наукам"), _Диссертации__авторефераты_по_философским_наукамDataTable)
        If (initTable = True) Then
            If (Not (Me._tableДиссертации__авторефераты_по_философским_наукам) Is Nothing) Then
                Me._tableДиссертации__авторефераты_по_философским_наукам.InitVars
            End If
        End If
        Me.tableЮриспруденция = CType(MyBase.Tables("Юриспруденция"), ЮриспруденцияDataTable)
        If (initTable = True) Then
            If (Not (Me.tableЮриспруденция) Is Nothing) Then
                Me.tableЮриспруденция.InitVars
            End If
        End If
        Me.tableЭлектронная_библиотека_фантастики = CType(MyBase.Tables("Электронная библиотека фантастики"), Электронная_библиотека_фантастикиDataTable)
        If (initTable = True) Then
            If (Not (Me.tableЭлектронная_библиотека_фантастики) Is Nothing) Then
                Me.tableЭлектронная_библиотека_фантастики.InitVars
            End If
        End If
        Me.tableЭлектронная_библиотека_фэнтези = CType(MyBase.Tables("Электронная библиотека фэнтези"), Электронная_библиотека_фэнтезиDataTable)
        If (initTable = True) Then
            If (Not (Me.tableЭлектронная_библиотека_фэнтези) Is Nothing) Then
                Me.tableЭлектронная_библиотека_фэнтези.InitVars
            End If
        End If
        Me.tableДополнительно_книги = CType(MyBase.Tables("Дополнительно книги"), Дополнительно_книгиDataTable)
        If (initTable = True) Then
            If (Not (Me.tableДополнительно_книги) Is Nothing) Then
                Me.tableДополнительно_книги.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._tableБиблеистика__религиозно_церковное_христианство = New _Библеистика__религиозно_церковное_христианствоDataTable
        MyBase.Tables.Add(Me._tableБиблеистика__религиозно_церковное_христианство)
        Me.tableБиология = New БиологияDataTable
        MyBase.Tables.Add(Me.tableБиология)
        Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика = New _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаDataTable
        MyBase.Tables.Add(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика)
        Me.tableИсторический_раздел = New Исторический_разделDataTable
        MyBase.Tables.Add(Me.tableИсторический_раздел)
        Me._tableКниги_издательства__Osprey_publishing___военная_тематика_ = New _Книги_издательства__Osprey_publishing___военная_тематика_DataTable
        MyBase.Tables.Add(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_)
        Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__ = New _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__DataTable
        MyBase.Tables.Add(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__)
        Me.tableКниги_по_военной_истории = New Книги_по_военной_историиDataTable
        MyBase.Tables.Add(Me.tableКниги_по_военной_истории)
        Me._tableКниги_по_медицине__здоровью__спорту = New _Книги_по_медицине__здоровью__спортуDataTable
        MyBase.Tables.Add(Me._tableКниги_по_медицине__здоровью__спорту)
        Me.tableКниги_по_философии = New Книги_по_философииDataTable
        MyBase.Tables.Add(Me.tableКниги_по_философии)
        Me._tableКоллекция_книг__мехмат__и__хоумлаб_ = New _Коллекция_книг__мехмат__и__хоумлаб_DataTable
        MyBase.Tables.Add(Me._tableКоллекция_книг__мехмат__и__хоумлаб_)
        Me.tableКоллекция_книг_по_компьютерной_тематике = New Коллекция_книг_по_компьютерной_тематикеDataTable
        MyBase.Tables.Add(Me.tableКоллекция_книг_по_компьютерной_тематике)
        Me.tableЛитературоведение = New ЛитературоведениеDataTable
        MyBase.Tables.Add(Me.tableЛитературоведение)
        Me._tableПолитология__Политика = New _Политология__ПолитикаDataTable
        MyBase.Tables.Add(Me._tableПолитология__Политика)
        Me.tableПсихология_и_Психотерапия = New Психология_и_ПсихотерапияDataTable
        MyBase.Tables.Add(Me.tableПсихология_и_Психотерапия)
        Me._tableРазнообразная_техническая_лит_ра = New _Разнообразная_техническая_лит_раDataTable
        MyBase.Tables.Add(Me._tableРазнообразная_техническая_лит_ра)
        Me.tableСоциологический_раздел = New Социологический_разделDataTable
        MyBase.Tables.Add(Me.tableСоциологический_раздел)
        Me._tableСтатьи__доклады__тезисы_по_философским_наукам = New _Статьи__доклады__тезисы_по_философским_наукамDataTable
        MyBase.Tables.Add(Me._tableСтатьи__доклады__тезисы_по_философским_наукам)
        Me.tableСтроительство_и_проектирование = New Строительство_и_проектированиеDataTable
        MyBase.Tables.Add(Me.tableСтроительство_и_проектирование)
        Me.tableТеоретическое_Естествознание = New Теоретическое_ЕстествознаниеDataTable
        MyBase.Tables.Add(Me.tableТеоретическое_Естествознание)
        Me._tableУчебники__Хрестоматии = New _Учебники__ХрестоматииDataTable
        MyBase.Tables.Add(Me._tableУчебники__Хрестоматии)
        Me.tableФилателия = New ФилателияDataTable
        MyBase.Tables.Add(Me.tableФилателия)
        Me.tableХимия = New ХимияDataTable
        MyBase.Tables.Add(Me.tableХимия)
        Me.tableЭкономическая_теория = New Экономическая_теорияDataTable
        MyBase.Tables.Add(Me.tableЭкономическая_теория)
        Me._tableЭлектротехника__РЭА_ = New _Электротехника__РЭА_DataTable
        MyBase.Tables.Add(Me._tableЭлектротехника__РЭА_)
        Me._tableЭнциклопедии__словари__справочники = New _Энциклопедии__словари__справочникиDataTable
        MyBase.Tables.Add(Me._tableЭнциклопедии__словари__справочники)
        Me.tableЯзыки = New ЯзыкиDataTable
        MyBase.Tables.Add(Me.tableЯзыки)
        Me._tableДиссертации__авторефераты_по_философским_наукам = New _Диссертации__авторефераты_по_философским_наукамDataTable
        MyBase.Tables.Add(Me._tableДиссертации__авторефераты_по_философским_наукам)
        Me.tableЮриспруденция = New ЮриспруденцияDataTable
        MyBase.Tables.Add(Me.tableЮриспруденция)
        Me.tableЭлектронная_библиотека_фантастики = New Электронная_библиотека_фантастикиDataTable
        MyBase.Tables.Add(Me.tableЭлектронная_библиотека_фантастики)
        Me.tableЭлектронная_библиотека_фэнтези = New Электронная_библиотека_фэнтезиDataTable
        MyBase.Tables.Add(Me.tableЭлектронная_библиотека_фэнтези)
        Me.tableДополнительно_книги = New Дополнительно_книгиDataTable
        MyBase.Tables.Add(Me.tableДополнительно_книги)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Библеистика__религиозно_церковное_христианство() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeБиология() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Восточные_учения__эзотерика__теософия__оккультизм__каббалистика() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeИсторический_раздел() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Книги_издательства__Osprey_publishing___военная_тематика_() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Книги_издательства__Wiley_Publishing___Серия__Для_чайников__() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeКниги_по_военной_истории() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Книги_по_медицине__здоровью__спорту() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeКниги_по_философии() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Коллекция_книг__мехмат__и__хоумлаб_() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeКоллекция_книг_по_компьютерной_тематике() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeЛитературоведение() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Политология__Политика() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeПсихология_и_Психотерапия() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Разнообразная_техническая_лит_ра() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeСоциологический_раздел() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Статьи__доклады__тезисы_по_философским_наукам() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeСтроительство_и_проектирование() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeТеоретическое_Естествознание() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Учебники__Хрестоматии() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeФилателия() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeХимия() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeЭкономическая_теория() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Электротехника__РЭА_() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Энциклопедии__словари__справочники() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeЯзыки() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize_Диссертации__авторефераты_по_философским_наукам() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeЮриспруденция() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeЭлектронная_библиотека_фантастики() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeЭлектронная_библиотека_фэнтези() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeДополнительно_книги() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
