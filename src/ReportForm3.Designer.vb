<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm3
    Inherits System.Windows.Forms.Form

    'Form 覆写 Dispose 以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportForm3))
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.ListLabel = New System.Windows.Forms.Label()
        Me.ModeCombo = New System.Windows.Forms.ComboBox()
        Me.PeriodLabel = New System.Windows.Forms.Label()
        Me.YearPicker = New System.Windows.Forms.NumericUpDown()
        Me.IncludeCarryCheck = New System.Windows.Forms.CheckBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.RunButton = New System.Windows.Forms.Button()
        Me.LogBox = New System.Windows.Forms.TextBox()
        Me.TaskProgress = New System.Windows.Forms.ProgressBar()
        Me.OutputLink = New System.Windows.Forms.LinkLabel()
        Me.DividerLabel = New System.Windows.Forms.Label()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.ListLabel)
        Me.OptionsGroup.Controls.Add(Me.ModeCombo)
        Me.OptionsGroup.Controls.Add(Me.PeriodLabel)
        Me.OptionsGroup.Controls.Add(Me.YearPicker)
        Me.OptionsGroup.Controls.Add(Me.IncludeCarryCheck)
        Me.OptionsGroup.Location = New System.Drawing.Point(12, 10)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(317, 71)
        Me.OptionsGroup.TabIndex = 1
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "文件设置"
        '
        'ListLabel
        '
        Me.ListLabel.AutoSize = True
        Me.ListLabel.Location = New System.Drawing.Point(7, 45)
        Me.ListLabel.Name = "ListLabel"
        Me.ListLabel.Size = New System.Drawing.Size(89, 12)
        Me.ListLabel.TabIndex = 39
        Me.ListLabel.Text = "Excel文件格式："
        '
        'ModeCombo
        '
        Me.ModeCombo.DisplayMember = "Key"
        Me.ModeCombo.FormattingEnabled = True
        Me.ModeCombo.Location = New System.Drawing.Point(101, 41)
        Me.ModeCombo.Name = "ModeCombo"
        Me.ModeCombo.Size = New System.Drawing.Size(196, 20)
        Me.ModeCombo.TabIndex = 38
        Me.ModeCombo.ValueMember = "Value"
        '
        'PeriodLabel
        '
        Me.PeriodLabel.AutoSize = True
        Me.PeriodLabel.Location = New System.Drawing.Point(7, 22)
        Me.PeriodLabel.Name = "PeriodLabel"
        Me.PeriodLabel.Size = New System.Drawing.Size(89, 12)
        Me.PeriodLabel.TabIndex = 25
        Me.PeriodLabel.Text = "生成报表期间："
        '
        'YearPicker
        '
        Me.YearPicker.Location = New System.Drawing.Point(101, 17)
        Me.YearPicker.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.YearPicker.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.YearPicker.Name = "YearPicker"
        Me.YearPicker.Size = New System.Drawing.Size(49, 21)
        Me.YearPicker.TabIndex = 23
        Me.YearPicker.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'IncludeCarryCheck
        '
        Me.IncludeCarryCheck.AutoSize = True
        Me.IncludeCarryCheck.Location = New System.Drawing.Point(173, 19)
        Me.IncludeCarryCheck.Name = "IncludeCarryCheck"
        Me.IncludeCarryCheck.Size = New System.Drawing.Size(132, 16)
        Me.IncludeCarryCheck.TabIndex = 26
        Me.IncludeCarryCheck.Text = "财报合并期间数据"
        Me.IncludeCarryCheck.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(244, 349)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "取消"
        '
        'RunButton
        '
        Me.RunButton.Location = New System.Drawing.Point(153, 349)
        Me.RunButton.Name = "RunButton"
        Me.RunButton.Size = New System.Drawing.Size(85, 23)
        Me.RunButton.TabIndex = 8
        Me.RunButton.Text = "导出excel"
        '
        'LogBox
        '
        Me.LogBox.BackColor = System.Drawing.Color.White
        Me.LogBox.Location = New System.Drawing.Point(12, 87)
        Me.LogBox.Multiline = True
        Me.LogBox.Name = "LogBox"
        Me.LogBox.ReadOnly = True
        Me.LogBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LogBox.Size = New System.Drawing.Size(317, 235)
        Me.LogBox.TabIndex = 10
        '
        'TaskProgress
        '
        Me.TaskProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TaskProgress.Location = New System.Drawing.Point(12, 322)
        Me.TaskProgress.Name = "TaskProgress"
        Me.TaskProgress.Size = New System.Drawing.Size(317, 8)
        Me.TaskProgress.TabIndex = 11
        Me.TaskProgress.Visible = False
        '
        'OutputLink
        '
        Me.OutputLink.Location = New System.Drawing.Point(12, 302)
        Me.OutputLink.Name = "OutputLink"
        Me.OutputLink.Size = New System.Drawing.Size(317, 24)
        Me.OutputLink.TabIndex = 12
        Me.OutputLink.TabStop = True
        Me.OutputLink.Text = "OutputLink"
        Me.OutputLink.Visible = False
        '
        'DividerLabel
        '
        Me.DividerLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DividerLabel.Location = New System.Drawing.Point(0, 336)
        Me.DividerLabel.Name = "DividerLabel"
        Me.DividerLabel.Size = New System.Drawing.Size(348, 2)
        Me.DividerLabel.TabIndex = 13
        Me.DividerLabel.Text = "DividerLabel"
        '
        'ReportForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 381)
        Me.Controls.Add(Me.DividerLabel)
        Me.Controls.Add(Me.TaskProgress)
        Me.Controls.Add(Me.LogBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.RunButton)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.OutputLink)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ReportForm3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "导出财报"
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
    Friend WithEvents YearPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents LogBox As System.Windows.Forms.TextBox
    Friend WithEvents TaskProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents IncludeCarryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DividerLabel As System.Windows.Forms.Label
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents OutputLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ListLabel As System.Windows.Forms.Label
End Class
