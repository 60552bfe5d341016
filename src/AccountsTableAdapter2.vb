''' <summary>Table adapter for TempAccDataSet table 08 (TableAdapterManager slot 08).</summary>
Public NotInheritable Class AccountsTableAdapter2
    Inherits OleDbTableAdapter(Of TempAccDataSet.AcctHelpDataTable)
End Class
