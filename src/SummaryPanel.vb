''' <summary>
''' Shows a single read-only totals row for a FooterGridView by hosting a second DataGridView whose
''' columns are clones of the source grid's columns, backed by a one-row DataTable. Row, cell-value,
''' data-binding and footer changes in the source lead to RecalculateTotals, which sums the numeric
''' cells of the columns whose DataPropertyName appears in the source's search terms. Binding and
''' footer changes first run RebuildGrid, so the totals row exists before it is filled. SyncColumns
''' copies width, visibility, frozen state, row header width and horizontal scroll from source to
''' summary, matching columns by index, and scrolling the summary grid scrolls the source back.
''' Visibility changes of the panel and of the summary grid's first child control are reported
''' through SummaryChanged and ColumnsRefreshed.
''' </summary>
Public NotInheritable Class SummaryPanel
    Inherits Panel
    ''' <summary>
    ''' Controls this panel currently hosts, keyed by name; RebuildGrid empties it before re-adding
    ''' the summary grid, since Hashtable.Add throws on a duplicate key.
    ''' </summary>
    Dim hostedControls As Hashtable
    Dim sourceGrid As FooterGridView
    Dim summaryGrid As DataGridView
    Dim captionLabel As Label
    ''' <summary>
    ''' Set from the visibility of the summary grid's first child control whenever that control's
    ''' visibility changes.
    ''' </summary>
    Public GridVisible As Boolean
    Sub New(ByVal grid As FooterGridView)
        If grid Is Nothing Then
            Throw New Exception("绑定的报表为NULL")
        End If
        sourceGrid = grid
        summaryGrid = New DataGridView With {.AllowUserToResizeColumns = False, .AllowUserToResizeRows = False, .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing}
        summaryTable = New DataTable
        ' Column i of the summary grid mirrors column i of the source; RecalculateTotals and
        ' SyncColumns both rely on this index match. Each table column is named after the clone's
        ' DataPropertyName.
        For Each column As DataGridViewColumn In grid.Columns
            Dim clone As DataGridViewColumn = column.Clone
            summaryGrid.Columns.Add(clone)
            summaryTable.Columns.Add(clone.DataPropertyName)
        Next
        summaryGrid.DataSource = summaryTable
        hostedControls = New Hashtable
        captionLabel = New Label
        grid.AddFooterStateChanged(AddressOf OnFooterStateChanged)
        AddHandler grid.RowsAdded, AddressOf OnSourceRowsAdded
        AddHandler grid.RowsRemoved, AddressOf OnSourceRowsRemoved
        AddHandler grid.CellValueChanged, AddressOf OnSourceCellValueChanged
        AddHandler grid.Scroll, AddressOf OnSourceScroll
        AddHandler summaryGrid.Scroll, AddressOf OnSummaryGridScroll
        AddHandler summaryGrid.Paint, AddressOf OnSummaryGridPaint
        AddHandler grid.ColumnWidthChanged, AddressOf OnSourceColumnWidthChanged
        AddHandler grid.RowHeadersWidthChanged, AddressOf OnSourceRowHeadersWidthChanged
        AddHandler Me.VisibleChanged, AddressOf OnPanelVisibleChanged
        ' Controls(0) must already exist when the constructor runs, or this indexer throws.
        AddHandler summaryGrid.Controls(0).VisibleChanged, AddressOf OnScrollBarVisibleChanged
        AddHandler grid.DataBindingComplete, AddressOf OnSourceDataBindingComplete
    End Sub
    Private scrollOffset As Integer
    Public Function GetScrollOffset() As Integer
        Return scrollOffset
    End Function
    Public Sub SetScrollOffset(ByVal value As Integer)
        scrollOffset = value
    End Sub
    Private lastVisible As Boolean
    Public Function GetLastVisible() As Boolean
        Return lastVisible
    End Function
    Public Sub SetLastVisible(ByVal value As Boolean)
        lastVisible = value
    End Sub
    Private accentColor As Color
    Public Function GetAccentColor() As Color
        Return accentColor
    End Function
    Public Sub SetAccentColor(ByVal value As Color)
        accentColor = value
    End Sub
    Public Function GetSourceGrid() As FooterGridView
        Return sourceGrid
    End Function
    Public Sub SetSourceGrid(ByVal value As FooterGridView)
        sourceGrid = value
    End Sub
    ''' <summary>
    ''' The events are private, so outside code subscribes only through the Add and Remove methods
    ''' below.
    ''' </summary>
    Private Event SummaryChanged As EventHandler
    Private Event ColumnsRefreshed As EventHandler
    Public Sub AddSummaryChanged(ByVal handler As EventHandler)
        AddHandler SummaryChanged, handler
    End Sub
    Public Sub RemoveSummaryChanged(ByVal handler As EventHandler)
        RemoveHandler SummaryChanged, handler
    End Sub
    Public Sub AddColumnsRefreshed(ByVal handler As EventHandler)
        AddHandler ColumnsRefreshed, handler
    End Sub
    Public Sub RemoveColumnsRefreshed(ByVal handler As EventHandler)
        RemoveHandler ColumnsRefreshed, handler
    End Sub
    Private Sub OnScrollBarVisibleChanged(ByVal sender As System.Object, ByVal e As EventArgs)
        GridVisible = summaryGrid.Controls(0).Visible
        RaiseEvent ColumnsRefreshed(sender, e)
    End Sub
    Private Sub OnSourceCellValueChanged(ByVal sender As System.Object, ByVal e As DataGridViewCellEventArgs)
        If e.RowIndex >= 0 Then
            ' Header cells (index -1) and edits in columns that are not summed leave the totals
            ' untouched.
            If e.ColumnIndex >= 0 AndAlso sourceGrid.GetSearchTerms() IsNot Nothing AndAlso sourceGrid.GetSearchTerms().Contains(sourceGrid.Columns(e.ColumnIndex).DataPropertyName) Then RecalculateTotals()
        End If

    End Sub
    Private Sub OnSourceRowsAdded(ByVal sender As System.Object, ByVal e As DataGridViewRowsAddedEventArgs)
        If e.RowIndex >= 0 Then RecalculateTotals()
    End Sub
    Private Sub OnSourceRowsRemoved(ByVal sender As System.Object, ByVal e As DataGridViewRowsRemovedEventArgs)
        RecalculateTotals()
    End Sub
    Private Sub OnPanelVisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Raises SummaryChanged only when visibility differs from the last state recorded by
        ' OnSummaryChanged; lastVisible starts False, so the first time the panel becomes visible
        ' this fires.
        If lastVisible <> Me.Visible Then OnSummaryChanged(sender, e)
    End Sub
    Protected Sub OnSummaryChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent SummaryChanged(sender, e)
        ' Recorded after raising, so handlers still see the old value through GetLastVisible.
        lastVisible = Me.Visible
    End Sub

    Private Sub OnFooterStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RebuildGrid()
        RecalculateTotals()
    End Sub
    Private Sub OnSourceScroll(ByVal sender As System.Object, ByVal e As ScrollEventArgs)
        SyncColumns()
    End Sub
    Private Sub OnSummaryGridScroll(ByVal sender As System.Object, ByVal e As ScrollEventArgs)
        ' Summary-to-source half of the scroll link; the source-to-summary half is the offset copy
        ' at the end of SyncColumns.
        sourceGrid.HorizontalScrollingOffset = summaryGrid.HorizontalScrollingOffset

    End Sub

    Private Sub OnSummaryGridPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If summaryGrid.Rows.Count = 0 Then Return
        ' Covers the row header cell of the totals row, one pixel in from the top and right edges.
        Dim headerRect As New Rectangle(0, 1, summaryGrid.RowHeadersWidth - 1, summaryGrid.Rows(0).Height)
        Using backBrush As New SolidBrush(Me.BackColor), textBrush As New System.Drawing.SolidBrush(Color.Black), captionFont As New Font(sourceGrid.ColumnHeadersDefaultCellStyle.Font.Name, 10), captionFormat As New StringFormat With {.Alignment = StringAlignment.Near}
            ' The fill hides the default header glyph, and then the fixed caption is drawn in the
            ' source header's font family at size 10.
            e.Graphics.FillRectangle(backBrush, headerRect)
            e.Graphics.DrawString("汇总", captionFont, textBrush, New Point With {.X = headerRect.Left, .Y =
                                    System.Convert.ToInt16(headerRect.Height / 4)}, captionFormat)
        End Using
    End Sub
    Private Sub OnSourceColumnWidthChanged(ByVal sender As System.Object, ByVal e As DataGridViewColumnEventArgs)
        SyncColumns()
    End Sub
    Private Sub OnSourceRowHeadersWidthChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SyncColumns()
    End Sub
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
    End Sub
    Private Sub OnLayoutChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SyncColumns()
    End Sub
    Protected Function IsIntegerValue(ByVal value As Object) As Boolean
        If TypeOf value Is System.Int64 Then
            Return True
        ElseIf TypeOf value Is System.Int32 Then
            Return True
        ElseIf TypeOf value Is System.Int16 Then
            Return True
        End If
        Return False
    End Function
    Protected Function IsFloatingValue(ByVal value As Object) As Boolean
        If TypeOf value Is System.Decimal Then
            Return True
        ElseIf TypeOf value Is System.Single Then
            Return True
        ElseIf TypeOf value Is System.Double Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Entry point for other code in the assembly to force a resync of layout and scroll.
    ''' </summary>
    Friend Sub RefreshLayout()
        SyncColumns()
    End Sub
    Private summaryTable As DataTable
    Private Sub RecalculateTotals()
        If summaryGrid.Rows.Count > 0 Then
            Dim summaryCell As DataGridViewCell
            For Each cell As DataGridViewCell In summaryGrid.Rows(0).Cells
                ' Tag holds the running total and Value holds its formatted text; both are reset
                ' so columns that are no longer summed end up blank.
                cell.Tag = 0
                cell.Value = Nothing
            Next
            If sourceGrid.GetSearchTerms() IsNot Nothing AndAlso sourceGrid.GetSearchTerms().Length > 0 Then
                For Each row As DataGridViewRow In sourceGrid.Rows
                    For Each subCell As DataGridViewCell In row.Cells
                        For Each column As DataGridViewColumn In sourceGrid.Columns
                            ' The column loop only serves to test whether this cell's own column
                            ' is summed; a cell is added once at most, when its OwningColumn is
                            ' the column being checked.
                            If sourceGrid.GetSearchTerms().Contains(column.DataPropertyName) Then
                                If subCell.OwningColumn.Equals(column) Then
                                    summaryCell = summaryGrid.Rows(0).Cells(subCell.OwningColumn.Index)
                                    ' Null, DBNull and values of non-numeric types such as strings
                                    ' are skipped and add nothing.
                                    If subCell.Value IsNot Nothing AndAlso Not TypeOf subCell.Value Is System.DBNull Then
                                        If IsIntegerValue(subCell.Value) Then
                                            ' Integer types accumulate as Int64 and floating types
                                            ' as Decimal. For example, values 1200 and 35 give Tag
                                            ' 1235, shown as "1,235.00" under an en-US culture,
                                            ' because the "n" format adds group separators and two
                                            ' decimals.
                                            summaryCell.Tag = System.Convert.ToInt64(summaryCell.Tag) + System.Convert.ToInt64(subCell.Value)
                                            summaryCell.Value = String.Format("{0:n}", summaryCell.Tag)
                                        ElseIf IsFloatingValue(subCell.Value) Then
                                            summaryCell.Tag = System.Convert.ToDecimal(summaryCell.Tag) + System.Convert.ToDecimal(subCell.Value)
                                            summaryCell.Value = String.Format("{0:n}", summaryCell.Tag)
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Next
                Next
            End If
        End If
    End Sub
    Private Sub RebuildGrid()
        Try
            ' The panel is cleared and its hosted control is re-added on each rebuild, so the grid
            ' is never added twice.
            For Each hosted As System.Windows.Forms.Control In hostedControls.Values
                Me.Controls.Remove(hosted)
            Next
            hostedControls.Clear()
            ' When the summary grid has no columns, the table columns are recreated from the
            ' source grid, skipping duplicate DataPropertyNames, and one row is added for the
            ' totals.
            If summaryGrid.ColumnCount = 0 Then
                summaryGrid.Columns.Clear()
                summaryTable.Columns.Clear()
                For Each column As DataGridViewColumn In sourceGrid.Columns
                    Dim clone As DataGridViewColumn = column.Clone
                    clone.Visible = column.Visible
                    clone.Frozen = column.Frozen
                    If Not summaryTable.Columns.Contains(clone.DataPropertyName) Then
                        summaryTable.Columns.Add(clone.DataPropertyName)
                    End If
                Next
                summaryGrid.DataSource = summaryTable
                summaryTable.Rows.Add()
            End If
            ' RecalculateTotals does nothing without a row, so one empty totals row is guaranteed
            ' here.
            If summaryTable.Rows.Count = 0 Then summaryTable.Rows.Add()
            ' With no new-row placeholder, the table's single row is the only row shown.
            summaryGrid.AllowUserToAddRows = False
            ' Selection colours match the row header background, so a selected totals cell looks
            ' the same as an unselected one.
            summaryGrid.DefaultCellStyle.SelectionBackColor = summaryGrid.RowHeadersDefaultCellStyle.BackColor
            summaryGrid.DefaultCellStyle.SelectionForeColor = Color.Black
            summaryGrid.DefaultCellStyle.BackColor = summaryGrid.RowHeadersDefaultCellStyle.BackColor
            summaryGrid.ReadOnly = True
            Dim grid As DataGridView = summaryGrid
            hostedControls.Add("listview", grid)
            grid.Dock = DockStyle.Fill
            grid.ScrollBars = ScrollBars.Horizontal
            ' The source grid already shows the column headers, so the summary shows only its data
            ' row and a horizontal scrollbar.
            grid.ColumnHeadersVisible = False
            grid.BringToFront()
            grid.BorderStyle = BorderStyle.None
            Me.Controls.Add(grid)
            SyncColumns()
        Catch
        End Try
    End Sub

    Private Sub SyncColumns()
        Try
            For Each column As DataGridViewColumn In summaryGrid.Columns
                ' Summed columns take the shared totals cell style from RowPainter; this applies
                ' only while their name is in the search terms.
                If sourceGrid.GetSearchTerms() IsNot Nothing AndAlso sourceGrid.GetSearchTerms().Contains(column.DataPropertyName) Then column.DefaultCellStyle = RowPainter.TotalsCellStyle
                If column.Index < sourceGrid.Columns.Count Then
                    column.Visible = sourceGrid.Columns(column.Index).Visible
                    column.Frozen = sourceGrid.Columns(column.Index).Frozen
                End If
            Next
            ' An equal row header width keeps the column edges of both grids aligned before the
            ' widths are copied.
            summaryGrid.RowHeadersWidth = sourceGrid.RowHeadersWidth
            If summaryGrid.Columns.Count > 0 Then
                For Each column As DataGridViewColumn In sourceGrid.Columns
                    ' Widths are copied by index, and source columns without a summary counterpart
                    ' are skipped.
                    If column.Index < summaryGrid.Columns.Count Then summaryGrid.Columns(column.Index).Width = column.Width
                Next
            End If
            summaryGrid.HorizontalScrollingOffset = sourceGrid.HorizontalScrollingOffset
        Catch
        End Try
    End Sub
    Private Sub OnSourceDataBindingComplete(ByVal sender As System.Object, ByVal e As DataGridViewBindingCompleteEventArgs)
        ' Rebuild comes first because re-binding can leave the summary without its totals row,
        ' which RecalculateTotals needs.
        RebuildGrid()
        RecalculateTotals()
    End Sub
End Class
