Option Strict Off
Option Explicit On

Partial Public Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoucherTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherTypeRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal schemaSet As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim stream1 As Global.System.IO.MemoryStream
            Dim stream2 As Global.System.IO.MemoryStream
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim anyElement1 As Global.System.Xml.Schema.XmlSchemaAny
            Dim anyElement2 As Global.System.Xml.Schema.XmlSchemaAny
            Dim dataSetSchema As Global.System.Xml.Schema.XmlSchema
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim namespaceAttribute As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim tableTypeAttribute As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim tempDataSet As TempAccDataSet = New TempAccDataSet()
            anyElement1 = New Global.System.Xml.Schema.XmlSchemaAny()
            anyElement1.Namespace = ""
            anyElement1.MinOccurs = New Decimal(0)
            anyElement1.MaxOccurs = Decimal.MaxValue
            anyElement1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(anyElement1)
            anyElement2 = New Global.System.Xml.Schema.XmlSchemaAny()
            anyElement2.Namespace = "http://www.w3.org/2001/XMLSchema"
            anyElement2.MinOccurs = New Decimal(1)
            anyElement2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(anyElement2)
            namespaceAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            namespaceAttribute.Name = "namespace"
            namespaceAttribute.FixedValue = tempDataSet.Namespace
            complexType.Attributes.Add(namespaceAttribute)
            tableTypeAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            tableTypeAttribute.Name = "tableTypeName"
            tableTypeAttribute.FixedValue = "tblVoucherTypeDataTable"
            complexType.Attributes.Add(tableTypeAttribute)
            complexType.Particle = sequence
            dataSetSchema = tempDataSet.GetSchemaSerializable
            Dim schema As Global.System.Xml.Schema.XmlSchema
            If schemaSet.Contains(dataSetSchema.TargetNamespace) Then
                stream1 = New Global.System.IO.MemoryStream()
                stream2 = New Global.System.IO.MemoryStream()
                Try
                    Dim schemaEnumerator As Global.System.Collections.IEnumerator = Nothing
                    schema = Nothing
                    dataSetSchema.Write(stream1)
                    schemaEnumerator = schemaSet.Schemas(dataSetSchema.TargetNamespace).GetEnumerator
                    Do While schemaEnumerator.MoveNext
                        schema = CType(schemaEnumerator.Current,Global.System.Xml.Schema.XmlSchema)
                        stream2.SetLength(0)
                        schema.Write(stream2)
                        If (stream1.Length = stream2.Length) Then
                            stream1.Position = 0
                            stream2.Position = 0
                            
                            Do While ((stream1.Position <> stream1.Length)  _
                                        AndAlso (stream1.ReadByte = stream2.ReadByte))
                                
                                
                            Loop
                            If (stream1.Position = stream1.Length) Then
                                Return complexType
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (stream1) Is Nothing) Then
                        stream1.Close
                    End If
                    If (Not (stream2) Is Nothing) Then
                        stream2.Close
                    End If
                End Try
            End If
            schemaSet.Add(dataSetSchema)
            Return complexType
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class AcctHelpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _acctHelpRow As tblAcctHelpRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblAcctHelpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._acctHelpRow = row
            Me._action = action
        End Sub
        
        Public Function Row() As tblAcctHelpRow
            Return Me._acctHelpRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Reflection.DefaultMemberAttribute("Item"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ContractDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblContractRow)
        
        Private _contractId As Global.System.Data.DataColumn
        
        Private _contractGroupId As Global.System.Data.DataColumn
        
        Private _contractCode As Global.System.Data.DataColumn
        
        Private _contractName As Global.System.Data.DataColumn
        
        Private _customerId As Global.System.Data.DataColumn
        
        Private _remarks As Global.System.Data.DataColumn
        
        Private _startDate As Global.System.Data.DataColumn
        
        Private _endDate As Global.System.Data.DataColumn
        
        Private _renewDate As Global.System.Data.DataColumn
        
        Private _signedDate As Global.System.Data.DataColumn
        
        Private _amount As Global.System.Data.DataColumn
        
        Private _termMonths As Global.System.Data.DataColumn
        
        Private _status As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChanging As ContractRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChanged As ContractRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeleting As ContractRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeleted As ContractRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblContract"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        Public Function ContractIdColumn() As Global.System.Data.DataColumn
            Return Me._contractId
        End Function
        
        Public Function ContractGroupIdColumn() As Global.System.Data.DataColumn
            Return Me._contractGroupId
        End Function
        
        Public Function ContractCodeColumn() As Global.System.Data.DataColumn
            Return Me._contractCode
        End Function
        
        Public Function ContractNameColumn() As Global.System.Data.DataColumn
            Return Me._contractName
        End Function
        
        Public Function CustomerIdColumn() As Global.System.Data.DataColumn
            Return Me._customerId
        End Function
        
        Public Function RemarksColumn() As Global.System.Data.DataColumn
            Return Me._remarks
        End Function
        
        Public Function StartDateColumn() As Global.System.Data.DataColumn
            Return Me._startDate
        End Function
        
        Public Function EndDateColumn() As Global.System.Data.DataColumn
            Return Me._endDate
        End Function
        
        Public Function RenewDateColumn() As Global.System.Data.DataColumn
            Return Me._renewDate
        End Function
        
        Public Function SignedDateColumn() As Global.System.Data.DataColumn
            Return Me._signedDate
        End Function
        
        Public Function AmountColumn() As Global.System.Data.DataColumn
            Return Me._amount
        End Function
        
        Public Function TermMonthsColumn() As Global.System.Data.DataColumn
            Return Me._termMonths
        End Function
        
        Public Function StatusColumn() As Global.System.Data.DataColumn
            Return Me._status
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetContractRowAt(ByVal index As Integer) As tblContractRow
            Return CType(Me.Rows(index),tblContractRow)
        End Function
        
        Public Sub AddRowChanging(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowChanging
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim combined As ContractRowChangeEventHandler = CType([Delegate].Combine(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowChanging, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChanging(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowChanging
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim remaining As ContractRowChangeEventHandler = CType([Delegate].Remove(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowChanging, remaining, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowChanged(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowChanged
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim combined As ContractRowChangeEventHandler = CType([Delegate].Combine(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowChanged, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChanged(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowChanged
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim remaining As ContractRowChangeEventHandler = CType([Delegate].Remove(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowChanged, remaining, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeleting(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowDeleting
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim combined As ContractRowChangeEventHandler = CType([Delegate].Combine(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowDeleting, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowDeleting
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim remaining As ContractRowChangeEventHandler = CType([Delegate].Remove(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowDeleting, remaining, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeleted(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowDeleted
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim combined As ContractRowChangeEventHandler = CType([Delegate].Combine(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowDeleted, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeleted(ByVal handler As ContractRowChangeEventHandler)
            Dim current As ContractRowChangeEventHandler = Me._rowDeleted
            Dim original As ContractRowChangeEventHandler
            Do
                original = current
                Dim remaining As ContractRowChangeEventHandler = CType([Delegate].Remove(original, handler),ContractRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ContractRowChangeEventHandler)(Me._rowDeleted, remaining, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddContractRow(ByVal row As tblContractRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddContractRowValues(ByVal contractGroupId As Integer, ByVal contractCode As String, ByVal contractName As String, ByVal customerId As Integer, ByVal remarks As String, ByVal startDate As Date, ByVal endDate As Date, ByVal renewDate As Date, ByVal signedDate As Date, ByVal amount As Decimal, ByVal termMonths As Integer, ByVal status As Integer) As tblContractRow
            Dim newRow As tblContractRow = CType(Me.NewRow,tblContractRow)
            Dim columnValues As Object() = New Object() {Nothing, contractGroupId, contractCode, contractName, customerId, remarks, startDate, endDate, renewDate, signedDate, amount, termMonths, status}
            newRow.ItemArray = columnValues
            Me.Rows.Add(newRow)
            Return newRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByContractId(ByVal contractId As Integer) As tblContractRow
            Dim foundRow As tblContractRow = CType(Me.Rows.Find(New Object() {contractId}),tblContractRow)
            Return foundRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cloned As ContractDataTable = CType(MyBase.Clone,ContractDataTable)
            cloned.InitVars
            Return cloned
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContractDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._contractId = MyBase.Columns("ContractID")
            Me._contractGroupId = MyBase.Columns("ContSetCode")
            Me._contractCode = MyBase.Columns("ContractNo")
            Me._contractName = MyBase.Columns("ContractName")
            Me._customerId = MyBase.Columns("CustID")
            Me._remarks = MyBase.Columns("BillCode")
            Me._startDate = MyBase.Columns("SignDate")
            Me._endDate = MyBase.Columns("ExpiryFrom")
            Me._renewDate = MyBase.Columns("ExpiryTo")
            Me._signedDate = MyBase.Columns("ExpiryHand")
            Me._amount = MyBase.Columns("ContractAmt")
            Me._termMonths = MyBase.Columns("BillNoSet")
            Me._status = MyBase.Columns("SECAccountId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._contractId = New Global.System.Data.DataColumn("ContractID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._contractId)
            Me._contractGroupId = New Global.System.Data.DataColumn("ContSetCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._contractGroupId)
            Me._contractCode = New Global.System.Data.DataColumn("ContractNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._contractCode)
            Me._contractName = New Global.System.Data.DataColumn("ContractName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._contractName)
            Me._customerId = New Global.System.Data.DataColumn("CustID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._customerId)
            Me._remarks = New Global.System.Data.DataColumn("BillCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._remarks)
            Me._startDate = New Global.System.Data.DataColumn("SignDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._startDate)
            Me._endDate = New Global.System.Data.DataColumn("ExpiryFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._endDate)
            Me._renewDate = New Global.System.Data.DataColumn("ExpiryTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._renewDate)
            Me._signedDate = New Global.System.Data.DataColumn("ExpiryHand", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._signedDate)
            Me._amount = New Global.System.Data.DataColumn("ContractAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount)
            Me._termMonths = New Global.System.Data.DataColumn("BillNoSet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._termMonths)
            Me._status = New Global.System.Data.DataColumn("SECAccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._status)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._contractId}, true))
            Me._contractId.AutoIncrement = true
            Me._contractId.AutoIncrementSeed = -1
            Me._contractId.AutoIncrementStep = -1
            Me._contractId.AllowDBNull = false
            Me._contractId.Unique = true
            Me._contractCode.MaxLength = 50
            Me._contractName.MaxLength = 100
            Me._remarks.MaxLength = 255
            MyBase.Columns.Add("Code", GetType(String))
            MyBase.Columns.Add("Dn", GetType(String))
            MyBase.Columns.Add("Code2", GetType(Integer))
            MyBase.Columns.Add(ResourceStrings.ect(2145857606), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857619), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857640), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857922), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857938), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857955), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857980), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857989), GetType(String))
            MyBase.Columns.Add(ResourceStrings.ect(2145857992), GetType(String))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewContractRow() As tblContractRow
            Return CType(Me.NewRow,tblContractRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblContractRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblContractRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Me._rowChanged.Invoke(Me, New ContractRowChangeEvent(CType(e.Row,tblContractRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Me._rowChanging.Invoke(Me, New ContractRowChangeEvent(CType(e.Row,tblContractRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Me._rowDeleted.Invoke(Me, New ContractRowChangeEvent(CType(e.Row,tblContractRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Me._rowDeleting.Invoke(Me, New ContractRowChangeEvent(CType(e.Row,tblContractRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContractRow(ByVal row As tblContractRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal schemaSet As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim stream1 As Global.System.IO.MemoryStream
            Dim stream2 As Global.System.IO.MemoryStream
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim anyElement1 As Global.System.Xml.Schema.XmlSchemaAny
            Dim anyElement2 As Global.System.Xml.Schema.XmlSchemaAny
            Dim dataSetSchema As Global.System.Xml.Schema.XmlSchema
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim namespaceAttribute As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim tableTypeAttribute As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim tempDataSet As TempAccDataSet = New TempAccDataSet()
            anyElement1 = New Global.System.Xml.Schema.XmlSchemaAny()
            anyElement1.Namespace = ""
            anyElement1.MinOccurs = New Decimal(0)
            anyElement1.MaxOccurs = Decimal.MaxValue
            anyElement1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(anyElement1)
            anyElement2 = New Global.System.Xml.Schema.XmlSchemaAny()
            anyElement2.Namespace = "http://www.w3.org/2001/XMLSchema"
            anyElement2.MinOccurs = New Decimal(1)
            anyElement2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(anyElement2)
            namespaceAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            namespaceAttribute.Name = "namespace"
            namespaceAttribute.FixedValue = tempDataSet.Namespace
            complexType.Attributes.Add(namespaceAttribute)
            tableTypeAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            tableTypeAttribute.Name = "tableTypeName"
            tableTypeAttribute.FixedValue = "tblContractDataTable"
            complexType.Attributes.Add(tableTypeAttribute)
            complexType.Particle = sequence
            dataSetSchema = tempDataSet.GetSchemaSerializable
            Dim schema As Global.System.Xml.Schema.XmlSchema
            If schemaSet.Contains(dataSetSchema.TargetNamespace) Then
                stream1 = New Global.System.IO.MemoryStream()
                stream2 = New Global.System.IO.MemoryStream()
                Try
                    Dim schemaEnumerator As Global.System.Collections.IEnumerator = Nothing
                    schema = Nothing
                    dataSetSchema.Write(stream1)
                    schemaEnumerator = schemaSet.Schemas(dataSetSchema.TargetNamespace).GetEnumerator
                    Do While schemaEnumerator.MoveNext
                        schema = CType(schemaEnumerator.Current,Global.System.Xml.Schema.XmlSchema)
                        stream2.SetLength(0)
                        schema.Write(stream2)
                        If (stream1.Length = stream2.Length) Then
                            stream1.Position = 0
                            stream2.Position = 0
                            
                            Do While ((stream1.Position <> stream1.Length)  _
                                        AndAlso (stream1.ReadByte = stream2.ReadByte))
                                
                                
                            Loop
                            If (stream1.Position = stream1.Length) Then
                                Return complexType
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (stream1) Is Nothing) Then
                        stream1.Close
                    End If
                    If (Not (stream2) Is Nothing) Then
                        stream2.Close
                    End If
                End Try
            End If
            schemaSet.Add(dataSetSchema)
            Return complexType
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class CustomersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _customersRow As tblCustomersRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCustomersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._customersRow = row
            Me._action = action
        End Sub
        
        Public Function Row() As tblCustomersRow
            Return Me._customersRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class GLSLNavRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _glslNavRow As tblGLSLNavRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblGLSLNavRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._glslNavRow = row
            Me._action = action
        End Sub
        
        Public Function Row() As tblGLSLNavRow
            Return Me._glslNavRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class GLRecurRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _glRecurRow As GLRecurRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As GLRecurRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._glRecurRow = row
            Me._action = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMemberAttribute("Item")>  _
    Partial Public NotInheritable Class USysUserMenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of USysUserMenuRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _numberColumn As Global.System.Data.DataColumn
        
        Private _menuText As Global.System.Data.DataColumn
        
        Private _flagColumn As Global.System.Data.DataColumn
        
        Private _menuCommand As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChanging As USysUserMenuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChanged As USysUserMenuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeleting As USysUserMenuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeleted As USysUserMenuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "USysUserMenu"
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
        
        Public Function MenuIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function ParentMenuIdColumn() As Global.System.Data.DataColumn
            Return Me._numberColumn
        End Function
        
        Public Function MenuTextColumn() As Global.System.Data.DataColumn
            Return Me._menuText
        End Function
        
        Public Function MenuOrderColumn() As Global.System.Data.DataColumn
            Return Me._flagColumn
        End Function
        
        Public Function MenuCommandColumn() As Global.System.Data.DataColumn
            Return Me._menuCommand
        End Function
        
        Public Function IsVisibleColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetUSysUserMenuRowAt(ByVal index As Integer) As USysUserMenuRow
            Return CType(Me.Rows(index),USysUserMenuRow)
        End Function
        
        Public Sub AddRowChanging(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowChanging
            Dim original As USysUserMenuRowChangeEventHandler
            Do
                original = current
                Dim combined As USysUserMenuRowChangeEventHandler = CType([Delegate].Combine(original, handler),USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowChanging, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChanging(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowChanging
            Dim original As USysUserMenuRowChangeEventHandler
            Do
                original = current
                Dim remaining As USysUserMenuRowChangeEventHandler = CType([Delegate].Remove(original, handler),USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowChanging, remaining, original)
            Loop While current IsNot original
        End Sub
        
    End Class
    
End Class
