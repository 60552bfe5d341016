''' <summary>Table adapter for TempAccDataSet table 09 (TableAdapterManager slot 09).</summary>
Public NotInheritable Class AccountsTableAdapter5
    Inherits OleDbTableAdapter(Of TempAccDataSet.BMDataTable)
    Public Function Fill12(ByVal dataTable As TempAccDataSet.BMDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
