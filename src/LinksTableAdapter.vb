''' <summary>Table adapter for TempAccDataSet table 03 (TableAdapterManager slot 03).</summary>
Public NotInheritable Class LinksTableAdapter
    Inherits OleDbTableAdapter(Of TempAccDataSet.GLVchTemplateDataTable)
    Public Function Fill24(ByVal dataTable As TempAccDataSet.GLVchTemplateDataTable) As Integer
        Return Me.FillRows(dataTable)
    End Function
End Class
