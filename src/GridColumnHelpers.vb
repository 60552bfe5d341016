''' <summary>
''' Hides grid columns whose names contain a fragment and copies DataTable captions into grid
''' headers by position; the routines share no state.
''' </summary>
Module GridColumnHelpers
    ' The name fragment of the category-code columns HideMatchingColumns hides.
    Private Const 大类简拼 As String = "大类简拼"

    <Diagnostics.DebuggerStepThrough()> _
    Public Sub HideMatchingColumns(ByVal e As DataGridView)
        For Each column As Windows.Forms.DataGridViewColumn In e.Columns
            ' Contains is ordinal and case-sensitive, so names that differ only in case stay
            ' visible.
            If column.Name.Contains(大类简拼) Then
                column.Visible = False
            End If
        Next
    End Sub
    <Diagnostics.DebuggerStepThrough()> _
    Public Sub HideColumnsContaining(ByVal e As DataGridView, ByVal fragment As String)
        For Each column As Windows.Forms.DataGridViewColumn In e.Columns
            ' An empty fragment matches every name, so every column is hidden.
            If column.Name.Contains(fragment) Then
                column.Visible = False
            End If
        Next
    End Sub


    <Diagnostics.DebuggerStepThrough()> _
   Public Sub CopyHeaderCaptions(ByVal e As DataGridView, ByVal data As DataTable)
        ' Columns are paired by index, so the grid needs at least as many columns as the table or
        ' the indexing throws.
        For N As Int32 = 0 To data.Columns.Count - 1 Step 1
            e.Columns(N).HeaderText = data.Columns(N).Caption
        Next
    End Sub
End Module
