' Rolls the open ledger period forward one month at a time, up to a year and month the user picks,
' rebuilding each month's balance rows in an Access database along the way. The Next button works
' out how many months to step. For each month it first calls CreateIt. When the month is December
' it also calls EndIt to close the old year and CarryForward to seed the new one. The shared state
' is AppInfo.CurrentData.CurrentMonth and CurrentYear: the loop changes them in place, and the
' helpers are passed or read them, so the call order within each pass matters. Each helper rewraps
' its errors as a plain exception with a Chinese prefix, and the button handler shows that message
' in a single message box.
Option Explicit On
''' <summary>
''' The form has a year picker, a month picker, a progress bar and an instruction label; all the
''' work starts from btnNext_Click.
''' </summary>
Public NotInheritable Class DataSyncForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Processes the current month, then moves the current period on by one, repeating until the
    ''' chosen month has been processed. The period therefore ends one month past the target.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            ' Counts the months from the current period to the chosen one, both included. Example:
            ' current month 11 of year Y, chosen month 2 of Y+1 gives 1*12 + (2 - 11) + 1 = 4
            ' passes (11, 12, 1, 2), leaving the period at month 3 of Y+1. Choosing the current
            ' period itself gives 1.
            Dim nummonths As Integer = CInt((YearPicker.Value - AppInfo.CurrentData.CurrentYear) * 12 + (MonthPicker.Value - AppInfo.CurrentData.CurrentMonth) + 1)
            ' Value is reset before Maximum is changed, and nummonths is at least 1 given the
            ' picker limits. PerformStep below then advances the bar by its Step for each
            ' processed month.
            ProgressBar.Value = 1
            ProgressBar.Maximum = nummonths
            For t As Integer = 1 To nummonths
                ' CreateIt always runs on the month about to be left, before the month and year
                ' fields change.
                CreateIt(AppInfo.CurrentData.CurrentMonth, CInt(AppInfo.CurrentData.CurrentYear))
                ProgressBar.Visible = True
                ' At a year end, EndIt works on December of the old year. The counters then wrap
                ' to January of the next year, and CarryForward and the year-keyed statement both
                ' receive the new year. Swapping these steps would feed the wrong year to each
                ' call.
                If AppInfo.CurrentData.CurrentMonth = 12 Then
                    EndIt(AppInfo.CurrentData.CurrentMonth, CInt(AppInfo.CurrentData.CurrentYear))
                    AppInfo.CurrentData.CurrentMonth = 1
                    AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.CurrentYear + 1 '跨年了。
                    CarryForward(AppInfo.CurrentData.CurrentMonth, CInt(AppInfo.CurrentData.CurrentYear))
                    LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145660045) & AppInfo.CurrentData.CurrentYear & ResourceStrings.GetString(2145763727))
                Else
                    AppInfo.CurrentData.CurrentMonth = AppInfo.CurrentData.CurrentMonth + 1
                End If
                ' Runs for every pass, December or not, using the month number it has just
                ' advanced to. The import after it also targets the new month and year.
                LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145893195) & AppInfo.CurrentData.CurrentMonth & ResourceStrings.GetString(2145763727))
                AccessDataImporter.AppendFilteredRecords(AppInfo.CurrentData.CurrentMonth, CInt(AppInfo.CurrentData.CurrentYear))

                ProgressBar.PerformStep() 'Instead of Value = Value + 1 statment.
            Next
            ' The form closes before the message box, so the box reports the period the loop ended
            ' on. The log entry then records the account name, its alias and that period.
            Me.Close()
            MsgBox("当前启用的帐套(新建)是" & AppInfo.CurrentData.CurrentYear & "年" & AppInfo.CurrentData.CurrentMonth & "月", MsgBoxStyle.Information, AppInfo.AppTitle)
            LedgerReports.WriteLog("最后结果:当前" & AppInfo.CurrentData.AccountName & "（帐套别名:" & AppInfo.CurrentData.LedgerAlias & "）启用的帐套(新建)是" & AppInfo.CurrentData.CurrentYear & "年" & AppInfo.CurrentData.CurrentMonth & "月")
        Catch ex As Exception
            ' On any failure the user sees the wrapped message and the loop stops. The month and
            ' year already advanced, and rows written by earlier passes, are not undone by this
            ' handler.
            MsgBox("有异常" & ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Closes without touching the ledger or the period fields.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sets the picker limits so the target cannot be earlier than the current period. The month
    ''' lower bound is later relaxed by NumYear_ValueChanged when a later year is picked.
    ''' </summary>
    Private Sub frmbeginmonth_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgressBar.Visible = False
        ProgressBar.Value = 1
        YearPicker.Minimum = AppInfo.CurrentData.CurrentYear
        ' A DBNull result counts as no later bound: the year maximum then stays at the current
        ' year, so only months of the current year can be chosen.
        Dim beginYear As Object = LedgerReports.ExecuteScalar("CompanyBeginYear")
        YearPicker.Maximum = System.Math.Max(AppInfo.CurrentData.CurrentYear, IIf(IsDBNull(beginYear), AppInfo.CurrentData.CurrentYear, beginYear))
        MonthPicker.Minimum = AppInfo.CurrentData.CurrentMonth
        ' The minimums are set before the values, so the assigned values fall inside the allowed
        ' range. Setting YearPicker.Value also raises NumYear_ValueChanged, which reapplies the
        ' month minimum and rewrites the label.
        YearPicker.Value = AppInfo.CurrentData.CurrentYear
        MonthPicker.Value = AppInfo.CurrentData.CurrentMonth
        ' The label warns that processing may take minutes. It tells the user to restart the
        ' software afterwards, notes that it may open on the month after the chosen one, and asks
        ' them to enter the chosen month to check the result.
        LblMonthBegin.Text = "还在处理中，可能需要几分钟的时间，处理完成后会提示你。该工具需要你使用本工具后，马上关闭软件，重新启动软件，软件可能会自动打开到 " & YearPicker.Value & "年" & MonthPicker.Value & "月后的一个月，然后关闭月份选择窗口，点击 " & YearPicker.Value & "年" & MonthPicker.Value & "月份进入，核查是否正确了，否则再导航到你所要的月份。"
    End Sub
    ''' <summary>
    ''' 建立新的月份记录，这是第一个调用
    ''' </summary>
    ''' <param name="numMonth"></param>
    ''' <param name="numYear"></param>
    ''' <remarks></remarks>
    Private Sub CreateIt(ByVal numMonth As Integer, ByVal numYear As Integer)
        ' Replaces every stored row for the given period with rows taken from a freshly built
        ' ledger table. The old rows are marked deleted, the new ones are added, and a single
        ' adapter Update writes both changes.
        Try
            ' The same month is passed as both the start and end of the range, so the resulting
            ' table covers exactly this one period.
            Dim dtb81 As DataTable = LedgerReports.BuildLedgerTable(numYear, numMonth, numMonth, False)
            Using con As New OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim dst84 As New DataSet
                Dim dtb83 As New DataTable
                Dim accdbcmd85 As String = ResourceStrings.GetString(2145892465) & numMonth & ResourceStrings.GetString(2145702836) & numYear & ResourceStrings.GetString(2145660731)
                Dim da86 As New OleDb.OleDbDataAdapter(accdbcmd85, con)
                ' AddWithKey loads the key columns of the selected table, so the rows Fill returns
                ' can later be matched by the delete command.
                da86.MissingSchemaAction = MissingSchemaAction.AddWithKey
                da86.MissingMappingAction = MissingMappingAction.Passthrough
                ' The table is added under the same name that Fill uses, so Fill loads into dtb83
                ' itself rather than creating a second table.
                dtb83 = dst84.Tables.Add(ResourceStrings.GetString(2145648719))
                da86.Fill(dst84, ResourceStrings.GetString(2145648719))

                '把旧的删除干净
                For i As Integer = dtb83.Rows.Count - 1 To 0 Step -1
                    ' The rows came from Fill, so Delete only marks them Deleted and they stay in
                    ' the collection until Update sends a delete for each. Walking from the end
                    ' keeps the indexes valid even if a row were removed outright.
                    Dim thisrow89 As DataRow = dtb83.Rows(i)
                    thisrow89.Delete()
                Next
                Dim nRow90 As DataRow
                ' One new row is written per ledger row, so the stored rows for the period always
                ' match the ledger table's row set.
                For Each dr As DataRow In dtb81.Rows
                    nRow90 = dtb83.NewRow
                    nRow90(ResourceStrings.GetString(2145702880)) = numYear
                    nRow90(ResourceStrings.GetString(2145656286)) = numMonth
                    nRow90(ResourceStrings.GetString(2145773845)) = dr.Item("科目编码")
                    nRow90("科目名称") = dr.Item("科目名称")
                    ' The opening balance is copied unchanged only when its direction column
                    ' equals "平". Any other direction turns DBNull into 0 and flips the sign.
                    ' Example: 500 with a non-"平" direction is stored as -500.
                    If dr.Item("期初方向") = "平" Then
                        nRow90("期初余额") = dr.Item("期初余额")
                    Else
                        nRow90("期初余额") = IIf(IsDBNull(dr.Item("期初余额")), 0, dr.Item("期初余额")) * -1
                    End If
                    nRow90(ResourceStrings.GetString(2145773722)) = dr.Item("本期借方")
                    nRow90(ResourceStrings.GetString(2145773748)) = dr.Item("本期贷方")
                    nRow90(ResourceStrings.GetString(2145892788)) = dr.Item("本年借方")
                    nRow90(ResourceStrings.GetString(2145892772)) = dr.Item("本年贷方")
                    ' The closing balance follows the same rule as the opening balance, based on
                    ' its own direction column.
                    If dr.Item("本期末余额方向") = "平" Then
                        nRow90("本期末余额") = dr.Item("本期末余额")
                    Else
                        nRow90("本期末余额") = IIf(IsDBNull(dr.Item("本期末余额")), 0, dr.Item("本期末余额")) * -1
                    End If
                    ' Each written row is stamped with the running application version.
                    nRow90(ResourceStrings.GetString(2145763001)) = AppInfo.AppVersion
                    dtb83.Rows.Add(nRow90)
                Next
                ' da86 carries only the select command. The update, insert and delete commands are
                ' taken from the adapter that AdapterHolder.EnsureAdapter returns, after
                ' AdapterHolder's connection has been pointed at the same Access connection
                ' string.
                AdapterHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                da86.UpdateCommand = AdapterHolder.EnsureAdapter().UpdateCommand
                da86.InsertCommand = AdapterHolder.EnsureAdapter().InsertCommand
                da86.DeleteCommand = AdapterHolder.EnsureAdapter().DeleteCommand
                da86.Update(dst84, ResourceStrings.GetString(2145648719))
            End Using
        Catch ex As Exception
            ' The message is prefixed so the button handler can show which stage failed. Only
            ' ex.Message is carried forward.
            Throw New Exception("初始化期初失败了" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' 关闭旧的月份
    ''' </summary>
    ''' <param name="numMonth"></param>
    ''' <param name="numYear"></param>
    ''' <remarks></remarks>
    Private Sub EndIt(ByVal numMonth As Integer, ByVal numYear As Integer)
        ' Writes the closing figures for the given period. Each source row is either merged into a
        ' matching stored row or added as a new one, depending on the account's flags. All stored
        ' rows then get their closing balances recomputed, and the result is saved through the
        ' adapter borrowed from TableAdapterHost.
        Try

            ' SubjectPair is looked up by account code and gives the flag set and Caption used
            ' below. The other two tables fill the group and amount columns of newly added rows.
            Dim SubjectPair As Hashtable = LedgerReports.LoadAccountRecords()
            Dim SubjectOwner83 As Hashtable = GetSubjectGroups()
            Dim SubjectAmount As Hashtable = GetAmountSubjects()

            ' Only tBalance.Month and tBalance.Year are used from this object; they go into the
            ' source query that follows.
            Dim tBalance As New AppInfo.PreviousPeriod(numYear)
            Dim sql89 As String = ResourceStrings.GetString(2145892850) & numMonth & ResourceStrings.GetString(2145894024) & numYear & ResourceStrings.GetString(2145662244)
            ' This statement runs before anything is read, with the period's month and year placed
            ' inside it.
            LedgerReports.ExecuteNonQuery(sql89)
            Dim dtb90 As DataTable
            ' The two source queries differ only in their middle fragment, which is chosen by
            ' whether tBalance.Month is 12.
            If tBalance.Month <> 12 Then
                sql89 = ResourceStrings.GetString(2145894054) & numYear & ResourceStrings.GetString(2145893775) & tBalance.Month & ResourceStrings.GetString(2145890820) & tBalance.Year & ResourceStrings.GetString(2145890896)
            Else
                sql89 = ResourceStrings.GetString(2145894054) & numYear & ResourceStrings.GetString(2145891272) & tBalance.Month & ResourceStrings.GetString(2145890820) & tBalance.Year & ResourceStrings.GetString(2145890896)
            End If
            dtb90 = LedgerReports.QueryTable(sql89)


            Using con As New OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim dst91 As New DataSet
                Dim dtb92 As New DataTable
                ' This selects the stored rows for the period being closed; they are merged with
                ' the source rows and then saved back.
                Dim accdbcmd93 As String = ResourceStrings.GetString(2145890426) & numMonth & ResourceStrings.GetString(2145894024) & numYear & ResourceStrings.GetString(2145660731)
                Dim da94 As New OleDb.OleDbDataAdapter(accdbcmd93, con)
                da94.MissingSchemaAction = MissingSchemaAction.AddWithKey
                da94.MissingMappingAction = MissingMappingAction.Passthrough
                dtb92 = dst91.Tables.Add(ResourceStrings.GetString(2145648719))
                da94.Fill(dst91, ResourceStrings.GetString(2145648719))


                Dim foundrow As Boolean, nrow As DataRow
                ' Every account code in dtb90 must have an entry in SubjectPair, because the flag
                ' reads below use sit33 directly.
                For Each drnow As DataRow In dtb90.Rows '对每一个科目
                    Dim sit33 As StringJoiner.DataRecord = CType(SubjectPair(drnow.Item("科目编码")), StringJoiner.DataRecord)
                    foundrow = False
                    ' The sixteen checks that follow turn DBNull into 0 in the source row, so the
                    ' sums below always add numbers. These changes stay in the in-memory dtb90 and
                    ' are never saved.
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890741))) Then
                        drnow.Item(ResourceStrings.GetString(2145890741)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890778))) Then
                        drnow.Item(ResourceStrings.GetString(2145890778)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890773))) Then
                        drnow.Item(ResourceStrings.GetString(2145890773)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890810))) Then
                        drnow.Item(ResourceStrings.GetString(2145890810)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890805))) Then
                        drnow.Item(ResourceStrings.GetString(2145890805)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145892788))) Then
                        drnow.Item(ResourceStrings.GetString(2145892788)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890585))) Then
                        drnow.Item(ResourceStrings.GetString(2145890585)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145892772))) Then
                        drnow.Item(ResourceStrings.GetString(2145892772)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890573))) Then
                        drnow.Item(ResourceStrings.GetString(2145890573)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145763538))) Then
                        drnow.Item(ResourceStrings.GetString(2145763538)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890612))) Then
                        drnow.Item(ResourceStrings.GetString(2145890612)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145763520))) Then
                        drnow.Item(ResourceStrings.GetString(2145763520)) = 0
                    End If
                    If IsDBNull(drnow.Item("本期借方")) Then
                        drnow.Item("本期借方") = 0
                    End If
                    If IsDBNull(drnow.Item("本期贷方")) Then
                        drnow.Item("本期贷方") = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890655))) Then
                        drnow.Item(ResourceStrings.GetString(2145890655)) = 0
                    End If
                    If IsDBNull(drnow.Item(ResourceStrings.GetString(2145890627))) Then
                        drnow.Item(ResourceStrings.GetString(2145890627)) = 0
                    End If

                    ' A stored row matches when the account name and code are equal and eight more
                    ' column pairs agree as strings. Only the first match is updated, and Exit For
                    ' stops the search. The conditions are joined with And, so every comparison is
                    ' evaluated.
                    For Each dr As Object In dtb92.Rows '对每一个科目的凭证的每一个期初记录：
                        If drnow.Item("科目名称") = dr(ResourceStrings.GetString(2145774493)) _
                        And drnow.Item("科目编码") = dr(ResourceStrings.GetString(2145773845)) _
                        And drnow.Item(ResourceStrings.GetString(2145759713)).ToString() = dr(ResourceStrings.GetString(2145907860)).ToString() _
                        And drnow.Item(ResourceStrings.GetString(2145759545)).ToString() = dr(ResourceStrings.GetString(2145907843)).ToString() _
                        And drnow.Item(ResourceStrings.GetString(2145759560)).ToString() = dr(ResourceStrings.GetString(2145907884)).ToString() _
                        And drnow.Item(ResourceStrings.GetString(2145759591)).ToString() = dr(ResourceStrings.GetString(2145907913)).ToString() _
                        And drnow.Item(ResourceStrings.GetString(2145773796)).ToString() = dr(ResourceStrings.GetString(2145773796)).ToString() _
                        And drnow.Item(ResourceStrings.GetString(2145908307)).ToString() = dr(ResourceStrings.GetString(2145908307)).ToString() _
                        And drnow.Item(ResourceStrings.GetString(2145908236)).ToString() = dr(ResourceStrings.GetString(2145908236)).ToString() _
                        And drnow.Item(ResourceStrings.GetString(2145908336)).ToString() = dr(ResourceStrings.GetString(2145908336)).ToString() _
                        Then
                            ' If any of these four flags is set, the period debit and credit come
                            ' from one set of source columns, and the two companion columns are
                            ' filled too. Otherwise the period columns take 本期借方 and 本期贷方 and the
                            ' companions are set to 0. In both cases year-to-date equals the
                            ' period amount plus the source year-to-date; for example, a period
                            ' debit of 100 on top of 400 gives 500.
                            If sit33.IsDeleted Or sit33.IsReviewed Or sit33.IsExported Or sit33.IsApproved Then
                                dr.Item(ResourceStrings.GetString(2145890679)) = drnow.Item(ResourceStrings.GetString(2145890741))
                                dr.Item(ResourceStrings.GetString(2145773722)) = drnow.Item(ResourceStrings.GetString(2145890805))
                                dr.Item(ResourceStrings.GetString(2145890659)) = drnow.Item(ResourceStrings.GetString(2145890773))
                                dr.Item(ResourceStrings.GetString(2145773748)) = drnow.Item(ResourceStrings.GetString(2145890585))
                                dr.Item(ResourceStrings.GetString(2145892788)) = drnow.Item(ResourceStrings.GetString(2145890805)) + drnow.Item(ResourceStrings.GetString(2145892788))
                                dr.Item(ResourceStrings.GetString(2145892772)) = drnow.Item(ResourceStrings.GetString(2145890585)) + drnow.Item(ResourceStrings.GetString(2145892772))
                                dr.Item(ResourceStrings.GetString(2145763507)) = drnow.Item(ResourceStrings.GetString(2145890573))
                                dr.Item(ResourceStrings.GetString(2145763490)) = drnow.Item(ResourceStrings.GetString(2145890612))
                                dr.Item(ResourceStrings.GetString(2145763538)) = drnow.Item(ResourceStrings.GetString(2145890573)) + drnow.Item(ResourceStrings.GetString(2145763538))
                                dr.Item(ResourceStrings.GetString(2145763520)) = drnow.Item(ResourceStrings.GetString(2145890612)) + drnow.Item(ResourceStrings.GetString(2145763520))
                            Else
                                dr.Item(ResourceStrings.GetString(2145890679)) = 0
                                dr.Item(ResourceStrings.GetString(2145773722)) = drnow.Item("本期借方")
                                dr.Item(ResourceStrings.GetString(2145890659)) = 0
                                dr.Item(ResourceStrings.GetString(2145773748)) = drnow.Item("本期贷方")
                                dr.Item(ResourceStrings.GetString(2145892788)) = drnow.Item("本期借方") + drnow.Item(ResourceStrings.GetString(2145892788))
                                dr.Item(ResourceStrings.GetString(2145892772)) = drnow.Item("本期贷方") + drnow.Item(ResourceStrings.GetString(2145892772))
                                dr.Item(ResourceStrings.GetString(2145763507)) = drnow.Item(ResourceStrings.GetString(2145890655))
                                dr.Item(ResourceStrings.GetString(2145763490)) = drnow.Item(ResourceStrings.GetString(2145890627))
                                dr.Item(ResourceStrings.GetString(2145763538)) = drnow.Item(ResourceStrings.GetString(2145890655)) + drnow.Item(ResourceStrings.GetString(2145763538))
                                dr.Item(ResourceStrings.GetString(2145763520)) = drnow.Item(ResourceStrings.GetString(2145890627)) + drnow.Item(ResourceStrings.GetString(2145763520))
                            End If
                            foundrow = True
                            Exit For
                        End If
                    Next

                    ' A source row with no stored match is added only when at least one of the
                    ' nine flags is set; otherwise it is dropped.
                    If Not foundrow Then
                        If sit33.IsActive Or sit33.IsReviewed Or sit33.IsDefault Or sit33.IsPosted Or sit33.IsClosed Or sit33.IsExported Or sit33.IsPrinted Or sit33.IsApproved Or sit33.IsDeleted Then
                            '增加记录
                            nrow = dtb92.NewRow
                            nrow(ResourceStrings.GetString(2145702880)) = numYear
                            nrow(ResourceStrings.GetString(2145656286)) = numMonth
                            nrow(ResourceStrings.GetString(2145773845)) = drnow.Item("科目编码")
                            nrow(ResourceStrings.GetString(2145774493)) = drnow.Item("科目名称")
                            nrow(ResourceStrings.GetString(2145907860)) = drnow.Item(ResourceStrings.GetString(2145759713))
                            nrow(ResourceStrings.GetString(2145907843)) = drnow.Item(ResourceStrings.GetString(2145759545))
                            nrow(ResourceStrings.GetString(2145907884)) = drnow.Item(ResourceStrings.GetString(2145759560))
                            nrow(ResourceStrings.GetString(2145907913)) = drnow.Item(ResourceStrings.GetString(2145759591))
                            nrow(ResourceStrings.GetString(2145773796)) = drnow.Item(ResourceStrings.GetString(2145773796))
                            nrow(ResourceStrings.GetString(2145908307)) = drnow.Item(ResourceStrings.GetString(2145908307))
                            nrow(ResourceStrings.GetString(2145908336)) = drnow.Item(ResourceStrings.GetString(2145908336))
                            nrow(ResourceStrings.GetString(2145908236)) = drnow.Item(ResourceStrings.GetString(2145908236))
                            ' New rows use the same two-way choice of source columns as the merge
                            ' branch above, so added and updated rows are filled in the same way.
                            If sit33.IsDeleted Or sit33.IsReviewed Or sit33.IsExported Or sit33.IsApproved Then
                                nrow(ResourceStrings.GetString(2145890679)) = drnow.Item(ResourceStrings.GetString(2145890741))
                                nrow(ResourceStrings.GetString(2145773722)) = drnow.Item(ResourceStrings.GetString(2145890805))
                                nrow(ResourceStrings.GetString(2145890659)) = drnow.Item(ResourceStrings.GetString(2145890773))
                                nrow(ResourceStrings.GetString(2145773748)) = drnow.Item(ResourceStrings.GetString(2145890585))
                                nrow(ResourceStrings.GetString(2145892788)) = drnow.Item(ResourceStrings.GetString(2145890805)) + drnow.Item(ResourceStrings.GetString(2145892788))
                                nrow(ResourceStrings.GetString(2145892772)) = drnow.Item(ResourceStrings.GetString(2145890585)) + drnow.Item(ResourceStrings.GetString(2145892772))
                                nrow(ResourceStrings.GetString(2145763507)) = drnow.Item(ResourceStrings.GetString(2145890573))
                                nrow(ResourceStrings.GetString(2145763490)) = drnow.Item(ResourceStrings.GetString(2145890612))
                                nrow(ResourceStrings.GetString(2145763538)) = drnow.Item(ResourceStrings.GetString(2145890573)) + drnow.Item(ResourceStrings.GetString(2145763538))
                                nrow(ResourceStrings.GetString(2145763520)) = drnow.Item(ResourceStrings.GetString(2145890612)) + drnow.Item(ResourceStrings.GetString(2145763520))
                            Else
                                nrow(ResourceStrings.GetString(2145890679)) = 0
                                nrow(ResourceStrings.GetString(2145773722)) = drnow.Item("本期借方")
                                nrow(ResourceStrings.GetString(2145890659)) = 0
                                nrow(ResourceStrings.GetString(2145773748)) = drnow.Item("本期贷方")
                                nrow(ResourceStrings.GetString(2145892788)) = drnow.Item("本期借方") + drnow.Item(ResourceStrings.GetString(2145892788))
                                nrow(ResourceStrings.GetString(2145892772)) = drnow.Item("本期贷方") + drnow.Item(ResourceStrings.GetString(2145892772))
                                nrow(ResourceStrings.GetString(2145763507)) = drnow.Item(ResourceStrings.GetString(2145890655))
                                nrow(ResourceStrings.GetString(2145763490)) = drnow.Item(ResourceStrings.GetString(2145890627))
                                nrow(ResourceStrings.GetString(2145763538)) = drnow.Item(ResourceStrings.GetString(2145890655)) + drnow.Item(ResourceStrings.GetString(2145763538))
                                nrow(ResourceStrings.GetString(2145763520)) = drnow.Item(ResourceStrings.GetString(2145890627)) + drnow.Item(ResourceStrings.GetString(2145763520))
                            End If
                            ' The group column is filled only when the first four characters of
                            ' the code equal AppInfo.CurrentData.Endpoint, the period debit is
                            ' above 0, and the group key is present. Substring(0, 4) requires the
                            ' code to be at least four characters long. A key missing from the
                            ' Hashtable yields Nothing.
                            If nrow.Item(ResourceStrings.GetString(2145773845)).ToString.Substring(0, 4) = AppInfo.CurrentData.Endpoint _
                            AndAlso Not IsDBNull(nrow.Item(ResourceStrings.GetString(2145773722))) _
                            AndAlso nrow.Item(ResourceStrings.GetString(2145773722)) > 0 _
                            AndAlso Not IsDBNull(nrow.Item(ResourceStrings.GetString(2145773796))) Then
                                nrow(ResourceStrings.GetString(2145891999)) = SubjectOwner83(drnow.Item(ResourceStrings.GetString(2145773796)))
                            End If
                            If (Not IsDBNull(nrow.Item(ResourceStrings.GetString(2145908236)))) Then
                                ' The amount column is filled from GetAmountSubjects' table
                                ' whenever the amount key is not DBNull.
                                nrow(ResourceStrings.GetString(2145891977)) = SubjectAmount(drnow.Item(ResourceStrings.GetString(2145908236)))
                            End If
                            dtb92.Rows.Add(nrow)
                        End If


                    End If
                Next

                ' This pass covers every stored row, including those no source row matched. It
                ' recomputes three closing figures, each from its opening value, a debit and a
                ' credit, with DBNull counted as 0.
                For Each dr As DataRow In dtb92.Rows
                    Dim sit34 As StringJoiner.DataRecord = CType(SubjectPair(dr(ResourceStrings.GetString(2145773845))), StringJoiner.DataRecord)
                    ' When Caption is "平", closing = opening + debit - credit; otherwise closing =
                    ' opening - debit + credit. Example: opening 1000, debit 300, credit 100 gives
                    ' 1200 in the first case and 800 in the second.
                    If sit34.Caption = "平" Then
                        dr(ResourceStrings.GetString(2145892025)) = IIf(IsDBNull(dr(ResourceStrings.GetString(2145892021))), 0, dr(ResourceStrings.GetString(2145892021))) + IIf(IsDBNull(dr(ResourceStrings.GetString(2145890679))), 0, dr(ResourceStrings.GetString(2145890679))) - IIf(IsDBNull(dr(ResourceStrings.GetString(2145890659))), 0, dr(ResourceStrings.GetString(2145890659)))
                        dr("本期末余额") = IIf(IsDBNull(dr("期初余额")), 0, dr("期初余额")) + IIf(IsDBNull(dr(ResourceStrings.GetString(2145773722))), 0, dr(ResourceStrings.GetString(2145773722))) - IIf(IsDBNull(dr(ResourceStrings.GetString(2145773748))), 0, dr(ResourceStrings.GetString(2145773748)))
                        dr(ResourceStrings.GetString(2145763575)) = IIf(IsDBNull(dr(ResourceStrings.GetString(2145763459))), 0, dr(ResourceStrings.GetString(2145763459))) + IIf(IsDBNull(dr(ResourceStrings.GetString(2145763507))), 0, dr(ResourceStrings.GetString(2145763507))) - IIf(IsDBNull(dr(ResourceStrings.GetString(2145763490))), 0, dr(ResourceStrings.GetString(2145763490)))
                    Else
                        dr(ResourceStrings.GetString(2145892025)) = IIf(IsDBNull(dr(ResourceStrings.GetString(2145892021))), 0, dr(ResourceStrings.GetString(2145892021))) - IIf(IsDBNull(dr(ResourceStrings.GetString(2145890679))), 0, dr(ResourceStrings.GetString(2145890679))) + IIf(IsDBNull(dr(ResourceStrings.GetString(2145890659))), 0, dr(ResourceStrings.GetString(2145890659)))
                        dr("本期末余额") = IIf(IsDBNull(dr("期初余额")), 0, dr("期初余额")) - IIf(IsDBNull(dr(ResourceStrings.GetString(2145773722))), 0, dr(ResourceStrings.GetString(2145773722))) + IIf(IsDBNull(dr(ResourceStrings.GetString(2145773748))), 0, dr(ResourceStrings.GetString(2145773748)))
                        dr(ResourceStrings.GetString(2145763575)) = IIf(IsDBNull(dr(ResourceStrings.GetString(2145763459))), 0, dr(ResourceStrings.GetString(2145763459))) - IIf(IsDBNull(dr(ResourceStrings.GetString(2145763507))), 0, dr(ResourceStrings.GetString(2145763507))) + IIf(IsDBNull(dr(ResourceStrings.GetString(2145763490))), 0, dr(ResourceStrings.GetString(2145763490)))
                    End If
                Next

                ' As in CreateIt, the write commands are taken from a shared adapter, here
                ' TableAdapterHost's, after its connection string is set to the Access database.
                TableAdapterHost.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                da94.UpdateCommand = TableAdapterHost.EnsureAdapter().UpdateCommand
                da94.InsertCommand = TableAdapterHost.EnsureAdapter().InsertCommand
                da94.DeleteCommand = TableAdapterHost.EnsureAdapter().DeleteCommand
                da94.Update(dst91, ResourceStrings.GetString(2145648719))

            End Using
        Catch ex As Exception
            ' The prefix marks the month-closing stage in the message shown by btnNext_Click.
            Throw New Exception("结转月份时出错了" & ex.Message)
        End Try
    End Sub
    '返回当前年度所有科目的组，不管是否属于明细科目
    Private Function GetSubjectGroups() As Hashtable
        ' The table is built from Endpoint and the CurrentYear in effect at call time. Inside the
        ' button loop this is still the old year, because EndIt runs before the year is advanced.
        Try
            Dim hashreturn As New Hashtable

            Dim dtb81 As DataTable
            Dim thesql82 As String = ResourceStrings.GetString(2145892034) & AppInfo.CurrentData.Endpoint & ResourceStrings.GetString(2145892247) & AppInfo.CurrentData.CurrentYear & ResourceStrings.GetString(2145660731)
            dtb81 = LedgerReports.QueryTable(thesql82)
            For Each drow As DataRow In dtb81.Rows
                If Not IsDBNull(drow.Item(ResourceStrings.GetString(2145773796))) Then
                    ' Rows whose group key is DBNull are skipped. Hashtable.Add throws on a
                    ' repeated key, and that error reaches the user through the wrapped exception
                    ' below.
                    hashreturn.Add(drow.Item(ResourceStrings.GetString(2145773796)), drow.Item(ResourceStrings.GetString(2145774130)))
                End If
            Next
            Return hashreturn
        Catch ex As Exception
            Throw New Exception("创建所有有组的Hashtable时起异常" & ex.Message)
        End Try
    End Function

    Private Function GetAmountSubjects() As Hashtable
        Try
            Dim hashreturn As New Hashtable
            Dim dtb81 As DataTable
            ' This query depends only on CurrentYear, and is read at the same point in the button
            ' loop as GetSubjectGroups.
            Dim thesql82 As String = ResourceStrings.GetString(2145892328) & AppInfo.CurrentData.CurrentYear & ResourceStrings.GetString(2145660731)
            dtb81 = LedgerReports.QueryTable(thesql82)
            For Each drow As DataRow In dtb81.Rows
                If Not IsDBNull(drow.Item(ResourceStrings.GetString(2145908236))) Then
                    ' The same rules apply here: null keys are skipped, and a repeated key makes
                    ' Add throw, which is then rewrapped.
                    hashreturn.Add(drow.Item(ResourceStrings.GetString(2145908236)), drow.Item(ResourceStrings.GetString(2145774130)))
                End If
            Next
            Return hashreturn
        Catch ex As Exception
            Throw New Exception("创建所有有数量的Hashtable时起异常" & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Seeds the given year: it runs a year-keyed statement first, then copies each row of the
    ''' previous period into a new row whose opening figures are that period's closing figures. The
    ''' new rows are saved through commands built by OleDbCommandBuilder.
    ''' </summary>
    Private Sub CarryForward(ByVal numMonth As Integer, ByVal numYear As Integer)
        Try
            ' This statement runs before the target table is filled, so the Fill below sees its
            ' effect.
            LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145891541) & numYear & ResourceStrings.GetString(2145662244))
            Dim dtb122 As DataTable
            Dim da123 As OleDb.OleDbDataAdapter
            Dim builder As OleDb.OleDbCommandBuilder
            Dim prevsql126 As String
            Dim dtbPrev127 As DataTable
            Dim nRow128 As DataRow
            Dim accdbcmd125 As String = ResourceStrings.GetString(2145891416) & numYear & ResourceStrings.GetString(2145660731)
            Using con As New OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                da123 = New OleDb.OleDbDataAdapter(accdbcmd125, con)
                da123.MissingSchemaAction = MissingSchemaAction.AddWithKey
                da123.MissingMappingAction = MissingMappingAction.Passthrough
                dtb122 = New DataTable
                da123.Fill(dtb122)
                ' For January the previous period is read from the prior year; for any other month
                ' it is the month before in the same year. btnNext_Click only calls this method
                ' with month 1, so only the first branch is reached from there.
                If numMonth = 1 Then
                    prevsql126 = ResourceStrings.GetString(2145891416) & (numYear - 1) & ResourceStrings.GetString(2145891756)
                Else
                    prevsql126 = ResourceStrings.GetString(2145891837) & (numMonth - 1) & ResourceStrings.GetString(2145894024) & numYear & ResourceStrings.GetString(2145891756)
                End If
                dtbPrev127 = LedgerReports.QueryTable(prevsql126)
                For Each dr124 As DataRow In dtbPrev127.Rows
                    nRow128 = dtb122.NewRow
                    With nRow128
                        .Item(ResourceStrings.GetString(2145702880)) = numYear
                        .Item(ResourceStrings.GetString(2145656286)) = 12
                        .Item(ResourceStrings.GetString(2145773845)) = dr124.Item(ResourceStrings.GetString(2145773845))
                        .Item(ResourceStrings.GetString(2145774493)) = dr124.Item(ResourceStrings.GetString(2145774493))
                        .Item(ResourceStrings.GetString(2145774144)) = dr124.Item(ResourceStrings.GetString(2145774144))
                        .Item(ResourceStrings.GetString(2145907860)) = dr124.Item(ResourceStrings.GetString(2145907860))
                        .Item(ResourceStrings.GetString(2145907843)) = dr124.Item(ResourceStrings.GetString(2145907843))
                        .Item(ResourceStrings.GetString(2145907884)) = dr124.Item(ResourceStrings.GetString(2145907884))
                        .Item(ResourceStrings.GetString(2145907913)) = dr124.Item(ResourceStrings.GetString(2145907913))
                        .Item(ResourceStrings.GetString(2145774441)) = dr124.Item(ResourceStrings.GetString(2145774441))
                        .Item(ResourceStrings.GetString(2145908601)) = dr124.Item(ResourceStrings.GetString(2145908601))
                        .Item(ResourceStrings.GetString(2145908336)) = dr124.Item(ResourceStrings.GetString(2145908336))
                        .Item(ResourceStrings.GetString(2145908307)) = dr124.Item(ResourceStrings.GetString(2145908307))
                        .Item(ResourceStrings.GetString(2145773796)) = dr124.Item(ResourceStrings.GetString(2145773796))
                        .Item(ResourceStrings.GetString(2145891999)) = dr124.Item(ResourceStrings.GetString(2145891999))
                        .Item(ResourceStrings.GetString(2145908236)) = dr124.Item(ResourceStrings.GetString(2145908236))
                        .Item(ResourceStrings.GetString(2145891977)) = dr124.Item(ResourceStrings.GetString(2145891977))
                        ' The three closing figures of the previous period become the three
                        ' opening figures of the new row.
                        .Item("期初余额") = dr124.Item("本期末余额")
                        .Item(ResourceStrings.GetString(2145763459)) = dr124.Item(ResourceStrings.GetString(2145763575))
                        .Item(ResourceStrings.GetString(2145892021)) = dr124.Item(ResourceStrings.GetString(2145892025))
                        dtb122.Rows.Add(nRow128)
                    End With
                Next
                ' The builder derives the write commands from the select text. It needs that
                ' select to return a key column for the update and delete commands.
                builder = New OleDb.OleDbCommandBuilder(da123)
                da123.UpdateCommand = builder.GetUpdateCommand()
                da123.DeleteCommand = builder.GetDeleteCommand()
                da123.InsertCommand = builder.GetInsertCommand()
                ' The only changes in dtb122 are the added rows, so Update issues inserts only.
                da123.Update(dtb122)
                dtbPrev127 = Nothing
            End Using
        Catch ex As Exception
            ' The prefix marks the carry-forward stage in the message shown by btnNext_Click.
            Throw New Exception("清空期初数据时出错了" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' When the current year is picked again, months before the current one are disallowed; for a
    ''' later year any month from January is allowed. The instruction label is then rebuilt with the
    ''' picked year and month.
    ''' </summary>
    Private Sub NumYear_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearPicker.ValueChanged
        If YearPicker.Value = AppInfo.CurrentData.CurrentYear Then
            MonthPicker.Minimum = AppInfo.CurrentData.CurrentMonth
        Else
            MonthPicker.Minimum = 1
        End If
        LblMonthBegin.Text = "还在处理中，可能需要几分钟的时间，处理完成后会提示你。该工具需要你使用本工具后，马上关闭软件，重新启动软件，软件可能会自动打开到 " & YearPicker.Value & "年" & MonthPicker.Value & "月后的一个月，然后关闭月份选择窗口，点击 " & YearPicker.Value & "年" & MonthPicker.Value & "月份进入，核查是否正确了，否则再导航到你所要的月份。"
    End Sub

    Private Sub NumMonth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthPicker.ValueChanged
        ' This keeps the instruction label in step with the month picker, using the same text as
        ' the year handler and the Load handler.
        LblMonthBegin.Text = "还在处理中，可能需要几分钟的时间，处理完成后会提示你。该工具需要你使用本工具后，马上关闭软件，重新启动软件，软件可能会自动打开到 " & YearPicker.Value & "年" & MonthPicker.Value & "月后的一个月，然后关闭月份选择窗口，点击 " & YearPicker.Value & "年" & MonthPicker.Value & "月份进入，核查是否正确了，否则再导航到你所要的月份。"
    End Sub

End Class
