<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class RenewalForm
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
        Me.RenewalTabs = New System.Windows.Forms.TabControl()
        Me.InfoPage = New System.Windows.Forms.TabPage()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.NoticePage = New System.Windows.Forms.TabPage()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.ActivatePage = New System.Windows.Forms.TabPage()
        Me.KeyLabel = New System.Windows.Forms.Label()
        Me.KeyBox = New System.Windows.Forms.TextBox()
        Me.ActivateButton = New System.Windows.Forms.Button()
        Me.RenewalTabs.SuspendLayout()
        Me.InfoPage.SuspendLayout()
        Me.NoticePage.SuspendLayout()
        Me.ActivatePage.SuspendLayout()
        Me.SuspendLayout()
        '
        'RenewalTabs
        '
        Me.RenewalTabs.Controls.Add(Me.InfoPage)
        Me.RenewalTabs.Controls.Add(Me.NoticePage)
        Me.RenewalTabs.Controls.Add(Me.ActivatePage)
        Me.RenewalTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenewalTabs.Location = New System.Drawing.Point(0, 0)
        Me.RenewalTabs.Name = "RenewalTabs"
        Me.RenewalTabs.SelectedIndex = 0
        Me.RenewalTabs.Size = New System.Drawing.Size(364, 161)
        Me.RenewalTabs.TabIndex = 0
        '
        'InfoPage
        '
        Me.InfoPage.Controls.Add(Me.InfoLabel)
        Me.InfoPage.Location = New System.Drawing.Point(4, 22)
        Me.InfoPage.Name = "InfoPage"
        Me.InfoPage.Padding = New System.Windows.Forms.Padding(3)
        Me.InfoPage.Size = New System.Drawing.Size(356, 135)
        Me.InfoPage.TabIndex = 0
        Me.InfoPage.Text = "使用期限"
        Me.InfoPage.UseVisualStyleBackColor = True
        '
        'InfoLabel
        '
        Me.InfoLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoLabel.Location = New System.Drawing.Point(3, 3)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(350, 129)
        Me.InfoLabel.TabIndex = 0
        '
        'NoticePage
        '
        Me.NoticePage.Controls.Add(Me.NoticeLabel)
        Me.NoticePage.Location = New System.Drawing.Point(4, 22)
        Me.NoticePage.Name = "NoticePage"
        Me.NoticePage.Padding = New System.Windows.Forms.Padding(3)
        Me.NoticePage.Size = New System.Drawing.Size(356, 135)
        Me.NoticePage.TabIndex = 1
        Me.NoticePage.Text = "续费说明"
        Me.NoticePage.UseVisualStyleBackColor = True
        '
        'NoticeLabel
        '
        Me.NoticeLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoticeLabel.Location = New System.Drawing.Point(3, 3)
        Me.NoticeLabel.Name = "NoticeLabel"
        Me.NoticeLabel.Size = New System.Drawing.Size(350, 129)
        Me.NoticeLabel.TabIndex = 0
        Me.NoticeLabel.Text = "使用期限将到，请续费后在""激活""页输入新的授权密匙。"
        '
        'ActivatePage
        '
        Me.ActivatePage.Controls.Add(Me.ActivateButton)
        Me.ActivatePage.Controls.Add(Me.KeyBox)
        Me.ActivatePage.Controls.Add(Me.KeyLabel)
        Me.ActivatePage.Location = New System.Drawing.Point(4, 22)
        Me.ActivatePage.Name = "ActivatePage"
        Me.ActivatePage.Size = New System.Drawing.Size(356, 135)
        Me.ActivatePage.TabIndex = 2
        Me.ActivatePage.Text = "激活"
        Me.ActivatePage.UseVisualStyleBackColor = True
        '
        'KeyLabel
        '
        Me.KeyLabel.AutoSize = True
        Me.KeyLabel.Location = New System.Drawing.Point(8, 14)
        Me.KeyLabel.Name = "KeyLabel"
        Me.KeyLabel.Size = New System.Drawing.Size(65, 12)
        Me.KeyLabel.TabIndex = 0
        Me.KeyLabel.Text = "授权密匙："
        '
        'KeyBox
        '
        Me.KeyBox.Location = New System.Drawing.Point(10, 32)
        Me.KeyBox.Name = "KeyBox"
        Me.KeyBox.Size = New System.Drawing.Size(336, 21)
        Me.KeyBox.TabIndex = 1
        '
        'ActivateButton
        '
        Me.ActivateButton.Location = New System.Drawing.Point(271, 62)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Size = New System.Drawing.Size(75, 23)
        Me.ActivateButton.TabIndex = 2
        Me.ActivateButton.Text = "激活"
        Me.ActivateButton.UseVisualStyleBackColor = True
        '
        'RenewalForm
        '
        Me.AcceptButton = Me.ActivateButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 161)
        Me.Controls.Add(Me.RenewalTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RenewalForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "续费"
        Me.RenewalTabs.ResumeLayout(False)
        Me.InfoPage.ResumeLayout(False)
        Me.NoticePage.ResumeLayout(False)
        Me.ActivatePage.ResumeLayout(False)
        Me.ActivatePage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RenewalTabs As System.Windows.Forms.TabControl
    Friend WithEvents InfoPage As System.Windows.Forms.TabPage
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents NoticePage As System.Windows.Forms.TabPage
    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents ActivatePage As System.Windows.Forms.TabPage
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents KeyBox As System.Windows.Forms.TextBox
    Friend WithEvents ActivateButton As System.Windows.Forms.Button
End Class
