''' <summary>Table adapter for TempAccDataSet table 14 (TableAdapterManager slot 14).</summary>
Public NotInheritable Class AccountTableAdapter6
    Inherits OleDbTableAdapter(Of TempAccDataSet.EmployeesDataTable)
    Public Function Fill13(ByVal dataTable As TempAccDataSet.EmployeesDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
