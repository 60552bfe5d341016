''' <summary>Table adapter for TempAccDataSet table 19 (TableAdapterManager slot 19).</summary>
Public NotInheritable Class RecordTableAdapter3
    Inherits OleDbTableAdapter(Of TempAccDataSet.ExchangeRateDataTable)
End Class
