''' <summary>Table adapter for TempAccDataSet table 38 (TableAdapterManager slot 38).</summary>
Public NotInheritable Class AccountsTableAdapter4
    Inherits OleDbTableAdapter(Of TempAccDataSet.StatementDataTable)
    Public Function FillTable(ByVal dataTable As TempAccDataSet.StatementDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
