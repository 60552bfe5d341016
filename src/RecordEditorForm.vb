''' <summary>
''' A grid for editing account rows, bound through RecordBinding to Records, which is filled on load
''' and written back on save. A save goes ahead only if each new or edited row has both 科目码 and
''' 科目名称. Rows whose 科目码 appears in 帐证汇总摘要, as found through LedgerReports.QueryTable, cannot be
''' deleted. For rows with a positive fzhs, such a match also locks the dhmcdm cell.
''' </summary>
Public Class RecordEditorForm

    Private Function HasIncompleteRows() As Boolean
        Dim hasErrors As Boolean
        With Grid
            For Each row As DataGridViewRow In .Rows
                ' Error text from an earlier save attempt is cleared first, so rows that were
                ' fixed lose their mark.
                row.ErrorText = String.Empty
                Dim dr As DataRow = CType(row.DataBoundItem, DataRowView).Row
                ' Rows left as loaded are skipped, so only added or modified rows are checked.
                If dr.RowState <> DataRowState.Unchanged Then
                    If (String.IsNullOrEmpty(dr("科目码").ToString) Or String.IsNullOrEmpty(dr("科目名称").ToString)) Then
                        row.ErrorText = "信息录入不完整!"
                        ' The loop keeps going rather than returning, so every incomplete row gets
                        ' marked at once.
                        hasErrors = True
                    End If
                End If
            Next
        End With
        Return hasErrors
    End Function
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Validate and EndEdit push the cell still being edited into its DataRow before the
            ' check runs. Without them, the last typed value would be missed.
            Me.Validate()
            RecordBinding.EndEdit()
            If HasIncompleteRows() Then
                MsgBox("信息录入不完整,还删不掉吗?", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                AdapterManager.UpdateAll(Records)
                ' Marking the rows Unchanged means the next save checks only rows edited after
                ' this one.
                Records.AcceptChanges()
                MsgBox("保存成功!", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub
    Private Sub 办帐科目表浏览_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connections take the configured string before Fill7, so the load reads from that
        ' database.
        AdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Adapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Adapter.Fill7(Me.Records.GetTable36())

    End Sub
    Private Sub RecordBinding_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecordBinding.CurrentChanged
        ' Position is -1 when there is no current row, such as an empty table or a filter that
        ' matches nothing.
        If RecordBinding.Position >= 0 Then
            Dim dv As DataRowView = CType(RecordBinding.CurrencyManager.Current, DataRowView)
            Dim sql As String = "select * from 帐证汇总摘要 where 科目码='" & dv("科目码").ToString.Replace("'", "''") & "'" & " and " & "科目码 like '" & dv("科目码").ToString.Replace("'", "''") & "'"
            Dim dt As DataTable = LedgerReports.QueryTable(sql)
            ' Delete is enabled only when the code has no rows in 帐证汇总摘要.
            DeleteButton.Enabled = dt.Rows.Count <= 0
        End If
    End Sub
    Private Sub Grid_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid.RowEnter
        Dim dgvr As DataGridViewRow = Grid.Rows(e.RowIndex)
        If dgvr IsNot Nothing AndAlso dgvr.IsNewRow = False Then '不是新行
            Dim drv As DataRowView = CType(dgvr.DataBoundItem, DataRowView)
            If drv("fzhs") > 0 Then
                Dim sql As String = "select * from 帐证汇总摘要 where 科目码='" & drv("科目码").ToString.Replace("'", "''") & "'" & " and " & "科目码 like '" & drv("科目码").ToString.Replace("'", "''") & "'"
                Dim dt As DataTable = LedgerReports.QueryTable(sql)
                ' Once the code is in use, dhmcdm becomes read-only. Otherwise it stays editable.
                dgvr.Cells("dhmcdm").ReadOnly = dt.Rows.Count > 0
            End If
        End If
    End Sub
    Private Sub Grid_UserDeletingRow(ByVal sender As Object, ByVal e As DataGridViewRowCancelEventArgs) Handles Grid.UserDeletingRow
        Dim drv As DataRowView = CType(e.Row.DataBoundItem, DataRowView)
        Dim sql As String = "select * from 帐证汇总摘要 where 科目码='" & drv("科目码").ToString.Replace("'", "''") & "'" & " and " & "科目码 like '" & drv("科目码").ToString.Replace("'", "''") & "'"
        Dim dt As DataTable = LedgerReports.QueryTable(sql)
        If dt.Rows.Count > 0 Then
            MsgBox(drv("科目码") & "已在账证汇总表中使用!", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            ' Cancelling keeps the row in the grid and in Records.
            e.Cancel = True
        End If
    End Sub
    Private Sub SearchBox_TextChanged(sender As Object, e As System.EventArgs) Handles SearchBox.TextChanged
        Try
            ' Quotes, brackets and wildcards in the text are escaped, so it is matched as typed.
            RecordBinding.Filter = "科目码 like '" & LedgerReports.LikeText(sender.Text) & "%'"
        Catch
        End Try
    End Sub
End Class
