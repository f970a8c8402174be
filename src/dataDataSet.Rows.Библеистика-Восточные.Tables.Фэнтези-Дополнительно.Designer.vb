Partial Public Class dataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Библеистика__религиозно_церковное_христианствоRow
        Inherits Global.System.Data.DataRow
        
        Private _tableБиблеистика__религиозно_церковное_христианство As _Библеистика__религиозно_церковное_христианствоDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableБиблеистика__религиозно_церковное_христианство = CType(Me.Table,_Библеистика__религиозно_церковное_христианствоDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableБиблеистика__религиозно_церковное_христианство.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Библеистика, религиозно-церковное христианств"& _ 
                            "о' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableБиблеистика__религиозно_церковное_христианство.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableБиблеистика__религиозно_церковное_христианство.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Библеистика, религиозно-церковное христиан"& _ 
                            "ство' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableБиблеистика__религиозно_церковное_христианство.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableБиблеистика__религиозно_церковное_христианство.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Библеистика, религиозно-церковное христианств"& _ 
                            "о' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableБиблеистика__религиозно_церковное_христианство.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableБиблеистика__религиозно_церковное_христианство.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableБиблеистика__религиозно_церковное_христианство.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableБиблеистика__религиозно_церковное_христианство.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableБиблеистика__религиозно_церковное_христианство.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableБиблеистика__религиозно_церковное_христианство.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableБиблеистика__религиозно_церковное_христианство.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class БиологияRow
        Inherits Global.System.Data.DataRow
        
        Private tableБиология As БиологияDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableБиология = CType(Me.Table,БиологияDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me.tableБиология.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Биология' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableБиология.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me.tableБиология.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Биология' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableБиология.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me.tableБиология.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Биология' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableБиология.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me.tableБиология.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me.tableБиология.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me.tableБиология.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me.tableБиология.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me.tableБиология.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me.tableБиология.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаRow
        Inherits Global.System.Data.DataRow
        
        Private _tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика As _Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика = CType(Me.Table,_Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Данные() As String
            Get
                Try 
                    Return CType(Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.ДанныеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Данные' in table 'Восточные учения, эзотерика, теософия, окку"& _ 
                            "льтизм, каббалистика' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.ДанныеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Название() As String
            Get
                Try 
                    Return CType(Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.НазваниеColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Название' in table 'Восточные учения, эзотерика, теософия, ок"& _ 
                            "культизм, каббалистика' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.НазваниеColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Размер() As String
            Get
                Try 
                    Return CType(Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.РазмерColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Размер' in table 'Восточные учения, эзотерика, теософия, окку"& _ 
                            "льтизм, каббалистика' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.РазмерColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsДанныеNull() As Boolean
            Return Me.IsNull(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.ДанныеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetДанныеNull()
            Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.ДанныеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsНазваниеNull() As Boolean
            Return Me.IsNull(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.НазваниеColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetНазваниеNull()
            Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.НазваниеColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsРазмерNull() As Boolean
            Return Me.IsNull(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.РазмерColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetРазмерNull()
            Me(Me._tableВосточные_учения__эзотерика__теософия__оккультизм__каббалистика.РазмерColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class Электронная_библиотека_фэнтезиDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dataDataSet = New dataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Электронная_библиотека_фэнтезиDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Дополнительно_книгиDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnДанные As Global.System.Data.DataColumn
        
        Private columnНазвание As Global.System.Data.DataColumn
        
        Private columnРазмер As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Дополнительно книги"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ДанныеColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnДанные
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property НазваниеColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnНазвание
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property РазмерColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnРазмер
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Дополнительно_книгиRow
            Get
                Return CType(Me.Rows(index),Дополнительно_книгиRow)
            End Get
        End Property
        
        Public Event Дополнительно_книгиRowChanging As Дополнительно_книгиRowChangeEventHandler
        
        Public Event Дополнительно_книгиRowChanged As Дополнительно_книгиRowChangeEventHandler
        
        Public Event Дополнительно_книгиRowDeleting As Дополнительно_книгиRowChangeEventHandler
        
        Public Event Дополнительно_книгиRowDeleted As Дополнительно_книгиRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddДополнительно_книгиRow(ByVal row As Дополнительно_книгиRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddДополнительно_книгиRow(ByVal Данные As String, ByVal Название As String, ByVal Размер As String) As Дополнительно_книгиRow
            Dim rowДополнительно_книгиRow As Дополнительно_книгиRow = CType(Me.NewRow,Дополнительно_книгиRow)
            Dim columnValuesArray() As Object = New Object() {Данные, Название, Размер}
            rowДополнительно_книгиRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowДополнительно_книгиRow)
            Return rowДополнительно_книгиRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Дополнительно_книгиDataTable = CType(MyBase.Clone,Дополнительно_книгиDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Дополнительно_книгиDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnДанные = MyBase.Columns("Данные")
            Me.columnНазвание = MyBase.Columns("Название")
            Me.columnРазмер = MyBase.Columns("Размер")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnДанные = New Global.System.Data.DataColumn("Данные", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnДанные)
            Me.columnНазвание = New Global.System.Data.DataColumn("Название", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnНазвание)
            Me.columnРазмер = New Global.System.Data.DataColumn("Размер", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnРазмер)
            Me.columnДанные.MaxLength = 50
            Me.columnНазвание.MaxLength = 255
            Me.columnРазмер.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewДополнительно_книгиRow() As Дополнительно_книгиRow
            Return CType(Me.NewRow,Дополнительно_книгиRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Дополнительно_книгиRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Дополнительно_книгиRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Дополнительно_книгиRowChanged(Me, New Дополнительно_книгиRowChangeEvent(CType(e.Row,Дополнительно_книгиRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Дополнительно_книгиRowChanging(Me, New Дополнительно_книгиRowChangeEvent(CType(e.Row,Дополнительно_книгиRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Дополнительно_книгиRowDeleted(Me, New Дополнительно_книгиRowChangeEvent(CType(e.Row,Дополнительно_книгиRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Дополнительно_книгиRowDeleting(Me, New Дополнительно_книгиRowChangeEvent(CType(e.Row,Дополнительно_книгиRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveДополнительно_книгиRow(ByVal row As Дополнительно_книгиRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dataDataSet = New dataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Дополнительно_книгиDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
