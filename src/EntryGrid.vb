''' <summary>
''' FooterGridView with two header levels and cell merging:
''' AddMergedHeader(start, span, caption) puts one caption over the header cells of columns
''' start .. start + span - 1 (0-based); with SetMergeHeaders(True) runs of equal values in the
''' columns named in MergeColumnNames show as one cell, outlined in the merge header colour.
''' SetAutoNumber numbers the row headers, SetAllowSort lets the user sort by column,
''' SetCopyEnabled/SetPasteEnabled allow Ctrl+C/Ctrl+V of cell blocks as tab-separated text.
''' </summary>
Public Class EntryGrid
    Inherits FooterGridView

    Private Class HeaderGroup
        Public Start As Integer
        Public Span As Integer
        Public Caption As String
    End Class

    Private ReadOnly groups As New List(Of HeaderGroup)
    Private autoNumber As Boolean
    Private mergeHeaders As Boolean
    Private allowSort As Boolean = True
    Private mergeHeaderColor As Color = SystemColors.Control
    Private copyEnabled As Boolean = True
    Private pasteEnabled As Boolean
    Private dropDownShown As Boolean

    ''' <summary>Names of the columns whose runs of equal values are merged.</summary>
    Public Property MergeColumnNames As New List(Of String)

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        Me.New()
        If container IsNot Nothing Then container.Add(Me)
    End Sub

    Public Sub SetAutoNumber(ByVal value As Boolean)
        autoNumber = value
        Invalidate()
    End Sub

    Public Sub SetMergeHeaders(ByVal value As Boolean)
        mergeHeaders = value
        Invalidate()
    End Sub

    Public Sub SetAllowSort(ByVal value As Boolean)
        allowSort = value
        For Each column As DataGridViewColumn In Columns
            ApplySortMode(column)
        Next
    End Sub

    Public Sub SetMergeHeaderColor(ByVal value As Color)
        mergeHeaderColor = value
        Invalidate()
    End Sub

    Public Sub SetCopyEnabled(ByVal value As Boolean)
        copyEnabled = value
        If Not value Then
            ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable
        ElseIf ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable Then
            ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        End If
    End Sub

    Public Sub SetPasteEnabled(ByVal value As Boolean)
        pasteEnabled = value
    End Sub

    ''' <summary>While a drop-down (lookup list) is shown over the grid, Up and Down do not move the current cell.</summary>
    Public Sub SetDropDownShown(ByVal value As Boolean)
        dropDownShown = value
    End Sub

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If dropDownShown AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then Return True
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    ''' <summary>One caption over columns start .. start + span - 1; the header rows get twice the height.</summary>
    Public Sub AddMergedHeader(ByVal start As Integer, ByVal span As Integer, ByVal caption As String)
        groups.Add(New HeaderGroup With {.Start = start, .Span = span, .Caption = caption})
        ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        If ColumnHeadersHeight < 2 * Font.Height + 12 Then ColumnHeadersHeight = 2 * Font.Height + 12
        Invalidate()
    End Sub

    Private Function GroupOf(ByVal columnIndex As Integer) As HeaderGroup
        Return groups.FirstOrDefault(Function(g) columnIndex >= g.Start AndAlso columnIndex < g.Start + g.Span)
    End Function

    Private Sub ApplySortMode(ByVal column As DataGridViewColumn)
        If TypeOf column Is DataGridViewComboBoxColumn OrElse TypeOf column Is DataGridViewCheckBoxColumn OrElse TypeOf column Is DataGridViewButtonColumn OrElse TypeOf column Is DataGridViewImageColumn Then Return
        column.SortMode = If(allowSort, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
    End Sub

    Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
        MyBase.OnColumnAdded(e)
        ApplySortMode(e.Column)
    End Sub

    ''' <summary>True when the cell continues the run of the cell above (same value in a merge column).</summary>
    Friend Function IsMergedWithAbove(ByVal columnIndex As Integer, ByVal rowIndex As Integer) As Boolean
        If Not mergeHeaders OrElse rowIndex < 1 OrElse columnIndex < 0 Then Return False
        If MergeColumnNames Is Nothing OrElse Not MergeColumnNames.Contains(Columns(columnIndex).Name) Then Return False
        Dim above As Object = Rows(rowIndex - 1).Cells(columnIndex).Value
        Dim current As Object = Rows(rowIndex).Cells(columnIndex).Value
        If above Is Nothing OrElse current Is Nothing OrElse IsDBNull(above) OrElse IsDBNull(current) Then Return False
        Return Object.Equals(above, current)
    End Function

    Protected Overrides Sub OnRowPostPaint(ByVal e As DataGridViewRowPostPaintEventArgs)
        MyBase.OnRowPostPaint(e)
        If autoNumber AndAlso RowHeadersVisible Then
            Dim bounds As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, RowHeadersWidth - 4, e.RowBounds.Height)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), RowHeadersDefaultCellStyle.Font, bounds,
                                  RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
        End If
    End Sub

    Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
        MyBase.OnCellPainting(e)
        If e.Handled Then Return
        If e.RowIndex = -1 AndAlso e.ColumnIndex >= 0 AndAlso GroupOf(e.ColumnIndex) IsNot Nothing Then
            ' Lower half: the column's own caption; the upper half is drawn by OnPaint.
            e.PaintBackground(e.CellBounds, False)
            Dim lower As New Rectangle(e.CellBounds.X, e.CellBounds.Y + e.CellBounds.Height \ 2, e.CellBounds.Width, e.CellBounds.Height - e.CellBounds.Height \ 2)
            TextRenderer.DrawText(e.Graphics, CStr(e.FormattedValue), e.CellStyle.Font, lower, e.CellStyle.ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            e.Handled = True
        ElseIf e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso mergeHeaders Then
            Dim mergedAbove As Boolean = IsMergedWithAbove(e.ColumnIndex, e.RowIndex)
            Dim mergedBelow As Boolean = e.RowIndex + 1 < RowCount AndAlso IsMergedWithAbove(e.ColumnIndex, e.RowIndex + 1)
            If Not mergedAbove AndAlso Not mergedBelow Then Return
            e.PaintBackground(e.ClipBounds, (e.State And DataGridViewElementStates.Selected) <> 0)
            If Not mergedAbove Then e.PaintContent(e.ClipBounds)
            Using pen As New Pen(mergeHeaderColor)
                e.Graphics.DrawLine(pen, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                If Not mergedBelow Then e.Graphics.DrawLine(pen, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right, e.CellBounds.Bottom - 1)
            End Using
            e.Handled = True
        End If
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each g As HeaderGroup In groups
            Dim area As Rectangle = Rectangle.Empty
            For i As Integer = g.Start To Math.Min(g.Start + g.Span, ColumnCount) - 1
                If Not Columns(i).Visible Then Continue For
                Dim r As Rectangle = GetCellDisplayRectangle(i, -1, False)
                If r.Width = 0 Then Continue For
                area = If(area.IsEmpty, r, Rectangle.Union(area, r))
            Next
            If area.IsEmpty Then Continue For
            area.Height \= 2
            Using back As New SolidBrush(ColumnHeadersDefaultCellStyle.BackColor), pen As New Pen(GridColor)
                e.Graphics.FillRectangle(back, area)
                e.Graphics.DrawRectangle(pen, area.X, area.Y, area.Width - 1, area.Height - 1)
            End Using
            TextRenderer.DrawText(e.Graphics, g.Caption, ColumnHeadersDefaultCellStyle.Font, area, ColumnHeadersDefaultCellStyle.ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub

    Protected Overrides Sub OnScroll(ByVal e As ScrollEventArgs)
        MyBase.OnScroll(e)
        If groups.Count > 0 AndAlso e.ScrollOrientation = ScrollOrientation.HorizontalScroll Then Invalidate()
    End Sub

    Protected Overrides Sub OnColumnWidthChanged(ByVal e As DataGridViewColumnEventArgs)
        MyBase.OnColumnWidthChanged(e)
        If groups.Count > 0 Then Invalidate()
    End Sub

    ''' <summary>Pastes tab-separated clipboard text into the cells from the current cell on.</summary>
    Friend Sub PasteText(ByVal text As String)
        If CurrentCell Is Nothing OrElse String.IsNullOrEmpty(text) Then Return
        Dim lines As String() = text.TrimEnd(ControlChars.Cr, ControlChars.Lf).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        For r As Integer = 0 To lines.Length - 1
            Dim rowIndex As Integer = CurrentCell.RowIndex + r
            If rowIndex >= RowCount OrElse Rows(rowIndex).IsNewRow Then Exit For
            Dim values As String() = lines(r).Split(ControlChars.Tab)
            For c As Integer = 0 To values.Length - 1
                Dim columnIndex As Integer = CurrentCell.ColumnIndex + c
                If columnIndex >= ColumnCount Then Exit For
                Dim cell As DataGridViewCell = Rows(rowIndex).Cells(columnIndex)
                If Not cell.ReadOnly Then cell.Value = values(c)
            Next
        Next
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = (Keys.Control Or Keys.V) AndAlso pasteEnabled AndAlso Not IsCurrentCellInEditMode AndAlso Clipboard.ContainsText() Then
            PasteText(Clipboard.GetText())
            Return True
        End If
        If keyData = (Keys.Control Or Keys.C) AndAlso Not copyEnabled Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
