''' <summary>Table adapter for TempAccDataSet table 30 (TableAdapterManager slot 30).</summary>
Public NotInheritable Class RecordTableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.VoucherTypeDataTable)
End Class
