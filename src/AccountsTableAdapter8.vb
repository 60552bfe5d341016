''' <summary>Table adapter for TempAccDataSet table 37 (TableAdapterManager slot 37).</summary>
Public NotInheritable Class AccountsTableAdapter8
    Inherits OleDbTableAdapter(Of TempAccDataSet.DepreciationDataTable)
    Public Function FillTable(ByVal dataTable As TempAccDataSet.DepreciationDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
