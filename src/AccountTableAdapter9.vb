''' <summary>Table adapter for TempAccDataSet table 20 (TableAdapterManager slot 20).</summary>
Public NotInheritable Class AccountTableAdapter9
    Inherits OleDbTableAdapter(Of TempAccDataSet.BankDataTable)
End Class
