'''<summary>
'''表示强类型 DataSet。
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("tempaccDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Private _glRecurTable As GLRecurDataTable
    
    Private _childRecurTable As ChildRecurDataTable
    
    Private _recurTypeTable As GLVchTemplateDataTable
    
    Private _periodTable As GLVchTemplateDetailDataTable
    
    Private _accountTable As AccBalanceDataTable
    
    Private _ledgerTable As BalanceDetailColumns
    
    Private _journalTable As AccountTypeDataTable
    
    Private _table08 As AcctHelpDataTable
    
    Private _budgetTable As BMDataTable
    
    Private _customerTable As CashFlowDataTable
    
    Private _supplierTable As ChartOfAccountsDataTable
    
    Private _invoiceTable As CurrencyDataTable2
    
    Private _invoiceLineTable As InvoiceLineDataTable
    
    Private _paymentTable As EmployeesDataTable
    
    Private _receiptTable As ReceiptDataTable
    
    Private _table16 As GLDataTable
    
    Private _table17 As GLPnLDataTable
    
    Private _currencyTable As CurrencyDataTable
    
    Private _exchangeRateTable As ExchangeRateDataTable
    
    Private _bankTable As BankDataTable
    
    Private _bankAccountTable As BankAccountDataTable
    
    Private _employeeTable As ReportTable
    
    Private _payrollTable As PayrollDataTable
    
    Private _payrollItemTable As ReportDetail2DataTable
    
    Private _departmentTable As DepartmentDataTable
    
    Private _projectTable As ProjectDataTable
    
    Private _table27 As VoucherDetailDataTable
    
    Private _table28 As VoucherDetailDataTable2
    
    Private _costCenterTable As CostCenterDataTable
    
    Private _assetTable As VoucherTypeDataTable
    
    Private _depreciationTable As USysInformationDataTable
    
    Private _loanTable As LoanDataTable
    
    Private _contactTable As ContactDataTable
    
    Private _addressTable As USysUserMenuDataTable
    
    Private _table35 As USysUsersDataTable
    
    Private _settingTable As ProductsDataTable
    
    Private _reportTable As DepreciationDataTable
    
    Private _statementTable As StatementDataTable
    
    Private _noteTable As ContractDataTable
    
    Private _attachmentTable As AttachmentDataTable
    
    Private _accBaseTable As AccBaseDataTable
    
    Private _glRecurToChildRelation As Global.System.Data.DataRelation
    
    Private _recurTypeToPeriodRelation As Global.System.Data.DataRelation
    
    Private _projectToInvoiceRelation As Global.System.Data.DataRelation
    
    Private _relation04 As Global.System.Data.DataRelation
    
    Private _relation05 As Global.System.Data.DataRelation
    
    Private _relation06 As Global.System.Data.DataRelation
    
    Private _assetToProjectRelation As Global.System.Data.DataRelation
    
    Private _employeeToPayrollRelation As Global.System.Data.DataRelation
    
    Private _employeeToPayrollItemRelation As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
            AddHandler Me.GetTableCollection().CollectionChanged, schemaChangedHandler1
            AddHandler Me.GetRelationCollection().CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(ResourceStrings.GetString(2145469630), GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables(ResourceStrings.GetString(2145658002))) Is Nothing) Then
                Me.Tables.Add(New GLRecurDataTable(ds.Tables(ResourceStrings.GetString(2145658002))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145792089))) Is Nothing) Then
                Me.Tables.Add(New ChildRecurDataTable(ds.Tables(ResourceStrings.GetString(2145792089))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145661440))) Is Nothing) Then
                Me.Tables.Add(New GLVchTemplateDataTable(ds.Tables(ResourceStrings.GetString(2145661440))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145782275))) Is Nothing) Then
                Me.Tables.Add(New GLVchTemplateDetailDataTable(ds.Tables(ResourceStrings.GetString(2145782275))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145854336))) Is Nothing) Then
                Me.Tables.Add(New AccBalanceDataTable(ds.Tables(ResourceStrings.GetString(2145854336))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145763383))) Is Nothing) Then
                Me.Tables.Add(New BalanceDetailColumns(ds.Tables(ResourceStrings.GetString(2145763383))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145854191))) Is Nothing) Then
                Me.Tables.Add(New AccountTypeDataTable(ds.Tables(ResourceStrings.GetString(2145854191))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145502551))) Is Nothing) Then
                Me.Tables.Add(New AcctHelpDataTable(ds.Tables(ResourceStrings.GetString(2145502551))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904377))) Is Nothing) Then
                Me.Tables.Add(New BMDataTable(ds.Tables(ResourceStrings.GetString(2145904377))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145775482))) Is Nothing) Then
                Me.Tables.Add(New CashFlowDataTable(ds.Tables(ResourceStrings.GetString(2145775482))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145867797))) Is Nothing) Then
                Me.Tables.Add(New ChartOfAccountsDataTable(ds.Tables(ResourceStrings.GetString(2145867797))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904259))) Is Nothing) Then
                Me.Tables.Add(New CurrencyDataTable2(ds.Tables(ResourceStrings.GetString(2145904259))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904330))) Is Nothing) Then
                Me.Tables.Add(New InvoiceLineDataTable(ds.Tables(ResourceStrings.GetString(2145904330))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904373))) Is Nothing) Then
                Me.Tables.Add(New EmployeesDataTable(ds.Tables(ResourceStrings.GetString(2145904373))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145497764))) Is Nothing) Then
                Me.Tables.Add(New ReceiptDataTable(ds.Tables(ResourceStrings.GetString(2145497764))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145497936))) Is Nothing) Then
                Me.Tables.Add(New GLDataTable(ds.Tables(ResourceStrings.GetString(2145497936))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145497230))) Is Nothing) Then
                Me.Tables.Add(New GLPnLDataTable(ds.Tables(ResourceStrings.GetString(2145497230))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145498651))) Is Nothing) Then
                Me.Tables.Add(New CurrencyDataTable(ds.Tables(ResourceStrings.GetString(2145498651))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145487235))) Is Nothing) Then
                Me.Tables.Add(New ExchangeRateDataTable(ds.Tables(ResourceStrings.GetString(2145487235))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145488770))) Is Nothing) Then
                Me.Tables.Add(New BankDataTable(ds.Tables(ResourceStrings.GetString(2145488770))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904293))) Is Nothing) Then
                Me.Tables.Add(New BankAccountDataTable(ds.Tables(ResourceStrings.GetString(2145904293))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145889115))) Is Nothing) Then
                Me.Tables.Add(New ReportTable(ds.Tables(ResourceStrings.GetString(2145889115))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145485449))) Is Nothing) Then
                Me.Tables.Add(New PayrollDataTable(ds.Tables(ResourceStrings.GetString(2145485449))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145486385))) Is Nothing) Then
                Me.Tables.Add(New ReportDetail2DataTable(ds.Tables(ResourceStrings.GetString(2145486385))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145491400))) Is Nothing) Then
                Me.Tables.Add(New DepartmentDataTable(ds.Tables(ResourceStrings.GetString(2145491400))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145774290))) Is Nothing) Then
                Me.Tables.Add(New ProjectDataTable(ds.Tables(ResourceStrings.GetString(2145774290))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145492731))) Is Nothing) Then
                Me.Tables.Add(New VoucherDetailDataTable(ds.Tables(ResourceStrings.GetString(2145492731))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145478741))) Is Nothing) Then
                Me.Tables.Add(New VoucherDetailDataTable2(ds.Tables(ResourceStrings.GetString(2145478741))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145482384))) Is Nothing) Then
                Me.Tables.Add(New CostCenterDataTable(ds.Tables(ResourceStrings.GetString(2145482384))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145468714))) Is Nothing) Then
                Me.Tables.Add(New VoucherTypeDataTable(ds.Tables(ResourceStrings.GetString(2145468714))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145901693))) Is Nothing) Then
                Me.Tables.Add(New USysInformationDataTable(ds.Tables(ResourceStrings.GetString(2145901693))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145516393))) Is Nothing) Then
                Me.Tables.Add(New LoanDataTable(ds.Tables(ResourceStrings.GetString(2145516393))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145898821))) Is Nothing) Then
                Me.Tables.Add(New ContactDataTable(ds.Tables(ResourceStrings.GetString(2145898821))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145516009))) Is Nothing) Then
                Me.Tables.Add(New USysUserMenuDataTable(ds.Tables(ResourceStrings.GetString(2145516009))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145517505))) Is Nothing) Then
                Me.Tables.Add(New USysUsersDataTable(ds.Tables(ResourceStrings.GetString(2145517505))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145886193))) Is Nothing) Then
                Me.Tables.Add(New ProductsDataTable(ds.Tables(ResourceStrings.GetString(2145886193))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145847705))) Is Nothing) Then
                Me.Tables.Add(New DepreciationDataTable(ds.Tables(ResourceStrings.GetString(2145847705))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145492482))) Is Nothing) Then
                Me.Tables.Add(New StatementDataTable(ds.Tables(ResourceStrings.GetString(2145492482))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145886147))) Is Nothing) Then
                Me.Tables.Add(New ContractDataTable(ds.Tables(ResourceStrings.GetString(2145886147))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145507930))) Is Nothing) Then
                Me.Tables.Add(New AttachmentDataTable(ds.Tables(ResourceStrings.GetString(2145507930))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.WireCollectionEvents
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.GetRelationCollection().CollectionChanged, schemaChangedHandler
    End Sub
    
    Public Function GetTable01() As GLRecurDataTable
        Return Me._glRecurTable
    End Function
    
    Public Function GetTable02() As ChildRecurDataTable
        Return Me._childRecurTable
    End Function
    
    Public Function GetTable03() As GLVchTemplateDataTable
        Return Me._recurTypeTable
    End Function
    
    Public Function GetTable04() As GLVchTemplateDetailDataTable
        Return Me._periodTable
    End Function
    
    Public Function GetTable05() As AccBalanceDataTable
        Return Me._accountTable
    End Function
    
    Public Function GetTable06() As BalanceDetailColumns
        Return Me._ledgerTable
    End Function
    
    Public Function GetTable07() As AccountTypeDataTable
        Return Me._journalTable
    End Function
    
    Public Function GetTable08() As AcctHelpDataTable
        Return Me._table08
    End Function
    
    Public Function GetTable09() As BMDataTable
        Return Me._budgetTable
    End Function
    
    Public Function GetTable10() As CashFlowDataTable
        Return Me._customerTable
    End Function
    
    Public Function GetTable11() As ChartOfAccountsDataTable
        Return Me._supplierTable
    End Function
    
    Public Function GetTable12() As CurrencyDataTable2
        Return Me._invoiceTable
    End Function
    
    Public Function GetTable13() As InvoiceLineDataTable
        Return Me._invoiceLineTable
    End Function
    
    Public Function GetTable14() As EmployeesDataTable
        Return Me._paymentTable
    End Function
    
    Public Function GetTable15() As ReceiptDataTable
        Return Me._receiptTable
    End Function
    
    Public Function GetTable16() As GLDataTable
        Return Me._table16
    End Function
    
    Public Function GetTable17() As GLPnLDataTable
        Return Me._table17
    End Function
    
    Public Function GetTable18() As CurrencyDataTable
        Return Me._currencyTable
    End Function
    
    Public Function GetTable19() As ExchangeRateDataTable
        Return Me._exchangeRateTable
    End Function
    
    Public Function GetTable20() As BankDataTable
        Return Me._bankTable
    End Function
    
    Public Function GetTable21() As BankAccountDataTable
        Return Me._bankAccountTable
    End Function
    
    Public Function GetTable22() As ReportTable
        Return Me._employeeTable
    End Function
    
    Public Function GetTable23() As PayrollDataTable
        Return Me._payrollTable
    End Function
    
    Public Function GetTable24() As ReportDetail2DataTable
        Return Me._payrollItemTable
    End Function
    
    Public Function GetTable25() As DepartmentDataTable
        Return Me._departmentTable
    End Function
    
    Public Function GetTable26() As ProjectDataTable
        Return Me._projectTable
    End Function
    
    Public Function GetTable27() As VoucherDetailDataTable
        Return Me._table27
    End Function
    
    Public Function GetTable28() As VoucherDetailDataTable2
        Return Me._table28
    End Function
    
    Public Function GetTable29() As CostCenterDataTable
        Return Me._costCenterTable
    End Function
    
    Public Function GetTable30() As VoucherTypeDataTable
        Return Me._assetTable
    End Function
    
    Public Function GetTable31() As USysInformationDataTable
        Return Me._depreciationTable
    End Function
    
    Public Function GetTable32() As LoanDataTable
        Return Me._loanTable
    End Function
    
    Public Function GetTable33() As ContactDataTable
        Return Me._contactTable
    End Function
    
    Public Function GetTable34() As USysUserMenuDataTable
        Return Me._addressTable
    End Function
    
    Public Function GetTable35() As USysUsersDataTable
        Return Me._table35
    End Function
    
    Public Function GetTable36() As ProductsDataTable
        Return Me._settingTable
    End Function
    
    Public Function GetTable37() As DepreciationDataTable
        Return Me._reportTable
    End Function
    
    Public Function GetTable38() As StatementDataTable
        Return Me._statementTable
    End Function
    
    Public Function GetTable39() As ContractDataTable
        Return Me._noteTable
    End Function
    
    Public Function GetTable40() As AttachmentDataTable
        Return Me._attachmentTable
    End Function
    
    Public Function GetTable41() As AccBaseDataTable
        Return Me._accBaseTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    Public Function GetTableCollection() As Global.System.Data.DataTableCollection
        Return Me.Tables
    End Function
    
    Public Function GetRelationCollection() As Global.System.Data.DataRelationCollection
        Return Me.Relations
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TempAccDataSet = CType(MyBase.Clone,TempAccDataSet)
        cln.WireCollectionEvents
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(ResourceStrings.GetString(2145658002))) Is Nothing) Then
                Me.Tables.Add(New GLRecurDataTable(ds.Tables(ResourceStrings.GetString(2145658002))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145792089))) Is Nothing) Then
                Me.Tables.Add(New ChildRecurDataTable(ds.Tables(ResourceStrings.GetString(2145792089))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145661440))) Is Nothing) Then
                Me.Tables.Add(New GLVchTemplateDataTable(ds.Tables(ResourceStrings.GetString(2145661440))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145782275))) Is Nothing) Then
                Me.Tables.Add(New GLVchTemplateDetailDataTable(ds.Tables(ResourceStrings.GetString(2145782275))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145854336))) Is Nothing) Then
                Me.Tables.Add(New AccBalanceDataTable(ds.Tables(ResourceStrings.GetString(2145854336))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145763383))) Is Nothing) Then
                Me.Tables.Add(New BalanceDetailColumns(ds.Tables(ResourceStrings.GetString(2145763383))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145854191))) Is Nothing) Then
                Me.Tables.Add(New AccountTypeDataTable(ds.Tables(ResourceStrings.GetString(2145854191))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145502551))) Is Nothing) Then
                Me.Tables.Add(New AcctHelpDataTable(ds.Tables(ResourceStrings.GetString(2145502551))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904377))) Is Nothing) Then
                Me.Tables.Add(New BMDataTable(ds.Tables(ResourceStrings.GetString(2145904377))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145775482))) Is Nothing) Then
                Me.Tables.Add(New CashFlowDataTable(ds.Tables(ResourceStrings.GetString(2145775482))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145867797))) Is Nothing) Then
                Me.Tables.Add(New ChartOfAccountsDataTable(ds.Tables(ResourceStrings.GetString(2145867797))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904259))) Is Nothing) Then
                Me.Tables.Add(New CurrencyDataTable2(ds.Tables(ResourceStrings.GetString(2145904259))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904330))) Is Nothing) Then
                Me.Tables.Add(New InvoiceLineDataTable(ds.Tables(ResourceStrings.GetString(2145904330))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904373))) Is Nothing) Then
                Me.Tables.Add(New EmployeesDataTable(ds.Tables(ResourceStrings.GetString(2145904373))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145497764))) Is Nothing) Then
                Me.Tables.Add(New ReceiptDataTable(ds.Tables(ResourceStrings.GetString(2145497764))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145497936))) Is Nothing) Then
                Me.Tables.Add(New GLDataTable(ds.Tables(ResourceStrings.GetString(2145497936))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145497230))) Is Nothing) Then
                Me.Tables.Add(New GLPnLDataTable(ds.Tables(ResourceStrings.GetString(2145497230))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145498651))) Is Nothing) Then
                Me.Tables.Add(New CurrencyDataTable(ds.Tables(ResourceStrings.GetString(2145498651))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145487235))) Is Nothing) Then
                Me.Tables.Add(New ExchangeRateDataTable(ds.Tables(ResourceStrings.GetString(2145487235))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145488770))) Is Nothing) Then
                Me.Tables.Add(New BankDataTable(ds.Tables(ResourceStrings.GetString(2145488770))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145904293))) Is Nothing) Then
                Me.Tables.Add(New BankAccountDataTable(ds.Tables(ResourceStrings.GetString(2145904293))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145889115))) Is Nothing) Then
                Me.Tables.Add(New ReportTable(ds.Tables(ResourceStrings.GetString(2145889115))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145485449))) Is Nothing) Then
                Me.Tables.Add(New PayrollDataTable(ds.Tables(ResourceStrings.GetString(2145485449))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145486385))) Is Nothing) Then
                Me.Tables.Add(New ReportDetail2DataTable(ds.Tables(ResourceStrings.GetString(2145486385))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145491400))) Is Nothing) Then
                Me.Tables.Add(New DepartmentDataTable(ds.Tables(ResourceStrings.GetString(2145491400))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145774290))) Is Nothing) Then
                Me.Tables.Add(New ProjectDataTable(ds.Tables(ResourceStrings.GetString(2145774290))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145492731))) Is Nothing) Then
                Me.Tables.Add(New VoucherDetailDataTable(ds.Tables(ResourceStrings.GetString(2145492731))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145478741))) Is Nothing) Then
                Me.Tables.Add(New VoucherDetailDataTable2(ds.Tables(ResourceStrings.GetString(2145478741))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145482384))) Is Nothing) Then
                Me.Tables.Add(New CostCenterDataTable(ds.Tables(ResourceStrings.GetString(2145482384))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145468714))) Is Nothing) Then
                Me.Tables.Add(New VoucherTypeDataTable(ds.Tables(ResourceStrings.GetString(2145468714))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145901693))) Is Nothing) Then
                Me.Tables.Add(New USysInformationDataTable(ds.Tables(ResourceStrings.GetString(2145901693))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145516393))) Is Nothing) Then
                Me.Tables.Add(New LoanDataTable(ds.Tables(ResourceStrings.GetString(2145516393))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145898821))) Is Nothing) Then
                Me.Tables.Add(New ContactDataTable(ds.Tables(ResourceStrings.GetString(2145898821))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145516009))) Is Nothing) Then
                Me.Tables.Add(New USysUserMenuDataTable(ds.Tables(ResourceStrings.GetString(2145516009))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145517505))) Is Nothing) Then
                Me.Tables.Add(New USysUsersDataTable(ds.Tables(ResourceStrings.GetString(2145517505))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145886193))) Is Nothing) Then
                Me.Tables.Add(New ProductsDataTable(ds.Tables(ResourceStrings.GetString(2145886193))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145847705))) Is Nothing) Then
                Me.Tables.Add(New DepreciationDataTable(ds.Tables(ResourceStrings.GetString(2145847705))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145492482))) Is Nothing) Then
                Me.Tables.Add(New StatementDataTable(ds.Tables(ResourceStrings.GetString(2145492482))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145886147))) Is Nothing) Then
                Me.Tables.Add(New ContractDataTable(ds.Tables(ResourceStrings.GetString(2145886147))))
            End If
            If (Not (ds.Tables(ResourceStrings.GetString(2145507930))) Is Nothing) Then
                Me.Tables.Add(New AttachmentDataTable(ds.Tables(ResourceStrings.GetString(2145507930))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.WireCollectionEvents
        Else
            Me.ReadXml(reader)
            Me.WireCollectionEvents
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Sub WireCollectionEvents()
        Me.InitVars(true)
    End Sub
    
End Class
