''' <summary>Table adapter for TempAccDataSet table 41, the accounts t_acc_base (TableAdapterManager slot 41).</summary>
Public NotInheritable Class AccountsTableAdapter15
    Inherits OleDbTableAdapter(Of TempAccDataSet.AccBaseDataTable)
    Public Function FillTable(ByVal dataTable As TempAccDataSet.AccBaseDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
