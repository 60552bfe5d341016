<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MonthYearPicker
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 dispose，以清理组件列表。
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
        Me.YearSeparatorLabel = New System.Windows.Forms.Label()
        Me.MonthLabel = New System.Windows.Forms.Label()
        Me.YearPicker = New System.Windows.Forms.NumericUpDown()
        Me.MonthPicker = New System.Windows.Forms.NumericUpDown()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'YearSeparatorLabel
        '
        Me.YearSeparatorLabel.AutoSize = True
        Me.YearSeparatorLabel.Location = New System.Drawing.Point(45, 1)
        Me.YearSeparatorLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.YearSeparatorLabel.Name = "ァｎ英"
        Me.YearSeparatorLabel.Size = New System.Drawing.Size(17, 12)
        Me.YearSeparatorLabel.TabIndex = 0
        Me.YearSeparatorLabel.Text = "年"
        '
        'MonthLabel
        '
        Me.MonthLabel.AutoSize = True
        Me.MonthLabel.Location = New System.Drawing.Point(93, 1)
        Me.MonthLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MonthLabel.Name = "ゅだ"
        Me.MonthLabel.Size = New System.Drawing.Size(17, 12)
        Me.MonthLabel.TabIndex = 1
        Me.MonthLabel.Text = "月"
        '
        'YearPicker
        '
        Me.YearPicker.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YearPicker.Location = New System.Drawing.Point(2, 3)
        Me.YearPicker.Margin = New System.Windows.Forms.Padding(0)
        Me.YearPicker.Maximum = New Decimal(New Int32() {2020, 0, 0, 0})
        Me.YearPicker.Minimum = New Decimal(New Int32() {2014, 0, 0, 0})
        Me.YearPicker.Name = "hR"
        Me.YearPicker.Size = New System.Drawing.Size(41, 17)
        Me.YearPicker.TabIndex = 24
        Me.YearPicker.Value = New Decimal(New Int32() {2014, 0, 0, 0})
        '
        'MonthPicker
        '
        Me.MonthPicker.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MonthPicker.Location = New System.Drawing.Point(62, 3)
        Me.MonthPicker.Margin = New System.Windows.Forms.Padding(0)
        Me.MonthPicker.Maximum = New Decimal(New Int32() {12, 0, 0, 0})
        Me.MonthPicker.Minimum = New Decimal(New Int32() {1, 0, 0, 0})
        Me.MonthPicker.Name = "hS"
        Me.MonthPicker.Size = New System.Drawing.Size(30, 17)
        Me.MonthPicker.TabIndex = 25
        Me.MonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MonthPicker.Value = New Decimal(New Int32() {12, 0, 0, 0})
        '
        'MonthYearPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.MonthPicker)
        Me.Controls.Add(Me.YearPicker)
        Me.Controls.Add(Me.MonthLabel)
        Me.Controls.Add(Me.YearSeparatorLabel)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "月份"
        Me.Size = New System.Drawing.Size(112, 20)
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents YearSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents MonthLabel As System.Windows.Forms.Label
    Friend WithEvents YearPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents MonthPicker As System.Windows.Forms.NumericUpDown

End Class
