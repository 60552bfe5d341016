Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports garlatec

' The shell forms and the forms written for the missing names, each reached the way the program reaches
' it (menu, tile or caller), on an account set made by DataBaseInf.CreateAccountSet in a temporary file.
Public Class FormTests
    Inherits AccountSetTest

    ' The main window as the program shows it at start (behind the licence check, as StartTests does).
    Private Shared Function ShowMain() As MainForm7
        garlatec.My.MySettings.Default.Authorized = True
        Dim main As MainForm7 = garlatec.My.MyProject.Forms.MainForm7
        Answering(Sub() main.Show())
        Return main
    End Function

    ' Clicks a menu item as the user does (Mono's PerformClick ignores items of a closed menu).
    Private Shared Sub ClickItem(ByVal item As ToolStripItem)
        GetType(ToolStripItem).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, New Object() {EventArgs.Empty})
    End Sub

    ' A user control shown on a form of its own, so its buttons can be clicked.
    Private Shared Function Hosted(Of T As {Control, New})() As T
        Dim host As New Form()
        Dim panel As New T()
        host.Controls.Add(panel)
        host.Show()
        Return panel
    End Function

    ' DocumentForm (start, 打开帐套): Open points the connection and the current data at the file, records it as
    ' recent and shows the ledger home (MainForm4) in the main window.
    <Fact>
    Public Sub DocumentFormOpensTheAccountSetAndShowsTheLedgerHome()
        ShowMain()
        Dim form As DocumentForm = garlatec.My.MyProject.Forms.DocumentForm
        Assert.True(form.Visible)
        SettingsHelper.GetSettings().accConnectionString = String.Empty
        form.FilePathTextBox.Text = _path
        Assert.Equal("自动打开", form.ModeLabel.Text)
        Dim seen = Answering(Sub() form.OpenButton.PerformClick())
        Assert.Empty(seen)
        Assert.Contains("Data Source=" & _path & ";", SettingsHelper.GetSettings().accConnectionString)
        Assert.Equal(_path, AppInfo.CurrentData.Patch)
        Assert.True(AppInfo.CurrentData.HasOpenLedger())
        Assert.Contains(Path.GetFileNameWithoutExtension(_path) & "," & _path, SettingsHelper.GetSettings().UsedAccFile.Cast(Of String)())
        Dim home As MainForm4 = garlatec.My.MyProject.Forms.MainForm4
        Assert.True(home.Visible)
        Assert.Same(garlatec.My.MyProject.Forms.MainForm7, home.MdiParent)
        Assert.True(garlatec.My.MyProject.Forms.MainForm7.保存ToolStripMenuItem.Available)
        Assert.False(form.Visible)
    End Sub

    ' Open loads the set's own facts from its USysInformation row (as the wizard writes it) and signs in the
    ' Administrator that CreateAccountSet gave the set; the main window's title shows the set and its period.
    <Fact>
    Public Sub DocumentFormOpensTheSetWithItsPeriodAndItsAdministrator()
        LedgerReports.ExecuteNonQuery("UPDATE USysInformation SET wrp = '甲公司', old = 'A01', biy = 2019, bdc = 2019, bhr = 3")
        Dim main As MainForm7 = ShowMain()
        Dim form As DocumentForm = garlatec.My.MyProject.Forms.DocumentForm
        form.FilePathTextBox.Text = _path
        Assert.Empty(Answering(Sub() form.OpenButton.PerformClick()))
        Dim data As AppInfo.ProgramConfig = AppInfo.CurrentData
        Assert.Equal({"甲公司", "A01", "Administrator"}, {data.CompanyName, data.Code, data.UserName})
        Assert.Equal({2019, 3, 2019, 3, 1}, {data.StartYear, data.StartMonth, data.CurrentYear, data.CurrentMonth, CInt(data.UserId)})
        Assert.True(data.CanImport)
        Assert.StartsWith("garlatec - 甲公司 - Administrator (2019年3月)", main.Text)
    End Sub

    ' DocumentForm refuses an empty path, and a missing file is created only when the user agrees.
    <Fact>
    Public Sub DocumentFormRefusesAnEmptyPathAndCreatesAMissingFileOnlyOnYes()
        Dim missing As String = Path.Combine(Path.GetTempPath(), "formtests-missing-" & Guid.NewGuid().ToString("N") & ".hjz")
        Dim form As New DocumentForm()
        form.Show()
        Assert.Equal("请输入或选择帐套文件。", form.OpenAccountSet(""))
        Assert.Equal("手动打开", form.ModeLabel.Text)
        form.FilePathTextBox.Text = missing
        Dim seen = Answering(Sub() form.OpenButton.PerformClick(), "No")
        Assert.Contains(seen, Function(t) t.StartsWith("帐套文件不存在，是否新建？"))
        Assert.Contains(seen, Function(t) t.StartsWith("帐套文件不存在：" & missing))
        Assert.False(File.Exists(missing))
        Assert.NotEqual(missing, AppInfo.CurrentData.Patch)
    End Sub

    ' The licence dialogs (SaveCopyForm on 新建凭证/多角色, RenewalForm on the renewal prompt and re-activation)
    ' keep their checks: no key passes, and OK/激活 leaves the dialog open without a result.
    <Fact>
    Public Sub LicenceDialogsRefuseEveryKey()
        Dim key As New SaveCopyForm()
        key.Show()
        Assert.Equal("请输入授权密匙。", key.CheckKey())
        key.PathBox.Text = "ABCD-1234-EFGH"
        Assert.Equal("授权密匙无效。", key.CheckKey())
        Dim seen = Answering(Sub() key.OK_Button.PerformClick())
        Assert.Equal(New String() {"授权密匙无效。"}, seen.ToArray())
        Assert.True(key.Visible)
        Assert.Equal(DialogResult.None, key.DialogResult)

        Dim renewal As New RenewalForm()
        renewal.RenewalTabs.SelectedIndex = 2
        renewal.Show()
        Assert.Equal("激活", renewal.RenewalTabs.SelectedTab.Text)
        renewal.KeyBox.Text = "ABCD-1234-EFGH"
        seen = Answering(Sub() renewal.ActivateButton.PerformClick())
        Assert.Equal(New String() {"授权密匙无效。"}, seen.ToArray())
        Assert.Equal(DialogResult.None, renewal.DialogResult)
    End Sub

    ' InputDialog as AccountManagerForm's 新增 uses it: its empty name box is drawn wide enough to type in,
    ' the typed name becomes a new payment account; an empty name adds nothing.
    <Fact>
    Public Sub InputDialogAddsTheTypedAccountAndIgnoresAnEmptyName()
        AppInfo.CurrentData.UserId = 1
        AppInfo.CurrentData.UserName = "Administrator"
        Dim manager As New AccountManagerForm()
        manager.Show()
        Dim users As DataTable = manager.Database.GetTable33()
        Dim before As Integer = users.Rows.Count
        Dim boxWidth As Integer
        Answering(Sub() manager.AddButton.PerformClick(), fill:=Sub(f)
                                                                  Dim dialog As InputDialog = CType(f, InputDialog)
                                                                  boxWidth = dialog.ToolStripTextBox1.TextBox.Width
                                                                  dialog.ToolStripTextBox1.Text = "工商银行"
                                                                  dialog.OK_Button.PerformClick()
                                                              End Sub)
        Assert.Equal(160, boxWidth)
        Assert.Equal(before + 1, users.Rows.Count)
        Assert.Equal("工商银行", users.Rows(users.Rows.Count - 1)("columnName"))
        Answering(Sub() manager.AddButton.PerformClick(), fill:=Sub(f) CType(f, InputDialog).OK_Button.PerformClick())
        Assert.Equal(before + 1, users.Rows.Count)
    End Sub

    ' 账套属性窗口 as ItemListForm's 添加 uses it: the typed name and the chosen format land in a new account-set row;
    ' with the name left empty nothing is added.
    <Fact>
    Public Sub AccountSetPropertiesAddANamedAccountSet()
        Dim list As New ItemListForm()
        list.Show()
        Dim before As Integer = list.ItemsBindingSource.Count
        Answering(Sub() list.AddButton.PerformClick(), fill:=Sub(f)
                                                               Dim dialog As 账套属性窗口 = CType(f, 账套属性窗口)
                                                               dialog.账套名称.Text = "测试账套"
                                                               dialog.模板ID.SelectedValue = 1
                                                               dialog.OK_Button.PerformClick()
                                                           End Sub)
        Assert.Equal(before + 1, list.ItemsBindingSource.Count)
        Dim row As DataRowView = CType(list.ItemsBindingSource.Current, DataRowView)
        Assert.Equal("测试账套", row("账套名称"))
        Assert.Equal(1, CInt(row("模板ID")))
        Answering(Sub() list.AddButton.PerformClick(), fill:=Sub(f) CType(f, 账套属性窗口).OK_Button.PerformClick())
        Assert.Equal(before + 1, list.ItemsBindingSource.Count)
    End Sub

    ' ItemListForm: the button shown as 删除 removes the selected account set, the one shown as 改名 opens the edit
    ' dialog and removes nothing.
    <Fact>
    Public Sub ItemListButtonsDoWhatTheyShow()
        Dim list As New ItemListForm()
        list.Show()
        Dim table As DataTable = list.ItemsDataSet.GetTable22()
        table.Rows.Clear()
        For Each id As String In {"10", "11"}
            Dim row As DataRow = table.NewRow()
            row("账套ID") = id
            row("账套名称") = "账套" & id
            row("期间开始") = New Date(2024, 1, 1)
            table.Rows.Add(row)
        Next
        Dim deleteButton As Button = list.Controls.OfType(Of Button)().Single(Function(b) b.Text = "删除(&D)")
        Dim renameButton As Button = list.Controls.OfType(Of Button)().Single(Function(b) b.Text = "改名(&M)")
        Assert.DoesNotContain("账套属性窗口", Answering(Sub() deleteButton.PerformClick()))
        Assert.Equal(1, list.ItemsBindingSource.Count)
        Assert.Contains("账套属性窗口", Answering(Sub() renameButton.PerformClick()))
        Assert.Equal(1, list.ItemsBindingSource.Count)
    End Sub

    ' SystemManagementForm (NavigationPanel2 系统管理): a picked window opens from ApplyButton; an unknown key picks
    ' nothing and Apply opens nothing.
    <Fact>
    Public Sub SystemManagementOpensThePickedWindowOnly()
        Dim system As New SystemManagementForm()
        system.Show()
        system.WindowMode = "设置"
        Assert.Equal("设置", system.ModeLabel.Text)
        system.SelectNode("no-such-node")
        Assert.Empty(Answering(Sub() system.ApplyButton.PerformClick()))
        system.SelectNode(GetType(ItemListForm).Name)
        Assert.Contains("ItemListForm", Answering(Sub() system.ApplyButton.PerformClick()))
    End Sub

    ' MainForm7 打开帐套 closes the windows of the open account set, hides its voucher menu and brings back DocumentForm.
    <Fact>
    Public Sub OpenAccountSetMenuReturnsToTheDocumentForm()
        Dim main As MainForm7 = ShowMain()
        main.保存ToolStripMenuItem.Available = True
        Dim child As New DataGridForm With {.MdiParent = main}
        child.Show()
        Answering(Sub() ClickItem(main.打开OToolStripMenuItem))
        Assert.True(child.IsDisposed)
        Assert.False(main.保存ToolStripMenuItem.Available)
        Assert.True(garlatec.My.MyProject.Forms.DocumentForm.Visible)
    End Sub

    ' Sidebar tiles: LauncherPanel 进货付款 opens the purchase slip and, closed without OK, nothing after it;
    ' 查询分析 opens the report filter; ActionPanel 入库单 opens the same slip form.
    <Fact>
    Public Sub SidebarTilesOpenTheirForms()
        Dim launcher As LauncherPanel = Hosted(Of LauncherPanel)()
        Dim seen = Answering(Sub() launcher.FirstButton.PerformClick())
        Assert.Contains("RecordEditorForm2", seen)
        Assert.DoesNotContain("ItemsForm", seen)
        Assert.Contains("ReportFilterForm", Answering(Sub() launcher.LastButton.PerformClick()))
        Dim actions As ActionPanel = Hosted(Of ActionPanel)()
        Assert.Contains("RecordEditorForm2", Answering(Sub() actions.FirstButton.PerformClick()))
    End Sub

    ' NavigationPanel 科目设置 checks for an open ledger first: without one it only tells so.
    <Fact>
    Public Sub AccountSubjectsTileNeedsAnOpenLedger()
        Dim panel As NavigationPanel = Hosted(Of NavigationPanel)()
        Dim seen = Answering(Sub() panel.ReportsTile.PerformClick())
        Assert.Equal(New String() {ResourceStrings.GetString(19)}, seen.ToArray())
    End Sub

    ' MainForm8 is built whole: the entry grid shows the lines of the current voucher (relation 26-27) with the totals
    ' row under it, and 辅助面板 folds the secondary panels in and out.
    <Fact>
    Public Sub VoucherEntryFormIsBuiltWhole()
        Dim entry As New MainForm8()
        Assert.Same(entry.ChildSource, entry.EntryGrid.DataSource)
        Assert.Same(entry.ItemsSource, entry.ChildSource.DataSource)
        Assert.Equal(ResourceStrings.GetText(2145774275), entry.ChildSource.DataMember)
        Assert.Same(entry.LeftSplitContainer.Panel1, entry.TotalsGrid.Parent)
        Dim folded As Boolean = entry.OuterSplitContainer.Panel2Collapsed
        ClickItem(entry.HelpMenuItem)
        Assert.NotEqual(folded, entry.OuterSplitContainer.Panel2Collapsed)
        Assert.NotEqual(folded, entry.RightSplitContainer.Panel2Collapsed)
    End Sub

    ' DataGridForm as MasterDetailComponent's error list: the row-error report opens it with its title and flag.
    <Fact>
    Public Sub RowErrorsOpenTheErrorList()
        ShowMain()
        Dim component As New MasterDetailComponent()
        component.ShowRowErrors("7", New Hashtable())
        Assert.True(garlatec.My.MyProject.Forms.DataGridForm.Visible)
        Dim errors As DataGridForm = garlatec.My.MyProject.Forms.DataGridForm
        Assert.Equal("7", errors.ErrorTitle)
        Assert.True(errors.HasErrors)
        Assert.StartsWith("第{7}客户往来款有错误:", errors.Text)
    End Sub

    ' RecentFilesControl inside DocumentForm: a recent "name,path" entry is listed and a double click puts its path in
    ' the path box; an entry of another form (no path) is dropped instead of stopping the form.
    <Fact>
    Public Sub RecentAccountSetsAreListedAndMalformedEntriesDropped()
        SettingsHelper.GetSettings().UsedAccFile = New System.Collections.Specialized.StringCollection()
        SettingsHelper.GetSettings().UsedAccFile.Add("公司.001")
        SettingsHelper.GetSettings().UsedAccFile.Add("测试," & _path)
        Dim form As New DocumentForm()
        form.Show()
        Dim grid As DataGridView = form.RecentFiles.HistoryGrid
        Assert.Equal(1, grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Assert.Equal(_path, grid.Rows(0).Cells(2).Value)
        Assert.DoesNotContain("公司.001", SettingsHelper.GetSettings().UsedAccFile.Cast(Of String)())
        form.GetType().GetMethod("RecentFiles_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, New Object() {grid, New DataGridViewCellEventArgs(0, 0)})
        Assert.Equal(_path, form.FilePathTextBox.Text)
    End Sub

    ' LicenseInfoForm (after a licence re-registration) shows the current licence; AccountProcForm (after a
    ' re-activation) docks into the main window with the account set's period.
    <Fact>
    Public Sub LicenceInfoAndAccountStateShowTheCurrentData()
        ShowMain()
        AppInfo.CurrentData.EntNo = "JHJ-0007"
        AppInfo.CurrentData.LimitationDate = New Date(2027, 3, 31)
        AppInfo.CurrentData.NumberOfUser = 5
        Dim info As New LicenseInfoForm()
        info.RefreshInfo()
        Assert.Equal("授权卡号：JHJ-0007", info.EntNoLabel.Text)
        Assert.Equal("授权期限：2027年03月31日", info.LimitLabel.Text)
        Assert.Equal("授权人数：5", info.UsersLabel.Text)
        AppInfo.CurrentData.CurrentYear = 2026
        AppInfo.CurrentData.CurrentMonth = 4
        Dim state As New AccountProcForm()
        state.DockProcForAccount()
        Assert.Same(garlatec.My.MyProject.Forms.MainForm7, state.MdiParent)
        Assert.True(state.Visible)
        Assert.Equal("账套所在期间：2026年4月", state.PeriodLabel.Text)
    End Sub

    ' NavigationPanel2 帐簿管理 (LedgerForm) opens the voucher ledger list, MainForm2, beside the panel.
    <Fact>
    Public Sub LedgerTileOpensTheLedgerList()
        ShowMain()
        Dim home As NavigationPanel2 = Hosted(Of NavigationPanel2)()
        Answering(Sub() home.LegalMenuButton.PerformClick())
        Assert.True(garlatec.My.MyProject.Forms.MainForm2.Visible)
    End Sub

    ' MainForm7 通知 (NoteForm) shows the notes in HelpBrowserForm.
    <Fact>
    Public Sub NoticeMenuShowsTheNotes()
        Dim main As MainForm7 = ShowMain()
        Answering(Sub() ClickItem(main.帮助ToolStripMenuItem))
        Assert.True(garlatec.My.MyProject.Forms.HelpBrowserForm.Visible)
        Assert.Same(main, garlatec.My.MyProject.Forms.HelpBrowserForm.Owner)
    End Sub

    ' The screens that read the open ledger's state, with that state set as opening a set sets it.

    ' 业务录入 › 付款登记 as the signed-in Administrator: AccountManagerForm opens without an error box, with its pages
    ' enabled and the Administrator selected; a payment account added by 新增账户 through InputDialog is saved when the form
    ' closes and is listed beside the Administrator when it opens again; closing it untouched leaves both accounts' levels
    ' in UsysUser, so both are listed again at the next opening.
    <Fact>
    Public Sub PaymentRegistrationSavesTheAddedAccount()
        Assert.Null(New DocumentForm().OpenAccountSet(_path)) ' signs in the set's administrator
        Dim launcher As LauncherPanel = Hosted(Of LauncherPanel)()
        ' The dialog's answer also meets the account manager, which stays modal under it.
        Dim typeName As Action(Of Form) = Sub(d)
                                              If Not TypeOf d Is InputDialog Then Return
                                              CType(d, InputDialog).ToolStripTextBox1.Text = "工商银行"
                                              CType(d, InputDialog).OK_Button.PerformClick()
                                          End Sub
        Dim state As String = ""
        Dim seen = Answering(Sub() launcher.SecondButton.PerformClick(), fill:=Sub(f)
                                                                               Dim manager As AccountManagerForm = CType(f, AccountManagerForm)
                                                                               state = manager.ProfileTab.Enabled & "," & manager.UserTab.Enabled & "," & manager.ProfileComboBox.Text
                                                                               Answering(Sub() manager.ProfileTab.Controls.OfType(Of Button)().Single(Function(b) b.Text = "新增账户").PerformClick(), fill:=typeName)
                                                                               manager.Close()
                                                                               If manager.Visible Then manager.Hide() ' a close that validation cancels
                                                                           End Sub)
        Assert.Equal({"AccountManagerForm"}, seen.ToArray())
        Assert.Equal("True,True,Administrator", state)
        For round As Integer = 1 To 2
            Dim reopened As New AccountManagerForm()
            Assert.Empty(Answering(Sub() reopened.Show()))
            Assert.Equal({"Administrator", "工商银行"}, reopened.AccountsSource.Cast(Of DataRowView)().Select(Function(r) CStr(r("columnName"))).ToArray())
            Assert.Empty(Answering(Sub() reopened.Close()))
            Assert.Equal({"14", "14"}, LedgerReports.QueryTable("SELECT columnUserLevel FROM UsysUser").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToArray())
        Next
    End Sub

    ' PeriodSelectionForm (系统管理 list) offers the years from the set's start year to its current year and proposes the
    ' period before the current one.
    <Fact>
    Public Sub PeriodSelectionShowsTheSetsYears()
        AppInfo.CurrentData.StartYear = 2023
        AppInfo.CurrentData.StartMonth = 7
        AppInfo.CurrentData.CurrentYear = 2025
        AppInfo.CurrentData.CurrentMonth = 2
        Dim system As New SystemManagementForm()
        system.Show()
        system.SelectNode(GetType(PeriodSelectionForm).Name)
        Dim shown As String = ""
        Answering(Sub() system.ApplyButton.PerformClick(), fill:=Sub(f)
                                                                    Dim period As PeriodSelectionForm = CType(f, PeriodSelectionForm)
                                                                    shown = period.yearUpDown.Minimum & "-" & period.yearUpDown.Maximum & ":" & period.yearUpDown.Value & "/" & period.monthUpDown.Value
                                                                    period.Close()
                                                                End Sub)
        Assert.Equal("2023-2025:2025/1", shown)
    End Sub

    ' NavigationPanel 导入单据 with the import right runs AccessDataImporter on the open period: its first step reads the
    ' zt rows of the month before (2026/4 for 2026/5), but that filter is hidden behind ResourceStrings, so the click
    ' stops on it and no zt row is copied.
    <Fact>
    Public Sub ImportRunsTheImporterOnTheOpenPeriod()
        LedgerReports.ExecuteNonQuery("INSERT INTO zt (sx, nd, yf) VALUES ('A', 2026, 4)")
        AppInfo.CurrentData.Patch = _path
        AppInfo.CurrentData.CurrentYear = 2026
        AppInfo.CurrentData.CurrentMonth = 5
        AppInfo.CurrentData.CanImport = True
        Dim panel As NavigationPanel = Hosted(Of NavigationPanel)()
        Dim stopped = Record.Exception(Sub() Answering(Sub() panel.ImportTile.PerformClick()))
        Assert.Contains(ResourceStrings.ect(2145807613) & "4" & ResourceStrings.ect(2145702836) & "2026", stopped.Message)
        Assert.Equal(1L, CLng(LedgerReports.ExecuteScalar("SELECT COUNT(*) FROM zt")))
    End Sub

End Class
