''' <summary>
''' A plain holder for a header DataRow plus arrays of parent and child DataRows.
''' </summary>
Friend NotInheritable Class RowGroup
    Public HeaderRow As DataRow
    Public ParentRows() As DataRow
    Public ChildRows() As DataRow
End Class
