''' <summary>
''' Holds a typed dataset and a group of table adapters that load account data from one database,
''' recode department codes in memory and write the changes back. InitializeComponent builds the
''' dataset and adapters, tells each table adapter to clear its table before filling, and registers
''' some of them with the manager GetAccountsAdapter under numbered slots. ApplyConnectionStrings
''' fills the tables. RemapKeys rewrites codes and records each old-to-new pair in registConfig.
''' ConnectAccounts saves the dataset through the manager. The calls need that order: RemapKeys
''' finds nothing to recode in empty tables, and its edits reach the database only when
''' ConnectAccounts runs.
''' </summary>
Public NotInheritable Class DataSetComponent
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Runs InitializeComponent before the component joins the container.
        MyClass.New()
        ' Nothing is accepted here, and then the component is not tracked by any container.
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Component 重写 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose still runs if disposing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so the contained
            ' components are left alone and only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Component Designer 所必需的
    '可以使用 Component Designer 修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GetDataSet = New TempAccDataSet()
        Me.GetItemsAdapter = New AccountsTableAdapter7()
        Me.GetOrdersAdapter = New AccountTableAdapter10()
        Me.GetCustomersAdapter = New AccountsTableAdapter14()
        Me.GetDetailsAdapter = New AccountsTableAdapter12()
        Me.GetProductsAdapter = New AccountTableAdapter14()
        Me.GetCategoriesAdapter = New AccountsTableAdapter8()
        Me.GetSuppliersAdapter = New AccountTableAdapter12()
        Me.GetInvoicesAdapter = New AccountsTableAdapter11()
        Me.GetShippersAdapter = New AccountsTableAdapter6()
        Me.GetRegionsAdapter = New AccountsTableAdapter9()
        Me.GetEmployeesAdapter = New AccountsTableAdapter4()
        Me.GetAccountsAdapter = New TableAdapterManager()
        Me.GetPagesAdapter = New SettingsTableAdapter()
        Me.GetLinksAdapter = New LinksTableAdapter()
        Me.GetLedgerAdapter = New ItemTableAdapter()
        Me.GetTagsAdapter = New AccountTableAdapter()
        CType(Me.GetDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GetDataSet
        '
        Me.GetDataSet.DataSetName = "惠远人事通信息"
        Me.GetDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetItemsAdapter
        '
        Me.GetItemsAdapter.SetClearBeforeFill(True)
        '
        'GetOrdersAdapter
        '
        Me.GetOrdersAdapter.SetClearBeforeFill(True)
        '
        'GetCustomersAdapter
        '
        Me.GetCustomersAdapter.SetClearBeforeFill(True)
        '
        'GetDetailsAdapter
        '
        Me.GetDetailsAdapter.SetClearBeforeFill(True)
        '
        'GetProductsAdapter
        '
        Me.GetProductsAdapter.SetClearBeforeFill(True)
        '
        'GetCategoriesAdapter
        '
        Me.GetCategoriesAdapter.SetClearBeforeFill(True)
        '
        'GetSuppliersAdapter
        '
        Me.GetSuppliersAdapter.SetClearBeforeFill(True)
        '
        'GetInvoicesAdapter
        '
        Me.GetInvoicesAdapter.SetClearBeforeFill(True)
        '
        'GetShippersAdapter
        '
        Me.GetShippersAdapter.SetClearBeforeFill(True)
        '
        'GetRegionsAdapter
        '
        Me.GetRegionsAdapter.SetClearBeforeFill(True)
        '
        'GetEmployeesAdapter
        '
        Me.GetEmployeesAdapter.SetClearBeforeFill(True)
        '
        'GetAccountsAdapter
        '
        Me.GetAccountsAdapter.SetUseDataSetBackup(False)
        Me.GetAccountsAdapter.SetTableAdapter02(Me.GetItemsAdapter)
        Me.GetAccountsAdapter.SetTableAdapter01(Me.GetPagesAdapter)
        Me.GetAccountsAdapter.SetTableAdapter04(Me.GetOrdersAdapter)
        Me.GetAccountsAdapter.SetTableAdapter03(Me.GetLinksAdapter)
        Me.GetAccountsAdapter.SetTableAdapter06(Me.GetDetailsAdapter)
        Me.GetAccountsAdapter.SetTableAdapter05(Me.GetCustomersAdapter)
        Me.GetAccountsAdapter.SetTableAdapter07(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter08(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter09(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter10(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter11(Me.GetProductsAdapter)
        Me.GetAccountsAdapter.SetTableAdapter39(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter12(Me.GetTagsAdapter)
        Me.GetAccountsAdapter.SetTableAdapter13(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter37(Me.GetCategoriesAdapter)
        Me.GetAccountsAdapter.SetTableAdapter14(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter15(Me.GetSuppliersAdapter)
        Me.GetAccountsAdapter.SetTableAdapter17(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter18(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter19(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter16(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter20(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter36(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter21(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter23(Me.GetInvoicesAdapter)
        Me.GetAccountsAdapter.SetTableAdapter24(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter22(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter25(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter38(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter28(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter27(Me.GetShippersAdapter)
        Me.GetAccountsAdapter.SetTableAdapter29(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter26(Me.GetLedgerAdapter)
        Me.GetAccountsAdapter.SetTableAdapter30(Nothing)
        Me.GetAccountsAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.GetAccountsAdapter.SetTableAdapter31(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter32(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter34(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter35(Nothing)
        Me.GetAccountsAdapter.SetTableAdapter33(Nothing)
        '
        'GetPagesAdapter
        '
        Me.GetPagesAdapter.SetClearBeforeFill(True)
        '
        'GetLinksAdapter
        '
        Me.GetLinksAdapter.SetClearBeforeFill(True)
        '
        'GetLedgerAdapter
        '
        Me.GetLedgerAdapter.SetClearBeforeFill(True)
        '
        'GetTagsAdapter
        '
        Me.GetTagsAdapter.SetClearBeforeFill(True)
        CType(Me.GetDataSet, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GetDataSet As TempAccDataSet
    Friend WithEvents GetItemsAdapter As AccountsTableAdapter7
    Friend WithEvents GetOrdersAdapter As AccountTableAdapter10
    Friend WithEvents GetCustomersAdapter As AccountsTableAdapter14
    Friend WithEvents GetDetailsAdapter As AccountsTableAdapter12
    Friend WithEvents GetProductsAdapter As AccountTableAdapter14
    Friend WithEvents GetCategoriesAdapter As AccountsTableAdapter8
    Friend WithEvents GetSuppliersAdapter As AccountTableAdapter12
    Friend WithEvents GetInvoicesAdapter As AccountsTableAdapter11
    Friend WithEvents GetShippersAdapter As AccountsTableAdapter6
    Friend WithEvents GetRegionsAdapter As AccountsTableAdapter9
    Friend WithEvents GetEmployeesAdapter As AccountsTableAdapter4
    ''' <summary>
    ''' Each registered adapter sits in a slot whose number matches the table it fills in
    ''' ApplyConnectionStrings. For example, GetProductsAdapter is in slot 11 and fills GetTable11,
    ''' and GetCategoriesAdapter is in slot 37 and fills GetTable37.
    ''' </summary>
    Friend WithEvents GetAccountsAdapter As TableAdapterManager
    Friend WithEvents GetLedgerAdapter As ItemTableAdapter
    Friend WithEvents GetPagesAdapter As SettingsTableAdapter
    Friend WithEvents GetLinksAdapter As LinksTableAdapter
    Friend WithEvents GetTagsAdapter As AccountTableAdapter

    ''' <summary>
    ''' Maps each old 部门编号 value from GetTable11 to its reformatted code. RemapKeys builds a new map
    ''' on every call, and LookupReplacement reads it.
    ''' </summary>
    Private registConfig As Hashtable

    Public Sub ApplyConnectionStrings()


        ' Each adapter gets the connection string before its Fill. Because ClearBeforeFill is set,
        ' calling this again replaces the loaded rows instead of adding to them.
        Me.GetPagesAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        ' Each adapter's own connection gets the string. If a fill throws, the tables filled
        ' before it stay loaded and the ones after it stay as they were.
        Me.GetPagesAdapter.Fill11(Me.GetDataSet.GetTable01)


        Me.GetItemsAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetItemsAdapter.FillAccounts(Me.GetDataSet.GetTable02)


        Me.GetLinksAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetLinksAdapter.Fill24(Me.GetDataSet.GetTable03)
        Me.GetOrdersAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetOrdersAdapter.Fill19(Me.GetDataSet.GetTable04)

        Me.GetCustomersAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetCustomersAdapter.FillTable(Me.GetDataSet.GetTable05)
        Me.GetDetailsAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetDetailsAdapter.Fill25(Me.GetDataSet.GetTable06)


        Me.GetProductsAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetProductsAdapter.Fill26(Me.GetDataSet.GetTable11)

        Me.GetCategoriesAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetCategoriesAdapter.FillTable(Me.GetDataSet.GetTable37)

        Me.GetInvoicesAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetInvoicesAdapter.Fill22(Me.GetDataSet.GetTable23)

        Me.GetLedgerAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetLedgerAdapter.Fill29(Me.GetDataSet.GetTable26)

        Me.GetShippersAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetShippersAdapter.Fill15(Me.GetDataSet.GetTable27)

        Me.GetTagsAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.GetTagsAdapter.FillAccounts(Me.GetDataSet.GetTable12)

    End Sub
    ''' <summary>
    ''' GetTable11 must be filled first, because its 部门编号 values are the only source of the map. An
    ''' empty table leaves every other table unchanged.
    ''' </summary>
    Public Sub RemapKeys(ByVal registcodeInfo As String())

        Dim oldname As String

        registConfig = New Hashtable()
        For Each dr As DataRow In GetDataSet.GetTable11.Rows
            ' The column value is converted to String implicitly, so a database null in 部门编号 makes
            ' this line throw.
            oldname = dr("部门编号")
            ' ReformatSegments derives the new code from the old one and the registcodeInfo
            ' segments passed in by the caller.
            dr("部门编号") = LedgerReports.ReformatSegments(oldname, registcodeInfo)
            ' Hashtable.Add throws on a repeated old code, which stops the loop with the earlier
            ' rows already recoded. The map must be complete before the loops below read it.
            registConfig.Add(oldname, dr("部门编号"))
            ' Keeps the text after the first ":" and puts the new code in front, so "A:X" becomes
            ' "<new>:X". With no ":", IndexOf gives -1 and the whole old value is kept after the
            ' new code.
            dr("部门核算") = dr("部门编号") & ":" & dr("部门核算").ToString.Substring(dr("部门核算").ToString.IndexOf(":") + 1)
        Next


        ' A value that is not a key in registConfig is left unchanged.
        For Each dr As DataRow In GetDataSet.GetTable02.Rows
            If registConfig.ContainsKey(dr("部门")) Then dr("部门") = registConfig(dr("部门"))
        Next
        For Each dr As DataRow In GetDataSet.GetTable04.Rows
            If registConfig.ContainsKey(dr("任务名称")) Then dr("任务名称") = registConfig(dr("任务名称"))
        Next
        For Each dr As DataRow In GetDataSet.GetTable05.Rows
            If registConfig.ContainsKey(dr("部门")) Then dr("部门") = registConfig(dr("部门"))
        Next
        For Each dr As DataRow In GetDataSet.GetTable06.Rows
            If registConfig.ContainsKey(dr("部门")) Then dr("部门") = registConfig(dr("部门"))
        Next

        ' Both columns of this table are looked up in the same map, so a value is replaced if it
        ' equals any old department code.
        For Each dr As DataRow In GetDataSet.GetTable37.Rows
            If registConfig.ContainsKey(dr("部门核算")) Then dr("部门核算") = registConfig(dr("部门核算"))
            If registConfig.ContainsKey(dr("员工编号")) Then dr("员工编号") = registConfig(dr("员工编号"))
        Next

        For Each dr As DataRow In GetDataSet.GetTable27.Rows
            If registConfig.ContainsKey(dr("部门编号")) Then dr("部门编号") = registConfig(dr("部门编号"))
        Next

        For Each dr As DataRow In GetDataSet.GetTable12.Rows
            If registConfig.ContainsKey(dr("b科目代码")) Then dr("b科目代码") = registConfig(dr("b科目代码"))
        Next
        For Each dr As DataRow In GetDataSet.GetTable23.Rows
            ' The four fields are joined with "@" and split back apart by position. A field that
            ' contains "@" shifts every field after it.
            Dim numberName As String = dr("科目代码") & "@" & dr("科目名称") & "@" & dr("科目编号") & "@" & dr("辅助编码")
            ' Each match is one forbidden character. It is passed to ReplaceTokens, which maps it
            ' through registConfig.
            numberName = System.Text.RegularExpressions.Regex.Replace(numberName, "[\\/\*:\?<>\|]", AddressOf ReplaceTokens)
            ' The joined string always contains at least the three separators added above, so temp
            ' has four or more entries and the indexes 0 to 3 below never run past its end.
            Dim temp() As String = numberName.Split("@")
            dr("科目代码") = temp(0)
            dr("科目名称") = temp(1)
            dr("科目编号") = temp(2)
            dr("辅助编码") = temp(3)
        Next

    End Sub
    Public Function ReplaceTokens(ByVal match As System.Text.RegularExpressions.Match) As String
        ' The inner pattern adds "*", so besides the one character it also matches zero-length
        ' positions, and each of those matches goes to LookupReplacement as well. For example, a
        ' match "/" comes back as "/" unless registConfig holds a "/" key.
        Dim s As String = System.Text.RegularExpressions.Regex.Replace(match.ToString, "[\\/\*:\?<>\|]*", AddressOf LookupReplacement)
        Return s
    End Function
    ''' <summary>
    ''' The Hashtable indexer returns Nothing for an absent key instead of throwing, and the test
    ''' below depends on that.
    ''' </summary>
    Public Function LookupReplacement(ByVal match As System.Text.RegularExpressions.Match) As String

        ' registConfig is only built in RemapKeys, so this fails if called before RemapKeys runs.
        ' A character with no entry in the map is returned unchanged.
        If registConfig(match.ToString) Is Nothing Then
            Return match.ToString
        Else
            Return CStr(registConfig(match.ToString))
        End If

    End Function
    Public Sub ConnectAccounts()
        ' UpdateAll only writes tables whose adapters were registered in InitializeComponent. It
        ' applies inserts, then updates, then deletes.
        Me.GetAccountsAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        ' The codes changed by RemapKeys exist only in the dataset until this call writes them
        ' through the registered adapters.
        Me.GetAccountsAdapter.UpdateAll(Me.GetDataSet)
    End Sub


End Class
