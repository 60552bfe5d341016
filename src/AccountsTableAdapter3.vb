''' <summary>Table adapter for TempAccDataSet table 13 (TableAdapterManager slot 13).</summary>
Public NotInheritable Class AccountsTableAdapter3
    Inherits OleDbTableAdapter(Of TempAccDataSet.InvoiceLineDataTable)
    Public Function FillTable(ByVal dataTable As TempAccDataSet.InvoiceLineDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
