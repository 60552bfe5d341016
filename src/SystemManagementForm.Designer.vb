<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class SystemManagementForm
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
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.ItemTree = New System.Windows.Forms.TreeView()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ModeLabel
        '
        Me.ModeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ModeLabel.Location = New System.Drawing.Point(0, 0)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(284, 22)
        Me.ModeLabel.TabIndex = 0
        Me.ModeLabel.Text = "系统管理"
        Me.ModeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ItemTree
        '
        Me.ItemTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemTree.HideSelection = False
        Me.ItemTree.Location = New System.Drawing.Point(0, 22)
        Me.ItemTree.Name = "ItemTree"
        Me.ItemTree.Size = New System.Drawing.Size(284, 216)
        Me.ItemTree.TabIndex = 1
        '
        'ApplyButton
        '
        Me.ApplyButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ApplyButton.Location = New System.Drawing.Point(0, 238)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(284, 23)
        Me.ApplyButton.TabIndex = 2
        Me.ApplyButton.Text = "打开(&O)"
        Me.ApplyButton.UseVisualStyleBackColor = True
        '
        'SystemManagementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.ItemTree)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.ModeLabel)
        Me.Name = "SystemManagementForm"
        Me.Text = "系统管理"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents ItemTree As System.Windows.Forms.TreeView
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
End Class
