''' <summary>
''' Edits a list of items shown in a grid through BindingSource, filling it on load and saving every
''' change through TableAdapterManager. Each item is checked with the same lookup, keyed by 科目ID and
''' run through LedgerReports.QueryTable. If the lookup returns any row, the item cannot be deleted:
''' the delete button is disabled and the grid's row delete is cancelled. For items whose 大类 is
''' above zero, such a result also locks the first text column. Connection strings must be set at
''' load before Fill14 runs.
''' </summary>
Public NotInheritable Class ItemsForm

  Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
    Try
      ' Validate and EndEdit push the pending cell edit into the row first, so UpdateAll also
      ' saves the value still being typed.
      Me.Validate()
      BindingSource.EndEdit()
      TableAdapterManager.UpdateAll(DataSet)
      ' AcceptChanges runs only after UpdateAll succeeds; if it fails, the rows keep their pending
      ' changes.
      DataSet.AcceptChanges()
      MsgBox("更改成功！", vbInformation, AppInfo.AppTitle)
    Catch ex As Exception
      MsgBox(ex.Message, vbCritical, AppInfo.AppTitle)
    End Try
  End Sub

  Private Sub ItemsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    TableAdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
    ItemTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
    ItemTableAdapter.Fill14(DataSet.GetTable21())
  End Sub

  Private Sub BindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles BindingSource.CurrentChanged
    ' Position is -1 when the list is empty, and then there is no current row to check.
    If BindingSource.Position >= 0 Then
      Dim current As DataRowView = CType(BindingSource.CurrencyManager.Current, DataRowView)
      Dim sql As String = "" & current("科目ID") & "" & "" & "" & current("科目ID") & ""
      Dim table As DataTable = LedgerReports.QueryTable(sql)
      DeleteButton.Enabled = table.Rows.Count <= 0
    End If
  End Sub

  Private Sub ItemsDataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemsDataGridView.RowEnter
    Dim row As DataGridViewRow = ItemsDataGridView.Rows(e.RowIndex)
    If row IsNot Nothing AndAlso Not row.IsNewRow Then
      Dim item As DataRowView = CType(row.DataBoundItem, DataRowView)
      ' Rows whose 大类 is zero or less skip the lookup and keep their current ReadOnly setting.
      If item("大类") > 0 Then
        Dim sql As String = "" & item("科目ID") & "" & "" & "" & item("科目ID") & ""
        Dim table As DataTable = LedgerReports.QueryTable(sql)
        row.Cells("DataGridViewTextBoxColumn1").ReadOnly = table.Rows.Count > 0
      End If
    End If
  End Sub

  Private Sub ItemsDataGridView_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles ItemsDataGridView.UserDeletingRow
    Dim item As DataRowView = CType(e.Row.DataBoundItem, DataRowView)
    ' If the row has no bound item, the current row of BindingSource is checked instead.
    If item Is Nothing Then
      item = CType(BindingSource.CurrencyManager.Current, DataRowView)
    End If
    Dim sql As String = "" & item("科目ID") & "" & "" & "" & item("科目ID") & ""
    Dim table As DataTable = LedgerReports.QueryTable(sql)
    If table.Rows.Count > 0 Then
      MsgBox(item("科目ID") & "", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
      e.Cancel = True
    End If
  End Sub

  Private Sub FilterTextBox_TextChanged(sender As Object, e As EventArgs) Handles FilterTextBox.TextChanged
    Try
      ' A filter that cannot be parsed raises an error, which is swallowed, so the previous filter
      ' stays.
      BindingSource.Filter = "" & sender.Text & ""
    Catch ex As Exception
    End Try
  End Sub

End Class
