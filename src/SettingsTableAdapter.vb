''' <summary>Table adapter for TempAccDataSet table 01 (TableAdapterManager slot 01).</summary>
Public NotInheritable Class SettingsTableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.GLRecurDataTable)
    Public Function Fill11(ByVal dataTable As TempAccDataSet.GLRecurDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
