' Runs a configurable grouped query, shows its rows in ResultGrid, and on a double-click builds a
' drill-down statement for the chosen row in SummaryGrid inside the second panel of SplitView.
' Callers set the public period, flag and group fields and then call RefreshGrid. The flags decide
' which grid columns show, which dimensions BuildQuery adds to the SQL, which parts join the row's
' search key and which cell values filter the statement. RefreshGrid and set_rowdata both
' overwrite WhereClause and the two SQL part fields, and site keeps the chosen row index so
' RefreshAll can rerun both steps in order. The print buttons pass either grid's bound data to
' ReportForm4's report viewer.
Imports Microsoft.Reporting.WinForms

Public NotInheritable Class ReportForm2
  ''' <summary>
  ''' WhereClause, SqlFirstPart and SqlSecondPart are rebuilt on each RefreshGrid and set_rowdata
  ''' call, so they hold whichever query ran last. SqlSuffix is appended to the end of every query
  ''' BuildQuery returns; left unset it is Nothing, which the &amp; operator treats as empty.
  ''' SelectionTitle and SelectionSubtitle are written by set_rowdata.
  ''' </summary>
  Public WhereClause, SqlFirstPart, ExtraText, SqlSecondPart, SqlSuffix, SpareText, MemoText, SelectionTitle, AuxiliaryText, SelectionSubtitle As String
  ''' <summary>
  ''' The period used by the header label, both queries and the statement. The constructor sets a
  ''' single-month range for the current month, with StartMonth equal to EndMonth.
  ''' </summary>
  Public StartYear, StartMonth, EndMonth As Integer
  Public CompactMode As Boolean
  ''' <summary>
  ''' Each flag is read by RefreshGrid for column visibility, by BuildQuery for which dimensions
  ''' enter the select, group and order lists, by the search-key loop, and by set_rowdata for which
  ''' cell values go into the statement filter and titles. Set them before calling RefreshGrid,
  ''' since they are only read during that call and the drill-down.
  ''' </summary>
  Public ShowHeaderColumns, ShowCodeColumn, ShowDateColumn, ShowRateColumn, ShowTotalColumn, ShowTaxColumn, ShowDetailColumns, ShowRemarkColumn As Boolean
  ''' <summary>
  ''' SelectedGroup is placed into the main query's two SQL parts and DetailGroup into the
  ''' drill-down query's parts, as plain text between fixed fragments.
  ''' </summary>
  Public SelectedGroup, DetailGroup As Integer
  ''' <summary>
  ''' Index of the ResultGrid row last double-clicked. RefreshAll reuses it after the grid is
  ''' rebound, so it then points to whatever row sits at that position.
  ''' </summary>
  Private site As Long

  Public Sub New()
    InitializeComponent()

    StartYear = CInt(AppInfo.CurrentData.CurrentYear)
    StartMonth = AppInfo.CurrentData.CurrentMonth
    EndMonth = AppInfo.CurrentData.CurrentMonth
  End Sub

  ''' <summary>
  ''' Blanks zero amounts in the numeric columns. The value is parsed, passed through a numeric
  ''' format string and parsed back, so the zero test applies to the value as that format rounds it.
  ''' For example, if the format kept two decimals, 0.004 would become "0.00", then 0, and the cell
  ''' would show empty. Nonzero values keep their normal formatting because FormattingApplied stays
  ''' False.
  ''' </summary>
  Private Sub ResultGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ResultGrid.CellFormatting
    Dim index As Int32 = e.ColumnIndex
    ' Columns 15 to 23 and 25 to 27 are tested; column 24 is not in the list.
    If index = 15 OrElse index = 16 OrElse index = 17 OrElse index = 18 OrElse index = 19 OrElse index = 20 OrElse index = 21 OrElse index = 22 OrElse index = 23 OrElse index = 25 OrElse index = 26 OrElse index = 27 Then
      If Not IsDBNull(e.Value) Then
        Dim douDefC As Double = Double.Parse(e.Value)
        douDefC = Convert.ToDouble(douDefC.ToString(ResourceStrings.ect(2145897942)))

        If douDefC = 0 Then
          e.Value = String.Empty
          e.FormattingApplied = True
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' Rebuilds the main grid: sets column visibility, assembles and runs the query, normalizes the
  ''' signed amount pairs, adds a search-key column and binds the result. An exception at any step
  ''' is shown in a message box, and a failure before binding leaves the previous DataSource in
  ''' place.
  ''' </summary>
  Public Sub RefreshGrid()
    ' The header shows StartYear, StartMonth and EndMonth joined by fixed texts. PrintButton_Click
    ' passes this same text to the report.
    HeaderLabel.Text = StartYear & ResourceStrings.ect(2145773616) & StartMonth & ResourceStrings.ect(2145865397) & EndMonth & ResourceStrings.ect(2145851858)

    Try
      With ResultGrid
        ' The five header columns share ShowHeaderColumns and the five detail columns share
        ' ShowDetailColumns, so each group shows or hides together.
        .Columns(ResourceStrings.ect(2145851959)).Visible = ShowHeaderColumns
        .Columns(ResourceStrings.ect(2145851541)).Visible = ShowHeaderColumns
        .Columns(ResourceStrings.ect(2145851585)).Visible = ShowHeaderColumns
        .Columns(ResourceStrings.ect(2145851443)).Visible = ShowHeaderColumns
        .Columns(ResourceStrings.ect(2145851800)).Visible = ShowHeaderColumns
        .Columns(ResourceStrings.ect(2145851969)).Visible = ShowCodeColumn
        .Columns(ResourceStrings.ect(2145852299)).Visible = ShowDateColumn
        .Columns(ResourceStrings.ect(2145852370)).Visible = ShowRateColumn
        .Columns(ResourceStrings.ect(2145852387)).Visible = ShowTotalColumn
        .Columns(ResourceStrings.ect(2145852167)).Visible = ShowTaxColumn
        .Columns(ResourceStrings.ect(2145852200)).Visible = ShowDetailColumns
        .Columns(ResourceStrings.ect(2145852238)).Visible = ShowDetailColumns
        .Columns(ResourceStrings.ect(2145851845)).Visible = ShowDetailColumns
        .Columns(ResourceStrings.ect(2145851876)).Visible = ShowDetailColumns
        .Columns(ResourceStrings.ect(2145851459)).Visible = ShowDetailColumns
        .Columns(ResourceStrings.ect(2145851942)).Visible = ShowRemarkColumn
      End With

      ' The group number is joined into the first and second SQL parts as text. BuildQuery then
      ' appends dimension fragments to both, and its result is wrapped in fixed text before it
      ' goes to LedgerReports.QueryTable.
      SqlFirstPart = ResourceStrings.ect(2145831919) & SelectedGroup & ResourceStrings.ect(2145831348)
      SqlSecondPart = ResourceStrings.ect(2145831332) & SelectedGroup & ResourceStrings.ect(2145766860)
      WhereClause = BuildQuery(SqlFirstPart, SqlSecondPart, ShowCodeColumn, ShowDateColumn, ShowRateColumn, ShowTotalColumn, ShowTaxColumn, ShowDetailColumns, ShowRemarkColumn, ShowHeaderColumns)
      WhereClause = ResourceStrings.ect(2145831364) & WhereClause & ResourceStrings.ect(2145831250)

      ' Null amounts in three columns become 0 first, so the rounding and sign tests below never
      ' meet DBNull in those columns.
      Dim temp As DataTable = LedgerReports.QueryTable(WhereClause)
      For Each row As DataRow In temp.Rows
        If IsDBNull(row(ResourceStrings.ect(2145846636))) Then
          row(ResourceStrings.ect(2145846636)) = 0
        End If
        If IsDBNull(row(ResourceStrings.ect(2145831264))) Then
          row(ResourceStrings.ect(2145831264)) = 0
        End If
        If IsDBNull(row(ResourceStrings.ect(2145832594))) Then
          row(ResourceStrings.ect(2145832594)) = 0
        End If
        ' Rounding to 5 decimals happens before the sign test, so tiny residues count as zero. For
        ' example, -0.000001 rounds to 0 and takes the zero branch instead of being flipped.
        row(ResourceStrings.ect(2145846636)) = Math.Round(row(ResourceStrings.ect(2145846636)), 5)

        ' A negative amount is stored as its absolute value, its paired column is negated, and a
        ' marker column gets one of three fixed texts for negative, zero or positive. For example,
        ' -12.5 with a pair of 3 becomes 12.5 with a pair of -3. When the pair is DBNull it is set
        ' to the flipped amount times -1, which is the original amount: -5 gives 5 and a pair of
        ' -5.
        Select Case row(ResourceStrings.ect(2145846636))
          Case Is < 0
            row(ResourceStrings.ect(2145846636)) = row(ResourceStrings.ect(2145846636)) * -1
            row(ResourceStrings.ect(2145846653)) = If(IsDBNull(row(ResourceStrings.ect(2145846653))), row(ResourceStrings.ect(2145846636)) * -1, row(ResourceStrings.ect(2145846653)) * -1)
            row(ResourceStrings.ect(2145840542)) = ResourceStrings.ect(2145773866)
          Case 0
            row(ResourceStrings.ect(2145840542)) = ResourceStrings.ect(2145702713)
          Case Is > 0
            row(ResourceStrings.ect(2145840542)) = ResourceStrings.ect(2145773893)
        End Select

        ' The second amount and its pair go through the same null, rounding and sign steps,
        ' writing to their own marker column.
        If IsDBNull(row(ResourceStrings.ect(2145852141))) Then
          row(ResourceStrings.ect(2145852141)) = 0
        End If
        row(ResourceStrings.ect(2145852141)) = Math.Round(row(ResourceStrings.ect(2145852141)), 5)

        Select Case row(ResourceStrings.ect(2145852141))
          Case Is < 0
            row(ResourceStrings.ect(2145852141)) = row(ResourceStrings.ect(2145852141)) * -1
            row(ResourceStrings.ect(2145852146)) = row(ResourceStrings.ect(2145852146)) * -1
            row(ResourceStrings.ect(2145840533)) = ResourceStrings.ect(2145773866)
          Case 0
            row(ResourceStrings.ect(2145840533)) = ResourceStrings.ect(2145702713)
          Case Is > 0
            row(ResourceStrings.ect(2145840533)) = ResourceStrings.ect(2145773893)
        End Select
      Next

      ' With AutoGenerateColumns off, only columns already defined on ResultGrid are shown. Table
      ' columns without one, such as the search key added below, stay only in the DataView.
      ResultGrid.AutoGenerateColumns = False
      ' Read as start and count, the four calls chain: 14+4=18, 18+3=21, 21+3=24, and 24+4 ends at
      ' 28. Together they span columns 14 to 27 with no gap or overlap.
      ResultGrid.AddMergedHeader(14, 4, ResourceStrings.ect(2145665219))
      ResultGrid.AddMergedHeader(18, 3, ResourceStrings.ect(2145665249))
      ResultGrid.AddMergedHeader(21, 3, ResourceStrings.ect(2145665083))
      ResultGrid.AddMergedHeader(24, 4, ResourceStrings.ect(2145665057))
      ' The added text column is a search key. It starts with the ToSearchCode form of one base
      ' column, then, for each enabled flag, adds a fixed separator and the ToSearchCode form of
      ' that dimension's column, in code, date, rate, total, tax, detail order. FilterBox's
      ' non-numeric branch converts typed text with the same ToSearchCode, so both sides compare
      ' in one form.
      temp.Columns.Add(ResourceStrings.ect(2145865437), GetType(String))
      For Each row As DataRow In temp.Rows
        row(ResourceStrings.ect(2145865437)) = LedgerReports.ToSearchCode(CStr(row(ResourceStrings.ect(2145774702))))
        If ShowCodeColumn Then
          ' Appending String.Empty before CStr turns a DBNull cell into an empty string instead of
          ' a conversion error.
          row(ResourceStrings.ect(2145865437)) = row(ResourceStrings.ect(2145865437)) & ResourceStrings.ect(2145772170) & LedgerReports.ToSearchCode(CStr(row(ResourceStrings.ect(2145650218)) & String.Empty))
        End If
        If ShowDateColumn Then
          row(ResourceStrings.ect(2145865437)) = row(ResourceStrings.ect(2145865437)) & ResourceStrings.ect(2145772170) & LedgerReports.ToSearchCode(CStr(row(ResourceStrings.ect(2145650264)) & String.Empty))
        End If
        If ShowRateColumn Then
          row(ResourceStrings.ect(2145865437)) = row(ResourceStrings.ect(2145865437)) & ResourceStrings.ect(2145772170) & LedgerReports.ToSearchCode(CStr(row(ResourceStrings.ect(2145650252)) & String.Empty))
        End If
        If ShowTotalColumn Then
          row(ResourceStrings.ect(2145865437)) = row(ResourceStrings.ect(2145865437)) & ResourceStrings.ect(2145772170) & LedgerReports.ToSearchCode(CStr(row(ResourceStrings.ect(2145852403)) & String.Empty))
        End If
        If ShowTaxColumn Then
          row(ResourceStrings.ect(2145865437)) = row(ResourceStrings.ect(2145865437)) & ResourceStrings.ect(2145772170) & LedgerReports.ToSearchCode(CStr(row(ResourceStrings.ect(2145699080)) & String.Empty))
        End If
        If ShowDetailColumns Then
          row(ResourceStrings.ect(2145865437)) = row(ResourceStrings.ect(2145865437)) & ResourceStrings.ect(2145772170) & LedgerReports.ToSearchCode(CStr(row(ResourceStrings.ect(2145699288)) & String.Empty))
        End If
      Next

      ' Binding the DefaultView rather than the table lets FilterBox cast the DataSource to
      ' DataView and set RowFilter on it.
      ResultGrid.DataSource = temp.DefaultView
    Catch myEx As Exception
      MsgBox(myEx.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
    End Try
  End Sub

  ''' <summary>
  ''' Adds one row to ItemsTable on load with columns 2 to 6 and 8 set to 0; the other columns keep
  ''' the table's defaults.
  ''' </summary>
  Private Sub ReportForm2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim drNewRow As DataRow = Me.ItemsTable.NewRow()
    drNewRow.Item(2) = 0
    drNewRow.Item(3) = 0
    drNewRow.Item(4) = 0
    drNewRow.Item(5) = 0
    drNewRow.Item(6) = 0
    drNewRow.Item(8) = 0
    Me.ItemsTable.Rows.Add(drNewRow)
  End Sub

  ''' <summary>
  ''' For columns 2 and 8, zero shows as a fixed text. Any nonzero value gets a fixed prefix for its
  ''' sign, is shown as its absolute value and turns the cell red, so -7 becomes the negative prefix
  ''' followed by 7. FormattingApplied is set for every non-null value in those columns, including
  ''' values that match no case.
  ''' </summary>
  Private Sub ResultGrid_CellFormatting1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
    If IsDBNull(e.Value) Then Exit Sub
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
  End Sub

  ''' <summary>
  ''' Only data rows count, since the header row has RowIndex -1. The index is stored in site before
  ''' the drill-down so RefreshAll can rebuild the same position later.
  ''' </summary>
  Private Sub ResultGrid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ResultGrid.CellMouseDoubleClick
    Try
      If e.RowIndex > -1 Then
        site = e.RowIndex
        Call set_rowdata(site)
      End If

    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Builds the drill-down for one ResultGrid row. For each enabled flag whose cell is not empty,
  ''' it appends a filter piece to s and a piece to SelectionTitle and SelectionSubtitle, each
  ''' closed by the same fixed text. Pieces go in code, date, rate, total, tax, detail, remark,
  ''' header order. It then reruns BuildQuery with DetailGroup, passes s and the period to
  ''' LedgerReports.BuildAccountStatement, binds the result to SummaryGrid and opens the second
  ''' panel. Any exception is shown in a message box.
  ''' </summary>
  Private Sub set_rowdata(ByVal site As Long)
    Try
      Dim dgr As DataGridViewRow = ResultGrid.Rows(CInt(site))
      Dim s As String = String.Empty
      SelectionTitle = ResourceStrings.ect(2145840512)
      SelectionSubtitle = ResourceStrings.ect(2145840560)
      Dim record As StringJoiner.DataRecord
      Dim result As DataTable

      ' For code, date, rate and total, the filter and title use one column's value while the
      ' subtitle uses the column that flag shows in the grid. For tax, detail, remark and header,
      ' one column feeds all three.
      If ShowCodeColumn AndAlso dgr.Cells(ResourceStrings.ect(2145852010)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832588) & dgr.Cells(ResourceStrings.ect(2145852010)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145840551) & dgr.Cells(ResourceStrings.ect(2145852010)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145840583) & dgr.Cells(ResourceStrings.ect(2145851969)).Value & ResourceStrings.ect(2145662448)
      End If
      If ShowDateColumn AndAlso dgr.Cells(ResourceStrings.ect(2145852333)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832616) & dgr.Cells(ResourceStrings.ect(2145852333)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145840622) & dgr.Cells(ResourceStrings.ect(2145852333)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145840397) & dgr.Cells(ResourceStrings.ect(2145852299)).Value & ResourceStrings.ect(2145662448)
      End If
      If ShowRateColumn AndAlso dgr.Cells(ResourceStrings.ect(2145852354)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832663) & dgr.Cells(ResourceStrings.ect(2145852354)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145840436) & dgr.Cells(ResourceStrings.ect(2145852354)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145840459) & dgr.Cells(ResourceStrings.ect(2145852370)).Value & ResourceStrings.ect(2145662448)
      End If
      If ShowTotalColumn AndAlso dgr.Cells(ResourceStrings.ect(2145852182)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832696) & dgr.Cells(ResourceStrings.ect(2145852182)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145840498) & dgr.Cells(ResourceStrings.ect(2145852182)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145837713) & dgr.Cells(ResourceStrings.ect(2145852387)).Value & ResourceStrings.ect(2145662448)
      End If
      If ShowTaxColumn AndAlso dgr.Cells(ResourceStrings.ect(2145852167)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832679) & dgr.Cells(ResourceStrings.ect(2145852167)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145837752) & dgr.Cells(ResourceStrings.ect(2145852167)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145837779) & dgr.Cells(ResourceStrings.ect(2145852167)).Value & ResourceStrings.ect(2145662448)
      End If
      If ShowDetailColumns AndAlso dgr.Cells(ResourceStrings.ect(2145852200)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832451) & dgr.Cells(ResourceStrings.ect(2145852200)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145837822) & dgr.Cells(ResourceStrings.ect(2145852200)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145837584) & dgr.Cells(ResourceStrings.ect(2145852200)).Value & ResourceStrings.ect(2145662448)
      End If
      If ShowRemarkColumn AndAlso dgr.Cells(ResourceStrings.ect(2145851942)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832494) & dgr.Cells(ResourceStrings.ect(2145851942)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145837631) & dgr.Cells(ResourceStrings.ect(2145851942)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145837663) & dgr.Cells(ResourceStrings.ect(2145851942)).Value & ResourceStrings.ect(2145662448)
      End If
      If ShowHeaderColumns AndAlso dgr.Cells(ResourceStrings.ect(2145851959)).Value.ToString().Length > 0 Then
        s = s & ResourceStrings.ect(2145832531) & dgr.Cells(ResourceStrings.ect(2145851959)).Value & ResourceStrings.ect(2145662448)
        SelectionTitle = SelectionTitle & ResourceStrings.ect(2145838008) & dgr.Cells(ResourceStrings.ect(2145851959)).Value & ResourceStrings.ect(2145662448)
        SelectionSubtitle = SelectionSubtitle & ResourceStrings.ect(2145838041) & dgr.Cells(ResourceStrings.ect(2145851959)).Value & ResourceStrings.ect(2145662448)
      End If

      ' A title under 10 characters is replaced by one built only from the cell that is also
      ' passed to BuildAccountStatement, and the subtitle is cleared.
      If SelectionTitle.Length < 10 Then
        SelectionTitle = ResourceStrings.ect(2145838016) & dgr.Cells(ResourceStrings.ect(2145851904)).Value & ResourceStrings.ect(2145855830)
        SelectionSubtitle = String.Empty
      Else
        ' A title that begins with a fixed 13-character text is rebuilt from the part after index
        ' 14, dropping those 13 characters and one more. For a 20-character title that keeps the
        ' last 6 characters. The subtitle then loses its first 8 characters.
        If SelectionTitle.Length >= 14 AndAlso SelectionTitle.Substring(0, 13) = ResourceStrings.ect(2145837849) Then
          SelectionTitle = ResourceStrings.ect(2145837837) & SelectionTitle.Substring(14) & ResourceStrings.ect(2145837874) & dgr.Cells(ResourceStrings.ect(2145851904)).Value & ResourceStrings.ect(2145855830)
          SelectionSubtitle = ResourceStrings.ect(2145837911) & SelectionSubtitle.Substring(8)
        End If
      End If
      ' These two toolbar items stay hidden while the drill-down panel is open; BackButton_Click
      ' shows them again.
      TopSeparator.Visible = False
      ToolbarButton.Visible = False
      record = New StringJoiner.DataRecord With {.IsReviewed = ShowTaxColumn,
                                                 .IsDefault = ShowDateColumn,
                                                 .IsPosted = ShowRateColumn,
                                                 .IsClosed = ShowTotalColumn,
                                                 .IsActive = ShowHeaderColumns,
                                                 .IsPrinted = ShowCodeColumn,
                                                 .IsDeleted = ShowDetailColumns}
      record.IsActive = ShowHeaderColumns
      record.Line3 = CStr(dgr.Cells(ResourceStrings.ect(2145852010)).Value & String.Empty)
      record.Line2 = CStr(dgr.Cells(ResourceStrings.ect(2145852167)).Value & String.Empty)
      record.Subtitle = CStr(dgr.Cells(ResourceStrings.ect(2145852167)).Value & String.Empty)
      record.Suffix = CStr(dgr.Cells(ResourceStrings.ect(2145852354)).Value & String.Empty)
      record.Line1 = CStr(dgr.Cells(ResourceStrings.ect(2145852182)).Value & String.Empty)
      record.Line4 = CStr(dgr.Cells(ResourceStrings.ect(2145851942)).Value & String.Empty)
      record.Code = CStr(dgr.Cells(ResourceStrings.ect(2145851904)).Value & String.Empty)

      ' The detail query uses DetailGroup with its own first fragment in place of SelectedGroup.
      ' It reuses the same flags, so its dimensions match the main grid's.
      SqlFirstPart = ResourceStrings.ect(2145832517) & DetailGroup & ResourceStrings.ect(2145831348)
      SqlSecondPart = ResourceStrings.ect(2145831332) & DetailGroup & ResourceStrings.ect(2145766860)
      WhereClause = BuildQuery(SqlFirstPart, SqlSecondPart, ShowCodeColumn, ShowDateColumn, ShowRateColumn, ShowTotalColumn, ShowTaxColumn, ShowDetailColumns, ShowRemarkColumn, ShowHeaderColumns)
      ' The statement receives the period fields, the row's cell as the code, the detail query,
      ' the filter text s and CompactMode.
      result = LedgerReports.BuildAccountStatement(StartYear, StartMonth, EndMonth, CStr(dgr.Cells(ResourceStrings.ect(2145851904)).Value), WhereClause, s, CompactMode)

      ' Columns are generated here, so SummaryGrid_ColumnAdded styles each one as it is created.
      SummaryGrid.AutoGenerateColumns = True
      SummaryGrid.DataSource = result.DefaultView
      ' FooterLabel.Text is also passed to the detail report by PrintDetailButton_Click.
      FooterLabel.Text = dgr.Cells(0).Value & ResourceStrings.ect(2145772313) & SelectionSubtitle & ResourceStrings.ect(2145772313) & StartYear & ResourceStrings.ect(2145773616) & StartMonth & ResourceStrings.ect(2145865397) & EndMonth & ResourceStrings.ect(2145832175)
      If SplitView.Panel2Collapsed Then
        SplitView.Panel2Collapsed = False
      End If
    Catch e As System.Exception
      MsgBox(e.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
    End Try
  End Sub

  ''' <summary>
  ''' Assembles one SQL text from fixed fragments. Each enabled flag appends its fragment to the
  ''' select, second, group and order lists in the same code, date, rate, total, tax, detail,
  ''' remark, header order, so selected and grouped dimensions line up. Besides its arguments, it
  ''' reads StartYear, StartMonth, EndMonth, CompactMode and SqlSuffix from the fields, so those
  ''' must be set before a call. The result differs by CompactMode and by whether the previous
  ''' period's month is 12.
  ''' </summary>
  Private Function BuildQuery(ByVal firstPart As String, ByVal secondPart As String, ByVal useCode As Boolean, ByVal useDate As Boolean, ByVal useRate As Boolean, ByVal useTotal As Boolean, ByVal useTax As Boolean, ByVal useDetail As Boolean, ByVal useRemark As Boolean, ByVal useHeader As Boolean) As String
    Dim selectList As String = firstPart
    Dim secondList As String = secondPart
    Dim groupList As String = ResourceStrings.ect(2145853298)
    Dim orderList As String = ResourceStrings.ect(2145853293)
    Dim thirdList As String = ResourceStrings.ect(2145852574)
    Dim fourthList As String = ResourceStrings.ect(2145852837)
    Dim query As String

    If useCode Then
      selectList &= ResourceStrings.ect(2145831946)
      secondList &= ResourceStrings.ect(2145831946)
      groupList &= ResourceStrings.ect(2145850104)
      orderList &= ResourceStrings.ect(2145850104)
      thirdList &= ResourceStrings.ect(2145831946)
      fourthList &= ResourceStrings.ect(2145831946)
    End If
    If useDate Then
      selectList &= ResourceStrings.ect(2145832002)
      secondList &= ResourceStrings.ect(2145832002)
      groupList &= ResourceStrings.ect(2145849938)
      orderList &= ResourceStrings.ect(2145849938)
      thirdList &= ResourceStrings.ect(2145832002)
      fourthList &= ResourceStrings.ect(2145832002)
    End If
    If useRate Then
      selectList &= ResourceStrings.ect(2145832370)
      secondList &= ResourceStrings.ect(2145832370)
      groupList &= ResourceStrings.ect(2145850297)
      orderList &= ResourceStrings.ect(2145850297)
      thirdList &= ResourceStrings.ect(2145832370)
      fourthList &= ResourceStrings.ect(2145832370)
    End If
    ' The total dimension adds a different fragment to the second list than to the select list;
    ' the dimensions above add one fragment to both.
    If useTotal Then
      selectList &= ResourceStrings.ect(2145832391)
      secondList &= ResourceStrings.ect(2145832235)
      groupList &= ResourceStrings.ect(2145850202)
      orderList &= ResourceStrings.ect(2145850202)
      thirdList &= ResourceStrings.ect(2145832391)
      fourthList &= ResourceStrings.ect(2145832235)
    End If
    If useTax Then
      selectList &= ResourceStrings.ect(2145850216)
      secondList &= ResourceStrings.ect(2145850216)
      groupList &= ResourceStrings.ect(2145849521)
      orderList &= ResourceStrings.ect(2145849521)
      thirdList &= ResourceStrings.ect(2145850216)
      fourthList &= ResourceStrings.ect(2145850216)
    End If
    If useDetail Then
      selectList &= ResourceStrings.ect(2145849541)
      secondList &= ResourceStrings.ect(2145849541)
      groupList &= ResourceStrings.ect(2145849356)
      orderList &= ResourceStrings.ect(2145849356)
      thirdList &= ResourceStrings.ect(2145849541)
      fourthList &= ResourceStrings.ect(2145849541)
    End If
    If useRemark Then
      selectList &= ResourceStrings.ect(2145849436)
      secondList &= ResourceStrings.ect(2145849436)
      groupList &= ResourceStrings.ect(2145849412)
      orderList &= ResourceStrings.ect(2145849412)
      thirdList &= ResourceStrings.ect(2145849436)
      fourthList &= ResourceStrings.ect(2145849436)
    End If
    ' For the header dimension the order list gets a different fragment from the group list; every
    ' other dimension adds the same fragment to both.
    If useHeader Then
      selectList &= ResourceStrings.ect(2145849805)
      secondList &= ResourceStrings.ect(2145849805)
      groupList &= ResourceStrings.ect(2145849834)
      orderList &= ResourceStrings.ect(2145849693)
      thirdList &= ResourceStrings.ect(2145849805)
      fourthList &= ResourceStrings.ect(2145849805)
    End If

    ' A group list shorter than 9 characters is replaced by a fixed default. Otherwise, if its
    ' first 11 characters match a fixed text, its first 12 characters are dropped and the rest is
    ' wrapped in fixed text; a 30-character list keeps 18 characters between the wrappers.
    If groupList.Length < 9 Then
      groupList = ResourceStrings.ect(2145849700)
    Else
      If groupList.Substring(0, 11) = ResourceStrings.ect(2145850941) Then
        groupList = ResourceStrings.ect(2145850915) & groupList.Substring(12) & ResourceStrings.ect(2145850963)
      End If
    End If
    ' The order list follows the same rule, using 7, 9 and 10 in place of 9, 11 and 12.
    If orderList.Length < 7 Then
      orderList = ResourceStrings.ect(2145850952)
    Else
      If orderList.Substring(0, 9) = ResourceStrings.ect(2145851363) Then
        orderList = ResourceStrings.ect(2145851155) & orderList.Substring(10) & ResourceStrings.ect(2145850963)
      End If
    End If

    ' The previous period is derived from StartYear. When its month is 12, a different fragment
    ' follows the select list; otherwise the fragments and their order are the same.
    Dim period As New AppInfo.PreviousPeriod(StartYear)
    Dim periodYear As Integer = period.Year
    Dim periodMonth As Integer = period.Month
    ' The query has a previous-period block, a start-month block and a start-to-end block, each
    ' followed by the order list. In compact mode the blocks carry no extra condition. Otherwise
    ' the last two blocks each get one more fragment followed by Not CompactMode; since
    ' CompactMode is False there, the value is the Boolean True, which & writes as the text True.
    If CompactMode Then
      If Not period.Month = 12 Then
        query = ResourceStrings.ect(2145760700) & selectList & ResourceStrings.ect(2145832290) & periodYear & ResourceStrings.ect(2145684823) & periodMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145829660) & StartYear & ResourceStrings.ect(2145681587) & StartMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145830855) & StartYear & ResourceStrings.ect(2145688752) & StartMonth & ResourceStrings.ect(2145688788) & EndMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145835576) & groupList & ResourceStrings.ect(2145840233) & secondList & SqlSuffix
      Else
        query = ResourceStrings.ect(2145760700) & selectList & ResourceStrings.ect(2145835175) & periodYear & ResourceStrings.ect(2145684823) & periodMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145829660) & StartYear & ResourceStrings.ect(2145681587) & StartMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145830855) & StartYear & ResourceStrings.ect(2145688752) & StartMonth & ResourceStrings.ect(2145688788) & EndMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145835576) & groupList & ResourceStrings.ect(2145840233) & secondList & SqlSuffix
      End If
    Else
      If Not period.Month = 12 Then
        query = ResourceStrings.ect(2145760700) & selectList & ResourceStrings.ect(2145832290) & periodYear & ResourceStrings.ect(2145684823) & periodMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145829660) & StartYear & ResourceStrings.ect(2145681587) & StartMonth & ResourceStrings.ect(2145690223) & (Not CompactMode) & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145830855) & StartYear & ResourceStrings.ect(2145688752) & StartMonth & ResourceStrings.ect(2145688788) & EndMonth & ResourceStrings.ect(2145690223) & (Not CompactMode) & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145835576) & groupList & ResourceStrings.ect(2145840233) & secondList & SqlSuffix
      Else
        query = ResourceStrings.ect(2145760700) & selectList & ResourceStrings.ect(2145835175) & periodYear & ResourceStrings.ect(2145684823) & periodMonth & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145829660) & StartYear & ResourceStrings.ect(2145681587) & StartMonth & ResourceStrings.ect(2145690223) & (Not CompactMode) & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145830855) & StartYear & ResourceStrings.ect(2145688752) & StartMonth & ResourceStrings.ect(2145688788) & EndMonth & ResourceStrings.ect(2145690223) & (Not CompactMode) & ResourceStrings.ect(2145766860) & orderList & ResourceStrings.ect(2145835576) & groupList & ResourceStrings.ect(2145840233) & secondList & SqlSuffix
      End If
    End If
    Return query
  End Function

  ''' <summary>
  ''' Reverses what set_rowdata changed in the view: collapses the detail panel and shows the two
  ''' toolbar items again, while SummaryGrid keeps its data.
  ''' </summary>
  Private Sub BackButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackButton.Click
    SplitView.Panel2Collapsed = True
    TopSeparator.Visible = True
    ToolbarButton.Visible = True
  End Sub

  ''' <summary>
  ''' Opens ExportForm modally, so this handler waits until that form closes.
  ''' </summary>
  Private Sub SettingsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsButton.Click
    My.Forms.ExportForm.ShowDialog()
  End Sub

  ''' <summary>
  ''' Prints the main grid. Four report parameters (a fixed title, the company name, HeaderLabel's
  ''' text, and the app title with today's date) and a BindingSource over ResultGrid's data go to
  ''' LedgerReports.ConfigureReportViewer for ReportForm4's viewer. That form is then shown owned by
  ''' this one.
  ''' </summary>
  Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
    Try
      Dim parameters As New ReportParameterCollection()
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145666750), ResourceStrings.ect(2145837246), False))
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145665134), AppInfo.CurrentData.CompanyName, False))
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145890026), HeaderLabel.Text, False))
      ' Now.Date has a midnight time, and VB's date-to-text conversion leaves a midnight time out,
      ' so only the date follows the title.
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145889818), AppInfo.AppTitle & Now.Date, False))
      Dim source As New BindingSource() With {.DataSource = ResultGrid.DataSource}
      LedgerReports.ConfigureReportViewer(ResultGrid, My.Forms.ReportForm4.ReportViewer1, ResourceStrings.ect(2145865234), source, ResourceStrings.ect(2145885884), parameters, True, False, LedgerReports.ReportSource.新单, True)
      My.Forms.ReportForm4.Show(Me)
    Catch ex As LocalProcessingException
      ' The message shown is taken from the exception two levels inside LocalProcessingException,
      ' or from the deepest one there is when it has fewer levels.
      MsgBox(If(ex.InnerException?.InnerException, If(ex.InnerException, ex)).Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
    End Try
  End Sub

  ''' <summary>
  ''' Takes the same steps as PrintButton_Click but uses SummaryGrid's data and FooterLabel's text,
  ''' so it prints the drill-down statement last built by set_rowdata.
  ''' </summary>
  Private Sub PrintDetailButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintDetailButton.Click
    Try
      Dim parameters As New ReportParameterCollection()
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145666750), ResourceStrings.ect(2145837935), False))
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145665134), AppInfo.CurrentData.CompanyName, False))
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145890026), FooterLabel.Text, False))
      parameters.Add(New ReportParameter(ResourceStrings.ect(2145889818), AppInfo.AppTitle & Now.Date, False))
      Dim source As New BindingSource() With {.DataSource = SummaryGrid.DataSource}
      LedgerReports.ConfigureReportViewer(SummaryGrid, My.Forms.ReportForm4.ReportViewer1, ResourceStrings.ect(2145865234), source, ResourceStrings.ect(2145885884), parameters, True, False, LedgerReports.ReportSource.新单, True)
      My.Forms.ReportForm4.Show(Me)
    Catch ex As LocalProcessingException
      MsgBox(If(ex.InnerException?.InnerException, If(ex.InnerException, ex)).Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
    End Try
  End Sub

  Private Sub FilterBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterBox.TextChanged
    ' Only an EvaluateException from the filter expression is absorbed here; other exceptions are
    ' not caught by this handler.
    Try
      ' The first character decides the branch. Numeric input is taken as typed, and other input
      ' passes through LedgerReports.ToSearchCode first; LedgerReports.LikeText escapes quotes,
      ' brackets and wildcards in either, so the text is matched as typed.
      If Char.IsNumber(CChar(CallByName(sender, ResourceStrings.ect(2145666086), CallType.Get))) Then
        ' The two branches read the text through different property names of sender and put it
        ' after different fixed filter prefixes.
        CType(ResultGrid.DataSource, DataView).RowFilter = ResourceStrings.ect(2145837200) & LedgerReports.LikeText(CStr(CallByName(sender, ResourceStrings.ect(2145666086), CallType.Get))) & ResourceStrings.ect(2145897479)
      Else
        Dim filterText As String = LedgerReports.ToSearchCode(CStr(CallByName(sender, ResourceStrings.ect(2145698038), CallType.Get)))
        CType(ResultGrid.DataSource, DataView).RowFilter = ResourceStrings.ect(2145897532) & LedgerReports.LikeText(filterText) & ResourceStrings.ect(2145897479)
      End If
    Catch ex As EvaluateException
    End Try
  End Sub

  ''' <summary>
  ''' The check runs only while column 11 is formatted, so each row is tested once per paint rather
  ''' than once per cell. A non-null cell value other than 1 sets the whole row's background to a
  ''' named color.
  ''' </summary>
  Private Sub SummaryGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles SummaryGrid.CellFormatting
    If e.ColumnIndex = 11 AndAlso e.RowIndex >= 0 Then
      If Not IsDBNull(SummaryGrid.Rows(e.RowIndex).Cells(ResourceStrings.ect(2145765890)).Value) AndAlso SummaryGrid.Rows(e.RowIndex).Cells(ResourceStrings.ect(2145765890)).Value <> 1 Then
        SummaryGrid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.FromName(ResourceStrings.ect(2145879328))
      End If
    End If
  End Sub

  ''' <summary>
  ''' Opens MainForm8 for a summary row whose key cell is non-empty, with search text formatted from
  ''' that cell. Its RefreshButton is hooked to RefreshAll, so refreshing there reruns the main
  ''' query and this drill-down. Each opened form adds its own handler.
  ''' </summary>
  Private Sub SummaryGrid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SummaryGrid.CellMouseDoubleClick
    Try
      If e.RowIndex > -1 Then
        Dim detailRow As DataGridViewRow = SummaryGrid.Rows(e.RowIndex)
        If Not IsDBNull(detailRow.Cells(ResourceStrings.ect(2145777100)).Value) AndAlso detailRow.Cells(ResourceStrings.ect(2145777100)).Value.ToString().Length > 0 Then
          Dim voucherForm As New MainForm8()
          voucherForm.ShowHidden = True
          voucherForm.ShowTotals = True
          voucherForm.SearchText = String.Format(ResourceStrings.ect(2145658867), detailRow.Cells(ResourceStrings.ect(2145777100)).Value)
          voucherForm.Show(Me)
          AddHandler voucherForm.RefreshButton.Click, Sub(s As Object, args As EventArgs) RefreshAll()
        End If
      End If
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Order matters: set_rowdata reads ResultGrid.Rows(site), so the main grid has to be rebound
  ''' first. If the refreshed grid has fewer rows than site, the row lookup throws and set_rowdata
  ''' reports it in a message box.
  ''' </summary>
  Private Sub RefreshAll()
    RefreshGrid()
    set_rowdata(site)
  End Sub

  ''' <summary>
  ''' SummaryGrid generates its columns, so this handler styles each one as it is added. Columns 0
  ''' to 7 are centered, later ones get a fixed numeric format and right alignment, and sorting is
  ''' turned off for all of them, so rows stay in the order the statement returned.
  ''' </summary>
  Private Sub SummaryGrid_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles SummaryGrid.ColumnAdded
    Dim index As Integer = e.Column.Index
    If index <= 7 Then
      e.Column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
    Else
      e.Column.DefaultCellStyle.Format = ResourceStrings.ect(2145881529)
      e.Column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End If
    e.Column.SortMode = DataGridViewColumnSortMode.NotSortable
  End Sub

  ''' <summary>
  ''' A double-click anywhere on SummaryGrid passes the grid and the mouse arguments to
  ''' LedgerReports.FreezeColumnOnHeaderClick, which handles any column freezing.
  ''' </summary>
  Private Sub SummaryGrid_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SummaryGrid.MouseDoubleClick
    LedgerReports.FreezeColumnOnHeaderClick(CType(sender, DataGridView), e)
  End Sub
End Class
