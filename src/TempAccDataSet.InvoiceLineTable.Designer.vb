Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AcctHelpDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAcctHelpRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TempAccDataSet = New TempAccDataSet()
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
            attribute2.FixedValue = "tblAcctHelpDataTable"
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class MasterRecordRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As tblBMRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblBMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
        
        Public Function GetEventRow() As tblBMRow
            Return Me._eventRow
        End Function
        
        Public Function GetEventAction() As Global.System.Data.DataRowAction
            Return Me._eventAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class InvoiceLineDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCustomersRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _textColumn100 As Global.System.Data.DataColumn
        
        Private _codeColumn10 As Global.System.Data.DataColumn
        
        Private _textColumn255A As Global.System.Data.DataColumn
        
        Private _textColumn60A As Global.System.Data.DataColumn
        
        Private _textColumn60B As Global.System.Data.DataColumn
        
        Private _textColumn255B As Global.System.Data.DataColumn
        
        Private _shortTextColumn30A As Global.System.Data.DataColumn
        
        Private _shortTextColumn30B As Global.System.Data.DataColumn
        
        Private _textColumn20 As Global.System.Data.DataColumn
        
        Private _textColumn30 As Global.System.Data.DataColumn
        
        Private _textColumn48A As Global.System.Data.DataColumn
        
        Private _textColumn48B As Global.System.Data.DataColumn
        
        Private _intColumn As Global.System.Data.DataColumn
        
        Private _boolColumnA As Global.System.Data.DataColumn
        
        Private _boolColumnB As Global.System.Data.DataColumn
        
        Private _doubleColumnA As Global.System.Data.DataColumn
        
        Private _doubleColumnB As Global.System.Data.DataColumn
        
        Private _doubleColumnC As Global.System.Data.DataColumn
        
        Private _rowChangingHandlers As TblCustomersRowChangeEventHandler
        
        Private _rowChangedHandlers As TblCustomersRowChangeEventHandler
        
        Private _rowDeletingHandlers As TblCustomersRowChangeEventHandler
        
        Private _rowDeletedHandlers As TblCustomersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCustomers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetTextColumn100() As Global.System.Data.DataColumn
            Return Me._textColumn100
        End Function
        
        Public Function GetCodeColumn10() As Global.System.Data.DataColumn
            Return Me._codeColumn10
        End Function
        
        Public Function GetTextColumn255A() As Global.System.Data.DataColumn
            Return Me._textColumn255A
        End Function
        
        Public Function GetTextColumn60A() As Global.System.Data.DataColumn
            Return Me._textColumn60A
        End Function
        
        Public Function GetTextColumn60B() As Global.System.Data.DataColumn
            Return Me._textColumn60B
        End Function
        
        Public Function GetTextColumn255B() As Global.System.Data.DataColumn
            Return Me._textColumn255B
        End Function
        
        Public Function GetShortTextColumn30A() As Global.System.Data.DataColumn
            Return Me._shortTextColumn30A
        End Function
        
        Public Function GetShortTextColumn30B() As Global.System.Data.DataColumn
            Return Me._shortTextColumn30B
        End Function
        
        Public Function GetTextColumn20() As Global.System.Data.DataColumn
            Return Me._textColumn20
        End Function
        
        Public Function GetTextColumn30() As Global.System.Data.DataColumn
            Return Me._textColumn30
        End Function
        
        Public Function GetTextColumn48A() As Global.System.Data.DataColumn
            Return Me._textColumn48A
        End Function
        
        Public Function GetTextColumn48B() As Global.System.Data.DataColumn
            Return Me._textColumn48B
        End Function
        
        Public Function GetIntColumn() As Global.System.Data.DataColumn
            Return Me._intColumn
        End Function
        
        Public Function GetBoolColumnA() As Global.System.Data.DataColumn
            Return Me._boolColumnA
        End Function
        
        Public Function GetBoolColumnB() As Global.System.Data.DataColumn
            Return Me._boolColumnB
        End Function
        
        Public Function GetDoubleColumnA() As Global.System.Data.DataColumn
            Return Me._doubleColumnA
        End Function
        
        Public Function GetDoubleColumnB() As Global.System.Data.DataColumn
            Return Me._doubleColumnB
        End Function
        
        Public Function GetDoubleColumnC() As Global.System.Data.DataColumn
            Return Me._doubleColumnC
        End Function
        
        '''<summary>
        '''Gets the number of rows in this DataTable.
        '''</summary>
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblCustomersRow
            Return CType(Me.Rows(index),tblCustomersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowChangingHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowChangingHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowChangedHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowChangedHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowDeletingHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowDeletingHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowDeletedHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As TblCustomersRowChangeEventHandler)
            Dim current As TblCustomersRowChangeEventHandler = Me._rowDeletedHandlers
            Dim previous As TblCustomersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblCustomersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),TblCustomersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblCustomersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddRowWithValues(ByVal CustomerName As String, ByVal PriceLevel As String, ByVal Address As String, ByVal Tel As String, ByVal RecordLoggedIn As String, ByVal ModifyHistory As String, ByVal Fiscal_ID As String, ByVal Owner As String, ByVal Post_Code As String, ByVal Contact As String, ByVal Tel2 As String, ByVal Fax As String, ByVal Term As Integer, ByVal Credit_Limit As Boolean, ByVal Details As Boolean, ByVal Marketer As Double, ByVal OpBal As Double, ByVal OpBalDate As Double) As tblCustomersRow
            Dim rowtblCustomersRow As tblCustomersRow = CType(Me.NewRow,tblCustomersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustomerName, PriceLevel, Address, Tel, RecordLoggedIn, ModifyHistory, Fiscal_ID, Owner, Post_Code, Contact, Tel2, Fax, Term, Credit_Limit, Details, Marketer, OpBal, OpBalDate}
            rowtblCustomersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCustomersRow)
            Return rowtblCustomersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal CustomerID As Integer) As tblCustomersRow
            Return CType(Me.Rows.Find(New Object() {CustomerID}),tblCustomersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceLineDataTable = CType(MyBase.Clone,InvoiceLineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceLineDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("CustomerID")
            Me._textColumn100 = MyBase.Columns("CustomerName")
            Me._codeColumn10 = MyBase.Columns("PriceLevel")
            Me._textColumn255A = MyBase.Columns("Address")
            Me._textColumn60A = MyBase.Columns("Tel")
            Me._textColumn60B = MyBase.Columns("RecordLoggedIn")
            Me._textColumn255B = MyBase.Columns("ModifyHistory")
            Me._shortTextColumn30A = MyBase.Columns("Fiscal_ID")
            Me._shortTextColumn30B = MyBase.Columns("Owner")
            Me._textColumn20 = MyBase.Columns("Post_Code")
            Me._textColumn30 = MyBase.Columns("Contact")
            Me._textColumn48A = MyBase.Columns("Tel2")
            Me._textColumn48B = MyBase.Columns("Fax")
            Me._intColumn = MyBase.Columns("Term")
            Me._boolColumnA = MyBase.Columns("Credit_Limit")
            Me._boolColumnB = MyBase.Columns("Details")
            Me._doubleColumnA = MyBase.Columns("Marketer")
            Me._doubleColumnB = MyBase.Columns("OpBal")
            Me._doubleColumnC = MyBase.Columns("OpBalDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._textColumn100 = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn100)
            Me._codeColumn10 = New Global.System.Data.DataColumn("PriceLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn10)
            Me._textColumn255A = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn255A)
            Me._textColumn60A = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn60A)
            Me._textColumn60B = New Global.System.Data.DataColumn("RecordLoggedIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn60B)
            Me._textColumn255B = New Global.System.Data.DataColumn("ModifyHistory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn255B)
            Me._shortTextColumn30A = New Global.System.Data.DataColumn("Fiscal_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shortTextColumn30A)
            Me._shortTextColumn30B = New Global.System.Data.DataColumn("Owner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._shortTextColumn30B.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOwner")
            Me._shortTextColumn30B.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OwnerColumn")
            Me._shortTextColumn30B.ExtendedProperties.Add("Generator_UserColumnName", "Owner")
            MyBase.Columns.Add(Me._shortTextColumn30B)
            Me._textColumn20 = New Global.System.Data.DataColumn("Post_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn20)
            Me._textColumn30 = New Global.System.Data.DataColumn("Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn30)
            Me._textColumn48A = New Global.System.Data.DataColumn("Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn48A)
            Me._textColumn48B = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn48B)
            Me._intColumn = New Global.System.Data.DataColumn("Term", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._intColumn)
            Me._boolColumnA = New Global.System.Data.DataColumn("Credit_Limit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumnA)
            Me._boolColumnB = New Global.System.Data.DataColumn("Details", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumnB)
            Me._doubleColumnA = New Global.System.Data.DataColumn("Marketer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._doubleColumnA)
            Me._doubleColumnB = New Global.System.Data.DataColumn("OpBal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._doubleColumnB)
            Me._doubleColumnC = New Global.System.Data.DataColumn("OpBalDate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._doubleColumnC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._textColumn100.MaxLength = 100
            Me._codeColumn10.MaxLength = 10
            Me._textColumn255A.MaxLength = 255
            Me._textColumn60A.MaxLength = 60
            Me._textColumn60B.MaxLength = 60
            Me._textColumn255B.MaxLength = 255
            Me._shortTextColumn30A.MaxLength = 30
            Me._shortTextColumn30B.MaxLength = 30
            Me._textColumn20.MaxLength = 20
            Me._textColumn30.MaxLength = 30
            Me._textColumn48A.MaxLength = 48
            Me._textColumn48B.MaxLength = 48
            MyBase.Columns.Add("COMPANY", GetType(String))
            MyBase.Columns.Add("LASTNAME", GetType(String))
            MyBase.Columns.Add("FIRSTNAME", GetType(String))
            MyBase.Columns.Add("ACCTCODE", GetType(String))
            MyBase.Columns.Add("CITY", GetType(String))
            MyBase.Columns.Add("STATEPROVINCE", GetType(String))
            MyBase.Columns.Add("ZIPPOSTALCODE", GetType(String))
            MyBase.Columns.Add("SHIPADDRESS", GetType(String))
            MyBase.Columns.Add("SHIPCITY", GetType(String))
            MyBase.Columns.Add("SHIPSTATEPROVINCE", GetType(String))
            MyBase.Columns.Add("BUSINESSPHONE", GetType(String))
            MyBase.Columns.Add("HOMEPHONE", GetType(String))
            MyBase.Columns.Add("FAXNUMBER", GetType(String))
            MyBase.Columns.Add("UNIONNAME", GetType(String))
            MyBase.Columns.Add("TERMRATE", GetType(String))
            MyBase.Columns.Add("DELETED", GetType(Boolean))
            MyBase.Columns.Add("DELETED1", GetType(Boolean))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewCustomersRow() As tblCustomersRow
            Return CType(Me.NewRow,tblCustomersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCustomersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCustomersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandlers) Is Nothing) Then
                Me._rowChangedHandlers.Invoke(Me, New CustomersRowChangeEvent(CType(e.Row,tblCustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandlers) Is Nothing) Then
                Me._rowChangingHandlers.Invoke(Me, New CustomersRowChangeEvent(CType(e.Row,tblCustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandlers) Is Nothing) Then
                Me._rowDeletedHandlers.Invoke(Me, New CustomersRowChangeEvent(CType(e.Row,tblCustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandlers) Is Nothing) Then
                Me._rowDeletingHandlers.Invoke(Me, New CustomersRowChangeEvent(CType(e.Row,tblCustomersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblCustomersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TempAccDataSet = New TempAccDataSet()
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
            attribute2.FixedValue = "tblCustomersDataTable"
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class EmployeeRowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _eventRow As tblEmployeesRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblEmployeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
        
        Public Function GetEventRow() As tblEmployeesRow
            Return Me._eventRow
        End Function
        
        Public Function GetEventAction() As Global.System.Data.DataRowAction
            Return Me._eventAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class GLPnLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As GLPnLRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As GLPnLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
        
        Public Function GetEventRow() As GLPnLRow
            Return Me._eventRow
        End Function
        
        Public Function GetEventAction() As Global.System.Data.DataRowAction
            Return Me._eventAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ExchangeRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGLSLNavRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _navTextColumnA As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _levelColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _navTextColumnE As Global.System.Data.DataColumn
        
        Private _flagColumn As Global.System.Data.DataColumn
        
        Private _navRowChangingHandlers As GlslNavRowChangeHandler
        
        Private _navRowChangedHandlers As GlslNavRowChangeHandler
        
        Private _navRowDeletingHandlers As GlslNavRowChangeHandler
        
        Private _navRowDeletedHandlers As GlslNavRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGLSLNav"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
