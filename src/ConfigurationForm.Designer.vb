<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class ConfigurationForm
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
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigurationForm))
        Me.FirstCount = New System.Windows.Forms.NumericUpDown
        Me.settingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.settingsData = New TempAccDataSet
        Me.SecondCount = New System.Windows.Forms.NumericUpDown
        Me.ThirdCount = New System.Windows.Forms.NumericUpDown
        Me.FourthCount = New System.Windows.Forms.NumericUpDown
        Me.FifthCount = New System.Windows.Forms.NumericUpDown
        Me.BaseCount = New System.Windows.Forms.NumericUpDown
        Me.LevelSelector = New System.Windows.Forms.NumericUpDown
        Me.connectionAdapter = New DataTableAdapter
        Me.tableAdapter = New TableAdapterManager
        Me.saveButton = New System.Windows.Forms.Button
        Me.closeButton = New System.Windows.Forms.Button
        Me.separatorLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        CType(Me.FirstCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.settingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.settingsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThirdCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FourthCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FifthCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LevelSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(52, 178)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(95, 12)
        Label1.TabIndex = 12
        Label1.Text = "精确度（小数点）"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(52, 148)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(95, 12)
        Label2.TabIndex = 10
        Label2.Text = "精确度（千分之几）"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(52, 120)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(95, 12)
        Label3.TabIndex = 8
        Label3.Text = "精确度（万分之几）"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(52, 92)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(95, 12)
        Label4.TabIndex = 6
        Label4.Text = "精确度（百万分之几）"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(52, 66)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(95, 12)
        Label5.TabIndex = 4
        Label5.Text = "精确度（千万分之几）"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(52, 40)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(95, 12)
        Label6.TabIndex = 2
        Label6.Text = "精确度（亿分之几）"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(65, 12)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(83, 12)
        Label7.TabIndex = 0
        Label7.Text = "精确度（位数）"
        '
        'FirstCount
        '
        Me.FirstCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.settingsBindingSource, "lg02", True))
        Me.FirstCount.Location = New System.Drawing.Point(151, 171)
        Me.FirstCount.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.FirstCount.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.FirstCount.Name = "lg02"
        Me.FirstCount.Size = New System.Drawing.Size(51, 21)
        Me.FirstCount.TabIndex = 22
        Me.FirstCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FirstCount.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'settingsBindingSource
        '
        Me.settingsBindingSource.DataMember = "USysInformation"
        Me.settingsBindingSource.DataSource = Me.settingsData
        '
        'settingsData
        '
        Me.settingsData.DataSetName = "dsg_dzgls1"
        Me.settingsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SecondCount
        '
        Me.SecondCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.settingsBindingSource, "lg04", True))
        Me.SecondCount.Location = New System.Drawing.Point(151, 144)
        Me.SecondCount.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SecondCount.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SecondCount.Name = "lg04"
        Me.SecondCount.Size = New System.Drawing.Size(51, 21)
        Me.SecondCount.TabIndex = 21
        Me.SecondCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SecondCount.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'ThirdCount
        '
        Me.ThirdCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.settingsBindingSource, "lg03", True))
        Me.ThirdCount.Location = New System.Drawing.Point(151, 117)
        Me.ThirdCount.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ThirdCount.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ThirdCount.Name = "lg03"
        Me.ThirdCount.Size = New System.Drawing.Size(51, 21)
        Me.ThirdCount.TabIndex = 20
        Me.ThirdCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ThirdCount.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'FourthCount
        '
        Me.FourthCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.settingsBindingSource, "lg06", True))
        Me.FourthCount.Location = New System.Drawing.Point(151, 90)
        Me.FourthCount.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.FourthCount.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.FourthCount.Name = "lg06"
        Me.FourthCount.Size = New System.Drawing.Size(51, 21)
        Me.FourthCount.TabIndex = 19
        Me.FourthCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FourthCount.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'FifthCount
        '
        Me.FifthCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.settingsBindingSource, "lg05", True))
        Me.FifthCount.Location = New System.Drawing.Point(151, 63)
        Me.FifthCount.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.FifthCount.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.FifthCount.Name = "lg05"
        Me.FifthCount.Size = New System.Drawing.Size(51, 21)
        Me.FifthCount.TabIndex = 18
        Me.FifthCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FifthCount.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'BaseCount
        '
        Me.BaseCount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.settingsBindingSource, "lg00", True))
        Me.BaseCount.Enabled = False
        Me.BaseCount.Location = New System.Drawing.Point(151, 35)
        Me.BaseCount.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.BaseCount.Name = "lg00"
        Me.BaseCount.Size = New System.Drawing.Size(51, 21)
        Me.BaseCount.TabIndex = 17
        Me.BaseCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BaseCount.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'LevelSelector
        '
        Me.LevelSelector.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.settingsBindingSource, "lg01", True))
        Me.LevelSelector.Location = New System.Drawing.Point(151, 6)
        Me.LevelSelector.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.LevelSelector.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.LevelSelector.Name = "lg01"
        Me.LevelSelector.Size = New System.Drawing.Size(51, 21)
        Me.LevelSelector.TabIndex = 16
        Me.LevelSelector.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LevelSelector.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'connectionAdapter
        '
        Me.connectionAdapter.SetClearBeforeFill(True)
        '
        'tableAdapter
        '
        Me.tableAdapter.SetUseDataSetBackup(False)
        Me.tableAdapter.SetTableAdapter02(Nothing)
        Me.tableAdapter.SetTableAdapter01(Nothing)
        Me.tableAdapter.SetTableAdapter04(Nothing)
        Me.tableAdapter.SetTableAdapter03(Nothing)
        Me.tableAdapter.SetTableAdapter06(Nothing)
        Me.tableAdapter.SetTableAdapter05(Nothing)
        Me.tableAdapter.SetTableAdapter07(Nothing)
        Me.tableAdapter.SetTableAdapter08(Nothing)
        Me.tableAdapter.SetTableAdapter09(Nothing)
        Me.tableAdapter.SetTableAdapter10(Nothing)
        Me.tableAdapter.SetTableAdapter11(Nothing)
        Me.tableAdapter.SetTableAdapter39(Nothing)
        Me.tableAdapter.SetTableAdapter12(Nothing)
        Me.tableAdapter.SetTableAdapter13(Nothing)
        Me.tableAdapter.SetTableAdapter37(Nothing)
        Me.tableAdapter.SetTableAdapter14(Nothing)
        Me.tableAdapter.SetTableAdapter15(Nothing)
        Me.tableAdapter.SetTableAdapter17(Nothing)
        Me.tableAdapter.SetTableAdapter18(Nothing)
        Me.tableAdapter.SetTableAdapter19(Nothing)
        Me.tableAdapter.SetTableAdapter16(Nothing)
        Me.tableAdapter.SetTableAdapter20(Nothing)
        Me.tableAdapter.SetTableAdapter36(Nothing)
        Me.tableAdapter.SetTableAdapter21(Nothing)
        Me.tableAdapter.SetTableAdapter23(Nothing)
        Me.tableAdapter.SetTableAdapter24(Nothing)
        Me.tableAdapter.SetTableAdapter22(Nothing)
        Me.tableAdapter.SetTableAdapter25(Nothing)
        Me.tableAdapter.SetTableAdapter38(Nothing)
        Me.tableAdapter.SetTableAdapter28(Nothing)
        Me.tableAdapter.SetTableAdapter27(Nothing)
        Me.tableAdapter.SetTableAdapter29(Nothing)
        Me.tableAdapter.SetTableAdapter26(Nothing)
        Me.tableAdapter.SetTableAdapter30(Nothing)
        Me.tableAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.tableAdapter.SetTableAdapter31(Me.connectionAdapter)
        Me.tableAdapter.SetTableAdapter32(Nothing)
        Me.tableAdapter.SetTableAdapter34(Nothing)
        Me.tableAdapter.SetTableAdapter35(Nothing)
        Me.tableAdapter.SetTableAdapter33(Nothing)
        '
        'saveButton
        '
        Me.saveButton.Location = New System.Drawing.Point(67, 216)
        Me.saveButton.Name = "bp_ok"
        Me.saveButton.Size = New System.Drawing.Size(69, 24)
        Me.saveButton.TabIndex = 0
        Me.saveButton.Text = "确定(&O)"
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'closeButton
        '
        Me.closeButton.Location = New System.Drawing.Point(151, 216)
        Me.closeButton.Name = "bp_cancel"
        Me.closeButton.Size = New System.Drawing.Size(69, 24)
        Me.closeButton.TabIndex = 24
        Me.closeButton.Text = "取消(&C)"
        Me.closeButton.UseVisualStyleBackColor = True
        '
        'separatorLabel
        '
        Me.separatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.separatorLabel.Location = New System.Drawing.Point(0, 204)
        Me.separatorLabel.Name = "Label8"
        Me.separatorLabel.Size = New System.Drawing.Size(263, 2)
        Me.separatorLabel.TabIndex = 25
        Me.separatorLabel.Text = "Label8"
        '
        'ConfigurationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 252)
        Me.Controls.Add(Me.separatorLabel)
        Me.Controls.Add(Me.closeButton)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.FirstCount)
        Me.Controls.Add(Me.SecondCount)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.ThirdCount)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.FourthCount)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.FifthCount)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.BaseCount)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.LevelSelector)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfigurationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "核算精度"
        CType(Me.FirstCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.settingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.settingsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThirdCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FourthCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FifthCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LevelSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FirstCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents SecondCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents ThirdCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents FourthCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents FifthCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents BaseCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents LevelSelector As System.Windows.Forms.NumericUpDown
    Friend WithEvents settingsData As TempAccDataSet
    Friend WithEvents settingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents connectionAdapter As DataTableAdapter
    Friend WithEvents tableAdapter As TableAdapterManager
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents separatorLabel As System.Windows.Forms.Label
End Class
