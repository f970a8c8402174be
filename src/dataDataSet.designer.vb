'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    Private _tableБиблеистика__религиозно_церковное_христианство As _Библеистика__религиозно_церковное_христианствоDataTable
    
    Private tableБиология As БиологияDataTable
    
    Private _tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика As _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаDataTable
    
    Private tableИсторический_раздел As Исторический_разделDataTable
    
    Private _tableКниги_издательства__Osprey_publishing___военная_тематика_ As _Книги_издательства__Osprey_publishing___военная_тематика_DataTable
    
    Private _tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__ As _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__DataTable
    
    Private tableКниги_по_военной_истории As Книги_по_военной_историиDataTable
    
    Private _tableКниги_по_медицине__здоровью__спорту As _Книги_по_медицине__здоровью__спортуDataTable
    
    Private tableКниги_по_философии As Книги_по_философииDataTable
    
    Private _tableКоллекция_книг__мехмат__и__хоумлаб_ As _Коллекция_книг__мехмат__и__хоумлаб_DataTable
    
    Private tableКоллекция_книг_по_компьютерной_тематике As Коллекция_книг_по_компьютерной_тематикеDataTable
    
    Private tableЛитературоведение As ЛитературоведениеDataTable
    
    Private _tableПолитология__Политика As _Политология__ПолитикаDataTable
    
    Private tableПсихология_и_Психотерапия As Психология_и_ПсихотерапияDataTable
    
    Private _tableРазнообразная_техническая_лит_ра As _Разнообразная_техническая_лит_раDataTable
    
    Private tableСоциологический_раздел As Социологический_разделDataTable
    
    Private _tableСтатьи__доклады__тезисы_по_философским_наукам As _Статьи__доклады__тезисы_по_философским_наукамDataTable
    
    Private tableСтроительство_и_проектирование As Строительство_и_проектированиеDataTable
    
    Private tableТеоретическое_Естествознание As Теоретическое_ЕстествознаниеDataTable
    
    Private _tableУчебники__Хрестоматии As _Учебники__ХрестоматииDataTable
    
    Private tableФилателия As ФилателияDataTable
    
    Private tableХимия As ХимияDataTable
    
    Private tableЭкономическая_теория As Экономическая_теорияDataTable
    
    Private _tableЭлектротехника__РЭА_ As _Электротехника__РЭА_DataTable
    
    Private _tableЭнциклопедии__словари__справочники As _Энциклопедии__словари__справочникиDataTable
    
    Private tableЯзыки As ЯзыкиDataTable
    
    Private _tableДиссертации__авторефераты_по_философским_наукам As _Диссертации__авторефераты_по_философским_наукамDataTable
    
    Private tableЮриспруденция As ЮриспруденцияDataTable
    
    Private tableЭлектронная_библиотека_фантастики As Электронная_библиотека_фантастикиDataTable
    
    Private tableЭлектронная_библиотека_фэнтези As Электронная_библиотека_фэнтезиDataTable
    
    Private tableДополнительно_книги As Дополнительно_книгиDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Библеистика__религиозно_церковное_христианство() As _Библеистика__религиозно_церковное_христианствоDataTable
        Get
            Return Me._tableБиблеистика__религиозно_церковное_христианство
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Биология() As БиологияDataTable
        Get
            Return Me.tableБиология
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Восточные_учения__эзотерика__теософия__оккультизм__каббалистика() As _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаDataTable
        Get
            Return Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Исторический_раздел() As Исторический_разделDataTable
        Get
            Return Me.tableИсторический_раздел
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Книги_издательства__Osprey_publishing___военная_тематика_() As _Книги_издательства__Osprey_publishing___военная_тематика_DataTable
        Get
            Return Me._tableКниги_издательства__Osprey_publishing___военная_тематика_
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__() As _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__DataTable
        Get
            Return Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Книги_по_военной_истории() As Книги_по_военной_историиDataTable
        Get
            Return Me.tableКниги_по_военной_истории
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Книги_по_медицине__здоровью__спорту() As _Книги_по_медицине__здоровью__спортуDataTable
        Get
            Return Me._tableКниги_по_медицине__здоровью__спорту
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Книги_по_философии() As Книги_по_философииDataTable
        Get
            Return Me.tableКниги_по_философии
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Коллекция_книг__мехмат__и__хоумлаб_() As _Коллекция_книг__мехмат__и__хоумлаб_DataTable
        Get
            Return Me._tableКоллекция_книг__мехмат__и__хоумлаб_
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Коллекция_книг_по_компьютерной_тематике() As Коллекция_книг_по_компьютерной_тематикеDataTable
        Get
            Return Me.tableКоллекция_книг_по_компьютерной_тематике
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Литературоведение() As ЛитературоведениеDataTable
        Get
            Return Me.tableЛитературоведение
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Политология__Политика() As _Политология__ПолитикаDataTable
        Get
            Return Me._tableПолитология__Политика
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Психология_и_Психотерапия() As Психология_и_ПсихотерапияDataTable
        Get
            Return Me.tableПсихология_и_Психотерапия
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Разнообразная_техническая_лит_ра() As _Разнообразная_техническая_лит_раDataTable
        Get
            Return Me._tableРазнообразная_техническая_лит_ра
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Социологический_раздел() As Социологический_разделDataTable
        Get
            Return Me.tableСоциологический_раздел
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Статьи__доклады__тезисы_по_философским_наукам() As _Статьи__доклады__тезисы_по_философским_наукамDataTable
        Get
            Return Me._tableСтатьи__доклады__тезисы_по_философским_наукам
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Строительство_и_проектирование() As Строительство_и_проектированиеDataTable
        Get
            Return Me.tableСтроительство_и_проектирование
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Теоретическое_Естествознание() As Теоретическое_ЕстествознаниеDataTable
        Get
            Return Me.tableТеоретическое_Естествознание
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Учебники__Хрестоматии() As _Учебники__ХрестоматииDataTable
        Get
            Return Me._tableУчебники__Хрестоматии
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Филателия() As ФилателияDataTable
        Get
            Return Me.tableФилателия
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Химия() As ХимияDataTable
        Get
            Return Me.tableХимия
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Экономическая_теория() As Экономическая_теорияDataTable
        Get
            Return Me.tableЭкономическая_теория
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Электротехника__РЭА_() As _Электротехника__РЭА_DataTable
        Get
            Return Me._tableЭлектротехника__РЭА_
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Энциклопедии__словари__справочники() As _Энциклопедии__словари__справочникиDataTable
        Get
            Return Me._tableЭнциклопедии__словари__справочники
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Языки() As ЯзыкиDataTable
        Get
            Return Me.tableЯзыки
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property _Диссертации__авторефераты_по_философским_наукам() As _Диссертации__авторефераты_по_философским_наукамDataTable
        Get
            Return Me._tableДиссертации__авторефераты_по_философским_наукам
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Юриспруденция() As ЮриспруденцияDataTable
        Get
            Return Me.tableЮриспруденция
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Электронная_библиотека_фантастики() As Электронная_библиотека_фантастикиDataTable
        Get
            Return Me.tableЭлектронная_библиотека_фантастики
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Электронная_библиотека_фэнтези() As Электронная_библиотека_фэнтезиDataTable
        Get
            Return Me.tableЭлектронная_библиотека_фэнтези
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Дополнительно_книги() As Дополнительно_книгиDataTable
        Get
            Return Me.tableДополнительно_книги
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dataDataSet = CType(MyBase.Clone,dataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
