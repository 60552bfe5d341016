''' <summary>Table adapter for TempAccDataSet table 02 (TableAdapterManager slot 02).</summary>
Public NotInheritable Class AccountsTableAdapter7
    Inherits OleDbTableAdapter(Of TempAccDataSet.ChildRecurDataTable)
    Public Function FillAccounts(ByVal dataTable As TempAccDataSet.ChildRecurDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
