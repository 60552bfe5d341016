' Shows a summary grid whose query text is built from the public period and grouping fields, and
' lets the user open one row's detail, filter the grid and print. Callers set the public flags and
' period fields and then call RefreshReport. RefreshReport sets column visibility, builds
' _reportQuery, loads the rows, makes their signs positive and binds a DataView to reportGrid. A
' double click calls LoadDetail, which wraps _reportQuery in a detail query keyed on the clicked
' row's cells and shows the result in the second split panel; BackButton hides that panel again.
' The print handlers pass the bound data and captions to LedgerReports.ConfigureReportViewer and
' show ReportForm4, and PrintAllItem calls LoadDetail for every row to build one combined table.
Imports Microsoft.Reporting.WinForms

Partial Public NotInheritable Class ReportForm6
#Region "成员"
    ''' <summary>
    ''' Built by RefreshReport and later embedded whole as the inner query of every LoadDetail
    ''' query, so LoadDetail only gives a useful result after RefreshReport has run.
    ''' </summary>
    Public _reportQuery As String
    ''' <summary>
    ''' The six strings from here down to _groupSuffix are reset to fixed texts on each
    ''' RefreshReport and then grow by one fixed piece per set flag, always in the same flag order.
    ''' </summary>
    Public _titleLine As String
    Public _leftFilter As String
    Public _titleSuffix As String
    ''' <summary>
    ''' Appended unchanged at the end of both query forms. Nothing in this class assigns it, so it
    ''' is whatever a caller set, or Nothing, which concatenates as an empty string.
    ''' </summary>
    Public _trailingText As String
    Public _rightFilter As String
    Public _groupLine As String
    ''' <summary>
    ''' _filterCaption and _sortCaption are rebuilt by every LoadDetail call from the clicked row's
    ''' cells; PrintAllItem reads _sortCaption right after each LoadDetail call.
    ''' </summary>
    Public _filterCaption As String
    Public _groupSuffix As String
    Public _sortCaption As String
    ''' <summary>
    ''' The period is written into the summary label, both query forms and the detail and print
    ''' captions; RefreshReport does not range-check it.
    ''' </summary>
    Public _periodYear As Integer
    Public _periodMonth As Integer
    Public _periodDay As Integer
    ''' <summary>
    ''' Picks which of the two query forms RefreshReport builds; it has no other effect in this
    ''' class.
    ''' </summary>
    Public _showDetails As Boolean
    ''' <summary>
    ''' Each flag from here to _groupByItemGroup, together with _showSummary, controls column
    ''' visibility, adds query clauses and adds detail keys; the first six group flags also add
    ''' parts to the search code.
    ''' </summary>
    Public _showSummary As Boolean
    Public _groupByItem As Boolean
    Public _groupByCode As Boolean
    Public _groupByCustomer As Boolean
    Public _groupByWarehouse As Boolean
    Public _groupByCategory As Boolean
    Public _groupByMonth As Boolean
    Public _groupByYear As Boolean
    Public _groupByItemGroup As Boolean
    ''' <summary>
    ''' Comma-separated key and label lists rebuilt by LoadDetail, starting from empty on each call.
    ''' </summary>
    Public _groupKeys As String = String.Empty
    Public _groupLabels As String = String.Empty
    ''' <summary>
    ''' Number of comma-separated parts in _groupKeys. Splitting an empty string still gives 1, so
    ''' this is at least 1 after any LoadDetail.
    ''' </summary>
    Public _selectedColumnCount As Integer
#End Region

    ''' <summary>
    ''' The period fields are taken from AppInfo.CurrentData once, at construction; callers that
    ''' want another period overwrite the public fields before calling RefreshReport.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        _periodYear = CInt(AppInfo.CurrentData.CurrentYear)
        _periodMonth = AppInfo.CurrentData.CurrentMonth
        _periodDay = AppInfo.CurrentData.CurrentMonth
    End Sub

#Region "加载"
    Private Sub 窗口加载(ByVal 发件人 As System.Object, ByVal 事件参数 As System.EventArgs) Handles MyBase.Load
        ' Adds a single row with columns 2 to 6 and 8 set to 0 and the other columns left at their
        ' defaults.
        Dim newRow As DataRow = Me.reportTable.NewRow()
        newRow(2) = 0
        newRow(3) = 0
        newRow(4) = 0
        newRow(5) = 0
        newRow(6) = 0
        newRow(8) = 0
        Me.reportTable.Rows.Add(newRow)
    End Sub
#End Region
#Region "账表之"
    ''' <summary>
    ''' Blanks a numeric cell whose value rounds to zero at whole-number precision. For example, 0.4
    ''' formats as "0", parses back to 0 and is shown empty, while 0.6 becomes "1" and is left as it
    ''' is. This applies only to the column indexes listed in the Case.
    ''' </summary>
    Private Sub 格式化的行单元格式(ByVal 发件人 As Object, ByVal 事件参数 As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles reportGrid.CellFormatting
        Select Case 事件参数.ColumnIndex
            Case -11, -3
                If Not IsDBNull(事件参数.Value) Then
                    Dim iValue As Double = Double.Parse(事件参数.Value)
                    iValue = Convert.ToDouble(iValue.ToString("n0"))
                    If iValue = 0 Then
                        事件参数.Value = String.Empty
                        事件参数.FormattingApplied = True
                    End If
                End If
        End Select
    End Sub

    Public Sub RefreshReport()
        ' Written before the Try, so the label shows the new period even when the query below
        ' fails.
        Me.summaryLabel.Text = CStr(_periodYear) & "<s1>" & CStr(_periodMonth) & "<s2>" & CStr(_periodDay) & "<s3>"
        Try

            ' Column visibility follows the flags directly; several columns share one flag, so for
            ' example _groupByMonth shows or hides nine columns together.
            With Me.reportGrid
                .Columns("lineNumberColumn").Visible = _showSummary
                .Columns("differenceColumn").Visible = _showSummary
                .Columns("supplierCodeColumn").Visible = _showSummary
                .Columns("shelfColumn").Visible = _showSummary
                .Columns("valueDifferenceColumn").Visible = _showSummary
                .Columns("categoryNameColumn").Visible = _groupByItem
                .Columns("itemDescriptionColumn").Visible = _groupByCode
                .Columns("receivedQuantityColumn").Visible = _groupByCustomer
                .Columns("issuedQuantityColumn").Visible = _groupByWarehouse
                .Columns("closingQuantityColumn").Visible = _groupByCategory
                .Columns("closingValueColumn").Visible = _groupByMonth
                .Columns("statusColumn").Visible = _groupByMonth
                .Columns("unitPriceColumn").Visible = _groupByMonth
                .Columns("<s67>").Visible = _groupByMonth
                .Columns("<s68>").Visible = _groupByMonth
                .Columns("<s69>").Visible = _groupByMonth
                .Columns("warehouseColumn").Visible = _groupByMonth
                .Columns("adjustmentQuantityColumn").Visible = _groupByMonth
                .Columns("adjustmentPriceColumn").Visible = _groupByMonth
                .Columns("batchCodeColumn").Visible = _groupByItemGroup
                .Columns("unitNameColumn").Visible = _groupByYear
                .Columns("groupNameColumn").Visible = _groupByYear
            End With

            ' Reset on every call so the appends below never pile up across refreshes.
            _titleLine = "<s4>"
            _titleSuffix = "<s5>"
            _leftFilter = "<s6>"
            _rightFilter = "<s7>"
            _groupLine = "<s8>"
            _groupSuffix = "<s9>"
            Dim previous As AppInfo.PreviousPeriod
            Dim table As DataTable
            Dim previousYear, previousMonth As Integer
            ' Each If block appends its pieces to all six strings. The order of the blocks
            ' therefore fixes the order of the grouped columns in the generated query, and
            ' reordering them changes the query text.
            If _groupByItem Then
                _titleLine &= "<s10>"
                _titleSuffix &= "<s10>"
                _leftFilter &= "<s11>"
                _rightFilter &= "<s11>"
                _groupLine &= "<s10>"
                _groupSuffix &= "<s10>"
            End If
            If _groupByCode Then
                _titleLine &= "<s12>"
                _titleSuffix &= "<s12>"
                _leftFilter &= "<s13>"
                _rightFilter &= "<s13>"
                _groupLine &= "<s12>"
                _groupSuffix &= "<s12>"
            End If
            If _groupByCustomer Then
                _titleLine &= "<s14>"
                _titleSuffix &= "<s14>"
                _leftFilter &= "<s15>"
                _rightFilter &= "<s15>"
                _groupLine &= "<s14>"
                _groupSuffix &= "<s14>"
            End If
            If _groupByWarehouse Then
                _titleLine &= "<s16>"
                _titleSuffix &= "<s17>"
                _leftFilter &= "<s18>"
                _rightFilter &= "<s18>"
                _groupLine &= "<s16>"
                _groupSuffix &= "<s17>"
            End If
            If _groupByCategory Then
                _titleLine &= "<s19>"
                _titleSuffix &= "<s19>"
                _leftFilter &= "<s20>"
                _rightFilter &= "<s20>"
                _groupLine &= "<s19>"
                _groupSuffix &= "<s19>"
            End If
            If _groupByMonth Then
                _titleLine &= "<s21>"
                _titleSuffix &= "<s21>"
                _leftFilter &= "<s22>"
                _rightFilter &= "<s22>"
                _groupLine &= "<s21>"
                _groupSuffix &= "<s21>"
            End If
            If _groupByItemGroup Then
                _titleLine &= "<s23>"
                _titleSuffix &= "<s23>"
                _leftFilter &= "<s24>"
                _rightFilter &= "<s24>"
                _groupLine &= "<s23>"
                _groupSuffix &= "<s23>"
            End If
            If _groupByYear Then
                _titleLine &= "<s25>"
                _titleSuffix &= "<s25>"
                _leftFilter &= "<s26>"
                _rightFilter &= "<s26>"
                _groupLine &= "<s27>"
                _groupSuffix &= "<s27>"
            End If
            If _showSummary Then
                _titleLine &= "<s28>"
                _titleSuffix &= "<s28>"
                _leftFilter &= "<s29>"
                _rightFilter &= "<s30>"
                _groupLine &= "<s28>"
                _groupSuffix &= "<s28>"
            End If
            ' When no flag added to _leftFilter it stays shorter than 9 characters and is replaced
            ' with a fixed text. Otherwise a matching 11-character start is cut off by dropping
            ' the first 12 characters, and the rest is wrapped in fixed texts.
            If _leftFilter.Length < 9 Then
                _leftFilter = "<s31>"
            ElseIf _leftFilter.Substring(0, 11) = "<s32>" Then
                _leftFilter = "<s33>" & _leftFilter.Substring(12) & "<s34>"
            End If
            ' The same replace-or-trim rule as for _leftFilter, with a length limit of 7, a
            ' 9-character prefix and 10 characters dropped.
            If _rightFilter.Length < 7 Then
                _rightFilter = "<s35>"
            ElseIf _rightFilter.Substring(0, 9) = "<s36>" Then
                _rightFilter = "<s37>" & _rightFilter.Substring(10) & "<s34>"
            End If
            ' The previous period comes from AppInfo.PreviousPeriod, built from the year only; its
            ' Year and Month are both placed into the query.
            previous = New AppInfo.PreviousPeriod(_periodYear)
            previousYear = previous.Year
            previousMonth = previous.Month
            ' The two forms differ only in that the second inserts CStr(Not _showDetails), which
            ' here is always "True", into the second and third sub-clauses.
            If _showDetails Then
                _reportQuery = "<s38>" & _titleLine & "<s39>" & CStr(previousYear) & "<s40>" & CStr(previousMonth) & "<s41>" & _rightFilter &
                    "<s42>" & CStr(_periodYear) & "<s43>" & CStr(_periodMonth) & "<s41>" & _rightFilter &
                    "<s44>" & CStr(_periodYear) & "<s45>" & CStr(_periodMonth) & "<s46>" & CStr(_periodDay) & "<s41>" & _rightFilter &
                    "<s47>" & CStr(previous.Year) & "<s40>" & CStr(previous.Month) & "<s48>" & CStr(_periodDay) & "<s49>" & CStr(_periodYear) &
                    "<s50>" & _leftFilter & "<s51>" & _titleSuffix & _trailingText
            Else
                _reportQuery = "<s38>" & _titleLine & "<s39>" & CStr(previousYear) & "<s40>" & CStr(previousMonth) & "<s41>" & _rightFilter &
                    "<s42>" & CStr(_periodYear) & "<s43>" & CStr(_periodMonth) & "<s52>" & CStr(Not _showDetails) & "<s41>" & _rightFilter &
                    "<s44>" & CStr(_periodYear) & "<s45>" & CStr(_periodMonth) & "<s46>" & CStr(_periodDay) & "<s52>" & CStr(Not _showDetails) & "<s41>" & _rightFilter &
                    "<s47>" & CStr(previous.Year) & "<s40>" & CStr(previous.Month) & "<s48>" & CStr(_periodDay) & "<s49>" & CStr(_periodYear) &
                    "<s50>" & _leftFilter & "<s51>" & _titleSuffix & _trailingText
            End If
            ' The rows are changed in place below, before binding, so the grid and the search
            ' column always see the changed values.
            table = LedgerReports.QueryTable(_reportQuery)
            For Each row As DataRow In table.Rows
                ' Rounding to 5 places first makes tiny leftovers such as -0.000001 count as 0 in
                ' the Select Case. A negative amount is then made positive, its quantity is
                ' negated and the status column records the sign. For example, an amount of -12.5
                ' with a quantity of 3 becomes 12.5 and -3. With a DBNull quantity, the quantity
                ' becomes -12.5, the original signed amount.
                row("实体名") = Math.Round(row("实体名"), 5)
                Select Case row("实体名")
                    Case Is < 0
                        row("实体名") = row("实体名") * -1
                        row("数量") = If(IsDBNull(row("数量")), row("实体名") * -1, row("数量") * -1)
                        row("<s53>") = "<s54>"
                    Case 0
                        row("<s53>") = "<s55>"
                    Case Is > 0
                        row("<s53>") = "<s56>"
                End Select
                ' The second amount and quantity pair follows the same sign rule but has no DBNull
                ' check on its quantity.
                row("<s152>") = Math.Round(row("<s152>"), 5)
                Select Case row("<s152>")
                    Case Is < 0
                        row("<s152>") = row("<s152>") * -1
                        row("<s151>") = row("<s151>") * -1
                        row("<s57>") = "<s54>"
                    Case 0
                        row("<s57>") = "<s55>"
                    Case Is > 0
                        row("<s57>") = "<s56>"
                End Select
            Next
            ' AutoGenerateColumns is off, so only the designer columns bind, by their
            ' DataPropertyName. The merged-header calls run again on every refresh with the same
            ' fixed numbers.
            Me.reportGrid.AutoGenerateColumns = False
            Me.reportGrid.AddMergedHeader(16, 5, "<s58>")
            Me.reportGrid.AddMergedHeader(21, 4, "<s59>")
            Me.reportGrid.AddMergedHeader(25, 4, "<s60>")
            Me.reportGrid.AddMergedHeader(29, 5, "<s61>")
            ' Adds a search-code column that SearchTextBox_TextChanged filters on. It starts from
            ' the code of the 流水ID value, and each of the first six group flags appends a
            ' separator and the code of its column; _groupByItemGroup, _groupByYear and
            ' _showSummary add nothing.
            table.Columns.Add("<s62>", GetType(String))
            For Each labelRow As DataRow In table.Rows
                labelRow("<s62>") = LedgerReports.ToSearchCode(CStr(labelRow("流水ID")))
                If _groupByItem Then
                    labelRow("<s62>") = labelRow("<s62>") & "<s63>" & LedgerReports.ToSearchCode(labelRow("<s135>") & "")
                End If
                If _groupByCode Then
                    labelRow("<s62>") = labelRow("<s62>") & "<s63>" & LedgerReports.ToSearchCode(labelRow("日期") & "")
                End If
                If _groupByCustomer Then
                    labelRow("<s62>") = labelRow("<s62>") & "<s63>" & LedgerReports.ToSearchCode(labelRow("摘要名") & "")
                End If
                If _groupByWarehouse Then
                    labelRow("<s62>") = labelRow("<s62>") & "<s63>" & LedgerReports.ToSearchCode(labelRow("单位名") & "")
                End If
                If _groupByCategory Then
                    labelRow("<s62>") = labelRow("<s62>") & "<s63>" & LedgerReports.ToSearchCode(labelRow("<s64>") & "")
                End If
                If _groupByMonth Then
                    labelRow("<s62>") = labelRow("<s62>") & "<s63>" & LedgerReports.ToSearchCode(labelRow("<s65>") & "")
                End If
            Next
            ' Binding the DefaultView makes DataSource a DataView. SearchTextBox_TextChanged and
            ' PrintAllItem_Click cast it back, so both expect RefreshReport to have bound data
            ' first.
            Me.reportGrid.DataSource = table.DefaultView
        Catch ex As Exception
            ' Any failure shows only its message; the grid keeps whatever it was bound to before.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' For columns 2 and 8 it shows a fixed text for 0. Other values get a fixed prefix and a red
    ''' background, and a negative value gets a different prefix with its absolute value, so -5
    ''' shows that prefix followed by 5.
    ''' </summary>
    Private Sub StatusCell_Formatting(ByVal 发件人 As Object, ByVal 事件参数 As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If Not IsDBNull(事件参数.Value) Then
            Select Case 事件参数.ColumnIndex
                Case 2, 8
                    Select Case 事件参数.Value
                        Case 0
                            事件参数.Value = "<s114>"
                        Case Is > 0
                            事件参数.Value = "<s115>" & 事件参数.Value
                            事件参数.CellStyle.BackColor = Color.Red
                        Case Is < 0
                            事件参数.Value = "<s116>" & 事件参数.Value * -1
                            事件参数.CellStyle.BackColor = Color.Red
                    End Select
                    事件参数.FormattingApplied = True
            End Select
        End If
    End Sub

    Private Sub ReportGrid_CellMouseDoubleClick(ByVal 发件人 As Object, ByVal 事件参数 As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles reportGrid.CellMouseDoubleClick
        Try
            ' Row index -1 is the column header row, which has no data row to load.
            If 事件参数.RowIndex > -1 Then
                LoadDetail(事件参数.RowIndex)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the detail table for one grid row, or Nothing on any exception. A cell whose Value
    ''' is Nothing makes ToString throw, and that also ends in Nothing.
    ''' </summary>
    Private Function LoadDetail(ByVal rowIndex As Long) As DataTable
        Dim gridRow As DataGridViewRow
        Dim record As StringJoiner.DataRecord
        Try
            gridRow = Me.reportGrid.Rows(CInt(rowIndex))
            ' All four strings restart on every call; PrintAllItem relies on this when it calls
            ' LoadDetail once per row.
            _groupLabels = String.Empty
            _groupKeys = String.Empty
            _filterCaption = "<s6>"
            _sortCaption = "<s70>"
            Dim detailTable As DataTable
            Dim query As String
            ' A key is added only when its flag is set and the row's cell for it is not empty.
            ' Rows with empty cells therefore get fewer keys, a shorter filter and a smaller
            ' _selectedColumnCount.
            If _groupByItem AndAlso gridRow.Cells("openingQuantityColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s71>"
                _groupLabels &= "<s72>"
                _filterCaption = _filterCaption & "<s73>" & gridRow.Cells("openingQuantityColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s75>" & gridRow.Cells("categoryNameColumn").Value & "<s74>"
            End If
            If _groupByCode AndAlso gridRow.Cells("openingValueColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s76>"
                _groupLabels &= "<s77>"
                _filterCaption = _filterCaption & "<s78>" & gridRow.Cells("openingValueColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s79>" & gridRow.Cells("itemDescriptionColumn").Value & "<s74>"
            End If
            If _groupByCustomer AndAlso gridRow.Cells("receivedValueColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s80>"
                _groupLabels &= "<s81>"
                _filterCaption = _filterCaption & "<s82>" & gridRow.Cells("receivedValueColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s83>" & gridRow.Cells("receivedQuantityColumn").Value & "<s74>"
            End If
            If _groupByWarehouse AndAlso gridRow.Cells("issuedValueColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s84>"
                _groupLabels &= "<s85>"
                _filterCaption = _filterCaption & "<s86>" & gridRow.Cells("issuedValueColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s87>" & gridRow.Cells("issuedQuantityColumn").Value & "<s74>"
            End If
            If _groupByCategory AndAlso gridRow.Cells("closingQuantityColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s88>"
                _groupLabels &= "<s89>"
                _filterCaption = _filterCaption & "<s90>" & gridRow.Cells("closingQuantityColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s91>" & gridRow.Cells("closingQuantityColumn").Value & "<s74>"
            End If
            If _groupByMonth AndAlso gridRow.Cells("closingValueColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s92>"
                _groupLabels &= "<s93>"
                _filterCaption = _filterCaption & "<s94>" & gridRow.Cells("closingValueColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s95>" & gridRow.Cells("closingValueColumn").Value & "<s74>"
            End If
            If _groupByItemGroup AndAlso gridRow.Cells("batchCodeColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s96>"
                _groupLabels &= "<s23>"
                _filterCaption = _filterCaption & "<s97>" & gridRow.Cells("batchCodeColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s98>" & gridRow.Cells("batchCodeColumn").Value & "<s74>"
            End If
            If _showSummary AndAlso gridRow.Cells("lineNumberColumn").Value.ToString().Length > 0 Then
                _groupKeys &= "<s99>"
                _groupLabels &= "<s28>"
                _filterCaption = _filterCaption & "<s100>" & gridRow.Cells("lineNumberColumn").Value & "<s74>"
                _sortCaption = _sortCaption & "<s101>" & gridRow.Cells("lineNumberColumn").Value & "<s74>"
            End If
            ' With no key added, _filterCaption is still the short starting text, so it becomes a
            ' filter on the item code alone and the sort caption is emptied. Otherwise the first
            ' 14 characters of the filter and the first 8 of the sort caption are cut off, and an
            ' item-code clause is appended to the filter.
            If _filterCaption.Length < 9 Then
                _filterCaption = "<s102>" & gridRow.Cells("itemCodeColumn").Value & "<s103>"
                _sortCaption = String.Empty
            ElseIf _filterCaption.Substring(0, 12) = "<s104>" Then
                _filterCaption = "<s33>" & _filterCaption.Substring(14) & "<s105>" & gridRow.Cells("itemCodeColumn").Value & "<s74>"
                _sortCaption = "<s106>" & _sortCaption.Substring(8)
            End If
            ' Hidden while the detail panel is open; BackButton_Click shows these two controls
            ' again.
            Me.navigatorSeparator.Visible = False
            Me.restoreButton.Visible = False
            record = New StringJoiner.DataRecord() With {.IsReviewed = _groupByCategory, .IsDefault = _groupByCode, .IsPosted = _groupByCustomer, .IsClosed = _groupByWarehouse, .IsActive = _showSummary, .IsPrinted = _groupByItem, .IsDeleted = _groupByMonth}
            record.IsActive = _showSummary
            record.Line3 = gridRow.Cells("openingQuantityColumn").Value & ""
            record.Line2 = gridRow.Cells("closingQuantityColumn").Value & ""
            record.Subtitle = gridRow.Cells("closingQuantityColumn").Value & ""
            record.Suffix = gridRow.Cells("receivedValueColumn").Value & ""
            record.Line1 = gridRow.Cells("issuedValueColumn").Value & ""
            record.Line4 = gridRow.Cells("batchCodeColumn").Value & ""
            record.Code = gridRow.Cells("itemCodeColumn").Value & ""
            record.Prefix = gridRow.Cells("openingValueColumn").Value & ""
            record.Line7 = gridRow.Cells("unitNameColumn").Value & ""
            ' The summary query is used whole as the source of the detail query, grouped by
            ' _groupKeys and filtered by _filterCaption.
            query = "<s107>" & _groupKeys & "<s108>" & _reportQuery & "<s109>" & _filterCaption & "<s110>" & _groupLabels & "<s111>"
            detailTable = LedgerReports.QueryTable(query)
            ' Counts the comma-separated keys; DetailGrid_CellFormatting uses this to leave the
            ' leading key columns unblanked. For example, two keys give 2.
            _selectedColumnCount = _groupKeys.Split(New Char() {","c}).Length
            ' With AutoGenerateColumns on, setting DataSource creates the columns, and each one
            ' raises DetailGrid_ColumnAdded.
            Me.detailGrid.AutoGenerateColumns = True
            Me.detailGrid.DataSource = detailTable.DefaultView
            ' The title uses _periodYear and _periodDay and includes the sort caption built above.
            Me.detailTitleLabel.Text = gridRow.Cells(0).Value & "<s112>" & _sortCaption & "<s112>" & _periodYear & "<s1>" & _periodDay & "<s113>"
            ' Opens the detail panel if it is collapsed; BackButton_Click collapses it again.
            If Me.mainSplitContainer.Panel2Collapsed Then
                Me.mainSplitContainer.Panel2Collapsed = False
            End If
            Return detailTable
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub BackButton_Click(ByVal 发件人 As Object, ByVal 事件参数 As System.EventArgs) Handles backButton.Click
        ' Undoes what LoadDetail changed on screen, and leaves the detail grid's data bound.
        Me.mainSplitContainer.Panel2Collapsed = True
        Me.navigatorSeparator.Visible = True
        Me.restoreButton.Visible = True
    End Sub

    Private Sub SettingsButton_Click(ByVal 发件人 As Object, ByVal 事件参数 As System.EventArgs) Handles settingsButton.Click
        ' Shown modally through the default form instance, so the page settings are kept on that
        ' one instance between calls.
        My.Forms.PageSetupForm.ShowDialog()
    End Sub

    Private Sub PrintButton_Click(ByVal 发件人 As Object, ByVal 事件参数 As System.EventArgs) Handles printButton.Click
        ' Prints the detail grid's current data, with the detail title label as the title
        ' parameter.
        Dim parameters As ReportParameterCollection
        Dim source As BindingSource
        Try
            parameters = New ReportParameterCollection()
            parameters.Add(New ReportParameter("<s117>", "<s118>", False))
            parameters.Add(New ReportParameter("<s119>", AppInfo.CurrentData.CompanyName, False))
            parameters.Add(New ReportParameter("<s120>", Me.detailTitleLabel.Text, False))
            parameters.Add(New ReportParameter("<s121>", AppInfo.AppTitle & CStr(Now.Date), False))
            ' Wraps the detail grid's existing DataSource, so the print shows the rows of the last
            ' LoadDetail call.
            source = New BindingSource() With {.DataSource = Me.detailGrid.DataSource}
            LedgerReports.ConfigureReportViewer(Me.detailGrid, My.Forms.ReportForm4.ReportViewer1, "<s122>", source, "<s123>", parameters, True, False, LedgerReports.ReportSource.订货单加数量, True)
            My.Forms.ReportForm4.Show(Me)
        Catch ex As LocalProcessingException
            ' Shows the message two InnerException levels below a LocalProcessingException, or
            ' the deepest one there is when it is not nested that far.
            MsgBox(If(ex.InnerException?.InnerException, If(ex.InnerException, ex)).Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub SearchTextBox_TextChanged(ByVal 发件人 As Object, ByVal 事件参数 As System.EventArgs) Handles searchTextBox.TextChanged
        ' An EvaluateException or SyntaxErrorException from incomplete filter text is swallowed, so
        ' typing goes on without a message. Other exceptions are not caught here.
        Try
            ' Only the first character decides the filter form. A leading number character uses
            ' the text as typed; Char.IsNumber also accepts characters such as "²". Anything else
            ' goes through LedgerReports.ToSearchCode first. LedgerReports.LikeText escapes
            ' quotes, brackets and wildcards in either, so the text is matched as typed.
            If Char.IsNumber(CChar(发件人.Text)) Then
                ' Filters on the search column added in RefreshReport through the DataView bound
                ' there.
                CType(Me.reportGrid.DataSource, DataView).RowFilter = "<s124>" & LedgerReports.LikeText(发件人.Text) & "<s125>"
            Else
                Dim filterText As String = LedgerReports.ToSearchCode(发件人.Text)
                CType(Me.reportGrid.DataSource, DataView).RowFilter = "<s126>" & LedgerReports.LikeText(filterText) & "<s125>"
            End If
        Catch ex As InvalidExpressionException
        End Try
    End Sub

    ''' <summary>
    ''' Prints the summary grid as currently filtered, because the BindingSource wraps the same
    ''' DataView that the search box filters.
    ''' </summary>
    Private Sub PrintGridItem_Click(ByVal 发件人 As Object, ByVal 事件参数 As System.EventArgs) Handles printGridItem.Click
        Try
            Dim parameters As New ReportParameterCollection()
            parameters.Add(New ReportParameter("<s117>", "<s127>", False))
            parameters.Add(New ReportParameter("<s119>", AppInfo.CurrentData.CompanyName, False))
            parameters.Add(New ReportParameter("<s120>", Me.summaryLabel.Text, False))
            parameters.Add(New ReportParameter("<s121>", AppInfo.AppTitle & CStr(Now.Date), False))
            Dim source As New BindingSource() With {.DataSource = Me.reportGrid.DataSource}
            LedgerReports.ConfigureReportViewer(Me.reportGrid, My.Forms.ReportForm4.ReportViewer1, "<s122>", source, "<s123>", parameters, True, False, LedgerReports.ReportSource.订货单加数量, True)
            My.Forms.ReportForm4.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub PrintAllItem_Click(ByVal 发件人 As Object, ByVal 事件参数 As System.EventArgs) Handles printAllItem.Click
        Dim gridRow As DataGridViewRow
        Dim parameters As ReportParameterCollection
        Dim combined, rowTable As DataTable
        Dim view As DataView
        Dim source As BindingSource
        Try
            view = CType(Me.reportGrid.DataSource, DataView)
            ' The template table comes from LoadDetail(0): its rows are cleared, and it keeps its
            ' columns plus an added grouping column. If that call returns Nothing, Rows.Clear
            ' throws and the Catch below reports it.
            LedgerReports.LoadAccountRecords()
            My.Forms.ProgressForm.Show(Me)
            combined = LoadDetail(0)
            combined.Rows.Clear()
            ' The bar gets one step per row of the filtered view, so a search filter limits which
            ' rows are printed.
            My.Forms.ProgressForm.ProgressBar.Maximum = view.Count
            combined.Columns.Add("<s128>", GetType(String))
            For i As Integer = 0 To view.Count - 1
                ' Grid row i and view row i refer to the same row because the grid is bound to
                ' this view.
                gridRow = Me.reportGrid.Rows(i)
                ' Besides returning the table, each call rebuilds _sortCaption and rebinds the
                ' detail grid, so the caption read below belongs to this row.
                rowTable = LoadDetail(i)
                ' A row whose detail fails to load is left out.
                If rowTable IsNot Nothing Then
                    rowTable.Columns.Add("<s128>", GetType(String))
                    For Each detailRow As DataRow In rowTable.Rows
                        ' The added column holds the row's key cells joined in a fixed order, with
                        ' Nothing values becoming empty text.
                        detailRow("<s128>") = gridRow.Cells("openingValueColumn").Value & "" & gridRow.Cells("openingQuantityColumn").Value & "" &
                            gridRow.Cells("closingQuantityColumn").Value & "" & gridRow.Cells("closingValueColumn").Value & "" &
                            gridRow.Cells("receivedValueColumn").Value & "" & gridRow.Cells("issuedValueColumn").Value & "" &
                            gridRow.Cells("batchCodeColumn").Value & "" & gridRow.Cells("itemCodeColumn").Value & ""
                        detailRow("流水ID") = gridRow.Cells("itemNameColumn").Value & "<s112>" & _sortCaption
                    Next
                    ' CopyToDataTable loads values by column position into the template. Each
                    ' row's table must therefore list its columns in the same order as the
                    ' template built from row 0.
                    rowTable.AsEnumerable().CopyToDataTable(combined, LoadOption.PreserveChanges)
                End If
                ' PerformStep advances by the bar's Step value, which is not set here.
                My.Forms.ProgressForm.ProgressBar.PerformStep()
            Next
            source = New BindingSource() With {.DataSource = combined}
            parameters = New ReportParameterCollection()
            parameters.Add(New ReportParameter("<s117>", "<s129>", False))
            parameters.Add(New ReportParameter("<s119>", "<s130>" & AppInfo.CurrentData.CompanyName, False))
            ' This title uses _periodYear, _periodMonth and _periodDay, unlike the detail title,
            ' which uses year and day only.
            parameters.Add(New ReportParameter("<s120>", CStr(_periodYear) & "<s1>" & CStr(_periodMonth) & "<s131>" & CStr(_periodDay) & "<s113>", False))
            parameters.Add(New ReportParameter("<s121>", CStr(Now.Date) & AppInfo.AppTitle, False))
            ' The combined table is the report source; the detail grid is passed as the grid
            ' argument.
            LedgerReports.ConfigureReportViewer(Me.detailGrid, My.Forms.ReportForm4.ReportViewer1, "<s132>", source, "<s133>", parameters, True, False, LedgerReports.ReportSource.订货单加数量2, True)
            ' The progress form is closed before the report is shown; this line is skipped if an
            ' exception is thrown earlier.
            My.Forms.ProgressForm.Close()
            My.Forms.ReportForm4.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub DetailGrid_CellFormatting(ByVal 发件人 As Object, ByVal 事件参数 As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles detailGrid.CellFormatting
        Dim columnIndex As Integer = 事件参数.ColumnIndex
        ' Columns with an index greater than 2 plus the key count are treated as value columns,
        ' and a zero there is shown blank. For example, with two keys, columns 0 to 4 are left as
        ' they are and blanking starts at column 5.
        If columnIndex > 2 + _selectedColumnCount Then
            If Not IsDBNull(事件参数.Value) AndAlso Double.Parse(事件参数.Value) = 0 Then
                事件参数.Value = String.Empty
                事件参数.FormattingApplied = True
            End If
        End If
    End Sub

    Private Sub DetailGrid_ColumnAdded(ByVal 发件人 As Object, ByVal 事件参数 As System.Windows.Forms.DataGridViewColumnEventArgs) Handles detailGrid.ColumnAdded
        If 事件参数.Column.Index > 0 Then
            事件参数.Column.DefaultCellStyle = New DataGridViewCellStyle() With {.Format = "<s134>", .Alignment = DataGridViewContentAlignment.MiddleRight}
        End If
    End Sub
#End Region
End Class
