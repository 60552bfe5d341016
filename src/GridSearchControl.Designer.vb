<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridSearchControl
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabelLeft = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GridView = New ExtendedGridView()
        Me.PageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借方金额颜色1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormattedTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.结转处理设置 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.贷方科目设置 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenFlagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenDetailColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.向后的手工录入的子目标识 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenNoteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenDebitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenRefColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenStateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenLabelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenTagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenOrderColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 21)
        Me.Panel1.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(140, 0)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(346, 21)
        Me.TextBox1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("宋体", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(117, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 19)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 19)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "单元格名称："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressBar, Me.ToolStripStatusLabelLeft, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 324)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(488, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ProgressBar
        '
        Me.ProgressBar.Name = "ToolStripProgressBar1"
        Me.ProgressBar.Size = New System.Drawing.Size(200, 16)
        Me.ProgressBar.Visible = False
        '
        'ToolStripStatusLabelLeft
        '
        Me.ToolStripStatusLabelLeft.Name = "ToolStripStatusLabelLeft"
        Me.ToolStripStatusLabelLeft.Size = New System.Drawing.Size(436, 17)
        Me.ToolStripStatusLabelLeft.Spring = True
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(35, 17)
        Me.ToolStripStatusLabel2.Text = "就绪"
        '
        'GridView
        '
        Me.GridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridView.SetLocked(False)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PageColumn, Me.NameColumn, Me.借方金额颜色1, Me.FormattedTotalColumn, Me.SourceColumn, Me.DescriptionColumn, Me.QuantityColumn, Me.结转处理设置, Me.HiddenIdColumn, Me.贷方科目设置, Me.HiddenFlagColumn, Me.HiddenDetailColumn, Me.向后的手工录入的子目标识, Me.HiddenNoteColumn})
        Me.GridView.DataSource = Nothing
        Me.GridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.GridView.Location = New System.Drawing.Point(0, 21)
        Me.GridView.Name = "DataGridView1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridView.RowHeadersWidth = 50
        Me.GridView.RowTemplate.Height = 23
        Me.GridView.Size = New System.Drawing.Size(488, 303)
        Me.GridView.TabIndex = 8
        '
        'PageColumn
        '
        Me.PageColumn.DataPropertyName = "ZLM"
        Me.PageColumn.HeaderText = "名称"
        Me.PageColumn.Name = "DataGridViewTextBoxColumn1"
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "SZ"
        Me.NameColumn.HeaderText = "设置"
        Me.NameColumn.Name = "按科目颜色设置"
        '
        '借方金额颜色1
        '
        Me.借方金额颜色1.DataPropertyName = "BBS"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.借方金额颜色1.DefaultCellStyle = DataGridViewCellStyle3
        Me.借方金额颜色1.HeaderText = "借方金额颜色"
        Me.借方金额颜色1.Name = "借方金额颜色1"
        '
        'FormattedTotalColumn
        '
        Me.FormattedTotalColumn.DataPropertyName = "BBD"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.FormattedTotalColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.FormattedTotalColumn.HeaderText = "贷方金额颜色"
        Me.FormattedTotalColumn.Name = "贷方金额颜色1"
        '
        'SourceColumn
        '
        Me.SourceColumn.DataPropertyName = "BC"
        Me.SourceColumn.HeaderText = "手工录入借方子目"
        Me.SourceColumn.Name = "手工录入借方子目"
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = "BZ"
        Me.DescriptionColumn.HeaderText = "手工录入贷方子目"
        Me.DescriptionColumn.Name = "手工录入贷方子目"
        '
        'QuantityColumn
        '
        Me.QuantityColumn.DataPropertyName = "BD"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.QuantityColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.QuantityColumn.HeaderText = "自动核算额颜色设置"
        Me.QuantityColumn.Name = "自动核算额颜色设置"
        '
        '结转处理设置
        '
        Me.结转处理设置.DataPropertyName = "XJJD"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.结转处理设置.DefaultCellStyle = DataGridViewCellStyle6
        Me.结转处理设置.HeaderText = "结转处理设置"
        Me.结转处理设置.Name = "结转处理设置"
        '
        'HiddenIdColumn
        '
        Me.HiddenIdColumn.DataPropertyName = "BF"
        Me.HiddenIdColumn.HeaderText = "借方科目设置"
        Me.HiddenIdColumn.Name = "借方科目设置"
        Me.HiddenIdColumn.Visible = False
        '
        '贷方科目设置
        '
        Me.贷方科目设置.DataPropertyName = "BG"
        Me.贷方科目设置.HeaderText = "贷方科目设置"
        Me.贷方科目设置.Name = "贷方科目设置"
        Me.贷方科目设置.Visible = False
        '
        'HiddenFlagColumn
        '
        Me.HiddenFlagColumn.DataPropertyName = "SBS"
        Me.HiddenFlagColumn.HeaderText = "向前的手工录入的子目标识"
        Me.HiddenFlagColumn.Name = "向前的手工录入的子目标识"
        Me.HiddenFlagColumn.Visible = False
        '
        'HiddenDetailColumn
        '
        Me.HiddenDetailColumn.DataPropertyName = "BSS"
        Me.HiddenDetailColumn.HeaderText = "银行的现金流量"
        Me.HiddenDetailColumn.Name = "银行的现金流量"
        Me.HiddenDetailColumn.Visible = False
        '
        '向后的手工录入的子目标识
        '
        Me.向后的手工录入的子目标识.DataPropertyName = "DEF"
        Me.向后的手工录入的子目标识.HeaderText = "向后的手工录入的子目标识"
        Me.向后的手工录入的子目标识.Name = "向后的手工录入的子目标识"
        Me.向后的手工录入的子目标识.Visible = False
        '
        'HiddenNoteColumn
        '
        Me.HiddenNoteColumn.DataPropertyName = "SSS"
        Me.HiddenNoteColumn.HeaderText = "研究分析处理设置"
        Me.HiddenNoteColumn.Name = "研究分析处理设置"
        Me.HiddenNoteColumn.Visible = False
        '
        'IndexColumn
        '
        Me.IndexColumn.DataPropertyName = "ZLM"
        Me.IndexColumn.HeaderText = "名称"
        Me.IndexColumn.Name = "DataGridViewTextBoxColumn21"
        '
        'LabelColumn
        '
        Me.LabelColumn.DataPropertyName = "SZ"
        Me.LabelColumn.HeaderText = "设置"
        Me.LabelColumn.Name = "DataGridViewTextBoxColumn22"
        '
        'TypeColumn
        '
        Me.TypeColumn.DataPropertyName = "BBS"
        Me.TypeColumn.HeaderText = "借方金额颜色"
        Me.TypeColumn.Name = "DataGridViewTextBoxColumn23"
        '
        'TimeColumn
        '
        Me.TimeColumn.DataPropertyName = "BBD"
        Me.TimeColumn.HeaderText = "贷方金额颜色"
        Me.TimeColumn.Name = "DataGridViewTextBoxColumn24"
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = "BC"
        Me.AmountColumn.HeaderText = "手工录入借方子目"
        Me.AmountColumn.Name = "DataGridViewTextBoxColumn25"
        '
        'CountColumn
        '
        Me.CountColumn.DataPropertyName = "BZ"
        Me.CountColumn.HeaderText = "手工录入贷方子目"
        Me.CountColumn.Name = "DataGridViewTextBoxColumn26"
        '
        'TotalColumn
        '
        Me.TotalColumn.DataPropertyName = "BD"
        Me.TotalColumn.HeaderText = "自动核算额颜色设置"
        Me.TotalColumn.Name = "科目代号"
        '
        'NoteColumn
        '
        Me.NoteColumn.DataPropertyName = "XJJD"
        Me.NoteColumn.HeaderText = "结转处理设置"
        Me.NoteColumn.Name = "NoteColumn"
        '
        'HiddenDebitColumn
        '
        Me.HiddenDebitColumn.DataPropertyName = "BF"
        Me.HiddenDebitColumn.HeaderText = "借方科目设置"
        Me.HiddenDebitColumn.Name = "HiddenDebitColumn"
        Me.HiddenDebitColumn.Visible = False
        '
        'HiddenRefColumn
        '
        Me.HiddenRefColumn.DataPropertyName = "BG"
        Me.HiddenRefColumn.HeaderText = "贷方科目设置"
        Me.HiddenRefColumn.Name = "HiddenRefColumn"
        Me.HiddenRefColumn.Visible = False
        '
        'HiddenStateColumn
        '
        Me.HiddenStateColumn.DataPropertyName = "SBS"
        Me.HiddenStateColumn.HeaderText = "向前的手工录入的子目标识"
        Me.HiddenStateColumn.Name = "HiddenStateColumn"
        Me.HiddenStateColumn.Visible = False
        '
        'HiddenLabelColumn
        '
        Me.HiddenLabelColumn.DataPropertyName = "BSS"
        Me.HiddenLabelColumn.HeaderText = "BSS"
        Me.HiddenLabelColumn.Name = "HiddenLabelColumn"
        Me.HiddenLabelColumn.Visible = False
        '
        'HiddenTagColumn
        '
        Me.HiddenTagColumn.DataPropertyName = "HiddenTag"
        Me.HiddenTagColumn.HeaderText = "HiddenTag"
        Me.HiddenTagColumn.Name = "HiddenTagColumn"
        Me.HiddenTagColumn.Visible = False
        '
        'HiddenOrderColumn
        '
        Me.HiddenOrderColumn.DataPropertyName = "SSS"
        Me.HiddenOrderColumn.HeaderText = "SSS"
        Me.HiddenOrderColumn.Name = "HiddenOrderColumn"
        Me.HiddenOrderColumn.Visible = False
        '
        'GridSearchControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "hb"
        Me.Size = New System.Drawing.Size(488, 346)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents TextBox1 As System.Windows.Forms.TextBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Private WithEvents ToolStripStatusLabelLeft As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GridView As ExtendedGridView
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents IndexColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenDebitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenRefColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenStateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenLabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenTagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenOrderColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借方金额颜色1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormattedTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 结转处理设置 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 贷方科目设置 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenFlagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenDetailColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 向后的手工录入的子目标识 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenNoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
