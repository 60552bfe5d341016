<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateRangeDialog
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
        Dim Label1 As System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.YearPicker = New System.Windows.Forms.NumericUpDown()
        Me.StartMonthPicker = New System.Windows.Forms.NumericUpDown()
        Me.SeparatorLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.BorderPanel = New AccountsTableAdapter14()
        Me.OpenLabel = New System.Windows.Forms.Label()
        Me.EndMonthPicker = New System.Windows.Forms.NumericUpDown()
        Me.CloseLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartMonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndMonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(83, 103)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(41, 12)
        Label1.TabIndex = 19
        Label1.Text = "选择月:"
        '
        'TitleLabel
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("楷体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "lbHeader1"
        Me.TitleLabel.Size = New System.Drawing.Size(271, 71)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "设置数据月/年"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SubtitleLabel.Location = New System.Drawing.Point(0, 71)
        Me.SubtitleLabel.Name = "lbHeader2"
        Me.SubtitleLabel.Size = New System.Drawing.Size(271, 27)
        Me.SubtitleLabel.TabIndex = 1
        Me.SubtitleLabel.Text = "选择要导入的数据"
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'YearPicker
        '
        Me.YearPicker.Location = New System.Drawing.Point(130, 101)
        Me.YearPicker.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.YearPicker.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.YearPicker.Name = "ndYear"
        Me.YearPicker.Size = New System.Drawing.Size(49, 21)
        Me.YearPicker.TabIndex = 22
        Me.YearPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.YearPicker.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'StartMonthPicker
        '
        Me.StartMonthPicker.Location = New System.Drawing.Point(71, 128)
        Me.StartMonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.StartMonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartMonthPicker.Name = "ndMonth"
        Me.StartMonthPicker.Size = New System.Drawing.Size(42, 21)
        Me.StartMonthPicker.TabIndex = 21
        Me.StartMonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartMonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.AutoSize = True
        Me.SeparatorLabel.Location = New System.Drawing.Point(115, 133)
        Me.SeparatorLabel.Name = "lbYear"
        Me.SeparatorLabel.Size = New System.Drawing.Size(35, 12)
        Me.SeparatorLabel.TabIndex = 20
        Me.SeparatorLabel.Text = "年 ~ "
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(144, 181)
        Me.CancelButton.Name = "btAccept"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 24
        Me.CancelButton.Text = "取消(&C)"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(53, 181)
        Me.OkButton.Name = "btCancel"
        Me.OkButton.Size = New System.Drawing.Size(85, 23)
        Me.OkButton.TabIndex = 23
        Me.OkButton.Text = "确定(&O)"
        '
        'BorderPanel
        '
        Me.BorderPanel.SetClearBeforeFill(True)
        '
        'OpenLabel
        '
        Me.OpenLabel.AutoSize = True
        Me.OpenLabel.Location = New System.Drawing.Point(48, 133)
        Me.OpenLabel.Name = "Label3"
        Me.OpenLabel.Size = New System.Drawing.Size(17, 12)
        Me.OpenLabel.TabIndex = 25
        Me.OpenLabel.Text = "到:"
        '
        'EndMonthPicker
        '
        Me.EndMonthPicker.Location = New System.Drawing.Point(153, 128)
        Me.EndMonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.EndMonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EndMonthPicker.Name = "ndMonthEnd"
        Me.EndMonthPicker.Size = New System.Drawing.Size(42, 21)
        Me.EndMonthPicker.TabIndex = 26
        Me.EndMonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EndMonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CloseLabel
        '
        Me.CloseLabel.AutoSize = True
        Me.CloseLabel.Location = New System.Drawing.Point(201, 133)
        Me.CloseLabel.Name = "lbMonthEnd"
        Me.CloseLabel.Size = New System.Drawing.Size(17, 12)
        Me.CloseLabel.TabIndex = 27
        Me.CloseLabel.Text = "月"
        '
        'DateRangeDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 228)
        Me.Controls.Add(Me.CloseLabel)
        Me.Controls.Add(Me.EndMonthPicker)
        Me.Controls.Add(Me.OpenLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.YearPicker)
        Me.Controls.Add(Me.StartMonthPicker)
        Me.Controls.Add(Me.SeparatorLabel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "formOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设定月/年"
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartMonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndMonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents YearPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartMonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents BorderPanel As AccountsTableAdapter14
    Friend WithEvents OpenLabel As System.Windows.Forms.Label
    Friend WithEvents EndMonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents CloseLabel As System.Windows.Forms.Label
End Class
