' Copies the current ledger file to a path the user picks, then rewrites that copy through OleDb
' (Jet) for the year and month chosen on the form. 导入按钮_Click runs the steps in a fixed order:
' copy the file, build the connection string, run SQL built from resource strings and hashes, and
' adjust the previous month's rows when the month is above 1. It then carries balances into
' opening rows (结转期末余额), refreshes previous-month values (更新上月数据) and runs a final statement.
' Every write goes through the connection string 目标账薄路径, so it must be set before Run or any
' helper is called.
Imports System.Data.OleDb
Imports System.Math

Public NotInheritable Class ReportExportForm

    ''' <summary>
    ''' Jet connection string for the copied ledger, set in 导入按钮_Click right after the copy. Run and
    ''' 更新上月数据 read it directly, and 结转期末余额 receives it as a parameter.
    ''' </summary>
    Private 目标账薄路径 As String

    '设置开始时间
    Private Sub 账薄导入进度窗口(sender As Object, e As EventArgs) Handles MyBase.Load
        年度选择.Minimum = AppInfo.CurrentData.StartYear
        年度选择.Maximum = AppInfo.CurrentData.CurrentYear
        年度选择.Value = AppInfo.CurrentData.CurrentYear
        月数选择.Value = AppInfo.CurrentData.CurrentMonth
        导入按钮.Enabled = True
        导入按钮.Text = "开始导入..."
        账薄导入进度条.Visible = False
    End Sub
    ''' <summary>
    ''' Closes without touching any file; no copy exists until an import is confirmed.
    ''' </summary>
    Private Sub 退出按钮_Click(sender As Object, e As EventArgs) Handles 退出按钮.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Drives the whole import on the UI thread. There are 11 PerformStep calls in total: six here
    ''' and five inside 结转期末余额. All of them are unconditional, so starting from Value 1 the bar
    ''' reaches exactly Maximum 12.
    ''' </summary>
    Private Sub 导入按钮_Click(sender As Object, e As EventArgs) Handles 导入按钮.Click
        账薄导入进度条.Value = 1
        账薄导入进度条.Maximum = 12
        导入按钮.Enabled = False
        导入按钮.Text = "正在导入"
        '选择正确的文件

        Dim 打开文件窗口 As SaveFileDialog = New SaveFileDialog
        ' A SaveFileDialog is used so the user can name a new destination file. The file at
        ' AppInfo.CurrentData.Patch is only read, as the source of the copy.
        With 打开文件窗口
            '设置可选的账薄范围
            .Filter = "好记账账薄 (*.hjz)|*.hjz"
            .Title = "请选择要导入的账薄"
            '设置初始目录为当前主帐薄目录
            .InitialDirectory = AppInfo.CurrentData.Patch.Substring(0, AppInfo.CurrentData.Patch.LastIndexOf("\"))
            ' Patch must contain at least one backslash, or the directory Substring above fails
            ' with a negative length. A path such as D:\books\a.hjz gives the directory D:\books
            ' and the suggested name a.hjz.
            Dim 目前账薄名 As String = AppInfo.CurrentData.Patch.Substring(AppInfo.CurrentData.Patch.LastIndexOf("\") + 1)
            .FileName = "" & 目前账薄名
        End With

        ' Only OK starts the import. Cancelling goes to the Else branch, which just restores the
        ' button.
        If 打开文件窗口.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' There is no transaction. If a later step throws, the steps already applied stay in
            ' the copied file, and the Catch only reports the message and re-enables the button.
            Try
                账薄导入进度条.Visible = True
                账薄导入进度条.PerformStep()
                Dim 路径 As String = 打开文件窗口.FileName
                ' From here on, every statement, adapter and helper works on the copy at 路径.
                FileCopy(AppInfo.CurrentData.Patch, 路径)
                目标账薄路径 = "Provider=Microsoft.Jet.OLEDB.4.0;data source=" + 路径 + ";Jet OLEDB:Database Password=" + AppInfo.CurrentData.主账薄密码 + ";Persist Security Info=False;"

                ' A new uppercase GUID with a trailing "|" is made on every run. It feeds both the
                ' 当月期末 hash and the SQL text, so two runs never produce the same values.
                Dim 标识码 As String = System.Guid.NewGuid.ToString.ToUpper & "|"
                ' Builds the first day of the chosen month from the two spinner values. The "-"
                ' separated text is parsed with the current culture.
                Dim 起始时间 As Date = Convert.ToDateTime(年度选择.Value & "-" & 月数选择.Value & "-01").Date
                ' One month ahead minus one day gives the last day of the chosen month. For a
                ' February in a non-leap year this yields day 28.
                Dim 当月结束日期 As Date = 起始时间.AddMonths(1).AddDays(-1)
                ' The hash input is the period start, year, month, start month and a key part,
                ' concatenated with no separators.
                Dim 当月期初 As String = HashUtilities.Md5Hex(AppInfo.CurrentData.GetPeriodStart() & 年度选择.Value & 月数选择.Value & AppInfo.CurrentData.StartMonth & LedgerReports.GetKeyPart(1))
                ' Built from the month-end date, formatted in two ways and joined by "-". The
                ' second format uses the invariant culture so the text does not vary with the
                ' machine's locale.
                Dim 当月末 As String = HashUtilities.Execute(Format(当月结束日期, ResourceStrings.GetString(2145758482)) & "-" & 当月结束日期.ToString(ResourceStrings.GetString(2145758477), System.Globalization.CultureInfo.InvariantCulture), True, True)
                Dim 当月期末 As String = HashUtilities.Md5Hex(Format(当月结束日期, ResourceStrings.GetString(2145758482)) & 当月结束日期.ToString(ResourceStrings.GetString(2145758477), System.Globalization.CultureInfo.InvariantCulture) & "-" & 标识码 & LedgerReports.GetKeyPart(2))
                ' Values are spliced straight into the statement text between resource-string
                ' fragments; no parameters are used.
                Dim SQL As String = ResourceStrings.GetString(2145877893) & 年度选择.Value & ResourceStrings.GetString(2145877956) & 月数选择.Value & ResourceStrings.GetString(2145877788) & 年度选择.Value & ResourceStrings.GetString(2145660111) & 月数选择.Value & ResourceStrings.GetString(2145877809) & 当月期初 & ResourceStrings.GetString(2145877134) & 当月末 & ResourceStrings.GetString(2145877210) & 标识码 & ResourceStrings.GetString(2145758514) & 当月期末 & ResourceStrings.GetString(2145768063)
                Run(SQL)
                账薄导入进度条.PerformStep()

                ' January has no earlier month in the same year, so this adjustment runs only from
                ' month 2 onward.
                If 月数选择.Value > 1 Then
                    Dim 科目映射表 As Hashtable = LedgerReports.LoadAccountRecords()
                    ' The account map is passed in so the returned index can be keyed the same way
                    ' as 科目映射表. The call uses the chosen year, 1 and the previous month.
                    Dim 上月结算 As Hashtable = BalanceCache.LoadCellIndex(CInt(年度选择.Value), 1, CInt(月数选择.Value - 1), False, 科目映射表)
                    ' The year and the previous month number are concatenated with no separator or
                    ' padding. For month 10 the year is followed by 9; for month 11 it is followed
                    ' by 10.
                    SQL = ResourceStrings.GetString(2145877247) & 年度选择.Value & (月数选择.Value - 1) & ResourceStrings.GetString(2145660731)
                    Using 账薄 As New OleDbConnection(目标账薄路径)
                        ' AddWithKey loads the table's primary key. OleDbCommandBuilder needs that
                        ' key to generate the update and delete commands used below.
                        Dim 数据适配器 As OleDbDataAdapter = New OleDbDataAdapter(SQL, 账薄)
                        数据适配器.MissingSchemaAction = MissingSchemaAction.AddWithKey
                        数据适配器.MissingMappingAction = MissingMappingAction.Passthrough
                        Dim 逻辑生成器 As OleDbCommandBuilder
                        Dim 数据表 As DataTable = New DataTable()
                        数据适配器.Fill(数据表)
                        Dim 借方 As Decimal
                        Dim 贷方 As Decimal
                        For Each tabrow As DataRow In 数据表.Rows
                            ' The Hashtable lookup returns Nothing for a code missing from the
                            ' map. The Rank access on the next line then throws, and the import
                            ' ends through the Catch.
                            Dim 当前账行科目 As StringJoiner.DataRecord = 科目映射表(tabrow(ResourceStrings.GetString(2145773845))) '当前账行科目
                            ' Rank-5 accounts whose code does not start with 科目代码H take the first
                            ' branch; every other row is recalculated in the Else branch. Because
                            ' And does not short-circuit, both tests always run.
                            If 当前账行科目.Rank = 5 And Not tabrow(ResourceStrings.GetString(2145773845)).ToString.StartsWith(AppInfo.CurrentData.科目代码H) Then
                                ' Nulls become 0 so the equality test below compares numbers.
                                ' Because of this, two empty columns count as equal.
                                If IsDBNull(tabrow(ResourceStrings.GetString(2145892788))) Then tabrow(ResourceStrings.GetString(2145892788)) = 0
                                If IsDBNull(tabrow(ResourceStrings.GetString(2145892772))) Then tabrow(ResourceStrings.GetString(2145892772)) = 0

                                ' When both columns hold the same value (for example both 0 after
                                ' the null fill), they are replaced by Exposure and Gain from the
                                ' previous month's index for the same code. A code missing from
                                ' 上月结算 makes the CType result Nothing and throws.
                                If tabrow(ResourceStrings.GetString(2145892788)) = tabrow(ResourceStrings.GetString(2145892772)) Then
                                    tabrow(ResourceStrings.GetString(2145892788)) = CType(上月结算(tabrow(ResourceStrings.GetString(2145773845))), AppInfo.MetricsRecord).Exposure
                                    tabrow(ResourceStrings.GetString(2145892772)) = CType(上月结算(tabrow(ResourceStrings.GetString(2145773845))), AppInfo.MetricsRecord).Gain
                                End If
                                ' Only locked accounts add into the running totals.
                                If 当前账行科目.IsLocked Then
                                    贷方 += IIf(IsDBNull(tabrow(ResourceStrings.GetString(2145892788))), 0, tabrow(ResourceStrings.GetString(2145892788)))
                                    借方 += IIf(IsDBNull(tabrow(ResourceStrings.GetString(2145892772))), 0, tabrow(ResourceStrings.GetString(2145892772)))
                                End If
                            Else
                                ' Every operand defaults to 0 when null, so the formula never sees
                                ' DBNull.
                                Dim 本位币乘数 As Decimal = IIf(IsDBNull(tabrow(ResourceStrings.GetString(2145694176))), 0, tabrow(ResourceStrings.GetString(2145694176)))
                                Dim 非本位币借方 As Decimal = IIf(IsDBNull(tabrow(ResourceStrings.GetString(2145892788))), 0, tabrow(ResourceStrings.GetString(2145892788)))
                                Dim 非本位币贷方 As Decimal = IIf(IsDBNull(tabrow(ResourceStrings.GetString(2145892772))), 0, tabrow(ResourceStrings.GetString(2145892772)))
                                ' The result is the base value minus the first column plus the
                                ' second. For example 100 - 30 + 10 gives 80, which is written to
                                ' the target column.
                                Dim 本位币期末余额 As Decimal = (本位币乘数 - 非本位币借方) + 非本位币贷方
                                tabrow(ResourceStrings.GetString(2145673564)) = 本位币期末余额
                            End If

                        Next

                        Dim 总账本位币期末余额 As Decimal = Round(借方 - 贷方, 2)

                        逻辑生成器 = New OleDbCommandBuilder(数据适配器)
                        数据适配器.UpdateCommand = 逻辑生成器.GetUpdateCommand()
                        数据适配器.DeleteCommand = 逻辑生成器.GetDeleteCommand()
                        数据适配器.InsertCommand = 逻辑生成器.GetInsertCommand()
                        数据适配器.Update(数据表)

                    End Using
                End If
                ' January refers back to the previous year with its own statement suffix. Other
                ' months use the same year-and-previous-month text built earlier.
                If 月数选择.Value = 1 Then
                    SQL = ResourceStrings.GetString(2145877038) & (年度选择.Value - 1) & ResourceStrings.GetString(2145877102)
                Else
                    SQL = ResourceStrings.GetString(2145877038) & 年度选择.Value & (月数选择.Value - 1) & ResourceStrings.GetString(2145660731)
                End If
                Run(SQL)
                账薄导入进度条.PerformStep()
                ' This statement takes no form values, so it is identical on every run.
                SQL = ResourceStrings.GetString(2145877402)
                Run(SQL)
                结转期末余额(CInt(年度选择.Value), CInt(月数选择.Value), 目标账薄路径)
                账薄导入进度条.PerformStep()

                ' Same month > 1 rule as the earlier adjustment. January gets no previous-month
                ' refresh.
                If 月数选择.Value > 1 Then
                    更新上月数据(CInt(年度选择.Value), CInt(月数选择.Value - 1))
                End If
                账薄导入进度条.PerformStep()
                ' The last statement is keyed on the chosen year and month. It runs only after all
                ' the earlier steps have succeeded.
                SQL = ResourceStrings.GetString(2145877437) & 年度选择.Value & ResourceStrings.GetString(2145772170) & 月数选择.Value & ResourceStrings.GetString(2145877502)
                Run(SQL)
                账薄导入进度条.PerformStep()
                ' The form closes only on success. The message asks the user to restart and log in
                ' again.
                MsgBox("账薄导入完成！请重启登陆", MsgBoxStyle.Information, AppInfo.AppTitle)
                Me.Close()
            Catch ex As Exception
                ' Any failure along the way lands here. The button is restored so the user can
                ' retry, and a retry copies the file again before any SQL runs.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                导入按钮.Enabled = True
                导入按钮.Text = "开始导入..."
            End Try
        Else
            导入按钮.Enabled = True
            导入按钮.Text = "开始导入..."
        End If

    End Sub
    ''' <summary>
    ''' 执行指定SQL语句并返回影响的行数。
    ''' </summary>
    Private Function Run(ByVal SQL As String) As Long
        ' Each call opens and disposes its own connection on 目标账薄路径, so calls share no open state.
        ' Callers ignore the affected-row count.
        Using Connection As New OleDbConnection(目标账薄路径)
            With New OleDb.OleDbCommand(SQL, Connection)
                .Connection.Open()
                ' Assigning to the function name sets the return value.
                Run = .ExecuteNonQuery()
            End With
        End Using
    End Function
    ''' <summary>
    ''' Builds opening rows for 年度/月份. It matches each balance row from 余额表 against 期初表: a matching
    ''' opening row is updated in place, and an unmatched row becomes a new row when its account has
    ''' any of nine flags. It then recomputes three balance columns per row, stamps every row with
    ''' 次期, and inserts all of them through an adapter on 数据库.
    ''' </summary>
    Private Sub 结转期末余额(ByVal 年度 As Integer, ByVal 月份 As Integer, ByVal 数据库 As String)
        Dim 科目映射表 As Hashtable = LedgerReports.LoadAccountRecords()
        ' The two lookup tables feed only the new-row branch, where they fill in linked column
        ' values.
        Dim 辅码科目表 As Hashtable = 返回会计科目(年度, 月份)
        Dim 项目科目表 As Hashtable = 返回科目映射(年度, 月份)
        Dim 上期 As AppInfo.PreviousPeriod = New AppInfo.PreviousPeriod(年度)
        ' 次期 supplies the year and month stamped on every row before saving.
        Dim 次期 As AppInfo.YearMonth = New AppInfo.YearMonth(年度, 月份)

        Dim SQL As String = ResourceStrings.GetString(2145877265) & 年度 & ResourceStrings.GetString(2145662244)
        Run(SQL)
        账薄导入进度条.PerformStep()
        Dim 余额表 As DataTable
        ' The two statements differ only in the middle fragment, which is chosen by whether
        ' 上期.Month is 12.
        If 上期.Month <> 12 Then
            SQL = ResourceStrings.GetString(2145894054) & 年度 & ResourceStrings.GetString(2145874651) & 月份 & ResourceStrings.GetString(2145893775) & 上期.Month & ResourceStrings.GetString(2145890820) & 上期.Year & ResourceStrings.GetString(2145890896)
        Else
            SQL = ResourceStrings.GetString(2145894054) & 年度 & ResourceStrings.GetString(2145874651) & 月份 & ResourceStrings.GetString(2145891272) & 上期.Month & ResourceStrings.GetString(2145890820) & 上期.Year & ResourceStrings.GetString(2145890896)
        End If
        余额表 = LedgerReports.QueryTable(SQL)
        账薄导入进度条.PerformStep()

        ' The same text is used twice: once to read 期初表 through LedgerReports.QueryTable, and once
        ' for the adapter that saves to 数据库.
        Dim 期初SQL As String = ResourceStrings.GetString(2145874680) & 年度 & ResourceStrings.GetString(2145660731)
        Dim 期初表 As DataTable = LedgerReports.QueryTable(期初SQL)

        ' The connection comes from the 数据库 argument; the only caller passes 目标账薄路径.
        Using 账薄 As New OleDbConnection(数据库)
            Dim 数据适配器 As OleDbDataAdapter = New OleDbDataAdapter(期初SQL, 账薄)

            数据适配器.MissingSchemaAction = MissingSchemaAction.AddWithKey
            数据适配器.MissingMappingAction = MissingMappingAction.Passthrough
            Dim 逻辑生成器 As OleDbCommandBuilder = New OleDbCommandBuilder(数据适配器)
            Dim 数据表 As DataTable = New DataTable()

            数据适配器.Fill(数据表)
            For Each 余额行 As DataRow In 余额表.Rows
                ' A code missing from the map leaves 当前科目 as Nothing. The first flag check that
                ' uses it then throws.
                Dim 当前科目 As StringJoiner.DataRecord = 科目映射表(余额行(ResourceStrings.GetString(2145774178)))
                Dim 已存在 As Boolean = False
                    ' The zeroing runs before the inner loop, so these columns of 余额行 are set
                    ' to 0 even when 期初表 has no rows.
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890741))) Then 余额行(ResourceStrings.GetString(2145890741)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890778))) Then 余额行(ResourceStrings.GetString(2145890778)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890773))) Then 余额行(ResourceStrings.GetString(2145890773)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890810))) Then 余额行(ResourceStrings.GetString(2145890810)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890805))) Then 余额行(ResourceStrings.GetString(2145890805)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145892788))) Then 余额行(ResourceStrings.GetString(2145892788)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890585))) Then 余额行(ResourceStrings.GetString(2145890585)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145892772))) Then 余额行(ResourceStrings.GetString(2145892772)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890573))) Then 余额行(ResourceStrings.GetString(2145890573)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145763538))) Then 余额行(ResourceStrings.GetString(2145763538)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890612))) Then 余额行(ResourceStrings.GetString(2145890612)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145763520))) Then 余额行(ResourceStrings.GetString(2145763520)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145673550))) Then 余额行(ResourceStrings.GetString(2145673550)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145673596))) Then 余额行(ResourceStrings.GetString(2145673596)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890655))) Then 余额行(ResourceStrings.GetString(2145890655)) = 0
                    If IsDBNull(余额行(ResourceStrings.GetString(2145890627))) Then 余额行(ResourceStrings.GetString(2145890627)) = 0
                ' Compares this balance row with each opening row until one matches on all ten key
                ' columns.
                For Each 期初行 As Object In 期初表.Rows

                    ' The first two pairs are compared as values and the rest as text. Because And
                    ' does not short-circuit, every pair is evaluated even after one fails.
                    If 余额行(ResourceStrings.GetString(2145774174)) = 期初行(ResourceStrings.GetString(2145774493)) And 余额行(ResourceStrings.GetString(2145774178)) = 期初行(ResourceStrings.GetString(2145773845)) And 余额行(ResourceStrings.GetString(2145759713)).ToString = 期初行(ResourceStrings.GetString(2145907860)).ToString And 余额行(ResourceStrings.GetString(2145759545)).ToString = 期初行(ResourceStrings.GetString(2145907843)).ToString And 余额行(ResourceStrings.GetString(2145759560)).ToString = 期初行(ResourceStrings.GetString(2145907884)).ToString And 余额行(ResourceStrings.GetString(2145759591)).ToString = 期初行(ResourceStrings.GetString(2145907913)).ToString And 余额行(ResourceStrings.GetString(2145773796)).ToString = 期初行(ResourceStrings.GetString(2145773796)).ToString And 余额行(ResourceStrings.GetString(2145908307)).ToString = 期初行(ResourceStrings.GetString(2145908307)).ToString And 余额行(ResourceStrings.GetString(2145908236)).ToString = 期初行(ResourceStrings.GetString(2145908236)).ToString And 余额行(ResourceStrings.GetString(2145908336)).ToString = 期初行(ResourceStrings.GetString(2145908336)).ToString Then
                        ' For these four flags the opening row copies the period columns and adds
                        ' them to existing totals. Otherwise two columns are set to 0 and a
                        ' different set of source columns is used.
                        If 当前科目.IsDeleted Or 当前科目.IsReviewed Or 当前科目.IsExported Or 当前科目.IsApproved Then
                            期初行.Item(ResourceStrings.GetString(2145890679)) = 余额行(ResourceStrings.GetString(2145890741))
                            期初行.Item(ResourceStrings.GetString(2145773722)) = 余额行(ResourceStrings.GetString(2145890805))
                            期初行.Item(ResourceStrings.GetString(2145890659)) = 余额行(ResourceStrings.GetString(2145890773))
                            期初行.Item(ResourceStrings.GetString(2145773748)) = 余额行(ResourceStrings.GetString(2145890585))
                            期初行.Item(ResourceStrings.GetString(2145890778)) = 余额行(ResourceStrings.GetString(2145890741))
                            期初行.Item(ResourceStrings.GetString(2145892788)) = 余额行(ResourceStrings.GetString(2145890805)) + 余额行(ResourceStrings.GetString(2145892788))
                            期初行.Item(ResourceStrings.GetString(2145890810)) = 余额行(ResourceStrings.GetString(2145890773))
                            期初行.Item(ResourceStrings.GetString(2145892772)) = 余额行(ResourceStrings.GetString(2145890585)) + 余额行(ResourceStrings.GetString(2145892772))
                            期初行.Item(ResourceStrings.GetString(2145763507)) = 余额行(ResourceStrings.GetString(2145890573))
                            期初行.Item(ResourceStrings.GetString(2145763490)) = 余额行(ResourceStrings.GetString(2145890612))
                            期初行.Item(ResourceStrings.GetString(2145763538)) = 余额行(ResourceStrings.GetString(2145890573)) + 余额行(ResourceStrings.GetString(2145763538))
                            期初行.Item(ResourceStrings.GetString(2145763520)) = 余额行(ResourceStrings.GetString(2145890612)) + 余额行(ResourceStrings.GetString(2145763520))
                        Else
                            期初行.Item(ResourceStrings.GetString(2145890679)) = 0
                            期初行.Item(ResourceStrings.GetString(2145773722)) = 余额行(ResourceStrings.GetString(2145673550))
                            期初行.Item(ResourceStrings.GetString(2145890659)) = 0
                            期初行.Item(ResourceStrings.GetString(2145773748)) = 余额行(ResourceStrings.GetString(2145673596))
                            期初行.Item(ResourceStrings.GetString(2145892788)) = 余额行(ResourceStrings.GetString(2145673550)) + 余额行(ResourceStrings.GetString(2145892788))
                            期初行.Item(ResourceStrings.GetString(2145892772)) = 余额行(ResourceStrings.GetString(2145673596)) + 余额行(ResourceStrings.GetString(2145892772))
                            期初行.Item(ResourceStrings.GetString(2145763507)) = 余额行(ResourceStrings.GetString(2145890655))
                            期初行.Item(ResourceStrings.GetString(2145763490)) = 余额行(ResourceStrings.GetString(2145890627))
                            期初行.Item(ResourceStrings.GetString(2145763538)) = 余额行(ResourceStrings.GetString(2145890655)) + 余额行(ResourceStrings.GetString(2145763538))
                            期初行.Item(ResourceStrings.GetString(2145763520)) = 余额行(ResourceStrings.GetString(2145890627)) + 余额行(ResourceStrings.GetString(2145763520))
                        End If
                        已存在 = True
                        ' Only the first matching opening row is updated, even if later rows would
                        ' also match.
                        Exit For
                    End If
                Next

                ' Unmatched balance rows are added only when the account has at least one of the
                ' nine flags; all others are dropped.
                If Not 已存在 Then
                    If 当前科目.IsActive Or 当前科目.IsReviewed Or 当前科目.IsDefault Or 当前科目.IsPosted Or 当前科目.IsClosed Or 当前科目.IsExported Or 当前科目.IsPrinted Or 当前科目.IsApproved Or 当前科目.IsDeleted Then
                        Dim 新行 As DataRow = 期初表.NewRow()
                        新行(ResourceStrings.GetString(2145702880)) = 年度
                        新行(ResourceStrings.GetString(2145656286)) = 12
                        新行(ResourceStrings.GetString(2145773845)) = 余额行(ResourceStrings.GetString(2145774178))
                        新行(ResourceStrings.GetString(2145774493)) = 余额行(ResourceStrings.GetString(2145774174))
                        新行(ResourceStrings.GetString(2145907860)) = 余额行(ResourceStrings.GetString(2145759713))
                        新行(ResourceStrings.GetString(2145907843)) = 余额行(ResourceStrings.GetString(2145759545))
                        新行(ResourceStrings.GetString(2145907884)) = 余额行(ResourceStrings.GetString(2145759560))
                        新行(ResourceStrings.GetString(2145907913)) = 余额行(ResourceStrings.GetString(2145759591))
                        新行(ResourceStrings.GetString(2145773796)) = 余额行(ResourceStrings.GetString(2145773796))
                        新行(ResourceStrings.GetString(2145908307)) = 余额行(ResourceStrings.GetString(2145908307))
                        新行(ResourceStrings.GetString(2145908336)) = 余额行(ResourceStrings.GetString(2145908336))
                        新行(ResourceStrings.GetString(2145908236)) = 余额行(ResourceStrings.GetString(2145908236))
                        ' Same four-flag split and column mapping as the in-place update above,
                        ' applied to the new row.
                        If 当前科目.IsDeleted Or 当前科目.IsReviewed Or 当前科目.IsExported Or 当前科目.IsApproved Then
                            新行(ResourceStrings.GetString(2145890679)) = 余额行(ResourceStrings.GetString(2145890741))
                            新行(ResourceStrings.GetString(2145773722)) = 余额行(ResourceStrings.GetString(2145890805))
                            新行(ResourceStrings.GetString(2145890659)) = 余额行(ResourceStrings.GetString(2145890773))
                            新行(ResourceStrings.GetString(2145773748)) = 余额行(ResourceStrings.GetString(2145890585))
                            新行(ResourceStrings.GetString(2145890778)) = 余额行(ResourceStrings.GetString(2145890741))
                            新行(ResourceStrings.GetString(2145892788)) = 余额行(ResourceStrings.GetString(2145890805)) + 余额行(ResourceStrings.GetString(2145892788))
                            新行(ResourceStrings.GetString(2145890810)) = 余额行(ResourceStrings.GetString(2145890773))
                            新行(ResourceStrings.GetString(2145892772)) = 余额行(ResourceStrings.GetString(2145890585)) + 余额行(ResourceStrings.GetString(2145892772))
                            新行(ResourceStrings.GetString(2145763507)) = 余额行(ResourceStrings.GetString(2145890573))
                            新行(ResourceStrings.GetString(2145763490)) = 余额行(ResourceStrings.GetString(2145890612))
                            新行(ResourceStrings.GetString(2145763538)) = 余额行(ResourceStrings.GetString(2145890573)) + 余额行(ResourceStrings.GetString(2145763538))
                            新行(ResourceStrings.GetString(2145763520)) = 余额行(ResourceStrings.GetString(2145890612)) + 余额行(ResourceStrings.GetString(2145763520))
                        Else
                            新行(ResourceStrings.GetString(2145890679)) = 0
                            新行(ResourceStrings.GetString(2145773722)) = 余额行(ResourceStrings.GetString(2145673550))
                            新行(ResourceStrings.GetString(2145890659)) = 0
                            新行(ResourceStrings.GetString(2145773748)) = 余额行(ResourceStrings.GetString(2145673596))
                            新行(ResourceStrings.GetString(2145892788)) = 余额行(ResourceStrings.GetString(2145673550)) + 余额行(ResourceStrings.GetString(2145892788))
                            新行(ResourceStrings.GetString(2145892772)) = 余额行(ResourceStrings.GetString(2145673596)) + 余额行(ResourceStrings.GetString(2145892772))
                            新行(ResourceStrings.GetString(2145763507)) = 余额行(ResourceStrings.GetString(2145890655))
                            新行(ResourceStrings.GetString(2145763490)) = 余额行(ResourceStrings.GetString(2145890627))
                            新行(ResourceStrings.GetString(2145763538)) = 余额行(ResourceStrings.GetString(2145890655)) + 余额行(ResourceStrings.GetString(2145763538))
                            新行(ResourceStrings.GetString(2145763520)) = 余额行(ResourceStrings.GetString(2145890627)) + 余额行(ResourceStrings.GetString(2145763520))
                        End If
                        ' AndAlso keeps the checks in order, so the comparison with 0 only runs on
                        ' a non-null value. The Substring needs a code at least four characters
                        ' long.
                        If 新行(ResourceStrings.GetString(2145773845)).ToString.Substring(0, 4) = AppInfo.CurrentData.Endpoint AndAlso Not IsDBNull(新行(ResourceStrings.GetString(2145773722))) AndAlso 新行(ResourceStrings.GetString(2145773722)) > 0 AndAlso Not IsDBNull(新行(ResourceStrings.GetString(2145773796))) Then
                            新行(ResourceStrings.GetString(2145891999)) = 辅码科目表(余额行(ResourceStrings.GetString(2145773796)))
                        End If
                        ' Looks up the linked value in 项目科目表 by the same column, but only when
                        ' that column is not null.
                        If Not IsDBNull(新行(ResourceStrings.GetString(2145908236))) Then
                            新行(ResourceStrings.GetString(2145891977)) = 项目科目表(余额行(ResourceStrings.GetString(2145908236)))
                        End If
                        期初表.Rows.Add(新行)
                    End If
                End If
            Next
            账薄导入进度条.PerformStep()

            ' Covers both updated and newly added opening rows.
            For Each 期初行 As DataRow In 期初表.Rows
                期初行(ResourceStrings.GetString(2145702880)) = 次期.Year
                期初行(ResourceStrings.GetString(2145656286)) = 次期.Month
                Dim 行科目 As StringJoiner.DataRecord = 科目映射表(期初行(ResourceStrings.GetString(2145773845)))
                ' The Caption test picks the sign. With a base of 100, an added 30 and a
                ' subtracted 10, the first branch gives 120 and the other gives 80. Null operands
                ' count as 0.
                If 行科目.Caption = ResourceStrings.GetString(2145773893) Then
                    期初行(ResourceStrings.GetString(2145892025)) = IIf(IsDBNull(期初行(ResourceStrings.GetString(2145892021))), 0, 期初行(ResourceStrings.GetString(2145892021))) + IIf(IsDBNull(期初行(ResourceStrings.GetString(2145890679))), 0, 期初行(ResourceStrings.GetString(2145890679))) - IIf(IsDBNull(期初行(ResourceStrings.GetString(2145890659))), 0, 期初行(ResourceStrings.GetString(2145890659)))
                    期初行(ResourceStrings.GetString(2145694176)) = IIf(IsDBNull(期初行(ResourceStrings.GetString(2145673564))), 0, 期初行(ResourceStrings.GetString(2145673564))) + IIf(IsDBNull(期初行(ResourceStrings.GetString(2145773722))), 0, 期初行(ResourceStrings.GetString(2145773722))) - IIf(IsDBNull(期初行(ResourceStrings.GetString(2145773748))), 0, 期初行(ResourceStrings.GetString(2145773748)))
                    期初行(ResourceStrings.GetString(2145763575)) = IIf(IsDBNull(期初行(ResourceStrings.GetString(2145763459))), 0, 期初行(ResourceStrings.GetString(2145763459))) + IIf(IsDBNull(期初行(ResourceStrings.GetString(2145763507))), 0, 期初行(ResourceStrings.GetString(2145763507))) - IIf(IsDBNull(期初行(ResourceStrings.GetString(2145763490))), 0, 期初行(ResourceStrings.GetString(2145763490)))
                Else
                    期初行(ResourceStrings.GetString(2145892025)) = IIf(IsDBNull(期初行(ResourceStrings.GetString(2145892021))), 0, 期初行(ResourceStrings.GetString(2145892021))) - IIf(IsDBNull(期初行(ResourceStrings.GetString(2145890679))), 0, 期初行(ResourceStrings.GetString(2145890679))) + IIf(IsDBNull(期初行(ResourceStrings.GetString(2145890659))), 0, 期初行(ResourceStrings.GetString(2145890659)))
                    期初行(ResourceStrings.GetString(2145694176)) = IIf(IsDBNull(期初行(ResourceStrings.GetString(2145673564))), 0, 期初行(ResourceStrings.GetString(2145673564))) - IIf(IsDBNull(期初行(ResourceStrings.GetString(2145773722))), 0, 期初行(ResourceStrings.GetString(2145773722))) + IIf(IsDBNull(期初行(ResourceStrings.GetString(2145773748))), 0, 期初行(ResourceStrings.GetString(2145773748)))
                    期初行(ResourceStrings.GetString(2145763575)) = IIf(IsDBNull(期初行(ResourceStrings.GetString(2145763459))), 0, 期初行(ResourceStrings.GetString(2145763459))) - IIf(IsDBNull(期初行(ResourceStrings.GetString(2145763507))), 0, 期初行(ResourceStrings.GetString(2145763507))) + IIf(IsDBNull(期初行(ResourceStrings.GetString(2145763490))), 0, 期初行(ResourceStrings.GetString(2145763490)))
                End If
                ' Rows added to 数据表 are in the Added state, so Update inserts them. Rows that Fill
                ' already loaded stay unchanged and are not rewritten.
                Dim 新行 As DataRow = 数据表.NewRow()
                For Each 列 As DataColumn In 期初表.Columns
                    ' The column name is uppercased before comparison, so the resource string must
                    ' match in uppercase.
                    Select Case 列.ColumnName.ToUpper
                        Case ResourceStrings.GetString(2145774839)
                            ' Continue For skips just this column within the inner loop.
                            Continue For
                    End Select
                    新行(列.ColumnName) = 期初行(列.ColumnName)
                Next
                数据表.Rows.Add(新行)
            Next
            账薄导入进度条.PerformStep()
            数据适配器.UpdateCommand = 逻辑生成器.GetUpdateCommand()
            数据适配器.InsertCommand = 逻辑生成器.GetInsertCommand()
            数据适配器.DeleteCommand = 逻辑生成器.GetDeleteCommand()
            数据适配器.Update(数据表)
        End Using
        账薄导入进度条.PerformStep()

    End Sub

    ''' <summary>
    ''' Maps one column to another, from a query filtered by Endpoint, year and month. Rows with a
    ''' null key are skipped, and a duplicate key makes Hashtable.Add throw.
    ''' </summary>
    Private Function 返回会计科目(ByVal 年度 As Integer, ByVal 月份 As Integer) As Hashtable
        Dim 总帐行科目表 As Hashtable = New Hashtable
        Dim 会计科目表SQL As String = ResourceStrings.GetString(2145892034) & AppInfo.CurrentData.Endpoint & ResourceStrings.GetString(2145892247) & 年度 & ResourceStrings.GetString(2145874651) & 月份 & ResourceStrings.GetString(2145660731)
        Dim 会计科目表 As DataTable = LedgerReports.QueryTable(会计科目表SQL)
        For Each tabrow As DataRow In 会计科目表.Rows
            If Not IsDBNull(tabrow(ResourceStrings.GetString(2145773796))) Then
                总帐行科目表.Add(tabrow(ResourceStrings.GetString(2145773796)), tabrow(ResourceStrings.GetString(2145774130)))
            End If
        Next
        Return 总帐行科目表
    End Function
    ''' <summary>
    ''' Same pattern as 返回会计科目, keyed on a different column and without the Endpoint filter. A
    ''' duplicate key also throws here.
    ''' </summary>
    Private Function 返回科目映射(ByVal 年度 As Integer, ByVal 月份 As Integer) As Hashtable
        Dim 总帐行映射表 As Hashtable = New Hashtable
        Dim 科目映射表SQL As String = ResourceStrings.GetString(2145892328) & 年度 & ResourceStrings.GetString(2145874651) & 月份 & ResourceStrings.GetString(2145660731)
        Dim 科目映射表 As DataTable = LedgerReports.QueryTable(科目映射表SQL)
        For Each tabrow As DataRow In 科目映射表.Rows
            If Not IsDBNull(tabrow(ResourceStrings.GetString(2145908236))) Then
                总帐行映射表.Add(tabrow(ResourceStrings.GetString(2145908236)), tabrow(ResourceStrings.GetString(2145774130)))
            End If
        Next
        Return 总帐行映射表
    End Function
    ''' <summary>
    ''' Writes each unit's 期末值 into the matching rows of a fixed table in the copied ledger. Only
    ''' rows whose key appears in 单元表 change.
    ''' </summary>
    Private Sub 更新上月数据(ByVal 年度 As Integer, ByVal 月份 As Integer)
        Dim 单元表 As Hashtable = BalanceCache.LoadUnitTable(年度, 月份, 月份, False)
        Dim SQL As String = ResourceStrings.GetString(2145874508)
        Using 账薄 As New OleDbConnection(目标账薄路径)
            Dim 数据适配器 As OleDbDataAdapter = New OleDbDataAdapter(SQL, 账薄)
            数据适配器.MissingSchemaAction = MissingSchemaAction.AddWithKey
            数据适配器.MissingMappingAction = MissingMappingAction.Passthrough
            Dim 数据表 As DataTable = New DataTable()
            数据适配器.Fill(数据表)
            For Each tabrow As DataRow In 数据表.Rows
                ' Rows with no entry in the unit table are left untouched, so Update does not
                ' write them.
                If 单元表.ContainsKey(tabrow(ResourceStrings.GetString(2145774605))) Then
                    Dim 单元 As RowPainter.UnitEntry = CType(单元表(tabrow(ResourceStrings.GetString(2145774605))), RowPainter.UnitEntry)
                    ' A null 期末值 is stored as 0.
                    tabrow(ResourceStrings.GetString(2145878673)) = IIf(IsDBNull(单元.期末值), 0, 单元.期末值)
                End If
            Next
            ' The builder is created after the edits; Update then sends only the modified rows.
            Dim 逻辑生成器 As OleDbCommandBuilder = New OleDbCommandBuilder(数据适配器)
            数据适配器.UpdateCommand = 逻辑生成器.GetUpdateCommand()
            数据适配器.DeleteCommand = 逻辑生成器.GetDeleteCommand()
            数据适配器.InsertCommand = 逻辑生成器.GetInsertCommand()
            数据适配器.Update(数据表)
        End Using
    End Sub

End Class
