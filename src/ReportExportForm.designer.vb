<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportExportForm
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim labelEnglishName As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportExportForm))
        Me.年度选择框 = New System.Windows.Forms.GroupBox()
        Me.年度选择 = New System.Windows.Forms.NumericUpDown()
        Me.月数选择 = New System.Windows.Forms.NumericUpDown()
        Me.年 = New System.Windows.Forms.Label()
        Me.月 = New System.Windows.Forms.Label()
        Me.退出按钮 = New System.Windows.Forms.Button()
        Me.导入按钮 = New System.Windows.Forms.Button()
        Me.Status = New System.Windows.Forms.Label()
        Me.Titile = New System.Windows.Forms.Label()
        Me.账薄导入进度条 = New System.Windows.Forms.ProgressBar()
        labelEnglishName = New System.Windows.Forms.Label()
        Me.年度选择框.SuspendLayout()
        CType(Me.年度选择, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.月数选择, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labelEnglishName
        '
        labelEnglishName.AutoSize = True
        labelEnglishName.Location = New System.Drawing.Point(212, 22)
        labelEnglishName.Name = "labelEnglishName"
        labelEnglishName.Size = New System.Drawing.Size(17, 12)
        labelEnglishName.TabIndex = 19
        labelEnglishName.Text = "月"
        '
        '年度选择框
        '
        Me.年度选择框.Controls.Add(Me.年度选择)
        Me.年度选择框.Controls.Add(Me.月数选择)
        Me.年度选择框.Controls.Add(Me.年)
        Me.年度选择框.Controls.Add(labelEnglishName)
        Me.年度选择框.Location = New System.Drawing.Point(12, 12)
        Me.年度选择框.Name = "年度选择框"
        Me.年度选择框.Size = New System.Drawing.Size(260, 48)
        Me.年度选择框.TabIndex = 2
        Me.年度选择框.TabStop = False
        Me.年度选择框.Text = "选择日期"
        '
        '年度选择
        '
        Me.年度选择.Location = New System.Drawing.Point(90, 17)
        Me.年度选择.Maximum = New Decimal(New Integer() {2099, 0, 0, 0})
        Me.年度选择.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.年度选择.Name = "年度选择"
        Me.年度选择.Size = New System.Drawing.Size(49, 21)
        Me.年度选择.TabIndex = 22
        Me.年度选择.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.年度选择.Value = New Decimal(New Integer() {2016, 0, 0, 0})
        '
        '月数选择
        '
        Me.月数选择.Location = New System.Drawing.Point(171, 17)
        Me.月数选择.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.月数选择.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.月数选择.Name = "月数选择"
        Me.月数选择.Size = New System.Drawing.Size(39, 21)
        Me.月数选择.TabIndex = 21
        Me.月数选择.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.月数选择.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        '年
        '
        Me.年.AutoSize = True
        Me.年.Location = New System.Drawing.Point(142, 22)
        Me.年.Name = "年"
        Me.年.Size = New System.Drawing.Size(17, 12)
        Me.年.TabIndex = 20
        Me.年.Text = "年"
        '
        '月
        '
        Me.月.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.月.Location = New System.Drawing.Point(0, 214)
        Me.月.Name = "月"
        Me.月.Size = New System.Drawing.Size(284, 2)
        Me.月.TabIndex = 28
        Me.月.Text = "月"
        '
        '退出按钮
        '
        Me.退出按钮.Location = New System.Drawing.Point(154, 226)
        Me.退出按钮.Name = "退出按钮"
        Me.退出按钮.Size = New System.Drawing.Size(82, 24)
        Me.退出按钮.TabIndex = 27
        Me.退出按钮.Text = "退出"
        Me.退出按钮.UseVisualStyleBackColor = True
        '
        '导入按钮
        '
        Me.导入按钮.Location = New System.Drawing.Point(66, 226)
        Me.导入按钮.Name = "导入按钮"
        Me.导入按钮.Size = New System.Drawing.Size(82, 24)
        Me.导入按钮.TabIndex = 26
        Me.导入按钮.Text = "开始导入..."
        Me.导入按钮.UseVisualStyleBackColor = True
        '
        'Status
        '
        Me.Status.Location = New System.Drawing.Point(15, 88)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(257, 113)
        Me.Status.TabIndex = 29
        Me.Status.Text = "我自己 单店价格3"
        '
        'Titile
        '
        Me.Titile.AutoSize = True
        Me.Titile.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Titile.Location = New System.Drawing.Point(12, 67)
        Me.Titile.Name = "Titile"
        Me.Titile.Size = New System.Drawing.Size(149, 12)
        Me.Titile.TabIndex = 30
        Me.Titile.Text = "正在返回相应数据....."
        '
        '账薄导入进度条
        '
        Me.账薄导入进度条.Location = New System.Drawing.Point(0, 205)
        Me.账薄导入进度条.Minimum = 1
        Me.账薄导入进度条.Name = "账薄导入进度条"
        Me.账薄导入进度条.Size = New System.Drawing.Size(285, 10)
        Me.账薄导入进度条.Step = 1
        Me.账薄导入进度条.TabIndex = 31
        Me.账薄导入进度条.Value = 1
        Me.账薄导入进度条.Visible = False
        '
        'ReportExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.账薄导入进度条)
        Me.Controls.Add(Me.Titile)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.月)
        Me.Controls.Add(Me.退出按钮)
        Me.Controls.Add(Me.导入按钮)
        Me.Controls.Add(Me.年度选择框)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "账薄导入进度窗口"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "账薄导入进度"
        Me.年度选择框.ResumeLayout(False)
        Me.年度选择框.PerformLayout()
        CType(Me.年度选择, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.月数选择, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 年度选择框 As System.Windows.Forms.GroupBox
    Friend WithEvents 年度选择 As System.Windows.Forms.NumericUpDown
    Friend WithEvents 月数选择 As System.Windows.Forms.NumericUpDown
    Friend WithEvents 年 As System.Windows.Forms.Label
    Friend WithEvents 月 As System.Windows.Forms.Label
    Friend WithEvents 退出按钮 As System.Windows.Forms.Button
    Friend WithEvents 导入按钮 As System.Windows.Forms.Button
    Friend WithEvents Status As System.Windows.Forms.Label
    Friend WithEvents Titile As System.Windows.Forms.Label
    Friend WithEvents 账薄导入进度条 As System.Windows.Forms.ProgressBar
End Class
