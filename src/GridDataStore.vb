''' <summary>
''' Keeps grid column widths per layout name (a form's title) for the running program, so a grid
''' rebound under the same title gets back the widths the user set.
''' </summary>
Public Module GridDataStore

    Private ReadOnly _widths As New DataTable("ColumnWidths")

    Sub New()
        _widths.Columns.Add("Layout", GetType(String))
        _widths.Columns.Add("ColumnName", GetType(String))
        _widths.Columns.Add("Width", GetType(Integer))
        _widths.PrimaryKey = New DataColumn() {_widths.Columns(0), _widths.Columns(1)}
    End Sub

    Public Sub SaveColumnsToTable(ByVal grid As DataGridView, ByVal layout As String)
        For Each column As DataGridViewColumn In grid.Columns
            Dim row As DataRow = _widths.Rows.Find(New Object() {layout, column.Name})
            If row Is Nothing Then
                _widths.Rows.Add(layout, column.Name, column.Width)
            Else
                row("Width") = column.Width
            End If
        Next
    End Sub

    Public Sub ApplyColumnWidths(ByVal grid As DataGridView, ByVal layout As String)
        For Each column As DataGridViewColumn In grid.Columns
            Dim row As DataRow = _widths.Rows.Find(New Object() {layout, column.Name})
            If row IsNot Nothing Then column.Width = CInt(row("Width"))
        Next
    End Sub

End Module
