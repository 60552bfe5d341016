<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ToolbarForm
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
        Me.ConfirmedButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ConfirmedButton
        '
        Me.ConfirmedButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConfirmedButton.Enabled = False
        Me.ConfirmedButton.Location = New System.Drawing.Point(0, 0)
        Me.ConfirmedButton.Name = "ConfirmedButton"
        Me.ConfirmedButton.Size = New System.Drawing.Size(164, 31)
        Me.ConfirmedButton.TabIndex = 0
        Me.ConfirmedButton.Text = "确认"
        Me.ConfirmedButton.UseVisualStyleBackColor = True
        '
        'ToolbarForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(164, 31)
        Me.Controls.Add(Me.ConfirmedButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ToolbarForm"
        Me.ShowInTaskbar = False
        Me.Text = "工具栏"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ConfirmedButton As System.Windows.Forms.Button
End Class
