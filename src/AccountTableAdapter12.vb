''' <summary>Table adapter for TempAccDataSet table 15 (TableAdapterManager slot 15).</summary>
Public NotInheritable Class AccountTableAdapter12
    Inherits OleDbTableAdapter(Of TempAccDataSet.ReceiptDataTable)
End Class
