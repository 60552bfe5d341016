Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports garlatec

' The data-entry and dialog forms, each shown as its caller shows it, given input and run through its
' main handler, on an account set made by DataBaseInf.CreateAccountSet in a temporary file.
Public Class DialogFormTests
    Inherits AccountSetTest

    Private Shared Function Scalar(ByVal sql As String) As Object
        Return LedgerReports.ExecuteScalar(sql)
    End Function

    Private Shared Sub Execute(ByVal sql As String)
        LedgerReports.ExecuteNonQuery(sql)
    End Sub

    ' PageSetupForm (打印设置): custom margins are stored in the print setup and the dialog answers Yes; in file mode
    ' an empty printer-file path is refused and the dialog stays open.
    <Fact>
    Public Sub PageSetupStoresCustomMarginsAndRefusesAnEmptyPrinterFile()
        Using form As New PageSetupForm()
            form.Show()
            form.CustomMarginsRadio.Checked = True
            form.PaperHeightBox.Text = "29.7"
            form.TopMarginBox.Text = "1.5"
            form.HeaderMarginBox.Text = "2.46"
            Dim messages As List(Of String) = Answering(Sub() form.OkButton.PerformClick())
            Assert.Empty(messages)
            Assert.Equal(DialogResult.Yes, form.DialogResult)
            Assert.Equal(29.7F, AppInfo.CurrentData.Display.ScaleX)
            Assert.Equal(1.5F, AppInfo.CurrentData.Display.OffsetX)
            Assert.Equal(2.46F, AppInfo.CurrentData.Display.Spacing)
        End Using
        Using form As New PageSetupForm()
            form.Show()
            form.CustomMarginsRadio.Checked = False
            form.ImportPathBox.Text = "  "
            Dim messages As List(Of String) = Answering(Sub() form.OkButton.PerformClick())
            Assert.Contains(messages, Function(m) m.StartsWith("您需要指定普通模式默认打印机文件的路径"))
            Assert.Equal(DialogResult.None, form.DialogResult)
            Assert.True(form.Visible)
        End Using
    End Sub

    ' PeriodSelectionForm (激活/关期): in the starting period a book that is not activated is refused, and re-activating
    ' an activated one needs the renewal dialog's key; closing that dialog changes nothing.
    <Fact>
    Public Sub PeriodSelectionRefusesAnUnactivatedBookAndAReactivationWithoutKey()
        With AppInfo.CurrentData
            .StartYear = 2020 : .StartMonth = 3
            .CurrentYear = 2020 : .CurrentMonth = 3
            .IsCanUse = False
        End With
        Using form As New PeriodSelectionForm()
            form.Show()
            Assert.Equal("帐套尚未激活！", form.infoLabel.Text)
            Dim messages As List(Of String) = Answering(Sub() form.okButton.PerformClick())
            Assert.Equal({"帐套尚未激活！"}, messages)
            Assert.True(form.Visible)
            Assert.Equal(2020, CInt(AppInfo.CurrentData.CurrentYear))
            Assert.Equal(3, AppInfo.CurrentData.CurrentMonth)
            Assert.False(AppInfo.CurrentData.IsCanUse)
        End Using
        AppInfo.CurrentData.IsCanUse = True
        Using form As New PeriodSelectionForm()
            form.Show()
            Assert.Equal("激活", form.infoLabel.Text)
            Dim messages As List(Of String) = Answering(Sub() form.okButton.PerformClick(), "Yes")
            Assert.Equal({"要重新激活帐套吗？", "RenewalForm"}, messages)
            Assert.True(AppInfo.CurrentData.IsCanUse)
            Assert.Equal(3, AppInfo.CurrentData.CurrentMonth)
        End Using
    End Sub

    ' PeriodSelectionForm (关期) in January: moving the year to the current year leaves no month 0 to choose.
    <Fact>
    Public Sub PeriodSelectionInJanuaryOffersNoMonthZero()
        With AppInfo.CurrentData
            .StartYear = 2019 : .StartMonth = 3
            .CurrentYear = 2020 : .CurrentMonth = 1
        End With
        Using form As New PeriodSelectionForm()
            form.Show()
            Assert.Equal({2019D, 12D}, {form.yearUpDown.Value, form.monthUpDown.Value})
            form.yearUpDown.Value = 2020D
            Assert.Equal({1D, 1D}, {form.monthUpDown.Minimum, form.monthUpDown.Value})
        End Using
    End Sub

    ' ImportForm (排单): the settlement date may not precede the book's start nor pass today, and the intermediate file
    ' must exist; each refusal is shown and nothing is read.
    <Fact>
    Public Sub ImportRefusesDatesOutsideTheBookAndAMissingFile()
        AppInfo.CurrentData.StartYear = Today.Year - 1
        AppInfo.CurrentData.StartMonth = 1
        Using form As New ImportForm()
            form.Show()
            form.DatePicker.Value = New Date(Today.Year - 2, 6, 1)
            Assert.Equal({"结算日期不能小于起账年月!"}, Answering(Sub() form.订单明细.PerformClick()))
            form.DatePicker.Value = Today.AddDays(3)
            Dim messages As List(Of String) = Answering(Sub() form.订单明细.PerformClick(), "No")
            Assert.Equal("结算日期不能大于当前日期!", messages(0))
            Assert.Equal(2, messages.Count)
            form.DatePicker.Value = Today
            form.FilePathBox.Text = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".excel")
            Assert.Equal({"没有找到用于排单的中间Access文件!"}, Answering(Sub() form.订单明细.PerformClick()))
        End Using
    End Sub

    ' YearMonthPickerForm (删除帐目): OK deletes the vouchers dated before the chosen month, with their lines.
    <Fact>
    Public Sub YearMonthPickerDeletesTheVouchersBeforeTheChosenMonth()
        Execute("INSERT INTO tblVoucher ([No], [Year], [Month]) VALUES (1, 2019, 12)")
        Execute("INSERT INTO tblVoucher ([No], [Year], [Month]) VALUES (2, 2020, 2)")
        Execute("INSERT INTO tblVoucher ([No], [Year], [Month]) VALUES (3, 2020, 3)")
        Execute("INSERT INTO tblVoucherDetail ([id], [VoucherId]) VALUES (1, 1)")
        Execute("INSERT INTO tblVoucherDetail ([id], [VoucherId]) VALUES (2, 3)")
        With AppInfo.CurrentData
            .StartYear = 2019 : .StartMonth = 12
            .CurrentYear = 2020 : .CurrentMonth = 3
        End With
        Using form As New YearMonthPickerForm()
            form.Show()
            Assert.Equal(2020D, form.YearPicker.Value)
            Assert.Equal(3D, form.MonthPicker.Value)
            form.OkButton.PerformClick()
        End Using
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM tblVoucher")))
        Assert.Equal(3L, CLng(Scalar("SELECT [No] FROM tblVoucher")))
        Assert.Equal(3L, CLng(Scalar("SELECT [VoucherId] FROM tblVoucherDetail")))
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM tblVoucherDetail")))
    End Sub

    ' MonthYearPicker (report period menu): in month mode the active year starts at the active month, other years at 1,
    ' and every change is reported through DateChanged.
    <Fact>
    Public Sub MonthYearPickerLimitsTheActiveYearToTheActiveMonth()
        With AppInfo.CurrentData
            .StartYear = 2019 : .StartMonth = 5
            .CurrentYear = 2020 : .CurrentMonth = 2
        End With
        Dim picker As New MonthYearPicker("月")
        Dim changes As Integer = 0
        AddHandler picker.DateChanged, Sub(s As Object, e As EventArgs) changes += 1
        Assert.Equal(2019D, picker.YearPicker.Minimum)
        Assert.Equal(2020D, picker.YearPicker.Maximum)
        picker.YearPicker.Value = 2020D
        Assert.Equal(1D, picker.MonthPicker.Minimum)
        picker.MonthPicker.Value = 2D
        picker.YearPicker.Value = 2019D
        Assert.Equal(5D, picker.MonthPicker.Minimum)
        Assert.Equal(5D, picker.MonthPicker.Value)
        Assert.True(changes >= 2)
        Assert.Equal("2019年5月", picker.Text)
    End Sub

    ' DateRangeDialog (期间): it opens on the book's first period and the end month may never pass the start month.
    <Fact>
    Public Sub DateRangeKeepsTheEndMonthAtOrBeforeTheStartMonth()
        AppInfo.CurrentData.StartYear = 2020
        AppInfo.CurrentData.StartMonth = 3
        Using dialog As New DateRangeDialog()
            dialog.Show()
            Assert.Equal(2020D, dialog.YearPicker.Value)
            Assert.Equal(3D, dialog.StartMonthPicker.Value)
            dialog.StartMonthPicker.Value = 8D
            dialog.EndMonthPicker.Value = 6D
            dialog.StartMonthPicker.Value = 5D
            Assert.Equal(5D, dialog.EndMonthPicker.Maximum)
            Assert.Equal(5D, dialog.EndMonthPicker.Value)
        End Using
    End Sub

    ' ConfigurationForm (核算精度): a book without its settings row cannot be saved; the error is shown, the program
    ' keeps its counts and 保存 can be clicked again.
    <Fact>
    Public Sub ConfigurationSaveWithoutASettingsRowShowsTheErrorAndKeepsTheCounts()
        Dim before As AppInfo.CountRecord = AppInfo.CurrentData.SavedCounts
        Using form As New ConfigurationForm()
            form.Show()
            form.LevelSelector.Value = 4D
            Dim messages As List(Of String) = Answering(Sub() form.saveButton.PerformClick())
            Assert.Single(messages)
            Assert.NotEqual("核算精度已更改", messages(0))
            Assert.True(form.Visible)
            Assert.True(form.saveButton.Enabled)
            Assert.Same(before, AppInfo.CurrentData.SavedCounts)
        End Using
    End Sub

    ' PeriodDeleteForm (建立余额): a balance already built for the chosen period (code yyyymm00) stops the build; a row
    ' of another code in that period does not, it only brings the question whether to delete it too.
    <Fact>
    Public Sub PeriodBalanceIsRefusedOnlyWhenItsCodeIsAlreadyBuilt()
        AppInfo.CurrentData.StartYear = 2019
        AppInfo.CurrentData.StartMonth = 3
        Execute("INSERT INTO 金额表 (period, periodYear, TypeCode, Code) VALUES (3, 2019, 6, '1001')")
        Using form As New PeriodDeleteForm()
            form.Show()
            Assert.Equal({"已存在其余额信息数据1条，是否一并删除？"}, Answering(Sub() form.okButton.PerformClick(), "No").ToArray())
            Execute("INSERT INTO 金额表 (period, periodYear, TypeCode, Code) VALUES (3, 2019, 6, '20190300')")
            Assert.Equal({"已存在[" & LedgerReports.FormatCode("20190300", False) & "]余额，不能倒也。"}, Answering(Sub() form.okButton.PerformClick(), "No").ToArray())
        End Using
        Assert.Equal(2L, CLng(Scalar("SELECT count(*) FROM 金额表")))
    End Sub

    ' DateRangeForm and ReportOptionsForm (余额表期间): OK hands the chosen year, months and options to the ledger window
    ' (MainForm3) before it rebuilds its table; the from month never falls before the book's first month.
    <Fact>
    Public Sub PeriodDialogsHandTheirChoiceToTheLedgerWindow()
        With AppInfo.CurrentData
            .StartYear = 2019 : .StartMonth = 4
            .CurrentYear = 2020 : .CurrentMonth = 6
        End With
        Try
            Using form As New DateRangeForm()
                form.Show()
                Assert.Equal(2020D, form.fromYearBox.Value)
                Assert.Equal(6D, form.fromMonthBox.Value)
                form.fromYearBox.Value = 2019D
                Assert.Equal(4D, form.fromMonthBox.Minimum)
                form.fromMonthBox.Value = 5D
                form.toMonthBox.Value = 9D
                form.thirdOptionCheck.Checked = True
                Record.Exception(Sub() Answering(Sub() form.okButton.PerformClick()))
            End Using
            Dim ledger As MainForm3 = garlatec.My.MyProject.Forms.MainForm3
            Assert.Equal({2019, 5, 9}, {ledger.GetYear(), ledger.GetMonth(), ledger.GetPeriod()})
            Assert.True(ledger.IsSimulation)
            Using form As New ReportOptionsForm()
                form.Show()
                form.YearPicker.Value = 2020D
                form.StartMonthPicker.Value = 2D
                form.EndMonthPicker.Value = 3D
                form.IncludeOptionCheckBox.Checked = False
                Record.Exception(Sub() Answering(Sub() form.ConfirmButton.PerformClick()))
            End Using
            ledger = garlatec.My.MyProject.Forms.MainForm3
            Assert.Equal({2020, 2, 3}, {ledger.GetYear(), ledger.GetMonth(), ledger.GetPeriod()})
            Assert.False(ledger.IsSimulation)
        Finally
            garlatec.My.MyProject.Forms.MainForm3 = Nothing
        End Try
    End Sub

    ' MainForm3 (余额表): the refresh button rebuilds the list as the window first built it, with the search column
    ' that the name search filters on.
    <Fact>
    Public Sub LedgerRefreshRebuildsTheListWithItsSearchColumn()
        Dim ledger As MainForm3 = Nothing
        Answering(Sub() ledger = New MainForm3())
        Using ledger
            ledger.SetYear(2020) : ledger.SetMonth(1) : ledger.SetPeriod(1)
            ledger.SetIsExtended(True)
            ledger.IsSimulation = True
            Dim columns = Function() CType(ledger.BindingSource.DataSource, DataView).Table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
            Assert.Empty(Answering(Sub() ledger.RefreshData()))
            Dim first As String() = columns()
            Assert.Empty(Answering(Sub() ledger.MainRefreshButton.PerformClick()))
            Assert.Equal(first, columns())
        End Using
    End Sub

    ' DataSyncForm (一键建月份): it starts at the current period, and a pass that fails reports the error and leaves the
    ' current period where it was.
    <Fact>
    Public Sub DataSyncReportsAFailedMonthAndKeepsTheCurrentPeriod()
        AppInfo.CurrentData.CurrentYear = 2020
        AppInfo.CurrentData.CurrentMonth = 11
        Using form As New DataSyncForm()
            form.Show()
            Assert.Equal(2020D, form.YearPicker.Value)
            Assert.Equal(11D, form.MonthPicker.Value)
            Assert.Equal(11D, form.MonthPicker.Minimum)
            form.MonthPicker.Value = 12D
            Dim messages As List(Of String) = Answering(Sub() form.btnNext.PerformClick())
            Assert.Single(messages)
            Assert.StartsWith("有异常", messages(0))
            Assert.True(form.Visible)
        End Using
        Assert.Equal(2020, CInt(AppInfo.CurrentData.CurrentYear))
        Assert.Equal(11, AppInfo.CurrentData.CurrentMonth)
    End Sub

    ' DateFilterForm (查询条件): a document number replaces the date range in the filter handed to the ledger list
    ' (MainForm2), with its quotes doubled; a warehouse name narrows the range instead.
    <Fact>
    Public Sub DateFilterBuildsTheFilterForTheLedgerList()
        Try
            Using form As New DateFilterForm()
                form.Show()
                form.AllRadio.Checked = True
                form.AdvancedCheck.Checked = True
                form.NameTextBox.Text = " A'1 "
                Record.Exception(Sub() Answering(Sub() form.OkButton.PerformClick()))
            End Using
            Assert.Equal("单号 like 'A''1'", garlatec.My.MyProject.Forms.MainForm2.ProjectCode)
            Using form As New DateFilterForm()
                form.Show()
                form.AllRadio.Checked = True
                form.AdvancedCheck.Checked = True
                form.FilterTextBox.Text = "东库"
                Record.Exception(Sub() Answering(Sub() form.OkButton.PerformClick()))
            End Using
            Assert.Equal(" and (单号 in (SELECT distinct 单号 from 仓库 where 名称 like '东库') )", garlatec.My.MyProject.Forms.MainForm2.ProjectCode)
        Finally
            garlatec.My.MyProject.Forms.MainForm2 = Nothing
        End Try
    End Sub

    ' AccountManagerForm (支付账户管理): only the Administrator may manage accounts and relations; for anyone else both
    ' pages are locked, so their buttons do nothing.
    <Fact>
    Public Sub AccountManagerLocksItsPagesForOtherUsers()
        AppInfo.CurrentData.UserName = "guest"
        AppInfo.CurrentData.UserId = "guest"
        Using form As New AccountManagerForm()
            Assert.Empty(Answering(Sub() form.Show()))
            Assert.False(form.ProfileTab.Enabled)
            Assert.False(form.UserTab.Enabled)
            Assert.Empty(Answering(Sub() form.ActivateButton.PerformClick()))
            Assert.Equal(1, form.AccountsSource.Count)
        End Using
        AppInfo.CurrentData.UserName = "Administrator"
        Using form As New AccountManagerForm()
            Assert.Empty(Answering(Sub() form.Show()))
            Assert.True(form.ProfileTab.Enabled)
            Assert.True(form.UserTab.Enabled)
        End Using
    End Sub

    ' AccountManagerForm (修改密码): the Administrator's password changes only when the old one matches and the new one is
    ' typed twice alike; after 设置密码 the default password is the old one again.
    <Fact>
    Public Sub AccountManagerChangesThePasswordOnlyWhenTheOldOneMatches()
        AppInfo.CurrentData.UserName = "Administrator"
        AppInfo.CurrentData.UserId = 1
        Using form As New AccountManagerForm()
            Assert.Empty(Answering(Sub() form.Show()))
            form.MainTabs.SelectedIndex = 2
            Assert.Equal("FFO", form.OldPasswordBox.Text)
            form.NewPasswordBox.Text = "abc"
            form.ConfirmPasswordBox.Text = "abd"
            Assert.Equal({"两次输入的密码不同！"}, Answering(Sub() form.ChangePasswordButton.PerformClick()))
            form.OldPasswordBox.Text = "wrong"
            form.ConfirmPasswordBox.Text = "abc"
            Assert.Equal({"密码错误！"}, Answering(Sub() form.ChangePasswordButton.PerformClick()))
            form.OldPasswordBox.Text = "FFO"
            Assert.Equal(HashUtilities.Md5Hex("FFO#"), CStr(form.Database.GetTable33().Rows(0)("columnPassword")))
            Assert.Equal({"密码已经修改！"}, Answering(Sub() form.ChangePasswordButton.PerformClick()))
            Assert.Equal(HashUtilities.Md5Hex("abc#"), CStr(form.Database.GetTable33().Rows(0)("columnPassword")))
            form.MainTabs.SelectedIndex = 0
            Answering(Sub() form.ActivateButton.PerformClick())
            form.MainTabs.SelectedIndex = 2
            Assert.Equal("FFO", form.OldPasswordBox.Text)
            form.NewPasswordBox.Text = "abc"
            form.ConfirmPasswordBox.Text = "abc"
            Assert.Equal({"密码已经修改！"}, Answering(Sub() form.ChangePasswordButton.PerformClick()))
        End Using
    End Sub

    ' RecordsForm (客户资料): the code of a customer that has bills is locked in the list, that of one without stays
    ' editable; a name edited in the list is saved to the book.
    <Fact>
    Public Sub CustomerListGuardsBilledCustomersAndSavesEdits()
        Execute("INSERT INTO tblEmployees (ID, 客户编号, 客户名称) VALUES (1, 'C1', '甲')")
        Execute("INSERT INTO tblEmployees (ID, 客户编号, 客户名称) VALUES (2, 'C2', '乙')")
        Execute("INSERT INTO 账单 (客户编号, 客户名称) VALUES ('C1', '甲')")
        Using form As New RecordsForm()
            Assert.Empty(Answering(Sub() form.Show()))
            Assert.Equal(2, form.RecordsBindingSource.Count)
            For Each row As DataGridViewRow In form.Grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow)
                form.Grid.CurrentCell = row.Cells("客户名称")
                Assert.Equal(CStr(row.Cells("客户编号").Value) = "C1", row.Cells("客户编号").ReadOnly)
            Next
            form.RecordsBindingSource.Position = form.RecordsBindingSource.Find("客户编号", "C2")
            CType(form.RecordsBindingSource.Current, DataRowView)("客户名称") = "丙"
            Assert.Equal({"修改成功啦~!"}, Answering(Sub() form.SaveButton.PerformClick()))
        End Using
        Assert.Equal("丙", CStr(Scalar("SELECT 客户名称 FROM tblEmployees WHERE 客户编号 = 'C2'")))
    End Sub

    ' RecordsForm (客户资料): the Delete key on a billed customer's row is refused, though the current row is another.
    <Fact>
    Public Sub CustomerListRefusesDeletingTheBilledRowTheDeleteKeyHits()
        Execute("INSERT INTO tblEmployees (ID, 客户编号, 客户名称) VALUES (1, 'C1', '甲')")
        Execute("INSERT INTO tblEmployees (ID, 客户编号, 客户名称) VALUES (2, 'C2', '乙')")
        Execute("INSERT INTO 账单 (客户编号, 客户名称) VALUES ('C1', '甲')")
        Using form As New RecordsForm()
            Assert.Empty(Answering(Sub() form.Show()))
            Dim billed As DataGridViewRow = form.Grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("客户编号").Value) = "C1")
            form.RecordsBindingSource.Position = form.RecordsBindingSource.Find("客户编号", "C2")
            Dim e As New DataGridViewRowCancelEventArgs(billed)
            Assert.Equal({"C1已存在分销单，不能删除"}, Answering(Sub() GetType(DataGridView).GetMethod("OnUserDeletingRow", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Grid, {e})))
            Assert.True(e.Cancel)
        End Using
    End Sub

    ' RecordEditorForm (办帐科目表): a new account without its name is marked and not saved; once complete it is written.
    <Fact>
    Public Sub AccountListSavesOnlyCompleteRows()
        Using form As New RecordEditorForm()
            Assert.Empty(Answering(Sub() form.Show()))
            Dim added As DataRowView = CType(form.RecordBinding.AddNew(), DataRowView)
            added("科目码") = "1001"
            form.RecordBinding.EndEdit()
            Assert.Equal({"信息录入不完整,还删不掉吗?"}, Answering(Sub() form.SaveButton.PerformClick()))
            Assert.Equal("信息录入不完整!", form.Grid.Rows(0).ErrorText)
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM tblproducts")))
            added("科目名称") = "现金"
            Assert.Equal({"保存成功!"}, Answering(Sub() form.SaveButton.PerformClick()))
            Assert.Equal("", form.Grid.Rows(0).ErrorText)
        End Using
        Assert.Equal("现金", CStr(Scalar("SELECT 科目名称 FROM tblproducts WHERE 科目码 = '1001'")))
    End Sub

    ' RecordEditorForm (办帐科目表): a save that the book refuses is reported, not passed over in silence.
    <Fact>
    Public Sub AccountListReportsASaveTheBookRefuses()
        Using form As New RecordEditorForm()
            Assert.Empty(Answering(Sub() form.Show()))
            Execute("DROP TABLE tblproducts")
            Dim added As DataRowView = CType(form.RecordBinding.AddNew(), DataRowView)
            added("科目码") = "1001"
            added("科目名称") = "现金"
            form.RecordBinding.EndEdit()
            Dim messages As List(Of String) = Answering(Sub() form.SaveButton.PerformClick())
            Assert.Single(messages)
            Assert.NotEqual("保存成功!", messages(0))
        End Using
    End Sub

    ' ReportDialog (客户明细账打印): it opens with its three customer choices, 全部客户 (value 0) selected.
    <Fact>
    Public Sub ReportDialogOpensWithItsCustomerChoices()
        AppInfo.CurrentData.CurrentYear = 2020 : AppInfo.CurrentData.CurrentMonth = 3
        Using form As New ReportDialog()
            Assert.Empty(Answering(Sub() form.Show()))
            Dim box As ComboBox = form.SourceComboBox
            Assert.Equal({"全部客户", "固定客户", "临时客户"}, box.Items.Cast(Of Object)().Select(Function(i) box.GetItemText(i)))
            Assert.Equal(0, box.SelectedValue)
        End Using
    End Sub

    ' ReportDialog: 选项确定's background update cannot run (the 背底 condition carries no table name, the clearing
    ' update names no table); for either choice the error is shown and the dialog stays open.
    <Fact>
    Public Sub ReportDialogShowsAFailedBackgroundUpdate()
        AppInfo.CurrentData.CurrentYear = 2020 : AppInfo.CurrentData.CurrentMonth = 3
        Using form As New ReportDialog()
            form.Show()
            Assert.Single(Answering(Sub() form.OkButton.PerformClick()))
            form.AlternateRadioButton.Checked = True
            Assert.Single(Answering(Sub() form.OkButton.PerformClick()))
            Assert.True(form.Visible)
        End Using
    End Sub

    ' ReportOptionsForm2 (report options): when the fills fail at load (the account set cannot be reached), the
    ' message is shown, and each category box ticked afterwards still shows just its own page.
    <Fact>
    Public Sub ReportOptionsShowATickedCategoryPageAfterAFailedLoad()
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(_path & "-missing", "set.hjz") & ";Persist Security Info=False;"
        Using form As New ReportOptionsForm2()
            Assert.Single(Answering(Sub() form.Show()))
            form.TabToggle1Box.CheckState = CheckState.Checked
            form.TabToggle9Box.CheckState = CheckState.Checked
            Assert.Equal({form.FirstTab, form.NinthTab}, form.MainTabs.TabPages.Cast(Of TabPage)())
        End Using
    End Sub
End Class
