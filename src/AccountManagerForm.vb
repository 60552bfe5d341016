''' <summary>
''' A Windows Forms screen for editing account and role rows held in the bound Database dataset. On
''' load it points UsersAdapter at the configured connection string, fills a table, and enables the
''' profile and user tabs only for the signed-in name "Administrator". The add buttons both go
''' through New_user, which uses the shared InputDialog to append a row to AccountsSource. The
''' delete, activate and password buttons change the current row in memory only. Nothing reaches the
''' database until FormClosed commits pending edits and calls RolesAdapter.UpdateAll.
''' </summary>
Public Class AccountManagerForm

    ''' <summary>
    ''' Validate pushes any value still being typed into its binding, and EndEdit commits the
    ''' pending row. Both must run before UpdateAll, or the last edit made on the form would not be
    ''' saved.
    ''' </summary>
    Private Sub AccountManagerForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Validate()
        Me.AccountsSource.EndEdit()
        Me.RolesAdapter.UpdateAll(Me.Database)
    End Sub

    Private Sub AccountManagerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string has to be set before Fill20 uses the connection.
        Me.UsersAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.UsersAdapter.Fill20(Me.Database.GetTable33())
        Me.StatusComboBox.DataBindings(0).ReadValue() 'Mono 填表后清空支付关系的选择，重读当前行的值
        Me.ProfileComboBox.SelectedValue = AppInfo.CurrentData.UserId
        ' Only an exact match on "Administrator" enables the two tabs. For any other name they
        ' stay disabled.
        Dim f As Boolean = AppInfo.CurrentData.UserName = "Administrator" '只有管理员才能操作
        Me.ProfileTab.Enabled = f
        Me.UserTab.Enabled = f
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        New_user(True) '新增支付账户
    End Sub

    ''' <summary>
    ''' Paylop picks the kind of row: True gives the title for a payment account and level 14, while
    ''' False gives level 0 and hides ToolStripMenuItem4. The dialog is the My.Forms default
    ''' instance, so its state carries over between calls, which is why the text box is reset before
    ''' it is shown.
    ''' </summary>
    Private Sub New_user(ByVal Paylop As Boolean)
        My.Forms.InputDialog.ToolStripStatus.Visible = False '无用项目
        My.Forms.InputDialog.ToolStripProgressBar.Visible = False '无用项目
        My.Forms.InputDialog.ToolStripStatusLabel.Visible = False '无用项目
        My.Forms.InputDialog.MenuStrip1.Visible = False '无用项目
        My.Forms.InputDialog.ToolStripMenuItem4.Visible = True
        My.Forms.InputDialog.ToolStripMenuItem9.Visible = False '无用项目
        My.Forms.InputDialog.ToolStripMenuItem5.Visible = False
        If Paylop = True Then
            My.Forms.InputDialog.Text = "新增支付账户"
        Else
            My.Forms.InputDialog.Text = "新增支付人"
            My.Forms.InputDialog.ToolStripMenuItem4.Visible = False '不是支付账户时，隐藏系统基本账户
        End If
        My.Forms.InputDialog.ToolStripTextBox1.Text = String.Empty '初始化数据不然，填入信息不会清空
        If My.Forms.InputDialog.ShowDialog = Windows.Forms.DialogResult.OK Then '弹出输入框，点击确定才添加
            ' If OK is pressed with empty text, no row is added. Length counts spaces, so text
            ' made only of spaces still adds a row.
            If My.Forms.InputDialog.ToolStripTextBox1.Text.Length > 0 Then '如果输入信息非空格时
                Me.AccountsSource.AddNew() '新增加一行记录
                Me.AccountsSource.Position = Me.AccountsSource.Count - 1 '新行成为当前行（Mono 的 AddNew 不移动位置）
                Dim Txsl2 As DataRowView = CType(Me.AccountsSource.Current, DataRowView)
                Txsl2("columnName") = My.Forms.InputDialog.ToolStripTextBox1.Text '同时写入名称
                ' Every new row starts with the hash of "FFO" plus the "#" suffix, the same rule
                ' ChangePasswordButton checks. So FFO is the old password to type for a new row.
                Txsl2("columnPassword") = HashUtilities.Md5Hex("FFO" & "#") '写入基本账户的账号
                If Paylop = True Then
                    Txsl2("columnUserLevel") = 14 '写入账户标记支付账户lop=14，与账户列表的筛选相同
                Else
                    Txsl2("columnUserLevel") = 0 '所有人登记有关人为lop=0
                End If
                Me.AccountsSource.EndEdit()
                Me.StatusComboBox.DataBindings(0).ReadValue() 'Mono 在列表变动后清空支付关系的选择，重读当前行的值，免得关闭时写回空值
            End If
            My.Forms.InputDialog.Close()
        End If
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Dim Dicl21 As DataRowView = CType(Me.AccountsSource.Current, DataRowView)
        ' The row named "Administrator" is kept. Any other current row is removed from the source
        ' and deleted from the database on close.
        If Dicl21("columnName") = "Administrator" Then
            MsgBox("系统基本支付人, 不能删除。！", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        Else
            Me.AccountsSource.RemoveCurrent()
        End If
    End Sub

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        If AppInfo.CurrentData.UserName = "Administrator" Then
            Dim Txsl2 As DataRowView = CType(Me.AccountsSource.Current, DataRowView)
            ' This resets the current row to the default hash, the same one New_user writes. Only
            ' the Administrator user can do this.
            Txsl2("columnPassword") = HashUtilities.Md5Hex("FFO" & "#")
            MsgBox("FFO是支付账户基本账号，不能删除！", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        Else
            MsgBox("只有系统管理员才能登记支付账户！", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End If
    End Sub

    Private Sub AddPersonButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPersonButton.Click
        New_user(False)
    End Sub

    Private Sub DeleteAccountButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAccountButton.Click
        Dim Dicma1 As DataRowView = CType(Me.RolesSource.Current, DataRowView)
        ' Rows named "14" or "4" are kept. The "14" matches the level New_user assigns to payment
        ' accounts.
        If Dicma1("columnName") = "14" Or Dicma1("columnName") = "4" Then
            MsgBox("支付人和支付账户不能删除！", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        Else
            Me.RolesSource.RemoveCurrent()
        End If
    End Sub

    Private Sub ChangePasswordButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordButton.Click
        ' The typed old password is hashed with the "#" suffix and compared to the stored value.
        ' For example, typing FFO matches a row set by New_user or ActivateButton.
        If HashUtilities.Md5Hex(OldPasswordBox.Text & "#") = CType(Me.AccountsSource.Current, DataRowView)("columnPassword") Then
            If NewPasswordBox.Text = ConfirmPasswordBox.Text Then
                Dim Txsl2 As DataRowView = CType(Me.AccountsSource.Current, DataRowView)
                Txsl2("columnPassword") = HashUtilities.Md5Hex(NewPasswordBox.Text & "#")
                MsgBox("密码已经修改！", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                MsgBox("两次输入的密码不同！", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Else
            MsgBox("密码错误！", MsgBoxStyle.Information, AppInfo.AppTitle)
        End If

    End Sub

    Private Sub MainTabs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTabs.SelectedIndexChanged
        Select Case MainTabs.SelectedIndex
            Case 0 '管理系统支付账户

            Case 1 '管理支付关系

            ' The boxes are cleared on each visit to this tab. If the Administrator user views the
            ' Administrator row while it still has the default hash, the old password is filled in
            ' as FFO.
            Case 2 '给支付账户修改密码
                OldPasswordBox.Text = String.Empty
                NewPasswordBox.Text = String.Empty
                ConfirmPasswordBox.Text = String.Empty
                If AppInfo.CurrentData.UserName = "Administrator" Then
                    Dim Txsl2 As DataRowView = CType(Me.AccountsSource.Current, DataRowView)
                    If Txsl2("columnName") = "Administrator" AndAlso HashUtilities.Md5Hex("FFO" & "#") = CType(Me.AccountsSource.Current, DataRowView)("columnPassword") Then
                        OldPasswordBox.Text = "FFO"
                    End If
                End If
        End Select
    End Sub
End Class
