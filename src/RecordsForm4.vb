''' <summary>
''' Edits a grid of records bound through a BindingSource to a typed DataSet table, filled on load
''' and saved in one batch. A save writes nothing unless every changed row has non-empty Code and Dn
''' values. The same Code-based lookup query runs when the current row changes, when a row is
''' entered and when a user deletes a row. Any rows it returns disable the delete button, lock the
''' Code cell or cancel the deletion. The search box filters the grid by Code.
''' </summary>
Public NotInheritable Class RecordsForm4
    Private Function HasInvalidRows() As Boolean
        Dim FindError As Boolean
        ' Every row's ErrorText is cleared first so marks from an earlier failed save do not
        ' linger, then only rows whose RowState is not Unchanged are checked.
        For Each MyRow As DataGridViewRow In Me.RecordsGrid.Rows
            MyRow.ErrorText = String.Empty
            Dim IsAdd As DataRow = DirectCast(MyRow.DataBoundItem, DataRowView).Row
            If IsAdd.RowState <> DataRowState.Unchanged Then
                ' A DBNull value gives an empty string from ToString, so it counts as missing.
                If String.IsNullOrEmpty(IsAdd("Code").ToString()) Or String.IsNullOrEmpty(IsAdd("Dn").ToString()) Then
                    MyRow.ErrorText = "编号和名称为必输内容"
                    FindError = True
                End If
            End If
        Next
        Return FindError
    End Function


    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            ' Validate and EndEdit push the pending cell edit into the DataRow, so its RowState
            ' reflects the edit before the check runs.
            Me.Validate()
            Me.BindingSource.EndEdit()
            Dim HasError As Boolean = HasInvalidRows()
            If Not HasError Then
                Me.TableAdapterManager.UpdateAll(Me.DataSet)
                ' Resetting RowState to Unchanged makes the next validation pass skip rows that
                ' were just saved.
                Me.DataSet.AcceptChanges()
                MsgBox("提交成功", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                MsgBox("编号和名称为必输内容", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try


    End Sub

    Private Sub RecordsForm4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both connections must get the configured string before Fill, or the table is read from
        ' the adapter's built-in connection.
        Me.TableAdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.RecordsTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.RecordsTableAdapter.Fill(Me.DataSet.GetTable39())
    End Sub

    Private Shared Function SqlText(value As Object) As String
        ' Doubles single quotes, so A'B becomes A''B; a DBNull value becomes an empty string.
        Return Replace(Convert.ToString(value), "'", "''")
    End Function

    Private Sub BindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles BindingSource.CurrentChanged
        ' Position is -1 when the list is empty, and then no lookup runs.
        If Me.BindingSource.Position >= 0 Then
            Dim D_R As DataRowView = Me.BindingSource.CurrencyManager.Current
            Dim Sql As String = ResourceStrings.ect(2145857830) & SqlText(D_R("Code")) & ResourceStrings.ect(2145855830) & ResourceStrings.ect(2145855820) & ResourceStrings.ect(2145859252) & SqlText(D_R("Code")) & ResourceStrings.ect(2145855830)
            Dim U As DataTable = LedgerReports.QueryTable(Sql)
            Me.DeleteButton.Enabled = U.Rows.Count <= 0
        End If

    End Sub

    Private Sub RecordsGrid_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles RecordsGrid.RowEnter
        Dim DGR As DataGridViewRow = Me.RecordsGrid.Rows(e.RowIndex)
        If DGR IsNot Nothing AndAlso Not DGR.IsNewRow Then
            Dim row As DataRowView = DGR.DataBoundItem
            ' Only rows with Code2 above zero are checked; other rows keep their current ReadOnly
            ' setting.
            If row.Item("Code2") > 0 Then
                Dim SQL As String = ResourceStrings.ect(2145857830) & SqlText(row("Code")) & ResourceStrings.ect(2145855830) & ResourceStrings.ect(2145855820) & ResourceStrings.ect(2145859252) & SqlText(row("Code")) & ResourceStrings.ect(2145855830)
                Dim dt As DataTable = LedgerReports.QueryTable(SQL)
                DGR.Cells("Code").ReadOnly = (dt.Rows.Count > 0)
            End If
        End If
    End Sub

    Private Sub RecordsGrid_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles RecordsGrid.UserDeletingRow
        Dim row As DataRowView = DirectCast(e.Row.DataBoundItem, DataRowView)
        Dim Sql As String = ResourceStrings.ect(2145857830) & SqlText(row("Code")) & ResourceStrings.ect(2145855830) & ResourceStrings.ect(2145855820) & ResourceStrings.ect(2145859252) & SqlText(row("Code")) & ResourceStrings.ect(2145855830)
        Dim dt As DataTable = LedgerReports.QueryTable(Sql)
        If dt.Rows.Count > 0 Then
            MsgBox(row("Code") & " 已使用不能删除", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            e.Cancel = True
        End If
    End Sub

    Private Sub SearchBox_TextChanged(sender As Object, e As EventArgs) Handles SearchBox.TextChanged
        Try
            ' Errors are swallowed, so text that breaks the filter expression leaves the previous
            ' filter in place.
            Me.BindingSource.Filter = "[Code] like '%" & LedgerReports.LikeText(Convert.ToString(sender.Text)) & "%'"
        Catch
        End Try
    End Sub

End Class
