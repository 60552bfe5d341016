<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataSyncForm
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.LblMonthBegin = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.AdapterHolder = New AccountsTableAdapter14()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.TableAdapterHost = New AccountsTableAdapter12()
        Me.YearPicker = New System.Windows.Forms.NumericUpDown()
        Me.MonthPicker = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(120, 74)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(17, 12)
        Label1.TabIndex = 26
        Label1.Text = "年"
        '
        'TitleLabel
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(271, 66)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "还在处理中，可能需要几分钟的时间，处理完成后会提示你。该工具需要你使用本工具后，马上关闭软件，重新启动软件，软件可能会自动打开到当前月的后一个月，然后关闭月份选择窗口，点击主工具栏的最后月的月份进入，核查是否正确了，否则再导航到你所要的月份。"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonthBegin
        '
        Me.LblMonthBegin.Location = New System.Drawing.Point(0, 100)
        Me.LblMonthBegin.Name = "LblMonthBegin"
        Me.LblMonthBegin.Size = New System.Drawing.Size(271, 41)
        Me.LblMonthBegin.TabIndex = 1
        Me.LblMonthBegin.Text = ResourceStrings.GetString(2145893313)
        Me.LblMonthBegin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(140, 181)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(85, 23)
        Me.CloseButton.TabIndex = 24
        Me.CloseButton.Text = "返回不帐套"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(49, 181)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(85, 23)
        Me.btnNext.TabIndex = 23
        Me.btnNext.Text = "一键建月份"
        '
        'AdapterHolder
        '
        Me.AdapterHolder.SetClearBeforeFill(True)
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(0, 156)
        Me.ProgressBar.Minimum = 1
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(271, 6)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.TabIndex = 25
        Me.ProgressBar.Value = 1
        Me.ProgressBar.Visible = False
        '
        'TableAdapterHost
        '
        Me.TableAdapterHost.SetClearBeforeFill(True)
        '
        'YearPicker
        '
        Me.YearPicker.Location = New System.Drawing.Point(68, 69)
        Me.YearPicker.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.YearPicker.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.YearPicker.Name = "YearPicker"
        Me.YearPicker.Size = New System.Drawing.Size(49, 21)
        Me.YearPicker.TabIndex = 29
        Me.YearPicker.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'MonthPicker
        '
        Me.MonthPicker.Location = New System.Drawing.Point(140, 69)
        Me.MonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MonthPicker.Name = "MonthPicker"
        Me.MonthPicker.Size = New System.Drawing.Size(42, 21)
        Me.MonthPicker.TabIndex = 28
        Me.MonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(184, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "月"
        '
        'DataSyncForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(271, 216)
        Me.Controls.Add(Me.YearPicker)
        Me.Controls.Add(Me.MonthPicker)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.LblMonthBegin)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DataSyncForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "一键建月份"
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LblMonthBegin As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents AdapterHolder As AccountsTableAdapter14
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents TableAdapterHost As AccountsTableAdapter12
    Friend WithEvents YearPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents MonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
