Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CurrencyDataTable2
        Inherits Global.System.Data.TypedTableBase(Of tblCurrencyRow)
        
        Private CurrencyId As Global.System.Data.DataColumn
        
        Private CurrencyCode As Global.System.Data.DataColumn
        
        Private CurrencyName As Global.System.Data.DataColumn
        
        Private Symbol As Global.System.Data.DataColumn
        
        Private BuyRate As Global.System.Data.DataColumn
        
        Private SellRate As Global.System.Data.DataColumn
        
        Private Factor As Global.System.Data.DataColumn
        
        Private DecimalPlaces As Global.System.Data.DataColumn
        
        Private Remarks As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.CurrencyId = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me.CurrencyCode = MyBase.Columns(ResourceStrings.ect(2145699173))
            Me.CurrencyName = MyBase.Columns(ResourceStrings.ect(2145704598))
            Me.Symbol = MyBase.Columns(ResourceStrings.ect(2145704579))
            Me.BuyRate = MyBase.Columns(ResourceStrings.ect(2145704639))
            Me.SellRate = MyBase.Columns(ResourceStrings.ect(2145704617))
            Me.Factor = MyBase.Columns(ResourceStrings.ect(2145704664))
            Me.DecimalPlaces = MyBase.Columns(ResourceStrings.ect(2145846031))
            Me.Remarks = MyBase.Columns(ResourceStrings.ect(2145772220))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.CurrencyId = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CurrencyId)
            Me.CurrencyCode = New Global.System.Data.DataColumn(ResourceStrings.ect(2145699173), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CurrencyCode)
            Me.CurrencyName = New Global.System.Data.DataColumn(ResourceStrings.ect(2145704598), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CurrencyName)
            Me.Symbol = New Global.System.Data.DataColumn(ResourceStrings.ect(2145704579), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Symbol)
            Me.BuyRate = New Global.System.Data.DataColumn(ResourceStrings.ect(2145704639), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.BuyRate)
            Me.SellRate = New Global.System.Data.DataColumn(ResourceStrings.ect(2145704617), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.SellRate)
            Me.Factor = New Global.System.Data.DataColumn(ResourceStrings.ect(2145704664), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Factor)
            Me.DecimalPlaces = New Global.System.Data.DataColumn(ResourceStrings.ect(2145846031), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DecimalPlaces)
            Me.Remarks = New Global.System.Data.DataColumn(ResourceStrings.ect(2145772220), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Remarks)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me.CurrencyId}, true))
            Me.CurrencyId.AutoIncrement = true
            Me.CurrencyId.AutoIncrementSeed = -1
            Me.CurrencyId.AutoIncrementStep = -1
            Me.CurrencyId.AllowDBNull = false
            Me.CurrencyId.Unique = true
            Me.CurrencyCode.MaxLength = 3
            Me.CurrencyName.MaxLength = 10
            Me.Symbol.MaxLength = 1
            Me.Remarks.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewCurrencyRow() As tblCurrencyRow
            Dim rowtblCurrencyRow As tblCurrencyRow = CType(Me.NewRow,tblCurrencyRow)
            Return rowtblCurrencyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCurrencyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCurrencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._currencyRowChanged) Is Nothing) Then
                Me._currencyRowChanged.Invoke(Me, New CurrencyRowChangeEvent(CType(e.Row,tblCurrencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._currencyRowChanging) Is Nothing) Then
                Me._currencyRowChanging.Invoke(Me, New CurrencyRowChangeEvent(CType(e.Row,tblCurrencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._currencyRowDeleted) Is Nothing) Then
                Me._currencyRowDeleted.Invoke(Me, New CurrencyRowChangeEvent(CType(e.Row,tblCurrencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._currencyRowDeleting) Is Nothing) Then
                Me._currencyRowDeleting.Invoke(Me, New CurrencyRowChangeEvent(CType(e.Row,tblCurrencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveCurrencyRow(ByVal row As tblCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TempAccDataSet = New TempAccDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.ect(2145792171)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.ect(2145792194)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.ect(2145792018)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.ect(2145792002)
            attribute2.FixedValue = ResourceStrings.ect(2145496818)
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
    Public NotInheritable Class DepreciationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblDepreciationRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblDepreciationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblDepreciationRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class MessageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblMsgsRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblMsgsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblMsgsRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class ReportDetail1RowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _row As tblReportDetail1Row
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblReportDetail1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblReportDetail1Row
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class GLVchTemplateDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLVchTemplateRow)
        
        Private Id As Global.System.Data.DataColumn
        
        Private Name As Global.System.Data.DataColumn
        
        Private Code As Global.System.Data.DataColumn
        
        Private ParentId As Global.System.Data.DataColumn
        
        Private Level As Global.System.Data.DataColumn
        
        Private [Type] As Global.System.Data.DataColumn
        
        Private Description As Global.System.Data.DataColumn
        
        Private IsActive As Global.System.Data.DataColumn
        
        Private SortOrder As Global.System.Data.DataColumn
        
        Private Remarks As Global.System.Data.DataColumn
        
        Private _rowChanging As GLVchTemplateRowChangeHandler
        
        Private _rowChanged As GLVchTemplateRowChangeHandler
        
        Private _rowDeleting As GLVchTemplateRowChangeHandler
        
        Private _rowDeleted As GLVchTemplateRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145661440)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLVchTemplateDataTable = CType(MyBase.Clone,GLVchTemplateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLVchTemplateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLVchTemplateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLVchTemplateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Me._rowChanged.Invoke(Me, New GLVchTemplateRowChangeEvent(CType(e.Row,GLVchTemplateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Me._rowChanging.Invoke(Me, New GLVchTemplateRowChangeEvent(CType(e.Row,GLVchTemplateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Me._rowDeleted.Invoke(Me, New GLVchTemplateRowChangeEvent(CType(e.Row,GLVchTemplateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Me._rowDeleting.Invoke(Me, New GLVchTemplateRowChangeEvent(CType(e.Row,GLVchTemplateRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class SysInformationRowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _row As USysInformationRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As USysInformationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As USysInformationRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class UnitsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblUnitsRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblUnitsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblUnitsRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class VoucherDetailDataTable2
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherDetailDetailRow)
        
        Private DetailId As Global.System.Data.DataColumn
        
        Private VoucherId As Global.System.Data.DataColumn
        
        Private AccountId As Global.System.Data.DataColumn
        
        Private AccountCode As Global.System.Data.DataColumn
        
        Private AccountName As Global.System.Data.DataColumn
        
        Private Debit As Global.System.Data.DataColumn
        
        Private Amount As Global.System.Data.DataColumn
        
        Private Amount2 As Global.System.Data.DataColumn
        
        Private EntryType As Global.System.Data.DataColumn
        
        Private ChequeNo As Global.System.Data.DataColumn
        
        Private ChequeDate As Global.System.Data.DataColumn
        
        Private CostCentre As Global.System.Data.DataColumn
        
        Private EntryDate As Global.System.Data.DataColumn
        
        Private Rate As Global.System.Data.DataColumn
        
        Private IsPosted As Global.System.Data.DataColumn
        
        Private Discount As Global.System.Data.DataColumn
        
        Private IsReversed As Global.System.Data.DataColumn
        
        Private IsApproved As Global.System.Data.DataColumn
        
        Private IsExported As Global.System.Data.DataColumn
        
        Private IsDeleted As Global.System.Data.DataColumn
        
        Private Remarks As Global.System.Data.DataColumn
        
        Private Currency As Global.System.Data.DataColumn
        
        Private Branch As Global.System.Data.DataColumn
        
        Private Department As Global.System.Data.DataColumn
        
        Private ItemName As Global.System.Data.DataColumn
        
        Private BatchNo As Global.System.Data.DataColumn
        
        Private Currency2 As Global.System.Data.DataColumn
        
        Private Location As Global.System.Data.DataColumn
        
        Private Department2 As Global.System.Data.DataColumn
        
        Private Project As Global.System.Data.DataColumn
        
        Private Employee As Global.System.Data.DataColumn
        
        Private Branch2 As Global.System.Data.DataColumn
        
        Private CreatedBy As Global.System.Data.DataColumn
        
        Private CreatedOn As Global.System.Data.DataColumn
        
        Private Balance As Global.System.Data.DataColumn
        
        Private Checksum As Global.System.Data.DataColumn
        
        Private _rowChanging As VoucherDetailRowChangeEventHandler
        
        Private _rowChanged As VoucherDetailRowChangeEventHandler
        
        Private _rowDeleting As VoucherDetailRowChangeEventHandler
        
        Private _rowDeleted As VoucherDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145478741)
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
            Me.InitColumns
        End Sub
        
        Public Function GetVoucherIdColumn() As Global.System.Data.DataColumn
            Return Me.DetailId
        End Function
        
        Public Function GetVoucherNoColumn() As Global.System.Data.DataColumn
            Return Me.VoucherId
        End Function
        
        Public Function GetAccountIdColumn() As Global.System.Data.DataColumn
            Return Me.AccountId
        End Function
        
        Public Function GetAccountNameColumn() As Global.System.Data.DataColumn
            Return Me.AccountCode
        End Function
        
        Public Function GetDateColumn() As Global.System.Data.DataColumn
            Return Me.AccountName
        End Function
        
        Public Function GetDebitColumn() As Global.System.Data.DataColumn
            Return Me.Debit
        End Function
        
        Public Function GetCreditColumn() As Global.System.Data.DataColumn
            Return Me.Amount
        End Function
        
        Public Function GetAmountColumn() As Global.System.Data.DataColumn
            Return Me.Amount2
        End Function
        
        Public Function GetNarrationColumn() As Global.System.Data.DataColumn
            Return Me.EntryType
        End Function
        
        Public Function GetChequeNoColumn() As Global.System.Data.DataColumn
            Return Me.ChequeNo
        End Function
        
        Public Function GetChequeDateColumn() As Global.System.Data.DataColumn
            Return Me.ChequeDate
        End Function
        
        Public Function GetCostCentreColumn() As Global.System.Data.DataColumn
            Return Me.CostCentre
        End Function
        
        Public Function GetQuantityColumn() As Global.System.Data.DataColumn
            Return Me.EntryDate
        End Function
        
        Public Function GetRateColumn() As Global.System.Data.DataColumn
            Return Me.Rate
        End Function
        
        Public Function GetUnitColumn() As Global.System.Data.DataColumn
            Return Me.IsPosted
        End Function
        
        Public Function GetDiscountColumn() As Global.System.Data.DataColumn
            Return Me.Discount
        End Function
        
        Public Function GetTaxColumn() As Global.System.Data.DataColumn
            Return Me.IsReversed
        End Function
        
        Public Function GetNetAmountColumn() As Global.System.Data.DataColumn
            Return Me.IsApproved
        End Function
        
        Public Function GetReferenceColumn() As Global.System.Data.DataColumn
            Return Me.IsExported
        End Function
        
        Public Function GetRemarksColumn() As Global.System.Data.DataColumn
            Return Me.IsDeleted
        End Function
        
        Public Function GetStatusColumn() As Global.System.Data.DataColumn
            Return Me.Remarks
        End Function
        
        Public Function GetCurrencyColumn() As Global.System.Data.DataColumn
            Return Me.Currency
        End Function
        
        Public Function GetExchangeRateColumn() As Global.System.Data.DataColumn
            Return Me.Branch
        End Function
        
        Public Function GetItemCodeColumn() As Global.System.Data.DataColumn
            Return Me.Department
        End Function
        
        Public Function GetItemNameColumn() As Global.System.Data.DataColumn
            Return Me.ItemName
        End Function
        
        Public Function GetBatchNoColumn() As Global.System.Data.DataColumn
            Return Me.BatchNo
        End Function
        
        Public Function GetExpiryDateColumn() As Global.System.Data.DataColumn
            Return Me.Currency2
        End Function
        
        Public Function GetLocationColumn() As Global.System.Data.DataColumn
            Return Me.Location
        End Function
        
        Public Function GetDepartmentColumn() As Global.System.Data.DataColumn
            Return Me.Department2
        End Function
        
        Public Function GetProjectColumn() As Global.System.Data.DataColumn
            Return Me.Project
        End Function
        
        Public Function GetEmployeeColumn() As Global.System.Data.DataColumn
            Return Me.Employee
        End Function
        
        Public Function GetBranchColumn() As Global.System.Data.DataColumn
            Return Me.Branch2
        End Function
        
        Public Function GetCreatedByColumn() As Global.System.Data.DataColumn
            Return Me.CreatedBy
        End Function
        
        Public Function GetCreatedOnColumn() As Global.System.Data.DataColumn
            Return Me.CreatedOn
        End Function
        
        Public Function GetModifiedOnColumn() As Global.System.Data.DataColumn
            Return Me.Balance
        End Function
        
        Public Function GetNotesColumn() As Global.System.Data.DataColumn
            Return Me.Checksum
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As tblVoucherDetailDetailRow
            Return CType(Me.Rows(index),tblVoucherDetailDetailRow)
        End Function
        
        Public Sub AddRowChanging(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Combine(Me._rowChanging, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChanging(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Remove(Me._rowChanging, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowChanged(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Combine(Me._rowChanged, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChanged(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Remove(Me._rowChanged, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeleting(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Combine(Me._rowDeleting, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Remove(Me._rowDeleting, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeleted(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Combine(Me._rowDeleted, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeleted(ByVal handler As VoucherDetailRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Remove(Me._rowDeleted, handler),VoucherDetailRowChangeEventHandler)
        End Sub
        
    End Class
    
End Class
