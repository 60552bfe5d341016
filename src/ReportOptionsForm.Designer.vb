<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportOptionsForm
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '窗体重写 Dispose，以清理组件列表。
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

    Friend WithEvents DateRangeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents MonthLabel As System.Windows.Forms.Label
    Friend WithEvents OptionCheckBox As System.Windows.Forms.CheckBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents EndMonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartMonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearLabel As System.Windows.Forms.Label
    Friend WithEvents EndLabel As System.Windows.Forms.Label
    Friend WithEvents YearPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents FieldNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FieldLabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents IncludeOptionCheckBox As System.Windows.Forms.CheckBox

    'Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportOptionsForm))
        Me.DateRangeGroup = New System.Windows.Forms.GroupBox()
        Me.YearLabel = New System.Windows.Forms.Label()
        Me.EndLabel = New System.Windows.Forms.Label()
        Me.YearPicker = New System.Windows.Forms.NumericUpDown()
        Me.EndMonthPicker = New System.Windows.Forms.NumericUpDown()
        Me.StartMonthPicker = New System.Windows.Forms.NumericUpDown()
        Me.ToLabel = New System.Windows.Forms.Label()
        Me.MonthLabel = New System.Windows.Forms.Label()
        Me.OptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.FieldNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FieldLabelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeparatorLabel = New System.Windows.Forms.Label()
        Me.IncludeOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.DateRangeGroup.SuspendLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndMonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartMonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateRangeGroup
        '
        Me.DateRangeGroup.Controls.Add(Me.YearLabel)
        Me.DateRangeGroup.Controls.Add(Me.EndLabel)
        Me.DateRangeGroup.Controls.Add(Me.YearPicker)
        Me.DateRangeGroup.Controls.Add(Me.EndMonthPicker)
        Me.DateRangeGroup.Controls.Add(Me.StartMonthPicker)
        Me.DateRangeGroup.Controls.Add(Me.ToLabel)
        Me.DateRangeGroup.Controls.Add(Me.MonthLabel)
        Me.DateRangeGroup.Location = New System.Drawing.Point(12, 12)
        Me.DateRangeGroup.Name = "GroupBox1"
        Me.DateRangeGroup.Size = New System.Drawing.Size(263, 99)
        Me.DateRangeGroup.TabIndex = 1
        Me.DateRangeGroup.TabStop = False
        Me.DateRangeGroup.Text = "期间"
        '
        'YearLabel
        '
        Me.YearLabel.AutoSize = True
        Me.YearLabel.Location = New System.Drawing.Point(15, 36)
        Me.YearLabel.Name = "maxYear_txt"
        Me.YearLabel.Size = New System.Drawing.Size(65, 12)
        Me.YearLabel.TabIndex = 25
        Me.YearLabel.Text = "起始年度"
        '
        'EndLabel
        '
        Me.EndLabel.AutoSize = True
        Me.EndLabel.Location = New System.Drawing.Point(231, 65)
        Me.EndLabel.Name = "minMonth_txt"
        Me.EndLabel.Size = New System.Drawing.Size(17, 12)
        Me.EndLabel.TabIndex = 24
        Me.EndLabel.Text = "月"
        '
        'YearPicker
        '
        Me.YearPicker.Location = New System.Drawing.Point(93, 31)
        Me.YearPicker.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.YearPicker.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.YearPicker.Name = "maxYear"
        Me.YearPicker.Size = New System.Drawing.Size(45, 21)
        Me.YearPicker.TabIndex = 23
        Me.YearPicker.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'EndMonthPicker
        '
        Me.EndMonthPicker.Location = New System.Drawing.Point(183, 60)
        Me.EndMonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.EndMonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EndMonthPicker.Name = "maxMonth"
        Me.EndMonthPicker.Size = New System.Drawing.Size(42, 21)
        Me.EndMonthPicker.TabIndex = 19
        Me.EndMonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EndMonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StartMonthPicker
        '
        Me.StartMonthPicker.Location = New System.Drawing.Point(93, 60)
        Me.StartMonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.StartMonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartMonthPicker.Name = "minMonth"
        Me.StartMonthPicker.Size = New System.Drawing.Size(46, 21)
        Me.StartMonthPicker.TabIndex = 18
        Me.StartMonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartMonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Location = New System.Drawing.Point(143, 65)
        Me.ToLabel.Name = "Label3"
        Me.ToLabel.Size = New System.Drawing.Size(35, 12)
        Me.ToLabel.TabIndex = 3
        Me.ToLabel.Text = "月至"
        '
        'MonthLabel
        '
        Me.MonthLabel.AutoSize = True
        Me.MonthLabel.Location = New System.Drawing.Point(16, 65)
        Me.MonthLabel.Name = "Label4"
        Me.MonthLabel.Size = New System.Drawing.Size(77, 12)
        Me.MonthLabel.TabIndex = 2
        Me.MonthLabel.Text = "起始会计月度"
        '
        'OptionCheckBox
        '
        Me.OptionCheckBox.AutoSize = True
        Me.OptionCheckBox.Location = New System.Drawing.Point(12, 117)
        Me.OptionCheckBox.Name = "CheckBox1"
        Me.OptionCheckBox.Size = New System.Drawing.Size(96, 16)
        Me.OptionCheckBox.TabIndex = 2
        Me.OptionCheckBox.Text = "合并方案数据"
        Me.OptionCheckBox.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(190, 197)
        Me.CancelButton.Name = "Button1"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "取消"
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Location = New System.Drawing.Point(99, 197)
        Me.ConfirmButton.Name = "Button2"
        Me.ConfirmButton.Size = New System.Drawing.Size(85, 23)
        Me.ConfirmButton.TabIndex = 8
        Me.ConfirmButton.Text = "确定"
        '
        'FieldNameColumn
        '
        Me.FieldNameColumn.DataPropertyName = "fld0"
        Me.FieldNameColumn.HeaderText = "科目编码"
        Me.FieldNameColumn.Name = "bbh"
        Me.FieldNameColumn.ReadOnly = True
        Me.FieldNameColumn.Width = 90
        '
        'FieldLabelColumn
        '
        Me.FieldLabelColumn.DataPropertyName = "fld1"
        Me.FieldLabelColumn.HeaderText = "科目名称"
        Me.FieldLabelColumn.Name = "bbmc"
        Me.FieldLabelColumn.ReadOnly = True
        Me.FieldLabelColumn.Width = 150
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SeparatorLabel.Location = New System.Drawing.Point(0, 182)
        Me.SeparatorLabel.Name = "Label1"
        Me.SeparatorLabel.Size = New System.Drawing.Size(289, 2)
        Me.SeparatorLabel.TabIndex = 10
        Me.SeparatorLabel.Text = "Label1"
        '
        'IncludeOptionCheckBox
        '
        Me.IncludeOptionCheckBox.AutoSize = True
        Me.IncludeOptionCheckBox.Checked = True
        Me.IncludeOptionCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IncludeOptionCheckBox.Location = New System.Drawing.Point(116, 117)
        Me.IncludeOptionCheckBox.Name = "CheckBox2"
        Me.IncludeOptionCheckBox.Size = New System.Drawing.Size(156, 16)
        Me.IncludeOptionCheckBox.TabIndex = 13
        Me.IncludeOptionCheckBox.Text = "合并期末余额为零的科目"
        Me.IncludeOptionCheckBox.UseVisualStyleBackColor = True
        '
        'ReportOptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(287, 232)
        Me.Controls.Add(Me.IncludeOptionCheckBox)
        Me.Controls.Add(Me.SeparatorLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ConfirmButton)
        Me.Controls.Add(Me.OptionCheckBox)
        Me.Controls.Add(Me.DateRangeGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ReportOptionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "票据会计处理"
        Me.DateRangeGroup.ResumeLayout(False)
        Me.DateRangeGroup.PerformLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndMonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartMonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
