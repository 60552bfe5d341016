''' <summary>Table adapter for TempAccDataSet table 35 (TableAdapterManager slot 35).</summary>
Public NotInheritable Class AccountTableAdapter5
    Inherits OleDbTableAdapter(Of TempAccDataSet.USysUsersDataTable)
End Class
