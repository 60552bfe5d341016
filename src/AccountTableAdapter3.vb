''' <summary>Table adapter for TempAccDataSet table 36 (TableAdapterManager slot 36).</summary>
Public NotInheritable Class AccountTableAdapter3
    Inherits OleDbTableAdapter(Of TempAccDataSet.ProductsDataTable)
    Public Function Fill7(ByVal dataTable As TempAccDataSet.ProductsDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
