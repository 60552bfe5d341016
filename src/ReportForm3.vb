' Builds ledger reports for one chosen year and writes them out as a series of report sheets. On
' Load, initFrm creates the shared period state (ba_data) and the database handler (m_base).
' RunButton then goes through Start_process to OutputToExcel when ModeCombo index 0 is selected,
' and to OutputOneExcel otherwise. Both routines gather the same named tables into a DataSet, add
' a formula table via BuildFormulaTable, and call the Write* helpers in a fixed order that moves
' TaskProgress through set checkpoints. OutputToExcel writes separate files listed by a
' ReportWriter3 manifest, while OutputOneExcel hands one open FileStream (ts_fs) to every writer.
Imports System.Text.RegularExpressions
Imports Microsoft.Reporting.WinForms

Partial Public NotInheritable Class ReportForm3
    ''' <summary>
    ''' Manifest and log writer for the multi-file export; OutputToExcel creates it and sets it back
    ''' to Nothing at the end. Every helper tests it for Nothing and skips its log line and source
    ''' entry when it is unset, which is how OutputOneExcel runs without a manifest.
    ''' </summary>
    Private writer As ReportWriter3
    ''' <summary>
    ''' Holds the run's period and naming state: SettingsVersion prefixes every output file name,
    ''' SequenceNumber is the chosen year, and Generation and Attempts are the first and last month.
    ''' It is created on Load and refilled at the start of each run, so every helper reads the
    ''' current run's values.
    ''' </summary>
    Private ba_data As ResourceInstaller
    ''' <summary>
    ''' Used on Load to look up m_base by a fixed handler name.
    ''' </summary>
    Private ba_dao As HandlerCatalog
    ''' <summary>
    ''' Database handler opened at the start of each export and closed at the end of a completed
    ''' one. The per-code helpers query it through GetByCode, GetByDate, GetByCategory, GetByKey,
    ''' GetByName and GetByRange while it is open.
    ''' </summary>
    Private m_base As TableAdapterBase

    ''' <summary>
    ''' Output stream shared by the sheet writers through OpenOutput. OutputToExcel resets it to
    ''' Nothing so each writer receives Nothing, while OutputOneExcel points it at the single .xls
    ''' file for the whole run.
    ''' </summary>
    Private ts_fs As System.IO.FileStream = Nothing
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Load handler that prepares what both exports depend on, so it must finish before RunButton
    ''' is used. The year picker is bounded by the first and current accounting years and starts at
    ''' the current one. EnsureFiles runs before any data directory is read, and the layout values
    ''' 235 and 322 are the same ones Start_process sets when a run starts.
    ''' </summary>
    Private Sub initFrm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        With Me
            .YearPicker.Minimum = AppInfo.CurrentData.StartYear
            .YearPicker.Maximum = AppInfo.CurrentData.CurrentYear
            .YearPicker.Value = AppInfo.CurrentData.CurrentYear
            .LogBox.Text = String.Empty
            .RunButton.Enabled = True
            ba_dao = New HandlerCatalog
            ba_data = New ResourceInstaller
            ba_data.EnsureFiles()
            m_base = ba_dao.FindHandler("MsAccess2003")
            FileHelper.CreateDirectory(ResourceStrings.GetString(2145885502), IO.Path.GetTempPath)
            ' The second working directory uses the same stored name that OutputToExcel appends to
            ' the temp path as resultfile.
            FileHelper.CreateDirectory(ResourceStrings.GetString(2145885480), IO.Path.GetTempPath)
            With .ModeCombo
                .Items.Clear()
                ' With DisplayMember set to Key, the combo shows each pair's text. The paired
                ' numbers 0 and 1 match the insertion positions, and Start_process decides by
                ' SelectedIndex, so the order of these Add calls is what selects the export mode.
                .DisplayMember = "Key"
                .Items.Add(New KeyValuePair(Of String, Integer)(ResourceStrings.GetString(2145885530), 0))
                .Items.Add(New KeyValuePair(Of String, Integer)(ResourceStrings.GetString(2145885509), 1))
                ' Defaults to the first mode, the multi-file export.
                .SelectedIndex = 0
            End With
            .LogBox.Height = 235
            .TaskProgress.Top = 322
            ' The link stays hidden until a run finishes and fills in the path to open.
            .OutputLink.Visible = False
        End With
    End Sub
    Private Sub Close_This(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds a combined statement for months 1 to 12 of the chosen year. It takes the column
    ''' layout of one statement and appends every account's statement into it, showing ProgressForm
    ''' while it loops. The three ReportParameter values carry the company name, the year followed
    ''' by year-to-date text, and today's date with the app title. The method then closes
    ''' ProgressForm and shows ReportForm4.
    ''' </summary>
    Private Sub ExportExcelDo(ByVal sender As Object, ByVal e As System.EventArgs)
        '导出excel
        Me.Close()
        ' acct_table supplies the rows to loop over; mArgs is a Hashtable looked up by the same
        ' key text that each account row holds in its code column, giving the DataRecord each
        ' BuildStatement call needs.
        Dim acct_table As DataTable = LedgerReports.QueryTable("account")
        Dim mArgs As Hashtable = LedgerReports.LoadAccountRecords()
        My.Forms.ProgressForm.Show(Me)
        Dim nd As DataTable = LedgerReports.BuildStatement(CType(mArgs(ResourceStrings.GetString(2145882867)), StringJoiner.DataRecord), _
                                   CType(Me.YearPicker.Value, Integer), 1, 12, ResourceStrings.GetString(2145882867), False, False)
        ' Only the column layout of the first statement is kept; its rows are cleared so the loop
        ' can fill nd from the per-account tables.
        nd.Rows.Clear()
        '获取一级的table
        My.Forms.ProgressForm.ProgressBar.Maximum = acct_table.Rows.Count
        For Each tbl_row As DataRow In acct_table.Rows
            ' Same year and month range as above, but keyed by this row's code and with the last
            ' flag True. A Nothing result is skipped but still counts as a progress step.
            Dim tbl As DataTable = LedgerReports.BuildStatement(CType(mArgs(tbl_row(ResourceStrings.GetString(2145774178))), StringJoiner.DataRecord), _
                                   CType(Me.YearPicker.Value, Integer), 1, 12, CStr(tbl_row(ResourceStrings.GetString(2145774178))), False, True)
            If Not tbl Is Nothing Then
                ' CopyToDataTable loads the rows into nd. With LoadOption.PreserveChanges, a row
                ' whose primary key is already in nd keeps nd's current values, and rows without a
                ' key match are added.
                tbl.AsEnumerable.CopyToDataTable(nd, LoadOption.PreserveChanges)
            End If
            My.Forms.ProgressForm.ProgressBar.PerformStep()
        Next
        Dim BSDataSource As New BindingSource()
        BSDataSource.DataSource = nd
        ' VB array bounds are inclusive, so parameters(2) has three slots, indexes 0 to 2, one for
        ' each report parameter below.
        Dim parameters(2) As ReportParameter
        parameters(0) = New ReportParameter("FilterText", "核算单位: " & AppInfo.CurrentData.CompanyName, False)
        ' The year number is followed by the text for "from the start of the year to date".
        parameters(1) = New ReportParameter("prtm_month", Me.YearPicker.Value & "年初至今", False)
        parameters(2) = New ReportParameter("prtm_today", Now.Date & AppInfo.AppTitle, False)
        My.Forms.ProgressForm.Close()
        My.Forms.ReportForm4.Show(Me)
    End Sub
    ''' <summary>
    ''' Click handler for RunButton. The button is disabled for the run so a second click cannot
    ''' start another export while the first is writing; the export routines enable it again at the
    ''' end of a completed run. The log box is taller while a run is in progress, and it shrinks
    ''' back to 211, with the progress bar moved to 302, after whichever path ran.
    ''' </summary>
    Private Sub Start_process(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunButton.Click
        Me.LogBox.Height = 235
        Me.TaskProgress.Top = 322
        Me.RunButton.Enabled = False
        Me.OutputLink.Visible = False
        '1.创建一个Workbook 
        If Me.ModeCombo.SelectedIndex = 0 Then
            OutputToExcel()
        Else
            '导出工作簿
            OutputOneExcel()
        End If
        Me.LogBox.Height = 211
        Me.TaskProgress.Top = 302
    End Sub
    ''' <summary>
    ''' Appends to LogBox. With b_log True the message starts on a new line; with False it continues
    ''' the current line. A step such as Log("querying", True) followed by Log("done", False)
    ''' therefore reads as one line.
    ''' </summary>
    Private Sub Log(ByVal MSG As String, ByVal b_log As Boolean)
        If b_log = True Then
            Me.LogBox.AppendText(vbNewLine & MSG)
        Else
            Me.LogBox.AppendText(MSG)
        End If

    End Sub
    ''' <summary>
    ''' Multi-file export. It verifies the data directory, sets the period on ba_data, and gathers
    ''' up to five named tables into ds. It then opens a ReportWriter3 whose log and XML writers
    ''' stay open while ExportDataSet, WriteSettingsFile, ExportScriptFile and the Write* helpers
    ''' add their entries. The writers are closed before the viewer starts and the project path
    ''' appears in OutputLink. Progress moves through 4, 10, 12 and 14, then through the helpers'
    ''' own values, up to 100.
    ''' </summary>
    Private Sub OutputToExcel()
        Try
            Me.LogBox.Text = String.Empty
            Me.TaskProgress.Value = 0
            Me.TaskProgress.Visible = True
            ' With ts_fs cleared, every OpenOutput(ts_fs) below receives Nothing, so each sheet
            ' goes to its own file rather than into a stream left from a single-file run.
            Me.ts_fs = Nothing
            Log("正在验证日期...", False)
            'Do Verify
            If FileHelper.IsValidDate(ba_data.DataDirectory, ba_data) = True Then
                Log("日期验证成功", False)
                Me.TaskProgress.Value = 4
            Else
                Log("日期验证失败.中止", False)
                Return
            End If
            Dim ds As New DataSet("Report")
            m_base.Open()
            Log("正在查询数据库.", True)
            ' Period rules: the end month defaults to 12 and becomes the current month in the
            ' current year; the start month is the books' start month in the starting year and 1
            ' otherwise. Take books starting in month 4 of year Y, with the current period at
            ' month 7 of year Y+2. Choosing Y gives months 4 to 12, Y+1 gives 1 to 12, and Y+2
            ' gives 1 to 7.
            With ba_data
                ' IsEnabled mirrors the check box and later decides whether the monthly table is
                ' row-filtered.
                .IsEnabled = Me.IncludeCarryCheck.Checked
                .SettingsVersion(AppInfo.CurrentData.CompanyName)
                .Attempts = 12
                .SequenceNumber = CType(Me.YearPicker.Value, Integer)
                .Priority = AppInfo.CurrentData.StartYear
                .Timeout = AppInfo.CurrentData.StartMonth
                If .SequenceNumber = .Priority Then
                    .Generation = ba_data.Timeout
                Else
                    .Generation = 1
                End If
                If .SequenceNumber = AppInfo.CurrentData.CurrentYear Then
                    .Attempts = AppInfo.CurrentData.CurrentMonth
                End If
            End With
            ' Last day of the end month, found with DaysInMonth, so month 2 of a leap year ends on
            ' day 29. Only its year and month reach SetPeriod, passed as a one-month range.
            Dim sub_dt As DateTime = New DateTime(ba_data.SequenceNumber, ba_data.Attempts, _
                                                System.DateTime.DaysInMonth(ba_data.SequenceNumber, ba_data.Attempts))
            BalanceCache.SetPeriod(New AppInfo.DateParts(sub_dt.Year, sub_dt.Month, sub_dt.Month))
            Me.TaskProgress.PerformStep()
            Log("正在获取科目数据", True)
            ' This table's row count becomes sum_two. Its presence and rows decide whether
            ' WriteDataTableSheet and WriteSheetGroups run.
            Dim bal_table As DataTable = m_base.GetRecent()
            If Not bal_table Is Nothing Then
                bal_table.TableName = ResourceStrings.GetString(2145883023)
                ds.Tables.Add(bal_table)
                Log("查询完成", False)
                Me.TaskProgress.Value = 10
            Else
                Log("无数据", False)
            End If
            Log("正在获取期初,期中月份数据", True)
            Dim p_tmp As DataView
            ' Ledger rows for months Generation through Attempts of the chosen year.
            Dim mon_table As DataTable = LedgerReports.BuildLedgerTable(ba_data.SequenceNumber, _
                                                ba_data.Generation, ba_data.Attempts, True)
            ' With the check box ticked, the rows are narrowed by a stored row filter. ToTable
            ' returns a new table holding only the rows visible through the view, and that table
            ' replaces mon_table.
            If ba_data.IsEnabled = True Then
                p_tmp = mon_table.DefaultView
                p_tmp.RowFilter = ResourceStrings.GetString(2145883084)
                mon_table = p_tmp.ToTable
            End If
            ' Each table is renamed before Add because a DataSet rejects two tables with the same
            ' name, and the helpers later find them by these names.
            If Not mon_table Is Nothing Then
                mon_table.TableName = ResourceStrings.GetString(2145882886)
                ds.Tables.Add(mon_table)
                Log("查询完成", False)
                Me.TaskProgress.Value = 10
            Else
                Log("无数据", False)
            End If
            Log("正在复制数据", True)
            ' A copy is needed because one DataTable instance can belong to only one DataSet. The
            ' original drives WriteTableReport and serves as date_table for WriteSheetGroups; the
            ' copy, under its own name, drives WriteBalanceSheet and WriteRegisterRows.
            Dim midt As DataTable = mon_table.Copy
            If Not midt Is Nothing Then
                midt.TableName = ResourceStrings.GetString(2145882963)
                ds.Tables.Add(midt)
                Log("复制完成", False)
                Me.TaskProgress.Value = 12
            Else
                Log("无数据", False)
            End If
            Log("正在查询本年数据", True)
            ' The range runs from day 1 of the start month to the last day of the end month; for
            ' example, start month 4 and end month 12 give day 1 of month 4 to day 31 of month 12.
            ' The dates are turned into text with the current culture's default DateTime format.
            Dim StartDate As New DateTime(ba_data.SequenceNumber, ba_data.Generation, 1)
            Dim EndDate As New DateTime(ba_data.SequenceNumber, ba_data.Attempts, System.DateTime.DaysInMonth(ba_data.SequenceNumber, ba_data.Attempts))
            Dim Filter_txt As String = "total_date between '" & StartDate & "' and '" & EndDate & "'"
            Dim cur_table As DataTable = LedgerReports.QueryTable(Filter_txt)
            If Not cur_table Is Nothing Then
                cur_table.TableName = ResourceStrings.GetString(2145882215)
                ds.Tables.Add(cur_table)
                Log("查询完成", False)
                Me.TaskProgress.Value = 14
            Else
                Log("无数据", False)
            End If
            ' Adds the formula table that WriteGridSheet renders at the end of the run.
            BuildFormulaTable(ds, 14)
            Dim tmp_dir As String = System.IO.Path.GetTempPath()
            ' GetTempPath returns a path ending in a directory separator, so plain concatenation
            ' yields a path inside the temp folder.
            Dim resultfile As String = tmp_dir & ResourceStrings.GetString(2145885480)
            ' The second argument is a path in the data directory, built from SettingsVersion plus
            ' a suffix with the same stored substring removed as in ExportDataSet. resultfile is
            ' passed as the third argument.
            Me.writer = New ReportWriter3(ba_data.DataDirectory, System.IO.Path.Combine(ba_data.DataDirectory, (ba_data.SettingsVersion & ResourceStrings.GetString(2145882515)).Replace(ResourceStrings.GetString(2145772313), String.Empty)), resultfile, ba_data)

            ' Open order matters: the log writer, the XML writer and the root element must all
            ' exist before any helper calls WriteLogLine or WriteSourceEntry. They are closed in
            ' matching order after the last sheet.
            writer.OpenLogWriter()
            writer.OpenXmlWriter()
            Me.writer.WriteXmlRootStart()
            ' ExportDataSet runs while writer is set, so the data file it produces is logged and
            ' listed in the manifest.
            Me.ExportDataSet(ds)
            Log("正在统计科目数据", True)
            Me.TaskProgress.Value = 14
            Call WriteSettingsFile()
            Call ExportScriptFile(ds)
            ' These are the row counts of six named tables, passed to every sheet writer. A table
            ' not in ds leaves its counter at 0, because DataSet.Tables(name) returns Nothing for
            ' an unknown name instead of throwing.
            Dim allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four As Integer
            allTotal = 0
            tbl_lb_total = 0
            sum_one = 0
            sum_two = 0
            sum_three = 0
            sum_four = 0
            ' "X Is Nothing = False" parses as (X Is Nothing) = False, which is the same test as
            ' IsNot Nothing.
            If ds.Tables(ResourceStrings.GetString(2145882530)) Is Nothing = False Then
                allTotal = ds.Tables(ResourceStrings.GetString(2145882530)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882591)) Is Nothing = False Then
                tbl_lb_total = ds.Tables(ResourceStrings.GetString(2145882591)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882571)) Is Nothing = False Then
                sum_one = ds.Tables(ResourceStrings.GetString(2145882571)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145883023)) Is Nothing = False Then
                sum_two = ds.Tables(ResourceStrings.GetString(2145883023)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882963)) Is Nothing = False Then
                sum_three = ds.Tables(ResourceStrings.GetString(2145882963)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882215)) Is Nothing = False Then
                sum_four = ds.Tables(ResourceStrings.GetString(2145882215)).Rows.Count
            End If

            ' Sheets for a table are written when the table exists and has rows. The order of
            ' these calls sets the order of the manifest entries and of the progress values each
            ' helper sets.
            If ds.Tables(ResourceStrings.GetString(2145883023)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145883023)).Rows.Count > 0 Then
                Call WriteDataTableSheet(ds.Tables(ResourceStrings.GetString(2145883023)), allTotal, _
                                 tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Call WriteSheetGroups(ds.Tables(ResourceStrings.GetString(2145883023)), ds.Tables(ResourceStrings.GetString(2145882886)), _
                                       allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            ' Unlike the other sheet calls, WriteTableReport runs without a row check.
            Call WriteTableReport(ds.Tables(ResourceStrings.GetString(2145882886)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            If ds.Tables(ResourceStrings.GetString(2145882963)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145882963)).Rows.Count > 0 Then
                Call WriteBalanceSheet(ds.Tables(ResourceStrings.GetString(2145882963)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Call WriteRegisterRows(ds.Tables(ResourceStrings.GetString(2145882963)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            If ds.Tables(ResourceStrings.GetString(2145882215)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145882215)).Rows.Count > 0 Then
                Call WriteReport5Sheet(ds.Tables(ResourceStrings.GetString(2145882215)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Call WriteCarryRows(ds.Tables(ResourceStrings.GetString(2145882215)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            If ds.Tables(ResourceStrings.GetString(2145882616)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145882616)).Rows.Count > 0 Then
                Call WriteGridSheet(ds.Tables(ResourceStrings.GetString(2145882616)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            Log("任务已完成", True)
            ' The log, the XML element and the XML writer are closed before WriteEmptyReport and
            ' RunViewerProcess, so the viewer starts after those writers are finished.
            Call writer.CloseLog()
            Call writer.EndXmlElement()
            Call writer.CloseXmlWriter()
            Call writer.WriteEmptyReport()
            Call writer.RunViewerProcess()
            ' Clicking the link later opens this project path through OutputLink_LinkClicked.
            Me.OutputLink.Text = Me.writer.GetProjectFilePath()
            ' Clearing writer makes later helper calls, such as those of a following single-file
            ' run, skip their manifest writes.
            Me.writer = Nothing
            Me.TaskProgress.Value = 100
            Me.RunButton.Enabled = True
            Me.TaskProgress.Visible = False
            Me.OutputLink.Visible = True
            Me.m_base.Close()
        Catch ex As Exception
            Log("导出excel出错:" & ex.Message, True)
        End Try

    End Sub

    ''' <summary>
    ''' Single-file export. It uses the same validation, period setup and table gathering as
    ''' OutputToExcel, but every sheet writer receives the one FileStream opened in ts_fs. All
    ''' sheets therefore go into a single .xls named from SettingsVersion and the year.
    ''' WriteSettingsFile, ExportScriptFile and the ReportWriter3 steps are not part of this path.
    ''' </summary>
    Private Sub OutputOneExcel()
        Try
            Me.LogBox.Text = String.Empty
            Me.TaskProgress.Value = 0
            Me.TaskProgress.Visible = True
            Log("正在验证日期...", False)
            'Do Verify
            If FileHelper.IsValidDate(ba_data.DataDirectory, ba_data) = True Then
                Log("日期验证成功", False)
                Me.TaskProgress.Value = 4
            Else
                Log("日期验证失败.中止", False)
                Return
            End If
            Dim ds As New DataSet("Report")
            m_base.Open()
            Log("正在查询数据库.", True)
            With ba_data
                .IsEnabled = Me.IncludeCarryCheck.Checked
                .SettingsVersion(AppInfo.CurrentData.CompanyName)
                .Attempts = 12
                .SequenceNumber = CType(Me.YearPicker.Value, Integer)
                .Priority = AppInfo.CurrentData.StartYear
                .Timeout = AppInfo.CurrentData.StartMonth
                If .SequenceNumber = .Priority Then
                    .Generation = ba_data.Timeout
                Else
                    .Generation = 1
                End If
                If .SequenceNumber = AppInfo.CurrentData.CurrentYear Then
                    .Attempts = AppInfo.CurrentData.CurrentMonth
                End If
            End With
            Dim sub_dt As DateTime = New DateTime(ba_data.SequenceNumber, ba_data.Attempts, _
                                                System.DateTime.DaysInMonth(ba_data.SequenceNumber, ba_data.Attempts))
            BalanceCache.SetPeriod(New AppInfo.DateParts(sub_dt.Year, sub_dt.Month, sub_dt.Month))
            ' The file name is SettingsVersion with the stored substring removed, followed by the
            ' year digits and .xls. It is placed in the directory that contains
            ' AppInfo.CurrentData.Patch. FileMode.Create overwrites an existing file of that name.
            Dim dtdt As String = IO.Path.Combine(IO.Path.GetDirectoryName(AppInfo.CurrentData.Patch), ba_data.SettingsVersion.Replace(ResourceStrings.GetString(2145772313), String.Empty) & ba_data.SequenceNumber & ".xls")
            ' FileShare.None keeps the file locked against any other open until ts_fs.Close after
            ' the last sheet, or in the Catch when the run fails.
            Me.ts_fs = System.IO.File.Open(dtdt, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
            Me.TaskProgress.PerformStep()
            Log("正在获取科目数据", True)
            Dim bal_table As DataTable = m_base.GetRecent()
            If Not bal_table Is Nothing Then
                bal_table.TableName = ResourceStrings.GetString(2145883023)
                ds.Tables.Add(bal_table)
                Log("查询完成", False)
                Me.TaskProgress.Value = 10
            Else
                Log("无数据", False)
            End If
            Log("正在获取期初,期中月份数据", True)
            Dim p_tmp As DataView
            Dim mon_table As DataTable = LedgerReports.BuildLedgerTable(ba_data.SequenceNumber, _
                                                ba_data.Generation, ba_data.Attempts, True)
            If ba_data.IsEnabled = True Then
                p_tmp = mon_table.DefaultView
                p_tmp.RowFilter = ResourceStrings.GetString(2145883084)
                mon_table = p_tmp.ToTable
            End If
            If Not mon_table Is Nothing Then
                mon_table.TableName = ResourceStrings.GetString(2145882886)
                ds.Tables.Add(mon_table)
                Log("查询完成", False)
                Me.TaskProgress.Value = 10
            Else
                Log("无数据", False)
            End If
            Log("正在复制数据", True)
            Dim midt As DataTable = mon_table.Copy
            If Not midt Is Nothing Then
                midt.TableName = ResourceStrings.GetString(2145882963)
                ds.Tables.Add(midt)
                Log("复制完成", False)
                Me.TaskProgress.Value = 12
            Else
                Log("无数据", False)
            End If
            Log("正在查询本年数据", True)
            Dim StartDate As New DateTime(ba_data.SequenceNumber, ba_data.Generation, 1)
            Dim EndDate As New DateTime(ba_data.SequenceNumber, ba_data.Attempts, System.DateTime.DaysInMonth(ba_data.SequenceNumber, ba_data.Attempts))
            Dim Filter_txt As String = "total_date between '" & StartDate & "' and '" & EndDate & "'"
            Dim cur_table As DataTable = LedgerReports.QueryTable(Filter_txt)

            If Not cur_table Is Nothing Then
                cur_table.TableName = ResourceStrings.GetString(2145882215)
                ds.Tables.Add(cur_table)
                Log("查询完成", False)
                Me.TaskProgress.Value = 14
            Else
                Log("无数据", False)
            End If
            ' Builds the same formula table as the multi-file path, so WriteGridSheet at the end
            ' has its data.
            BuildFormulaTable(ds, 14)
            ' Here ExportDataSet writes into ts_fs, and with writer unset it adds no manifest
            ' entries.
            Call ExportDataSet(ds)
            Log("正在统计科目数据", True)
            Me.TaskProgress.Value = 14

            Dim allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four As Integer
            allTotal = 0
            tbl_lb_total = 0
            sum_one = 0
            sum_two = 0
            sum_three = 0
            sum_four = 0
            If ds.Tables(ResourceStrings.GetString(2145882530)) Is Nothing = False Then
                allTotal = ds.Tables(ResourceStrings.GetString(2145882530)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882591)) Is Nothing = False Then
                tbl_lb_total = ds.Tables(ResourceStrings.GetString(2145882591)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882571)) Is Nothing = False Then
                sum_one = ds.Tables(ResourceStrings.GetString(2145882571)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145883023)) Is Nothing = False Then
                sum_two = ds.Tables(ResourceStrings.GetString(2145883023)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882963)) Is Nothing = False Then
                sum_three = ds.Tables(ResourceStrings.GetString(2145882963)).Rows.Count
            End If
            If ds.Tables(ResourceStrings.GetString(2145882215)) Is Nothing = False Then
                sum_four = ds.Tables(ResourceStrings.GetString(2145882215)).Rows.Count
            End If

            If ds.Tables(ResourceStrings.GetString(2145883023)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145883023)).Rows.Count > 0 Then
                Call WriteDataTableSheet(ds.Tables(ResourceStrings.GetString(2145883023)), allTotal, _
                                 tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Call WriteSheetGroups(ds.Tables(ResourceStrings.GetString(2145883023)), ds.Tables(ResourceStrings.GetString(2145882886)), _
                                       allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            Call WriteTableReport(ds.Tables(ResourceStrings.GetString(2145882886)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            If ds.Tables(ResourceStrings.GetString(2145882963)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145882963)).Rows.Count > 0 Then
                Call WriteBalanceSheet(ds.Tables(ResourceStrings.GetString(2145882963)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Call WriteRegisterRows(ds.Tables(ResourceStrings.GetString(2145882963)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            If ds.Tables(ResourceStrings.GetString(2145882215)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145882215)).Rows.Count > 0 Then
                Call WriteReport5Sheet(ds.Tables(ResourceStrings.GetString(2145882215)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Call WriteCarryRows(ds.Tables(ResourceStrings.GetString(2145882215)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            If ds.Tables(ResourceStrings.GetString(2145882616)) IsNot Nothing AndAlso ds.Tables(ResourceStrings.GetString(2145882616)).Rows.Count > 0 Then
                Call WriteGridSheet(ds.Tables(ResourceStrings.GetString(2145882616)), allTotal, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End If
            ' The stream is closed once the last sheet has been written into it, before the link
            ' shows the file's path.
            Me.ts_fs.Close()
            Log("任务已完成", True)
            Me.OutputLink.Text = dtdt
            Me.TaskProgress.Value = 100
            Me.RunButton.Enabled = True
            Me.TaskProgress.Visible = False
            Me.OutputLink.Visible = True
            Me.m_base.Close()

        Catch ex As Exception
            ' ts_fs can still be Nothing if the failure came before File.Open, hence the test.
            If Me.ts_fs IsNot Nothing Then Me.ts_fs.Close()
            Log("导出excel出错:" & ex.Message, True)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the formula table, a six-column string table whose rows are laid out as consecutive
    ''' sheet rows. Each Rows.Add is followed by rowIndex += 1, so rowIndex holds the 1-based row
    ''' number the next row will get. startRow marks where the current section began, letting each
    ''' section's total row reference rows startRow to rowIndex - 1. Sections come from database
    ''' queries, two evaluated settings expressions spread over years, fixed rows, and a numbered
    ''' block built around three selected codes.
    ''' </summary>
    Private Sub BuildFormulaTable(ByRef ds As DataSet, ByVal progress As Integer)
        Log(ResourceStrings.GetString(2145882433), True)
        Dim rowIndex As Long
        Dim formulaTable As New DataTable() With {.TableName = ResourceStrings.GetString(2145882616)}
        Dim startRow As Long
        Dim query As DataTable
        Dim sql As String
        Dim currentValues, priorValues As Hashtable
        Dim extraCount As Short
        Dim keyIndex As Integer
        Dim yearValue As Long
        Dim monthValue As Long
        Dim period As AppInfo.PreviousPeriod
        Dim currentBalance, tempBalance, priorBalance As Decimal
        Dim firstCode, secondCode, thirdCode As String
        Dim sumFormula As String
        Dim columns As DataColumn() = {New DataColumn(ResourceStrings.GetString(2145777028), GetType(String)), _
                                       New DataColumn(ResourceStrings.GetString(2145777115), GetType(String)), _
                                       New DataColumn(ResourceStrings.GetString(2145772192), GetType(String)), _
                                       New DataColumn(ResourceStrings.GetString(2145772245), GetType(String)), _
                                       New DataColumn(ResourceStrings.GetString(2145776906), GetType(String)), _
                                       New DataColumn(ResourceStrings.GetString(2145776937), GetType(String))}
        ' Every Rows.Add below passes six values in the column order defined here.
        formulaTable.Columns.AddRange(columns)
        sql = ResourceStrings.GetString(2145882478)
        query = LedgerReports.QueryTable(sql)
        ' Rows start at 1, matching the 1-based row numbers written into the formula text.
        rowIndex = 1
        startRow = 1
        If query.Rows.Count > 0 Then
            For Each item As Object In query.Rows
                ' Each account row holds the name, the code wrapped in the same prefix and suffix
                ' in both amount columns, the row number joined to itself, a fixed type marker,
                ' and the code. At row 3, for example, the fourth column is the prefix, 3, the
                ' separator and 3.
                formulaTable.Rows.Add(item(ResourceStrings.GetString(2145699010)), _
                    ResourceStrings.GetString(2145883661) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145883704), _
                    ResourceStrings.GetString(2145883661) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145883704), _
                    ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
                    ResourceStrings.GetString(2145883685), _
                    item(ResourceStrings.GetString(2145774178)))
                rowIndex += 1
            Next
            ' Section total: with five accounts on rows 1 to 5, this row is built from 1 and 5 and
            ' lands on row 6. When the query returns no rows, no total is added and the next
            ' section starts at row 1.
            formulaTable.Rows.Add(ResourceStrings.GetString(2145897696), _
                ResourceStrings.GetString(2145883732) & startRow & ResourceStrings.GetString(2145883713) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883774) & startRow & ResourceStrings.GetString(2145883755) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883744) & startRow & ResourceStrings.GetString(2145884061) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883685), _
                ResourceStrings.GetString(2145766824))
            rowIndex += 1
        End If
        startRow = rowIndex
        ' PreviousPeriod built from the starting year; only its Year is read below, as the lower
        ' bound of the two year loops.
        Dim startPeriod As New AppInfo.PreviousPeriod(AppInfo.CurrentData.StartYear)
        Dim lagTable As DataTable = LedgerReports.BuildLagTable(ba_data.SequenceNumber, ba_data.Generation, ba_data.Attempts, True)
        Dim codeA As String = String.Empty
        Dim codeB As String = String.Empty
        Dim settingsTable As DataTable = LedgerReports.QueryTable(ResourceStrings.GetString(2145756864))
        ' The first settings row whose trimmed type matches supplies the two expressions; Exit For
        ' keeps that first match.
        For Each settingRow As DataRow In settingsTable.Rows
            With settingRow
                If .Item(ResourceStrings.GetString(2145776906)).ToString().Trim() = ResourceStrings.GetString(2145756740) Then
                    codeA = CStr(.Item(ResourceStrings.GetString(2145772192)))
                    codeB = CStr(.Item(ResourceStrings.GetString(2145772245)))
                    Exit For
                End If
            End With
        Next
        Dim evaluator As New FormulaEvaluator()
        ' The evaluator's result is turned into text, parsed as Double, and converted to Decimal.
        currentBalance = CDec(Double.Parse(CStr(evaluator.Evaluate(codeA))))
        currentValues = New Hashtable()
        keyIndex = 1
        tempBalance = currentBalance
        ' Spreads the evaluated balance back over the years, newest first, from the chosen year
        ' down to the year before the starting year; chosen year Y and start year S give Y - S + 2
        ' entries. Each entry is that year's sum while the balance stays positive, otherwise what
        ' was left of the balance (0 once it is used up). A balance of 100 with yearly sums 30, 50
        ' and 40 gives entries 30, 50 and 20, then 0 for any older year.
        For yearIndex As Integer = ba_data.SequenceNumber To startPeriod.Year - 1 Step -1
            tempBalance = CDec(IIf(currentBalance > 0, currentBalance, 0))
            ' Compute returns DBNull when no row matches the year filter, and that is counted as 0
            ' both in the balance and in the stored entry.
            Dim yearSum As Object = lagTable.Compute(ResourceStrings.GetString(2145884042) & yearIndex & ResourceStrings.GetString(2145884038), ResourceStrings.GetString(2145884095))
            currentBalance = CDec(currentBalance - IIf(IsDBNull(yearSum), 0, yearSum))
            currentValues.Add(keyIndex, IIf(currentBalance > 0, IIf(IsDBNull(yearSum), 0, yearSum), tempBalance))
            keyIndex += 1
        Next
        priorBalance = CDec(Double.Parse(CStr(evaluator.Evaluate(codeB))))
        priorValues = New Hashtable()
        keyIndex = 1
        tempBalance = priorBalance
        ' The same spreading for the second expression, starting one year earlier, so it has one
        ' entry fewer than currentValues; with Y equal to S it has a single entry.
        For yearIndex As Integer = ba_data.SequenceNumber - 1 To startPeriod.Year - 1 Step -1
            tempBalance = CDec(IIf(priorBalance > 0, priorBalance, 0))
            Dim yearSum As Object = lagTable.Compute(ResourceStrings.GetString(2145884042) & yearIndex & ResourceStrings.GetString(2145884038), ResourceStrings.GetString(2145884095))
            priorBalance = CDec(priorBalance - IIf(IsDBNull(yearSum), 0, yearSum))
            priorValues.Add(keyIndex, IIf(priorBalance > 0, IIf(IsDBNull(yearSum), 0, yearSum), tempBalance))
            keyIndex += 1
        Next
        ' The four fixed rows read keys 1 to 4. A key missing because fewer years were spread
        ' falls back to a fixed text instead of a value.
        formulaTable.Rows.Add(ResourceStrings.GetString(2145884116), _
            IIf(currentValues.Contains(1), ResourceStrings.GetString(2145884157) & currentValues(1), ResourceStrings.GetString(2145884149)), _
            IIf(priorValues.Contains(1), ResourceStrings.GetString(2145884157) & priorValues(1), ResourceStrings.GetString(2145884149)), _
            String.Empty, ResourceStrings.GetString(2145884130), ResourceStrings.GetString(2145756630))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883933), _
            IIf(currentValues.Contains(2), ResourceStrings.GetString(2145884157) & currentValues(2), ResourceStrings.GetString(2145884149)), _
            IIf(priorValues.Contains(2), ResourceStrings.GetString(2145884157) & priorValues(2), ResourceStrings.GetString(2145884149)), _
            String.Empty, ResourceStrings.GetString(2145884130), ResourceStrings.GetString(2145756630))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883960), _
            IIf(currentValues.Contains(3), ResourceStrings.GetString(2145884157) & currentValues(3), ResourceStrings.GetString(2145884149)), _
            IIf(priorValues.Contains(3), ResourceStrings.GetString(2145884157) & priorValues(3), ResourceStrings.GetString(2145884149)), _
            String.Empty, ResourceStrings.GetString(2145884130), ResourceStrings.GetString(2145756630))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883943), _
            IIf(currentValues.Contains(4), ResourceStrings.GetString(2145884157) & currentValues(4), ResourceStrings.GetString(2145884149)), _
            IIf(priorValues.Contains(4), ResourceStrings.GetString(2145884157) & priorValues(4), ResourceStrings.GetString(2145884149)), _
            String.Empty, ResourceStrings.GetString(2145884130), ResourceStrings.GetString(2145756630))
        rowIndex += 1
        ' Total of the four rows above, from startRow to rowIndex - 1.
        formulaTable.Rows.Add(ResourceStrings.GetString(2145897696), _
            ResourceStrings.GetString(2145883732) & startRow & ResourceStrings.GetString(2145883713) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
            ResourceStrings.GetString(2145883774) & startRow & ResourceStrings.GetString(2145883755) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
            String.Empty, ResourceStrings.GetString(2145884130), ResourceStrings.GetString(2145883990))
        rowIndex += 1
        startRow = rowIndex
        ' Five fixed rows whose third and fourth columns reference their own row number.
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883982), ResourceStrings.GetString(2145884031), _
            ResourceStrings.GetString(2145883703) & rowIndex, _
            ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
            ResourceStrings.GetString(2145884002), ResourceStrings.GetString(2145883289))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883284), ResourceStrings.GetString(2145883269), _
            ResourceStrings.GetString(2145883703) & rowIndex, _
            ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
            ResourceStrings.GetString(2145884002), ResourceStrings.GetString(2145883304))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883303), ResourceStrings.GetString(2145883338), _
            ResourceStrings.GetString(2145883703) & rowIndex, _
            ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
            ResourceStrings.GetString(2145884002), ResourceStrings.GetString(2145883385))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883380), ResourceStrings.GetString(2145883163), _
            ResourceStrings.GetString(2145883703) & rowIndex, _
            ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
            ResourceStrings.GetString(2145884002), ResourceStrings.GetString(2145883150))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145883141), ResourceStrings.GetString(2145883170), _
            ResourceStrings.GetString(2145883703) & rowIndex, _
            ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
            ResourceStrings.GetString(2145884002), ResourceStrings.GetString(2145883217))
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145897696), _
            ResourceStrings.GetString(2145883732) & startRow & ResourceStrings.GetString(2145883713) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
            ResourceStrings.GetString(2145883774) & startRow & ResourceStrings.GetString(2145883755) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
            ResourceStrings.GetString(2145883744) & startRow & ResourceStrings.GetString(2145884061) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
            ResourceStrings.GetString(2145884002), ResourceStrings.GetString(2145883212))
        rowIndex += 1
        ' The query text joins the chosen year and end month, the period that PreviousPeriod gives
        ' for that year, and the configured account and balance field names.
        yearValue = ba_data.SequenceNumber
        monthValue = ba_data.Attempts
        period = New AppInfo.PreviousPeriod(CInt(yearValue))
        sql = ResourceStrings.GetString(2145883204) & yearValue & ResourceStrings.GetString(2145773616) & monthValue & ResourceStrings.GetString(2145883406) & AppInfo.CurrentData.AccountField & _
            ResourceStrings.GetString(2145894469) & period.Year & ResourceStrings.GetString(2145684823) & period.Month & ResourceStrings.GetString(2145872423) & AppInfo.CurrentData.AccountField & _
            ResourceStrings.GetString(2145872686) & yearValue & ResourceStrings.GetString(2145881674) & monthValue & ResourceStrings.GetString(2145872716) & AppInfo.CurrentData.AccountField & _
            ResourceStrings.GetString(2145894469) & period.Year & ResourceStrings.GetString(2145684823) & period.Month & ResourceStrings.GetString(2145871893) & AppInfo.CurrentData.AccountField & _
            ResourceStrings.GetString(2145872686) & yearValue & ResourceStrings.GetString(2145881674) & monthValue & ResourceStrings.GetString(2145872381) & AppInfo.CurrentData.BalanceField & _
            ResourceStrings.GetString(2145894469) & period.Year & ResourceStrings.GetString(2145684823) & period.Month & ResourceStrings.GetString(2145873504) & AppInfo.CurrentData.BalanceField & _
            ResourceStrings.GetString(2145873750) & yearValue & ResourceStrings.GetString(2145881674) & monthValue & ResourceStrings.GetString(2145873035) & monthValue & _
            ResourceStrings.GetString(2145873312) & AppInfo.CurrentData.BalanceField & ResourceStrings.GetString(2145872686) & yearValue & ResourceStrings.GetString(2145873392)
        query = LedgerReports.QueryTable(sql)
        startRow = rowIndex
        ' When the query has rows, each becomes a row with both amounts prefixed, followed by a
        ' total. Otherwise a second query, sized by the combined length of the first two code
        ' segments, supplies rows whose second amount is a fixed text, and the total's third
        ' column uses the balance field.
        If query.Rows.Count > 0 Then
            For Each item As Object In query.Rows
                formulaTable.Rows.Add(item(ResourceStrings.GetString(2145699010)), _
                    ResourceStrings.GetString(2145884157) & item(ResourceStrings.GetString(2145870549)), _
                    ResourceStrings.GetString(2145884157) & item(ResourceStrings.GetString(2145870533)), _
                    ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
                    ResourceStrings.GetString(2145870581), _
                    item(ResourceStrings.GetString(2145774178)))
                rowIndex += 1
            Next
            formulaTable.Rows.Add(ResourceStrings.GetString(2145897696), _
                ResourceStrings.GetString(2145883732) & startRow & ResourceStrings.GetString(2145883713) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883774) & startRow & ResourceStrings.GetString(2145883755) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883744) & startRow & ResourceStrings.GetString(2145884061) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145870581), ResourceStrings.GetString(2145870564))
            rowIndex += 1
        Else
            sql = ResourceStrings.GetString(2145870365) & AppInfo.CurrentData.AccountField & ResourceStrings.GetString(2145870728) & _
                (AppInfo.CurrentData.SavedCounts.SegmentLength(1) + AppInfo.CurrentData.SavedCounts.SegmentLength(2)) & ResourceStrings.GetString(2145879092)
            query = LedgerReports.QueryTable(sql)
            For Each item As Object In query.Rows
                formulaTable.Rows.Add(item(ResourceStrings.GetString(2145699010)), _
                    ResourceStrings.GetString(2145883661) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145883704), _
                    ResourceStrings.GetString(2145884149), _
                    ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
                    ResourceStrings.GetString(2145870581), _
                    item(ResourceStrings.GetString(2145774178)))
                rowIndex += 1
            Next
            formulaTable.Rows.Add(ResourceStrings.GetString(2145897696), _
                ResourceStrings.GetString(2145883732) & startRow & ResourceStrings.GetString(2145883713) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883661) & AppInfo.CurrentData.BalanceField & ResourceStrings.GetString(2145883704), _
                ResourceStrings.GetString(2145883703) & rowIndex & ResourceStrings.GetString(2145883692) & rowIndex, _
                ResourceStrings.GetString(2145870581), ResourceStrings.GetString(2145870564))
            rowIndex += 1
        End If
        ' Two further sections follow; each is added with its total only when its query returns
        ' rows, and their fourth column is left empty.
        sql = ResourceStrings.GetString(2145870766)
        query = LedgerReports.QueryTable(sql)
        startRow = rowIndex
        If query.Rows.Count > 0 Then
            For Each item As Object In query.Rows
                formulaTable.Rows.Add(item(ResourceStrings.GetString(2145699010)), _
                    ResourceStrings.GetString(2145883661) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145883704), _
                    ResourceStrings.GetString(2145870669) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145766860), _
                    String.Empty, _
                    ResourceStrings.GetString(2145756955), _
                    item(ResourceStrings.GetString(2145774178)))
                rowIndex += 1
            Next
            formulaTable.Rows.Add(ResourceStrings.GetString(2145897696), _
                ResourceStrings.GetString(2145883732) & startRow & ResourceStrings.GetString(2145883713) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883774) & startRow & ResourceStrings.GetString(2145883755) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                String.Empty, ResourceStrings.GetString(2145756955), ResourceStrings.GetString(2145870712))
            rowIndex += 1
        End If
        sql = ResourceStrings.GetString(2145870705) & (AppInfo.CurrentData.SavedCounts.SegmentLength(1) + AppInfo.CurrentData.SavedCounts.SegmentLength(2)) & ResourceStrings.GetString(2145879092)
        query = LedgerReports.QueryTable(sql)
        startRow = rowIndex
        If query.Rows.Count > 0 Then
            For Each item As Object In query.Rows
                formulaTable.Rows.Add(item(ResourceStrings.GetString(2145699010)), _
                    ResourceStrings.GetString(2145883661) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145883704), _
                    ResourceStrings.GetString(2145870669) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145766860), _
                    String.Empty, _
                    ResourceStrings.GetString(2145870078), _
                    item(ResourceStrings.GetString(2145774178)))
                rowIndex += 1
            Next
            formulaTable.Rows.Add(ResourceStrings.GetString(2145897696), _
                ResourceStrings.GetString(2145883732) & startRow & ResourceStrings.GetString(2145883713) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                ResourceStrings.GetString(2145883774) & startRow & ResourceStrings.GetString(2145883755) & (rowIndex - 1) & ResourceStrings.GetString(2145766860), _
                String.Empty, ResourceStrings.GetString(2145870078), ResourceStrings.GetString(2145870712))
            rowIndex += 1
        End If
        firstCode = String.Empty
        secondCode = String.Empty
        thirdCode = String.Empty
        ' One query supplies both the three selected codes and the rows of the numbered block.
        ' Type 108 sets firstCode; 111 and 112 set the second and third codes when StandardType is
        ' 2, and 114 and 118 do so when StandardType is 1. A later row with the same type
        ' overwrites an earlier one.
        sql = ResourceStrings.GetString(2145870057) & (AppInfo.CurrentData.SavedCounts.SegmentLength(1) + AppInfo.CurrentData.SavedCounts.SegmentLength(2)) & ResourceStrings.GetString(2145879092)
        query = LedgerReports.QueryTable(sql)
        For Each codeRow As DataRow In query.Rows
            Select Case codeRow(ResourceStrings.GetString(2145774839))
                Case 108
                    firstCode = CStr(codeRow(ResourceStrings.GetString(2145774178)))
                Case 111
                    If AppInfo.CurrentData.StandardType = 2 Then
                        secondCode = CStr(codeRow(ResourceStrings.GetString(2145774178)))
                    End If
                Case 112
                    If AppInfo.CurrentData.StandardType = 2 Then
                        thirdCode = CStr(codeRow(ResourceStrings.GetString(2145774178)))
                    End If
                Case 114
                    If AppInfo.CurrentData.StandardType = 1 Then
                        secondCode = CStr(codeRow(ResourceStrings.GetString(2145774178)))
                    End If
                Case 118
                    If AppInfo.CurrentData.StandardType = 1 Then
                        thirdCode = CStr(codeRow(ResourceStrings.GetString(2145774178)))
                    End If
            End Select
        Next
        startRow = rowIndex
        ' Four fixed rows, where the fourth sums the first three by row number. Starting at row
        ' 40, it references 40, 41 and 42 and itself sits on row 43.
        formulaTable.Rows.Add(ResourceStrings.GetString(2145869920), ResourceStrings.GetString(2145766832), ResourceStrings.GetString(2145870225), _
            String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145870295), ResourceStrings.GetString(2145766824), _
            ResourceStrings.GetString(2145870332) & AppInfo.CurrentData.TaxRateText & ResourceStrings.GetString(2145870315), _
            String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145870104), ResourceStrings.GetString(2145766816), _
            ResourceStrings.GetString(2145870091) & firstCode & ResourceStrings.GetString(2145870087), _
            String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
        rowIndex += 1
        formulaTable.Rows.Add(ResourceStrings.GetString(2145870128), ResourceStrings.GetString(2145883990), _
            ResourceStrings.GetString(2145870169) & startRow & ResourceStrings.GetString(2145870166) & (startRow + 1) & ResourceStrings.GetString(2145870166) & (startRow + 2), _
            String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
        rowIndex += 1
        extraCount = 0
        ' The running sum starts with that fourth row, which is row startRow + 3.
        sumFormula = ResourceStrings.GetString(2145870169) & (startRow + 3)
        startRow = rowIndex
        If query.Rows.Count > 0 Then
            For Each item As Object In query.Rows
                Dim code As Object = item(ResourceStrings.GetString(2145774178))
                ' Codes already used as firstCode, secondCode or thirdCode are left out. Every
                ' other code gets the next number from 5 upward, and its row number is appended to
                ' sumFormula. Continuing the example, two such codes take rows 44 and 45, numbered
                ' 5 and 6, and sumFormula then refers to 43, 44 and 45.
                If Not (code = firstCode OrElse code = secondCode OrElse code = thirdCode) Then
                    formulaTable.Rows.Add(item(ResourceStrings.GetString(2145699010)), _
                        5 + extraCount, _
                        ResourceStrings.GetString(2145870159) & item(ResourceStrings.GetString(2145774178)) & ResourceStrings.GetString(2145870087), _
                        String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
                    rowIndex += 1
                    extraCount += 1S
                    sumFormula = sumFormula & ResourceStrings.GetString(2145883692) & (startRow + extraCount - 1)
                End If
            Next
        End If
        ' Sum row placed right after the extra codes; in the example it is row 46, numbered 7.
        formulaTable.Rows.Add(ResourceStrings.GetString(2145870203), 5 + extraCount, sumFormula, _
            String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
        rowIndex += 1
        ' Row for secondCode; in the example it is row 47, numbered 8.
        formulaTable.Rows.Add(ResourceStrings.GetString(2145871514), 5 + extraCount + 1, _
            ResourceStrings.GetString(2145870159) & secondCode & ResourceStrings.GetString(2145870087), _
            String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
        rowIndex += 1
        ' Combines the sum row (startRow + extraCount) with the secondCode row after it. In the
        ' example these are rows 46 and 47, and this row lands on row 48, numbered 9.
        formulaTable.Rows.Add(ResourceStrings.GetString(2145871497), 5 + extraCount + 2, _
            ResourceStrings.GetString(2145870169) & (startRow + extraCount) & ResourceStrings.GetString(2145883692) & (startRow + extraCount + 1), _
            String.Empty, ResourceStrings.GetString(2145870244), String.Empty)
        rowIndex += 1
        If formulaTable IsNot Nothing Then
            formulaTable.TableName = ResourceStrings.GetString(2145882616)
            ' Added under the name that both export routines check before calling WriteGridSheet.
            ds.Tables.Add(formulaTable)
            Log("查询完成", False)
            Me.TaskProgress.Value = 14
        Else
            Log("无数据", False)
        End If
    End Sub
    ''' <summary>
    ''' Writes the whole DataSet through DataSetReportWriter to a file in the data directory named
    ''' from SettingsVersion and a suffix. It hands the writer ts_fs, which is Nothing in the
    ''' multi-file run and the open .xls in the single-file run. When writer is set, the file path
    ''' is logged and listed with -1 as the last argument.
    ''' </summary>
    Private Sub ExportDataSet(ByVal t_dataset As DataSet)
        Dim obj As New DataSetReportWriter
        ' The same name feeds SetFileName and the logged path, so both refer to one file. The
        ' .Replace strips a stored substring from the combined name, as in the other helpers.
        Dim tt As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145882515)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, tt)
        obj.SetFileName(tt)
        obj.SetDirectory(ba_data.DataDirectory)
        obj.OpenOutput(ts_fs)
        obj.Generate(t_dataset, ba_data, False)
        obj.CloseStream()
        If writer IsNot Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ba_data.SettingsVersion, tmp_file, -1)
        End If
    End Sub
    ''' <summary>
    ''' Writes ba_data's settings to their own file in the data directory. It opens its output with
    ''' Nothing instead of ts_fs and is called from the multi-file export.
    ''' </summary>
    Private Sub WriteSettingsFile()
        Dim instance As New SettingsWriter
        Dim pt_name As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871538)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        instance.SetFileName(pt_name)
        instance.SetDirectory(ba_data.DataDirectory)
        instance.OpenOutput(Nothing)
        instance.WriteSettings(ba_data)
        instance.CloseStream()
    End Sub
    ''' <summary>
    ''' Writes a script generated from the DataSet and ba_data to its own file, opened the same way
    ''' as the settings file.
    ''' </summary>
    Private Sub ExportScriptFile(ByVal t_dataset As DataSet)
        Dim instance As New ScriptExporter
        Dim pt_name As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871520)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        instance.SetFileName(pt_name)
        instance.SetDirectory(ba_data.DataDirectory)
        instance.OpenOutput(Nothing)
        instance.ExportScript(t_dataset, ba_data)
        instance.CloseStream()
    End Sub
    ''' <summary>
    ''' Writes one table through TableReport with three counters, lists it under a fixed name, and
    ''' sets progress to 15.
    ''' </summary>
    Private Sub RatioTable(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, ByVal sum_one As Integer)
        Dim vb_page As New TableReport
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871573)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(Nothing)
        vb_page.ExportWithOptions(ds, ba_data, total, tbl_lb_total, sum_one)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145882530), tmp_file, -1)
        End If
        Log(ResourceStrings.GetString(2145871608), True)
        Me.TaskProgress.Value = 15
    End Sub
    ''' <summary>
    ''' Writes one SchemaReport file per row of sum_table, feeding each the four handler lookups for
    ''' that row's code. Progress moves from its current value toward 50 as start + Ceiling((50 -
    ''' start) * done / rows). The / is floating division, so starting at 20 with 4 rows gives 28,
    ''' 35, 43 and 50.
    ''' </summary>
    Private Sub Sql_Run_Sum(ByVal sum_table As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, ByVal sum_one As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 50
        Dim set_default_total As Integer = sum_table.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145871379), True)
        Log(String.Empty, True)
        For Each sub_row As DataRow In sum_table.Rows
            Dim vb_page As New SchemaReport
            Dim code As String = CStr(sub_row(ResourceStrings.GetString(2145871406)))
            Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871455) & code & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
            Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
            vb_page.SetFileName(local_file)
            vb_page.SetDirectory(ba_data.DataDirectory)
            Dim code_table As DataTable = m_base.GetByCode(code)
            Dim date_table As DataTable = m_base.GetByDate(code)
            Dim category_table As DataTable = m_base.GetByCategory(code)
            Dim key_table As DataTable = m_base.GetByKey(code)
            vb_page.OpenOutput(Nothing)
            vb_page.Configure(sub_row, code_table, date_table, category_table, key_table, ba_data, total, tbl_lb_total, sum_one)
            vb_page.CloseStream()
            If Not writer Is Nothing Then
                writer.WriteLogLine(tmp_file)
                ' Each per-code file gets its own root element wrapped around a single source
                ' entry, with 11 as the last argument.
                writer.WriteXmlRootStart()
                writer.WriteSourceEntry(code, local_file, 11)
                writer.EndXmlElement()
            End If
            Log(ResourceStrings.GetString(2145677194), False)
            runcount += 1
            Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
        Next
        Log(ResourceStrings.GetString(2145871429), True)
    End Sub
    ''' <summary>
    ''' Works like RatioTable but uses a different suffix and entry name, and sets progress to 55.
    ''' </summary>
    Private Sub WriteRegisterSheet(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, ByVal sum_one As Integer)
        Dim vb_page As New TableReport
        Dim local_file As String = ba_data.SettingsVersion & ResourceStrings.GetString(2145871767)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(Nothing)
        vb_page.ExportWithOptions(ds, ba_data, total, tbl_lb_total, sum_one)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145882591), tmp_file, -1)
        End If
        Log(ResourceStrings.GetString(2145871749), True)
        Me.TaskProgress.Value = 55
    End Sub
    ''' <summary>
    ''' Writes one ReportWriter6 file per row of sum_table using GetByCode for that row's code, with
    ''' progress spread toward 75 by the same formula as Sql_Run_Sum.
    ''' </summary>
    Private Sub WriteReport6Sheets(ByVal sum_table As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, ByVal sum_one As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 75
        Dim set_default_total As Integer = sum_table.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145871838), True)
        Log(String.Empty, True)
        For Each sub_row As DataRow In sum_table.Rows
            Dim vb_page As New ReportWriter6
            Dim code As String = CStr(sub_row(ResourceStrings.GetString(2145871406)))
            Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871860) & code & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
            Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
            vb_page.SetFileName(local_file)
            vb_page.SetDirectory(ba_data.DataDirectory)
            Dim code_table As DataTable = m_base.GetByCode(code)
            vb_page.OpenOutput(Nothing)
            vb_page.Initialize(sub_row, code_table, ba_data, total, tbl_lb_total, sum_one)
            vb_page.CloseStream()
            If Not writer Is Nothing Then
                writer.WriteLogLine(tmp_file)
                writer.WriteXmlRootStart()
                writer.WriteSourceEntry(code, local_file, 11)
                writer.EndXmlElement()
            End If
            Log(ResourceStrings.GetString(2145677194), False)
            runcount += 1
            Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
        Next
        Log(ResourceStrings.GetString(2145871841), True)
    End Sub
    ''' <summary>
    ''' Writes the recap table through TableReport under the name of the table counted by sum_one,
    ''' then sets progress to 80.
    ''' </summary>
    Private Sub WriteRecapSheet(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, ByVal sum_one As Integer)
        Dim vb_page As New TableReport
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871666)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(Nothing)
        vb_page.ExportWithOptions(ds, ba_data, total, tbl_lb_total, sum_one)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145882571), tmp_file, -1)
        End If
        Log(ResourceStrings.GetString(2145871653), True)
        Me.TaskProgress.Value = 80
    End Sub
    ''' <summary>
    ''' Writes one ReportWriter6 file per row, keyed by a different column and looked up with
    ''' GetByName, with progress spread toward 95.
    ''' </summary>
    Private Sub WriteSummarySheets(ByVal sum_table As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, ByVal sum_one As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 95
        Dim set_default_total As Integer = sum_table.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145871723), True)
        Log(String.Empty, True)
        For Each sub_row As DataRow In sum_table.Rows
            Dim vb_page As New ReportWriter6
            Dim code As String = CStr(sub_row(ResourceStrings.GetString(2145871037)))
            Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871014) & code & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
            Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
            vb_page.SetFileName(local_file)
            vb_page.SetDirectory(ba_data.DataDirectory)
            Dim name_table As DataTable = m_base.GetByName(code)
            vb_page.OpenOutput(Nothing)
            vb_page.Initialize(sub_row, name_table, ba_data, total, tbl_lb_total, sum_one)
            vb_page.CloseStream()
            If Not writer Is Nothing Then
                writer.WriteLogLine(tmp_file)
                writer.WriteXmlRootStart()
                writer.WriteSourceEntry(code, local_file, 11)
                writer.EndXmlElement()
            End If
            Log(ResourceStrings.GetString(2145677194), False)
            runcount += 1
            Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
        Next
        Log(ResourceStrings.GetString(2145871060), True)
    End Sub
    ''' <summary>
    ''' Writes the table passed in by the callers (the recent-balances table) through
    ''' DataTableExporter with all six counters, into ts_fs when that stream is open, then sets
    ''' progress to 20.
    ''' </summary>
    Private Sub WriteDataTableSheet(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim hg As New DataTableExporter
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145870877)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim pt_name As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        hg.SetFileName(local_file)
        hg.SetDirectory(ba_data.DataDirectory)
        hg.OpenOutput(Me.ts_fs)
        hg.Configure(ds, ba_data, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
        hg.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(pt_name)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145870850), pt_name, -1)
        End If
        Me.TaskProgress.Value = 20
    End Sub
    ''' <summary>
    ''' For each row of the first table, the value of its sheet column picks one of three writers.
    ''' Rows matching none are skipped but still counted, so progress reaches 30 at the last row.
    ''' The nested item-report writers move the bar toward 45 in between, and this loop resets it on
    ''' its own scale after each row.
    ''' </summary>
    Private Sub WriteSheetGroups(ByVal ds As DataTable, ByVal date_table As DataTable, _
                         ByVal total As Integer, ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 30
        Dim set_default_total As Integer = ds.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145870909), True)
        For Each sub_row As DataRow In ds.Rows
            Select Case CStr(sub_row(ResourceStrings.GetString(2145870942)))
                Case ResourceStrings.GetString(2145870926)
                    WriteRowSheet(sub_row, date_table, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Case ResourceStrings.GetString(2145889913)
                    WriteDetailSheet(sub_row, date_table, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                Case ResourceStrings.GetString(2145870975)
                    WriteMonthlySheet(sub_row, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
            End Select
            runcount += 1
            Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
        Next
        Log(ResourceStrings.GetString(2145870956), True)
    End Sub
    ''' <summary>
    ''' Writes one row sheet from the SheetDataProvider's Row table. It then fetches the rows chosen
    ''' by a range filter built with the number 2 and passes them, with date_table, to
    ''' WriteItemReports.
    ''' </summary>
    Private Sub WriteRowSheet(ByVal row As DataRow, ByVal date_table As DataTable, _
                         ByVal total As Integer, ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim vb_page As New MonthlyReportWriter
        Dim sheet_name As String = CStr(row(ResourceStrings.GetString(2145870942)))
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871241) & sheet_name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(ts_fs)
        Dim provider As New SheetDataProvider(m_base, ba_data)
        Dim sheet_table As DataTable = provider.GetTable(SheetDataProvider.SheetKind.Row)
        vb_page.Initialize(row, sheet_table, ba_data, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteXmlRootStart()
            writer.WriteSourceEntry(sheet_name, local_file, 11)
            writer.EndXmlElement()
        End If
        Dim filter_text As String = ResourceStrings.GetString(2145871290) & 2 & ResourceStrings.GetString(2145660731)
        Dim range_table As DataTable = m_base.GetByRange(filter_text, ResourceStrings.GetString(2145871136))
        WriteItemReports(range_table, date_table, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
    End Sub
    ''' <summary>
    ''' Follows the same pattern as WriteRowSheet but uses ReportWriter2 and the Detail table. Its
    ''' range filter is built with the number 1, and the resulting rows go to WriteFirstItemReports.
    ''' </summary>
    Private Sub WriteDetailSheet(ByVal row As DataRow, ByVal date_table As DataTable, _
                         ByVal total As Integer, ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim vb_page As New ReportWriter2
        Dim sheet_name As String = CStr(row(ResourceStrings.GetString(2145870942)))
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871241) & sheet_name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        m_base.GetByCode(sheet_name)
        m_base.GetByDate(sheet_name)
        m_base.GetByCategory(sheet_name)
        m_base.GetByKey(sheet_name)
        vb_page.OpenOutput(ts_fs)
        Dim provider As New SheetDataProvider(m_base, ba_data)
        Dim sheet_table As DataTable = provider.GetTable(SheetDataProvider.SheetKind.Detail)
        vb_page.Configure(row, sheet_table, ba_data, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteXmlRootStart()
            writer.WriteSourceEntry(sheet_name, local_file, 11)
            writer.EndXmlElement()
        End If
        Dim filter_text As String = ResourceStrings.GetString(2145871290) & 1 & ResourceStrings.GetString(2145660731)
        Dim range_table As DataTable = m_base.GetByRange(filter_text, ResourceStrings.GetString(2145871193))
        WriteFirstItemReports(range_table, date_table, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
    End Sub
    ''' <summary>
    ''' Writes a monthly sheet from the provider's Monthly table, with no item reports after it.
    ''' </summary>
    Private Sub WriteMonthlySheet(ByVal row As DataRow, _
                         ByVal total As Integer, ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim vb_page As New MonthlyReportWriter
        Dim sheet_name As String = CStr(row(ResourceStrings.GetString(2145870942)))
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871241) & sheet_name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        m_base.GetByCode(sheet_name)
        m_base.GetByDate(sheet_name)
        m_base.GetByCategory(sheet_name)
        m_base.GetByKey(sheet_name)
        vb_page.OpenOutput(ts_fs)
        Dim provider As New SheetDataProvider(m_base, ba_data)
        Dim sheet_table As DataTable = provider.GetTable(SheetDataProvider.SheetKind.Monthly)
        vb_page.Initialize(row, sheet_table, ba_data, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteXmlRootStart()
            writer.WriteSourceEntry(sheet_name, local_file, 11)
            writer.EndXmlElement()
        End If
    End Sub
    ''' <summary>
    ''' Writes the monthly ledger table through TableReport with only sum_two to sum_four, then sets
    ''' progress to 40. Its manifest entry uses 11 as the last argument, where the other
    ''' single-table sheets pass -1.
    ''' </summary>
    Private Sub WriteTableReport(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim vb_page As New TableReport
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145871190)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(ts_fs)
        vb_page.ExportWithOptions(ds, ba_data, sum_two, sum_three, sum_four)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145871226), tmp_file, 11)
        End If
        Log(ResourceStrings.GetString(2145871211), True)
        Me.TaskProgress.Value = 40
    End Sub
    ''' <summary>
    ''' Each row can hold two item definitions in two column sets. Each set whose name passes the
    ''' test below produces one WriteItemReport call, so a row yields zero, one or two reports.
    ''' DBNull cells are read as empty text through IIf.
    ''' </summary>
    Private Sub WriteItemReports(ByVal ds As DataTable, ByVal date_table As DataTable, _
                         ByVal total As Integer, ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 45
        Dim set_default_total As Integer = ds.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145876616), True)
        Log(String.Empty, True)
        For Each sub_row As DataRow In ds.Rows
            Dim mname As String = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145772192))), String.Empty, sub_row(ResourceStrings.GetString(2145772192))))
            Dim column_text As String = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145777028))), String.Empty, sub_row(ResourceStrings.GetString(2145777028))))
            Dim sheet_title As String = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145777115))), String.Empty, sub_row(ResourceStrings.GetString(2145777115))))
            ' The name must start with the fixed prefix and contain the marker after its first
            ' character. IndexOf returns -1 when the marker is absent and 0 when it is at the
            ' start, and both fail the "> 0" test.
            If mname.StartsWith(ResourceStrings.GetString(2145884157)) _
                       AndAlso mname.IndexOf(ResourceStrings.GetString(2145667047)) > 0 Then
                WriteItemReport(mname, sub_row, ds.TableName, sheet_title, column_text, date_table, _
                               total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                runcount += 1
                ' Progress counts written reports against the table's row count, using the same
                ' Ceiling formula as the other loops.
                Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
            End If
            mname = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145772230))), String.Empty, sub_row(ResourceStrings.GetString(2145772230))))
            column_text = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145776906))), String.Empty, sub_row(ResourceStrings.GetString(2145776906))))
            sheet_title = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145776937))), String.Empty, sub_row(ResourceStrings.GetString(2145776937))))
            If mname.StartsWith(ResourceStrings.GetString(2145884157)) _
                       AndAlso mname.IndexOf(ResourceStrings.GetString(2145667047)) > 0 Then
                WriteItemReport(mname, sub_row, ds.TableName, sheet_title, column_text, date_table, _
                               total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                runcount += 1
                Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
            End If
        Next
        Log(ResourceStrings.GetString(2145876647), True)
    End Sub
    ''' <summary>
    ''' Works like WriteItemReports but reads only the first column set of each row.
    ''' </summary>
    Private Sub WriteFirstItemReports(ByVal ds As DataTable, ByVal date_table As DataTable, _
                         ByVal total As Integer, ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 45
        Dim set_default_total As Integer = ds.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145876722), True)
        Log(String.Empty, True)
        For Each sub_row As DataRow In ds.Rows
            Dim mname As String = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145772192))), String.Empty, sub_row(ResourceStrings.GetString(2145772192))))
            Dim column_text As String = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145777028))), String.Empty, sub_row(ResourceStrings.GetString(2145777028))))
            Dim sheet_title As String = CStr(IIf(IsDBNull(sub_row(ResourceStrings.GetString(2145777115))), String.Empty, sub_row(ResourceStrings.GetString(2145777115))))
            If mname.StartsWith(ResourceStrings.GetString(2145884157)) _
                       AndAlso mname.IndexOf(ResourceStrings.GetString(2145667047)) > 0 Then
                WriteItemReport(mname, sub_row, ds.TableName, sheet_title, column_text, date_table, _
                               total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
                runcount += 1
                Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
            End If
        Next
        Log(ResourceStrings.GetString(2145876501), True)
    End Sub
    ''' <summary>
    ''' Turns the item name into a row filter over item_table and writes one ReportWriter4 file from
    ''' the matching rows. Each regex match loses its first and last character. A part equal to a
    ''' special text adds a fixed fragment; any other part is added followed by a separator. The
    ''' final character of the list is then cut, and the closing text is appended, so parts A and B
    ''' with a one-character separator read as marker, A, separator, B, then the closing text.
    ''' </summary>
    Private Sub WriteItemReport(ByVal mname As String, _
                         ByVal row As DataRow, _
                         ByVal tabName As String, _
                         ByVal sheetTitle As String, _
                         ByVal columnText As String, _
                         ByVal item_table As DataTable, _
                         ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim pattern As New Regex(ResourceStrings.GetString(2145876524), RegexOptions.IgnoreCase)
        Dim matches As MatchCollection = pattern.Matches(mname)
        Dim key_list As String = ResourceStrings.GetString(2145667047)
        For Each item_match As Match In matches
            ' Substring(1, Length - 2) keeps the inner text of a match, so a match of length 5
            ' gives its characters 2 to 4.
            Dim part As String = item_match.Value.ToString().Substring(1, item_match.Value.Length - 2)
            If part = ResourceStrings.GetString(2145876563) Then
                key_list &= ResourceStrings.GetString(2145876552)
            Else
                key_list = key_list & part & ResourceStrings.GetString(2145766840)
            End If
        Next
        key_list = key_list.Substring(0, key_list.Length - 1) & ResourceStrings.GetString(2145766860)
        Dim item_view As DataView = item_table.DefaultView
        ' RowFilter is set on the table's DefaultView, so the filter stays on that table until the
        ' next call replaces it. Each call sets the whole filter text, so earlier filters do not
        ' add up.
        item_view.RowFilter = ResourceStrings.GetString(2145876892) & key_list
        ' In single-file mode, an item with no matching rows is skipped; in multi-file mode, the
        ' file is written even when it is empty.
        If item_view.Count > 0 Or Me.ModeCombo.SelectedIndex = 0 Then
            Dim vb_page As New ReportWriter4
            Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145876867) & tabName & ResourceStrings.GetString(2145749656) & sheetTitle & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
            Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
            vb_page.SetFileName(local_file)
            vb_page.SetDirectory(ba_data.DataDirectory)
            vb_page.OpenOutput(ts_fs)
            ' ToTable copies only the rows visible through the filter.
            vb_page.Generate(item_view.ToTable(), columnText, ba_data, sum_two, sum_three, sum_four)
            vb_page.CloseStream()
            If Not writer Is Nothing Then
                writer.WriteLogLine(tmp_file)
            End If
        End If
        ' The progress marker is logged whether or not a file was written.
        Log(ResourceStrings.GetString(2145677194), False)
    End Sub
    ''' <summary>
    ''' Writes the copied ledger table through DataTableExporter with all six counters, then sets
    ''' progress to 50.
    ''' </summary>
    Private Sub WriteBalanceSheet(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim vb_page As New DataTableExporter
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145876927)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(ts_fs)
        vb_page.Configure(ds, ba_data, total, tbl_lb_total, sum_one, sum_two, sum_three, sum_four)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145876911), tmp_file, -1)
        End If
        Log(ResourceStrings.GetString(2145876952), True)
        Me.TaskProgress.Value = 50
    End Sub
    ''' <summary>
    ''' Writes one ReportWriter6 file per row of the copied ledger table. BuildStatement builds that
    ''' account's statement for the run's year and months, and the manifest entry uses the title
    ''' column rather than the code. Progress spreads toward 70.
    ''' </summary>
    Private Sub WriteRegisterRows(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 70
        Dim set_default_total As Integer = ds.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145876985), True)
        Log(String.Empty, True)
        For Each sub_row As DataRow In ds.Rows
            Dim vb_page As New ReportWriter6
            Dim code As String = CStr(sub_row(ResourceStrings.GetString(2145774178)))
            Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145876964) & code & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
            Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
            vb_page.SetFileName(local_file)
            vb_page.SetDirectory(ba_data.DataDirectory)
            ' The account map is loaded for every row. The lookup key is the row's code value as
            ' stored, and the statement covers months Generation to Attempts.
            Dim dtp_map As Hashtable = LedgerReports.LoadAccountRecords()
            Dim tbl_table As DataTable = LedgerReports.BuildStatement(CType(dtp_map(sub_row(ResourceStrings.GetString(2145774178))), StringJoiner.DataRecord), _
                                                     ba_data.SequenceNumber, ba_data.Generation, ba_data.Attempts, CStr(sub_row(ResourceStrings.GetString(2145774178))), False, True)
            vb_page.OpenOutput(ts_fs)
            vb_page.Initialize(sub_row, tbl_table, ba_data, sum_two, sum_three, sum_four)
            vb_page.CloseStream()
            If Not writer Is Nothing Then
                writer.WriteLogLine(tmp_file)
                writer.WriteXmlRootStart()
                Dim sheet_title As String = CStr(sub_row(ResourceStrings.GetString(2145774702)))
                writer.WriteSourceEntry(sheet_title, local_file, 11)
                writer.EndXmlElement()
            End If
            Log(ResourceStrings.GetString(2145677194), False)
            runcount += 1
            Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
        Next
        Log(ResourceStrings.GetString(2145876752), True)
    End Sub
    ''' <summary>
    ''' Writes the current-year table through ReportWriter5, then sets progress to 75.
    ''' </summary>
    Private Sub WriteReport5Sheet(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim vb_page As New ReportWriter5
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145876799)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(ts_fs)
        vb_page.Configure(ds, ba_data, total, tbl_lb_total, sum_one, sum_two, sum_three)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145876781), tmp_file, -1)
        End If
        Log(ResourceStrings.GetString(2145876824), True)
        Me.TaskProgress.Value = 75
    End Sub
    ''' <summary>
    ''' Writes one ReportWriter6 file per row of the current-year table. The file name and manifest
    ''' title come from one column, while the query filters by another column's reference code and
    ''' the chosen year. Progress spreads toward 95.
    ''' </summary>
    Private Sub WriteCarryRows(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim filename_offset As Integer = TaskProgress.Value
        Dim statint As Integer = 95
        Dim set_default_total As Integer = ds.Rows.Count
        Dim runcount As Integer = 0
        Log(ResourceStrings.GetString(2145876859), True)
        Log(String.Empty, True)
        For Each sub_row As DataRow In ds.Rows
            Dim vb_page As New ReportWriter6
            Dim code As String = CStr(sub_row(ResourceStrings.GetString(2145876832)))
            Dim ref_code As String = CStr(sub_row(ResourceStrings.GetString(2145876114)))
            Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145876110) & code & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
            Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
            vb_page.SetFileName(local_file)
            vb_page.SetDirectory(ba_data.DataDirectory)
            ' The query text joins stored fragments with this row's reference code and the chosen
            ' year.
            Dim sql As String = ResourceStrings.GetString(2145876152) & ref_code & ResourceStrings.GetString(2145692959) & ba_data.SequenceNumber & ResourceStrings.GetString(2145876395)
            Dim carry_table As DataTable = LedgerReports.QueryTable(sql)
            vb_page.OpenOutput(ts_fs)
            vb_page.Initialize(sub_row, carry_table, ba_data, sum_two, sum_three, sum_four)
            vb_page.CloseStream()
            If Not writer Is Nothing Then
                writer.WriteLogLine(tmp_file)
                writer.WriteXmlRootStart()
                Dim sheet_title As String = CStr(sub_row(ResourceStrings.GetString(2145876832)))
                writer.WriteSourceEntry(sheet_title, local_file, 11)
                writer.EndXmlElement()
            End If
            Log(ResourceStrings.GetString(2145677194), False)
            runcount += 1
            Me.TaskProgress.Value = filename_offset + CInt(Math.Ceiling((statint - filename_offset) * runcount / set_default_total))
        Next
        Log(ResourceStrings.GetString(2145876456), True)
    End Sub
    ''' <summary>
    ''' Renders the formula table through a grid before writing it. ds is bound to the grid of a new
    ''' MainForm with AutoGenerateColumns off, so only the columns already defined on that grid are
    ''' visited. In each visible cell not being edited, text starting with = is replaced by the
    ''' grid's evaluation, formatted to two decimals, and text starting with an apostrophe loses
    ''' that character. ReportWriter5 then writes ds and progress is set to 75.
    ''' </summary>
    Private Sub WriteGridSheet(ByVal ds As DataTable, ByVal total As Integer, _
                         ByVal tbl_lb_total As Integer, _
                         ByVal sum_one As Integer, ByVal sum_two As Integer, _
                         ByVal sum_three As Integer, ByVal sum_four As Integer)
        Dim vb_page As New ReportWriter5
        Dim local_file As String = (ba_data.SettingsVersion & ResourceStrings.GetString(2145876241)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Dim tmp_file As String = IO.Path.Combine(ba_data.DataDirectory, local_file)
        vb_page.SetFileName(local_file)
        vb_page.SetDirectory(ba_data.DataDirectory)
        vb_page.OpenOutput(ts_fs)
        Dim host_form As New MainForm
        host_form.ContentPanel.GridView.AutoGenerateColumns = False
        host_form.ContentPanel.GridView.DataSource = ds
        Dim grid As ExtendedGridView = host_form.ContentPanel.GridView
        For Each grid_column As DataGridViewColumn In grid.Columns
            For Each grid_row As DataGridViewRow In grid.Rows
                If grid_column.Visible Then
                    Dim cell As DataGridViewCell = grid.Rows(grid_row.Index).Cells(grid_column.Index)
                    ' Cells in edit mode are left as they are, so a pending edit is not
                    ' overwritten.
                    If cell IsNot Nothing AndAlso Not cell.IsInEditMode Then
                        Dim cell_text As String = TryCast(cell.Value, String)
                        If Not String.IsNullOrEmpty(cell_text) Then
                            If cell_text(0) = "="c Then
                                Try
                                    cell.Value = grid.EvaluateFormula(cell_text)
                                    ' An evaluation returning DBNull is shown as 0, which
                                    ' FormatNumber then turns into 0.00.
                                    If IsDBNull(cell.Value) Then
                                        cell.Value = 0
                                    End If
                                    ' FormatNumber with 2 gives two decimals with the current
                                    ' culture's digit grouping; for example, 1234.5 becomes
                                    ' 1,234.50 under an English culture.
                                    cell.Value = FormatNumber(cell.Value, 2)
                                Catch ex As Exception
                                    ' A failing formula does not stop the sheet; the cell shows a
                                    ' fixed prefix and the error message instead.
                                    cell.Value = ResourceStrings.GetString(2145778355) & ex.Message
                                End Try
                            ElseIf cell_text(0) = "'"c Then
                                ' A leading apostrophe marks literal text, so '007 becomes 007 and
                                ' is not evaluated.
                                cell.Value = cell_text.Substring(1)
                            End If
                        End If
                    End If
                End If
            Next
        Next
        vb_page.Configure(ds, ba_data, total, tbl_lb_total, sum_one, sum_two, sum_three)
        vb_page.CloseStream()
        If Not writer Is Nothing Then
            writer.WriteLogLine(tmp_file)
            writer.WriteSourceEntry(ResourceStrings.GetString(2145876224), tmp_file, -1)
        End If
        Log(ResourceStrings.GetString(2145876287), True)
        Me.TaskProgress.Value = 75
    End Sub

    ''' <summary>
    ''' Opens whatever OutputLink shows, either the project file or the .xls, with the program the
    ''' shell associates with it. Any failure, such as a missing file, is shown in a message box
    ''' rather than thrown.
    ''' </summary>
    Private Sub OutputLink_LinkClicked(ByVal sender As Object, _
                                             ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles OutputLink.LinkClicked
        Try
            Dim myProcess As New ProcessStartInfo(Me.OutputLink.Text)
            myProcess.WindowStyle = ProcessWindowStyle.Normal
            Process.Start(myProcess)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub
End Class
