''' <summary>
''' Lists the records of ItemsDataSet in a list control sorted by 账套顺序, and lets the user add, edit,
''' delete and reorder them. Add and edit both drive the shared 账套属性窗口 dialog. They reset its
''' fields, rebuild its 期间设置表 rows and show it modally. Only on OK with a non-empty 账套名称 do they
''' copy its values back into a DataRowView. Deletions and dialog edits stay in memory until the
''' form closes, while each move writes its two changed orders, and any other pending change, at
''' once through TableAdapterManager.UpdateAll. The move menu items are enabled according to the
''' selected position.
''' </summary>
Public NotInheritable Class ItemListForm

    Private Sub 账套列表_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Validate pushes any value still being typed into its bound field, and EndEdit commits
        ' the current row edit, so UpdateAll also saves them; without these the last change could
        ' be lost.
        Me.Validate()
        Me.ItemsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ItemsDataSet)
    End Sub
    Private Sub 账套列表_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string from settings must be set before Fill3 runs, or the fill would use
        ' the adapter's built-in connection.
        Me.ItemsTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.ItemsTableAdapter.Fill3(Me.ItemsDataSet.GetTable22())
        ' Sorting by 账套顺序 makes list positions follow stored order, which the move handlers rely
        ' on when they write positions back as order values.
        Me.ItemsBindingSource.Sort = "账套顺序"
    End Sub
    Private Sub 关闭_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关闭.Click
        Me.Close()
    End Sub
    Private Sub 添加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        My.Forms.账套属性窗口.Text = "账套添加"
        My.Forms.账套属性窗口.账套名称.Text = String.Empty
        My.Forms.账套属性窗口.小数点位数.Visible = False
        My.Forms.账套属性窗口.标签6.Visible = True
        My.Forms.账套属性窗口.期间开始.Visible = True
        My.Forms.账套属性窗口.标签7.Visible = True
        My.Forms.账套属性窗口.模板ID.Visible = True
        My.Forms.账套属性窗口.核算口径.Visible = True
        My.Forms.账套属性窗口.科目代码.Visible = True
        My.Forms.账套属性窗口.科目代码.Text = ""
        ' The dialog is the shared My.Forms instance, so its table is cleared first; otherwise
        ' each opening would add the three choices again.
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Clear()
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Add(0, "金额式")
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Add(1, "数量金额式")
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Add(2, "总账(不建议使用)")
        If My.Forms.账套属性窗口.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Cancel or an empty name leaves the data untouched.
            If My.Forms.账套属性窗口.账套名称.Text.Length > 0 Then
                Me.ItemsBindingSource.AddNew()
                ' After AddNew the new row is Current, so the values below go into it.
                Dim Item As DataRowView = Me.ItemsBindingSource.Current
                Item.Item("账套名称") = My.Forms.账套属性窗口.账套名称.Text
                ' 工作目录 takes the same text as 账套名称.
                Item.Item("工作目录") = My.Forms.账套属性窗口.账套名称.Text
                Item.Item("期间开始") = My.Forms.账套属性窗口.期间开始.Value
                Item.Item("模板ID") = My.Forms.账套属性窗口.模板ID.SelectedValue
                Item.Item("核算口径") = My.Forms.账套属性窗口.科目代码.Text
                ' One more than the highest stored order places it last, even after deletions;
                ' with rows at 0 to 4, the new row gets 5.
                Dim 最大顺序 As Integer = -1
                For Each 行 As DataRowView In 往来单位窗口.Items
                    ' The new row itself is skipped through IsNew, and rows with a null order are
                    ' ignored, so with no other rows the maximum stays -1 and the new row gets 0.
                    If Not 行.IsNew AndAlso Not IsDBNull(行.Item("账套顺序")) AndAlso CInt(行.Item("账套顺序")) > 最大顺序 Then
                        最大顺序 = CInt(行.Item("账套顺序"))
                    End If
                Next
                Item.Item("账套顺序") = 最大顺序 + 1
                Me.ItemsBindingSource.EndEdit()
            End If
            My.Forms.账套属性窗口.Close()
        End If
    End Sub
    Private Sub 编辑_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        My.Forms.账套属性窗口.Text = "账套编辑"
        My.Forms.账套属性窗口.小数点位数.Visible = False
        My.Forms.账套属性窗口.标签6.Visible = True
        My.Forms.账套属性窗口.期间开始.Visible = True
        My.Forms.账套属性窗口.标签7.Visible = True
        My.Forms.账套属性窗口.模板ID.Visible = True
        Dim Item = CType(ItemsBindingSource.Current, DataRowView)
        My.Forms.账套属性窗口.核算口径.Visible = True
        My.Forms.账套属性窗口.科目代码.Visible = True
        ' Appending String.Empty turns a DBNull field into an empty string instead of failing.
        My.Forms.账套属性窗口.科目代码.Text = Item.Item("核算口径") & String.Empty
        My.Forms.账套属性窗口.账套名称.Text = Item.Item("账套名称")
        My.Forms.账套属性窗口.期间开始.Value = Item.Item("期间开始")
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Clear()
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Add(0, "金额式")
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Add(1, "数量金额式")
        My.Forms.账套属性窗口.好记账DataSet.Tables("期间设置表").Rows.Add(2, "总账(不建议使用)")
        ' SelectedValue is set after the three rows are added, so the combo box can find the
        ' stored key.
        My.Forms.账套属性窗口.模板ID.SelectedValue = Item.Item("模板ID")
        If My.Forms.账套属性窗口.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If My.Forms.账套属性窗口.账套名称.Text.Length > 0 Then
                ' Edits go straight into the current row; they reach the database only when the
                ' form closes or a move saves.
                Item.Item("账套名称") = My.Forms.账套属性窗口.账套名称.Text
                Item.Item("工作目录") = My.Forms.账套属性窗口.账套名称.Text
                Item.Item("期间开始") = My.Forms.账套属性窗口.期间开始.Value
                Item.Item("模板ID") = My.Forms.账套属性窗口.模板ID.SelectedValue
                Item.Item("核算口径") = My.Forms.账套属性窗口.科目代码.Text
                Me.ItemsBindingSource.EndEdit()
            End If
            My.Forms.账套属性窗口.Close()
        End If
    End Sub
    Private Sub 删除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Dim Item As DataRowView = Me.ItemsBindingSource.Current
        ' Rows with 账套ID at or below 4 are refused with a warning; other rows are only removed
        ' from the binding source and are deleted from the database at the next UpdateAll.
        If Item.Item("账套ID") <= 4 Then
            MsgBox("系统保留账套，不可以删除", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        Else
            Me.ItemsBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub 上移_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveUpMenuItem.Click
        Try
            If Me.往来单位窗口.SelectedItem IsNot Nothing Then
                If Me.往来单位窗口.SelectedIndex > 0 Then
                    Dim selectedIndex = Me.往来单位窗口.SelectedIndex
                    Dim current As DataRowView = Me.往来单位窗口.SelectedItem
                    Dim other As DataRowView = Me.往来单位窗口.Items(Me.往来单位窗口.SelectedIndex - 1)
                    ' Positions become order values: moving the item at index 3 up gives it 2 and
                    ' gives the item above it 3, so the sort swaps them.
                    current.Item("账套顺序") = selectedIndex - 1
                    other.Item("账套顺序") = selectedIndex
                    Me.ItemsBindingSource.EndEdit()
                    ' Saving here also writes every other pending add, edit or delete in the
                    ' dataset.
                    Me.TableAdapterManager.UpdateAll(Me.ItemsDataSet)
                End If
            End If
        Catch exp As Exception
            ' A failed save is shown to the user instead of propagating out of the handler.
            MsgBox(exp.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub
    Private Sub 下移_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveDownMenuItem.Click
        Try
            If Me.往来单位窗口.SelectedItem IsNot Nothing Then
                If Me.往来单位窗口.SelectedIndex < Me.往来单位窗口.Items.Count - 1 Then
                    Dim selectedIndex = Me.往来单位窗口.SelectedIndex
                    Dim current As DataRowView = Me.往来单位窗口.SelectedItem
                    Dim other As DataRowView = Me.往来单位窗口.Items(Me.往来单位窗口.SelectedIndex + 1)
                    ' Mirror of moving up: the item at index 2 gets 3 and the one below it gets 2;
                    ' the index check above keeps the last item in place.
                    current.Item("账套顺序") = selectedIndex + 1
                    other.Item("账套顺序") = selectedIndex
                    Me.ItemsBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.ItemsDataSet)
                End If
            End If
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub
    Private Sub 往来单位窗口_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 往来单位窗口.SelectedIndexChanged
        Dim selectedIndex = Me.往来单位窗口.SelectedIndex
        ' With a single item, index 0 is also the last, so both move items end up disabled; at the
        ' last index of a longer list only moving up is allowed.
        If selectedIndex = 0 Then
            Me.MoveUpMenuItem.Enabled = False
            Me.MoveDownMenuItem.Enabled = Me.往来单位窗口.SelectedIndex < Me.往来单位窗口.Items.Count - 1
        ElseIf selectedIndex = Me.往来单位窗口.Items.Count - 1 Then
            Me.MoveUpMenuItem.Enabled = True
            Me.MoveDownMenuItem.Enabled = False
        Else
            Me.MoveUpMenuItem.Enabled = True
            Me.MoveDownMenuItem.Enabled = True
        End If
    End Sub
End Class
