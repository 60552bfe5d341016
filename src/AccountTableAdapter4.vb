''' <summary>Table adapter for TempAccDataSet table 16 (TableAdapterManager slot 16).</summary>
Public NotInheritable Class AccountTableAdapter4
    Inherits OleDbTableAdapter(Of TempAccDataSet.GLDataTable)
End Class
