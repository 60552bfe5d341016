''' <summary>
''' Edits a customer table bound to ItemGrid through ItemBindingSource. On load, the table adapter
''' and the connection both get the configured connection string, then the table is filled. Save
''' commits pending edits, blocks the update if any touched row has a blank COMPANY, CUSTOMERID or
''' LASTNAME, and otherwise writes all changes and accepts them. Three handlers look up FPInvoices
''' for the current customer in the current declaration month, to make the id cell read-only, cancel
''' a row deletion, or disable the delete button. The filter box narrows the rows by company name.
''' </summary>
Public NotInheritable Class ItemEditorForm
    Private Function KiemTraLoi() As Boolean
        Dim HasError As Boolean
        Dim BoundRow As DataRow
        For Each GridRow As DataGridViewRow In Me.ItemGrid.Rows
            GridRow.ErrorText = String.Empty
            BoundRow = CType(GridRow.DataBoundItem, DataRowView).Row
            ' Only rows the user added or changed are checked. DBNull.ToString gives an empty
            ' string, so null fields count as blank.
            If Not (BoundRow.RowState = DataRowState.Unchanged) Then
                If String.IsNullOrEmpty(BoundRow.Item("COMPANY").ToString()) Or String.IsNullOrEmpty(BoundRow.Item("CUSTOMERID").ToString()) Or String.IsNullOrEmpty(BoundRow.Item("LASTNAME").ToString()) Then
                    GridRow.ErrorText = ""
                    HasError = True
                End If
            End If
        Next
        ' True means at least one row failed, and the save handler then skips the update.
        Return HasError
    End Function

    Private Shared Function CustomerIdLiteral(ByVal value As Object) As String
        Dim number As Decimal
        ' Nothing, DBNull and unparsable text all give an empty string. Text such as "1,234"
        ' parses to 1234 and comes back as "1234", a bare number that can go straight into the SQL
        ' text.
        If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Decimal.TryParse(Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture), System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, number) Then
            Return number.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return String.Empty
    End Function

    Private Sub 客户上下档案_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Validate and EndEdit push the pending cell edit into its DataRow, so the RowState
            ' test in KiemTraLoi sees it.
            Me.Validate()
            Me.ItemBindingSource.EndEdit()
            If (Me.KiemTraLoi() = False) Then
                Me.TableAdapter.UpdateAll(Me.DataSet)
                ' After a successful update, the rows are marked Unchanged, so the next check and
                ' save skip them.
                Me.DataSet.AcceptChanges()
                MsgBox("数据保存成功！", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                MsgBox("数据保存失败！", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Catch ex As Exception
            ' An exception stops the handler before AcceptChanges, so the edits stay pending.
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub ItemEditorForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TableAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.Connection.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.Connection.FillTable(Me.DataSet.GetTable13())
    End Sub

    Private Sub ItemGrid_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ItemGrid.RowEnter
        Dim CurrentRow As DataGridViewRow = Me.ItemGrid.Rows.Item(e.RowIndex)

        ' The grid's placeholder new row has no bound data yet, so it is skipped.
        If (Not (CurrentRow) Is Nothing) AndAlso (CurrentRow.IsNewRow = False) Then
            Dim DataBoundRowView As DataRowView = CType(CurrentRow.DataBoundItem, DataRowView)
            If DataBoundRowView.Item("CUSTOMERID") > (0) Then
                Dim sSQL As String
                ' The date literal is the first day of the current month and year, written
                ' month/day/year.
                sSQL = "SELECT CUSTOMERID FROM FPInvoices where CUSTOMERID = " & CustomerIdLiteral(DataBoundRowView.Item("CUSTOMERID")) & " and DateDeclared=#" & AppInfo.CurrentData.CurrentMonth & "/1/" & AppInfo.CurrentData.CurrentYear & "#" & "" & "" & CustomerIdLiteral(DataBoundRowView.Item("CUSTOMERID")) & ""
                Dim Table As DataTable = LedgerReports.QueryTable(sSQL)
                ' Re-entering a row recomputes the flag, so the cell becomes editable again once
                ' no invoice matches.
                CurrentRow.Cells.Item("IdColumn").ReadOnly = (Table.Rows.Count > 0)
            End If
        End If

    End Sub

    Private Sub ItemGrid_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles ItemGrid.UserDeletingRow
        Dim DataBoundRowView As DataRowView = CType(e.Row.DataBoundItem, DataRowView)
        Dim sSQL As String
        sSQL = "SELECT CUSTOMERID FROM FPInvoices where CUSTOMERID = " & CustomerIdLiteral(DataBoundRowView.Item("CUSTOMERID")) & " and DateDeclared=#" & AppInfo.CurrentData.CurrentMonth & "/1/" & AppInfo.CurrentData.CurrentYear & "#" & "" & "" & CustomerIdLiteral(DataBoundRowView.Item("CUSTOMERID")) & ""
        Dim Table As DataTable = LedgerReports.QueryTable(sSQL)
        If (Table.Rows.Count > 0) Then
            MsgBox(DataBoundRowView.Item("CUSTOMERID") & "已经在账月申报单录入相关资料，不能删除。", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            ' Cancelling leaves the row in the grid and in the table.
            e.Cancel = True
        End If
    End Sub

    Private Sub ItemBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemBindingSource.CurrentChanged
        ' Position is -1 when the list is empty, and no row is current then.
        If Me.ItemBindingSource.Position >= 0 Then
            Dim DataBoundRowView As DataRowView = CType(Me.ItemBindingSource.CurrencyManager.Current, DataRowView)
            Dim sSQL As String
            sSQL = "SELECT CUSTOMERID FROM FPInvoices where CUSTOMERID = " & CustomerIdLiteral(DataBoundRowView.Item("CUSTOMERID")) & " and DateDeclared=#" & AppInfo.CurrentData.CurrentMonth & "/1/" & AppInfo.CurrentData.CurrentYear & "#" & "" & "" & CustomerIdLiteral(DataBoundRowView.Item("CUSTOMERID")) & ""
            Dim Table As DataTable = LedgerReports.QueryTable(sSQL)
            ' Delete stays enabled only while the customer has no invoice in the current month.
            Me.DeleteButton.Enabled = (Table.Rows.Count <= 0)
        End If
    End Sub

    Private Sub 客户查找_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterTextBox.TextChanged
        Try
            ' Empty text gives '%%', which matches every row with a company. Quotes, brackets and
            ' wildcards in the text are escaped, so it is matched as typed.
            Me.ItemBindingSource.Filter = "company like '%" & LedgerReports.LikeText(sender.Text) & "%'"
        Catch
        End Try
    End Sub
End Class
