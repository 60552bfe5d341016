' Builds a ledger report for the chosen year, month and WarehouseId and lets the user filter it,
' open one row's statement in a side panel, and print, export or preview either list or a combined
' statement. Callers set ReportYear, ReportMonth, WarehouseId, IsDetailed and ShowAllRows and then
' call LoadItems, which puts a DataView in ItemBindings. Every filter handler, the search box and
' the summary report cast ItemBindings.DataSource back to a DataView, so they need LoadItems to
' have run first. Double-clicking a RecordGrid row calls 委托列详情, which fills DetailPanel. The 列印表格
' handlers print from that panel.
Imports Microsoft.Reporting.WinForms

Public Class ItemReportForm
    Private 戶頭名字 As String
    Private 戶口單號 As String
    Dim 月份 As Integer
    Dim 年份 As Integer
    Dim 月帳結存 As Integer
    Public IsDetailed As Boolean
    ''' <summary>
    ''' Loaded once when the form is built and used as a lookup keyed by a row's Column10 value in
    ''' 委托列详情. 匯總報表 loads its own fresh copy instead.
    ''' </summary>
    Private 戶頭標號表 As Hashtable = LedgerReports.LoadAccountRecords()
    Dim 結餘表 As Boolean
    ''' <summary>
    ''' Passed unchanged to every LedgerReports builder call.
    ''' </summary>
    Public Property ShowAllRows As Boolean
        Get
            Return 結餘表
        End Get
        Set(value As Boolean)
            結餘表 = value
        End Set
    End Property


    Public Property SelectedItemCode As String
        Get
            Return 戶口單號
        End Get
        Set(value As String)
            戶口單號 = value
        End Set
    End Property

    Public Property SelectedItemName As String
        Get
            Return 戶頭名字
        End Get
        Set(value As String)
            戶頭名字 = value
        End Set
    End Property

    Public Property ReportMonth As Integer
        Get
            Return 月份
        End Get
        Set(value As Integer)
            月份 = value
        End Set
    End Property

    Public Property ReportYear As Integer
        Get
            Return 年份
        End Get
        Set(value As Integer)
            年份 = value
        End Set
    End Property
    ''' <summary>
    ''' Although it backs 月帳結存, every caller uses it as the third date part, after year and month,
    ''' and the titles print it before "日".
    ''' </summary>
    Public Property WarehouseId As Integer
        Get
            Return 月帳結存
        End Get
        Set(value As Integer)
            月帳結存 = value
        End Set
    End Property
    ''' <summary>
    ''' Blanks zero cells in columns 2 to 6 and 8. AndAlso checks for DBNull first, so Double.Parse
    ''' never sees a null cell. For example, a cell holding 0 or "0.00" shows as empty, while 12.5
    ''' keeps the default formatting.
    ''' </summary>
    Private Sub 禁零顯示(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles RecordGrid.CellFormatting

        Select Case e.ColumnIndex
            Case 2, 3, 4, 5, 6, 8
                Dim Cellvalue As Boolean = Not IsDBNull(e.Value) AndAlso Double.Parse(e.Value) = 0
                If Cellvalue Then
                    e.Value = [String].Empty
                    e.FormattingApplied = True
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the data from scratch, so any earlier RowFilter is lost when this runs again, for
    ''' example from the refresh button.
    ''' </summary>
    Public Sub LoadItems()

        Me.SummaryLabel.Text = ReportYear & "年" & ReportMonth & "月" & WarehouseId & "日結存"

        Dim 現金銀行查詢r As DataTable
        ' IsDetailed only chooses which builder runs. Both builders take the same four arguments.
        If IsDetailed Then
            現金銀行查詢r = LedgerReports.BuildLedgerTable(ReportYear, ReportMonth, WarehouseId, ShowAllRows)


        Else
            現金銀行查詢r = LedgerReports.BuildLedgerSummaryTable(ReportYear, ReportMonth, WarehouseId, ShowAllRows)

        End If

        現金銀行查詢r.Columns.Add("己出", GetType(String))
        ' Each row needs a non-null 單號, because CStr would throw on DBNull before the loop ends.
        For Each row As DataRow In 現金銀行查詢r.Rows

            row("己出") = LedgerReports.ToSearchCode(CStr(row("單號")))


        Next
        ' Binding DefaultView, not the table, is what lets the filter and search handlers set
        ' RowFilter on ItemBindings.DataSource.
        ItemBindings.DataSource = 現金銀行查詢r.DefaultView
    End Sub
    ''' <summary>
    ''' Runs on form Load, despite its name. It adds one row to DataTable1 with zero in columns 2 to
    ''' 6 and 8, the same columns 禁零顯示 blanks.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim 現金銀行查詢bn As DataRow = Me.ReportData.Tables("DataTable1").NewRow()

        現金銀行查詢bn.Item(2) = 0
        現金銀行查詢bn.Item(3) = 0
        現金銀行查詢bn.Item(4) = 0
        現金銀行查詢bn.Item(5) = 0
        現金銀行查詢bn.Item(6) = 0
        現金銀行查詢bn.Item(8) = 0
        Me.ReportData.Tables("DataTable1").Rows.Add(現金銀行查詢bn)


    End Sub
    ''' <summary>
    ''' For columns 2 and 8 it shows zero as empty. Positive values get the 已来 prefix and negatives
    ''' get 已去 with the sign removed, both on red. For example, -30 shows as "已去  30".
    ''' </summary>
    Private Sub Grid_CellFormatting(ByVal sender As Object, ByVal e As Windows.Forms.DataGridViewCellFormattingEventArgs)
        Dim n As Object
        ' Leaving early on DBNull keeps the comparisons below from running on a null value.
        If IsDBNull(e.Value) Then Exit Sub
        Select Case e.ColumnIndex
            Case 2, 8
                n = e.Value
                If n = 0 Then

                    e.Value = ""
                ElseIf n > 0 Then
                    e.Value = "已来  " & e.Value
                    e.CellStyle.BackColor = Color.Red
                ElseIf n < 0 Then
                    e.Value = "已去  " & e.Value * -1
                    e.CellStyle.BackColor = Color.Red
                End If
                e.FormattingApplied = True
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Takes a RecordGrid row index and fills DetailPanel with that row's statement. The account
    ''' key comes from looking up the row's Column10 value in 戶頭標號表.
    ''' </summary>
    Private Sub 委托列详情([long] As Long)

        Dim iRow As DataGridViewRow = RecordGrid.Rows(CInt([long]))
        ' These two toolbar items stay hidden while the panel is open. HideDetailButton_Click
        ' shows them again.
        ToolbarSeparatorOne.Visible = False
        ExportButton.Visible = False
        Dim showform As DataTable = LedgerReports.BuildStatement(戶頭標號表(iRow.Cells("Column10").Value), ReportYear, ReportMonth, WarehouseId, CStr(iRow.Cells("Column10").Value), ShowAllRows, IsDetailed)
        ' With AutoGenerateColumns off, only the columns defined for DetailPanel.DataGrid appear,
        ' whatever else the statement table holds.
        DetailPanel.DataGrid.AutoGenerateColumns = False
        DetailPanel.BindingSource.DataSource = showform.DefaultView
        CType(DetailPanel.BindingSource.DataSource, DataView).RowFilter = String.Empty
        DetailPanel.TitleLabel.Text = iRow.Cells("Column1").Value & "   " & ReportYear & "年" & ReportMonth & "月" & WarehouseId & "日"
        If MainSplitter.Panel2Collapsed Then MainSplitter.Panel2Collapsed = False
    End Sub


    Private Sub 現金銀行查詢Grid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As Windows.Forms.DataGridViewCellMouseEventArgs) Handles RecordGrid.CellMouseDoubleClick
        Try
            ' RowIndex is -1 for the column header row, so header double-clicks are ignored. Any
            ' failure while building the detail is swallowed silently.
            If e.RowIndex > -1 Then 委托列详情(e.RowIndex)
        Catch
        End Try
    End Sub

    Private Sub 現金銀行查詢Grid_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RecordGrid.SelectionChanged
        ' CurrentRow is Nothing while the grid has no current row, for example when it is empty.
        If RecordGrid.CurrentRow Is Nothing Then Exit Sub
        SelectedItemCode = CStr(RecordGrid.CurrentRow.Cells("Column10").Value)
        SelectedItemName = CStr(RecordGrid.CurrentRow.Cells("Column11").Value)
    End Sub

    ''' <summary>
    ''' The argument selects the output: 1 previews, 2 prints, 3 exports and 4 opens ReportForm4's
    ''' viewer. Any other value builds the parameters and does nothing. The source is RecordGrid's
    ''' own data, so the current filter carries through.
    ''' </summary>
    Private Sub 列印戶頭(ByVal e As Integer)
        Try
            Dim bd As New BindingSource
            bd.DataSource = RecordGrid.DataSource
            Dim pars As New ReportParameterCollection
            pars.Add(New ReportParameter("ReportTile", "戶頭帳務帳單", False))
            pars.Add(New ReportParameter("CountName", "公司名稱: " & AppInfo.CurrentData.CompanyName, False))
            pars.Add(New ReportParameter("wht", SummaryLabel.Text, False))
            ' The current date is joined directly to the application title, with no separator.
            pars.Add(New ReportParameter("tim", (Now.Date & AppInfo.AppTitle), False))

            Dim fss As String = String.Empty

            Select Case e

                Case 1
                    LedgerReports.OutputReport(RecordGrid, "Reports/詳情查詢r.rdlc", "DataTable1", bd, LedgerReports.ReportGroupKind.Preview, pars, LedgerReports.ReportSource.Url, fss, True)

                Case 2
                    LedgerReports.OutputReport(RecordGrid, "Reports/詳情查詢r.rdlc", "DataTable1", bd, LedgerReports.ReportGroupKind.Print, pars, LedgerReports.ReportSource.Url, fss, True)

                Case 3
                    LedgerReports.OutputReport(RecordGrid, "Reports/詳情查詢r.rdlc", "DataTable1", bd, LedgerReports.ReportGroupKind.Export, pars, LedgerReports.ReportSource.Url, fss, True)

                Case 4
                    LedgerReports.ConfigureReportViewer(RecordGrid, My.Forms.ReportForm4.ReportViewer1, "Reports/詳情查詢r.rdlc", bd, "DataTable1", pars, True, False, LedgerReports.ReportSource.Url, True)
                    My.Forms.ReportForm4.Show(Me)
            End Select


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub
    ''' <summary>
    ''' Same four modes as 列印戶頭, but it reads from DetailPanel, uses the panel title as the wht
    ''' parameter and passes False as the last argument.
    ''' </summary>
    Private Sub 列印表格(ByVal e As Integer)
        Try
            Dim bd As New BindingSource
            bd.DataSource = DetailPanel.BindingSource.DataSource
            Dim pars As New ReportParameterCollection
            pars.Add(New ReportParameter("ReportTile", "表格帳務帳單", False))
            pars.Add(New ReportParameter("CountName", "公司名稱: " & AppInfo.CurrentData.CompanyName, False))
            pars.Add(New ReportParameter("wht", DetailPanel.TitleLabel.Text, False))
            pars.Add(New ReportParameter("tim", (Now.Date & AppInfo.AppTitle), False))

            Dim fss As String = String.Empty

            Select Case e
                Case 1
                    LedgerReports.OutputReport(DetailPanel.DataGrid, "Reports/詳情查詢r.rdlc", "DataTable1", bd, LedgerReports.ReportGroupKind.Preview, pars, LedgerReports.ReportSource.Url, fss, False)

                Case 2
                    LedgerReports.OutputReport(DetailPanel.DataGrid, "Reports/詳情查詢r.rdlc", "DataTable1", bd, LedgerReports.ReportGroupKind.Print, pars, LedgerReports.ReportSource.Url, fss, False)

                Case 3
                    LedgerReports.OutputReport(DetailPanel.DataGrid, "Reports/詳情查詢r.rdlc", "DataTable1", bd, LedgerReports.ReportGroupKind.Export, pars, LedgerReports.ReportSource.Url, fss, False)

                Case 4
                    LedgerReports.ConfigureReportViewer(DetailPanel.DataGrid, My.Forms.ReportForm4.ReportViewer1, "Reports/詳情查詢r.rdlc", bd, "DataTable1", pars, True, False, LedgerReports.ReportSource.Url, False)
                    My.Forms.ReportForm4.Show(Me)
            End Select


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub
    Private Sub 只顯示現金銀行(ByVal sender As Object, ByVal e As EventArgs) Handles SetFilterItem.Click
        ' Replaces any filter, including one set by the search box.
        CType(ItemBindings.DataSource, DataView).RowFilter = "顏色 = '已出'"
    End Sub

    Private Sub 顯示空白欄位(sender As Object, e As EventArgs) Handles ClearFilterItem.Click
        CType(ItemBindings.DataSource, DataView).RowFilter = String.Empty

    End Sub

    ''' <summary>
    ''' Appends with "or" when a filter already exists, otherwise starts a new one.
    ''' </summary>
    Private Sub 顯示空白欄位2(sender As Object, e As EventArgs) Handles FilterIncludeItem.Click
        If CType(ItemBindings.DataSource, DataView).RowFilter.Length > 0 Then
            CType(ItemBindings.DataSource, DataView).RowFilter &= " or 顏色 = '已出'"
        Else
            CType(ItemBindings.DataSource, DataView).RowFilter = "顏色 = '已出'"
        End If
    End Sub

    ''' <summary>
    ''' DataView expressions bind "and" tighter than "or". So after "顏色 = '已出' or X", this gives "顏色
    ''' = '已出' or (X and 顏色 = '')".
    ''' </summary>
    Private Sub 不顯示空白欄位2(sender As Object, e As EventArgs) Handles FilterOrItem.Click
        If CType(ItemBindings.DataSource, DataView).RowFilter.Length > 0 Then
            CType(ItemBindings.DataSource, DataView).RowFilter &= " and 顏色 = ''"
        Else
            CType(ItemBindings.DataSource, DataView).RowFilter = "顏色 = ''"
        End If

    End Sub
    Private Sub 清新顯現(sender As Object, e As EventArgs) Handles RefreshButton.Click
        LoadItems()


    End Sub

    Private Sub 預覽列印報表銀行詳情(sender As Object, e As EventArgs) Handles PrintItemOne.Click
        列印戶頭(1)

    End Sub

    Private Sub 打印報表銀行詳情(sender As Object, e As EventArgs) Handles PrintItemTwo.Click
        列印戶頭(2)
    End Sub

    Private Sub 輸出報表銀行詳情(sender As Object, e As EventArgs) Handles PrintItemThree.Click
        列印戶頭(3)
    End Sub

    Private Sub PrintItemFour_Click(sender As Object, e As EventArgs) Handles PrintItemFour.Click
        列印戶頭(4)
    End Sub

    ''' <summary>
    ''' Combines the statements of every row in the current filtered list into one report shown in
    ''' ReportForm4.
    ''' </summary>
    Private Sub 匯總報表(sender As Object, e As EventArgs) Handles SummaryReportItem.Click
        Try
            ' When the panel is collapsed it first opens the statement for row 0, so this needs at
            ' least one row in RecordGrid.
            If MainSplitter.Panel2Collapsed Then
                委托列详情(0)
            End If
            Dim itemView As DataView = CType(ItemBindings.DataSource, DataView)
            ' ToTable takes a snapshot of only the rows passing the current RowFilter, in view
            ' order.
            Dim items As DataTable = itemView.ToTable()
            Dim records As Hashtable = LedgerReports.LoadAccountRecords()
            My.Forms.ProgressForm.Show(Me)
            ' This table is built only for its columns. Its rows are cleared at once so each
            ' account's part can be appended into the same schema.
            Dim allRows As DataTable = LedgerReports.BuildStatement(records("ALL"), ReportYear, ReportMonth, WarehouseId, "ALL", False, False)
            allRows.Rows.Clear()
            My.Forms.ProgressForm.ProgressBar.Maximum = items.Rows.Count
            For Each row As DataRow In items.Rows
                ' Each row's 單號 is both the lookup key into records and the name passed to the
                ' builder.
                Dim part As DataTable = LedgerReports.BuildStatement(records(row("單號")), ReportYear, ReportMonth, WarehouseId, CStr(row("單號")), ShowAllRows, IsDetailed)
                If part IsNot Nothing Then
                    ' PreserveChanges appends the part's rows into allRows, which starts empty.
                    ' Parts that come back as Nothing are skipped.
                    part.AsEnumerable().CopyToDataTable(allRows, LoadOption.PreserveChanges)
                End If
                ' The bar's Maximum equals the item count, so it advances once per account.
                My.Forms.ProgressForm.ProgressBar.PerformStep()
            Next
            Dim view As DataView = allRows.DefaultView
            view.RowFilter = String.Empty
            Dim bd As New BindingSource With {.DataSource = view}
            Dim pars As New ReportParameterCollection
            pars.Add(New ReportParameter("ReportTile", "表格帳務帳單", False))
            pars.Add(New ReportParameter("CountName", "公司名稱：" & AppInfo.CurrentData.CompanyName, False))
            pars.Add(New ReportParameter("wht", ReportYear & "年" & ReportMonth & "月" & WarehouseId & "日", False))
            pars.Add(New ReportParameter("tim", (Now.Date & AppInfo.AppTitle), False))
            ' This report uses 總帳查詢.rdlc with the data source name DataSet1, unlike the DataTable1
            ' used by the single-grid reports.
            LedgerReports.ConfigureReportViewer(DetailPanel.DataGrid, My.Forms.ReportForm4.ReportViewer1, "Reports/總帳查詢.rdlc", bd, "DataSet1", pars, True, False, LedgerReports.ReportSource.Url, False)
            ' The progress form closes before the viewer opens, so the two are never shown
            ' together.
            My.Forms.ProgressForm.Close()
            My.Forms.ReportForm4.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub 預覽列印表格報表(sender As Object, e As EventArgs) Handles DetailPrintOne.Click
        列印表格(1)
    End Sub

    Private Sub 打印表格報表(sender As Object, e As EventArgs) Handles DetailPrintTwo.Click
        列印表格(2)
    End Sub

    Private Sub 輸出表格報表(sender As Object, e As EventArgs) Handles DetailPrintThree.Click
        列印表格(3)
    End Sub

    Private Sub 表格報表(sender As Object, e As EventArgs) Handles DetailPrintFour.Click
        列印表格(4)
    End Sub

    ''' <summary>
    ''' Reverses the toolbar changes made in 委托列详情.
    ''' </summary>
    Private Sub HideDetailButton_Click(sender As Object, e As EventArgs) Handles HideDetailButton.Click
        MainSplitter.Panel2Collapsed = True
        ToolbarSeparatorOne.Visible = True
        ExportButton.Visible = True
    End Sub

    Private Sub SettingsButton_Click(sender As Object, e As EventArgs) Handles SettingsButton.Click
        ' Opens modally. Nothing here reloads the data when it closes.
        My.Forms.ReportForm3.ShowDialog()
    End Sub

    Private Sub FilterTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchTextBox.TextChanged
        Try
            ' Char.IsNumber receives the text converted to a Char, which is its first character. A
            ' leading digit searches 單號, anything else searches 戶頭 after ToSearchCode.
            If Char.IsNumber(sender.Text) Then
                CType(ItemBindings.DataSource, DataView).RowFilter = "單號  like '%" & LedgerReports.LikeText(sender.Text) & "%'"
            Else
                Dim c = LedgerReports.ToSearchCode(sender.Text)
                ' Replaces the whole filter, so filters set from the menu items are dropped while
                ' typing.
                CType(ItemBindings.DataSource, DataView).RowFilter = "戶頭  like '%" & LedgerReports.LikeText(c) & "%'"
            End If
        Catch ex As EvaluateException

        End Try


    End Sub


End Class
