''' <summary>Table adapter for TempAccDataSet table 39 (TableAdapterManager slot 39).</summary>
Public NotInheritable Class RecordsTableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.ContractDataTable)
    Public Function Fill(ByVal dataTable As TempAccDataSet.ContractDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
