''' <summary>Table adapter for TempAccDataSet table 24 (TableAdapterManager slot 24).</summary>
Public NotInheritable Class AccountTableAdapter15
    Inherits OleDbTableAdapter(Of TempAccDataSet.ReportDetail2DataTable)
End Class
