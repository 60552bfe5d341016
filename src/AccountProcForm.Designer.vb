<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class AccountProcForm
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
        Me.PeriodLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'PeriodLabel
        '
        Me.PeriodLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PeriodLabel.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.PeriodLabel.Location = New System.Drawing.Point(0, 0)
        Me.PeriodLabel.Name = "PeriodLabel"
        Me.PeriodLabel.Size = New System.Drawing.Size(384, 40)
        Me.PeriodLabel.TabIndex = 0
        Me.PeriodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AccountProcForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 161)
        Me.Controls.Add(Me.PeriodLabel)
        Me.Name = "AccountProcForm"
        Me.Text = "帐套处理"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
End Class
