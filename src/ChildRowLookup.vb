Friend Module ChildRowLookup
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Function GetRelatedChildRow(ByVal parentSource As BindingSource, ByVal childSource As BindingSource, ByVal relationName As String) As DataRow
        Dim toReturn As DataRow = Nothing

        ' With no detail row selected, Nothing is returned.
        If childSource.Current IsNot Nothing Then
            Dim position As Integer = childSource.Position
            Dim childRows As DataRow() = CType(parentSource.Current, DataRowView).Row.GetChildRows(relationName)
            ' The row is taken from the detail list's current row view, so sorting,
            ' filtering and a pending new row do not matter.
            toReturn = CType(childSource.Current, DataRowView).Row
        End If
        Return toReturn
    End Function

End Module
