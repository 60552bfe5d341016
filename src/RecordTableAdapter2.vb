''' <summary>Table adapter for TempAccDataSet table 07 (TableAdapterManager slot 07).</summary>
Public NotInheritable Class RecordTableAdapter2
    Inherits OleDbTableAdapter(Of TempAccDataSet.AccountTypeDataTable)
    Public Function Fill4(ByVal dataTable As TempAccDataSet.AccountTypeDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
