''' <summary>Table adapter for TempAccDataSet table 12 (TableAdapterManager slot 12).</summary>
Public NotInheritable Class AccountTableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.CurrencyDataTable2)
    Public Function FillAccounts(ByVal dataTable As TempAccDataSet.CurrencyDataTable2) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
