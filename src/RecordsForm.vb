''' <summary>
''' Edits customer records through a bound grid and saves them to the configured database, while
''' guarding customers that the 账单 table still refers to. On load, both adapters are pointed at the
''' connection string from settings, and then a lookup table is filled. Whenever the current record
''' changes, a row is entered or a row is about to be deleted, 账单 is queried for that customer. If
''' the customer is referenced there, the Delete button is disabled, the code cell becomes
''' read-only, or the deletion is cancelled. Typing in the search box filters the records by
''' customer name.
''' </summary>
Public NotInheritable Class RecordsForm


    Private Sub proSave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Validate commits the grid's pending cell edit, so EndEdit can push it into the
            ' DataRow before saving.
            Me.Validate()
            Me.RecordsBindingSource.EndEdit()
            ' AcceptChanges runs only if UpdateAll succeeds, so failed changes stay pending and
            ' can be saved again.
            Me.RecordsAdapter.UpdateAll(Me.RecordsDataSet) : Me.RecordsDataSet.AcceptChanges()
            MsgBox("修改成功啦~!", MsgBoxStyle.Information, AppInfo.AppTitle)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection strings must be set before Fill13 so the lookup is read from the
        ' configured database.
        Me.RecordsAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.LookupAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.LookupAdapter.Fill13(Me.RecordsDataSet.GetTable14())
    End Sub

    Private Sub 明细dataGridView_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordsBindingSource.CurrentChanged
        If RecordsBindingSource.Position >= 0 Then
            Dim ss As DataRowView = RecordsBindingSource.CurrencyManager.Current
            ' AND binds tighter than OR: a row matches when its non-empty 客户编号 equals the code, or
            ' when its 客户名称 equals the code.
            Dim ws As DataTable = LedgerReports.QueryTable("select * from 账单 where 客户编号='" & SqlText(ss.Item("客户编号")) & "' and 客户编号<>'' or 客户名称='" & SqlText(ss.Item("客户编号")) & "'")
            DeleteButton.Enabled = ws.Rows.Count <= 0
        End If
    End Sub


    Private Sub 明细数据为空1和变化编辑提示(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid.RowEnter
        Dim row As DataGridViewRow = Grid.Rows(e.RowIndex)
        If row IsNot Nothing AndAlso Not row.IsNewRow Then
            Dim 真 As DataRowView = row.DataBoundItem
            ' Rows with ID of zero or less skip the check and keep their current ReadOnly state.
            If 真.Item("ID") > 0 Then
                Dim ws As DataTable = LedgerReports.QueryTable("select * from 账单 where 客户编号='" & SqlText(真.Item("客户编号")) & "' and 客户编号<>'' or 客户名称='" & SqlText(真.Item("客户编号")) & "'")
                row.Cells("客户编号").ReadOnly = ws.Rows.Count > 0
            End If
        End If
    End Sub

    Private Sub 不允许修改编号(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles Grid.UserDeletingRow
        Dim 真 As DataRowView = e.Row.DataBoundItem
        Dim ws As DataTable = LedgerReports.QueryTable("select * from 账单 where 客户编号='" & SqlText(真.Item("客户编号")) & "' and 客户编号<>'' or 客户名称='" & SqlText(真.Item("客户编号")) & "'")
        ' Setting e.Cancel leaves the row in the grid and in the DataSet.
        If ws.Rows.Count > 0 Then : MsgBox(真.Item("客户编号") & "已存在分销单，不能删除", MsgBoxStyle.Exclamation, AppInfo.AppTitle) : e.Cancel = True
        End If
    End Sub

    Private Sub 快速搜索(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBox.TextChanged
        Try
            ' Quotes, brackets and wildcards in the text are escaped, so it is matched as typed.
            RecordsBindingSource.Filter = "客户名称 like '%" & LedgerReports.LikeText(sender.Text) & "%'"
        Catch
        End Try
    End Sub

    Private Function SqlText(ByVal value As Object) As String
        ' Single quotes are doubled so they stay inside the SQL literal; for example, O'Neil
        ' becomes O''Neil.
        Return Replace(CStr(value & ""), "'", "''")
    End Function

End Class
