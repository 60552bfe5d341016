''' <summary>
''' A master-detail editing form: the current record row in RecordBindingSource selects its detail
''' rows, which are shown sorted by Ordering in GridPanel's grid, and Save writes both tables back
''' through AdapterManager. On load, InitializePeriodMenu builds the period drop-down, creates the
''' period picker through CreatePeriodPicker and fills both tables through LoadDetails. The
''' FilterButton text and showingAll together record whether the grid is in period mode or view-all
''' mode, and that text also enables or disables Save. The report items copy the detail rows,
''' evaluate cells that begin with "=", and pass the result to LedgerReports. Load routes the
''' toolbar's confirmed button to the default report, and FormClosed undoes that and resets
''' BalanceCache.
''' </summary>
Public NotInheritable Class RecordsForm3
    ''' <summary>
    ''' Holds the toolbar item that wraps the current period picker. CreatePeriodPicker replaces it,
    ''' and FilterButton_Click and ShowReport read the chosen period from its Text.
    ''' </summary>
    Private periodHost As ToolStripControlHost
    ''' <summary>
    ''' True after a period-mode load and False after a view-all load. UpdateFilterButtonText reads
    ''' it to choose the button text when the picker value changes.
    ''' </summary>
    Private showingAll As Boolean

    Public Sub New()
        InitializeComponent()
        ' All row commands (move, delete, copy, paste) come from this context menu, so it must be
        ' attached before the grid is used.
        Me.GridPanel.GridView.ContextMenuStrip = Me.RowContextMenu
    End Sub

    ''' <summary>
    ''' 窗体初始化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RecordsForm3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '设置默认显示信息
        InitializePeriodMenu()
        '新添加的行，索引默认为1
        Me.DataSet.GetTable23().Columns("Ordering").DefaultValue = 1

        ' Turns the toolbar form's shared confirmed button into a trigger for the default report
        ' (type 4). FormClosed removes this handler and disables the button again, so each Load
        ' must be matched by a close.
        My.Forms.ToolbarForm.GetConfirmedButton().Enabled = True
        AddHandler My.Forms.ToolbarForm.GetConfirmedButton().Click, AddressOf Report4MenuItem_Click
    End Sub


    ''' <summary>
    ''' The detail list is the current report row's detail rows (report-to-detail relation), in
    ''' Ordering order. The view is handed over here because Mono's BindingSource does not follow a
    ''' relation DataMember on another BindingSource.
    ''' </summary>
    Private Sub RecordBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecordBindingSource.CurrentChanged
        ' Current is Nothing while the record list is empty, and TryCast turns any other non-row
        ' item into Nothing as well.
        Dim current As DataRowView = TryCast(Me.RecordBindingSource.Current, DataRowView)
        ' When there is no current record, the detail source keeps whatever child view it was
        ' given before.
        If current Is Nothing Then Return
        Me.DetailBindingSource.DataSource = current.CreateChildView(ResourceStrings.GetString(2145888764))
        ' The sort must be set again after each new DataSource so that the detail rows stay in
        ' Ordering order.
        Me.DetailBindingSource.Sort = "Ordering"
    End Sub

    ''' <summary>
    ''' 报表时间改变时，更新按钮文字
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateFilterButtonText()
        ' Runs only from the pickers' change events. In view-all mode showingAll is False, so
        ' changing the period shows "查看全部"; that disables Save and makes the next FilterButton
        ' click run the period path with the new period.
        If Me.showingAll Then
            Me.FilterButton.Text = "添加一天"
        Else
            Me.FilterButton.Text = "查看全部"
        End If
    End Sub

    ''' <summary>
    ''' 根据报表时间显示符合条件的数据
    ''' </summary>
    ''' <param name="dateStr"></param>
    ''' <remarks></remarks>
    Private Sub LoadDetails(ByVal dateStr As String, ByVal isViewAll As Boolean)
        ' In period mode the current column layout is stored under the current title first, so it
        ' is not lost when the title is reformatted below.
        If Not isViewAll Then
            GridDataStore.SaveColumnsToTable(Me.GridPanel.GridView, Me.TitleLabel.Text)
        End If
        ' The connection string is read from settings before each fill, so a change in settings
        ' takes effect on the next load without reopening the form.
        Me.MainAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.MainAdapter.FillByName(Me.DataSet.GetTable22(), dateStr)
        Me.DetailAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.DetailAdapter.FillByName(Me.DataSet.GetTable23(), dateStr)
        ' Reads the record that became current after the refill. A DirectCast of Nothing gives
        ' Nothing, and the next line then fails when there are no record rows.
        Dim drv = DirectCast(Me.RecordBindingSource.Current, DataRowView)
        ' 数量 sets how many of grid columns 1 to 9 are shown, as worked through in the loops below.
        Dim last As Long = CLng(drv.Item("数量"))

        ' All nine optional columns are hidden first, so that a smaller 数量 than last time also
        ' hides columns.
        For index As Integer = 1 To 9
            Me.GridPanel.GridView.Columns(index).Visible = False
        Next

        Dim lastFormat = CInt(last - 1)
        ' Shows columns 1 to 数量-1. For example, 数量=5 shows columns 1 to 4 and leaves 5 to 9
        ' hidden. A 数量 of 1 or less skips the loop and leaves all nine hidden.
        For index As Integer = 1 To lastFormat
            Me.GridPanel.GridView.Columns(index).Visible = True
        Next

        ' The grid is locked in view-all mode and editable in period mode.
        Me.GridPanel.SetGridLocked(isViewAll)
        Me.GridPanel.GridView.AutoGenerateColumns = False
        Me.GridPanel.GridView.DataSource = Me.DetailBindingSource
        ' Only a {0} placeholder in the current title is replaced by dateStr. Once it has been
        ' filled, later calls leave the title as it is.
        Me.TitleLabel.Text = String.Format(Me.TitleLabel.Text, dateStr)
        ' Widths are looked up under the title after formatting, which is the same key that later
        ' calls to SaveColumnsToTable use.
        GridDataStore.ApplyColumnWidths(Me.GridPanel.GridView, Me.TitleLabel.Text)

        ' These assignments fire FilterButton_TextChanged, so Save is enabled only after a
        ' period-mode load.
        If isViewAll Then
            Me.showingAll = False
            Me.FilterButton.Text = "按账期添加"
        Else
            Me.showingAll = True
            Me.FilterButton.Text = "添加一天"
        End If
    End Sub

    ''' <summary>
    ''' 报表类型切换时对datetimepicker的更改
    ''' </summary>
    ''' <param name="i"></param>
    ''' <remarks></remarks>
    Private Sub CreatePeriodPicker(ByVal i As Integer)
        Dim ctl As Object
        Dim dr As String
        Dim width As Integer
        Dim part As Integer

        '先处理时间选择器
        '1、如果现在已存在报表时间选择控件就移除
        If Me.periodHost IsNot Nothing Then
            Me.Navigator.Items.Remove(Me.periodHost)
        End If

        '根据类型进行判断  
        Select Case i
            Case 0 '年
                ' Year picker: a DateTimePicker that shows only the year.
                ctl = New DateTimePicker() With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "yyyy", .Margin = New Padding(0, 3, 0, 3), .Width = 100}
                ' The text is measured at the form font, within a layout width of 100, and the
                ' picker is sized to fit it plus 20 pixels of padding. For example, a measured
                ' width of 38.6 gives Fix 38, so the width is 58.
                Dim s As Single = CType(ctl, DateTimePicker).CreateGraphics().MeasureString(CStr(ctl.Text), Me.Font, 100).Width
                width = CInt(Fix(s)) + 20

                If ctl.Width <> width Then
                    ctl.Width = width
                End If

                ' Builds the first day of the current accounting month from AppInfo.CurrentData.
                Dim dpToday As Date = CDate(CStr(AppInfo.CurrentData.CurrentYear) & "-" & CStr(AppInfo.CurrentData.CurrentMonth) & "-01")
                ' Day 0 of the following month is the last day of the current month. For example,
                ' current month 2 gives DateSerial(year, 3, 0), the last day of February. That
                ' value becomes the host text.
                dr = CStr(DateSerial(Year(dpToday), Month(dpToday) + 1, 0))
                Dim dp2 As DateTimePicker = CType(ctl, DateTimePicker)
                ' A change to the picker only updates the button text. It does not reload the
                ' data.
                AddHandler dp2.ValueChanged, Sub(s2 As Object, e2 As EventArgs) UpdateFilterButtonText()
            Case 1 '月
                ctl = New MonthYearPicker("MM")

                '参照报表时间，默认为本月
                Dim yearText As String = CStr(AppInfo.CurrentData.CurrentYear)
                Dim separator As String = "-"
                part = AppInfo.CurrentData.CurrentMonth
                ' PadLeft(2) pads with spaces, so month 5 becomes " 5", and the format text "MM"
                ' is added to the end of the host text.
                dr = yearText & separator & part.ToString().PadLeft(2) & "MM"
                Dim dp4 As MonthYearPicker = CType(ctl, MonthYearPicker)
                AddHandler dp4.DateChanged, Sub(s2 As Object, e2 As EventArgs) UpdateFilterButtonText()
            Case 2 '季度
                ctl = New MonthYearPicker("yyyy-季度")
                '参照报表时间默认为本季度
                Dim dpToday As Date = CDate(CStr(AppInfo.CurrentData.CurrentYear) & "-" & CStr(AppInfo.CurrentData.CurrentMonth) & "-01")
                Dim yearText As String = CStr(AppInfo.CurrentData.CurrentYear)
                Dim separator As String = "-"
                ' QuarterHelper gives the quarter of the first day of the current accounting
                ' month, and it is padded the same way as the month.
                part = QuarterHelper.GetQuarter(dpToday)
                dr = yearText & separator & part.ToString().PadLeft(2) & "yyyy-季度"
                Dim dp6 As MonthYearPicker = CType(ctl, MonthYearPicker)
                AddHandler dp6.DateChanged, Sub(s2 As Object, e2 As EventArgs) UpdateFilterButtonText()
            ' Any type other than 0, 1 or 2 gets the same monthly picker as type 1.
            Case Else
                ctl = New MonthYearPicker("MM")

                Dim yearText As String = CStr(AppInfo.CurrentData.CurrentYear)
                Dim separator As String = "-"
                part = AppInfo.CurrentData.CurrentMonth
                dr = yearText & separator & part.ToString().PadLeft(2) & "MM"
                Dim dp8 As MonthYearPicker = CType(ctl, MonthYearPicker)
                AddHandler dp8.DateChanged, Sub(s2 As Object, e2 As EventArgs) UpdateFilterButtonText()
        End Select
        Me.periodHost = New ToolStripControlHost(CType(ctl, Control))
        ' The picker is inserted at index 14 of the Navigator strip, so the strip must already
        ' hold at least 14 items.
        Me.Navigator.Items.Insert(14, Me.periodHost)
        ' Sets the host's initial text from dr. Later reads in FilterButton_Click and ShowReport
        ' use whatever the host text is then.
        Me.periodHost.Text = dr
    End Sub

    ''' <summary>
    ''' 保存数据
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Validate commits the cell that is being edited. Ending the master edit before the detail
        ' edit puts both pending rows into the DataSet before UpdateAll sends them.
        Me.Validate()
        Me.RecordBindingSource.EndEdit()
        Me.DetailBindingSource.EndEdit()
        Me.AdapterManager.UpdateAll(Me.DataSet)
        ' After a successful UpdateAll, marks every row unchanged so the same edits are not sent
        ' again. An exception from UpdateAll is not caught here and skips this step.
        Me.DataSet.AcceptChanges()
    End Sub

    ''' <summary>
    ''' 窗体关闭时，还原一些属性成默认状态
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RecordsForm3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Keeps the column layout under the current title, so ApplyColumnWidths can restore it on
        ' the next load.
        GridDataStore.SaveColumnsToTable(Me.GridPanel.GridView, Me.TitleLabel.Text)
        ' Undoes the hookup made in Load. Without it, the shared toolbar button would keep calling
        ' into this closed form.
        RemoveHandler My.Forms.ToolbarForm.GetConfirmedButton().Click, AddressOf Report4MenuItem_Click
        My.Forms.ToolbarForm.GetConfirmedButton().Enabled = False
        ' Puts the period that FilterButton_Click set back to fixed values when the form closes.
        BalanceCache.FiscalYear = 1900
        BalanceCache.FiscalPeriod = -1
        BalanceCache.ScenarioId = -1
    End Sub

    ''' <summary>
    ''' 保存表格列设置
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        ' This handler only stores the column layout. It does not print.
        GridDataStore.SaveColumnsToTable(Me.GridPanel.GridView, Me.TitleLabel.Text)
    End Sub

    ''' <summary>
    ''' 按报表时间筛选与查看全部之间切换
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FilterButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterButton.Click
        Dim reportType As Object
        Dim title As String
        Dim controlDateStart As Integer
        Dim controlDateEnd As Integer
        Dim drv As DataRowView
        Dim nyq As Integer
        Try
            ' The button text acts as the mode flag: "添加一天" or "查看全部" leads to view-all, and any
            ' other text, such as "按账期添加", goes back to period mode.
            title = Me.FilterButton.Text
            If title = "添加一天" OrElse title = "查看全部" Then
                '把报表时间设置为当前期间
                drv = DirectCast(Me.RecordBindingSource.Current, DataRowView)
                ' The current record's 报表类型 decides how the picker text is turned into the period
                ' given to BalanceCache.SetPeriod.
                reportType = drv.Item("报表类型")
                Select Case reportType
                    Case 0 '年
                        ' For year and month types the host text is parsed as a date, and the same
                        ' month is used as both the start and the end of the period.
                        Dim controlDateSer As Date = Convert.ToDateTime(Me.periodHost.Text)
                        BalanceCache.SetPeriod(New AppInfo.DateParts(controlDateSer.Year, controlDateSer.Month, controlDateSer.Month))

                    Case 1 '月
                        Dim controlDateSer As Date = Convert.ToDateTime(Me.periodHost.Text)
                        BalanceCache.SetPeriod(New AppInfo.DateParts(controlDateSer.Year, controlDateSer.Month, controlDateSer.Month))

                    Case 2 '季度
                        ' The quarter is read from the single character at position 5 of the host
                        ' text. Quarter 3 gives start month (3-1)*3+1 = 7 and end month 9.
                        nyq = CInt(Me.periodHost.Text.Substring(5, 1))
                        controlDateStart = (nyq - 1) * 3 + 1
                        controlDateEnd = controlDateStart + 2
                        ' The year is taken from the first four characters, after they are rebuilt
                        ' into a date with the end month.
                        BalanceCache.SetPeriod(New AppInfo.DateParts(Convert.ToDateTime(Me.periodHost.Text.Substring(0, 4) & "-" & CStr(controlDateEnd) & "-1").Year, controlDateStart, controlDateEnd))

                    Case Else ' 默认属性
                        Dim controlDateSer As Date = Convert.ToDateTime(Me.periodHost.Text)
                        BalanceCache.SetPeriod(New AppInfo.DateParts(controlDateSer.Year, controlDateSer.Month, controlDateSer.Month))
                End Select

                ' Reloads using the title text as the date string, in view-all mode.
                LoadDetails(Me.TitleLabel.Text, True)
                Me.FilterButton.Text = "按账期添加"

            Else
                LoadDetails(Me.TitleLabel.Text, False)
                Me.FilterButton.Text = "添加一天"
            End If
        Catch ex As Exception
            ' Any parsing or loading failure is shown in a message box, and the button keeps the
            ' text it had before the failure.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' 按钮文字改变时，控制保存按钮是否可用
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FilterButton_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterButton.TextChanged
        ' Save is available only in period mode, so data loaded in view-all mode cannot be written
        ' back from this form.
        If Me.FilterButton.Text = "添加一天" Then
            Me.SaveButton.Enabled = True
        Else
            Me.SaveButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Does nothing. Column widths are stored by SaveColumnsToTable instead, when the form closes,
    ''' when Print is clicked and on period-mode loads.
    ''' </summary>
    Private Sub GridPanel_ColumnWidthChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles GridPanel.ColumnWidthChanged
    End Sub

    ''' <summary>
    ''' 生成报表
    ''' </summary>
    ''' <param name="reportType"></param>
    ''' <param name="titleText"></param>
    ''' <remarks></remarks>
    Private Sub ShowReport(ByVal reportType As Integer, ByVal titleText As String)
        Dim progress As Long
        Try
            Me.GridPanel.ProgressBar.Visible = True
            ' Takes the current record's detail rows through the same relation used for the detail
            ' binding.
            Dim rowArray = DirectCast(Me.RecordBindingSource.Current, DataRowView).Row.GetChildRows(ResourceStrings.GetString(2145888764))
            ' CopyToDataTable copies the rows and throws when there are none. The cell rewrites
            ' below therefore change only the copy and never the DataSet.
            Dim ra = rowArray.CopyToDataTable()
            Dim dvStatement = ra.DefaultView
            dvStatement.Sort = "Ordering"

            ' A MainForm is created only so its grid can bind the copy and evaluate formulas. It
            ' is never shown.
            Dim w = New MainForm()
            w.ContentPanel.GridView.AutoGenerateColumns = False
            w.ContentPanel.GridView.DataSource = dvStatement


            Dim dg = w.ContentPanel.GridView
            ' The maximum is rows × columns, because the loops below count one step per cell,
            ' hidden columns included. For example, 10 rows and 6 columns give 60 steps.
            Me.GridPanel.ProgressBar.Maximum = dg.RowCount * dg.ColumnCount
            '列
            For Each column As DataGridViewColumn In dg.Columns
                '行
                For Each row As DataGridViewRow In dg.Rows
                    '进度条
                    progress += 1
                    Me.GridPanel.ProgressBar.Value = CInt(progress)
                    If column.Visible Then
                        Dim theCell = dg.Rows(row.Index).Cells(column.Index)

                        If theCell IsNot Nothing AndAlso Not theCell.IsInEditMode Then
                            Dim cellValue As String = TryCast(theCell.Value, String)

                            If Not String.IsNullOrEmpty(cellValue) Then
                                ' A cell that starts with "=" is a formula. It is evaluated by the
                                ' grid, DBNull becomes 0, and the result is formatted with two
                                ' decimals and digit grouping.
                                If cellValue(0) = "="c Then
                                    Try
                                        '表达式处理
                                        theCell.Value = dg.EvaluateFormula(cellValue)
                                        '将null转化为0
                                        If IsDBNull(theCell.Value) Then
                                            theCell.Value = 0
                                        End If
                                        '千分号
                                        theCell.Value = FormatNumber(theCell.Value, 2)

                                    Catch num1 As Exception
                                        ' A failed formula does not stop the report. The cell
                                        ' shows "#WRONG!" followed by the error message.
                                        theCell.Value = "#WRONG!" & num1.Message
                                    End Try

                                Else
                                    ' A leading apostrophe marks literal text and is removed, so
                                    ' "'=A1" prints as "=A1" and is not evaluated.
                                    If cellValue(0) = "'"c Then
                                        theCell.Value = cellValue.Substring(1)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            Next

            Dim bs2 = New BindingSource()
            bs2.DataSource = dvStatement

            ' 清算起始日 is passed together with the title as the two values of report_Title1.
            Dim qishi As String = CStr(DirectCast(Me.RecordBindingSource.Current, DataRowView).Item("清算起始日"))

            Dim rp = New Microsoft.Reporting.WinForms.ReportParameterCollection()
            rp.Add(New Microsoft.Reporting.WinForms.ReportParameter("report_Title1", New String() {titleText, qishi}, False))
            rp.Add(New Microsoft.Reporting.WinForms.ReportParameter("Operator", AppInfo.CurrentData.UserName, False))
            ' reportTime is the period picker's current host text.
            rp.Add(New Microsoft.Reporting.WinForms.ReportParameter("reportTime", Me.periodHost.Text, False))
            rp.Add(New Microsoft.Reporting.WinForms.ReportParameter("ReportDay", AppInfo.CurrentData.UserName, False))
            rp.Add(New Microsoft.Reporting.WinForms.ReportParameter("ReportTitle", titleText, False))

            Select Case reportType
                Case 1
                    LedgerReports.OutputReport(Me.GridPanel.GridView, "ReportDataSource", "产品组合", bs2, LedgerReports.ReportGroupKind.Preview, rp, LedgerReports.ReportSource.订货单加数量, String.Empty, False)
                Case 2
                    LedgerReports.OutputReport(Me.GridPanel.GridView, "ReportDataSource", "产品组合", bs2, LedgerReports.ReportGroupKind.Print, rp, LedgerReports.ReportSource.订货单加数量, String.Empty, False)
                Case 3
                    LedgerReports.OutputReport(Me.GridPanel.GridView, "ReportDataSource", "产品组合", bs2, LedgerReports.ReportGroupKind.Export, rp, LedgerReports.ReportSource.订货单加数量, String.Empty, False)
                Case 4
                    ' Type 4 fills the shared ReportForm4 viewer and shows it owned by this form,
                    ' instead of sending the report to LedgerReports.OutputReport.
                    LedgerReports.ConfigureReportViewer(Me.GridPanel.GridView, My.Forms.ReportForm4.ReportViewer1, "ReportDataSource", bs2, "产品组合", rp, True, False, LedgerReports.ReportSource.订货单加数量, False)
                    My.Forms.ReportForm4.Show(Me)
            End Select

            Me.GridPanel.ProgressBar.Visible = False
        Catch ky As Exception
            MsgBox(ky.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub


    ''' <summary>
    ''' 今日报表
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Report1MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Report1MenuItem.Click
        ' Each report item uses the current record's 账期 as the report title and differs only in
        ' the output type passed.
        ShowReport(1, DirectCast(Me.RecordBindingSource.Current, DataRowView).Item("账期"))
    End Sub


    ''' <summary>
    ''' 月报表方法
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Report2MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Report2MenuItem.Click
        ShowReport(2, DirectCast(Me.RecordBindingSource.Current, DataRowView).Item("账期"))
    End Sub

    ''' <summary>
    ''' 季度报表方法
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Report3MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Report3MenuItem.Click
        ShowReport(3, DirectCast(Me.RecordBindingSource.Current, DataRowView).Item("账期"))
    End Sub

    ''' <summary>
    ''' 默认（累计）报表方法
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Report4MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Report4MenuItem.Click
        ' The toolbar's confirmed button also ends up here, through the handler added in Load.
        ShowReport(4, DirectCast(Me.RecordBindingSource.Current, DataRowView).Item("账期"))
    End Sub

    ''' <summary>
    ''' 报表类型下拉菜单控制
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PeriodItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Tag holds the 报表类型 value that InitializePeriodMenu stored for this item.
        Dim reportTime = CInt(DirectCast(sender, ToolStripItem).Tag)
        CreatePeriodPicker(reportTime)
        ' The item's text, which is the first column of the type table, is used as the date string
        ' for the reload.
        LoadDetails(sender.Text, False)
    End Sub


    Private Sub ChildFormMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChildFormMenuItem.Click
        ' The filter form is shown modeless. The reload runs when it closes.
        Dim a As New ReportFilterForm()
        a.Show(Me)
        AddHandler a.FormClosed, Sub(s2 As Object, e2 As FormClosedEventArgs) ReloadAfterChildForm()
    End Sub

    Private Sub ReloadAfterChildForm()
        Try
            ' Uses the 报表类型 of the first record row. Any failure, such as the table having no
            ' rows, is ignored by the empty Catch and leaves the form as it was.
            Dim reportTime = CInt(Me.DataSet.GetTable22().Rows(0).Item("报表类型"))
            CreatePeriodPicker(reportTime)
            LoadDetails("合计", False)
        Catch
        End Try
    End Sub


    Private Sub OpenListButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenListButton.Click
        ' DateRangeDialog is the shared default instance. The period menu and data are rebuilt
        ' each time it closes.
        My.Forms.DateRangeDialog.Show(Me)
        AddHandler My.Forms.DateRangeDialog.FormClosed, Sub(s2 As Object, e2 As FormClosedEventArgs) InitializePeriodMenu()
    End Sub

    Private Sub InitializePeriodMenu()
        '禁止列排序
        Me.GridPanel.GridView.AllowUserToOrderColumns = False
        For intic As Integer = 0 To Me.GridPanel.GridView.ColumnCount - 1
            Me.GridPanel.GridView.Columns(intic).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        ' Items are cleared first, so running this again after the dialog closes does not
        ' duplicate the menu.
        Me.PeriodMenuButton.DropDownItems.Clear()
        Dim dt As DataTable = LedgerReports.QueryTable("报表类型")
        For Each row As DataRow In dt.Rows
            Dim tsi = Me.PeriodMenuButton.DropDownItems.Add(CStr(row.Item(0)), Nothing, AddressOf PeriodItem_Click)
            tsi.Tag = row.Item("报表类型")
        Next
        ' The first type row sets the default picker and load, so the query must return at least
        ' one row.
        Dim ri As Integer = CInt(dt.Rows(0).Item("报表类型"))
        CreatePeriodPicker(ri)
        LoadDetails(dt.Rows(0).Item(0), False)
    End Sub

    ''' <summary>
    ''' 设置新行的索引默认值
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GridPanel_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles GridPanel.DefaultValuesNeeded
        ' The first new row gets no value here. Each later row gets its position plus 1, so a new
        ' row at index 4 gets 索引 5.
        If e.Row.Index > 0 Then
            With e.Row
                .Cells("索引").Value = e.Row.Index + 1
            End With
        End If
    End Sub

    ''' <summary>
    ''' 设置向上向下菜单的可点击状态
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GridPanel_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridPanel.RowEnter
        If Me.GridPanel.GridView.Rows.Count > 0 Then
            Dim theRow As DataGridViewRow = Me.GridPanel.GridView.Rows(e.RowIndex)
            ' Select Case takes the first match. With a single row, Case 0 wins, so move down and
            ' delete stay enabled. On the last of several rows, only move up stays enabled.
            Select Case theRow.Index
                Case 0
                    Me.MoveUpMenuItem.Enabled = False
                    Me.MoveDownMenuItem.Enabled = True
                    Me.DeleteRowMenuItem.Enabled = True
                Case Me.GridPanel.GridView.RowCount - 1
                    Me.MoveUpMenuItem.Enabled = True
                    Me.MoveDownMenuItem.Enabled = False
                    Me.DeleteRowMenuItem.Enabled = False
                Case Else
                    Me.MoveUpMenuItem.Enabled = True
                    Me.MoveDownMenuItem.Enabled = True
                    Me.DeleteRowMenuItem.Enabled = True
            End Select
        End If
    End Sub


    ''' <summary>
    '''删除一行
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DeleteRowMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteRowMenuItem.Click
        ' Removes every selected row. When no full rows are selected, only the current row is
        ' removed.
        If Me.GridPanel.GridView.SelectedRows.Count > 0 Then
            For Each row As DataGridViewRow In Me.GridPanel.GridView.SelectedRows
                Me.GridPanel.GridView.Rows.Remove(row)
            Next
        Else

            Me.GridPanel.GridView.Rows.Remove(Me.GridPanel.GridView.CurrentRow)
        End If
    End Sub


    Private Sub MoveUpMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveUpMenuItem.Click
        Try
            ' The top row cannot move up, and the condition also covers there being no current
            ' row.
            If Me.GridPanel.GridView.CurrentRow IsNot Nothing AndAlso Me.GridPanel.GridView.CurrentRow.Index > 0 Then

                ' This swaps 索引 with the row above: with the current row at 3, it gets 2 and row 2
                ' gets 3. The order comes from DetailBindingSource.Sort on Ordering.
                Me.GridPanel.GridView.CurrentRow.Cells("索引").Value = Me.GridPanel.GridView.CurrentRow.Index - 1
                Me.GridPanel.GridView.Rows(Me.GridPanel.GridView.CurrentRow.Index - 1).Cells("索引").Value = Me.GridPanel.GridView.CurrentRow.Index
                ' RefreshEdit and EndEdit push both new values into the bound rows so the Ordering
                ' sort can take effect.
                Me.GridPanel.GridView.RefreshEdit()
                Me.DetailBindingSource.EndEdit()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub


    Private Sub MoveDownMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveDownMenuItem.Click
        Try
            ' Mirror of MoveUp: with the current row at 2, it gets 3 and row 3 gets 2. The last
            ' row cannot move down.
            If Me.GridPanel.GridView.CurrentRow IsNot Nothing AndAlso Me.GridPanel.GridView.CurrentRow.Index < Me.GridPanel.GridView.RowCount - 1 Then

                Me.GridPanel.GridView.CurrentRow.Cells("索引").Value = Me.GridPanel.GridView.CurrentRow.Index + 1
                Me.GridPanel.GridView.Rows(Me.GridPanel.GridView.CurrentRow.Index + 1).Cells("索引").Value = Me.GridPanel.GridView.CurrentRow.Index
                Me.GridPanel.GridView.RefreshEdit()
                Me.DetailBindingSource.EndEdit()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' 将选中的单元格拷贝到剪贴板
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CopyMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyMenuItem.Click
        '将选中的单元格拷贝到剪贴板
        Try
            ' Passing True keeps the copied data on the clipboard after the application exits.
            ' Errors, such as a clipboard that cannot be opened, are shown in a message box.
            Clipboard.SetDataObject(Me.GridPanel.GridView.GetClipboardContent(), True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' 从剪贴板粘贴
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PasteMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteMenuItem.Click
        ' LedgerReports decides whether and how the clipboard contents are written into the grid.
        LedgerReports.PasteClipboardIfChanged(Me.GridPanel.GridView)
    End Sub
End Class
