Friend Module ChildRowLookup
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Function GetRelatedChildRow(ByVal parentSource As BindingSource, ByVal childSource As BindingSource, ByVal relationName As String) As DataRow
        Dim toReturn As DataRow = Nothing

        ' With no detail row selected, Nothing is returned.
        If childSource.Current IsNot Nothing Then
            Dim position As Integer = childSource.Position
            Dim childRows As DataRow() = CType(parentSource.Current, DataRowView).Row.GetChildRows(relationName)
            ' Indexing by position requires the detail list to show the relation's child rows
            ' unsorted and unfiltered.
            toReturn = childRows(position)
        End If
        Return toReturn
    End Function

End Module
