''' <summary>Table adapter for TempAccDataSet table 33 (TableAdapterManager slot 33).</summary>
Public NotInheritable Class AccountTableAdapter11
    Inherits OleDbTableAdapter(Of TempAccDataSet.ContactDataTable)
    Public Function Fill20(ByVal dataTable As TempAccDataSet.ContactDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
