Friend Module DataSetRelations
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub AddRelation(ByVal dataSet As System.Data.DataSet, ByVal parentTable As String, ByVal childTable As String, ByVal columnName As String)
        dataSet.Relations.Add(New System.Data.DataRelation(parentTable & childTable, dataSet.Tables(parentTable).Columns(columnName), dataSet.Tables(childTable).Columns(columnName)))
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub AddRelation(ByVal dataSet As System.Data.DataSet, ByVal parentTable As String, ByVal childTable As String, ByVal columnName As String, ByVal relationName As String)
        dataSet.Relations.Add(New System.Data.DataRelation(relationName, dataSet.Tables(parentTable).Columns(columnName), dataSet.Tables(childTable).Columns(columnName)))
    End Sub
End Module
