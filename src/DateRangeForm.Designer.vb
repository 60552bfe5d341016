<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DateRangeForm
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DateRangeForm))
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.yearLabel = New System.Windows.Forms.Label()
		Me.trailingLabel = New System.Windows.Forms.Label()
		Me.fromYearBox = New System.Windows.Forms.NumericUpDown()
		Me.toMonthBox = New System.Windows.Forms.NumericUpDown()
		Me.fromMonthBox = New System.Windows.Forms.NumericUpDown()
		Me.monthSeparator = New System.Windows.Forms.Label()
		Me.年 = New System.Windows.Forms.Label()
		Me.firstOptionCheck = New System.Windows.Forms.CheckBox()
		Me.cancelButton = New System.Windows.Forms.Button()
		Me.okButton = New System.Windows.Forms.Button()
		Me.secondOptionCheck = New System.Windows.Forms.CheckBox()
		Me.thirdOptionCheck = New System.Windows.Forms.CheckBox()
		Me.separatorLine = New System.Windows.Forms.Label()
		Me.GroupBox1.SuspendLayout()
		CType(Me.fromYearBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.toMonthBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fromMonthBox, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.yearLabel)
		Me.GroupBox1.Controls.Add(Me.trailingLabel)
		Me.GroupBox1.Controls.Add(Me.fromYearBox)
		Me.GroupBox1.Controls.Add(Me.toMonthBox)
		Me.GroupBox1.Controls.Add(Me.fromMonthBox)
		Me.GroupBox1.Controls.Add(Me.monthSeparator)
		Me.GroupBox1.Controls.Add(Me.年)
		Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(265, 87)
		Me.GroupBox1.TabIndex = 1
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "帐套初始日期"
		'
		'yearLabel
		'
		Me.yearLabel.AutoSize = True
		Me.yearLabel.Location = New System.Drawing.Point(10, 26)
		Me.yearLabel.Name = "Label3"
		Me.yearLabel.Size = New System.Drawing.Size(65, 12)
		Me.yearLabel.TabIndex = 25
		Me.yearLabel.Text = "成立年份："
		'
		'trailingLabel
		'
		Me.trailingLabel.AutoSize = True
		Me.trailingLabel.Location = New System.Drawing.Point(230, 55)
		Me.trailingLabel.Name = "Label2"
		Me.trailingLabel.Size = New System.Drawing.Size(17, 12)
		Me.trailingLabel.TabIndex = 24
		Me.trailingLabel.Text = "日"
		'
		'fromYearBox
		'
		Me.fromYearBox.Location = New System.Drawing.Point(89, 22)
		Me.fromYearBox.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
		Me.fromYearBox.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
		Me.fromYearBox.Name = "NumericUpDown3"
		Me.fromYearBox.Size = New System.Drawing.Size(49, 21)
		Me.fromYearBox.TabIndex = 23
		Me.fromYearBox.Value = New Decimal(New Integer() {2014, 0, 0, 0})
		'
		'toMonthBox
		'
		Me.toMonthBox.Location = New System.Drawing.Point(182, 50)
		Me.toMonthBox.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
		Me.toMonthBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.toMonthBox.Name = "NumericUpDown1"
		Me.toMonthBox.Size = New System.Drawing.Size(42, 21)
		Me.toMonthBox.TabIndex = 19
		Me.toMonthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.toMonthBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'fromMonthBox
		'
		Me.fromMonthBox.Location = New System.Drawing.Point(89, 50)
		Me.fromMonthBox.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
		Me.fromMonthBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.fromMonthBox.Name = "NumericUpDown2"
		Me.fromMonthBox.Size = New System.Drawing.Size(49, 21)
		Me.fromMonthBox.TabIndex = 18
		Me.fromMonthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.fromMonthBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'monthSeparator
		'
		Me.monthSeparator.AutoSize = True
		Me.monthSeparator.Location = New System.Drawing.Point(142, 55)
		Me.monthSeparator.Name = "n月"
		Me.monthSeparator.Size = New System.Drawing.Size(35, 12)
		Me.monthSeparator.TabIndex = 3
		Me.monthSeparator.Text = "１月"
		'
		'年
		'
		Me.年.AutoSize = True
		Me.年.Location = New System.Drawing.Point(10, 55)
		Me.年.Name = "年"
		Me.年.Size = New System.Drawing.Size(77, 12)
		Me.年.TabIndex = 2
		Me.年.Text = "起始月份："
		'
		'firstOptionCheck
		'
		Me.firstOptionCheck.AutoSize = True
		Me.firstOptionCheck.Location = New System.Drawing.Point(12, 130)
		Me.firstOptionCheck.Name = "c启用自定义日期"
		Me.firstOptionCheck.Size = New System.Drawing.Size(96, 16)
		Me.firstOptionCheck.TabIndex = 2
		Me.firstOptionCheck.Text = "未初始化"
		Me.firstOptionCheck.UseVisualStyleBackColor = True
		'
		'cancelButton
		'
		Me.cancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cancelButton.Location = New System.Drawing.Point(192, 205)
		Me.cancelButton.Name = "b确定"
		Me.cancelButton.Size = New System.Drawing.Size(85, 23)
		Me.cancelButton.TabIndex = 9
		Me.cancelButton.Text = "确定(&Y)"
		'
		'okButton
		'
		Me.okButton.Location = New System.Drawing.Point(101, 205)
		Me.okButton.Name = "b取消"
		Me.okButton.Size = New System.Drawing.Size(85, 23)
		Me.okButton.TabIndex = 8
		Me.okButton.Text = "取消(&N)"
		'
		'secondOptionCheck
		'
		Me.secondOptionCheck.AutoSize = True
		Me.secondOptionCheck.Location = New System.Drawing.Point(12, 108)
		Me.secondOptionCheck.Name = "Label1"
		Me.secondOptionCheck.Size = New System.Drawing.Size(216, 16)
		Me.secondOptionCheck.TabIndex = 10
		Me.secondOptionCheck.Text = "备注：旧版第一月使用期初余额"
		Me.secondOptionCheck.UseVisualStyleBackColor = True
		'
		'thirdOptionCheck
		'
		Me.thirdOptionCheck.AutoSize = True
		Me.thirdOptionCheck.Checked = True
		Me.thirdOptionCheck.CheckState = System.Windows.Forms.CheckState.Checked
		Me.thirdOptionCheck.Location = New System.Drawing.Point(121, 130)
		Me.thirdOptionCheck.Name = "c建立现金银行账户"
		Me.thirdOptionCheck.Size = New System.Drawing.Size(156, 16)
		Me.thirdOptionCheck.TabIndex = 11
		Me.thirdOptionCheck.Text = "建立现金、银行两个账户"
		Me.thirdOptionCheck.UseVisualStyleBackColor = True
		'
		'separatorLine
		'
		Me.separatorLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.separatorLine.Location = New System.Drawing.Point(0, 190)
		Me.separatorLine.Name = "Label4"
		Me.separatorLine.Size = New System.Drawing.Size(286, 2)
		Me.separatorLine.TabIndex = 12
		Me.separatorLine.Text = "Label4"
		'
		'DateRangeForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(287, 240)
		Me.Controls.Add(Me.separatorLine)
		Me.Controls.Add(Me.thirdOptionCheck)
		Me.Controls.Add(Me.secondOptionCheck)
		Me.Controls.Add(Me.cancelButton)
		Me.Controls.Add(Me.okButton)
		Me.Controls.Add(Me.firstOptionCheck)
		Me.Controls.Add(Me.GroupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "fNewDatabase"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "新帐套配置"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.fromYearBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.toMonthBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.fromMonthBox, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents monthSeparator As System.Windows.Forms.Label
	Friend WithEvents 年 As System.Windows.Forms.Label
	Friend WithEvents firstOptionCheck As System.Windows.Forms.CheckBox
	Friend WithEvents cancelButton As System.Windows.Forms.Button
	Friend WithEvents okButton As System.Windows.Forms.Button
	Friend WithEvents toMonthBox As System.Windows.Forms.NumericUpDown
	Friend WithEvents fromMonthBox As System.Windows.Forms.NumericUpDown
	Friend WithEvents yearLabel As System.Windows.Forms.Label
	Friend WithEvents trailingLabel As System.Windows.Forms.Label
	Friend WithEvents fromYearBox As System.Windows.Forms.NumericUpDown
	Friend WithEvents secondOptionCheck As System.Windows.Forms.CheckBox
	Friend WithEvents thirdOptionCheck As System.Windows.Forms.CheckBox
	Friend WithEvents separatorLine As System.Windows.Forms.Label
End Class
