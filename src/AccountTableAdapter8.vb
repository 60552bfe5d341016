''' <summary>Table adapter for TempAccDataSet table 34 (TableAdapterManager slot 34).</summary>
Public NotInheritable Class AccountTableAdapter8
    Inherits OleDbTableAdapter(Of TempAccDataSet.USysUserMenuDataTable)
End Class
