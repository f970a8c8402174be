Option Strict Off
Option Explicit On

Partial Public Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Коллекция_книг_по_компьютерной_тематикеRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableКоллекция_книг_по_компьютерной_тематике.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Коллекция книг по компьютерной тематике'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКоллекция_книг_по_компьютерной_тематике.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableКоллекция_книг_по_компьютерной_тематике.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Коллекция книг по компьютерной тематик"& _ 
                            "е' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКоллекция_книг_по_компьютерной_тематике.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableКоллекция_книг_по_компьютерной_тематике.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Коллекция книг по компьютерной тематике' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКоллекция_книг_по_компьютерной_тематике.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableКоллекция_книг_по_компьютерной_тематике.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableКоллекция_книг_по_компьютерной_тематике.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableКоллекция_книг_по_компьютерной_тематике.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableКоллекция_книг_по_компьютерной_тематике.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableКоллекция_книг_по_компьютерной_тематике.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableКоллекция_книг_по_компьютерной_тематике.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ЛитературоведениеRow
        Inherits Global.System.Data.DataRow
        
        Private tableЛитературоведение As ЛитературоведениеDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableЛитературоведение = CType(Me.Table,ЛитературоведениеDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableЛитературоведение.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Литературоведение' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЛитературоведение.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableЛитературоведение.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Литературоведение' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЛитературоведение.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableЛитературоведение.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Литературоведение' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЛитературоведение.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableЛитературоведение.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableЛитературоведение.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableЛитературоведение.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableЛитературоведение.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableЛитературоведение.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableЛитературоведение.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _Политология__ПолитикаRow
        Inherits Global.System.Data.DataRow
        
        Private _tableПолитология__Политика As _Политология__ПолитикаDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableПолитология__Политика = CType(Me.Table,_Политология__ПолитикаDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableПолитология__Политика.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Политология, Политика' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableПолитология__Политика.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableПолитология__Политика.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Политология, Политика' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableПолитология__Политика.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableПолитология__Политика.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Политология, Политика' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableПолитология__Политика.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableПолитология__Политика.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableПолитология__Политика.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableПолитология__Политика.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableПолитология__Политика.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableПолитология__Политика.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableПолитология__Политика.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Психология_и_ПсихотерапияRow
        Inherits Global.System.Data.DataRow
        
        Private tableПсихология_и_Психотерапия As Психология_и_ПсихотерапияDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableПсихология_и_Психотерапия = CType(Me.Table,Психология_и_ПсихотерапияDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableПсихология_и_Психотерапия.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Психология и Психотерапия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableПсихология_и_Психотерапия.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableПсихология_и_Психотерапия.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Психология и Психотерапия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableПсихология_и_Психотерапия.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableПсихология_и_Психотерапия.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Психология и Психотерапия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableПсихология_и_Психотерапия.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableПсихология_и_Психотерапия.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableПсихология_и_Психотерапия.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableПсихология_и_Психотерапия.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableПсихология_и_Психотерапия.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableПсихология_и_Психотерапия.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableПсихология_и_Психотерапия.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _Разнообразная_техническая_лит_раRow
        Inherits Global.System.Data.DataRow
        
        Private _tableРазнообразная_техническая_лит_ра As _Разнообразная_техническая_лит_раDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableРазнообразная_техническая_лит_ра = CType(Me.Table,_Разнообразная_техническая_лит_раDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableРазнообразная_техническая_лит_ра.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Разнообразная техническая лит-ра' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._tableРазнообразная_техническая_лит_ра.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableРазнообразная_техническая_лит_ра.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Разнообразная техническая лит-ра' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._tableРазнообразная_техническая_лит_ра.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableРазнообразная_техническая_лит_ра.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Разнообразная техническая лит-ра' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._tableРазнообразная_техническая_лит_ра.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableРазнообразная_техническая_лит_ра.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableРазнообразная_техническая_лит_ра.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableРазнообразная_техническая_лит_ра.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableРазнообразная_техническая_лит_ра.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableРазнообразная_техническая_лит_ра.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableРазнообразная_техническая_лит_ра.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Социологический_разделRow
        Inherits Global.System.Data.DataRow
        
        Private tableСоциологический_раздел As Социологический_разделDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableСоциологический_раздел = CType(Me.Table,Социологический_разделDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableСоциологический_раздел.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Социологический раздел' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableСоциологический_раздел.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableСоциологический_раздел.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Социологический раздел' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableСоциологический_раздел.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableСоциологический_раздел.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Социологический раздел' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableСоциологический_раздел.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableСоциологический_раздел.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableСоциологический_раздел.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableСоциологический_раздел.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableСоциологический_раздел.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableСоциологический_раздел.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableСоциологический_раздел.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class _Статьи__доклады__тезисы_по_философским_наукамRow
        Inherits Global.System.Data.DataRow
        
        Private _tableСтатьи__доклады__тезисы_по_философским_наукам As _Статьи__доклады__тезисы_по_философским_наукамDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableСтатьи__доклады__тезисы_по_философским_наукам = CType(Me.Table,_Статьи__доклады__тезисы_по_философским_наукамDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Статьи, доклады, тезисы по философским наук"& _ 
                            "ам' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Статьи, доклады, тезисы по философским на"& _ 
                            "укам' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Статьи, доклады, тезисы по философским наука"& _ 
                            "м' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableСтатьи__доклады__тезисы_по_философским_наукам.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Строительство_и_проектированиеRow
        Inherits Global.System.Data.DataRow
        
        Private tableСтроительство_и_проектирование As Строительство_и_проектированиеDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableСтроительство_и_проектирование = CType(Me.Table,Строительство_и_проектированиеDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableСтроительство_и_проектирование.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Строительство и проектирование' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableСтроительство_и_проектирование.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableСтроительство_и_проектирование.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Строительство и проектирование' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableСтроительство_и_проектирование.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableСтроительство_и_проектирование.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Строительство и проектирование' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableСтроительство_и_проектирование.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableСтроительство_и_проектирование.ДанныеColumn)
        End Function
        
    End Class
    
End Class
