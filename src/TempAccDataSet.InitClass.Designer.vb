Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me._glRecurTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145658002)),GLRecurDataTable)
        If initTable Then
            If (Not (Me._glRecurTable) Is Nothing) Then
                Me._glRecurTable.InitVars
            End If
        End If
        Me._childRecurTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145792089)),ChildRecurDataTable)
        If initTable Then
            If (Not (Me._childRecurTable) Is Nothing) Then
                Me._childRecurTable.InitVars
            End If
        End If
        Me._recurTypeTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145661440)),GLVchTemplateDataTable)
        If initTable Then
            If (Not (Me._recurTypeTable) Is Nothing) Then
                Me._recurTypeTable.InitVars
            End If
        End If
        Me._periodTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145782275)),GLVchTemplateDetailDataTable)
        If initTable Then
            If (Not (Me._periodTable) Is Nothing) Then
                Me._periodTable.InitVars
            End If
        End If
        Me._accountTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145854336)),AccBalanceDataTable)
        If initTable Then
            If (Not (Me._accountTable) Is Nothing) Then
                Me._accountTable.InitVars
            End If
        End If
        Me._ledgerTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145763383)),BalanceDetailColumns)
        If initTable Then
            If (Not (Me._ledgerTable) Is Nothing) Then
                Me._ledgerTable.BindColumns
            End If
        End If
        Me._journalTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145854191)),AccountTypeDataTable)
        If initTable Then
            If (Not (Me._journalTable) Is Nothing) Then
                Me._journalTable.InitVars
            End If
        End If
        Me._table08 = CType(Me.Tables.Item(ResourceStrings.GetString(2145502551)),AcctHelpDataTable)
        If initTable Then
            If (Not (Me._table08) Is Nothing) Then
                Me._table08.InitVars
            End If
        End If
        Me._budgetTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145904377)),BMDataTable)
        If initTable Then
            If (Not (Me._budgetTable) Is Nothing) Then
                Me._budgetTable.InitializeColumnReferences
            End If
        End If
        Me._customerTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145775482)),CashFlowDataTable)
        If initTable Then
            If (Not (Me._customerTable) Is Nothing) Then
                Me._customerTable.InitVars
            End If
        End If
        Me._supplierTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145867797)),ChartOfAccountsDataTable)
        If initTable Then
            If (Not (Me._supplierTable) Is Nothing) Then
                Me._supplierTable.InitVars
            End If
        End If
        Me._invoiceTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145904259)),CurrencyDataTable2)
        If initTable Then
            If (Not (Me._invoiceTable) Is Nothing) Then
                Me._invoiceTable.InitVars
            End If
        End If
        Me._invoiceLineTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145904330)),InvoiceLineDataTable)
        If initTable Then
            If (Not (Me._invoiceLineTable) Is Nothing) Then
                Me._invoiceLineTable.InitVars
            End If
        End If
        Me._paymentTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145904373)),EmployeesDataTable)
        If initTable Then
            If (Not (Me._paymentTable) Is Nothing) Then
                Me._paymentTable.InitVars
            End If
        End If
        Me._receiptTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145497764)),ReceiptDataTable)
        If initTable Then
            If (Not (Me._receiptTable) Is Nothing) Then
                Me._receiptTable.InitVars
            End If
        End If
        Me._table16 = CType(Me.Tables.Item(ResourceStrings.GetString(2145497936)),GLDataTable)
        If initTable Then
            If (Not (Me._table16) Is Nothing) Then
                Me._table16.InitVars
            End If
        End If
        Me._table17 = CType(Me.Tables.Item(ResourceStrings.GetString(2145497230)),GLPnLDataTable)
        If initTable Then
            If (Not (Me._table17) Is Nothing) Then
                Me._table17.InitVars
            End If
        End If
        Me._currencyTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145498651)),CurrencyDataTable)
        If initTable Then
            If (Not (Me._currencyTable) Is Nothing) Then
                Me._currencyTable.InitVars
            End If
        End If
        Me._exchangeRateTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145487235)),ExchangeRateDataTable)
        If initTable Then
            If (Not (Me._exchangeRateTable) Is Nothing) Then
                Me._exchangeRateTable.InitVars
            End If
        End If
        Me._bankTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145488770)),BankDataTable)
        If initTable Then
            If (Not (Me._bankTable) Is Nothing) Then
                Me._bankTable.InitVars
            End If
        End If
        Me._bankAccountTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145904293)),BankAccountDataTable)
        If initTable Then
            If (Not (Me._bankAccountTable) Is Nothing) Then
                Me._bankAccountTable.InitVars
            End If
        End If
        Me._employeeTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145889115)),ReportTable)
        If initTable Then
            If (Not (Me._employeeTable) Is Nothing) Then
                Me._employeeTable.InitVars
            End If
        End If
        Me._payrollTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145485449)),PayrollDataTable)
        If initTable Then
            If (Not (Me._payrollTable) Is Nothing) Then
                Me._payrollTable.InitVars
            End If
        End If
        Me._payrollItemTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145486385)),ReportDetail2DataTable)
        If initTable Then
            If (Not (Me._payrollItemTable) Is Nothing) Then
                Me._payrollItemTable.InitializeColumns
            End If
        End If
        Me._departmentTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145491400)),DepartmentDataTable)
        If initTable Then
            If (Not (Me._departmentTable) Is Nothing) Then
                Me._departmentTable.InitVars
            End If
        End If
        Me._projectTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145774290)),ProjectDataTable)
        If initTable Then
            If (Not (Me._projectTable) Is Nothing) Then
                Me._projectTable.InitVars
            End If
        End If
        Me._table27 = CType(Me.Tables.Item(ResourceStrings.GetString(2145492731)),VoucherDetailDataTable)
        If initTable Then
            If (Not (Me._table27) Is Nothing) Then
                Me._table27.InitVars
            End If
        End If
        Me._table28 = CType(Me.Tables.Item(ResourceStrings.GetString(2145478741)),VoucherDetailDataTable2)
        If initTable Then
            If (Not (Me._table28) Is Nothing) Then
                Me._table28.InitColumns
            End If
        End If
        Me._costCenterTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145482384)),CostCenterDataTable)
        If initTable Then
            If (Not (Me._costCenterTable) Is Nothing) Then
                Me._costCenterTable.InitVars
            End If
        End If
        Me._assetTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145468714)),VoucherTypeDataTable)
        If initTable Then
            If (Not (Me._assetTable) Is Nothing) Then
                Me._assetTable.InitVars
            End If
        End If
        Me._depreciationTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145901693)),USysInformationDataTable)
        If initTable Then
            If (Not (Me._depreciationTable) Is Nothing) Then
                Me._depreciationTable.InitVars
            End If
        End If
        Me._loanTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145516393)),LoanDataTable)
        If initTable Then
            If (Not (Me._loanTable) Is Nothing) Then
                Me._loanTable.BindColumns
            End If
        End If
        Me._contactTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145898821)),ContactDataTable)
        If initTable Then
            If (Not (Me._contactTable) Is Nothing) Then
                Me._contactTable.InitVars
            End If
        End If
        Me._addressTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145516009)),USysUserMenuDataTable)
        If initTable Then
            If (Not (Me._addressTable) Is Nothing) Then
                Me._addressTable.InitVars
            End If
        End If
        Me._table35 = CType(Me.Tables.Item(ResourceStrings.GetString(2145517505)),USysUsersDataTable)
        If initTable Then
            If (Not (Me._table35) Is Nothing) Then
                Me._table35.InitializeColumns
            End If
        End If
        Me._settingTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145886193)),ProductsDataTable)
        If initTable Then
            If (Not (Me._settingTable) Is Nothing) Then
                Me._settingTable.InitVars
            End If
        End If
        Me._reportTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145847705)),DepreciationDataTable)
        If initTable Then
            If (Not (Me._reportTable) Is Nothing) Then
                Me._reportTable.InitVars
            End If
        End If
        Me._statementTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145492482)),StatementDataTable)
        If initTable Then
            If (Not (Me._statementTable) Is Nothing) Then
                Me._statementTable.InitColumns
            End If
        End If
        Me._noteTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145886147)),ContractDataTable)
        If initTable Then
            If (Not (Me._noteTable) Is Nothing) Then
                Me._noteTable.InitVars
            End If
        End If
        Me._attachmentTable = CType(Me.Tables.Item(ResourceStrings.GetString(2145507930)),AttachmentDataTable)
        If initTable Then
            If (Not (Me._attachmentTable) Is Nothing) Then
                Me._attachmentTable.InitVars
            End If
        End If
        Me._accBaseTable = CType(Me.Tables.Item("t_acc_base"),AccBaseDataTable)
        Me._glRecurToChildRelation = Me.GetRelationCollection()(ResourceStrings.GetString(2145657935))
        Me._recurTypeToPeriodRelation = Me.GetRelationCollection()(ResourceStrings.GetString(2145661888))
        Me._projectToInvoiceRelation = Me.GetRelationCollection()(ResourceStrings.GetString(2145774275))
        Me._relation04 = Me.GetRelationCollection()(ResourceStrings.GetString(2145774305))
        Me._relation05 = Me.GetRelationCollection()(ResourceStrings.GetString(2145760848))
        Me._relation06 = Me.GetRelationCollection()(ResourceStrings.GetString(2145897168))
        Me._assetToProjectRelation = Me.GetRelationCollection()(ResourceStrings.GetString(2145468697))
        Me._employeeToPayrollRelation = Me.GetRelationCollection()(ResourceStrings.GetString(2145888764))
        Me._employeeToPayrollItemRelation = Me.GetRelationCollection()(ResourceStrings.GetString(2145491929))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = ResourceStrings.GetString(2145774249)
        Me.Prefix = String.Empty
        Me.Namespace = ResourceStrings.GetString(2145469614)
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._glRecurTable = New GLRecurDataTable()
        Me.Tables.Add(Me._glRecurTable)
        Me._childRecurTable = New ChildRecurDataTable()
        Me.Tables.Add(Me._childRecurTable)
        Me._recurTypeTable = New GLVchTemplateDataTable()
        Me.Tables.Add(Me._recurTypeTable)
        Me._periodTable = New GLVchTemplateDetailDataTable()
        Me.Tables.Add(Me._periodTable)
        Me._accountTable = New AccBalanceDataTable()
        Me.Tables.Add(Me._accountTable)
        Me._ledgerTable = New BalanceDetailColumns()
        Me.Tables.Add(Me._ledgerTable)
        Me._journalTable = New AccountTypeDataTable()
        Me.Tables.Add(Me._journalTable)
        Me._table08 = New AcctHelpDataTable()
        Me.Tables.Add(Me._table08)
        Me._budgetTable = New BMDataTable()
        Me.Tables.Add(Me._budgetTable)
        Me._customerTable = New CashFlowDataTable()
        Me.Tables.Add(Me._customerTable)
        Me._supplierTable = New ChartOfAccountsDataTable()
        Me.Tables.Add(Me._supplierTable)
        Me._invoiceTable = New CurrencyDataTable2()
        Me.Tables.Add(Me._invoiceTable)
        Me._invoiceLineTable = New InvoiceLineDataTable()
        Me.Tables.Add(Me._invoiceLineTable)
        Me._paymentTable = New EmployeesDataTable()
        Me.Tables.Add(Me._paymentTable)
        Me._receiptTable = New ReceiptDataTable()
        Me.Tables.Add(Me._receiptTable)
        Me._table16 = New GLDataTable()
        Me.Tables.Add(Me._table16)
        Me._table17 = New GLPnLDataTable()
        Me.Tables.Add(Me._table17)
        Me._currencyTable = New CurrencyDataTable()
        Me.Tables.Add(Me._currencyTable)
        Me._exchangeRateTable = New ExchangeRateDataTable()
        Me.Tables.Add(Me._exchangeRateTable)
        Me._bankTable = New BankDataTable()
        Me.Tables.Add(Me._bankTable)
        Me._bankAccountTable = New BankAccountDataTable()
        Me.Tables.Add(Me._bankAccountTable)
        Me._employeeTable = New ReportTable()
        Me.Tables.Add(Me._employeeTable)
        Me._payrollTable = New PayrollDataTable()
        Me.Tables.Add(Me._payrollTable)
        Me._payrollItemTable = New ReportDetail2DataTable()
        Me.Tables.Add(Me._payrollItemTable)
        Me._departmentTable = New DepartmentDataTable()
        Me.Tables.Add(Me._departmentTable)
        Me._projectTable = New ProjectDataTable()
        Me.Tables.Add(Me._projectTable)
        Me._table27 = New VoucherDetailDataTable()
        Me.Tables.Add(Me._table27)
        Me._table28 = New VoucherDetailDataTable2()
        Me.Tables.Add(Me._table28)
        Me._costCenterTable = New CostCenterDataTable()
        Me.Tables.Add(Me._costCenterTable)
        Me._assetTable = New VoucherTypeDataTable()
        Me.Tables.Add(Me._assetTable)
        Me._depreciationTable = New USysInformationDataTable()
        Me.Tables.Add(Me._depreciationTable)
        Me._loanTable = New LoanDataTable()
        Me.Tables.Add(Me._loanTable)
        Me._contactTable = New ContactDataTable()
        Me.Tables.Add(Me._contactTable)
        Me._addressTable = New USysUserMenuDataTable()
        Me.Tables.Add(Me._addressTable)
        Me._table35 = New USysUsersDataTable()
        Me.Tables.Add(Me._table35)
        Me._settingTable = New ProductsDataTable()
        Me.Tables.Add(Me._settingTable)
        Me._reportTable = New DepreciationDataTable()
        Me.Tables.Add(Me._reportTable)
        Me._statementTable = New StatementDataTable()
        Me.Tables.Add(Me._statementTable)
        Me._noteTable = New ContractDataTable()
        Me.Tables.Add(Me._noteTable)
        Me._attachmentTable = New AttachmentDataTable()
        Me.Tables.Add(Me._attachmentTable)
        Me._accBaseTable = New AccBaseDataTable()
        Me.Tables.Add(Me._accBaseTable)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint(ResourceStrings.GetString(2145657935), New Global.System.Data.DataColumn() {Me._glRecurTable.GetRecurIdColumn()}, New Global.System.Data.DataColumn() {Me._childRecurTable.GetRecurIdColumn()})
        Me._childRecurTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(ResourceStrings.GetString(2145661888), New Global.System.Data.DataColumn() {Me._recurTypeTable.GetTemplateIdColumn()}, New Global.System.Data.DataColumn() {Me._periodTable.GetSeqColumn()})
        Me._periodTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(ResourceStrings.GetString(2145774275), New Global.System.Data.DataColumn() {Me._projectTable.GetVoucherColumn01()}, New Global.System.Data.DataColumn() {Me._table27.GetSequenceColumn()})
        Me._table27.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(ResourceStrings.GetString(2145774305), New Global.System.Data.DataColumn() {Me._table27.GetVoucherIdColumn()}, New Global.System.Data.DataColumn() {Me._table28.GetVoucherNoColumn()})
        Me._table28.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(ResourceStrings.GetString(2145760848), New Global.System.Data.DataColumn() {Me._table27.GetVoucherIdColumn()}, New Global.System.Data.DataColumn() {Me._statementTable.GetSerialNoColumn()})
        Me._statementTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint(ResourceStrings.GetString(2145897168), New Global.System.Data.DataColumn() {Me._table27.GetVoucherIdColumn()}, New Global.System.Data.DataColumn() {Me._attachmentTable.RefIdColumn()})
        Me._attachmentTable.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me._glRecurToChildRelation = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145657935), New Global.System.Data.DataColumn() {Me._glRecurTable.GetRecurIdColumn()}, New Global.System.Data.DataColumn() {Me._childRecurTable.GetRecurIdColumn()}, false)
        Me.GetRelationCollection().Add(Me._glRecurToChildRelation)
        Me._recurTypeToPeriodRelation = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145661888), New Global.System.Data.DataColumn() {Me._recurTypeTable.GetTemplateIdColumn()}, New Global.System.Data.DataColumn() {Me._periodTable.GetSeqColumn()}, false)
        Me.GetRelationCollection().Add(Me._recurTypeToPeriodRelation)
        Me._projectToInvoiceRelation = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145774275), New Global.System.Data.DataColumn() {Me._projectTable.GetVoucherColumn01()}, New Global.System.Data.DataColumn() {Me._table27.GetSequenceColumn()}, false)
        Me.GetRelationCollection().Add(Me._projectToInvoiceRelation)
        Me._relation04 = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145774305), New Global.System.Data.DataColumn() {Me._table27.GetVoucherIdColumn()}, New Global.System.Data.DataColumn() {Me._table28.GetVoucherNoColumn()}, false)
        Me.GetRelationCollection().Add(Me._relation04)
        Me._relation05 = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145760848), New Global.System.Data.DataColumn() {Me._table27.GetVoucherIdColumn()}, New Global.System.Data.DataColumn() {Me._statementTable.GetSerialNoColumn()}, false)
        Me.GetRelationCollection().Add(Me._relation05)
        Me._relation06 = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145897168), New Global.System.Data.DataColumn() {Me._table27.GetVoucherIdColumn()}, New Global.System.Data.DataColumn() {Me._attachmentTable.RefIdColumn()}, false)
        Me.GetRelationCollection().Add(Me._relation06)
        Me._assetToProjectRelation = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145468697), New Global.System.Data.DataColumn() {Me._assetTable.IdColumn()}, New Global.System.Data.DataColumn() {Me._projectTable.GetVoucherColumn04()}, false)
        Me.GetRelationCollection().Add(Me._assetToProjectRelation)
        Me._employeeToPayrollRelation = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145888764), New Global.System.Data.DataColumn() {Me._employeeTable.IdColumn()}, New Global.System.Data.DataColumn() {Me._payrollTable.GetReportIdColumn()}, false)
        Me.GetRelationCollection().Add(Me._employeeToPayrollRelation)
        Me._employeeToPayrollItemRelation = New Global.System.Data.DataRelation(ResourceStrings.GetString(2145491929), New Global.System.Data.DataColumn() {Me._employeeTable.IdColumn()}, New Global.System.Data.DataColumn() {Me._payrollItemTable.GetIntColumnOne()}, false)
        Me.GetRelationCollection().Add(Me._employeeToPayrollItemRelation)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableOne() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableTwo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableThree() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableFour() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableFive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableSix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableSeven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableEight() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableNine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableTen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableEleven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableTwelve() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableThirteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableFourteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableFifteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableSixteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableSeventeen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableEighteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableNineteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeTableTwenty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationOne() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationTwo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationThree() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationFour() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationFive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationSix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationSeven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationEight() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationNine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationTen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationEleven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationTwelve() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationThirteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationFourteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationFifteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationSixteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationSeventeen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationEighteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationNineteen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeRelationTwenty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.WireCollectionEvents
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TempAccDataSet = New TempAccDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Shared Sub FetchIdentityOnInsert(ByVal transaction As Global.System.Data.OleDb.OleDbTransaction, ByVal e As Global.System.Data.OleDb.OleDbRowUpdatedEventArgs)
        If ((e.Status = Global.System.Data.UpdateStatus.Continue)  _
                    AndAlso (e.StatementType = Global.System.Data.StatementType.Insert)) Then
            Dim pk As Global.System.Data.DataColumn() = e.Row.Table.PrimaryKey
            
            If ((Not (pk) Is Nothing)  _
                        AndAlso (pk.Count() = 1)) Then
                Dim cmd As Global.System.Data.OleDb.OleDbCommand = New Global.System.Data.OleDb.OleDbCommand(ResourceStrings.GetString(2145661625), e.Command.Connection, e.Command.Transaction)
                e.Row(pk(0)) = CInt(cmd.ExecuteScalar)
                e.Row.AcceptChanges
            End If
        End If
    End Sub
    
End Class
