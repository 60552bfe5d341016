''' <summary>Table adapter for TempAccDataSet table 29 (TableAdapterManager slot 29).</summary>
Public NotInheritable Class AccountTableAdapter13
    Inherits OleDbTableAdapter(Of TempAccDataSet.CostCenterDataTable)
End Class
