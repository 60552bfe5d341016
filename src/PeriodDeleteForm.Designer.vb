<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodDeleteForm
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
        Me.titleLabel = New System.Windows.Forms.Label()
        Me.subtitleLabel = New System.Windows.Forms.Label()
        Me.yearPicker = New System.Windows.Forms.NumericUpDown()
        Me.monthPicker = New System.Windows.Forms.NumericUpDown()
        Me.unitLabel = New System.Windows.Forms.Label()
        Me.cancelButton = New System.Windows.Forms.Button()
        Me.okButton = New System.Windows.Forms.Button()
        Me.accountsTableAdapter = New AccountsTableAdapter14()
        Dim Label4 As System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label()
        CType(Me.yearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.monthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(127, 114)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(17, 12)
        Label4.TabIndex = 19
        Label4.Text = "日"
        '
        'titleLabel
        '
        Me.titleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.titleLabel.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.titleLabel.Location = New System.Drawing.Point(0, 0)
        Me.titleLabel.Name = "titleLabel"
        Me.titleLabel.Size = New System.Drawing.Size(271, 79)
        Me.titleLabel.TabIndex = 0
        Me.titleLabel.Text = "已过或目前日期太少，不能倒也。"
        Me.titleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'subtitleLabel
        '
        Me.subtitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.subtitleLabel.Location = New System.Drawing.Point(0, 79)
        Me.subtitleLabel.Name = "subtitleLabel"
        Me.subtitleLabel.Size = New System.Drawing.Size(271, 27)
        Me.subtitleLabel.TabIndex = 1
        Me.subtitleLabel.Text = "按年月日取整。"
        Me.subtitleLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'yearPicker
        '
        Me.yearPicker.Location = New System.Drawing.Point(75, 109)
        Me.yearPicker.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.yearPicker.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.yearPicker.Name = "yearPicker"
        Me.yearPicker.Size = New System.Drawing.Size(49, 21)
        Me.yearPicker.TabIndex = 22
        Me.yearPicker.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'monthPicker
        '
        Me.monthPicker.Location = New System.Drawing.Point(147, 109)
        Me.monthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.monthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.monthPicker.Name = "monthPicker"
        Me.monthPicker.Size = New System.Drawing.Size(42, 21)
        Me.monthPicker.TabIndex = 21
        Me.monthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.monthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'unitLabel
        '
        Me.unitLabel.AutoSize = True
        Me.unitLabel.Location = New System.Drawing.Point(191, 114)
        Me.unitLabel.Name = "unitLabel"
        Me.unitLabel.Size = New System.Drawing.Size(17, 12)
        Me.unitLabel.TabIndex = 20
        Me.unitLabel.Text = "月"
        '
        'cancelButton
        '
        Me.cancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelButton.Location = New System.Drawing.Point(143, 181)
        Me.cancelButton.Name = "cancelButton"
        Me.cancelButton.Size = New System.Drawing.Size(85, 23)
        Me.cancelButton.TabIndex = 24
        Me.cancelButton.Text = "撤销"
        '
        'okButton
        '
        Me.okButton.Location = New System.Drawing.Point(52, 181)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(85, 23)
        Me.okButton.TabIndex = 23
        Me.okButton.Text = "整天"
        '
        'accountsTableAdapter
        '
        Me.accountsTableAdapter.SetClearBeforeFill(True)
        '
        'PeriodDeleteForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 228)
        Me.Controls.Add(Me.cancelButton)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.yearPicker)
        Me.Controls.Add(Me.monthPicker)
        Me.Controls.Add(Me.unitLabel)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.subtitleLabel)
        Me.Controls.Add(Me.titleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PeriodDeleteForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "取整资料"
        CType(Me.yearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.monthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titleLabel As System.Windows.Forms.Label
    Friend WithEvents subtitleLabel As System.Windows.Forms.Label
    Friend WithEvents yearPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents monthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents unitLabel As System.Windows.Forms.Label
    Friend WithEvents cancelButton As System.Windows.Forms.Button
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents accountsTableAdapter As AccountsTableAdapter14
End Class
