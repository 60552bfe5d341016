''' <summary>
''' Edits the rows of the table returned by t_acc_base.GetTable41 in a grid, loading them at form
''' load and writing them back through TableAdapterManager on save. Cell edits in columns 10 and 11
''' narrow the shared Dvsource view, and the view is cleared again when the edit ends. Each time a
''' row becomes current, LedgerReports.QueryTable looks in biaovcd for records that use the row's
''' basekm. Matching records lock key cells, disable the delete button or block a user delete.
''' Saving first commits pending edits, then runs chenckebule, and writes to the database only if no
''' changed row is incomplete.
''' </summary>
Public NotInheritable Class RecordsForm2

    ''' <summary>
    ''' Builds a numeric SQL literal for the query strings by parsing with the current culture and
    ''' printing with the invariant one. For example, "1.234,5" under a comma-decimal culture
    ''' becomes 1234.5. Nothing, DBNull and text that does not parse all give the text NULL.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As Object) As String
        Dim d As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return "NULL"
        If Decimal.TryParse(value.ToString(), System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture, d) Then
            Return d.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return "NULL"
    End Function

    ''' <summary>
    ''' Returns True when any non-Unchanged row has one of the listed columns empty. A DBNull
    ''' value's ToString is empty, so a null cell counts as empty too. If no row fails, the
    ''' function's default value False is returned.
    ''' </summary>
    Private Function chenckebule() As Boolean
        Dim dr As System.Data.DataRow
        For Each dgvrow As DataGridViewRow In fenvelix_tawitems_acc_subject.Rows
            ' Every row's mark is cleared first, so only rows that fail this pass stay marked.
            dgvrow.ErrorText = String.Empty
            dr = CType(dgvrow.DataBoundItem, DataRowView).Row
            If dr.RowState <> DataRowState.Unchanged Then
                If String.IsNullOrEmpty(dr.Item("basekm").ToString) _
        Or String.IsNullOrEmpty(dr.Item("basemadta").ToString) _
        Or String.IsNullOrEmpty(dr.Item("baseskm").ToString) _
        Or String.IsNullOrEmpty(dr.Item("baseskm").ToString) _
        Or String.IsNullOrEmpty(dr.Item("baseldfm").ToString) _
        Or String.IsNullOrEmpty(dr.Item("basehsfb").ToString) _
        Or String.IsNullOrEmpty(dr.Item("basecxhsfb").ToString) _
            Then
                    dgvrow.ErrorText = "数据不正确"
                    ' The loop does not stop here, so every incomplete row gets its own mark.
                    chenckebule = True
                End If
            End If
        Next
    End Function

    Private Sub SavetoalToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click
        Try
            ' The grid's and the binding's EndEdit must run before the check, or the cell still being
            ' edited is not yet in the DataTable and escapes it (Mono's Validate does nothing).
            Me.Validate()
            Me.fenvelix_tawitems_acc_subject.EndEdit()
            Me.a_acc_baseBindingSource.EndEdit()
            ' Nothing is sent to the database unless the check passes, and the rows keep their
            ' changes for a later try.
            If chenckebule() = False Then
                Me.TableAdapterManager.UpdateAll(Me.t_acc_base)
                ' Marks every row Unchanged, so the next chenckebule skips these rows and the next
                ' save does not send them again.
                Me.t_acc_base.AcceptChanges()
                MsgBox("保存成功", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                MsgBox("有数据没有填写完整，请检查!", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Catch ex As Exception
            ' Any failure from the check or the update lands here, before AcceptChanges has run,
            ' so the changes stay pending.
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub showenterenity(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each connection string is set from the settings before the fill call that uses that
        ' connection.
        Me.TableAdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.fenvelix_comboxitem.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.fenvelix_comboxitem.Fill26(Me.t_acc_base.GetTable11())
        Me.t_acc_baseTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.t_acc_baseTableAdapter.FillTable(Me.t_acc_base.GetTable41())
    End Sub


    Private Sub fenvelix_tawitems_acc_subject_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles fenvelix_tawitems_acc_subject.CellBeginEdit
        ' The column indexes are positional, so reordering the grid's columns changes which cells
        ' get these filters. Column 10 offers only baseskm 0 or 1, and column 11 offers only
        ' baseskm equal to AppInfo.CurrentData.bkmxsubshow.
        Select Case e.ColumnIndex
            Case 10
                Me.Dvsource.Filter = "baseskm =1 or baseskm=0"
            Case 11
                Me.Dvsource.Filter = "baseskm =" & AppInfo.CurrentData.bkmxsubshow & " "
        End Select
    End Sub

    Private Sub fenvelix_tawitems_acc_subject_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles fenvelix_tawitems_acc_subject.CellEndEdit
        ' Restores the full list once the edit ends, so the filter set for one cell does not stay
        ' in force for the next one.
        Me.Dvsource.Filter = String.Empty
    End Sub

    Private Sub fenvelix_tawitems_acc_subject_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles fenvelix_tawitems_acc_subject.EditingControlShowing
        ' Mono's combo cell commits the picked item's shown name, which the number column refuses, and stays in
        ' edit; a pick puts the item's value in the row and ends the edit. The grid reuses its editing combo, so the
        ' handler is taken off before it is added.
        If TypeOf e.Control Is ComboBox Then
            RemoveHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf ComboBoxPicked
            AddHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf ComboBoxPicked
        End If
    End Sub

    Private Sub ComboBoxPicked(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.fenvelix_tawitems_acc_subject.CurrentCell.Value = CType(sender, ComboBox).SelectedValue
        ' Leaves edit mode without letting the combo commit its shown name over the value just
        ' written.
        Me.fenvelix_tawitems_acc_subject.CancelEdit()
    End Sub

    ''' <summary>
    ''' Rows with nuber ≤ 0 are not touched, so their cells keep whatever read-only state they had
    ''' before.
    ''' </summary>
    Private Sub fenvelix_tawitems_acc_subject_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles fenvelix_tawitems_acc_subject.RowEnter
        Dim thisrow As DataGridViewRow = fenvelix_tawitems_acc_subject.Rows(e.RowIndex)
        ' While Mono's grid removes a row it enters a row whose bound item is already gone.
        If Not thisrow Is Nothing AndAlso Not thisrow.IsNewRow AndAlso thisrow.DataBoundItem IsNot Nothing Then
            Dim thisrowd As DataRowView = CType(thisrow.DataBoundItem, DataRowView)
            If thisrowd.Item("nuber") > 0 Then
                ' Any biaovcd record whose basehsfb equals this row's basekm locks IDColumn.
                Dim dtexists As DataTable = LedgerReports.QueryTable("select * from biaovcd where basehsfb = " & SqlNumber(thisrowd.Item("basekm")) & " ")
                thisrow.Cells("IDColumn").ReadOnly = dtexists.Rows.Count > 0

                ' This narrower query also requires one of two basevcllx types and baseqfcf equal
                ' to basekm. UserDeletingRow and CurrentChanged use the same query, so a change
                ' here should be matched there.
                Dim sql As String = "select * from biaovcd where basehsfb = " & SqlNumber(thisrowd.Item("basekm")) & " AND basevcllx in ( " & AppInfo.CurrentData.zituvc & "," & AppInfo.CurrentData.yinhvc & " ) " & " and (" & "baseqfcf= " & SqlNumber(thisrowd.Item("basekm")) & ")"
                dtexists = LedgerReports.QueryTable(sql)
                Dim isleon As Boolean = dtexists.Rows.Count > 0
                ' This keeps a lock set by the first query when the second query finds nothing.
                ' For example, if the first query finds 1 record and the second finds 0, only
                ' IDColumn ends up read-only.
                If thisrow.Cells("IDColumn").ReadOnly = False Then
                    thisrow.Cells("IDColumn").ReadOnly = isleon
                End If
                thisrow.Cells("basetypeColumn").ReadOnly = isleon
                thisrow.Cells("basenoColumn1").ReadOnly = isleon

            End If
        End If
    End Sub

    Private Sub fenvelix_tawitems_acc_subject_RowValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles fenvelix_tawitems_acc_subject.RowValidating
        ' Concatenating with String.Empty turns an unset cell into empty text. e.Cancel is never
        ' set, so the user can still leave the row and the error text only flags the cell.
        If (fenvelix_tawitems_acc_subject.Rows(e.RowIndex).Cells("basetypeColumn").Value & String.Empty).ToString.Length = 0 Then

            Me.fenvelix_tawitems_acc_subject.Rows(e.RowIndex).Cells("basetypeColumn").ErrorText = "此框不能为空"
        End If
        If (fenvelix_tawitems_acc_subject.Rows(e.RowIndex).Cells("basenoColumn1").Value & String.Empty).ToString.Length = 0 Then

            Me.fenvelix_tawitems_acc_subject.Rows(e.RowIndex).Cells("basenoColumn1").ErrorText = "此框不能为空"
        End If
    End Sub

    Private Sub fenvelix_tawitems_acc_subject_UserDeletingRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles fenvelix_tawitems_acc_subject.UserDeletingRow
        Dim drvcof As System.Data.DataRowView = CType(e.Row.DataBoundItem, System.Data.DataRowView)
        Dim ssql As String = "select * from biaovcd where basehsfb = " & SqlNumber(drvcof.Item("basekm")) & " AND basevcllx in ( " & AppInfo.CurrentData.zituvc & "," & AppInfo.CurrentData.yinhvc & " ) " & " and (" & "baseqfcf= " & SqlNumber(drvcof.Item("basekm")) & ")"
        Dim dta As System.Data.DataTable = LedgerReports.QueryTable(ssql)

        ' A single matching record is enough to cancel the delete, and the message names the row's
        ' basekm.
        If dta.Rows.Count > 0 Then
            MsgBox(drvcof.Item("basekm") & "已经有凭证使用不能删除", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            e.Cancel = True
        End If
    End Sub

    Private Sub a_acc_baseBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles a_acc_baseBindingSource.CurrentChanged
        ' With an empty list Position is -1 and reading Current would throw, so the delete button
        ' keeps its previous state in that case.
        If Me.a_acc_baseBindingSource.Position >= 0 Then
            Dim drvcof As System.Data.DataRowView = CType(Me.a_acc_baseBindingSource.CurrencyManager.Current, System.Data.DataRowView)
            Dim ssql As String = "select * from biaovcd where basehsfb = " & SqlNumber(drvcof.Item("basekm")) & " AND basevcllx in ( " & AppInfo.CurrentData.zituvc & "," & AppInfo.CurrentData.yinhvc & " ) " & " and (" & "baseqfcf= " & SqlNumber(drvcof.Item("basekm")) & ")"
            Dim dta As System.Data.DataTable = LedgerReports.QueryTable(ssql)
            ' Delete stays enabled only when the query finds zero records.
            Me.BindingNavigatorDeleteItem.Enabled = dta.Rows.Count <= 0
        End If
    End Sub

    ''' <summary>
    ''' NewRow fills in the column defaults and the row enters the table as Added, so chenckebule
    ''' checks it on the next save.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The new row goes straight into the table (the navigator's own AddNew is not hooked up): Mono's DataView
        ' reports a row added through AddNew once more when it is committed, and the grid then holds a row with no item.
        Me.t_acc_base.GetTable41().Rows.Add(Me.t_acc_base.GetTable41().NewRow())
    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripbtwzje.TextChanged
        Try
            ' A filter expression the view rejects throws here, and the empty Catch swallows it so
            ' typing never raises an error.
            Me.a_acc_baseBindingSource.Filter = "再未开发使用!" & sender.Text & ""
        Catch ex As Exception

        End Try


    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripbtdayinjilu.Click
        ' Only shows an information message; no row is changed or deleted.
        MsgBox("有权限再加入话可以删除！", MsgBoxStyle.Information, AppInfo.AppTitle)
    End Sub

End Class
