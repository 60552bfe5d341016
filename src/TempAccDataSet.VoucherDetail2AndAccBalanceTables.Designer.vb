Option Strict Off
Option Explicit On

Partial Public Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoucherDetailDataTable2
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherDetailDetailRow)
        
        Private SortOrder As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As tblVoucherDetailDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddRow(ByVal parentVoucherDetailRow As tblVoucherDetailRow, ByVal accountIdValue As String, ByVal accountCodeValue As String, ByVal accountNameValue As String, ByVal debitValue As Double, ByVal amountValue As Decimal, ByVal amount2Value As Single, ByVal entryTypeValue As String, ByVal chequeNoValue As Double, ByVal chequeDateValue As String, _
                    ByVal costCentreValue As String, ByVal entryDateValue As Date, ByVal rateValue As String, ByVal isPostedValue As Boolean, ByVal discountValue As Boolean, ByVal isReversedValue As Boolean, ByVal isApprovedValue As Boolean, ByVal isExportedValue As Boolean, ByVal isDeletedValue As Boolean, ByVal remarksValue As String, _
                    ByVal currencyValue As String, ByVal branchValue As String, ByVal departmentValue As String, ByVal itemNameValue As String, ByVal batchNoValue As String, ByVal currency2Value As String, ByVal locationValue As String, ByVal department2Value As String, ByVal sortOrderValue As Integer, ByVal employeeValue As Integer, _
                    ByVal branch2Value As String, ByVal createdByValue As String, ByVal createdOnValue As String, ByVal balanceValue As Decimal, ByVal checksumValue As String) As tblVoucherDetailDetailRow
            Dim rowtblVoucherDetailDetailRow As tblVoucherDetailDetailRow = CType(Me.NewRow,tblVoucherDetailDetailRow)
            Dim columnValuesArray() As Object =  New Object() {Nothing, Nothing, accountIdValue, accountCodeValue, accountNameValue, debitValue, amountValue, amount2Value, entryTypeValue, chequeNoValue, chequeDateValue, costCentreValue, entryDateValue, rateValue, isPostedValue, discountValue, isReversedValue, isApprovedValue, isExportedValue, isDeletedValue, remarksValue, currencyValue, branchValue, departmentValue, itemNameValue, batchNoValue, currency2Value, locationValue, department2Value, sortOrderValue, employeeValue, branch2Value, createdByValue, createdOnValue, balanceValue, checksumValue}
            If (Not (parentVoucherDetailRow) Is Nothing) Then
                columnValuesArray(1) = parentVoucherDetailRow(0)
            End If
            rowtblVoucherDetailDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVoucherDetailDetailRow)
            Return rowtblVoucherDetailDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByDetailId(ByVal ID As Integer) As tblVoucherDetailDetailRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblVoucherDetailDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VoucherDetailDataTable2 = CType(MyBase.Clone,VoucherDetailDataTable2)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VoucherDetailDataTable2()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitColumns()
            Me.DetailId = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me.VoucherId = MyBase.Columns(ResourceStrings.ect(2145908715))
            Me.AccountId = MyBase.Columns(ResourceStrings.ect(2145774390))
            Me.AccountCode = MyBase.Columns(ResourceStrings.ect(2145774178))
            Me.AccountName = MyBase.Columns(ResourceStrings.ect(2145774493))
            Me.Debit = MyBase.Columns(ResourceStrings.ect(2145774144))
            Me.Amount = MyBase.Columns(ResourceStrings.ect(2145774192))
            Me.Amount2 = MyBase.Columns(ResourceStrings.ect(2145774450))
            Me.EntryType = MyBase.Columns(ResourceStrings.ect(2145908601))
            Me.ChequeNo = MyBase.Columns(ResourceStrings.ect(2145774441))
            Me.ChequeDate = MyBase.Columns(ResourceStrings.ect(2145661814))
            Me.CostCentre = MyBase.Columns(ResourceStrings.ect(2145661796))
            Me.EntryDate = MyBase.Columns(ResourceStrings.ect(2145651957))
            Me.Rate = MyBase.Columns(ResourceStrings.ect(2145651739))
            Me.IsPosted = MyBase.Columns(ResourceStrings.ect(2145774558))
            Me.Discount = MyBase.Columns(ResourceStrings.ect(2145909445))
            Me.IsReversed = MyBase.Columns(ResourceStrings.ect(2145774536))
            Me.IsApproved = MyBase.Columns(ResourceStrings.ect(2145909336))
            Me.IsExported = MyBase.Columns(ResourceStrings.ect(2145907373))
            Me.IsDeleted = MyBase.Columns(ResourceStrings.ect(2145909657))
            Me.Remarks = MyBase.Columns(ResourceStrings.ect(2145908307))
            Me.Currency = MyBase.Columns(ResourceStrings.ect(2145661789))
            Me.Branch = MyBase.Columns(ResourceStrings.ect(2145907860))
            Me.Department = MyBase.Columns(ResourceStrings.ect(2145907843))
            Me.ItemName = MyBase.Columns(ResourceStrings.ect(2145907884))
            Me.BatchNo = MyBase.Columns(ResourceStrings.ect(2145907913))
            Me.Currency2 = MyBase.Columns(ResourceStrings.ect(2145908336))
            Me.Location = MyBase.Columns(ResourceStrings.ect(2145651725))
            Me.Department2 = MyBase.Columns(ResourceStrings.ect(2145651774))
            Me.SortOrder = MyBase.Columns(ResourceStrings.ect(2145651755))
            Me.Employee = MyBase.Columns(ResourceStrings.ect(2145651748))
            Me.Branch2 = MyBase.Columns(ResourceStrings.ect(2145773796))
            Me.CreatedBy = MyBase.Columns(ResourceStrings.ect(2145908624))
            Me.CreatedOn = MyBase.Columns(ResourceStrings.ect(2145908660))
            Me.Balance = MyBase.Columns(ResourceStrings.ect(2145760866))
            Me.Checksum = MyBase.Columns(ResourceStrings.ect(2145908236))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.DetailId = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DetailId)
            Me.VoucherId = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908715), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.VoucherId)
            Me.AccountId = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774390), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.AccountId)
            Me.AccountCode = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774178), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.AccountCode)
            Me.AccountName = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774493), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.AccountName)
            Me.Debit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774144), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Debit)
            Me.Amount = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774192), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Amount)
            Me.Amount2 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774450), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Amount2)
            Me.EntryType = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908601), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EntryType)
            Me.ChequeNo = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774441), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ChequeNo)
            Me.ChequeDate = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661814), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ChequeDate)
            Me.CostCentre = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CostCentre)
            Me.EntryDate = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651957), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EntryDate)
            Me.Rate = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651739), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Rate)
            Me.IsPosted = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774558), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IsPosted)
            Me.Discount = New Global.System.Data.DataColumn(ResourceStrings.ect(2145909445), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Discount)
            Me.IsReversed = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774536), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IsReversed)
            Me.IsApproved = New Global.System.Data.DataColumn(ResourceStrings.ect(2145909336), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IsApproved)
            Me.IsExported = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907373), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IsExported)
            Me.IsDeleted = New Global.System.Data.DataColumn(ResourceStrings.ect(2145909657), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IsDeleted)
            Me.Remarks = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908307), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Remarks)
            Me.Currency = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661789), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Currency)
            Me.Branch = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Branch)
            Me.Department = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907843), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Department)
            Me.ItemName = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907884), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ItemName)
            Me.BatchNo = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907913), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.BatchNo)
            Me.Currency2 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908336), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Currency2)
            Me.Location = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651725), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Location)
            Me.Department2 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651774), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Department2)
            Me.SortOrder = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651755), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.SortOrder)
            Me.Employee = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651748), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Employee)
            Me.Branch2 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Branch2)
            Me.CreatedBy = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908624), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CreatedBy)
            Me.CreatedOn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908660), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CreatedOn)
            Me.Balance = New Global.System.Data.DataColumn(ResourceStrings.ect(2145760866), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Balance)
            Me.Checksum = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Checksum)
            ' Columns PostingComponent, BillingComponent and MasterDetailComponent write to a line's detail rows.
            MyBase.Columns.Add("账户", GetType(String))
            MyBase.Columns.Add("原币", GetType(String))
            MyBase.Columns.Add("余额", GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_KJKM, GetType(String))
            MyBase.Columns.Add(dj.JJ_BB_MX, GetType(String))
            MyBase.Columns.Add(dj.JJ_HL, GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_DFJE, GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_KJKM_QS, GetType(String))
            MyBase.Columns.Add("单号", GetType(String))
            MyBase.Columns.Add("会计科目", GetType(String))
            MyBase.Columns.Add("核对", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me.DetailId}, true))
            Me.DetailId.AutoIncrement = true
            Me.DetailId.AutoIncrementSeed = -1
            Me.DetailId.AutoIncrementStep = -1
            Me.DetailId.AllowDBNull = false
            Me.DetailId.Unique = true
            Me.AccountId.MaxLength = 60
            Me.AccountCode.MaxLength = 50
            Me.AccountName.MaxLength = 50
            Me.Amount2.DefaultValue = CType(0,Single)
            Me.EntryType.MaxLength = 4
            Me.ChequeDate.MaxLength = 8
            Me.CostCentre.MaxLength = 8
            Me.Rate.MaxLength = 10
            Me.Remarks.MaxLength = 50
            Me.Currency.MaxLength = 50
            Me.Branch.MaxLength = 50
            Me.Department.MaxLength = 50
            Me.ItemName.MaxLength = 50
            Me.BatchNo.MaxLength = 50
            Me.Currency2.MaxLength = 50
            Me.Location.MaxLength = 50
            Me.Department2.MaxLength = 50
            Me.Branch2.MaxLength = 50
            Me.CreatedBy.MaxLength = 20
            Me.CreatedOn.MaxLength = 20
            Me.Checksum.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewVoucherDetailDetailRow() As tblVoucherDetailDetailRow
            Return CType(Me.NewRow,tblVoucherDetailDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVoucherDetailDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVoucherDetailDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Me._rowChanged.Invoke(Me, New VoucherDetailRowChangeEventArgs(CType(e.Row,tblVoucherDetailDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Me._rowChanging.Invoke(Me, New VoucherDetailRowChangeEventArgs(CType(e.Row,tblVoucherDetailDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Me._rowDeleted.Invoke(Me, New VoucherDetailRowChangeEventArgs(CType(e.Row,tblVoucherDetailDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Me._rowDeleting.Invoke(Me, New VoucherDetailRowChangeEventArgs(CType(e.Row,tblVoucherDetailDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblVoucherDetailDetailRow)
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
            attribute2.FixedValue = ResourceStrings.ect(2145478774)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AccBalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblACCBalanceRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145854336)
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
        Public ReadOnly Property BalanceIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.BalanceId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Month
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.AccountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AccountNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.AccountName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.IsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OpeningDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.OpeningDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OpeningCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.OpeningCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PeriodDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.PeriodDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PeriodCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.PeriodCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ClosingDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ClosingDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ClosingCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ClosingCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YtdDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.YtdDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YtdCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.YtdCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VarianceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Variance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BudgetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Budget
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ForecastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Forecast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Ratio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Remarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Default Public ReadOnly Property GetRowAt(ByVal index As Integer) As tblACCBalanceRow
            Get
                Return CType(Me.Rows(index),tblACCBalanceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblACCBalanceRowChanging As AccBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblACCBalanceRowChanged As AccBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblACCBalanceRowDeleting As AccBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblACCBalanceRowDeleted As AccBalanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblACCBalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddBalanceRow(ByVal yearValue As Short, ByVal monthValue As Short, ByVal accountCodeValue As String, ByVal levelValue As Integer, ByVal accountNameValue As String, ByVal descriptionValue As String, ByVal isActiveValue As Boolean, ByVal openingDebitValue As Double, ByVal openingCreditValue As Decimal, ByVal periodDebitValue As Double, ByVal periodCreditValue As Decimal, ByVal closingDebitValue As Double, ByVal closingCreditValue As Decimal, ByVal ytdDebitValue As Double, ByVal ytdCreditValue As Decimal, ByVal varianceValue As Double, _
                    ByVal budgetValue As Decimal, ByVal forecastValue As Double, ByVal ratioValue As Decimal, ByVal remarksValue As String) As tblACCBalanceRow
            Dim rowtblACCBalanceRow As tblACCBalanceRow = CType(Me.NewRow,tblACCBalanceRow)
            Dim columnValuesArray() As Object =  New Object() {Nothing, yearValue, monthValue, accountCodeValue, levelValue, accountNameValue, descriptionValue, isActiveValue, openingDebitValue, openingCreditValue, periodDebitValue, periodCreditValue, closingDebitValue, closingCreditValue, ytdDebitValue, ytdCreditValue, varianceValue, budgetValue, forecastValue, ratioValue, remarksValue}
            rowtblACCBalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblACCBalanceRow)
            Return rowtblACCBalanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByBalanceId(ByVal ID As Integer) As tblACCBalanceRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblACCBalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccBalanceDataTable = CType(MyBase.Clone,AccBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccBalanceDataTable()
        End Function
        
    End Class
    
End Class
