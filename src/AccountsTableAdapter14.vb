''' <summary>Table adapter for TempAccDataSet table 05 (TableAdapterManager slot 05).</summary>
Public NotInheritable Class AccountsTableAdapter14
    Inherits OleDbTableAdapter(Of TempAccDataSet.AccBalanceDataTable)
    Public Function FillTable(ByVal dataTable As TempAccDataSet.AccBalanceDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
