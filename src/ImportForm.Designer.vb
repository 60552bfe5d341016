<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal e As Boolean)
        Try
            If e AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(e)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents 订单明细 As System.Windows.Forms.Button
    Friend WithEvents FilePathBox As System.Windows.Forms.TextBox
    Friend WithEvents FileLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents TablesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemsAdapter As ItemTableAdapter
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents DetailsAdapter As AccountsTableAdapter6
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportForm))
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.FilePathBox = New System.Windows.Forms.TextBox
        Me.FileLabel = New System.Windows.Forms.Label
        Me.CancelButton = New System.Windows.Forms.Button
        Me.订单明细 = New System.Windows.Forms.Button
        Me.DataSet = New TempAccDataSet
        Me.TablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemsAdapter = New ItemTableAdapter
        Me.AdapterManager = New TableAdapterManager
        Me.DetailsAdapter = New AccountsTableAdapter6
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        Me.DateLabel = New System.Windows.Forms.Label
        Me.SeparatorLabel = New System.Windows.Forms.Label
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(285, 59)
        Me.BrowseButton.Name = "Button2"
        Me.BrowseButton.Size = New System.Drawing.Size(31, 21)
        Me.BrowseButton.TabIndex = 28
        Me.BrowseButton.Text = "..."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'FilePathBox
        '
        Me.FilePathBox.BackColor = System.Drawing.Color.White
        Me.FilePathBox.ForeColor = System.Drawing.SystemColors.GrayText
        Me.FilePathBox.Location = New System.Drawing.Point(21, 59)
        Me.FilePathBox.Multiline = True
        Me.FilePathBox.Name = "TextBox1"
        Me.FilePathBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FilePathBox.Size = New System.Drawing.Size(258, 53)
        Me.FilePathBox.TabIndex = 27
        Me.FilePathBox.Text = "选择用于排单的中间Access文件"
        '
        'FileLabel
        '
        Me.FileLabel.Location = New System.Drawing.Point(21, 36)
        Me.FileLabel.Name = "Label1"
        Me.FileLabel.Size = New System.Drawing.Size(235, 23)
        Me.FileLabel.TabIndex = 26
        Me.FileLabel.Text = "选择用于排单的中间Access文件"
        Me.FileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(194, 216)
        Me.CancelButton.Name = "Button1"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "不排单"
        '
        '订单明细
        '
        Me.订单明细.Location = New System.Drawing.Point(103, 216)
        Me.订单明细.Name = "订单明细"
        Me.订单明细.Size = New System.Drawing.Size(85, 23)
        Me.订单明细.TabIndex = 8
        Me.订单明细.Text = "开始排单"
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "据集"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TablesBindingSource
        '
        Me.TablesBindingSource.DataMember = "adapterT"
        Me.TablesBindingSource.DataSource = Me.DataSet
        '
        'ItemsAdapter
        '
        Me.ItemsAdapter.SetClearBeforeFill(True)
        '
        'AdapterManager
        '
        Me.AdapterManager.SetUseDataSetBackup(False)
        Me.AdapterManager.SetTableAdapter02(Nothing)
        Me.AdapterManager.SetTableAdapter01(Nothing)
        Me.AdapterManager.SetTableAdapter04(Nothing)
        Me.AdapterManager.SetTableAdapter03(Nothing)
        Me.AdapterManager.SetTableAdapter06(Nothing)
        Me.AdapterManager.SetTableAdapter05(Nothing)
        Me.AdapterManager.SetTableAdapter07(Nothing)
        Me.AdapterManager.SetTableAdapter08(Nothing)
        Me.AdapterManager.SetTableAdapter09(Nothing)
        Me.AdapterManager.SetTableAdapter10(Nothing)
        Me.AdapterManager.SetTableAdapter11(Nothing)
        Me.AdapterManager.SetTableAdapter39(Nothing)
        Me.AdapterManager.SetTableAdapter12(Nothing)
        Me.AdapterManager.SetTableAdapter13(Nothing)
        Me.AdapterManager.SetTableAdapter37(Nothing)
        Me.AdapterManager.SetTableAdapter14(Nothing)
        Me.AdapterManager.SetTableAdapter15(Nothing)
        Me.AdapterManager.SetTableAdapter17(Nothing)
        Me.AdapterManager.SetTableAdapter18(Nothing)
        Me.AdapterManager.SetTableAdapter19(Nothing)
        Me.AdapterManager.SetTableAdapter16(Nothing)
        Me.AdapterManager.SetTableAdapter20(Nothing)
        Me.AdapterManager.SetTableAdapter36(Nothing)
        Me.AdapterManager.SetTableAdapter21(Nothing)
        Me.AdapterManager.SetTableAdapter23(Nothing)
        Me.AdapterManager.SetTableAdapter24(Nothing)
        Me.AdapterManager.SetTableAdapter22(Nothing)
        Me.AdapterManager.SetTableAdapter25(Nothing)
        Me.AdapterManager.SetTableAdapter38(Nothing)
        Me.AdapterManager.SetTableAdapter28(Nothing)
        Me.AdapterManager.SetTableAdapter27(Me.DetailsAdapter)
        Me.AdapterManager.SetTableAdapter29(Nothing)
        Me.AdapterManager.SetTableAdapter26(Me.ItemsAdapter)
        Me.AdapterManager.SetTableAdapter30(Nothing)
        Me.AdapterManager.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.AdapterManager.SetTableAdapter31(Nothing)
        Me.AdapterManager.SetTableAdapter32(Nothing)
        Me.AdapterManager.SetTableAdapter34(Nothing)
        Me.AdapterManager.SetTableAdapter35(Nothing)
        Me.AdapterManager.SetTableAdapter33(Nothing)
        '
        'DetailsAdapter
        '
        Me.DetailsAdapter.SetClearBeforeFill(True)
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.AllowNew = True
        Me.DetailsBindingSource.DataMember = "adapterT1"
        Me.DetailsBindingSource.DataSource = Me.TablesBindingSource
        Me.DetailsBindingSource.Sort = ""
        '
        'DatePicker
        '
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePicker.Location = New System.Drawing.Point(124, 128)
        Me.DatePicker.Name = "卷标"
        Me.DatePicker.Size = New System.Drawing.Size(101, 21)
        Me.DatePicker.TabIndex = 29
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(21, 132)
        Me.DateLabel.Name = "Label3"
        Me.DateLabel.Size = New System.Drawing.Size(101, 12)
        Me.DateLabel.TabIndex = 30
        Me.DateLabel.Text = "排单结算日期"
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SeparatorLabel.Location = New System.Drawing.Point(0, 206)
        Me.SeparatorLabel.Name = "Label2"
        Me.SeparatorLabel.Size = New System.Drawing.Size(323, 2)
        Me.SeparatorLabel.TabIndex = 31
        Me.SeparatorLabel.Text = "Label2"
        '
        'ImportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 250)
        Me.Controls.Add(Me.SeparatorLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.FilePathBox)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.FileLabel)
        Me.Controls.Add(Me.订单明细)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ImportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "排单设置"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
