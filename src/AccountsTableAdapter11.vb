''' <summary>Table adapter for TempAccDataSet table 23 (TableAdapterManager slot 23).</summary>
Public NotInheritable Class AccountsTableAdapter11
    Inherits OleDbTableAdapter(Of TempAccDataSet.PayrollDataTable)
    Public Function Fill22(ByVal dataTable As TempAccDataSet.PayrollDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function

    ''' <summary>Fills the detail rows of the reports of one period (账期), found through their ReportId.</summary>
    Public Function FillByName(ByVal dataTable As TempAccDataSet.PayrollDataTable, ByVal period As String) As Integer
        Dim reports As New TempAccDataSet.ReportTable()
        Return Me.FillWhere(dataTable, "[" & dataTable.GetReportIdColumn().ColumnName & "] IN (SELECT [" & reports.IdColumn().ColumnName & "] FROM [" & reports.TableName & "] WHERE " & Condition("账期") & ")", period)
    End Function
End Class
