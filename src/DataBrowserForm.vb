''' <summary>
''' Shows records in a bound grid and reloads them on load, after each save and from either menu
''' item. The connection string is set once from settings on load and reused by later fills.
''' Double-clicking a row opens a separate form queried by that row's first cell.
''' </summary>
Public Class DataBrowserForm
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Me.Validate()
        ' Commits any pending grid edit to the data set before UpdateAll writes it back.
        Me.BindingSource.EndEdit()
        Me.RecordsAdapter.UpdateAll(Me.DataSet)
        Me.CommandAdapter.Fill29(Me.DataSet.GetTable26())
    End Sub

    Private Sub DataBrowserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CommandAdapter.GetSelectCommand().CommandText = ""
        ' This is set before the first Fill29 so that every fill uses the configured connection.
        Me.CommandAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.CommandAdapter.Fill29(Me.DataSet.GetTable26())
    End Sub

    Private Sub DataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView.CellMouseDoubleClick
        ' Any exception while reading the row or opening the form is swallowed.
        Try
            ' Clicks on the column header report row index -1 and are ignored.
            If (e.RowIndex > -1) Then
                Dim SelectedRow As DataGridViewRow = Me.DataGridView.Rows(e.RowIndex)


                ' A null or empty first cell is skipped, so only rows holding a value open the
                ' form.
                If Not IsDBNull(SelectedRow.Cells(0).Value) AndAlso SelectedRow.Cells(0).Value.ToString.Length > 0 Then
                    Dim frm As New MainForm8
                    frm.ShowHidden = True
                    frm.ShowTotals = True
                    frm.SearchText = String.Format("select * from t记账凭证 where 记录ID={0}", SelectedRow.Cells(0).Value)
                    frm.Show(Me)
                End If

            End If

        Catch
        End Try
    End Sub

    Private Sub FirstMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstMenuItem.Click
        Me.CommandAdapter.GetSelectCommand().CommandText = ""
        Me.CommandAdapter.Fill29(Me.DataSet.GetTable26())
    End Sub

    Private Sub SecondMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondMenuItem.Click
        Me.CommandAdapter.GetSelectCommand().CommandText = ""
        Me.CommandAdapter.Fill29(Me.DataSet.GetTable26())
    End Sub

End Class
