''' <summary>
''' Edits a table bound to the grid, loaded on open and written back with a save button. Loading
''' sets both adapters' connection strings from settings before filling. Rows whose fullname matches
''' a Sid in unitandpro are treated as in use: their name cell becomes read-only, grid deletion is
''' cancelled, and the delete button is disabled. Each check runs a fresh query through
''' LedgerReports.QueryTable.
''' </summary>
Public NotInheritable Class MainForm5
    Private Sub SaveItemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveItemButton.Click
        Try
            ' Validate and EndEdit push any pending cell edit into the dataset, so UpdateAll sees
            ' it.
            Me.Validate()
            Me.TableBindingSource.EndEdit()
            Me.AdapterManager.UpdateAll(Me.AppDataSet)
            ' If UpdateAll throws, this line is skipped and the rows stay pending for the next
            ' save.
            Me.AppDataSet.AcceptChanges()
            MsgBox("保存成功！", MsgBoxStyle.Information, AppInfo.AppTitle)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub MainForm5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connections must be set before the fill below, or it would query the default
        ' database.
        Me.AdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString

        Me.EntryTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString

        Me.EntryTableAdapter.Fill12(Me.AppDataSet.GetTable09())

    End Sub

    Private Sub RecordGrid_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RecordGrid.RowEnter
        Dim row As DataGridViewRow = Me.RecordGrid.Rows(e.RowIndex)


        ' The new-row placeholder has no stored record to check.
        If Not row Is Nothing AndAlso Not row.IsNewRow Then

            Dim drv As DataRowView = row.DataBoundItem

            ' Rows with an id of zero or less skip the check and keep their current read-only
            ' state.
            If drv("id") > 0 Then
                '在unitandpro表里面是否有此单位
                Dim sql As String = "select * from unitandpro where Sid='" & drv("fullname").ToString().Replace("'", "''") & "'" & " or " & "Sid='" & drv("fullname").ToString().Replace("'", "''") & "'"
                ' Quotes are doubled, so O'Neil becomes O''Neil inside the literal.
                Dim dt As DataTable = LedgerReports.QueryTable(sql)

                ' Read-only when at least one unitandpro row matches.
                row.Cells("NameColumn").ReadOnly = dt.Rows.Count > 0
            End If

        End If

    End Sub

    Private Sub RecordGrid_UserDeletingRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles RecordGrid.UserDeletingRow
        Dim bindingCurrentRowView As DataRowView = e.Row.DataBoundItem
        Dim sql As String = "select * from unitandpro where Sid='" & bindingCurrentRowView("fullname").ToString().Replace("'", "''") & "'" & " or " & "Sid='" & bindingCurrentRowView("fullname").ToString().Replace("'", "''") & "'"
        Dim dt As DataTable = LedgerReports.QueryTable(sql)
        If dt.Rows.Count > 0 Then
            MsgBox(bindingCurrentRowView("fullname") & "不能删除！", MsgBoxStyle.Information, AppInfo.AppTitle)
            ' Cancel keeps the row in the grid and the dataset.
            e.Cancel = True
        End If

    End Sub


    Private Sub TableBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableBindingSource.CurrentChanged

        ' Position is -1 when the source is empty; the button then keeps its last state.
        If ((Me.TableBindingSource.Position >= 0)) Then
            Dim bindingCurrentRowView As DataRowView = Me.TableBindingSource.CurrencyManager.Current
            Dim sql As String = "select * from unitandpro where Sid='" & bindingCurrentRowView("fullname").ToString().Replace("'", "''") & "'" & " or " & "Sid='" & bindingCurrentRowView("fullname").ToString().Replace("'", "''") & "'"
            Dim dt As DataTable = LedgerReports.QueryTable(sql)
            Me.DeleteItemButton.Enabled = dt.Rows.Count <= 0
        End If
    End Sub
End Class
