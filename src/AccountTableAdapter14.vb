''' <summary>Table adapter for TempAccDataSet table 11 (TableAdapterManager slot 11).</summary>
Public NotInheritable Class AccountTableAdapter14
    Inherits OleDbTableAdapter(Of TempAccDataSet.ChartOfAccountsDataTable)
    Public Function Fill26(ByVal dataTable As TempAccDataSet.ChartOfAccountsDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
