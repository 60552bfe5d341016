''' <summary>
''' Builds closing vouchers from account balances in an in-memory typed dataset and saves them to
''' the database. The header list is MainBindingSource, bound to table 26. The line list is
''' BindingSource分录, chained from it, so it follows the current header. A caller sets column
''' defaults with ApplyColumnDefaults. It then calls FillPostingRows or FillPostingRowsDetailed, and
''' each call appends one header with its lines. Finally SaveAll pushes the changes through
''' AdapterManager. Both fill methods store the generated voucher number in 记账凭证号, and SaveAll reads
''' that field for its confirmation message, so it reports the number from the most recent fill.
''' </summary>
Public NotInheritable Class PostingComponent
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' MyClass.New runs the parameterless constructor, so every component exists before the
        ' instance joins the container. The container then disposes it together with its other
        ' members.
        MyClass.New()

        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    ''' <summary>
    ''' Designer constructor; InitializeComponent creates the dataset, adapters and binding sources
    ''' that every other method uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Component 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even when disposing the owned components throws.
        Try
            ' components owns the two binding sources, which were created with it as their
            ' container. The dataset and adapters are not added to it, so they are not disposed
            ' here.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Component 设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Component 设计器所必需的 
    '可以使用 Component 设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.AdapterManager = New TableAdapterManager
        Me.DataSet = New TempAccDataSet
        Me.DetailAdapter = New AccountsTableAdapter6
        Me.SummaryAdapter = New ItemTableAdapter
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource分录 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource分录, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'AdapterManager
        '
        Me.AdapterManager.SetUseDataSetBackup(False)
        Me.AdapterManager.SetTableAdapter02(Nothing)
        Me.AdapterManager.SetTableAdapter01(Nothing)
        Me.AdapterManager.SetTableAdapter04(Nothing)
        Me.AdapterManager.SetTableAdapter03(Nothing)
        Me.AdapterManager.SetTableAdapter06(Nothing)
        Me.AdapterManager.SetTableAdapter05(Nothing)
        Me.AdapterManager.SetTableAdapter07(Nothing)
        Me.AdapterManager.SetTableAdapter08(Nothing)
        Me.AdapterManager.SetTableAdapter09(Nothing)
        Me.AdapterManager.SetTableAdapter10(Nothing)
        Me.AdapterManager.SetTableAdapter11(Nothing)
        Me.AdapterManager.SetTableAdapter12(Nothing)
        Me.AdapterManager.SetTableAdapter13(Nothing)
        Me.AdapterManager.SetTableAdapter14(Nothing)
        Me.AdapterManager.SetTableAdapter15(Nothing)
        Me.AdapterManager.SetTableAdapter17(Nothing)
        Me.AdapterManager.SetTableAdapter18(Nothing)
        Me.AdapterManager.SetTableAdapter19(Nothing)
        Me.AdapterManager.SetTableAdapter16(Nothing)
        Me.AdapterManager.SetTableAdapter20(Nothing)
        Me.AdapterManager.SetTableAdapter21(Nothing)
        Me.AdapterManager.SetTableAdapter23(Nothing)
        Me.AdapterManager.SetTableAdapter24(Nothing)
        Me.AdapterManager.SetTableAdapter22(Nothing)
        Me.AdapterManager.SetTableAdapter25(Nothing)
        Me.AdapterManager.SetTableAdapter28(Nothing)
        Me.AdapterManager.SetTableAdapter27(Me.DetailAdapter)
        Me.AdapterManager.SetTableAdapter29(Nothing)
        Me.AdapterManager.SetTableAdapter26(Me.SummaryAdapter)
        Me.AdapterManager.SetTableAdapter30(Nothing)
        Me.AdapterManager.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.AdapterManager.SetTableAdapter31(Nothing)
        Me.AdapterManager.SetTableAdapter32(Nothing)
        Me.AdapterManager.SetTableAdapter34(Nothing)
        Me.AdapterManager.SetTableAdapter35(Nothing)
        Me.AdapterManager.SetTableAdapter33(Nothing)
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "账簿DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailAdapter
        '
        Me.DetailAdapter.SetClearBeforeFill(True)
        '
        'SummaryAdapter
        '
        Me.SummaryAdapter.SetClearBeforeFill(True)
        '
        'MainBindingSource
        '
        Me.MainBindingSource.DataMember = Me.DataSet.GetTable26().TableName
        Me.MainBindingSource.DataSource = Me.DataSet
        '
        'BindingSource分录
        '
        Me.BindingSource分录.DataSource = Me.MainBindingSource
        Me.BindingSource分录.DataMember = ResourceStrings.GetString(2145774275)
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource分录, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' In InitializeComponent only slots 26 and 27 receive adapters: SummaryAdapter and
    ''' DetailAdapter. Every other slot is set to Nothing, so UpdateAll has just these two adapters
    ''' to write with.
    ''' </summary>
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents DetailAdapter As AccountsTableAdapter6
    Friend WithEvents SummaryAdapter As ItemTableAdapter
    ''' <summary>
    ''' Holds the tables the fills write to; table 26 is the header table that MainBindingSource
    ''' lists.
    ''' </summary>
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Its list holds only the lines of MainBindingSource.Current. SaveAll counts and saves against
    ''' that list, so those steps see just the current header's lines.
    ''' </summary>
    Friend WithEvents BindingSource分录 As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Voucher number from the latest fill call; it stays unset until a fill reaches the numbering
    ''' step.
    ''' </summary>
    Dim 记账凭证号 As String

    ''' <summary>
    ''' Defaults apply only to rows added after this call, so it has to run before a fill for AddNew
    ''' rows to start with these values. The header date default is today's date, while the fills
    ''' overwrite the date with the period's last day.
    ''' </summary>
    Public Sub ApplyColumnDefaults()
        Me.DataSet.GetTable26().Columns(凭证_.Date).DefaultValue = Now.Date
        Me.DataSet.GetTable26().Columns(凭证_.序时).DefaultValue = 7
        Me.DataSet.GetTable27().Columns("记录方式").DefaultValue = 记录方式_.标准
        Me.DataSet.GetTable27().Columns("余额").DefaultValue = 0
        Me.DataSet.GetTable28().Columns("账户").DefaultValue = String.Empty
        Me.DataSet.GetTable28().Columns(账户_.原币).DefaultValue = 记录方式_.标准
        Me.DataSet.GetTable28().Columns("余额").DefaultValue = 0
    End Sub

    ''' <summary>
    ''' 自动生成损益结转凭证
    ''' </summary>
    ''' <param name="报表科目号_账户名称 "></param>
    ''' <param name="sql_账户附属信息 "></param>
    ''' <param name="账户指针信息 ">通过账户帐,获取账户信息</param>
    ''' <remarks></remarks>
    Public Sub FillPostingRows(ByVal 报表科目号_账户名称 As Collections.Hashtable, _
                               ByVal sql_账户附属信息 As DataTable, _
                               ByVal 账户指针信息 As Collections.Hashtable)

        ' Running signed total of every carried amount; Decimal starts at 0, so an empty loop
        ' leaves the balancing line to be deleted.
        Dim 利润 As Decimal
        Dim 结转金额 As Decimal
        Try

            ' Each AddNew here also moves Position to the new row (Mono's BindingSource.AddNew leaves it
            ' where it was), so the new row is Current and every field below is written to it.
            Me.MainBindingSource.Position = Me.MainBindingSource.IndexOf(Me.MainBindingSource.AddNew())
            ' The period string is month, separator and year, parsed with the current culture's
            ' date rules; a failed parse lands in the Catch and drops the new header.
            Dim 财政期间编号日期 As DateTime = Convert.ToDateTime(AppInfo.CurrentData.CurrentMonth & RowPainter.年月分隔符 & AppInfo.CurrentData.CurrentYear)
            ' Day count of that month, including leap-year February, so the voucher is dated on
            ' the period's last day; for a 30-day month the date gets day 30.
            Dim 天数 As Integer = DateTime.DaysInMonth(财政期间编号日期.Year, 财政期间编号日期.Month)
            Dim 日期 As New Date(财政期间编号日期.Year, 财政期间编号日期.Month, 天数)

            Dim 原日期 As DateTime = 日期

            ' Header fields are written through Current, which is the row AddNew just created.
            Dim 当前行 As DataRowView
            当前行 = Me.MainBindingSource.Current
            当前行.Item("期间") = AppInfo.CurrentData.CurrentMonth
            当前行.Item(4) = 7
            当前行.Item(1) = 原日期
            当前行.Item("记录方式") = 记录方式_.标准
            当前行.Item("借贷标志") = True
            当前行.Item("发生额") = True
            当前行.Item("原制单人") = AppInfo.CurrentData.UserName
            当前行.Item("审核人") = AppInfo.CurrentData.UserName
            当前行.Item("制单人") = AppInfo.CurrentData.UserName
            ' The number is requested for the voucher-number column of table 26. It takes a
            ' resource prefix plus the year and the two-digit month (3 becomes "03"), and the
            ' bound adds one more resource string to that prefix.
            Me.记账凭证号 = RowPainter.NextNumber(ResourceStrings.GetString(2145774356), Me.DataSet.GetTable26().TableName, _
                ResourceStrings.GetString(2145773853) & AppInfo.CurrentData.CurrentYear & AppInfo.CurrentData.CurrentMonth.ToString.PadLeft(2, "0"c), _
                ResourceStrings.GetString(2145773853) & AppInfo.CurrentData.CurrentYear & AppInfo.CurrentData.CurrentMonth.ToString.PadLeft(2, "0"c) & ResourceStrings.GetString(2145774392))
            当前行.Item(ResourceStrings.GetString(2145774356)) = 记账凭证号

            ' Committing the header row first lets the detail source, which is bound through the
            ' header-to-line relation, attach new lines to this voucher.
            Me.MainBindingSource.EndEdit()

            ' Only accounts present in 账户指针信息 with IsLocked set take part; every other source row
            ' adds nothing.
            For Each akuerow As DataRow In sql_账户附属信息.Rows
                If 账户指针信息(akuerow.Item("账户")) IsNot Nothing AndAlso _
                       CType(账户指针信息(akuerow.Item("账户")), StringJoiner.DataRecord).IsLocked Then

                    ' Rows with 明暗标志 0 get an amount line. Any other value makes a balancing line
                    ' whose amount is filled after the loop.
                    If akuerow.Item("明暗标志") = 0 Then
                        ' An account with no entry in 报表科目号_账户名称 gets no line and leaves 利润
                        ' unchanged.
                        If 报表科目号_账户名称(akuerow.Item("账户")) IsNot Nothing Then
                            ' The Endpoint account carries Total, negated when Remarks is "贷方".
                            ' Other accounts carry ClosePrice minus HighPrice; ClosePrice 500 and
                            ' HighPrice 200 give 300.
                            If akuerow.Item("账户") = AppInfo.CurrentData.Endpoint Then
                                If CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Remarks = "贷方" Then
                                    结转金额 = -CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                Else
                                    结转金额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                End If
                            Else
                                结转金额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).ClosePrice - CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).HighPrice
                            End If
                            利润 += 结转金额

                            ' A zero amount adds nothing to 利润 and gets no line. A positive amount
                            ' is a debit and a negative one a credit. 余额 always holds the absolute
                            ' value, so 300 gives debit 300, balance 300.
                            If Math.Abs(结转金额) > 0 Then
                                Me.BindingSource分录.Position = Me.BindingSource分录.IndexOf(Me.BindingSource分录.AddNew())
                                Dim 子行 As DataRowView
                                子行 = Me.BindingSource分录.Current
                                子行.Item("摘要") = akuerow.Item("摘要内容")
                                子行.Item("账户") = akuerow.Item("账户") '暂时假定没有数量，没有外币
                                If 结转金额 > 0 Then
                                    子行.Item("发生额_借") = 结转金额
                                Else
                                    子行.Item("发生额_贷") = Math.Abs(结转金额)
                                End If
                                子行.Item("余额") = Math.Abs(结转金额)
                                子行.Item("记录方式") = 记录方式_.标准
                                子行.Item("行号") = 1
                                子行.Item("数量") = 0
                                子行.Item("外币金额") = 0
                                ' Committing each line before the next AddNew keeps the lines
                                ' separate and leaves the Catch's CancelEdit only an unfinished
                                ' line.
                                Me.BindingSource分录.EndEdit()
                            End If

                        End If
                    Else
                        ' The "结转 " prefix on the summary is the marker the later loop searches
                        ' for; this line gets no amount here.
                        Me.BindingSource分录.Position = Me.BindingSource分录.IndexOf(Me.BindingSource分录.AddNew())
                        Dim 子行 As DataRowView
                        子行 = Me.BindingSource分录.Current
                        子行.Item("摘要") = "结转 " & akuerow.Item("摘要内容")
                        子行.Item("账户") = akuerow.Item("账户")  '暂时假定没有数量，没有外币
                        子行.Item("记录方式") = 记录方式_.标准
                        子行.Item("行号") = 1
                        子行.Item("余额") = 0
                        子行.Item("数量") = 0
                        子行.Item("外币金额") = 0
                        Me.BindingSource分录.EndEdit()
                    End If
                End If


            Next

            ' The first marked line loses its prefix and receives 利润 on the opposite side. Debit
            ' 300 and credit 120 give 利润 180, written as credit 180, so both sides total 300. A
            ' loss goes to the debit as −利润. A zero 利润 deletes the line.
            For ii As Integer = 0 To Me.BindingSource分录.Count - 1
                Dim 借方行 As DataRowView = Me.BindingSource分录.Item(ii)
                If 借方行.Item("摘要").ToString.StartsWith("结转 ") Then
                    借方行.Item("摘要") = 借方行.Item("摘要").ToString.Substring("结转 ".Length)
                    If Math.Abs(利润) > 0 Then
                        If 利润 > 0 Then
                            借方行.Item("发生额_贷") = 利润
                            借方行.Item("余额") = 利润
                        Else
                            借方行.Item("发生额_借") = -利润
                            借方行.Item("余额") = -利润
                        End If
                    Else
                        借方行.Delete()
                    End If
                    ' Only the first marked line is handled. Leaving right after a Delete also
                    ' keeps the shifted indexes from being read again.
                    Exit For
                End If
            Next

        Catch ex As Exception
            ' Errors are only shown here and not rethrown. The voucher of this call is dropped: a line
            ' still being added is cancelled and the header's delete takes its lines with it.
            Me.BindingSource分录.CancelEdit()
            CType(Me.MainBindingSource.Current, DataRowView).Delete()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, AppInfo.AppTitle)
        End Try


    End Sub

    ''' <summary>
    ''' 按遍历方式结转 本年利润 损益
    ''' </summary>
    ''' <param name="报表科目号_账户名称 "></param>
    ''' <param name="sql_账户附属信息 "></param>
    ''' <param name="账户指针信息 ">通过账户帐,获取账户信息</param>
    ''' <remarks></remarks>
    Public Sub FillPostingRowsDetailed(ByVal 报表科目号_账户名称 As Collections.Hashtable, _
                                       ByVal sql_账户附属信息 As DataTable, _
                                       ByVal 账户指针信息 As Collections.Hashtable)

        ' 本月利润 sums the amounts of 左借右贷 accounts and goes on debit-side marker lines. 累计利润 sums
        ' all other accounts and goes on credit-side markers.
        Dim 本月利润, 累计利润, 本月发生额 As Decimal
        Dim 借方差额, 贷方差额 As Decimal

        Try
            Me.MainBindingSource.Position = Me.MainBindingSource.IndexOf(Me.MainBindingSource.AddNew())

            Dim 财政期间编号日期 As DateTime = Convert.ToDateTime(AppInfo.CurrentData.CurrentMonth & RowPainter.年月分隔符 & AppInfo.CurrentData.CurrentYear)
            Dim 天数 As Integer = DateTime.DaysInMonth(财政期间编号日期.Year, 财政期间编号日期.Month)
            Dim 日期 As New Date(财政期间编号日期.Year, 财政期间编号日期.Month, 天数)

            Dim 原日期 As DateTime = 日期

            Dim 当前行 As DataRowView
            当前行 = Me.MainBindingSource.Current
            当前行.Item("期间") = AppInfo.CurrentData.CurrentMonth
            当前行.Item(4) = 7
            当前行.Item(1) = 原日期
            当前行.Item("记录方式") = 记录方式_.标准
            当前行.Item("借贷标志") = True
            当前行.Item("发生额") = True
            当前行.Item("原制单人") = AppInfo.CurrentData.UserName
            当前行.Item("审核人") = AppInfo.CurrentData.UserName
            当前行.Item("制单人") = AppInfo.CurrentData.UserName
            Me.记账凭证号 = RowPainter.NextNumber(ResourceStrings.GetString(2145774356), Me.DataSet.GetTable26().TableName, _
                ResourceStrings.GetString(2145773853) & AppInfo.CurrentData.CurrentYear & AppInfo.CurrentData.CurrentMonth.ToString.PadLeft(2, "0"c), _
                ResourceStrings.GetString(2145773853) & AppInfo.CurrentData.CurrentYear & AppInfo.CurrentData.CurrentMonth.ToString.PadLeft(2, "0"c) & ResourceStrings.GetString(2145774392))
            当前行.Item(ResourceStrings.GetString(2145774356)) = 记账凭证号

            Me.MainBindingSource.EndEdit()

            For Each akuerow As DataRow In sql_账户附属信息.Rows
                If 账户指针信息(akuerow.Item("账户")) IsNot Nothing AndAlso _
                       CType(账户指针信息(akuerow.Item("账户")), StringJoiner.DataRecord).IsLocked Then

                    If akuerow.Item("明暗标志") = 0 Then
                        If 报表科目号_账户名称(akuerow.Item("账户")) IsNot Nothing Then
                            ' 本月发生额 only decides whether a line is made. Its sign follows the
                            ' account's side: HighPrice minus ClosePrice for 左借右贷 rows, ClosePrice
                            ' minus HighPrice otherwise. The amounts written are recomputed below.
                            If akuerow.Item("借贷标志") = 摘要行_.左借右贷 Then
                                If akuerow.Item("账户") = AppInfo.CurrentData.Endpoint Then
                                    If CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Remarks = "贷方" Then
                                        本月发生额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                    Else
                                        本月发生额 = -CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                    End If
                                Else
                                    本月发生额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).HighPrice - CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).ClosePrice
                                End If
                            Else
                                If akuerow.Item("账户") = AppInfo.CurrentData.Endpoint Then
                                    ' For non-左借右贷 rows, the Endpoint's Remarks is compared with
                                    ' 摘要行_.左借右贷 rather than with "贷方".
                                    If CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Remarks = 摘要行_.左借右贷 Then
                                        本月发生额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                    Else
                                        本月发生额 = -CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                    End If
                                Else
                                    本月发生额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).ClosePrice - CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).HighPrice
                                End If
                            End If
                            ' Zero movements produce no line and add nothing to either profit
                            ' total.
                            If Math.Abs(本月发生额) > 0 Then
                                Me.BindingSource分录.Position = Me.BindingSource分录.IndexOf(Me.BindingSource分录.AddNew())
                                Dim 子行 As DataRowView
                                子行 = Me.BindingSource分录.Current
                                子行.Item("摘要") = akuerow.Item("摘要内容")
                                子行.Item("账户") = akuerow.Item("账户") '暂时假定没有数量，没有外币

                                ' The branch is chosen by the account's side, as in the check that
                                ' computed 本月发生额.
                                If akuerow.Item("借贷标志") = 摘要行_.左借右贷 Then
                                    If akuerow.Item("账户") = AppInfo.CurrentData.Endpoint Then
                                        If CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Remarks = "贷方" Then
                                            本月利润 += CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("发生额_贷") = IIf(IsDBNull(子行.Item("发生额_贷")), 0, 子行.Item("发生额_贷")) + CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("余额") = 子行.Item("发生额_贷")
                                        Else
                                            本月利润 -= CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("发生额_贷") = IIf(IsDBNull(子行.Item("发生额_贷")), 0, 子行.Item("发生额_贷")) - CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("余额") = 子行.Item("发生额_贷")
                                        End If
                                    Else
                                        借方差额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).HighPrice - CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).ClosePrice
                                        ' HighPrice 800 and ClosePrice 300 give 500: credit 500,
                                        ' balance 500, and 本月利润 rises by 500. A negative
                                        ' difference goes to the debit as its absolute value.
                                        If 借方差额 > 0 Then
                                            子行.Item("发生额_贷") = 借方差额
                                        Else
                                            子行.Item("发生额_借") = Math.Abs(借方差额)
                                        End If
                                        子行.Item("余额") = Math.Abs(借方差额)
                                        本月利润 += 借方差额
                                    End If
                                Else
                                    ' Mirror of the branch above for the other side: totals go to
                                    ' the debit and into 累计利润 instead.
                                    If akuerow.Item("账户") = AppInfo.CurrentData.Endpoint Then
                                        If CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Remarks = 摘要行_.左借右贷 Then
                                            累计利润 += CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("发生额_借") = IIf(IsDBNull(子行.Item("发生额_借")), 0, 子行.Item("发生额_借")) + CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("余额") = 子行.Item("发生额_借")
                                        Else
                                            累计利润 -= CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("发生额_借") = IIf(IsDBNull(子行.Item("发生额_借")), 0, 子行.Item("发生额_借")) - CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).Total
                                            子行.Item("余额") = 子行.Item("发生额_借")
                                        End If
                                    Else
                                        贷方差额 = CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).ClosePrice - CType(报表科目号_账户名称(akuerow.Item("账户")), AppInfo.PriceRecord).HighPrice
                                        ' ClosePrice minus HighPrice; a positive result is a
                                        ' debit, otherwise its absolute value is a credit. The
                                        ' signed value is added to 累计利润.
                                        If 贷方差额 > 0 Then
                                            子行.Item("发生额_借") = 贷方差额
                                        Else
                                            子行.Item("发生额_贷") = Math.Abs(贷方差额)
                                        End If
                                        子行.Item("余额") = Math.Abs(贷方差额)
                                        累计利润 += 贷方差额
                                    End If
                                End If


                                子行.Item("记录方式") = 记录方式_.标准
                                子行.Item("行号") = 1
                                子行.Item("数量") = 0
                                子行.Item("外币金额") = 0
                                Me.BindingSource分录.EndEdit()
                            End If

                        End If
                    Else
                        Me.BindingSource分录.Position = Me.BindingSource分录.IndexOf(Me.BindingSource分录.AddNew())
                        Dim 子行 As DataRowView
                        子行 = Me.BindingSource分录.Current
                        子行.Item("摘要") = akuerow.Item("摘要内容")
                        子行.Item("账户") = akuerow.Item("账户")  '暂时假定没有数量，没有外币
                        ' The placeholder 999999999 marks this line for the later loop. 左借右贷 rows
                        ' get it on the credit, others on the debit, and the side decides which
                        ' profit total replaces it.
                        If akuerow.Item("借贷标志") = 摘要行_.左借右贷 Then
                            子行.Item("发生额_贷") = 999999999
                        Else
                            子行.Item("发生额_借") = 999999999
                        End If
                        子行.Item("记录方式") = 记录方式_.标准
                        子行.Item("行号") = 1
                        子行.Item("余额") = 0
                        子行.Item("数量") = 0
                        子行.Item("外币金额") = 0
                        Me.BindingSource分录.EndEdit()
                    End If
                End If
            Next

            ' This loop has no Exit For, so every marked row is filled. All credit-side markers
            ' get 累计利润 and all debit-side markers get 本月利润. Any marker whose total is 0 is
            ' deleted. The rows are walked from the last, so a deletion shifts none still to be read.
            For ii As Integer = Me.BindingSource分录.Count - 1 To 0 Step -1
                ' Items are read by index on the line source, which lists only the current
                ' header's lines.
                Dim 借方行 As DataRowView = Me.BindingSource分录.Item(ii)
                ' IsDBNull is tested first because AndAlso stops there. A blank amount is then
                ' never compared with the placeholder.
                If Not IsDBNull(借方行.Item("发生额_贷")) AndAlso 借方行.Item("发生额_贷") = 999999999 Then
                    If Math.Abs(累计利润) > 0 Then
                        借方行.Item("发生额_贷") = 累计利润
                        借方行.Item("余额") = 累计利润
                    Else
                        借方行.Delete()
                    End If
                ElseIf Not IsDBNull(借方行.Item("发生额_借")) AndAlso 借方行.Item("发生额_借") = 999999999 Then
                    ' The debit marker takes 本月利润 as is. In the 800/300 example, debit 500
                    ' balances the credit 500 line. A negative total is written negative, and zero
                    ' deletes the line.
                    If Math.Abs(本月利润) > 0 Then
                        借方行.Item("发生额_借") = 本月利润
                        借方行.Item("余额") = 本月利润
                    Else
                        借方行.Delete()
                    End If

                End If
            Next

        Catch ex As Exception
            ' Errors are only shown here and not rethrown. The voucher of this call is dropped: a line
            ' still being added is cancelled and the header's delete takes its lines with it.
            Me.BindingSource分录.CancelEdit()
            CType(Me.MainBindingSource.Current, DataRowView).Delete()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, AppInfo.AppTitle)
        End Try


    End Sub

    ''' <summary>
    ''' Pending edits are committed first, so a line still open counts toward the minimum and is
    ''' saved.
    ''' </summary>
    Public Sub SaveAll()
        Try
            Me.MainBindingSource.EndEdit()
            Me.BindingSource分录.EndEdit()
            ' The count covers only lines under the current header, so a voucher with fewer than
            ' two lines is not saved.
            If Me.BindingSource分录.Count < 2 Then
                MsgBox("至少要有两笔待生成.", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else

                ' Connection strings are reapplied on every save, so a changed setting takes
                ' effect on the next call.
                Me.SummaryAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                Me.DetailAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                Me.AdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString

                ' Writes the dataset's pending changes through the two assigned adapters, in
                ' insert, update, delete order.
                Me.AdapterManager.UpdateAll(Me.DataSet)
                ' Marks every row unchanged, so a second SaveAll does not send the same rows
                ' again.
                Me.DataSet.AcceptChanges()


                ' The reported number is the one from the latest fill call, formatted by
                ' LedgerReports.FormatCode.
                MsgBox("保存" & LedgerReports.FormatCode(记账凭证号, False), MsgBoxStyle.Information, AppInfo.AppTitle)
            End If

        Catch ex As Exception
            ' A failure here skips AcceptChanges, so the pending changes stay in the dataset and a
            ' retry sends them again.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, AppInfo.AppTitle)
        End Try

    End Sub

End Class
