<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class YearMonthPickerForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(YearMonthPickerForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.YearLabel = New System.Windows.Forms.Label
        Me.YearPicker = New System.Windows.Forms.NumericUpDown
        Me.MonthLabel = New System.Windows.Forms.Label
        Me.CancelButton = New System.Windows.Forms.Button
        Me.OkButton = New System.Windows.Forms.Button
        Me.MonthPicker = New System.Windows.Forms.NumericUpDown
        Me.GroupBox1.SuspendLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.YearLabel)
        Me.GroupBox1.Controls.Add(Me.YearPicker)
        Me.GroupBox1.Controls.Add(Me.MonthPicker)
        Me.GroupBox1.Controls.Add(Me.MonthLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(298, 79)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "选择年份范围"
        '
        'YearLabel
        '
        Me.YearLabel.AutoSize = True
        Me.YearLabel.Location = New System.Drawing.Point(18, 35)
        Me.YearLabel.Name = "Label3"
        Me.YearLabel.Size = New System.Drawing.Size(65, 12)
        Me.YearLabel.TabIndex = 25
        Me.YearLabel.Text = "年份范围:"
        '
        'YearPicker
        '
        Me.YearPicker.Location = New System.Drawing.Point(92, 33)
        Me.YearPicker.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.YearPicker.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.YearPicker.Name = "NumericUpDown2"
        Me.YearPicker.Size = New System.Drawing.Size(49, 21)
        Me.YearPicker.TabIndex = 23
        Me.YearPicker.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'MonthLabel
        '
        Me.MonthLabel.AutoSize = True
        Me.MonthLabel.Location = New System.Drawing.Point(158, 38)
        Me.MonthLabel.Name = "Label2"
        Me.MonthLabel.Size = New System.Drawing.Size(65, 12)
        Me.MonthLabel.TabIndex = 2
        Me.MonthLabel.Text = "起始月份:"
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(225, 107)
        Me.CancelButton.Name = "cancel_bt"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "取消"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(134, 107)
        Me.OkButton.Name = "ok_bt"
        Me.OkButton.Size = New System.Drawing.Size(85, 23)
        Me.OkButton.TabIndex = 8
        Me.OkButton.Text = "确认"
        '
        'MonthPicker
        '
        Me.MonthPicker.Location = New System.Drawing.Point(232, 33)
        Me.MonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MonthPicker.Name = "NumericUpDown1"
        Me.MonthPicker.Size = New System.Drawing.Size(43, 21)
        Me.MonthPicker.TabIndex = 18
        Me.MonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'YearMonthPickerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(322, 147)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ds"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "删除"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MonthLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents MonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearLabel As System.Windows.Forms.Label
    Friend WithEvents YearPicker As System.Windows.Forms.NumericUpDown
End Class
