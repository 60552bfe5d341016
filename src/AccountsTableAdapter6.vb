''' <summary>Table adapter for TempAccDataSet table 27 (TableAdapterManager slot 27).</summary>
Public NotInheritable Class AccountsTableAdapter6
    Inherits OleDbTableAdapter(Of TempAccDataSet.VoucherDetailDataTable)
    Public Function Fill15(ByVal dataTable As TempAccDataSet.VoucherDetailDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
