''' <summary>
''' Shows a summary grid with grouped column headers, shades rows whose type cell is zero or
''' negative, and blanks zero amounts. Double-clicking a row opens a confirmation form, and that
''' form's refresh button raises the Shared Changed event.
''' </summary>
Public NotInheritable Class SummaryGridControl

    Public IsInitialized As Boolean
    Public IsRefreshing As Boolean

    Public Shared Event Changed As ChangedHandler

    Public Sub New()
        InitializeComponent()
        ' The starts 3, 6 and 9 with counts 3, 3 and 4 line up end to end, covering columns 3
        ' through 12.
        ResultsGrid.AddMergedHeader(3, 3, "数量")
        ResultsGrid.AddMergedHeader(6, 3, "金额")
        ResultsGrid.AddMergedHeader(9, 4, "实际金额")
    End Sub

    Private Sub ResultsGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ResultsGrid.CellFormatting
        ' Header cells have negative indices, so only data cells trigger the row shading.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If Not IsDBNull(ResultsGrid.Rows(e.RowIndex).Cells("类型").Value) AndAlso ResultsGrid.Rows(e.RowIndex).Cells("类型").Value <= 0 Then
                ResultsGrid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.FromName("LAVENDER")
            End If
        End If
        Select Case e.ColumnIndex
            ' Column 9 is outside these ranges, so a zero there still shows, while 0.0 in column 4
            ' becomes blank.
            Case 3 To 8, 10 To 12
                If Not IsDBNull(e.Value) AndAlso Double.Parse(e.Value) = 0.0 Then
                    e.Value = String.Empty
                    e.FormattingApplied = True
                End If
            Case Else
        End Select
    End Sub

    Private Sub ResultsGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultsGrid.DoubleClick
        ' Only rows with a non-empty second cell open the prompt.
        If ResultsGrid.CurrentRow IsNot Nothing AndAlso Not IsDBNull(ResultsGrid.CurrentRow.Cells(1).Value) AndAlso ResultsGrid.CurrentRow.Cells(1).Value.ToString.Length > 0 Then
            Dim frmmsg As New MainForm8
            frmmsg.ShowHidden = True
            frmmsg.ShowTotals = True
            frmmsg.SearchText = String.Format("是否要删除此商品记录？", ResultsGrid.CurrentRow.Cells(1).Value)
            frmmsg.Show(Me)
            ' removeRecord runs only when the prompt's refresh button is clicked.
            AddHandler frmmsg.RefreshButton.Click, AddressOf removeRecord
        End If
    End Sub

    Private Sub removeRecord()
        RaiseEvent Changed()
    End Sub

    Public Delegate Sub ChangedHandler()

End Class
