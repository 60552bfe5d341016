<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountManagerForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UsernameLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim RealnameLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccountManagerForm))
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.ProfileTab = New System.Windows.Forms.TabPage
        Me.ProfileComboBox = New System.Windows.Forms.ComboBox
        Me.AccountsSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database = New TempAccDataSet
        Me.ActivateButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Me.RolesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddButton = New System.Windows.Forms.Button
        Me.UserTab = New System.Windows.Forms.TabPage
        Me.RoleComboBox = New System.Windows.Forms.ComboBox
        Me.DeleteAccountButton = New System.Windows.Forms.Button
        Me.AddPersonButton = New System.Windows.Forms.Button
        Me.PasswordTab = New System.Windows.Forms.TabPage
        Me.ChangePasswordButton = New System.Windows.Forms.Button
        Me.ConfirmPasswordBox = New System.Windows.Forms.TextBox
        Me.NewPasswordBox = New System.Windows.Forms.TextBox
        Me.OldPasswordBox = New System.Windows.Forms.TextBox
        Me.NameBox = New System.Windows.Forms.TextBox
        Me.UsersAdapter = New AccountTableAdapter11
        Me.RolesAdapter = New TableAdapterManager
        Me.HistorySource = New System.Windows.Forms.BindingSource(Me.components)
        UsernameLabel = New System.Windows.Forms.Label
        PasswordLabel = New System.Windows.Forms.Label
        RealnameLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.MainTabs.SuspendLayout()
        Me.ProfileTab.SuspendLayout()
        CType(Me.AccountsSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RolesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserTab.SuspendLayout()
        Me.PasswordTab.SuspendLayout()
        CType(Me.HistorySource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UsernameLabel
        '
        UsernameLabel.AutoSize = True
        UsernameLabel.Location = New System.Drawing.Point(38, 39)
        UsernameLabel.Name = "UsernameLabel"
        UsernameLabel.Size = New System.Drawing.Size(59, 12)
        UsernameLabel.TabIndex = 0
        UsernameLabel.Text = "支付账户:"
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(38, 90)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(59, 12)
        PasswordLabel.TabIndex = 1
        PasswordLabel.Text = "支付关系:"
        '
        'RealnameLabel
        '
        RealnameLabel.AutoSize = True
        RealnameLabel.Location = New System.Drawing.Point(34, 58)
        RealnameLabel.Name = "RealnameLabel"
        RealnameLabel.Size = New System.Drawing.Size(47, 12)
        RealnameLabel.TabIndex = 5
        RealnameLabel.Text = "支付人:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(36, 41)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(59, 12)
        StatusLabel.TabIndex = 0
        StatusLabel.Text = "支付账户:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(48, 86)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 12)
        Label6.TabIndex = 2
        Label6.Text = "新密码:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(48, 122)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(47, 12)
        Label5.TabIndex = 4
        Label5.Text = "确认:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(24, 160)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(71, 12)
        Label4.TabIndex = 6
        Label4.Text = "原支付密码:"
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.ProfileTab)
        Me.MainTabs.Controls.Add(Me.UserTab)
        Me.MainTabs.Controls.Add(Me.PasswordTab)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.Location = New System.Drawing.Point(0, 0)
        Me.MainTabs.Name = "TabControl1"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(325, 290)
        Me.MainTabs.TabIndex = 0
        '
        'ProfileTab
        '
        Me.ProfileTab.AutoScroll = True
        Me.ProfileTab.Controls.Add(Me.ProfileComboBox)
        Me.ProfileTab.Controls.Add(UsernameLabel)
        Me.ProfileTab.Controls.Add(PasswordLabel)
        Me.ProfileTab.Controls.Add(Me.ActivateButton)
        Me.ProfileTab.Controls.Add(Me.DeleteButton)
        Me.ProfileTab.Controls.Add(Me.StatusComboBox)
        Me.ProfileTab.Controls.Add(Me.AddButton)
        Me.ProfileTab.Location = New System.Drawing.Point(4, 22)
        Me.ProfileTab.Name = "TabPage1"
        Me.ProfileTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ProfileTab.Size = New System.Drawing.Size(317, 264)
        Me.ProfileTab.TabIndex = 0
        Me.ProfileTab.Text = "支付账户"
        Me.ProfileTab.UseVisualStyleBackColor = True
        '
        'ProfileComboBox
        '
        Me.ProfileComboBox.DataSource = Me.AccountsSource
        Me.ProfileComboBox.DisplayMember = "columnName"
        Me.ProfileComboBox.FormattingEnabled = True
        Me.ProfileComboBox.Location = New System.Drawing.Point(103, 36)
        Me.ProfileComboBox.Name = "ComboBox3"
        Me.ProfileComboBox.Size = New System.Drawing.Size(171, 20)
        Me.ProfileComboBox.TabIndex = 5
        Me.ProfileComboBox.ValueMember = "columnID"
        '
        'AccountsSource
        '
        Me.AccountsSource.DataMember = "UsysUser"
        Me.AccountsSource.DataSource = Me.Database
        Me.AccountsSource.Filter = "columnUserLevel = 14"
        '
        'Database
        '
        Me.Database.DataSetName = "Cashbinder"
        Me.Database.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ActivateButton
        '
        Me.ActivateButton.Location = New System.Drawing.Point(208, 203)
        Me.ActivateButton.Name = "Button6"
        Me.ActivateButton.Size = New System.Drawing.Size(83, 24)
        Me.ActivateButton.TabIndex = 4
        Me.ActivateButton.Text = "设置密码"
        Me.ActivateButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(117, 203)
        Me.DeleteButton.Name = "Button5"
        Me.DeleteButton.Size = New System.Drawing.Size(85, 24)
        Me.DeleteButton.TabIndex = 3
        Me.DeleteButton.Text = "删除账户"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AccountsSource, "columnUserLevel", True))
        Me.StatusComboBox.DataSource = Me.RolesSource
        Me.StatusComboBox.DisplayMember = "columnName"
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Location = New System.Drawing.Point(103, 87)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(171, 20)
        Me.StatusComboBox.TabIndex = 2
        Me.StatusComboBox.ValueMember = "columnUserLevel"
        '
        'RolesSource
        '
        Me.RolesSource.DataMember = "UsysUser"
        Me.RolesSource.DataSource = Me.Database
        Me.RolesSource.Filter = "columnUserLevel = 14"
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(27, 203)
        Me.AddButton.Name = "Button4"
        Me.AddButton.Size = New System.Drawing.Size(84, 24)
        Me.AddButton.TabIndex = 2
        Me.AddButton.Text = "新增账户"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'UserTab
        '
        Me.UserTab.AutoScroll = True
        Me.UserTab.Controls.Add(RealnameLabel)
        Me.UserTab.Controls.Add(Me.RoleComboBox)
        Me.UserTab.Controls.Add(Me.DeleteAccountButton)
        Me.UserTab.Controls.Add(Me.AddPersonButton)
        Me.UserTab.Location = New System.Drawing.Point(4, 22)
        Me.UserTab.Name = "TabPage3"
        Me.UserTab.Padding = New System.Windows.Forms.Padding(3)
        Me.UserTab.Size = New System.Drawing.Size(317, 264)
        Me.UserTab.TabIndex = 1
        Me.UserTab.Text = "支付关系"
        Me.UserTab.UseVisualStyleBackColor = True
        '
        'RoleComboBox
        '
        Me.RoleComboBox.DataSource = Me.HistorySource
        Me.RoleComboBox.DisplayMember = "columnName"
        Me.RoleComboBox.FormattingEnabled = True
        Me.RoleComboBox.Location = New System.Drawing.Point(87, 55)
        Me.RoleComboBox.Name = "ComboBox4"
        Me.RoleComboBox.Size = New System.Drawing.Size(180, 20)
        Me.RoleComboBox.TabIndex = 6
        Me.RoleComboBox.ValueMember = "columnPassword"
        '
        'DeleteAccountButton
        '
        Me.DeleteAccountButton.Location = New System.Drawing.Point(174, 127)
        Me.DeleteAccountButton.Name = "Button9"
        Me.DeleteAccountButton.Size = New System.Drawing.Size(72, 24)
        Me.DeleteAccountButton.TabIndex = 5
        Me.DeleteAccountButton.Text = "删除"
        Me.DeleteAccountButton.UseVisualStyleBackColor = True
        '
        'AddPersonButton
        '
        Me.AddPersonButton.Location = New System.Drawing.Point(96, 127)
        Me.AddPersonButton.Name = "Button8"
        Me.AddPersonButton.Size = New System.Drawing.Size(72, 24)
        Me.AddPersonButton.TabIndex = 4
        Me.AddPersonButton.Text = "新增"
        Me.AddPersonButton.UseVisualStyleBackColor = True
        '
        'PasswordTab
        '
        Me.PasswordTab.AutoScroll = True
        Me.PasswordTab.Controls.Add(Me.ChangePasswordButton)
        Me.PasswordTab.Controls.Add(Label4)
        Me.PasswordTab.Controls.Add(Me.ConfirmPasswordBox)
        Me.PasswordTab.Controls.Add(Label5)
        Me.PasswordTab.Controls.Add(Me.NewPasswordBox)
        Me.PasswordTab.Controls.Add(Label6)
        Me.PasswordTab.Controls.Add(Me.OldPasswordBox)
        Me.PasswordTab.Controls.Add(StatusLabel)
        Me.PasswordTab.Controls.Add(Me.NameBox)
        Me.PasswordTab.Location = New System.Drawing.Point(4, 22)
        Me.PasswordTab.Name = "TabPage4"
        Me.PasswordTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PasswordTab.Size = New System.Drawing.Size(317, 264)
        Me.PasswordTab.TabIndex = 2
        Me.PasswordTab.Text = "支付密码修改"
        Me.PasswordTab.UseVisualStyleBackColor = True
        '
        'ChangePasswordButton
        '
        Me.ChangePasswordButton.Location = New System.Drawing.Point(203, 208)
        Me.ChangePasswordButton.Name = "Button1"
        Me.ChangePasswordButton.Size = New System.Drawing.Size(72, 24)
        Me.ChangePasswordButton.TabIndex = 8
        Me.ChangePasswordButton.Text = "密码修改"
        Me.ChangePasswordButton.UseVisualStyleBackColor = True
        '
        'ConfirmPasswordBox
        '
        Me.ConfirmPasswordBox.Location = New System.Drawing.Point(101, 157)
        Me.ConfirmPasswordBox.Name = "TextBox4"
        Me.ConfirmPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ConfirmPasswordBox.Size = New System.Drawing.Size(174, 21)
        Me.ConfirmPasswordBox.TabIndex = 7
        '
        'NewPasswordBox
        '
        Me.NewPasswordBox.Location = New System.Drawing.Point(101, 119)
        Me.NewPasswordBox.Name = "TextBox3"
        Me.NewPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewPasswordBox.Size = New System.Drawing.Size(174, 21)
        Me.NewPasswordBox.TabIndex = 5
        '
        'OldPasswordBox
        '
        Me.OldPasswordBox.Location = New System.Drawing.Point(101, 83)
        Me.OldPasswordBox.Name = "TextBox2"
        Me.OldPasswordBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.OldPasswordBox.Size = New System.Drawing.Size(174, 21)
        Me.OldPasswordBox.TabIndex = 3
        '
        'NameBox
        '
        Me.NameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsSource, "columnName", True))
        Me.NameBox.Enabled = False
        Me.NameBox.Location = New System.Drawing.Point(101, 38)
        Me.NameBox.Name = "TextBox1"
        Me.NameBox.Size = New System.Drawing.Size(174, 21)
        Me.NameBox.TabIndex = 1
        '
        'UsersAdapter
        '
        Me.UsersAdapter.SetClearBeforeFill(True)
        '
        'RolesAdapter
        '
        Me.RolesAdapter.SetUseDataSetBackup(False)
        Me.RolesAdapter.SetTableAdapter02(Nothing)
        Me.RolesAdapter.SetTableAdapter01(Nothing)
        Me.RolesAdapter.SetTableAdapter04(Nothing)
        Me.RolesAdapter.SetTableAdapter03(Nothing)
        Me.RolesAdapter.SetTableAdapter06(Nothing)
        Me.RolesAdapter.SetTableAdapter05(Nothing)
        Me.RolesAdapter.SetTableAdapter07(Nothing)
        Me.RolesAdapter.SetTableAdapter08(Nothing)
        Me.RolesAdapter.SetTableAdapter09(Nothing)
        Me.RolesAdapter.SetTableAdapter10(Nothing)
        Me.RolesAdapter.SetTableAdapter11(Nothing)
        Me.RolesAdapter.SetTableAdapter39(Nothing)
        Me.RolesAdapter.SetTableAdapter12(Nothing)
        Me.RolesAdapter.SetTableAdapter13(Nothing)
        Me.RolesAdapter.SetTableAdapter37(Nothing)
        Me.RolesAdapter.SetTableAdapter14(Nothing)
        Me.RolesAdapter.SetTableAdapter15(Nothing)
        Me.RolesAdapter.SetTableAdapter17(Nothing)
        Me.RolesAdapter.SetTableAdapter18(Nothing)
        Me.RolesAdapter.SetTableAdapter19(Nothing)
        Me.RolesAdapter.SetTableAdapter16(Nothing)
        Me.RolesAdapter.SetTableAdapter20(Nothing)
        Me.RolesAdapter.SetTableAdapter36(Nothing)
        Me.RolesAdapter.SetTableAdapter21(Nothing)
        Me.RolesAdapter.SetTableAdapter23(Nothing)
        Me.RolesAdapter.SetTableAdapter24(Nothing)
        Me.RolesAdapter.SetTableAdapter22(Nothing)
        Me.RolesAdapter.SetTableAdapter25(Nothing)
        Me.RolesAdapter.SetTableAdapter38(Nothing)
        Me.RolesAdapter.SetTableAdapter28(Nothing)
        Me.RolesAdapter.SetTableAdapter27(Nothing)
        Me.RolesAdapter.SetTableAdapter29(Nothing)
        Me.RolesAdapter.SetTableAdapter26(Nothing)
        Me.RolesAdapter.SetTableAdapter30(Nothing)
        Me.RolesAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.RolesAdapter.SetTableAdapter31(Nothing)
        Me.RolesAdapter.SetTableAdapter32(Nothing)
        Me.RolesAdapter.SetTableAdapter34(Nothing)
        Me.RolesAdapter.SetTableAdapter35(Nothing)
        Me.RolesAdapter.SetTableAdapter33(Me.UsersAdapter)
        '
        'HistorySource
        '
        Me.HistorySource.DataMember = "UsysUser"
        Me.HistorySource.DataSource = Me.Database
        Me.HistorySource.Filter = "columnUserLevel = 14"
        '
        'AccountManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(325, 290)
        Me.Controls.Add(Me.MainTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "cm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "支付账户管理"
        Me.MainTabs.ResumeLayout(False)
        Me.ProfileTab.ResumeLayout(False)
        Me.ProfileTab.PerformLayout()
        CType(Me.AccountsSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RolesSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserTab.ResumeLayout(False)
        Me.UserTab.PerformLayout()
        Me.PasswordTab.ResumeLayout(False)
        Me.PasswordTab.PerformLayout()
        CType(Me.HistorySource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents ProfileTab As System.Windows.Forms.TabPage
    Friend WithEvents UserTab As System.Windows.Forms.TabPage
    Friend WithEvents PasswordTab As System.Windows.Forms.TabPage
    Friend WithEvents ActivateButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ProfileComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Database As TempAccDataSet
    Friend WithEvents AccountsSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersAdapter As AccountTableAdapter11
    Friend WithEvents RolesAdapter As TableAdapterManager
    Friend WithEvents RolesSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DeleteAccountButton As System.Windows.Forms.Button
    Friend WithEvents AddPersonButton As System.Windows.Forms.Button
    Friend WithEvents ChangePasswordButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents NewPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents OldPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents HistorySource As System.Windows.Forms.BindingSource

End Class
