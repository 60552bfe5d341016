' When the control loads, it points the table adapter at the connection string from settings and
' fills the grid's table. While the first column's cells are formatted, each row's background is
' coloured by the value in its ПП cell.
Partial Public NotInheritable Class RecordGridControl

    Private Sub Загрузка(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string is set before Fill so that the query runs against the configured
        ' database.
        ItemTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        ItemTableAdapter.Fill(ItemDataSet.GetTable10())
    End Sub

    Private Sub RecordGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RecordGrid.CellFormatting
        ' Header cells have RowIndex -1 and are skipped, along with empty values.
        If e.Value IsNot Nothing AndAlso e.RowIndex >= 0 Then
            Select Case e.ColumnIndex
                Case 0
                    Dim ТекСтрока As DataGridViewRow = RecordGrid.Rows(e.RowIndex)
                    Dim КодВалСчёта_КодВал As Object = ТекСтрока.Cells("ПП").Value
                    ' A row whose ПП value matches none of these keeps its current background,
                    ' because no branch resets the colour.
                    If КодВалСчёта_КодВал = "10037" OrElse КодВалСчёта_КодВал = "19949" Then
                        RecordGrid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGreen
                    ElseIf КодВалСчёта_КодВал = "6209" Then
                        RecordGrid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.CornflowerBlue
                    ElseIf КодВалСчёта_КодВал = "1469" Then
                        RecordGrid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.OrangeRed
                    End If
            End Select
        End If
    End Sub


End Class
