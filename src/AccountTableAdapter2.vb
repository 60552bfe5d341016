''' <summary>Table adapter for TempAccDataSet table 25 (TableAdapterManager slot 25).</summary>
Public NotInheritable Class AccountTableAdapter2
    Inherits OleDbTableAdapter(Of TempAccDataSet.DepartmentDataTable)
End Class
