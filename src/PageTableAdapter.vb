''' <summary>Table adapter for TempAccDataSet table 32 (TableAdapterManager slot 32).</summary>
Public NotInheritable Class PageTableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.LoanDataTable)
End Class
