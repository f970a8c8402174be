Partial Public Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub _Книги_по_медицине__здоровью__спортуRowChangeEventHandler(ByVal sender As Object, ByVal e As _Книги_по_медицине__здоровью__спортуRowChangeEvent)
    
    Public Delegate Sub _Политология__ПолитикаRowChangeEventHandler(ByVal sender As Object, ByVal e As _Политология__ПолитикаRowChangeEvent)
    
    Public Delegate Sub Психология_и_ПсихотерапияRowChangeEventHandler(ByVal sender As Object, ByVal e As Психология_и_ПсихотерапияRowChangeEvent)
    
    Public Delegate Sub _Разнообразная_техническая_лит_раRowChangeEventHandler(ByVal sender As Object, ByVal e As _Разнообразная_техническая_лит_раRowChangeEvent)
    
    Public Delegate Sub Социологический_разделRowChangeEventHandler(ByVal sender As Object, ByVal e As Социологический_разделRowChangeEvent)
    
    Public Delegate Sub _Статьи__доклады__тезисы_по_философским_наукамRowChangeEventHandler(ByVal sender As Object, ByVal e As _Статьи__доклады__тезисы_по_философским_наукамRowChangeEvent)
    
    Public Delegate Sub Строительство_и_проектированиеRowChangeEventHandler(ByVal sender As Object, ByVal e As Строительство_и_проектированиеRowChangeEvent)
    
    Public Delegate Sub Теоретическое_ЕстествознаниеRowChangeEventHandler(ByVal sender As Object, ByVal e As Теоретическое_ЕстествознаниеRowChangeEvent)
    
    Public Delegate Sub _Учебники__ХрестоматииRowChangeEventHandler(ByVal sender As Object, ByVal e As _Учебники__ХрестоматииRowChangeEvent)
    
    Public Delegate Sub ФилателияRowChangeEventHandler(ByVal sender As Object, ByVal e As ФилателияRowChangeEvent)
    
    Public Delegate Sub ХимияRowChangeEventHandler(ByVal sender As Object, ByVal e As ХимияRowChangeEvent)
    
    Public Delegate Sub Экономическая_теорияRowChangeEventHandler(ByVal sender As Object, ByVal e As Экономическая_теорияRowChangeEvent)
    
    Public Delegate Sub _Электротехника__РЭА_RowChangeEventHandler(ByVal sender As Object, ByVal e As _Электротехника__РЭА_RowChangeEvent)
    
    Public Delegate Sub _Энциклопедии__словари__справочникиRowChangeEventHandler(ByVal sender As Object, ByVal e As _Энциклопедии__словари__справочникиRowChangeEvent)
    
    Public Delegate Sub ЯзыкиRowChangeEventHandler(ByVal sender As Object, ByVal e As ЯзыкиRowChangeEvent)
    
    Public Delegate Sub _Диссертации__авторефераты_по_философским_наукамRowChangeEventHandler(ByVal sender As Object, ByVal e As _Диссертации__авторефераты_по_философским_наукамRowChangeEvent)
    
    Public Delegate Sub ЮриспруденцияRowChangeEventHandler(ByVal sender As Object, ByVal e As ЮриспруденцияRowChangeEvent)
    
    Public Delegate Sub Электронная_библиотека_фантастикиRowChangeEventHandler(ByVal sender As Object, ByVal e As Электронная_библиотека_фантастикиRowChangeEvent)
    
    Public Delegate Sub Электронная_библиотека_фэнтезиRowChangeEventHandler(ByVal sender As Object, ByVal e As Электронная_библиотека_фэнтезиRowChangeEvent)
    
    Public Delegate Sub Дополнительно_книгиRowChangeEventHandler(ByVal sender As Object, ByVal e As Дополнительно_книгиRowChangeEvent)
    
    Public Delegate Sub _Книги_издательства__Osprey_publishing___военная_тематика_RowChangeEventHandler(ByVal sender As Object, ByVal e As _Книги_издательства__Osprey_publishing___военная_тематика_RowChangeEvent)
    
    Public Delegate Sub _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__RowChangeEventHandler(ByVal sender As Object, ByVal e As _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__RowChangeEvent)
    
    Public Delegate Sub _Коллекция_книг__мехмат__и__хоумлаб_RowChangeEventHandler(ByVal sender As Object, ByVal e As _Коллекция_книг__мехмат__и__хоумлаб_RowChangeEvent)
    
    Public Delegate Sub Исторический_разделRowChangeEventHandler(ByVal sender As Object, ByVal e As Исторический_разделRowChangeEvent)
    
    Public Delegate Sub БиологияRowChangeEventHandler(ByVal sender As Object, ByVal e As БиологияRowChangeEvent)
    
    Public Delegate Sub _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаRowChangeEventHandler(ByVal sender As Object, ByVal e As _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаRowChangeEvent)
    
    Public Delegate Sub Книги_по_военной_историиRowChangeEventHandler(ByVal sender As Object, ByVal e As Книги_по_военной_историиRowChangeEvent)
    
    Public Delegate Sub _Библеистика__религиозно_церковное_христианствоRowChangeEventHandler(ByVal sender As Object, ByVal e As _Библеистика__религиозно_церковное_христианствоRowChangeEvent)
    
    Public Delegate Sub Книги_по_философииRowChangeEventHandler(ByVal sender As Object, ByVal e As Книги_по_философииRowChangeEvent)
    
    Public Delegate Sub Коллекция_книг_по_компьютерной_тематикеRowChangeEventHandler(ByVal sender As Object, ByVal e As Коллекция_книг_по_компьютерной_тематикеRowChangeEvent)
    
    Public Delegate Sub ЛитературоведениеRowChangeEventHandler(ByVal sender As Object, ByVal e As ЛитературоведениеRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Коллекция_книг_по_компьютерной_тематикеRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Коллекция_книг_по_компьютерной_тематикеRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Коллекция_книг_по_компьютерной_тематикеRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Коллекция_книг_по_компьютерной_тематикеRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ЛитературоведениеRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ЛитературоведениеRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ЛитературоведениеRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ЛитературоведениеRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Политология__ПолитикаRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Политология__ПолитикаRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Политология__ПолитикаRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Политология__ПолитикаRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Психология_и_ПсихотерапияRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Психология_и_ПсихотерапияRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Психология_и_ПсихотерапияRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Психология_и_ПсихотерапияRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Разнообразная_техническая_лит_раRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Разнообразная_техническая_лит_раRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Разнообразная_техническая_лит_раRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Разнообразная_техническая_лит_раRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Социологический_разделRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Социологический_разделRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Социологический_разделRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Социологический_разделRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Статьи__доклады__тезисы_по_философским_наукамRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Статьи__доклады__тезисы_по_философским_наукамRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Статьи__доклады__тезисы_по_философским_наукамRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Статьи__доклады__тезисы_по_философским_наукамRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Строительство_и_проектированиеRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Строительство_и_проектированиеRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Строительство_и_проектированиеRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Строительство_и_проектированиеRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Теоретическое_ЕстествознаниеRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Теоретическое_ЕстествознаниеRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Теоретическое_ЕстествознаниеRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Теоретическое_ЕстествознаниеRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Учебники__ХрестоматииRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Учебники__ХрестоматииRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Учебники__ХрестоматииRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Учебники__ХрестоматииRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ФилателияRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ФилателияRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ФилателияRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ФилателияRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ХимияRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ХимияRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ХимияRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ХимияRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Экономическая_теорияRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Экономическая_теорияRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Экономическая_теорияRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Экономическая_теорияRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Электротехника__РЭА_RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Электротехника__РЭА_Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Электротехника__РЭА_Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Электротехника__РЭА_Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Энциклопедии__словари__справочникиRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Энциклопедии__словари__справочникиRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Энциклопедии__словари__справочникиRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Энциклопедии__словари__справочникиRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ЯзыкиRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ЯзыкиRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ЯзыкиRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ЯзыкиRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Диссертации__авторефераты_по_философским_наукамRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Диссертации__авторефераты_по_философским_наукамRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Диссертации__авторефераты_по_философским_наукамRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Диссертации__авторефераты_по_философским_наукамRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ЮриспруденцияRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ЮриспруденцияRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ЮриспруденцияRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ЮриспруденцияRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Электронная_библиотека_фантастикиRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Электронная_библиотека_фантастикиRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Электронная_библиотека_фантастикиRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Электронная_библиотека_фантастикиRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Электронная_библиотека_фэнтезиRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Электронная_библиотека_фэнтезиRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Электронная_библиотека_фэнтезиRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Электронная_библиотека_фэнтезиRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Дополнительно_книгиRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Дополнительно_книгиRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Дополнительно_книгиRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Дополнительно_книгиRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
