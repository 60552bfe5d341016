<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class 账套属性窗口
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
        Me.好记账DataSet = New System.Data.DataSet()
        Me.期间设置表 = New System.Data.DataTable()
        Me.期间设置表ID = New System.Data.DataColumn()
        Me.期间设置表名称 = New System.Data.DataColumn()
        Me.标签1 = New System.Windows.Forms.Label()
        Me.账套名称 = New System.Windows.Forms.TextBox()
        Me.核算口径 = New System.Windows.Forms.Label()
        Me.科目代码 = New System.Windows.Forms.TextBox()
        Me.标签6 = New System.Windows.Forms.Label()
        Me.期间开始 = New System.Windows.Forms.DateTimePicker()
        Me.标签7 = New System.Windows.Forms.Label()
        Me.模板ID = New System.Windows.Forms.ComboBox()
        Me.小数点位数 = New System.Windows.Forms.NumericUpDown()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.好记账DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.期间设置表, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.小数点位数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '好记账DataSet
        '
        Me.好记账DataSet.DataSetName = "好记账DataSet"
        Me.好记账DataSet.Tables.AddRange(New System.Data.DataTable() {Me.期间设置表})
        '
        '期间设置表
        '
        Me.期间设置表.Columns.AddRange(New System.Data.DataColumn() {Me.期间设置表ID, Me.期间设置表名称})
        Me.期间设置表.TableName = "期间设置表"
        '
        '期间设置表ID
        '
        Me.期间设置表ID.ColumnName = "ID"
        Me.期间设置表ID.DataType = GetType(Integer)
        '
        '期间设置表名称
        '
        Me.期间设置表名称.ColumnName = "名称"
        '
        '标签1
        '
        Me.标签1.AutoSize = True
        Me.标签1.Location = New System.Drawing.Point(12, 15)
        Me.标签1.Name = "标签1"
        Me.标签1.Size = New System.Drawing.Size(53, 12)
        Me.标签1.TabIndex = 0
        Me.标签1.Text = "账套名称"
        '
        '账套名称
        '
        Me.账套名称.Location = New System.Drawing.Point(83, 12)
        Me.账套名称.Name = "账套名称"
        Me.账套名称.Size = New System.Drawing.Size(200, 21)
        Me.账套名称.TabIndex = 1
        '
        '核算口径
        '
        Me.核算口径.AutoSize = True
        Me.核算口径.Location = New System.Drawing.Point(12, 42)
        Me.核算口径.Name = "核算口径"
        Me.核算口径.Size = New System.Drawing.Size(53, 12)
        Me.核算口径.TabIndex = 2
        Me.核算口径.Text = "核算口径"
        '
        '科目代码
        '
        Me.科目代码.Location = New System.Drawing.Point(83, 39)
        Me.科目代码.Name = "科目代码"
        Me.科目代码.Size = New System.Drawing.Size(200, 21)
        Me.科目代码.TabIndex = 3
        '
        '标签6
        '
        Me.标签6.AutoSize = True
        Me.标签6.Location = New System.Drawing.Point(12, 69)
        Me.标签6.Name = "标签6"
        Me.标签6.Size = New System.Drawing.Size(53, 12)
        Me.标签6.TabIndex = 4
        Me.标签6.Text = "期间开始"
        '
        '期间开始
        '
        Me.期间开始.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.期间开始.Location = New System.Drawing.Point(83, 66)
        Me.期间开始.Name = "期间开始"
        Me.期间开始.Size = New System.Drawing.Size(200, 21)
        Me.期间开始.TabIndex = 5
        '
        '标签7
        '
        Me.标签7.AutoSize = True
        Me.标签7.Location = New System.Drawing.Point(12, 96)
        Me.标签7.Name = "标签7"
        Me.标签7.Size = New System.Drawing.Size(53, 12)
        Me.标签7.TabIndex = 6
        Me.标签7.Text = "账簿格式"
        '
        '模板ID
        '
        Me.模板ID.DataSource = Me.期间设置表
        Me.模板ID.DisplayMember = "名称"
        Me.模板ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.模板ID.Location = New System.Drawing.Point(83, 93)
        Me.模板ID.Name = "模板ID"
        Me.模板ID.Size = New System.Drawing.Size(200, 20)
        Me.模板ID.TabIndex = 7
        Me.模板ID.ValueMember = "ID"
        '
        '小数点位数
        '
        Me.小数点位数.Location = New System.Drawing.Point(83, 120)
        Me.小数点位数.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.小数点位数.Name = "小数点位数"
        Me.小数点位数.Size = New System.Drawing.Size(60, 21)
        Me.小数点位数.TabIndex = 8
        Me.小数点位数.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(127, 150)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 9
        Me.OK_Button.Text = "确定"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(208, 150)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 10
        Me.Cancel_Button.Text = "取消"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        '账套属性窗口
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(295, 185)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.小数点位数)
        Me.Controls.Add(Me.模板ID)
        Me.Controls.Add(Me.标签7)
        Me.Controls.Add(Me.期间开始)
        Me.Controls.Add(Me.标签6)
        Me.Controls.Add(Me.科目代码)
        Me.Controls.Add(Me.核算口径)
        Me.Controls.Add(Me.账套名称)
        Me.Controls.Add(Me.标签1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "账套属性窗口"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "账套属性"
        CType(Me.好记账DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.期间设置表, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.小数点位数, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 好记账DataSet As System.Data.DataSet
    Friend WithEvents 期间设置表 As System.Data.DataTable
    Friend WithEvents 期间设置表ID As System.Data.DataColumn
    Friend WithEvents 期间设置表名称 As System.Data.DataColumn
    Friend WithEvents 标签1 As System.Windows.Forms.Label
    Friend WithEvents 账套名称 As System.Windows.Forms.TextBox
    Friend WithEvents 核算口径 As System.Windows.Forms.Label
    Friend WithEvents 科目代码 As System.Windows.Forms.TextBox
    Friend WithEvents 标签6 As System.Windows.Forms.Label
    Friend WithEvents 期间开始 As System.Windows.Forms.DateTimePicker
    Friend WithEvents 标签7 As System.Windows.Forms.Label
    Friend WithEvents 模板ID As System.Windows.Forms.ComboBox
    Friend WithEvents 小数点位数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
