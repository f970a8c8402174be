Partial Public Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ЯзыкиRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableЯзыки.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Языки' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЯзыки.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableЯзыки.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableЯзыки.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableЯзыки.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableЯзыки.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableЯзыки.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableЯзыки.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Диссертации__авторефераты_по_философским_наукамRow
        Inherits Global.System.Data.DataRow
        
        Private _tableДиссертации__авторефераты_по_философским_наукам As _Диссертации__авторефераты_по_философским_наукамDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableДиссертации__авторефераты_по_философским_наукам = CType(Me.Table,_Диссертации__авторефераты_по_философским_наукамDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableДиссертации__авторефераты_по_философским_наукам.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Диссертации, авторефераты по философским на"& _ 
                            "укам' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableДиссертации__авторефераты_по_философским_наукам.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableДиссертации__авторефераты_по_философским_наукам.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Диссертации, авторефераты по философским на"& _ 
                            "укам' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableДиссертации__авторефераты_по_философским_наукам.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableДиссертации__авторефераты_по_философским_наукам.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Диссертации, авторефераты по философским нау"& _ 
                            "кам' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableДиссертации__авторефераты_по_философским_наукам.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableДиссертации__авторефераты_по_философским_наукам.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableДиссертации__авторефераты_по_философским_наукам.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableДиссертации__авторефераты_по_философским_наукам.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableДиссертации__авторефераты_по_философским_наукам.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableДиссертации__авторефераты_по_философским_наукам.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableДиссертации__авторефераты_по_философским_наукам.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ЮриспруденцияRow
        Inherits Global.System.Data.DataRow
        
        Private tableЮриспруденция As ЮриспруденцияDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableЮриспруденция = CType(Me.Table,ЮриспруденцияDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableЮриспруденция.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Юриспруденция' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЮриспруденция.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableЮриспруденция.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Юриспруденция' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЮриспруденция.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableЮриспруденция.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Юриспруденция' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЮриспруденция.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableЮриспруденция.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableЮриспруденция.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableЮриспруденция.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableЮриспруденция.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableЮриспруденция.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableЮриспруденция.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Электронная_библиотека_фантастикиRow
        Inherits Global.System.Data.DataRow
        
        Private tableЭлектронная_библиотека_фантастики As Электронная_библиотека_фантастикиDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableЭлектронная_библиотека_фантастики = CType(Me.Table,Электронная_библиотека_фантастикиDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭлектронная_библиотека_фантастики.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Электронная библиотека фантастики' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭлектронная_библиотека_фантастики.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭлектронная_библиотека_фантастики.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Электронная библиотека фантастики' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭлектронная_библиотека_фантастики.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableЭлектронная_библиотека_фантастики.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableЭлектронная_библиотека_фантастики.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableЭлектронная_библиотека_фантастики.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableЭлектронная_библиотека_фантастики.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Электронная_библиотека_фэнтезиRow
        Inherits Global.System.Data.DataRow
        
        Private tableЭлектронная_библиотека_фэнтези As Электронная_библиотека_фэнтезиDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableЭлектронная_библиотека_фэнтези = CType(Me.Table,Электронная_библиотека_фэнтезиDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭлектронная_библиотека_фэнтези.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Электронная библиотека фэнтези' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭлектронная_библиотека_фэнтези.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭлектронная_библиотека_фэнтези.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Электронная библиотека фэнтези' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭлектронная_библиотека_фэнтези.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭлектронная_библиотека_фэнтези.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Электронная библиотека фэнтези' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭлектронная_библиотека_фэнтези.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableЭлектронная_библиотека_фэнтези.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableЭлектронная_библиотека_фэнтези.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableЭлектронная_библиотека_фэнтези.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableЭлектронная_библиотека_фэнтези.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableЭлектронная_библиотека_фэнтези.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableЭлектронная_библиотека_фэнтези.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Дополнительно_книгиRow
        Inherits Global.System.Data.DataRow
        
        Private tableДополнительно_книги As Дополнительно_книгиDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableДополнительно_книги = CType(Me.Table,Дополнительно_книгиDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableДополнительно_книги.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Дополнительно книги' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableДополнительно_книги.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableДополнительно_книги.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Дополнительно книги' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableДополнительно_книги.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableДополнительно_книги.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Дополнительно книги' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableДополнительно_книги.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableДополнительно_книги.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableДополнительно_книги.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableДополнительно_книги.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableДополнительно_книги.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableДополнительно_книги.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableДополнительно_книги.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Библеистика__религиозно_церковное_христианствоRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Библеистика__религиозно_церковное_христианствоRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Библеистика__религиозно_церковное_христианствоRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Библеистика__религиозно_церковное_христианствоRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class БиологияRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As БиологияRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As БиологияRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As БиологияRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Исторический_разделRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Исторический_разделRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Исторический_разделRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Исторический_разделRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Книги_издательства__Osprey_publishing___военная_тематика_RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Книги_издательства__Osprey_publishing___военная_тематика_Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Книги_издательства__Osprey_publishing___военная_тематика_Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Книги_издательства__Osprey_publishing___военная_тематика_Row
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__Row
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Книги_по_военной_историиRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Книги_по_военной_историиRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Книги_по_военной_историиRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Книги_по_военной_историиRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Книги_по_медицине__здоровью__спортуRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Книги_по_медицине__здоровью__спортуRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Книги_по_медицине__здоровью__спортуRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Книги_по_медицине__здоровью__спортуRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Книги_по_философииRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Книги_по_философииRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Книги_по_философииRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Книги_по_философииRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Коллекция_книг__мехмат__и__хоумлаб_RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _Коллекция_книг__мехмат__и__хоумлаб_Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _Коллекция_книг__мехмат__и__хоумлаб_Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _Коллекция_книг__мехмат__и__хоумлаб_Row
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
