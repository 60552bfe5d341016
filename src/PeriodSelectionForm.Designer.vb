<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodSelectionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.headerLabel = New System.Windows.Forms.Label()
        Me.infoLabel = New System.Windows.Forms.Label()
        Me.cancelButton = New System.Windows.Forms.Button()
        Me.okButton = New System.Windows.Forms.Button()
        Me.periodPicker = New AccountsTableAdapter14()
        Me.yearUpDown = New System.Windows.Forms.NumericUpDown()
        Me.monthUpDown = New System.Windows.Forms.NumericUpDown()
        Me.separatorLabel = New System.Windows.Forms.Label()
        Dim label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.yearUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.monthUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        label2.AutoSize = True
        label2.Location = New System.Drawing.Point(121, 77)
        label2.Name = "Label2"
        label2.Size = New System.Drawing.Size(17, 12)
        label2.TabIndex = 30
        label2.Text = "年"
        '
        'headerLabel
        '
        Me.headerLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.headerLabel.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.headerLabel.Location = New System.Drawing.Point(0, 0)
        Me.headerLabel.Name = "lblTip"
        Me.headerLabel.Size = New System.Drawing.Size(271, 60)
        Me.headerLabel.TabIndex = 0
        Me.headerLabel.Text = "版本切换将与激活同时进行" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.headerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'infoLabel
        '
        Me.infoLabel.Location = New System.Drawing.Point(0, 112)
        Me.infoLabel.Name = "infoLabel"
        Me.infoLabel.Size = New System.Drawing.Size(271, 53)
        Me.infoLabel.TabIndex = 1
        Me.infoLabel.Text = "正在进行激活。" & Global.Microsoft.VisualBasic.ChrW(10) & "请不要进行其他需要输入数据的操作，直到完成。"
        Me.infoLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cancelButton
        '
        Me.cancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelButton.Location = New System.Drawing.Point(141, 181)
        Me.cancelButton.Name = "btnCancel"
        Me.cancelButton.Size = New System.Drawing.Size(85, 23)
        Me.cancelButton.TabIndex = 24
        Me.cancelButton.Text = "取消"
        '
        'okButton
        '
        Me.okButton.Location = New System.Drawing.Point(50, 181)
        Me.okButton.Name = "btnOk"
        Me.okButton.Size = New System.Drawing.Size(85, 23)
        Me.okButton.TabIndex = 23
        Me.okButton.Text = "激活"
        '
        'periodPicker
        '
        Me.periodPicker.SetClearBeforeFill(True)
        '
        'yearUpDown
        '
        Me.yearUpDown.Location = New System.Drawing.Point(69, 72)
        Me.yearUpDown.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.yearUpDown.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.yearUpDown.Name = "numYear"
        Me.yearUpDown.Size = New System.Drawing.Size(49, 21)
        Me.yearUpDown.TabIndex = 33
        Me.yearUpDown.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'monthUpDown
        '
        Me.monthUpDown.Location = New System.Drawing.Point(141, 72)
        Me.monthUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.monthUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.monthUpDown.Name = "numMonth"
        Me.monthUpDown.Size = New System.Drawing.Size(42, 21)
        Me.monthUpDown.TabIndex = 32
        Me.monthUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.monthUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'separatorLabel
        '
        Me.separatorLabel.AutoSize = True
        Me.separatorLabel.Location = New System.Drawing.Point(185, 77)
        Me.separatorLabel.Name = "Label1"
        Me.separatorLabel.Size = New System.Drawing.Size(17, 12)
        Me.separatorLabel.TabIndex = 31
        Me.separatorLabel.Text = "月"
        '
        'PeriodSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 224)
        Me.Controls.Add(Me.yearUpDown)
        Me.Controls.Add(Me.monthUpDown)
        Me.Controls.Add(Me.separatorLabel)
        Me.Controls.Add(label2)
        Me.Controls.Add(Me.cancelButton)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.infoLabel)
        Me.Controls.Add(Me.headerLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CloseAccountDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "版本切换"
        CType(Me.yearUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.monthUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents headerLabel As System.Windows.Forms.Label
    Friend WithEvents infoLabel As System.Windows.Forms.Label
    Friend WithEvents cancelButton As System.Windows.Forms.Button
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents periodPicker As AccountsTableAdapter14
    Friend WithEvents yearUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents monthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents separatorLabel As System.Windows.Forms.Label
End Class
