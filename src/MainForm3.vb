' Shows a grid of ledger balances for the year, month and period held in yn, yn1 and yn2, with a
' detail pane below that holds one row's statement. On load a zero-seeded row is added to a
' DataSet table and RefreshData fills the grid. Double-clicking a row saves its index in bal and
' calls ShowAccountDetail, and DetailView.Changed later rebuilds both grids from that saved index.
' Menu handlers change RowFilter on the bound DataViews, and export and print items pass a mode of
' 1 to 4 to a report routine.
Imports Microsoft.Reporting.WinForms

Public NotInheritable Class MainForm3
	''' <summary>
	''' yn, yn1 and yn2 back GetYear, GetMonth and GetPeriod, and every LedgerReports build call and
	''' title string in this form reads them through those getters.
	''' </summary>
	Dim yn As Integer
	Dim yn1 As Integer
	Dim yn2 As Integer
	''' <summary>
	''' 只显示启用月份 is read through GetIsExtended and passed as the flag after the period to every
	''' builder; 是单币别 is read through GetIsPartialMatch and decides whether a code's first four
	''' characters are tested.
	''' </summary>
	Dim 只显示启用月份 As Boolean
	Dim 是单币别 As Boolean
	''' <summary>
	''' Both strings are set from the current row in ReportGrid_SelectionChanged and are exposed
	''' only through GetGroupCode and GetFilterCode.
	''' </summary>
	Dim txt科目类型 As String
	Dim txt年 As String

	''' <summary>
	''' Loaded once when the form is constructed and never reassigned here, so ShowAccountDetail
	''' looks records up in this table, while MainExportFifthItem_Click loads a fresh one for each
	''' export.
	''' </summary>
	Private dps As Hashtable = LedgerReports.LoadAccountRecords()
	''' <summary>
	''' Chooses BuildLedgerTable over BuildLedgerSummaryTable in RefreshData, and is passed as the
	''' last argument to every statement builder.
	''' </summary>
	Public IsSimulation As Boolean
	''' <summary>
	''' Index of the last double-clicked row. It starts at 0, so a DetailView.Changed event before
	''' any double-click rebuilds the detail for row 0.
	''' </summary>
	Dim bal As Long

	''' <summary>
	''' When true, ShowAccountDetail and the fifth export compare the first four characters of each
	''' code with two resource values, and send matches to BuildStatementTable instead of
	''' BuildStatement.
	''' </summary>
	Public Function GetIsPartialMatch() As Boolean
		Return 是单币别
	End Function

	Public Sub SetIsPartialMatch(ByVal value As Boolean)
		是单币别 = value
	End Sub

	Public Function GetIsExtended() As Boolean
		Return 只显示启用月份
	End Function

	Public Sub SetIsExtended(ByVal value As Boolean)
		只显示启用月份 = value
	End Sub

	Public Function GetFilterCode() As String
		Return txt年
	End Function

	Public Sub SetFilterCode(ByVal value As String)
		txt年 = value
	End Sub

	Public Function GetGroupCode() As String
		Return txt科目类型
	End Function

	Public Sub SetGroupCode(ByVal value As String)
		txt科目类型 = value
	End Sub

	Public Function GetYear() As Integer
		Return yn
	End Function

	Public Sub SetYear(ByVal value As Integer)
		yn = value
	End Sub

	Public Function GetMonth() As Integer
		Return yn1
	End Function

	Public Sub SetMonth(ByVal value As Integer)
		yn1 = value
	End Sub

	Public Function GetPeriod() As Integer
		Return yn2
	End Function

	Public Sub SetPeriod(ByVal value As Integer)
		yn2 = value
	End Sub

	''' <summary>
	''' 金额为零的单元格不显示
	''' </summary>
	Private Sub ReportGrid_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles ReportGrid.CellFormatting

		' Only columns 2 to 6 and 8 are handled, the same positions that MainForm3_Load seeds with
		' 0, so Double.Parse is never tried on the text columns.
		Select Case e.ColumnIndex
			Case 2, 3, 4, 5, 6, 8

			Case Else
				Exit Sub
		End Select

		If Not IsDBNull(e.Value) Then
			' For example, a value of 0 or "0.00" parses to zero and is shown blank. Setting
			' FormattingApplied keeps the grid from formatting the original value again. A value
			' that does not parse as a number throws FormatException.
			If Double.Parse(CStr(e.Value)) = 0 Then
				e.Value = String.Empty
				e.FormattingApplied = True
			End If
		End If

	End Sub

	Public Sub RefreshData()

		TitleLabel.Text = CStr(GetYear()) & ResourceStrings.ect(2145773616) & CStr(GetMonth()) & ResourceStrings.ect(2145865397) & CStr(GetPeriod()) & ResourceStrings.ect(2145865378)
		Dim dtld As DataTable

		' The two builders take the same arguments, so switching modes changes only which table is
		' produced.
		If IsSimulation Then
			dtld = LedgerReports.BuildLedgerTable(GetYear(), GetMonth(), GetPeriod(), GetIsExtended())
		Else
			dtld = LedgerReports.BuildLedgerSummaryTable(GetYear(), GetMonth(), GetPeriod(), GetIsExtended())
		End If
		' The added column holds each row's value after LedgerReports.ToSearchCode. The non-digit
		' branch of SearchTextBox_TextChanged passes the typed text through the same conversion,
		' so both sides are compared in the same form.
		dtld.Columns.Add(ResourceStrings.ect(2145865437), GetType(String))

		For Each dr As DataRow In dtld.Rows
			dr(ResourceStrings.ect(2145865437)) = LedgerReports.ToSearchCode(CStr(dr(ResourceStrings.ect(2145774702))))
		Next
		' Binding to the DefaultView rather than the table is what lets every filter handler cast
		' BindingSource.DataSource to DataView. The RowFilter lives on this view, so it applies
		' until it is replaced or the grid is bound to another view.
		BindingSource.DataSource = dtld.DefaultView

	End Sub

	Private Sub MainForm3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The row is added before the first RefreshData. Only columns 2 to 6 and 8 are set to 0,
		' and every other column keeps its default value.
		Dim row As DataRow = DataSet.Tables(ResourceStrings.ect(2145648719)).NewRow()
		row(2) = 0
		row(3) = 0
		row(4) = 0
		row(5) = 0
		row(6) = 0
		row(8) = 0
		DataSet.Tables(ResourceStrings.ect(2145648719)).Rows.Add(row)
		RefreshData()
	End Sub

	''' <summary>
	''' 余额列按借贷方向显示
	''' </summary>
	Private Sub ReportGrid_CellFormatting1(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
		' A value of 0 becomes a fixed resource text. A positive value gets one prefix and a red
		' background, and a negative value gets another prefix with its sign dropped, so -150 is
		' shown as that prefix followed by 150. Only columns 2 and 8 are changed.
		If Not IsDBNull(e.Value) Then
			Select Case e.ColumnIndex
				Case 2, 8

					Select Case e.Value

						Case 0
							e.Value = ResourceStrings.ect(2145884845)
						Case Is > 0
							e.Value = ResourceStrings.ect(2145884888) & e.Value
							e.CellStyle.BackColor = Color.Red

						Case Is < 0
							e.Value = ResourceStrings.ect(2145884887) & e.Value * -1
							e.CellStyle.BackColor = Color.Red
					End Select
					e.FormattingApplied = True
			End Select
		End If
	End Sub

	Private Sub ReportGrid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles ReportGrid.CellMouseDoubleClick
		Try
			' A RowIndex of -1 is the header row, which is ignored. The empty Catch discards any
			' exception from ShowAccountDetail, so a failed lookup leaves the detail pane as it
			' was.
			If e.RowIndex > -1 Then
				bal = e.RowIndex
				ShowAccountDetail(bal)
			End If
		Catch
		End Try
	End Sub

	Private Sub ReportGrid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportGrid.SelectionChanged
		' CurrentRow is Nothing when the grid has no current cell, for example when it is empty,
		' and the stored codes then keep their previous values.
		If ReportGrid.CurrentRow IsNot Nothing Then
			SetGroupCode(CStr(ReportGrid.CurrentRow.Cells(ResourceStrings.ect(2145773845)).Value))
			SetFilterCode(CStr(ReportGrid.CurrentRow.Cells(ResourceStrings.ect(2145773903)).Value))

		End If
	End Sub

	''' <summary>
	''' The bal parameter here is the output mode and hides the field of the same name. Modes 1 to 3
	''' call OutputReport with 0, 1 and 2, and mode 4 configures ReportForm4's viewer and shows that
	''' form owned by this one. Any exception is shown in a message box.
	''' </summary>
	Private Sub 点击科目余额所有凭证(ByVal bal As Integer)
		Try
			Dim bds As New System.Windows.Forms.BindingSource
			bds.DataSource = ReportGrid.DataSource

			Dim ps As New ReportParameterCollection
			ps.Add(New ReportParameter(ResourceStrings.ect(2145666750), ResourceStrings.ect(2145865449), False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145665134), ResourceStrings.ect(2145902165) & AppInfo.CurrentData.CompanyName, False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145890026), TitleLabel.Text, False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145889818), Now.Date & AppInfo.AppTitle, False))


			' Export items map as follows: Second to 1, Third to 2, Fourth to 3 and First to 4.
			' Any other value produces no output.
			Select Case bal
				Case 1
					LedgerReports.OutputReport(ReportGrid, ResourceStrings.ect(2145865234), ResourceStrings.ect(2145885884), bds, 0, ps, 2, "", False)

				Case 2
					LedgerReports.OutputReport(ReportGrid, ResourceStrings.ect(2145865234), ResourceStrings.ect(2145885884), bds, 1, ps, 2, "", False)
				Case 3
					LedgerReports.OutputReport(ReportGrid, ResourceStrings.ect(2145865234), ResourceStrings.ect(2145885884), bds, 2, ps, 2, "", False)
				Case 4
					LedgerReports.ConfigureReportViewer(ReportGrid, My.Forms.ReportForm4.ReportViewer1, ResourceStrings.ect(2145865234), bds, ResourceStrings.ect(2145885884), ps, True, False, 2, True)
					My.Forms.ReportForm4.Show(Me)

			End Select
		Catch Exp As Exception
			MsgBox(Exp.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
		End Try
	End Sub

	''' <summary>
	''' Same mode mapping as 点击科目余额所有凭证, but it uses DetailView's data, grid and title, and passes
	''' False instead of True as the last ConfigureReportViewer argument. Print items map PageItem
	''' to 1, SummaryItem to 2, TotalItem to 3 and AllItem to 4.
	''' </summary>
	Private Sub 点击总账所有凭证(ByVal bal As Integer)
		Try
			Dim bds As New System.Windows.Forms.BindingSource
			bds.DataSource = DetailView.BindingSource.DataSource

			Dim ps As New ReportParameterCollection
			ps.Add(New ReportParameter(ResourceStrings.ect(2145666750), ResourceStrings.ect(2145862182), False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145665134), ResourceStrings.ect(2145902165) & AppInfo.CurrentData.CompanyName, False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145890026), DetailView.TitleLabel.Text, False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145889818), Now.Date & AppInfo.AppTitle, False))


			Select Case bal
				Case 1
					LedgerReports.OutputReport(DetailView.DataGrid, ResourceStrings.ect(2145865234), ResourceStrings.ect(2145885884), bds, 0, ps, 2, "", False)

				Case 2
					LedgerReports.OutputReport(DetailView.DataGrid, ResourceStrings.ect(2145865234), ResourceStrings.ect(2145885884), bds, 1, ps, 2, "", False)
				Case 3
					LedgerReports.OutputReport(DetailView.DataGrid, ResourceStrings.ect(2145865234), ResourceStrings.ect(2145885884), bds, 2, ps, 2, "", False)
				Case 4
					LedgerReports.ConfigureReportViewer(DetailView.DataGrid, My.Forms.ReportForm4.ReportViewer1, ResourceStrings.ect(2145865234), bds, ResourceStrings.ect(2145885884), ps, True, False, 2, False)
					My.Forms.ReportForm4.Show(Me)


			End Select
		Catch Exp As Exception
			MsgBox(Exp.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
		End Try
	End Sub

	Private Sub MainFilterAllItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainFilterAllItem.Click
		' Replaces any existing filter, including one built by the search box.
		CType(BindingSource.DataSource, DataView).RowFilter = ResourceStrings.ect(2145865254)
	End Sub

	Private Sub MainFilterSecondItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainFilterSecondItem.Click
		CType(BindingSource.DataSource, DataView).RowFilter = String.Empty
	End Sub

	Private Sub MainFilterPositiveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainFilterPositiveItem.Click
		' If a filter already exists, the resource clause is appended to it; otherwise a
		' standalone expression is set. Each click appends the clause again, so the filter string
		' grows with repeated clicks.
		If CType(BindingSource.DataSource, DataView).RowFilter.Length > 0 Then
			CType(BindingSource.DataSource, DataView).RowFilter = CType(BindingSource.DataSource, DataView).RowFilter & ResourceStrings.ect(2145865288)
		Else
			CType(BindingSource.DataSource, DataView).RowFilter = ResourceStrings.ect(2145865625)
		End If


	End Sub

	Private Sub MainFilterLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainFilterLastItem.Click
		If CType(BindingSource.DataSource, DataView).RowFilter.Length > 0 Then
			CType(BindingSource.DataSource, DataView).RowFilter = CType(BindingSource.DataSource, DataView).RowFilter & ResourceStrings.ect(2145865655)
		Else
			CType(BindingSource.DataSource, DataView).RowFilter = ResourceStrings.ect(2145883084)
		End If

	End Sub

	Private Sub MainRefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainRefreshButton.Click
		RefreshData()
	End Sub

	Private Sub MainExportSecondItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainExportSecondItem.Click
		Call 点击科目余额所有凭证(1)
	End Sub

	Private Sub MainExportThirdItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainExportThirdItem.Click
		Call 点击科目余额所有凭证(2)
	End Sub

	Private Sub MainExportFourthItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainExportFourthItem.Click
		Call 点击科目余额所有凭证(3)
	End Sub

	Private Sub MainExportFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainExportFirstItem.Click
		Call 点击科目余额所有凭证(4)
	End Sub

	''' <summary>
	''' Hides the separator and detail button that MainPrintButton_Click shows again. The row's code
	''' cell is used as the key into dps. With GetIsPartialMatch true, Substring(0, 4) throws
	''' ArgumentOutOfRangeException for a code shorter than four characters.
	''' </summary>
	Private Sub ShowAccountDetail(ByVal rowIndex As Long)
		Dim row As DataGridViewRow = ReportGrid.Rows(CInt(rowIndex))
		MainSeparatorOne.Visible = False
		MainDetailButton.Visible = False
		Dim dt As DataTable
		If GetIsPartialMatch() Then
			Select Case row.Cells(ResourceStrings.ect(2145773845)).Value.ToString().Substring(0, 4)
				Case ResourceStrings.ect(2145756275), ResourceStrings.ect(2145756568)
					dt = LedgerReports.BuildStatementTable(CType(dps(row.Cells(ResourceStrings.ect(2145773845)).Value), StringJoiner.DataRecord), GetYear(), GetMonth(), GetPeriod(), CStr(row.Cells(ResourceStrings.ect(2145773845)).Value), GetIsExtended(), IsSimulation)
				Case Else
					dt = LedgerReports.BuildStatement(CType(dps(row.Cells(ResourceStrings.ect(2145773845)).Value), StringJoiner.DataRecord), GetYear(), GetMonth(), GetPeriod(), CStr(row.Cells(ResourceStrings.ect(2145773845)).Value), GetIsExtended(), IsSimulation)
			End Select
		Else
			dt = LedgerReports.BuildStatement(CType(dps(row.Cells(ResourceStrings.ect(2145773845)).Value), StringJoiner.DataRecord), GetYear(), GetMonth(), GetPeriod(), CStr(row.Cells(ResourceStrings.ect(2145773845)).Value), GetIsExtended(), IsSimulation)
		End If
		' With auto-generation off, only the columns defined on DetailView.DataGrid are shown,
		' whichever builder produced the table.
		DetailView.DataGrid.AutoGenerateColumns = False
		DetailView.BindingSource.DataSource = dt.DefaultView
		DetailView.TitleLabel.Text = row.Cells(ResourceStrings.ect(2145777065)).Value & ResourceStrings.ect(2145772313) & GetYear() & ResourceStrings.ect(2145773616) & GetMonth() & ResourceStrings.ect(2145865397) & GetPeriod() & ResourceStrings.ect(2145862231)
		' Only expands the pane; MainPrintButton_Click is the code here that collapses it.
		If SplitContainer.Panel2Collapsed Then
			SplitContainer.Panel2Collapsed = False
		End If
	End Sub

	Private Sub MainExportFifthItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainExportFifthItem.Click
		Try
			' When the pane is collapsed and rows exist, the first row's detail is shown, which
			' fills and opens the detail pane before DetailView.DataGrid is passed to
			' ConfigureReportViewer.
			If SplitContainer.Panel2Collapsed And ReportGrid.RowCount > 0 Then
				ShowAccountDetail(0)
			End If
			Dim view As DataView = CType(BindingSource.DataSource, DataView)
			' ToTable copies only the rows that pass the current RowFilter, so the export follows
			' whatever filter or search is active.
			Dim source As DataTable = view.ToTable()
			Dim records As Hashtable = LedgerReports.LoadAccountRecords()
			My.Forms.ProgressForm.Show(Me)
			' The table built for a fixed key, with both flags False, is emptied and then used as
			' the target for every row's statement, so all results are appended into its columns.
			Dim result As DataTable = LedgerReports.BuildStatement(CType(records(ResourceStrings.ect(2145882867)), StringJoiner.DataRecord), GetYear(), GetMonth(), GetPeriod(), ResourceStrings.ect(2145882867), False, False)
			result.Rows.Clear()
			My.Forms.ProgressForm.ProgressBar.Maximum = source.Rows.Count
			Dim table As DataTable
			For Each dr As DataRow In source.Rows
				If GetIsPartialMatch() Then
					Select Case dr(ResourceStrings.ect(2145774178)).ToString().Substring(0, 4)
						Case ResourceStrings.ect(2145756275), ResourceStrings.ect(2145756568)
							' Same two-way choice as in ShowAccountDetail, except that the code
							' comes from a column of the filtered data instead of a grid cell, and
							' is looked up in the freshly loaded records table.
							table = LedgerReports.BuildStatementTable(CType(records(dr(ResourceStrings.ect(2145774178))), StringJoiner.DataRecord), GetYear(), GetMonth(), GetPeriod(), CStr(dr(ResourceStrings.ect(2145774178))), GetIsExtended(), IsSimulation)
						Case Else
							table = LedgerReports.BuildStatement(CType(records(dr(ResourceStrings.ect(2145774178))), StringJoiner.DataRecord), GetYear(), GetMonth(), GetPeriod(), CStr(dr(ResourceStrings.ect(2145774178))), GetIsExtended(), IsSimulation)
					End Select
				Else
					table = LedgerReports.BuildStatement(CType(records(dr(ResourceStrings.ect(2145774178))), StringJoiner.DataRecord), GetYear(), GetMonth(), GetPeriod(), CStr(dr(ResourceStrings.ect(2145774178))), GetIsExtended(), IsSimulation)
				End If
				' A builder result of Nothing adds no rows, but the progress bar still steps for
				' that row.
				If table IsNot Nothing Then
					table.AsEnumerable().CopyToDataTable(result, LoadOption.PreserveChanges)
				End If
				My.Forms.ProgressForm.ProgressBar.PerformStep()
			Next
			Dim bds As New System.Windows.Forms.BindingSource
			bds.DataSource = result

			Dim ps As New ReportParameterCollection
			ps.Add(New ReportParameter(ResourceStrings.ect(2145666750), ResourceStrings.ect(2145862182), False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145665134), ResourceStrings.ect(2145865696) & AppInfo.CurrentData.CompanyName, False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145890026), CStr(GetYear()) & ResourceStrings.ect(2145773616) & CStr(GetMonth()) & ResourceStrings.ect(2145865489) & CStr(GetPeriod()) & ResourceStrings.ect(2145673195), False))
			ps.Add(New ReportParameter(ResourceStrings.ect(2145889818), Now.Date & AppInfo.AppTitle, False))
			' Unlike the single-statement reports, this call uses mode 3, different report and
			' dataset resource names, and the merged result table.
			LedgerReports.ConfigureReportViewer(DetailView.DataGrid, My.Forms.ReportForm4.ReportViewer1, ResourceStrings.ect(2145865484), bds, ResourceStrings.ect(2145865510), ps, True, False, 3, False)
			My.Forms.ProgressForm.Close()
			My.Forms.ReportForm4.Show(Me)
		Catch Exp As Exception
			MsgBox(Exp.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
		End Try
	End Sub

	Private Sub DetailPrintAllItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailPrintAllItem.Click
		Call 点击总账所有凭证(4)
	End Sub

	Private Sub DetailPrintPageItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailPrintPageItem.Click
		Call 点击总账所有凭证(1)
	End Sub

	Private Sub DetailPrintSummaryItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailPrintSummaryItem.Click
		Call 点击总账所有凭证(2)
	End Sub

	Private Sub DetailPrintTotalItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailPrintTotalItem.Click
		Call 点击总账所有凭证(3)
	End Sub

	Private Sub DetailFilterAllItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailFilterAllItem.Click
		' Replaces any filter on the detail view; DetailFilterNoneItem_Click clears it again.
		CType(DetailView.BindingSource.DataSource, DataView).RowFilter = ResourceStrings.ect(2145865408)
	End Sub

	Private Sub DetailFilterNoneItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailFilterNoneItem.Click
		CType(DetailView.BindingSource.DataSource, DataView).RowFilter = String.Empty
	End Sub

	Private Sub MainPrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPrintButton.Click
		' Reverses ShowAccountDetail: it collapses the detail pane and shows the separator and
		' detail button again.
		SplitContainer.Panel2Collapsed = True
		MainSeparatorOne.Visible = True
		MainDetailButton.Visible = True
	End Sub

	Private Sub MainSaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainSaveButton.Click
		' Shown modally, and nothing on this form is refreshed after it closes.
		My.Forms.DateRangeForm.ShowDialog()
	End Sub

	Private Sub SearchTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchTextBox.TextChanged
		Try
			' Only the first character decides the branch: a digit filters on the text as typed,
			' anything else on its lgu form; LedgerReports.LikeText escapes quotes, brackets and
			' wildcards in either.
			If Char.IsNumber(CChar(CallByName(sender, ResourceStrings.ect(2145666086), CallType.Get))) Then
				CType(BindingSource.DataSource, DataView).RowFilter = CStr(ResourceStrings.ect(2145897501) & LedgerReports.LikeText(CStr(CallByName(sender, ResourceStrings.ect(2145666086), CallType.Get))) & ResourceStrings.ect(2145897479))
			Else
				' This branch reads a different sender property, named by its own resource key,
				' from the one tested and used in the digit branch.
				Dim pattern As String = LedgerReports.ToSearchCode(CStr(CallByName(sender, ResourceStrings.ect(2145698038), CallType.Get)))
				CType(BindingSource.DataSource, DataView).RowFilter = ResourceStrings.ect(2145897532) & LedgerReports.LikeText(pattern) & ResourceStrings.ect(2145897479)
			End If
		Catch ex As EvaluateException
		End Try
	End Sub

	Private Sub DetailView_Changed() Handles DetailView.Changed
		' RefreshData must run first because ShowAccountDetail reads its row from ReportGrid. If
		' the refreshed grid has no row at index bal, the Rows lookup throws, and nothing here
		' catches it.
		RefreshData()
		ShowAccountDetail(bal)
	End Sub

End Class
