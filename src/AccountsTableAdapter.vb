''' <summary>Table adapter for TempAccDataSet table 22 (TableAdapterManager slot 22).</summary>
Public NotInheritable Class AccountsTableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.ReportTable)
    Public Function Fill3(ByVal dataTable As TempAccDataSet.ReportTable) As Integer
        Return Me.FillRows(dataTable)
    End Function

    ''' <summary>Fills the reports of one period (账期, the text RecordsForm3 shows in its title).</summary>
    Public Function FillByName(ByVal dataTable As TempAccDataSet.ReportTable, ByVal period As String) As Integer
        Return Me.FillWhere(dataTable, Condition("账期"), period)
    End Function
End Class
