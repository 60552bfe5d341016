''' <summary>Table adapter for TempAccDataSet table 28 (TableAdapterManager slot 28).</summary>
Public NotInheritable Class AccountsTableAdapter9
    Inherits OleDbTableAdapter(Of TempAccDataSet.VoucherDetailDataTable2)
    Public Function Fill18(ByVal dataTable As TempAccDataSet.VoucherDetailDataTable2) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
