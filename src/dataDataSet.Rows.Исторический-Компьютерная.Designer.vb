Partial Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Исторический_разделRow
        Inherits Global.System.Data.DataRow
        
        Private tableИсторический_раздел As Исторический_разделDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableИсторический_раздел = CType(Me.Table,Исторический_разделDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableИсторический_раздел.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Исторический раздел' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableИсторический_раздел.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableИсторический_раздел.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Исторический раздел' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableИсторический_раздел.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableИсторический_раздел.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Исторический раздел' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableИсторический_раздел.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableИсторический_раздел.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableИсторический_раздел.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableИсторический_раздел.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableИсторический_раздел.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableИсторический_раздел.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableИсторический_раздел.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Книги_издательства__Osprey_publishing___военная_тематика_Row
        Inherits Global.System.Data.DataRow
        
        Private _tableКниги_издательства__Osprey_publishing___военная_тематика_ As _Книги_издательства__Osprey_publishing___военная_тематика_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableКниги_издательства__Osprey_publishing___военная_тематика_ = CType(Me.Table,_Книги_издательства__Osprey_publishing___военная_тематика_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Книги издательства "&Global.Microsoft.VisualBasic.ChrW(34)&"Osprey"& _ 
                            " publishing"&Global.Microsoft.VisualBasic.ChrW(34)&" (военная тематика)' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Книги издательства "&Global.Microsoft.VisualBasic.ChrW(34)&"Osprey"& _ 
                            " publishing"&Global.Microsoft.VisualBasic.ChrW(34)&" (военная тематика)' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Книги издательства "&Global.Microsoft.VisualBasic.ChrW(34)&"Osprey"& _ 
                            " publishing"&Global.Microsoft.VisualBasic.ChrW(34)&" (военная тематика)' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableКниги_издательства__Osprey_publishing___военная_тематика_.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__Row
        Inherits Global.System.Data.DataRow
        
        Private _tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__ As _Книги_издательства__Wiley_Publishing___Серия__Для_чайников__DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__ = CType(Me.Table,_Книги_издательства__Wiley_Publishing___Серия__Для_чайников__DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Книги издательства "&Global.Microsoft.VisualBasic.ChrW(34)&"Wiley"& _ 
                            " Publishing"&Global.Microsoft.VisualBasic.ChrW(34)&" (Серия "&Global.Microsoft.VisualBasic.ChrW(34)&"Для чайников"&Global.Microsoft.VisualBasic.ChrW(34)&")' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Книги издательства "&Global.Microsoft.VisualBasic.ChrW(34)&"Wiley"& _ 
                            " Publishing"&Global.Microsoft.VisualBasic.ChrW(34)&" (Серия "&Global.Microsoft.VisualBasic.ChrW(34)&"Для чайников"&Global.Microsoft.VisualBasic.ChrW(34)&")' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Книги издательства "&Global.Microsoft.VisualBasic.ChrW(34)&"Wiley"& _ 
                            " Publishing"&Global.Microsoft.VisualBasic.ChrW(34)&" (Серия "&Global.Microsoft.VisualBasic.ChrW(34)&"Для чайников"&Global.Microsoft.VisualBasic.ChrW(34)&")' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableКниги_издательства__Wiley_Publishing___Серия__Для_чайников__.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Книги_по_военной_историиRow
        Inherits Global.System.Data.DataRow
        
        Private tableКниги_по_военной_истории As Книги_по_военной_историиDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableКниги_по_военной_истории = CType(Me.Table,Книги_по_военной_историиDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableКниги_по_военной_истории.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Книги по военной истории' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКниги_по_военной_истории.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableКниги_по_военной_истории.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Книги по военной истории' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКниги_по_военной_истории.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableКниги_по_военной_истории.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Книги по военной истории' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКниги_по_военной_истории.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableКниги_по_военной_истории.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableКниги_по_военной_истории.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableКниги_по_военной_истории.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableКниги_по_военной_истории.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableКниги_по_военной_истории.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableКниги_по_военной_истории.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Книги_по_медицине__здоровью__спортуRow
        Inherits Global.System.Data.DataRow
        
        Private _tableКниги_по_медицине__здоровью__спорту As _Книги_по_медицине__здоровью__спортуDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableКниги_по_медицине__здоровью__спорту = CType(Me.Table,_Книги_по_медицине__здоровью__спортуDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_по_медицине__здоровью__спорту.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Книги по медицине, здоровью, спорту' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_по_медицине__здоровью__спорту.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_по_медицине__здоровью__спорту.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Книги по медицине, здоровью, спорту' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_по_медицине__здоровью__спорту.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableКниги_по_медицине__здоровью__спорту.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Книги по медицине, здоровью, спорту' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._tableКниги_по_медицине__здоровью__спорту.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableКниги_по_медицине__здоровью__спорту.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableКниги_по_медицине__здоровью__спорту.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableКниги_по_медицине__здоровью__спорту.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableКниги_по_медицине__здоровью__спорту.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableКниги_по_медицине__здоровью__спорту.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableКниги_по_медицине__здоровью__спорту.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Книги_по_философииRow
        Inherits Global.System.Data.DataRow
        
        Private tableКниги_по_философии As Книги_по_философииDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableКниги_по_философии = CType(Me.Table,Книги_по_философииDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableКниги_по_философии.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Книги по философии' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКниги_по_философии.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableКниги_по_философии.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Книги по философии' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКниги_по_философии.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableКниги_по_философии.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Книги по философии' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableКниги_по_философии.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableКниги_по_философии.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableКниги_по_философии.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableКниги_по_философии.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableКниги_по_философии.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableКниги_по_философии.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableКниги_по_философии.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Коллекция_книг__мехмат__и__хоумлаб_Row
        Inherits Global.System.Data.DataRow
        
        Private _tableКоллекция_книг__мехмат__и__хоумлаб_ As _Коллекция_книг__мехмат__и__хоумлаб_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableКоллекция_книг__мехмат__и__хоумлаб_ = CType(Me.Table,_Коллекция_книг__мехмат__и__хоумлаб_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Коллекция книг "&Global.Microsoft.VisualBasic.ChrW(34)&"мехма"& _ 
                            "т"&Global.Microsoft.VisualBasic.ChrW(34)&" и "&Global.Microsoft.VisualBasic.ChrW(34)&"хоумлаб"&Global.Microsoft.VisualBasic.ChrW(34)&"' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Колл"& _ 
                            "екция книг "&Global.Microsoft.VisualBasic.ChrW(34)&"мехмат"&Global.Microsoft.VisualBasic.ChrW(34)&" и "&Global.Microsoft.VisualBasic.ChrW(34)&"хоумлаб"&Global.Microsoft.VisualBasic.ChrW(34)&"' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Колле"& _ 
                            "кция книг "&Global.Microsoft.VisualBasic.ChrW(34)&"мехмат"&Global.Microsoft.VisualBasic.ChrW(34)&" и "&Global.Microsoft.VisualBasic.ChrW(34)&"хоумлаб"&Global.Microsoft.VisualBasic.ChrW(34)&"' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableКоллекция_книг__мехмат__и__хоумлаб_.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Коллекция_книг_по_компьютерной_тематикеRow
        Inherits Global.System.Data.DataRow
        
        Private tableКоллекция_книг_по_компьютерной_тематике As Коллекция_книг_по_компьютерной_тематикеDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableКоллекция_книг_по_компьютерной_тематике = CType(Me.Table,Коллекция_книг_по_компьютерной_тематикеDataTable)
        End Sub
        
    End Class
    
End Class
