''' <summary>Table adapter for TempAccDataSet table 17 (TableAdapterManager slot 17).</summary>
Public NotInheritable Class AccountsTableAdapter13
    Inherits OleDbTableAdapter(Of TempAccDataSet.GLPnLDataTable)
End Class
