' Shows a ledger summary list for a chosen year, month and day in RecordGrid, opens one row's
' account balances in a side panel, filters the list as the user types, and sends either grid to
' the shared report viewer form. The caller sets the public fields and then calls RefreshGrid,
' which builds a query string from them, fetches a table through LedgerReports, turns negative
' amounts positive with a direction value, adds a SearchCode column and binds the table's
' DefaultView. Double-clicking a row calls LoadDetail, which reads that row's cells, binds
' balances to ResultPanel.ResultsGrid and expands the second split panel. When ResultPanel raises
' Changed, both steps run again for the remembered row index, and export calls LoadDetail once per
' row in turn.
Imports Microsoft.Reporting.WinForms

Public NotInheritable Class ReportForm5
    ''' <summary>
    ''' Set by the caller before RefreshGrid; RefreshGrid also rebuilds the six text fields
    ''' _reportTitle, _toText, _fromText, _dateText, _captionText and _headingText itself, so values
    ''' placed in them from outside are lost.
    ''' </summary>
    Public _reportQuery As String
    Public _reportTitle As String
    Public _fromText As String
    Public _toText As String
    Public _footerText As String
    Public _dateText As String
    Public _captionText As String
    Public _filterText As String
    Public _headingText As String
    Public _summaryText As String
    ''' <summary>
    ''' Year, month and day go into the header, the query and the New Date in LoadDetail; a
    ''' combination that is not a real date makes LoadDetail fail and return Nothing.
    ''' </summary>
    Public _reportYear As Integer
    Public _reportMonth As Integer
    Public _reportDay As Integer
    ''' <summary>
    ''' Chooses which of two query shapes RefreshGrid builds, and is passed through to
    ''' LoadAccountBalances.
    ''' </summary>
    Public _showDetails As Boolean
    ''' <summary>
    ''' Each _show flag switches a group of grid columns and decides which parts go into the query
    ''' text, SearchCode, the detail filter and the StringJoiner.DataRecord flags.
    ''' </summary>
    Public _showItemColumns As Boolean
    Public _showCodeColumns As Boolean
    Public _showAmountColumns As Boolean
    Public _showTaxColumns As Boolean
    Public _showDiscountColumns As Boolean
    Public _showTotalColumns As Boolean
    Public _showDetailColumns As Boolean
    Public _showNoteColumns As Boolean
    Public _showSummaryColumns As Boolean
    ''' <summary>
    ''' Row index remembered on double-click so ResultPanel_Changed can reload the same position; it
    ''' stays 0 until a row is double-clicked.
    ''' </summary>
    Private _selectedRow As Long

    Public Sub New()
        InitializeComponent()
        ' CInt converts whatever CurrentYear holds, so a value that cannot become an Integer makes
        ' the form's construction fail.
        _reportYear = CInt(AppInfo.CurrentData.CurrentYear)
        _reportMonth = AppInfo.CurrentData.CurrentMonth
        _reportDay = AppInfo.CurrentData.CurrentMonth
    End Sub

    ''' <summary>
    ''' Blanks cells of the listed columns whose value is numerically zero; DBNull cells are left
    ''' for the grid's normal formatting.
    ''' </summary>
    Private Sub RecordGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RecordGrid.CellFormatting
        Dim cols As Integer = e.ColumnIndex

        Select Case cols
            Case -11, -3
                Dim q As Boolean = IsDBNull(e.Value)       '判断是否为空
                If q = True Then
                    Exit Sub
                Else
                    ' e.Value is parsed as text, so a non-numeric cell value throws here inside
                    ' the paint path.
                    Dim c As Double = Double.Parse(e.Value)        '将字符串的值转为数值型
                    c = Convert.ToDouble(c.ToString(""))
                    If c = 0 Then                                 '数字型数值等于零时，字符串赋值为空
                        e.Value = String.Empty
                        ' FormattingApplied tells the grid the blank text is final and needs no
                        ' further conversion.
                        e.FormattingApplied = True
                    End If
                End If
        End Select
    End Sub

    Public Sub RefreshGrid()

        ' The heading repeats the same year, month and day fields that the query uses, so it
        ' always matches the last RefreshGrid.
        Me.HeaderLabel.Text = CStr(_reportYear) & "年" & CStr(_reportMonth) & "月" & CStr(_reportDay) & "日往来单位列表"

        '以下代码设定在查询时显示哪些列
        Try
            ' Any column name missing from the grid throws here and is reported by the message box
            ' in the Catch below; _showItemColumns drives five columns and _showDetailColumns
            ' nine.
            With Me.RecordGrid
                .Columns("RowNumberColumn").Visible = _showItemColumns
                .Columns("BalanceColumn").Visible = _showItemColumns
                .Columns("MaximumColumn").Visible = _showItemColumns
                .Columns("BalanceColumn3").Visible = _showItemColumns
                .Columns("SupplierColumn").Visible = _showItemColumns
                .Columns("DescriptionColumn").Visible = _showCodeColumns
                .Columns("StatusColumn").Visible = _showAmountColumns
                .Columns("GroupColumn").Visible = _showTaxColumns
                .Columns("CodeColumn").Visible = _showDiscountColumns
                .Columns("TaxColumn").Visible = _showTotalColumns
                .Columns("DiscountColumn").Visible = _showDetailColumns
                .Columns("LevelColumn").Visible = _showDetailColumns
                .Columns("ModeColumn").Visible = _showDetailColumns
                .Columns("ClosingColumn").Visible = _showDetailColumns
                .Columns("MinimumColumn").Visible = _showDetailColumns
                .Columns("LevelColumn3").Visible = _showDetailColumns
                .Columns("WeightColumn").Visible = _showDetailColumns
                .Columns("BatchColumn").Visible = _showDetailColumns
                .Columns("ExpiryColumn").Visible = _showDetailColumns
                .Columns("AmountColumn").Visible = _showSummaryColumns
                .Columns("ReferenceColumn").Visible = _showNoteColumns
            End With

            ' The text fields are reset before the appends below, so calling RefreshGrid again
            ' does not pile up fragments from the previous run.
            _reportTitle = ""
            _toText = ""
            _fromText = ""
            _dateText = ""
            _captionText = ""
            _headingText = ""

            Dim table As DataTable
            Dim period As AppInfo.PreviousPeriod
            Dim periodYear, periodMonth As Integer

            ' Each enabled flag appends its fragments in this fixed order, and that order decides
            ' where each part lands in the query string.
            If _showCodeColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showAmountColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showTaxColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showDiscountColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showTotalColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showDetailColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showSummaryColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showNoteColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If
            If _showItemColumns Then
                _reportTitle &= ""
                _toText &= ""
                _fromText &= ""
                _dateText &= ""
                _captionText &= ""
                _headingText &= ""
            End If

            ' Text shorter than 9 characters is dropped; otherwise, when the first 11 characters
            ' match the fixed prefix, Substring(12) removes those 11 plus the one character after
            ' them before the text is re-wrapped.
            If _fromText.Length < 9 Then
                _fromText = ""
            ElseIf _fromText.Substring(0, 11) = "" Then
                _fromText = "" & _fromText.Substring(12) & ""
            End If

            ' Same trimming for the date text: under 7 characters it is dropped; otherwise a
            ' matching 9-character prefix and the character after it, 10 in all, are removed.
            If _dateText.Length < 7 Then
                _dateText = ""
            ElseIf _dateText.Substring(0, 9) = "" Then
                _dateText = "" & _dateText.Substring(10) & ""
            End If

            ' Only the report year is given to PreviousPeriod; its Year and Month are placed at
            ' the front of the query next to the current period.
            period = New AppInfo.PreviousPeriod(_reportYear)
            periodYear = period.Year
            periodMonth = period.Month

            ' The second shape also embeds CStr(Not _showDetails), which in that branch is always
            ' the text "True" because _showDetails is False there.
            If _showDetails Then
                _reportQuery = "" & _reportTitle & "" & CStr(periodYear) & "" & CStr(periodMonth) & "" & _dateText & "" & CStr(_reportYear) & "" & CStr(_reportMonth) & "" & _dateText & "" & CStr(_reportYear) & "" & CStr(_reportMonth) & "" & CStr(_reportDay) & "" & _dateText & "" & _fromText & "" & _toText & _footerText
            Else
                _reportQuery = "" & _reportTitle & "" & CStr(periodYear) & "" & CStr(periodMonth) & "" & _dateText & "" & CStr(_reportYear) & "" & CStr(_reportMonth) & "" & CStr(Not _showDetails) & "" & _dateText & "" & CStr(_reportYear) & "" & CStr(_reportMonth) & "" & CStr(_reportDay) & "" & CStr(Not _showDetails) & "" & _dateText & "" & _fromText & "" & _toText & _footerText
            End If

            table = LedgerReports.QueryTable(_reportQuery)

            ' Amounts are rounded to 5 places before the sign test, so a residue such as -0.000001
            ' rounds to zero and takes the Case 0 branch instead of being flipped.
            For Each row As DataRow In table.Rows
                row("交易编号") = Math.Round(row("交易编号"), 5)
                Select Case row("交易编号")
                    Case Is < 0
                        ' Negative amounts are stored as positive and their sign is carried by
                        ' OpeningDirection instead.
                        row("交易编号") = row("交易编号") * -1
                        ' 交易编号 is already positive here, so a DBNull 币种编号 receives the original
                        ' negative amount: -12.5 becomes 12.5 on the line above and 币种编号 is set to
                        ' -12.5.
                        row("币种编号") = If(IsDBNull(row("币种编号")), row("交易编号") * -1, row("币种编号") * -1)
                        row("OpeningDirection") = ""
                    Case 0
                        row("OpeningDirection") = ""
                    Case Is > 0
                        row("OpeningDirection") = ""
                End Select

                ' The closing pair follows the same rule, but 期初外币 is negated without a DBNull
                ' check.
                row("期末外币") = Math.Round(row("期末外币"), 5)
                Select Case row("期末外币")
                    Case Is < 0
                        row("期末外币") = row("期末外币") * -1
                        row("期初外币") = row("期初外币") * -1
                        row("ClosingDirection") = ""
                    Case 0
                        row("ClosingDirection") = ""
                    Case Is > 0
                        row("ClosingDirection") = ""
                End Select
            Next

            ' Turning off auto generation keeps only the designer columns, whose visibility was
            ' set above.
            Me.RecordGrid.AutoGenerateColumns = False
            ' Each header's first argument equals the previous first argument plus its second
            ' (15+5=20, 20+4=24, 24+4=28), so the four headers sit side by side without overlap.
            Me.RecordGrid.AddMergedHeader(15, 5, "")
            Me.RecordGrid.AddMergedHeader(20, 4, "")
            Me.RecordGrid.AddMergedHeader(24, 4, "")
            Me.RecordGrid.AddMergedHeader(28, 5, "")

            ' SearchCode starts from CHR_PROJECT_NAME and gains one converted part for each
            ' enabled flag, in the same order as the column groups.
            table.Columns.Add("SearchCode", GetType(String))
            For Each row As DataRow In table.Rows
                row("SearchCode") = LedgerReports.ToSearchCode(CStr(row("CHR_PROJECT_NAME")))
                If _showCodeColumns Then
                    row("SearchCode") = row("SearchCode") & "" & LedgerReports.ToSearchCode(CStr(row("Description") & ""))
                End If
                If _showAmountColumns Then
                    row("SearchCode") = row("SearchCode") & "" & LedgerReports.ToSearchCode(CStr(row("NUM_PROJECT_ID") & ""))
                End If
                If _showTaxColumns Then
                    row("SearchCode") = row("SearchCode") & "" & LedgerReports.ToSearchCode(CStr(row("CHR_REMARK") & ""))
                End If
                If _showDiscountColumns Then
                    row("SearchCode") = row("SearchCode") & "" & LedgerReports.ToSearchCode(CStr(row("Code") & ""))
                End If
                If _showTotalColumns Then
                    row("SearchCode") = row("SearchCode") & "" & LedgerReports.ToSearchCode(CStr(row("TaxName") & ""))
                End If
                If _showDetailColumns Then
                    row("SearchCode") = row("SearchCode") & "" & LedgerReports.ToSearchCode(CStr(row("DiscountName") & ""))
                End If
            Next

            ' Binding the DefaultView is what lets FilterTextBox_TextChanged cast DataSource to
            ' DataView and set RowFilter; filtering before the first RefreshGrid fails that cast.
            Me.RecordGrid.DataSource = table.DefaultView
        Catch ex As Exception
            ' On any failure the grid keeps whatever source it had before.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub

    Private Sub ReportForm5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As System.Data.DataRow
        ' Adds one starting row to summary_direction each time the form loads; columns 2 to 6 and
        ' 8 are set to zero and all others keep their defaults.
        dr = Me.ReportDataSet.Tables("summary_direction").NewRow
        dr(2) = 0
        dr(3) = 0
        dr(4) = 0
        dr(5) = 0
        dr(6) = 0
        dr(8) = 0
        Me.ReportDataSet.Tables("summary_direction").Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' For columns 2 and 8, zero is shown blank, and any nonzero value gets a red background; a
    ''' negative value is written as a minus sign followed by its magnitude.
    ''' </summary>
    Private Sub RecordGrid_CellFormatting1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)

        If IsDBNull(e.Value) Then Exit Sub

        Select Case e.ColumnIndex
            Case 2, 8
                Select Case e.Value
                    Case Is = 0
                        e.Value = ""
                    Case Is > 0
                        e.Value = "" & e.Value
                        e.CellStyle.BackColor = Color.Red
                    Case Is < 0
                        e.Value = "-" & e.Value * -1
                        e.CellStyle.BackColor = Color.Red
                End Select
                e.FormattingApplied = True
        End Select

    End Sub

    Private Sub RecordGrid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles RecordGrid.CellMouseDoubleClick
        Try
            ' Row index -1 is the header row, so clicks there are ignored.
            If e.RowIndex > -1 Then
                ' Stored before loading so ResultPanel_Changed can repeat the same row later.
                _selectedRow = e.RowIndex
                LoadDetail(_selectedRow)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the balance table for one grid row, or Nothing when any step throws; along the way
    ''' it overwrites _filterText and _summaryText, rebinds ResultsGrid, sets its title and opens
    ''' the detail panel.
    ''' </summary>
    Private Function LoadDetail(ByVal irow As Long) As DataTable
        Dim odgvrow As DataGridViewRow
        Dim record As StringJoiner.DataRecord
        Dim result As DataTable
        Try
            odgvrow = Me.RecordGrid.Rows(CInt(irow))
            _filterText = ""
            _summaryText = ""
            Dim ds As DataTable

            ' A part is added only when its flag is on and the cell's text is non-empty; a cell
            ' holding Nothing makes ToString throw, and the function then returns Nothing.
            If _showCodeColumns AndAlso odgvrow.Cells("QuantityColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("QuantityColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("DescriptionColumn").Value & "")
            End If
            If _showAmountColumns AndAlso odgvrow.Cells("TotalColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("TotalColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("StatusColumn").Value & "")
            End If
            If _showTaxColumns AndAlso odgvrow.Cells("CountColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("CountColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("GroupColumn").Value & "")
            End If
            If _showDiscountColumns AndAlso odgvrow.Cells("NetColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("NetColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("CodeColumn").Value & "")
            End If
            If _showTotalColumns AndAlso odgvrow.Cells("TaxColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("TaxColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("TaxColumn").Value & "")
            End If
            If _showDetailColumns AndAlso odgvrow.Cells("DiscountColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("DiscountColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("DiscountColumn").Value & "")
            End If
            If _showSummaryColumns AndAlso odgvrow.Cells("AmountColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("AmountColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("AmountColumn").Value & "")
            End If
            If _showNoteColumns AndAlso odgvrow.Cells("ReferenceColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("ReferenceColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("ReferenceColumn").Value & "")
            End If
            If _showItemColumns AndAlso odgvrow.Cells("RowNumberColumn").Value.ToString().Length > 0 Then
                _filterText = CStr(_filterText & "" & odgvrow.Cells("RowNumberColumn").Value & "")
                _summaryText = CStr(_summaryText & "" & odgvrow.Cells("RowNumberColumn").Value & "")
            End If

            ' Text under 10 characters is replaced by the row's ItemKey alone and the summary is
            ' cleared; from 14 characters up, a matching 13-character prefix plus one more
            ' character are dropped, ItemKey is appended and the summary loses its first 8
            ' characters; 10 to 13 characters are kept unchanged.
            If _filterText.Length < 10 Then
                _filterText = CStr("" & odgvrow.Cells("ItemKeyColumn").Value & "")
                _summaryText = String.Empty
            ElseIf _filterText.Length >= 14 AndAlso _filterText.Substring(0, 13) = "" Then
                _filterText = CStr("" & _filterText.Substring(14) & "" & odgvrow.Cells("ItemKeyColumn").Value & "")
                _summaryText = "" & _summaryText.Substring(8)
            End If

            ' Hidden while the detail panel is open; CloseButton_Click shows them again.
            Me.NavSeparator.Visible = False
            Me.RefreshButton.Visible = False

            ' The record's flags mirror the form's column flags, and its text fields are copied
            ' from the selected row's cells.
            record = New StringJoiner.DataRecord() With {.IsReviewed = _showTotalColumns, .IsDefault = _showAmountColumns, .IsPosted = _showTaxColumns, .IsClosed = _showDiscountColumns, .IsActive = _showItemColumns, .IsPrinted = _showCodeColumns, .IsDeleted = _showDetailColumns}
            record.IsActive = _showItemColumns
            record.Line3 = CStr(odgvrow.Cells("QuantityColumn").Value & "")
            record.Line2 = CStr(odgvrow.Cells("TaxColumn").Value & "")
            record.Subtitle = CStr(odgvrow.Cells("TaxColumn").Value & "")
            record.Suffix = CStr(odgvrow.Cells("CountColumn").Value & "")
            record.Line1 = CStr(odgvrow.Cells("NetColumn").Value & "")
            record.Line4 = CStr(odgvrow.Cells("AmountColumn").Value & "")
            record.Code = CStr(odgvrow.Cells("ItemKeyColumn").Value & "")
            record.Prefix = CStr(odgvrow.Cells("TotalColumn").Value & "")
            record.Line7 = CStr(odgvrow.Cells("ReferenceColumn").Value & "")

            ' New Date throws for an impossible date, which sends control to the Catch and returns
            ' Nothing.
            ds = LedgerReports.LoadAccountBalances(New Date(_reportYear, _reportMonth, _reportDay), CStr(odgvrow.Cells("ItemKeyColumn").Value), _showDetails)

            ' Auto generation is switched off before binding, so only the designer columns appear
            ' in ResultsGrid.
            Me.ResultPanel.ResultsGrid.AutoGenerateColumns = False
            Me.ResultPanel.ResultsGrid.DataSource = ds.DefaultView
            With Me.ResultPanel.ResultsGrid
                .Columns("MaximumColumn").Visible = _showItemColumns
                .Columns("BalanceColumn3").Visible = _showItemColumns
                .Columns("SupplierColumn").Visible = _showItemColumns
                .Columns("ClosingColumn").Visible = _showDetailColumns
                .Columns("LevelColumn3").Visible = _showDetailColumns
                .Columns("BatchColumn").Visible = _showDetailColumns
            End With

            ' PrintButton_Click passes this title text to the report as its date parameter.
            Me.ResultPanel.TitleLabel.Text = CStr(odgvrow.Cells(0).Value & "" & _summaryText & "" & _reportYear & "年" & _reportMonth & "月" & _reportDay & "")

            If Me.MainSplitContainer.Panel2Collapsed Then Me.MainSplitContainer.Panel2Collapsed = False

            ' The returned table is the one bound to ResultsGrid, so changes made to it by a
            ' caller show in the grid.
            result = ds
        Catch ex As Exception
            result = Nothing
        End Try
        Return result
    End Function

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        ' Reverses the interface changes LoadDetail made when it opened the panel.
        Me.MainSplitContainer.Panel2Collapsed = True
        Me.NavSeparator.Visible = True
        Me.RefreshButton.Visible = True
    End Sub

    Private Sub HelpToolButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolButton.Click
        ' Shows the project's default DateFilterForm instance modally.
        My.Forms.DateFilterForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints whatever ResultsGrid is bound to, so a detail must have been loaded first.
    ''' </summary>
    Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Dim rpc As ReportParameterCollection
        Dim ce As BindingSource
        Try
            rpc = New ReportParameterCollection
            rpc.Add(New ReportParameter("rptname", "掌心账本", False))
            rpc.Add(New ReportParameter("rptdanw", AppInfo.CurrentData.CompanyName, False)) '显示单位
            rpc.Add(New ReportParameter("rptdate", Me.ResultPanel.TitleLabel.Text, False)) '显示时间
            rpc.Add(New ReportParameter("rptdtsm", AppInfo.AppTitle & CStr(Now.Date), False))
            ce = New BindingSource With {.DataSource = Me.ResultPanel.ResultsGrid.DataSource}
            ' Sends the detail grid, its binding source and the four parameters to the shared
            ' viewer on ReportForm4, which is then shown with this form as owner.
            LedgerReports.ConfigureReportViewer(Me.ResultPanel.ResultsGrid, My.Forms.ReportForm4.ReportViewer1, "sjy", ce, "销售记录明细表", rpc, True, False, LedgerReports.ReportSource.订货单加数量, True)
            My.Forms.ReportForm4.Show(Me)
        Catch ex As LocalProcessingException
            ' Shows the innermost message available up to two levels down: the inner exception's
            ' inner exception, else the inner exception, else this one.
            MsgBox(If(ex.InnerException?.InnerException, If(ex.InnerException, ex)).Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub FilterTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterTextBox.TextChanged
        Try
            ' A digit as the first character filters by account-number prefix, so typing 10 yields
            ' 账户编号 like '10%'; any other text is converted to a search code and matched anywhere
            ' in 账户名称.
            If Char.IsNumber(CChar(sender.Text)) Then
                DirectCast(Me.RecordGrid.DataSource, DataView).RowFilter = "账户编号 like '" & LedgerReports.LikeText(CStr(sender.Text)) & "%'  "
            Else
                Dim content As String = LedgerReports.ToSearchCode(CStr(sender.Text))
                DirectCast(Me.RecordGrid.DataSource, DataView).RowFilter = "账户名称 like '%" & LedgerReports.LikeText(content) & "%'  "
            End If
        Catch ex As EvaluateException
        End Try
    End Sub

    Private Sub PrintGridMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintGridMenuItem.Click
        Try
            Dim rpc As New ReportParameterCollection
            rpc.Add(New ReportParameter("rptname", "出纳日记帐", False))
            rpc.Add(New ReportParameter("rptdanw", AppInfo.CurrentData.CompanyName, False)) '显示单位
            ' Uses the list heading as the report's date text, while the detail print uses the
            ' panel title.
            rpc.Add(New ReportParameter("rptdate", Me.HeaderLabel.Text, False)) '显示时间
            rpc.Add(New ReportParameter("rptdtsm", AppInfo.AppTitle & CStr(Now.Date), False))

            Dim ce As New BindingSource With {.DataSource = Me.RecordGrid.DataSource}
            LedgerReports.ConfigureReportViewer(Me.RecordGrid, My.Forms.ReportForm4.ReportViewer1, "sjy", ce, "销售记录明细表", rpc, True, False, LedgerReports.ReportSource.订货单加数量, True)
            My.Forms.ReportForm4.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Collects the detail of every summary row into one table and prints it; a row whose detail
    ''' fails to load is left out.
    ''' </summary>
    Private Sub ExportMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportMenuItem.Click
        Dim gridRow As DataGridViewRow
        Dim rpc As ReportParameterCollection
        Dim i As Integer
        Dim allRows, detail As DataTable
        Dim view As DataView
        Dim ce As BindingSource
        Try
            ' The loop below walks RecordGrid rows by position up to the view's row count, so grid
            ' row order and view order are taken to match.
            view = DirectCast(Me.RecordGrid.DataSource, DataView)
            ' Account records are loaded once before any LoadDetail call in this method.
            LedgerReports.LoadAccountRecords()
            My.Forms.ProgressForm.Show(Me)
            ' The first row's detail is loaded only to obtain the column layout and then emptied;
            ' if it returns Nothing, the next line throws and the Catch reports it.
            allRows = LoadDetail(0L)
            allRows.Rows.Clear()
            My.Forms.ProgressForm.ProgressBar.Maximum = view.Count
            ' The merged table gets GroupKey up front so its columns line up with each detail
            ' table, which gains the same column before being copied in.
            allRows.Columns.Add("GroupKey", GetType(String))
            For i = 0 To view.Count - 1
                gridRow = Me.RecordGrid.Rows(i)
                ' Each call rebinds ResultsGrid and rewrites _summaryText, which is read right
                ' after for this row, so the order of these steps matters.
                detail = LoadDetail(i)
                If detail IsNot Nothing Then
                    detail.Columns.Add("GroupKey", GetType(String))
                    For Each dr As DataRow In detail.Rows
                        ' GroupKey joins the row's summary cells in a fixed order so the report
                        ' can group detail rows by their parent row.
                        dr("GroupKey") = gridRow.Cells("TotalColumn").Value & "" & gridRow.Cells("QuantityColumn").Value & "" & gridRow.Cells("TaxColumn").Value & "" & gridRow.Cells("TaxColumn").Value & "" & gridRow.Cells("CountColumn").Value & "" & gridRow.Cells("NetColumn").Value & "" & gridRow.Cells("AmountColumn").Value & "" & gridRow.Cells("ItemKeyColumn").Value & ""
                        dr("CHR_PROJECT_NAME") = gridRow.Cells("ItemNameColumn").Value & "" & _summaryText
                    Next
                    ' Rows are appended to allRows with LoadOption.PreserveChanges; a row whose
                    ' detail returned Nothing adds nothing but still advances the progress bar.
                    detail.AsEnumerable().CopyToDataTable(allRows, LoadOption.PreserveChanges)
                End If
                My.Forms.ProgressForm.ProgressBar.PerformStep()
            Next

            ce = New BindingSource
            ce.DataSource = allRows
            rpc = New ReportParameterCollection
            rpc.Add(New ReportParameter("rptname", "录入期初数据", False))
            rpc.Add(New ReportParameter("rptdanw", "" & AppInfo.CurrentData.CompanyName, False)) '显示单位
            rpc.Add(New ReportParameter("rptdate", CStr(_reportYear) & "年" & CStr(_reportMonth) & "" & CStr(_reportDay) & "", False)) '显示时间
            rpc.Add(New ReportParameter("rptdtsm", CStr(Now.Date) & AppInfo.AppTitle, False))
            ' ResultsGrid passed here is the one left bound to the last row's detail by the loop,
            ' while the report data comes from the merged allRows.
            LedgerReports.ConfigureReportViewer(Me.ResultPanel.ResultsGrid, My.Forms.ReportForm4.ReportViewer1, "sjy", ce, "录入期初数据", rpc, True, False, LedgerReports.ReportSource.新单, True)
            ' The progress form is closed before the report is shown.
            My.Forms.ProgressForm.Close()
            My.Forms.ReportForm4.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub ResultPanel_Changed() Handles ResultPanel.Changed
        ' The list is rebuilt first, then the detail is reloaded for the row now sitting at the
        ' remembered index.
        RefreshGrid()
        LoadDetail(_selectedRow)
    End Sub
End Class
