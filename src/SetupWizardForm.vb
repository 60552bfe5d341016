' Drives a six-page wizard that creates a new account-set file and makes it the open set. Load
' fills the settings row and prepares the pages. Next and Back move the step index tplot, and the
' tab-change handler keeps it equal to the selected tab; each page is added to the tab control the
' first time the user reaches it. One Next past the last page runs NewNickInsert, which creates
' the file, inserts the settings row, runs the chosen setup statements and stores the segment
' counts in AppInfo.CurrentData, and only then recomputes the voucher-default levels from those
' counts.
Imports System.Data.OleDb

Public NotInheritable Class SetupWizardForm
    ''' <summary>
    ''' Holds the six pages in step order, so once a page has been added its tab index equals its
    ''' index here.
    ''' </summary>
    Private tp(5) As TabPage
    ''' <summary>
    ''' Current step: 0 to 5 while a page is shown, and 6 once creation has started.
    ''' </summary>
    Private tplot As Integer
    ''' <summary>
    ''' Set by edits to Value2Box through Value6Box, not Value1Box or TierCountBox; NewNickInsert
    ''' remaps account codes only when it is True.
    ''' </summary>
    Private valuesChanged As Boolean

#Region "窗体设计及其它事件"

    Private Sub SetupWizardForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    '2 窗体加载
    Private Sub SetupWizardForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The open account set, if any, gives the starting values. NewNickInsert reads Rows(0), so
        ' without one the wizard starts from an empty settings row.
        Me.RecordAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        If SettingsHelper.GetSettings().accConnectionString <> "" Then Me.RecordAdapter.Fill(Me.RecordDataSet.GetTable31())
        If Me.RecordDataSet.GetTable31().Rows.Count = 0 Then Me.RecordDataSet.GetTable31().Rows.Add(Me.RecordDataSet.GetTable31().NewRow())

        tp(0) = Me.IntroTab
        tp(1) = Me.DetailsTab
        tp(2) = Me.SettingsTab
        tp(3) = Me.ValuesTab
        tp(4) = Me.DateTab
        tp(5) = Me.OptionsTab
        ' Starts with only the intro page. Later pages are appended in order as they are reached,
        ' which keeps the tab index and the tp index equal.
        WizardTabs.TabPages.Clear() : WizardTabs.TabPages.Add(Me.IntroTab) : tplot = 0
        ProgressBar.Visible = False : ProgressBar.Value = 0
        BackButton.Text = "上一步" : BackButton.Enabled = False
        NextButton.Text = "下一步" : NextButton.Enabled = True
        Me.CancelButton.Enabled = True
    End Sub

    '3 下一步钮单击！
    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ' The increment stops at 6, so extra clicks cannot move past the creation step.
        If tplot <= 5 Then tplot = tplot + 1
        ' A page is added only on its first visit, since Count <= tplot means tp(tplot) is not yet
        ' in the control. Example: after reaching page 3, going back to page 1 and pressing Next
        ' gives Count 4, which is more than 2, so nothing is added twice.
        If WizardTabs.TabPages.Count <= tplot And tplot < 6 Then
            WizardTabs.TabPages.Add(Me.tp(tplot))
        End If
        Me.BackButton.Enabled = (tplot >= 0)
        If tplot < 5 Then
            WizardTabs.SelectedTab = tp(tplot) : Me.NextButton.Text = "下一步"
        ElseIf tplot = 5 Then
            WizardTabs.SelectedTab = tp(tplot) : Me.NextButton.Text = "开 放 账 簿"
        ElseIf tplot = 6 Then
            ' Every button is disabled before NewNickInsert runs, so creation cannot be started a
            ' second time or cancelled partway through.
            ProgressBar.Visible = True : NextButton.Text = "创建顺利完成！"
            BackButton.Enabled = False : NextButton.Enabled = False : Me.CancelButton.Enabled = False
            NewNickInsert() : Me.Close()
        ElseIf tplot > 6 Then
            Exit Sub
        End If
    End Sub

    '4 上一步钮单击！  上一步时不会执行任何保存当前记录任务！
    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        ' Going back never removes pages, so pages already visited stay reachable by their tabs.
        If tplot >= 1 Then tplot = tplot - 1
        Me.BackButton.Enabled = (tplot <> 0)
        If tplot = 5 Then Me.NextButton.Text = "开 放 账 簿" Else Me.NextButton.Text = "下一步"
        ' Setting SelectedTab raises SelectedIndexChanged, which reads tplot back from the
        ' selected index and gets the same value.
        If tplot >= 0 And tplot <= 5 Then WizardTabs.SelectedTab = tp(tplot)
    End Sub

    '5 切换标签页时，同步当前页序与按钮！
    Private Sub WizardTabs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WizardTabs.SelectedIndexChanged
        ' Clearing the pages in Load leaves the index at -1, and this guard keeps tplot unchanged
        ' in that case. Clicking a tab header directly also moves tplot, so Next continues from
        ' the page the user chose.
        If Me.WizardTabs.SelectedIndex > -1 Then tplot = Me.WizardTabs.SelectedIndex
        Me.BackButton.Enabled = (tplot <> 0)
        If tplot = 5 Then Me.NextButton.Text = "开 放 账 簿" Else Me.NextButton.Text = "下一步"
    End Sub

    '6 取消按钮！
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

#End Region


    Private Sub NewNickInsert()
        '7 创建新 账簿
        ' 所在路径 names the new account-set file. It is created with the whole schema and becomes the
        ' open set, so every statement below writes into it, the settings row as a new row.
        Dim bookFile As String = IO.Path.GetFullPath(NameBox.Text.Trim())
        ' The file must exist before the connection string below points at it. The settings row
        ' and every later statement are then written into the new file.
        DataBaseInf.CreateAccountSet(bookFile)
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & bookFile & ";Persist Security Info=False;"
        Me.RecordAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        ' SetAdded is only allowed on an Unchanged row, so AcceptChanges comes first. Marking the
        ' row Added makes UpdateAll insert it into the new file instead of updating a row that
        ' exists only in the previously open set. The empty row that Load adds is already Added
        ' and is left as it is.
        If Me.RecordDataSet.GetTable31().Rows(0).RowState <> DataRowState.Added Then
            Me.RecordDataSet.GetTable31().Rows(0).AcceptChanges()
            Me.RecordDataSet.GetTable31().Rows(0).SetAdded()
        End If
        Me.RecordDataSet.GetTable31().Rows(0).Item("byk") = True
        Me.RecordDataSet.GetTable31().Rows(0).Item("biy") = Me.YearBox.Value
        Me.RecordDataSet.GetTable31().Rows(0).Item("bdc") = Me.YearBox.Value
        Me.RecordDataSet.GetTable31().Rows(0).Item("bhr") = Me.MonthBox.Value
        Dim row As DataRow = Me.RecordDataSet.GetTable31().Rows(0)
        ' Hashes the concatenated wrp, year, month and bkw values with a key part, so it must
        ' follow the year being written to biy.
        Me.RecordDataSet.GetTable31().Rows(0).Item("bie") = HashUtilities.Md5Hex(CStr(row.Item("wrp") & row.Item("biy") & Me.MonthBox.Value & row.Item("bkw") & LedgerReports.GetKeyPart(1)))
        AppInfo.CurrentData.Theme = System.Guid.NewGuid.ToString.ToUpper & ".boq"
        Me.RecordDataSet.GetTable31().Rows(0).Item("bgp") = AppInfo.CurrentData.Theme

        ' beginDate is the first day of the start month, and endDate is the last day of the fourth
        ' month counting from it. Example: a start month of 11 ends on the last day of February of
        ' the following year.
        Dim beginDate As DateTime = System.Convert.ToDateTime(row.Item("biy") & "-" & Me.MonthBox.Value & "-01 00:00:00").Date
        Dim endDate As DateTime = beginDate.AddMonths(4).AddDays(-1)
        AppInfo.CurrentData.InstallDate = endDate

        ' Region and bgy are both built from the same yyyyMM and yyyyMMdd texts of the begin and
        ' end dates; the end date is formatted with the invariant culture.
        AppInfo.CurrentData.Region = HashUtilities.Execute(Format(beginDate, "yyyyMM") & "." & endDate.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture), True, True)
        Me.RecordDataSet.GetTable31().Rows(0).Item("bah") = AppInfo.CurrentData.Region
        Me.RecordDataSet.GetTable31().Rows(0).Item("bgy") = HashUtilities.Md5Hex(Format(beginDate, "yyyyMM") & endDate.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "." & AppInfo.CurrentData.Theme & LedgerReports.GetKeyPart(2))
        AppInfo.CurrentData.ContactEmail = CStr(Me.RecordDataSet.GetTable31().Rows(0).Item("bgy"))
        Me.RecordDataSet.GetTable31().Rows(0).Item("bde") = HashUtilities.Execute(SettingsHelper.GetSettings().HDID & ".", True, True) ' 计算机ID编号
        AppInfo.CurrentData.IsCreated = True
        ProgressBar.Value = 20

#Region "属性－>设计－>凭证类别"
        ' Each ticked box runs its one stored statement, PrintCheck runs two, and the three
        ' statements after the checks always run.
        If Me.CheckUpperLeft.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145867853))
        If Me.CheckTopLeft.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145867884))
        If Me.CheckUpperRight.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145868241))
        If Me.CheckLowerRight.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145868272))
        If Me.CheckMiddleLeft.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145868049))
        If Me.CheckMiddleRight.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145868095))
        If Me.CheckBottomLeft.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145868124))
        If Me.CheckTopRight.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145868156))
        If Me.CheckLowerLeft.Checked = True Then LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145869468))
        If Me.PrintCheck.Checked = True Then
            LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145869488))
            LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145869413))
        End If
        LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145869594))
        LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145869624))
        LedgerReports.ExecuteNonQuery(ResourceStrings.GetString(2145755167))
        ProgressBar.Value = 40
#End Region

        ' 科目分段长度改变后才同步
        If valuesChanged = True Then
            ' If the scalar result reaches SavedCounts.MinimumValue and the new tier count is
            ' below the saved one, the remap is refused and the boxes are reset. SavedCounts still
            ' holds the previous counts here, because it is replaced further down, and the reset
            ' values are the ones that get stored.
            If LedgerReports.ExecuteScalar(ResourceStrings.GetString(2145888884)) >= AppInfo.CurrentData.SavedCounts.MinimumValue AndAlso Me.TierCountBox.Value < AppInfo.CurrentData.SavedCounts.Year Then
                MsgBox(ResourceStrings.GetString(2145889192), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                Me.TierCountBox.Value = AppInfo.CurrentData.SavedCounts.Year
                Me.Value1Box.Value = AppInfo.CurrentData.SavedCounts.Month
                Me.Value2Box.Value = AppInfo.CurrentData.SavedCounts.Day
                Me.Value3Box.Value = AppInfo.CurrentData.SavedCounts.Hour
                Me.Value4Box.Value = AppInfo.CurrentData.SavedCounts.Minute
                Me.Value5Box.Value = AppInfo.CurrentData.SavedCounts.Second
                Me.Value6Box.Value = AppInfo.CurrentData.SavedCounts.Sequence
            Else
                Dim mdsno As New DataSetComponent
                mdsno.ApplyConnectionStrings()
                ' The six segment values are passed in box order, Value1Box first.
                mdsno.RemapKeys(New String() {CStr(Me.Value1Box.Value), CStr(Me.Value2Box.Value), CStr(Me.Value3Box.Value), CStr(Me.Value4Box.Value), CStr(Me.Value5Box.Value), CStr(Me.Value6Box.Value)})
                mdsno.ConnectAccounts()
            End If
        End If

        ProgressBar.Value = 60
        Me.Validate()
        Me.RecordBindingSource.EndEdit()
        ' Writes the settings row, which is marked Added, through the adapter manager into the new
        ' file.
        Me.AdapterManager.UpdateAll(Me.RecordDataSet)
        ProgressBar.Value = 80

        ' The recent-files list keeps "name,path" entries, the form DocumentForm writes and reads.
        Dim recentEntry As String = IO.Path.GetFileNameWithoutExtension(bookFile) & "," & bookFile
        If SettingsHelper.GetSettings().UsedAccFile Is Nothing Then SettingsHelper.GetSettings().UsedAccFile = New System.Collections.Specialized.StringCollection()
        ' Removing the entry before adding it again keeps a single entry for this path and places
        ' it at the end of the list.
        SettingsHelper.GetSettings().UsedAccFile.Remove(recentEntry)
        Dim counts As New AppInfo.CountRecord
        With counts
            .Year = CInt(Me.TierCountBox.Value)
            .Month = CInt(Me.Value1Box.Value)
            .Day = CInt(Me.Value2Box.Value)
            .Hour = CInt(Me.Value3Box.Value)
            .Minute = CInt(Me.Value4Box.Value)
            .Second = CInt(Me.Value5Box.Value)
            .Sequence = CInt(Me.Value6Box.Value)
        End With
        ' SavedCounts must be set here before Search_XMLTik runs, because the level calculation
        ' reads it.
        With AppInfo.CurrentData
            .Patch = bookFile
            .StartMonth = CInt(MonthBox.Value)
            .CurrentYear = CInt(YearBox.Value)
            .StartYear = CInt(YearBox.Value)
            .CurrentMonth = CInt(MonthBox.Value)
            .SavedCounts = counts
            .SourceUrl = HostBox.Text
            .Enabled = PrintCheck.Checked
            .Tolerance = CDec(Me.RecordDataSet.GetTable31().Rows(0).Item("bgo"))
        End With
        SettingsHelper.GetSettings().UsedAccFile.Add(recentEntry)
        SettingsHelper.GetSettings().Save()
        LedgerReports.WriteLog(ResourceStrings.GetString(2145673175) & AppInfo.CurrentData.AccountName & ResourceStrings.GetString(2145772253) & AppInfo.CurrentData.Code & ResourceStrings.GetString(2145660772) & AppInfo.CurrentData.CurrentYear & ResourceStrings.GetString(2145773616) & AppInfo.CurrentData.StartMonth & "日")
        ' Recomputes the voucher-default rows against the counts stored just above.
        Call Search_XMLTik()
        ProgressBar.Value = 90
        AccessDataImporter.AppendNewRecords()
        ProgressBar.Value = 100
    End Sub

#Region "其 它"
    Private Sub ValueBoxes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Value6Box.ValueChanged, Value5Box.ValueChanged, Value4Box.ValueChanged, Value3Box.ValueChanged, Value2Box.ValueChanged
        valuesChanged = True
    End Sub

    Private Sub YearBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearBox.ValueChanged
        ' Changing the year always resets the start month to 1.
        Me.MonthBox.Value = 1
    End Sub

    Private Sub TierCountBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TierCountBox.ValueChanged
        Dim mdioi As Decimal = Me.TierCountBox.Value
        ' The tier count selects how many of Value4Box to Value6Box are editable, while Value1Box
        ' to Value3Box stay as they are. A value outside 3 to 6 leaves every box as it was.
        Select Case mdioi
            Case 3
                Me.Value4Box.Enabled = False : Me.Value5Box.Enabled = False : Me.Value6Box.Enabled = False
            Case 4
                Me.Value4Box.Enabled = True : Me.Value5Box.Enabled = False : Me.Value6Box.Enabled = False
            Case 5
                Me.Value4Box.Enabled = True : Me.Value5Box.Enabled = True : Me.Value6Box.Enabled = False
            Case 6
                Me.Value4Box.Enabled = True : Me.Value5Box.Enabled = True : Me.Value6Box.Enabled = True
        End Select
    End Sub

    Private Sub MaxYearMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxYearMenuItem.Click
        Me.YearBox.Maximum = 2020
    End Sub

#End Region


#Region "凭证默认"

    ''' <summary>
    ''' Recomputes the derived columns bgw, bgx and bgr for every voucher-default row in the open
    ''' set and writes them back.
    ''' </summary>
    Private Sub Search_XMLTik()
        Dim mk135 As String = "select *from 凭证默认 "
        Dim mdoi As New DataTable
        Using odcs683 As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
            Dim odad135 As New OleDbDataAdapter(mk135, odcs683)
            ' AddWithKey loads the primary key, so Update can match each changed row.
            odad135.MissingSchemaAction = MissingSchemaAction.AddWithKey : odad135.MissingMappingAction = MissingMappingAction.Passthrough
            odad135.Fill(mdoi)

            For Each row As DataRow In mdoi.Rows
                Dim middi0 As String = CStr(row("bgu"))
                ' A null bgv counts as 0, so that row gets bgx True, and bgw is True only if the
                ' looked-up column is null.
                Dim mdikki As Integer = CInt(IIf(row("bgv") Is DBNull.Value, 0, row("bgv")))
                row("bgw") = (row(ResourceStrings.GetString(2145762679)) Is DBNull.Value Or mdikki > 0)    ' 控制
                row("bgx") = (mdikki = 0)               ' 状态
                row("bgr") = Search_Order_Repair(middi0)  ' 序号
            Next

            Me.ItemAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            ' ItemAdapter's connection is pointed at the new file before its update command is
            ' borrowed for this adapter.
            odad135.UpdateCommand = Me.ItemAdapter.EnsureAdapter().UpdateCommand
            odad135.Update(mdoi)
        End Using
    End Sub

    ' 按科目分段长度求出代码所在的级次，不符合任何级次时为 0
    Private Function Search_Order_Repair(ByVal middi0 As String) As Integer
        Dim mhb As Integer = 0
        Dim Number As Integer = 1
        ' Adds segment lengths level by level until the running total equals the code length.
        ' Example: with lengths 4, 2 and 2, a 6-character code gives 4 and then 6, so it returns
        ' level 2, and a 5-character code never matches and returns 0.
        Do
            mhb = mhb + AppInfo.CurrentData.SavedCounts.SegmentLength(Number)
            If middi0.Length = mhb Then
                Return Number
            End If
            Number = Number + 1
        Loop Until Number > 6
        Return 0
    End Function

#End Region

    Private Sub NameBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NameBox.KeyPress
        ' The text becomes the new file's path, so line-feed and carriage-return keys are
        ' discarded.
        If e.KeyChar = Chr(10) Or e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

End Class
