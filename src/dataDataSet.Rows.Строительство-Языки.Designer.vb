Partial Public Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Строительство_и_проектированиеRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableСтроительство_и_проектирование.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableСтроительство_и_проектирование.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableСтроительство_и_проектирование.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableСтроительство_и_проектирование.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableСтроительство_и_проектирование.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Теоретическое_ЕстествознаниеRow
        Inherits Global.System.Data.DataRow
        
        Private tableТеоретическое_Естествознание As Теоретическое_ЕстествознаниеDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableТеоретическое_Естествознание = CType(Me.Table,Теоретическое_ЕстествознаниеDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableТеоретическое_Естествознание.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Теоретическое Естествознание' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableТеоретическое_Естествознание.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableТеоретическое_Естествознание.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Теоретическое Естествознание' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableТеоретическое_Естествознание.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableТеоретическое_Естествознание.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Теоретическое Естествознание' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableТеоретическое_Естествознание.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableТеоретическое_Естествознание.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableТеоретическое_Естествознание.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableТеоретическое_Естествознание.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableТеоретическое_Естествознание.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableТеоретическое_Естествознание.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableТеоретическое_Естествознание.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Учебники__ХрестоматииRow
        Inherits Global.System.Data.DataRow
        
        Private _tableУчебники__Хрестоматии As _Учебники__ХрестоматииDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableУчебники__Хрестоматии = CType(Me.Table,_Учебники__ХрестоматииDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableУчебники__Хрестоматии.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Учебники, Хрестоматии' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableУчебники__Хрестоматии.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableУчебники__Хрестоматии.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Учебники, Хрестоматии' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableУчебники__Хрестоматии.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableУчебники__Хрестоматии.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Учебники, Хрестоматии' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableУчебники__Хрестоматии.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableУчебники__Хрестоматии.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableУчебники__Хрестоматии.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableУчебники__Хрестоматии.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableУчебники__Хрестоматии.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableУчебники__Хрестоматии.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableУчебники__Хрестоматии.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ФилателияRow
        Inherits Global.System.Data.DataRow
        
        Private tableФилателия As ФилателияDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableФилателия = CType(Me.Table,ФилателияDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableФилателия.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Филателия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableФилателия.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableФилателия.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Филателия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableФилателия.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableФилателия.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Филателия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableФилателия.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableФилателия.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableФилателия.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableФилателия.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableФилателия.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableФилателия.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableФилателия.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ХимияRow
        Inherits Global.System.Data.DataRow
        
        Private tableХимия As ХимияDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableХимия = CType(Me.Table,ХимияDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableХимия.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Химия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableХимия.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableХимия.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Химия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableХимия.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableХимия.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Химия' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableХимия.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableХимия.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableХимия.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableХимия.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableХимия.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableХимия.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableХимия.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Экономическая_теорияRow
        Inherits Global.System.Data.DataRow
        
        Private tableЭкономическая_теория As Экономическая_теорияDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableЭкономическая_теория = CType(Me.Table,Экономическая_теорияDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭкономическая_теория.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Экономическая теория' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭкономическая_теория.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭкономическая_теория.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Экономическая теория' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭкономическая_теория.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableЭкономическая_теория.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Экономическая теория' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЭкономическая_теория.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableЭкономическая_теория.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableЭкономическая_теория.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableЭкономическая_теория.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableЭкономическая_теория.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableЭкономическая_теория.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableЭкономическая_теория.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Электротехника__РЭА_Row
        Inherits Global.System.Data.DataRow
        
        Private _tableЭлектротехника__РЭА_ As _Электротехника__РЭА_DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableЭлектротехника__РЭА_ = CType(Me.Table,_Электротехника__РЭА_DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableЭлектротехника__РЭА_.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Электротехника (РЭА)' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableЭлектротехника__РЭА_.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableЭлектротехника__РЭА_.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Электротехника (РЭА)' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableЭлектротехника__РЭА_.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableЭлектротехника__РЭА_.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Электротехника (РЭА)' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableЭлектротехника__РЭА_.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableЭлектротехника__РЭА_.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableЭлектротехника__РЭА_.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableЭлектротехника__РЭА_.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableЭлектротехника__РЭА_.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableЭлектротехника__РЭА_.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableЭлектротехника__РЭА_.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Энциклопедии__словари__справочникиRow
        Inherits Global.System.Data.DataRow
        
        Private _tableЭнциклопедии__словари__справочники As _Энциклопедии__словари__справочникиDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableЭнциклопедии__словари__справочники = CType(Me.Table,_Энциклопедии__словари__справочникиDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableЭнциклопедии__словари__справочники.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Энциклопедии, словари, справочники' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._tableЭнциклопедии__словари__справочники.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableЭнциклопедии__словари__справочники.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Энциклопедии, словари, справочники' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableЭнциклопедии__словари__справочники.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableЭнциклопедии__словари__справочники.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Энциклопедии, словари, справочники' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._tableЭнциклопедии__словари__справочники.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableЭнциклопедии__словари__справочники.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableЭнциклопедии__словари__справочники.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableЭнциклопедии__словари__справочники.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableЭнциклопедии__словари__справочники.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableЭнциклопедии__словари__справочники.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableЭнциклопедии__словари__справочники.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ЯзыкиRow
        Inherits Global.System.Data.DataRow
        
        Private tableЯзыки As ЯзыкиDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableЯзыки = CType(Me.Table,ЯзыкиDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableЯзыки.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Языки' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЯзыки.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableЯзыки.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Языки' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableЯзыки.НазваниеColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
