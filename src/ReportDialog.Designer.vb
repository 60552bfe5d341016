<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportDialog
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

    '注意:   以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Me.CancelButton = New System.Windows.Forms.Button
        Me.OkButton = New System.Windows.Forms.Button
        Me.ModeGroupBox = New System.Windows.Forms.GroupBox
        Me.AlternateRadioButton = New System.Windows.Forms.RadioButton
        Me.DefaultRadioButton = New System.Windows.Forms.RadioButton
        Me.ParametersGroupBox = New System.Windows.Forms.GroupBox
        Me.YearUpDown = New System.Windows.Forms.NumericUpDown
        Me.SourceLabel = New System.Windows.Forms.Label
        Me.StartDaySeparatorLabel = New System.Windows.Forms.Label
        Me.MonthUpDown = New System.Windows.Forms.NumericUpDown
        Me.SourceComboBox = New System.Windows.Forms.ComboBox
        Me.LookupDataSet = New System.Data.DataSet
        Me.SourceTable = New System.Data.DataTable
        Me.IdColumn = New System.Data.DataColumn
        Me.NameColumn = New System.Data.DataColumn
        Me.MonthSeparatorLabel = New System.Windows.Forms.Label
        Me.EndMonthUpDown = New System.Windows.Forms.NumericUpDown
        Me.EndMonthSeparatorLabel = New System.Windows.Forms.Label
        Me.StartDayUpDown = New System.Windows.Forms.NumericUpDown
        Me.EndDayUpDown = New System.Windows.Forms.NumericUpDown
        Me.EndDaySeparatorLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.DividerLabel = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Me.ModeGroupBox.SuspendLayout()
        Me.ParametersGroupBox.SuspendLayout()
        CType(Me.YearUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndMonthUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDayUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDayUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(107, 100)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(41, 12)
        Label8.TabIndex = 23
        Label8.Text = "页面数:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(107, 70)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(41, 12)
        Label9.TabIndex = 27
        Label9.Text = "余  额:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(60, 43)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(41, 12)
        Label7.TabIndex = 36
        Label7.Text = "月  份:"
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(150, 234)
        Me.CancelButton.Name = "btnSave"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 24
        Me.CancelButton.Text = "设置打印(&P)"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(59, 234)
        Me.OkButton.Name = "btnCancel"
        Me.OkButton.Size = New System.Drawing.Size(85, 23)
        Me.OkButton.TabIndex = 23
        Me.OkButton.Text = "选项确定(&O)"
        '
        'ModeGroupBox
        '
        Me.ModeGroupBox.Controls.Add(Me.AlternateRadioButton)
        Me.ModeGroupBox.Controls.Add(Me.DefaultRadioButton)
        Me.ModeGroupBox.Location = New System.Drawing.Point(18, 144)
        Me.ModeGroupBox.Name = "groupBox1"
        Me.ModeGroupBox.Size = New System.Drawing.Size(254, 45)
        Me.ModeGroupBox.TabIndex = 25
        Me.ModeGroupBox.TabStop = False
        Me.ModeGroupBox.Text = "背景选项"
        '
        'AlternateRadioButton
        '
        Me.AlternateRadioButton.AutoSize = True
        Me.AlternateRadioButton.Location = New System.Drawing.Point(149, 19)
        Me.AlternateRadioButton.Name = "rdoBack"
        Me.AlternateRadioButton.Size = New System.Drawing.Size(71, 16)
        Me.AlternateRadioButton.TabIndex = 1
        Me.AlternateRadioButton.TabStop = True
        Me.AlternateRadioButton.Text = "没有底图"
        Me.AlternateRadioButton.UseVisualStyleBackColor = True
        '
        'DefaultRadioButton
        '
        Me.DefaultRadioButton.AutoSize = True
        Me.DefaultRadioButton.Location = New System.Drawing.Point(39, 19)
        Me.DefaultRadioButton.Name = "rdoFore"
        Me.DefaultRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.DefaultRadioButton.TabIndex = 0
        Me.DefaultRadioButton.TabStop = True
        Me.DefaultRadioButton.Text = "背底"
        Me.DefaultRadioButton.UseVisualStyleBackColor = True
        '
        'ParametersGroupBox
        '
        Me.ParametersGroupBox.Controls.Add(Me.YearUpDown)
        Me.ParametersGroupBox.Controls.Add(Label7)
        Me.ParametersGroupBox.Controls.Add(Me.SourceLabel)
        Me.ParametersGroupBox.Controls.Add(Me.StartDaySeparatorLabel)
        Me.ParametersGroupBox.Controls.Add(Me.MonthUpDown)
        Me.ParametersGroupBox.Controls.Add(Me.SourceComboBox)
        Me.ParametersGroupBox.Controls.Add(Me.MonthSeparatorLabel)
        Me.ParametersGroupBox.Controls.Add(Me.EndMonthUpDown)
        Me.ParametersGroupBox.Controls.Add(Me.EndMonthSeparatorLabel)
        Me.ParametersGroupBox.Controls.Add(Label9)
        Me.ParametersGroupBox.Controls.Add(Me.StartDayUpDown)
        Me.ParametersGroupBox.Controls.Add(Me.EndDayUpDown)
        Me.ParametersGroupBox.Controls.Add(Me.EndDaySeparatorLabel)
        Me.ParametersGroupBox.Controls.Add(Label8)
        Me.ParametersGroupBox.Location = New System.Drawing.Point(18, 12)
        Me.ParametersGroupBox.Name = "groupBox2"
        Me.ParametersGroupBox.Size = New System.Drawing.Size(254, 126)
        Me.ParametersGroupBox.TabIndex = 26
        Me.ParametersGroupBox.TabStop = False
        Me.ParametersGroupBox.Text = "打印选项"
        '
        'YearUpDown
        '
        Me.YearUpDown.Enabled = False
        Me.YearUpDown.Location = New System.Drawing.Point(107, 41)
        Me.YearUpDown.Maximum = New Decimal(New Integer() {2099, 0, 0, 0})
        Me.YearUpDown.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.YearUpDown.Name = "txtme"
        Me.YearUpDown.Size = New System.Drawing.Size(49, 21)
        Me.YearUpDown.TabIndex = 37
        Me.YearUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.YearUpDown.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'SourceLabel
        '
        Me.SourceLabel.AutoSize = True
        Me.SourceLabel.Location = New System.Drawing.Point(36, 19)
        Me.SourceLabel.Name = "Label1"
        Me.SourceLabel.Size = New System.Drawing.Size(65, 12)
        Me.SourceLabel.TabIndex = 35
        Me.SourceLabel.Text = "打印客户:"
        '
        'StartDaySeparatorLabel
        '
        Me.StartDaySeparatorLabel.AutoSize = True
        Me.StartDaySeparatorLabel.Location = New System.Drawing.Point(36, 100)
        Me.StartDaySeparatorLabel.Name = "StartDaySeparatorLabel"
        Me.StartDaySeparatorLabel.Size = New System.Drawing.Size(17, 12)
        Me.StartDaySeparatorLabel.TabIndex = 33
        Me.StartDaySeparatorLabel.Text = "年:"
        '
        'MonthUpDown
        '
        Me.MonthUpDown.Location = New System.Drawing.Point(59, 67)
        Me.MonthUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MonthUpDown.Name = "txtye"
        Me.MonthUpDown.Size = New System.Drawing.Size(42, 21)
        Me.MonthUpDown.TabIndex = 32
        Me.MonthUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MonthUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SourceComboBox
        '
        Me.SourceComboBox.DataSource = Me.SourceTable
        Me.SourceComboBox.DisplayMember = "name"
        Me.SourceComboBox.FormattingEnabled = True
        Me.SourceComboBox.Location = New System.Drawing.Point(107, 16)
        Me.SourceComboBox.Name = "cboCust"
        Me.SourceComboBox.Size = New System.Drawing.Size(92, 20)
        Me.SourceComboBox.TabIndex = 34
        Me.SourceComboBox.ValueMember = "value"
        '
        'LookupDataSet
        '
        Me.LookupDataSet.DataSetName = "newDataSet"
        Me.LookupDataSet.Tables.AddRange(New System.Data.DataTable() {Me.SourceTable})
        '
        'SourceTable
        '
        Me.SourceTable.Columns.AddRange(New System.Data.DataColumn() {Me.IdColumn, Me.NameColumn})
        Me.SourceTable.TableName = "table"
        '
        'IdColumn
        '
        Me.IdColumn.ColumnName = "value"
        Me.IdColumn.DataType = GetType(Integer)
        Me.IdColumn.DefaultValue = 0
        '
        'NameColumn
        '
        Me.NameColumn.ColumnName = "name"
        '
        'MonthSeparatorLabel
        '
        Me.MonthSeparatorLabel.AutoSize = True
        Me.MonthSeparatorLabel.Location = New System.Drawing.Point(36, 70)
        Me.MonthSeparatorLabel.Name = "Label6"
        Me.MonthSeparatorLabel.Size = New System.Drawing.Size(17, 12)
        Me.MonthSeparatorLabel.TabIndex = 31
        Me.MonthSeparatorLabel.Text = "年:"
        '
        'EndMonthUpDown
        '
        Me.EndMonthUpDown.Location = New System.Drawing.Point(157, 68)
        Me.EndMonthUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.EndMonthUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EndMonthUpDown.Name = "txtbe"
        Me.EndMonthUpDown.Size = New System.Drawing.Size(42, 21)
        Me.EndMonthUpDown.TabIndex = 29
        Me.EndMonthUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EndMonthUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'EndMonthSeparatorLabel
        '
        Me.EndMonthSeparatorLabel.AutoSize = True
        Me.EndMonthSeparatorLabel.Location = New System.Drawing.Point(200, 70)
        Me.EndMonthSeparatorLabel.Name = "Label4"
        Me.EndMonthSeparatorLabel.Size = New System.Drawing.Size(17, 12)
        Me.EndMonthSeparatorLabel.TabIndex = 28
        Me.EndMonthSeparatorLabel.Text = "月"
        '
        'StartDayUpDown
        '
        Me.StartDayUpDown.Location = New System.Drawing.Point(59, 95)
        Me.StartDayUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.StartDayUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartDayUpDown.Name = "txtbm"
        Me.StartDayUpDown.Size = New System.Drawing.Size(42, 21)
        Me.StartDayUpDown.TabIndex = 26
        Me.StartDayUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartDayUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'EndDayUpDown
        '
        Me.EndDayUpDown.Location = New System.Drawing.Point(157, 95)
        Me.EndDayUpDown.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.EndDayUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EndDayUpDown.Name = "txtee"
        Me.EndDayUpDown.Size = New System.Drawing.Size(42, 21)
        Me.EndDayUpDown.TabIndex = 25
        Me.EndDayUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EndDayUpDown.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'EndDaySeparatorLabel
        '
        Me.EndDaySeparatorLabel.AutoSize = True
        Me.EndDaySeparatorLabel.Location = New System.Drawing.Point(200, 100)
        Me.EndDaySeparatorLabel.Name = "Label5"
        Me.EndDaySeparatorLabel.Size = New System.Drawing.Size(17, 12)
        Me.EndDaySeparatorLabel.TabIndex = 24
        Me.EndDaySeparatorLabel.Text = "页"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(15, 201)
        Me.StatusLabel.Name = "Label2"
        Me.StatusLabel.Size = New System.Drawing.Size(77, 12)
        Me.StatusLabel.TabIndex = 27
        Me.StatusLabel.Text = "客户名称："
        '
        'DividerLabel
        '
        Me.DividerLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DividerLabel.Location = New System.Drawing.Point(0, 224)
        Me.DividerLabel.Name = "Label3"
        Me.DividerLabel.Size = New System.Drawing.Size(289, 2)
        Me.DividerLabel.TabIndex = 28
        Me.DividerLabel.Text = "Label3"
        '
        'ReportDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 266)
        Me.Controls.Add(Me.DividerLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.ParametersGroupBox)
        Me.Controls.Add(Me.ModeGroupBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ReportDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "客户明细账打印"
        Me.ModeGroupBox.ResumeLayout(False)
        Me.ModeGroupBox.PerformLayout()
        Me.ParametersGroupBox.ResumeLayout(False)
        Me.ParametersGroupBox.PerformLayout()
        CType(Me.YearUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndMonthUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDayUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDayUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ModeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AlternateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DefaultRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ParametersGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StartDaySeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents MonthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MonthSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents EndMonthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EndMonthSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents StartDayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EndDayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EndDaySeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LookupDataSet As System.Data.DataSet
    Friend WithEvents SourceTable As System.Data.DataTable
    Friend WithEvents IdColumn As System.Data.DataColumn
    Friend WithEvents NameColumn As System.Data.DataColumn
    Friend WithEvents DividerLabel As System.Windows.Forms.Label
    Friend WithEvents YearUpDown As System.Windows.Forms.NumericUpDown
End Class
