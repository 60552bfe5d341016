''' <summary>
''' Maintains a grid of ledger-set records bound through BindingSource to DataSet. On load, every
''' adapter is pointed at the configured connection string, and two tables are filled. Saving
''' commits pending edits and rejects the whole save if any changed row has a blank required field.
''' Otherwise it writes all changes through AdapterManager and reloads RowPainter.Accounts.
''' Selecting, entering or deleting a row queries 账套数据 and 科目表 for the row's ID, and an ID found
''' there locks its ID cell and blocks deletion.
''' </summary>
Public NotInheritable Class MainForm6

#Region "其他方法"
    ''' <summary>
    ''' Returns True if any added or modified row has a blank required field. A DBNull value
    ''' converts to an empty string, so nulls count as blank. Every row's ErrorText is cleared
    ''' first, so rows corrected since the last check lose their old mark.
    ''' </summary>
    Private Function 检测空值输入错误() As Boolean
        Dim bl As Boolean
        Dim dr As DataRow
        For Each row As DataGridViewRow In RecordGrid.Rows
            If row.IsNewRow Then Continue For
            row.ErrorText = String.Empty
            dr = CType(row.DataBoundItem, DataRowView).Row
            ' Unchanged rows were already stored, so only rows with pending edits are checked.
            If dr.RowState <> DataRowState.Unchanged Then
                If String.IsNullOrEmpty(dr.Item("ID").ToString()) Or String.IsNullOrEmpty(dr.Item("帐套编号").ToString()) _
                    Or String.IsNullOrEmpty(dr.Item("名称").ToString()) Or String.IsNullOrEmpty(dr.Item("所属公司").ToString()) _
                            Or String.IsNullOrEmpty(dr.Item("会计期间").ToString()) Or String.IsNullOrEmpty(dr.Item("负责人").ToString()) _
                            Or String.IsNullOrEmpty(dr.Item("模板ID").ToString()) Then
                    row.ErrorText = "不允许空白输入。"
                    bl = True
                End If
            End If
        Next
        Return bl
    End Function
#End Region
#Region "窗体事件"
    Private Sub SaveBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Validate commits the cell being edited, and EndEdit pushes it into the DataRow, so
            ' the blank check reads current values.
            Me.Validate()
            BindingSource.EndEdit()
            If 检测空值输入错误() = False Then
                AdapterManager.UpdateAll(DataSet)
                ' Marks the saved rows Unchanged, so the next blank check skips them.
                DataSet.AcceptChanges()
                ' Reloaded after the write so the painter sees newly saved sets.
                RowPainter.Accounts = LedgerReports.LoadRateEntries()
                MsgBox("这个帐套准备好了，你可以带走了.", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                MsgBox("有重复的账套编号或账套名称。", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub MainForm6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three connections get the same string before any Fill runs.
        Me.AdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.LookupAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.LookupAdapter.Fill26(Me.DataSet.GetTable11())
        Me.Adapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.Adapter.FillAccounts(Me.DataSet.GetTable12())
    End Sub

    Private Sub BindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource.CurrentChanged
        ' Position is -1 when the list is empty.
        If BindingSource.Position >= 0 Then
            Dim c As DataRowView = BindingSource.CurrencyManager.Current
            ' A row with no ID yet cannot be referenced, so deleting it is allowed.
            If IsDBNull(c!ID) Then
                DeleteButton.Enabled = True
                Exit Sub
            End If
            ' Each half of the union yields at most one row. For example, if ID 5 appears only in
            ' 科目表, one row comes back and Delete is disabled.
            Dim sql As String = "select top 1 [账套数据].[账套ID] from [账套数据] where [账套数据].[账套ID] = " & c!ID & vbCrLf & " union all " & "select top 1 [科目表].[帐套ID] from [科目表] where [科目表].[帐套ID] = " & c!ID & vbCrLf
            Dim tab As DataTable = LedgerReports.QueryTable(sql)
            DeleteButton.Enabled = tab.Rows.Count <= 0
        End If
    End Sub

    Private Sub RecordGrid_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RecordGrid.RowEnter
        Dim row As DataGridViewRow = Me.RecordGrid.Rows(e.RowIndex)
        If row IsNot Nothing AndAlso row.IsNewRow = False Then
            Dim vrow As DataRowView = CType(row.DataBoundItem, DataRowView)
            ' Rows with a null or non-positive ID leave the cell's ReadOnly state as it was.
            If Not IsDBNull(vrow!ID) AndAlso vrow!ID > 0 Then
                Dim sql As String = "select top 1 [账套数据].[账套ID] from [账套数据] where [账套数据].[账套ID] = " & vrow!ID & vbCrLf & " union all " & "select top 1 [科目表].[帐套ID] from [科目表] where [科目表].[帐套ID] = " & vrow!ID & vbCrLf
                Dim tab As DataTable = LedgerReports.QueryTable(sql)
                ' Locks the key of a set that is already referenced elsewhere.
                row.Cells("ID").ReadOnly = tab.Rows.Count > 0
                Exit Sub
            End If
        End If
    End Sub

    Private Sub RecordGrid_UserDeletingRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles RecordGrid.UserDeletingRow
        Dim vrow As DataRowView = CType(e.Row.DataBoundItem, DataRowView)
        If IsDBNull(vrow!ID) Then Exit Sub
        Dim sql As String = "select top 1 [账套数据].[账套ID] from [账套数据] where [账套数据].[账套ID] = " & vrow!ID & vbCrLf & " union all " & "select top 1 [科目表].[帐套ID] from [科目表] where [科目表].[帐套ID] = " & vrow!ID & vbCrLf
        Dim tab As DataTable = LedgerReports.QueryTable(sql)
        ' Cancelling here keeps a referenced set in the grid even when the Delete button was
        ' bypassed, for example by the Delete key.
        If tab.Rows.Count > 0 Then
            MsgBox(vrow!名称 & "已有业务或科目，不能删除。", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            e.Cancel = True
        End If
    End Sub

#End Region
End Class
