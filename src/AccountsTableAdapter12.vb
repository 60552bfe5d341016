''' <summary>Table adapter for TempAccDataSet table 06 (TableAdapterManager slot 06).</summary>
Public NotInheritable Class AccountsTableAdapter12
    Inherits OleDbTableAdapter(Of TempAccDataSet.BalanceDetailColumns)
    Public Function Fill25(ByVal dataTable As TempAccDataSet.BalanceDetailColumns) As Integer
        Return Me.FillRows(dataTable)
    End Function

    ''' <summary>Fills the balance details of one account code in one year and month.</summary>
    Public Function FillFiltered(ByVal dataTable As TempAccDataSet.BalanceDetailColumns, ByVal code As String, ByVal year As Integer, ByVal month As Integer) As Integer
        Return Me.FillWhere(dataTable, Condition(dataTable.GetColumn04().ColumnName, dataTable.GetColumn02().ColumnName, dataTable.GetColumn03().ColumnName), code, year, month)
    End Function
End Class
