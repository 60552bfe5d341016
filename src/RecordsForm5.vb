''' <summary>
''' A master-detail form: on load it points both table adapters and the adapter manager at the
''' settings connection string, fills two dataset tables, and makes sure one master row exists.
''' Saving commits pending edits, writes every change through the adapter manager, then accepts the
''' changes and sorts by VOUHNO. Any error is shown in a message box.
''' </summary>
Public Class RecordsForm5

    Private Sub Pur_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PrimaryTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.PrimaryTableAdapter.Fill24(Me.DataSet.GetTable03())
        Me.SecondaryTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.SecondaryTableAdapter.Fill19(Me.DataSet.GetTable04())
        Me.AdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString

        ' An empty table gets one blank master row, so the form opens ready for entry.
        If Me.MasterBindingSource.Count = 0 Then Me.MasterBindingSource.AddNew()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            Me.Validate()
            Me.MasterBindingSource.EndEdit()
            ' If UpdateAll throws, the catch skips AcceptChanges and the sort, so the changes stay
            ' pending for the next save.
            Me.AdapterManager.UpdateAll(Me.DataSet)
            Me.DataSet.AcceptChanges()
            Me.MasterBindingSource.Sort = "VOUHNO"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.ErrorCaption)
        End Try
    End Sub

    Private Sub MasterGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MasterGridView.DataError

    End Sub

    Private Sub DetailGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DetailGridView.DataError

    End Sub

    Private Sub DetailGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DetailGridView.CellBeginEdit
        ' Columns 13 and 14 exclude each other: starting an edit in column 14 sets column 13 to
        ' DBNull on that row, and the reverse.
        If e.ColumnIndex = 13 Then
            Me.DetailGridView.Rows(e.RowIndex).Cells(14).Value = DBNull.Value
        ElseIf e.ColumnIndex = 14 Then
            Me.DetailGridView.Rows(e.RowIndex).Cells(13).Value = DBNull.Value
        End If
    End Sub

    Private Sub AddNewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewButton.Click
        ' Removes the VOUHNO sort that saving applies.
        Me.MasterBindingSource.Sort = String.Empty
    End Sub

    Private Sub DetailGridView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailGridView.Enter
        ' Commits any pending master-row edit when focus enters the detail grid.
        Me.Validate()
        Me.MasterBindingSource.EndEdit()

    End Sub
End Class
