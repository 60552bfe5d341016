''' <summary>Table adapter for TempAccDataSet table 18 (TableAdapterManager slot 18).</summary>
Public NotInheritable Class TableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.CurrencyDataTable)
End Class
