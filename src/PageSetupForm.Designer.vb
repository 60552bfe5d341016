<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageSetupForm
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
    '请不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PageSetupForm))
        Me.TopMarginBox = New System.Windows.Forms.TextBox()
        Me.TopMarginLabel = New System.Windows.Forms.Label()
        Me.TopMarginUnitLabel = New System.Windows.Forms.Label()
        Me.BottomMarginUnitLabel = New System.Windows.Forms.Label()
        Me.BottomMarginLabel = New System.Windows.Forms.Label()
        Me.BottomMarginBox = New System.Windows.Forms.TextBox()
        Me.RightMarginUnitLabel = New System.Windows.Forms.Label()
        Me.RightMarginLabel = New System.Windows.Forms.Label()
        Me.RightMarginBox = New System.Windows.Forms.TextBox()
        Me.LeftMarginUnitLabel = New System.Windows.Forms.Label()
        Me.LeftMarginLabel = New System.Windows.Forms.Label()
        Me.LeftMarginBox = New System.Windows.Forms.TextBox()
        Me.PaperWidthLabel = New System.Windows.Forms.Label()
        Me.PaperWidthBox = New System.Windows.Forms.TextBox()
        Me.PaperHeightLabel = New System.Windows.Forms.Label()
        Me.PaperHeightBox = New System.Windows.Forms.TextBox()
        Me.PaperHeightUnitLabel = New System.Windows.Forms.Label()
        Me.PaperWidthUnitLabel = New System.Windows.Forms.Label()
        Me.MarginsGroup = New System.Windows.Forms.GroupBox()
        Me.PaperSizeGroup = New System.Windows.Forms.GroupBox()
        Me.CustomSizeRadio = New System.Windows.Forms.RadioButton()
        Me.PresetSizeRadio = New System.Windows.Forms.RadioButton()
        Me.PaperSizeLabel = New System.Windows.Forms.Label()
        Me.PaperSizeCaptionLabel = New System.Windows.Forms.Label()
        Me.PaperSizeComboBox = New System.Windows.Forms.ComboBox()
        Me.PaperGroup = New System.Windows.Forms.GroupBox()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.ResetMarginsButton = New System.Windows.Forms.Button()
        Me.ResetAllButton = New System.Windows.Forms.Button()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.HeaderFooterGroup = New System.Windows.Forms.GroupBox()
        Me.HeaderUnitLabel = New System.Windows.Forms.Label()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.HeaderMarginBox = New System.Windows.Forms.TextBox()
        Me.FooterUnitLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.FooterMarginBox = New System.Windows.Forms.TextBox()
        Me.ActionsGroup = New System.Windows.Forms.GroupBox()
        Me.SeparatorLabel = New System.Windows.Forms.Label()
        Me.LeftColumnBox = New System.Windows.Forms.TextBox()
        Me.LeftColumnLabel = New System.Windows.Forms.Label()
        Me.MiddleColumnBox = New System.Windows.Forms.TextBox()
        Me.MiddleColumnLabel = New System.Windows.Forms.Label()
        Me.RightColumnBox = New System.Windows.Forms.TextBox()
        Me.RightColumnLabel = New System.Windows.Forms.Label()
        Me.ScaleGroup = New System.Windows.Forms.GroupBox()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.ImportPathBox = New System.Windows.Forms.TextBox()
        Me.CustomMarginsRadio = New System.Windows.Forms.RadioButton()
        Me.DefaultMarginsRadio = New System.Windows.Forms.RadioButton()
        Me.SettingsPageGroup = New System.Windows.Forms.GroupBox()
        Me.OffsetsGroup = New System.Windows.Forms.GroupBox()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.PageTab = New System.Windows.Forms.TabPage()
        Me.ApplyToAllCheck = New System.Windows.Forms.CheckBox()
        Me.ImportTab = New System.Windows.Forms.TabPage()
        Me.CopiesLabel = New System.Windows.Forms.Label()
        Me.CopiesBox = New System.Windows.Forms.NumericUpDown()
        Me.MarginsGroup.SuspendLayout()
        Me.PaperSizeGroup.SuspendLayout()
        Me.PaperGroup.SuspendLayout()
        Me.BottomPanel.SuspendLayout()
        Me.HeaderFooterGroup.SuspendLayout()
        Me.ActionsGroup.SuspendLayout()
        Me.ScaleGroup.SuspendLayout()
        Me.SettingsPageGroup.SuspendLayout()
        Me.OffsetsGroup.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.PageTab.SuspendLayout()
        Me.ImportTab.SuspendLayout()
        CType(Me.CopiesBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TopMarginBox
        '
        Me.TopMarginBox.Location = New System.Drawing.Point(135, 22)
        Me.TopMarginBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TopMarginBox.Name = "TopMarginBox"
        Me.TopMarginBox.Size = New System.Drawing.Size(97, 28)
        Me.TopMarginBox.TabIndex = 2
        Me.TopMarginBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TopMarginLabel
        '
        Me.TopMarginLabel.AutoSize = True
        Me.TopMarginLabel.Location = New System.Drawing.Point(46, 30)
        Me.TopMarginLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TopMarginLabel.Name = "TopMarginLabel"
        Me.TopMarginLabel.Size = New System.Drawing.Size(80, 18)
        Me.TopMarginLabel.TabIndex = 3
        Me.TopMarginLabel.Text = "上边距(cm)"
        '
        'TopMarginUnitLabel
        '
        Me.TopMarginUnitLabel.AutoSize = True
        Me.TopMarginUnitLabel.Location = New System.Drawing.Point(238, 27)
        Me.TopMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TopMarginUnitLabel.Name = "TopMarginUnitLabel"
        Me.TopMarginUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.TopMarginUnitLabel.TabIndex = 4
        Me.TopMarginUnitLabel.Text = "(&R)"
        '
        'BottomMarginUnitLabel
        '
        Me.BottomMarginUnitLabel.AutoSize = True
        Me.BottomMarginUnitLabel.Location = New System.Drawing.Point(238, 66)
        Me.BottomMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BottomMarginUnitLabel.Name = "BottomMarginUnitLabel"
        Me.BottomMarginUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.BottomMarginUnitLabel.TabIndex = 7
        Me.BottomMarginUnitLabel.Text = "(&R)"
        '
        'BottomMarginLabel
        '
        Me.BottomMarginLabel.AutoSize = True
        Me.BottomMarginLabel.Location = New System.Drawing.Point(46, 69)
        Me.BottomMarginLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BottomMarginLabel.Name = "BottomMarginLabel"
        Me.BottomMarginLabel.Size = New System.Drawing.Size(80, 18)
        Me.BottomMarginLabel.TabIndex = 6
        Me.BottomMarginLabel.Text = "下边距(cm)"
        '
        'BottomMarginBox
        '
        Me.BottomMarginBox.Location = New System.Drawing.Point(135, 62)
        Me.BottomMarginBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BottomMarginBox.Name = "BottomMarginBox"
        Me.BottomMarginBox.Size = New System.Drawing.Size(97, 28)
        Me.BottomMarginBox.TabIndex = 5
        Me.BottomMarginBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RightMarginUnitLabel
        '
        Me.RightMarginUnitLabel.AutoSize = True
        Me.RightMarginUnitLabel.Location = New System.Drawing.Point(464, 27)
        Me.RightMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RightMarginUnitLabel.Name = "RightMarginUnitLabel"
        Me.RightMarginUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.RightMarginUnitLabel.TabIndex = 10
        Me.RightMarginUnitLabel.Text = "(&R)"
        '
        'RightMarginLabel
        '
        Me.RightMarginLabel.AutoSize = True
        Me.RightMarginLabel.Location = New System.Drawing.Point(272, 30)
        Me.RightMarginLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RightMarginLabel.Name = "RightMarginLabel"
        Me.RightMarginLabel.Size = New System.Drawing.Size(80, 18)
        Me.RightMarginLabel.TabIndex = 9
        Me.RightMarginLabel.Text = "左边距(cm)"
        '
        'RightMarginBox
        '
        Me.RightMarginBox.Location = New System.Drawing.Point(360, 22)
        Me.RightMarginBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RightMarginBox.Name = "RightMarginBox"
        Me.RightMarginBox.Size = New System.Drawing.Size(97, 28)
        Me.RightMarginBox.TabIndex = 8
        Me.RightMarginBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LeftMarginUnitLabel
        '
        Me.LeftMarginUnitLabel.AutoSize = True
        Me.LeftMarginUnitLabel.Location = New System.Drawing.Point(464, 66)
        Me.LeftMarginUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LeftMarginUnitLabel.Name = "LeftMarginUnitLabel"
        Me.LeftMarginUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.LeftMarginUnitLabel.TabIndex = 13
        Me.LeftMarginUnitLabel.Text = "(&R)"
        '
        'LeftMarginLabel
        '
        Me.LeftMarginLabel.AutoSize = True
        Me.LeftMarginLabel.Location = New System.Drawing.Point(272, 69)
        Me.LeftMarginLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LeftMarginLabel.Name = "LeftMarginLabel"
        Me.LeftMarginLabel.Size = New System.Drawing.Size(80, 18)
        Me.LeftMarginLabel.TabIndex = 12
        Me.LeftMarginLabel.Text = "右边距(cm)"
        '
        'LeftMarginBox
        '
        Me.LeftMarginBox.Location = New System.Drawing.Point(360, 62)
        Me.LeftMarginBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LeftMarginBox.Name = "LeftMarginBox"
        Me.LeftMarginBox.Size = New System.Drawing.Size(97, 28)
        Me.LeftMarginBox.TabIndex = 11
        Me.LeftMarginBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaperWidthLabel
        '
        Me.PaperWidthLabel.AutoSize = True
        Me.PaperWidthLabel.Location = New System.Drawing.Point(276, 104)
        Me.PaperWidthLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperWidthLabel.Name = "PaperWidthLabel"
        Me.PaperWidthLabel.Size = New System.Drawing.Size(80, 18)
        Me.PaperWidthLabel.TabIndex = 17
        Me.PaperWidthLabel.Text = "(右)页眉(cm)"
        '
        'PaperWidthBox
        '
        Me.PaperWidthBox.Location = New System.Drawing.Point(360, 96)
        Me.PaperWidthBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperWidthBox.Name = "PaperWidthBox"
        Me.PaperWidthBox.Size = New System.Drawing.Size(97, 28)
        Me.PaperWidthBox.TabIndex = 16
        Me.PaperWidthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaperHeightLabel
        '
        Me.PaperHeightLabel.AutoSize = True
        Me.PaperHeightLabel.Location = New System.Drawing.Point(46, 104)
        Me.PaperHeightLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperHeightLabel.Name = "PaperHeightLabel"
        Me.PaperHeightLabel.Size = New System.Drawing.Size(80, 18)
        Me.PaperHeightLabel.TabIndex = 15
        Me.PaperHeightLabel.Text = "(左)页眉(cm)"
        '
        'PaperHeightBox
        '
        Me.PaperHeightBox.Location = New System.Drawing.Point(135, 96)
        Me.PaperHeightBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperHeightBox.Name = "PaperHeightBox"
        Me.PaperHeightBox.Size = New System.Drawing.Size(97, 28)
        Me.PaperHeightBox.TabIndex = 14
        Me.PaperHeightBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaperHeightUnitLabel
        '
        Me.PaperHeightUnitLabel.AutoSize = True
        Me.PaperHeightUnitLabel.Location = New System.Drawing.Point(464, 104)
        Me.PaperHeightUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperHeightUnitLabel.Name = "PaperHeightUnitLabel"
        Me.PaperHeightUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.PaperHeightUnitLabel.TabIndex = 19
        Me.PaperHeightUnitLabel.Text = "(&R)"
        '
        'PaperWidthUnitLabel
        '
        Me.PaperWidthUnitLabel.AutoSize = True
        Me.PaperWidthUnitLabel.Location = New System.Drawing.Point(238, 104)
        Me.PaperWidthUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperWidthUnitLabel.Name = "PaperWidthUnitLabel"
        Me.PaperWidthUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.PaperWidthUnitLabel.TabIndex = 18
        Me.PaperWidthUnitLabel.Text = "(&R)"
        '
        'MarginsGroup
        '
        Me.MarginsGroup.Controls.Add(Me.PaperSizeGroup)
        Me.MarginsGroup.Controls.Add(Me.PaperSizeLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperSizeCaptionLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperSizeComboBox)
        Me.MarginsGroup.Controls.Add(Me.PaperHeightBox)
        Me.MarginsGroup.Controls.Add(Me.PaperHeightUnitLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperHeightLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperWidthLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperWidthUnitLabel)
        Me.MarginsGroup.Controls.Add(Me.PaperWidthBox)
        Me.MarginsGroup.Location = New System.Drawing.Point(22, 182)
        Me.MarginsGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MarginsGroup.Name = "MarginsGroup"
        Me.MarginsGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MarginsGroup.Size = New System.Drawing.Size(525, 150)
        Me.MarginsGroup.TabIndex = 20
        Me.MarginsGroup.TabStop = False
        Me.MarginsGroup.Text = "指定页脚距离"
        '
        'PaperSizeGroup
        '
        Me.PaperSizeGroup.Controls.Add(Me.CustomSizeRadio)
        Me.PaperSizeGroup.Controls.Add(Me.PresetSizeRadio)
        Me.PaperSizeGroup.Location = New System.Drawing.Point(339, 46)
        Me.PaperSizeGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperSizeGroup.Name = "PaperSizeGroup"
        Me.PaperSizeGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperSizeGroup.Size = New System.Drawing.Size(160, 44)
        Me.PaperSizeGroup.TabIndex = 24
        Me.PaperSizeGroup.TabStop = False
        '
        'CustomSizeRadio
        '
        Me.CustomSizeRadio.AutoSize = True
        Me.CustomSizeRadio.Location = New System.Drawing.Point(84, 16)
        Me.CustomSizeRadio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CustomSizeRadio.Name = "CustomSizeRadio"
        Me.CustomSizeRadio.Size = New System.Drawing.Size(69, 22)
        Me.CustomSizeRadio.TabIndex = 22
        Me.CustomSizeRadio.TabStop = True
        Me.CustomSizeRadio.Text = "竖向"
        Me.CustomSizeRadio.UseVisualStyleBackColor = True
        '
        'PresetSizeRadio
        '
        Me.PresetSizeRadio.AutoSize = True
        Me.PresetSizeRadio.Checked = True
        Me.PresetSizeRadio.Location = New System.Drawing.Point(6, 16)
        Me.PresetSizeRadio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PresetSizeRadio.Name = "PresetSizeRadio"
        Me.PresetSizeRadio.Size = New System.Drawing.Size(69, 22)
        Me.PresetSizeRadio.TabIndex = 23
        Me.PresetSizeRadio.TabStop = True
        Me.PresetSizeRadio.Text = "横向"
        Me.PresetSizeRadio.UseVisualStyleBackColor = True
        '
        'PaperSizeLabel
        '
        Me.PaperSizeLabel.AutoSize = True
        Me.PaperSizeLabel.Location = New System.Drawing.Point(46, 26)
        Me.PaperSizeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperSizeLabel.Name = "PaperSizeLabel"
        Me.PaperSizeLabel.Size = New System.Drawing.Size(71, 18)
        Me.PaperSizeLabel.TabIndex = 0
        Me.PaperSizeLabel.Text = "PaperSizeLabel"
        '
        'PaperSizeCaptionLabel
        '
        Me.PaperSizeCaptionLabel.AutoSize = True
        Me.PaperSizeCaptionLabel.Location = New System.Drawing.Point(10, 63)
        Me.PaperSizeCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PaperSizeCaptionLabel.Name = "PaperSizeCaptionLabel"
        Me.PaperSizeCaptionLabel.Size = New System.Drawing.Size(116, 18)
        Me.PaperSizeCaptionLabel.TabIndex = 21
        Me.PaperSizeCaptionLabel.Text = "纸张 大小(A)="
        '
        'PaperSizeComboBox
        '
        Me.PaperSizeComboBox.FormattingEnabled = True
        Me.PaperSizeComboBox.Location = New System.Drawing.Point(135, 58)
        Me.PaperSizeComboBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperSizeComboBox.Name = "PaperSizeComboBox"
        Me.PaperSizeComboBox.Size = New System.Drawing.Size(184, 26)
        Me.PaperSizeComboBox.TabIndex = 20
        '
        'PaperGroup
        '
        Me.PaperGroup.Controls.Add(Me.TopMarginUnitLabel)
        Me.PaperGroup.Controls.Add(Me.TopMarginBox)
        Me.PaperGroup.Controls.Add(Me.LeftMarginUnitLabel)
        Me.PaperGroup.Controls.Add(Me.TopMarginLabel)
        Me.PaperGroup.Controls.Add(Me.LeftMarginLabel)
        Me.PaperGroup.Controls.Add(Me.BottomMarginBox)
        Me.PaperGroup.Controls.Add(Me.LeftMarginBox)
        Me.PaperGroup.Controls.Add(Me.BottomMarginLabel)
        Me.PaperGroup.Controls.Add(Me.RightMarginUnitLabel)
        Me.PaperGroup.Controls.Add(Me.BottomMarginUnitLabel)
        Me.PaperGroup.Controls.Add(Me.RightMarginLabel)
        Me.PaperGroup.Controls.Add(Me.RightMarginBox)
        Me.PaperGroup.Location = New System.Drawing.Point(22, 346)
        Me.PaperGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperGroup.Name = "PaperGroup"
        Me.PaperGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PaperGroup.Size = New System.Drawing.Size(525, 106)
        Me.PaperGroup.TabIndex = 21
        Me.PaperGroup.TabStop = False
        Me.PaperGroup.Text = "指定页边距"
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.SystemColors.Control
        Me.BottomPanel.Controls.Add(Me.CancelButton)
        Me.BottomPanel.Controls.Add(Me.OkButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 604)
        Me.BottomPanel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(603, 52)
        Me.BottomPanel.TabIndex = 22
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(465, 9)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(100, 32)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "取消"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(342, 9)
        Me.OkButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(100, 32)
        Me.OkButton.TabIndex = 0
        Me.OkButton.Text = "确定"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'ResetMarginsButton
        '
        Me.ResetMarginsButton.Location = New System.Drawing.Point(316, 28)
        Me.ResetMarginsButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ResetMarginsButton.Name = "ResetMarginsButton"
        Me.ResetMarginsButton.Size = New System.Drawing.Size(213, 32)
        Me.ResetMarginsButton.TabIndex = 3
        Me.ResetMarginsButton.Text = "恢复默认(含页眉页脚)"
        Me.ResetMarginsButton.UseVisualStyleBackColor = True
        '
        'ResetAllButton
        '
        Me.ResetAllButton.Location = New System.Drawing.Point(50, 28)
        Me.ResetAllButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ResetAllButton.Name = "ResetAllButton"
        Me.ResetAllButton.Size = New System.Drawing.Size(213, 32)
        Me.ResetAllButton.TabIndex = 2
        Me.ResetAllButton.Text = "恢复默认(无页眉页脚)"
        Me.ResetAllButton.UseVisualStyleBackColor = True
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoteLabel.Location = New System.Drawing.Point(36, 39)
        Me.NoteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(404, 18)
        Me.NoteLabel.TabIndex = 23
        Me.NoteLabel.Text = "默认打印机配置应在单据打印之前进行，单据打印时将严格按这里配置的纸张打印。"
        '
        'HeaderFooterGroup
        '
        Me.HeaderFooterGroup.Controls.Add(Me.HeaderUnitLabel)
        Me.HeaderFooterGroup.Controls.Add(Me.HeaderLabel)
        Me.HeaderFooterGroup.Controls.Add(Me.HeaderMarginBox)
        Me.HeaderFooterGroup.Controls.Add(Me.FooterUnitLabel)
        Me.HeaderFooterGroup.Controls.Add(Me.FooterLabel)
        Me.HeaderFooterGroup.Controls.Add(Me.FooterMarginBox)
        Me.HeaderFooterGroup.Location = New System.Drawing.Point(22, 86)
        Me.HeaderFooterGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HeaderFooterGroup.Name = "HeaderFooterGroup"
        Me.HeaderFooterGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HeaderFooterGroup.Size = New System.Drawing.Size(525, 75)
        Me.HeaderFooterGroup.TabIndex = 25
        Me.HeaderFooterGroup.TabStop = False
        Me.HeaderFooterGroup.Text = "页眉与页脚"
        '
        'HeaderUnitLabel
        '
        Me.HeaderUnitLabel.AutoSize = True
        Me.HeaderUnitLabel.Location = New System.Drawing.Point(464, 33)
        Me.HeaderUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HeaderUnitLabel.Name = "HeaderUnitLabel"
        Me.HeaderUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.HeaderUnitLabel.TabIndex = 16
        Me.HeaderUnitLabel.Text = "(&R)"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(272, 36)
        Me.HeaderLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(80, 18)
        Me.HeaderLabel.TabIndex = 15
        Me.HeaderLabel.Text = "右边距(cm)"
        '
        'HeaderMarginBox
        '
        Me.HeaderMarginBox.Location = New System.Drawing.Point(360, 28)
        Me.HeaderMarginBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.HeaderMarginBox.Name = "HeaderMarginBox"
        Me.HeaderMarginBox.Size = New System.Drawing.Size(97, 28)
        Me.HeaderMarginBox.TabIndex = 14
        Me.HeaderMarginBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FooterUnitLabel
        '
        Me.FooterUnitLabel.AutoSize = True
        Me.FooterUnitLabel.Location = New System.Drawing.Point(238, 33)
        Me.FooterUnitLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FooterUnitLabel.Name = "FooterUnitLabel"
        Me.FooterUnitLabel.Size = New System.Drawing.Size(26, 18)
        Me.FooterUnitLabel.TabIndex = 13
        Me.FooterUnitLabel.Text = "(&R)"
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Location = New System.Drawing.Point(46, 36)
        Me.FooterLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(80, 18)
        Me.FooterLabel.TabIndex = 12
        Me.FooterLabel.Text = "左边距(cm)"
        '
        'FooterMarginBox
        '
        Me.FooterMarginBox.Location = New System.Drawing.Point(135, 28)
        Me.FooterMarginBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FooterMarginBox.Name = "FooterMarginBox"
        Me.FooterMarginBox.Size = New System.Drawing.Size(97, 28)
        Me.FooterMarginBox.TabIndex = 11
        Me.FooterMarginBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ActionsGroup
        '
        Me.ActionsGroup.Controls.Add(Me.ResetMarginsButton)
        Me.ActionsGroup.Controls.Add(Me.ResetAllButton)
        Me.ActionsGroup.Location = New System.Drawing.Point(9, 9)
        Me.ActionsGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ActionsGroup.Name = "ActionsGroup"
        Me.ActionsGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ActionsGroup.Size = New System.Drawing.Size(572, 72)
        Me.ActionsGroup.TabIndex = 26
        Me.ActionsGroup.TabStop = False
        Me.ActionsGroup.Text = "默认值"
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SeparatorLabel.Location = New System.Drawing.Point(0, 681)
        Me.SeparatorLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SeparatorLabel.Name = "SeparatorLabel"
        Me.SeparatorLabel.Size = New System.Drawing.Size(604, 3)
        Me.SeparatorLabel.TabIndex = 27
        Me.SeparatorLabel.Text = "SeparatorLabel"
        '
        'LeftColumnBox
        '
        Me.LeftColumnBox.Location = New System.Drawing.Point(111, 36)
        Me.LeftColumnBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LeftColumnBox.Name = "LeftColumnBox"
        Me.LeftColumnBox.Size = New System.Drawing.Size(78, 28)
        Me.LeftColumnBox.TabIndex = 28
        Me.LeftColumnBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LeftColumnLabel
        '
        Me.LeftColumnLabel.AutoSize = True
        Me.LeftColumnLabel.Location = New System.Drawing.Point(44, 42)
        Me.LeftColumnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LeftColumnLabel.Name = "LeftColumnLabel"
        Me.LeftColumnLabel.Size = New System.Drawing.Size(62, 18)
        Me.LeftColumnLabel.TabIndex = 29
        Me.LeftColumnLabel.Text = "左(cm)"
        '
        'MiddleColumnBox
        '
        Me.MiddleColumnBox.Location = New System.Drawing.Point(294, 36)
        Me.MiddleColumnBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MiddleColumnBox.Name = "MiddleColumnBox"
        Me.MiddleColumnBox.Size = New System.Drawing.Size(78, 28)
        Me.MiddleColumnBox.TabIndex = 30
        Me.MiddleColumnBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MiddleColumnLabel
        '
        Me.MiddleColumnLabel.AutoSize = True
        Me.MiddleColumnLabel.Location = New System.Drawing.Point(226, 44)
        Me.MiddleColumnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MiddleColumnLabel.Name = "MiddleColumnLabel"
        Me.MiddleColumnLabel.Size = New System.Drawing.Size(62, 18)
        Me.MiddleColumnLabel.TabIndex = 31
        Me.MiddleColumnLabel.Text = "中(cm)"
        '
        'RightColumnBox
        '
        Me.RightColumnBox.Location = New System.Drawing.Point(468, 36)
        Me.RightColumnBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RightColumnBox.Name = "RightColumnBox"
        Me.RightColumnBox.Size = New System.Drawing.Size(78, 28)
        Me.RightColumnBox.TabIndex = 32
        Me.RightColumnBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RightColumnLabel
        '
        Me.RightColumnLabel.AutoSize = True
        Me.RightColumnLabel.Location = New System.Drawing.Point(400, 44)
        Me.RightColumnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RightColumnLabel.Name = "RightColumnLabel"
        Me.RightColumnLabel.Size = New System.Drawing.Size(62, 18)
        Me.RightColumnLabel.TabIndex = 33
        Me.RightColumnLabel.Text = "右(cm)"
        '
        'ScaleGroup
        '
        Me.ScaleGroup.Controls.Add(Me.ExportButton)
        Me.ScaleGroup.Controls.Add(Me.BrowseButton)
        Me.ScaleGroup.Controls.Add(Me.ImportPathBox)
        Me.ScaleGroup.Controls.Add(Me.CustomMarginsRadio)
        Me.ScaleGroup.Controls.Add(Me.DefaultMarginsRadio)
        Me.ScaleGroup.Location = New System.Drawing.Point(9, 22)
        Me.ScaleGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ScaleGroup.Name = "ScaleGroup"
        Me.ScaleGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ScaleGroup.Size = New System.Drawing.Size(572, 141)
        Me.ScaleGroup.TabIndex = 34
        Me.ScaleGroup.TabStop = False
        Me.ScaleGroup.Text = "每张打印多份"
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(170, 33)
        Me.ExportButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(320, 36)
        Me.ExportButton.TabIndex = 4
        Me.ExportButton.Text = "导出当前配置(&E)"
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'BrowseButton
        '
        Me.BrowseButton.Enabled = False
        Me.BrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BrowseButton.Location = New System.Drawing.Point(501, 87)
        Me.BrowseButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(50, 30)
        Me.BrowseButton.TabIndex = 3
        Me.BrowseButton.Text = "..."
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'ImportPathBox
        '
        Me.ImportPathBox.Enabled = False
        Me.ImportPathBox.Location = New System.Drawing.Point(170, 87)
        Me.ImportPathBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ImportPathBox.Name = "ImportPathBox"
        Me.ImportPathBox.Size = New System.Drawing.Size(318, 28)
        Me.ImportPathBox.TabIndex = 2
        '
        'CustomMarginsRadio
        '
        Me.CustomMarginsRadio.AutoSize = True
        Me.CustomMarginsRadio.Checked = True
        Me.CustomMarginsRadio.Location = New System.Drawing.Point(24, 39)
        Me.CustomMarginsRadio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CustomMarginsRadio.Name = "CustomMarginsRadio"
        Me.CustomMarginsRadio.Size = New System.Drawing.Size(105, 22)
        Me.CustomMarginsRadio.TabIndex = 0
        Me.CustomMarginsRadio.TabStop = True
        Me.CustomMarginsRadio.Text = "固定文字(&F)"
        Me.CustomMarginsRadio.UseVisualStyleBackColor = True
        '
        'DefaultMarginsRadio
        '
        Me.DefaultMarginsRadio.AutoSize = True
        Me.DefaultMarginsRadio.Location = New System.Drawing.Point(24, 90)
        Me.DefaultMarginsRadio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DefaultMarginsRadio.Name = "DefaultMarginsRadio"
        Me.DefaultMarginsRadio.Size = New System.Drawing.Size(123, 22)
        Me.DefaultMarginsRadio.TabIndex = 1
        Me.DefaultMarginsRadio.Text = "打印日期(&P)"
        Me.DefaultMarginsRadio.UseVisualStyleBackColor = True
        '
        'SettingsPageGroup
        '
        Me.SettingsPageGroup.Controls.Add(Me.NoteLabel)
        Me.SettingsPageGroup.Controls.Add(Me.HeaderFooterGroup)
        Me.SettingsPageGroup.Controls.Add(Me.MarginsGroup)
        Me.SettingsPageGroup.Controls.Add(Me.PaperGroup)
        Me.SettingsPageGroup.Location = New System.Drawing.Point(9, 90)
        Me.SettingsPageGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SettingsPageGroup.Name = "SettingsPageGroup"
        Me.SettingsPageGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SettingsPageGroup.Size = New System.Drawing.Size(572, 466)
        Me.SettingsPageGroup.TabIndex = 2
        Me.SettingsPageGroup.TabStop = False
        Me.SettingsPageGroup.Text = "左上部分"
        '
        'OffsetsGroup
        '
        Me.OffsetsGroup.Controls.Add(Me.RightColumnBox)
        Me.OffsetsGroup.Controls.Add(Me.LeftColumnLabel)
        Me.OffsetsGroup.Controls.Add(Me.LeftColumnBox)
        Me.OffsetsGroup.Controls.Add(Me.MiddleColumnLabel)
        Me.OffsetsGroup.Controls.Add(Me.RightColumnLabel)
        Me.OffsetsGroup.Controls.Add(Me.MiddleColumnBox)
        Me.OffsetsGroup.Location = New System.Drawing.Point(9, 183)
        Me.OffsetsGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OffsetsGroup.Name = "OffsetsGroup"
        Me.OffsetsGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OffsetsGroup.Size = New System.Drawing.Size(572, 93)
        Me.OffsetsGroup.TabIndex = 34
        Me.OffsetsGroup.TabStop = False
        Me.OffsetsGroup.Text = "页眉"
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.PageTab)
        Me.MainTabs.Controls.Add(Me.ImportTab)
        Me.MainTabs.Location = New System.Drawing.Point(0, 0)
        Me.MainTabs.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(604, 604)
        Me.MainTabs.TabIndex = 35
        '
        'PageTab
        '
        Me.PageTab.Controls.Add(Me.CopiesBox)
        Me.PageTab.Controls.Add(Me.CopiesLabel)
        Me.PageTab.Controls.Add(Me.ApplyToAllCheck)
        Me.PageTab.Controls.Add(Me.OffsetsGroup)
        Me.PageTab.Controls.Add(Me.ScaleGroup)
        Me.PageTab.Location = New System.Drawing.Point(4, 28)
        Me.PageTab.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PageTab.Name = "PageTab"
        Me.PageTab.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PageTab.Size = New System.Drawing.Size(596, 572)
        Me.PageTab.TabIndex = 0
        Me.PageTab.Text = "打印页用纸"
        Me.PageTab.UseVisualStyleBackColor = True
        '
        'ApplyToAllCheck
        '
        Me.ApplyToAllCheck.AutoSize = True
        Me.ApplyToAllCheck.Checked = True
        Me.ApplyToAllCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ApplyToAllCheck.Location = New System.Drawing.Point(12, 303)
        Me.ApplyToAllCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ApplyToAllCheck.Name = "ApplyToAllCheck"
        Me.ApplyToAllCheck.Size = New System.Drawing.Size(214, 22)
        Me.ApplyToAllCheck.TabIndex = 35
        Me.ApplyToAllCheck.Text = "打印纸是横向进纸的(&L)"
        Me.ApplyToAllCheck.UseVisualStyleBackColor = True
        '
        'ImportTab
        '
        Me.ImportTab.Controls.Add(Me.ActionsGroup)
        Me.ImportTab.Controls.Add(Me.SettingsPageGroup)
        Me.ImportTab.Location = New System.Drawing.Point(4, 28)
        Me.ImportTab.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ImportTab.Name = "ImportTab"
        Me.ImportTab.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ImportTab.Size = New System.Drawing.Size(596, 572)
        Me.ImportTab.TabIndex = 1
        Me.ImportTab.Text = "纸张与边距"
        Me.ImportTab.UseVisualStyleBackColor = True
        '
        'CopiesLabel
        '
        Me.CopiesLabel.AutoSize = True
        Me.CopiesLabel.Location = New System.Drawing.Point(289, 304)
        Me.CopiesLabel.Name = "CopiesLabel"
        Me.CopiesLabel.Size = New System.Drawing.Size(170, 18)
        Me.CopiesLabel.TabIndex = 37
        Me.CopiesLabel.Text = "每页非空行达到以下数时"
        '
        'CopiesBox
        '
        Me.CopiesBox.Location = New System.Drawing.Point(444, 299)
        Me.CopiesBox.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CopiesBox.Name = "CopiesBox"
        Me.CopiesBox.Size = New System.Drawing.Size(55, 28)
        Me.CopiesBox.TabIndex = 38
        Me.CopiesBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CopiesBox.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'PageSetupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(603, 656)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.SeparatorLabel)
        Me.Controls.Add(Me.BottomPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PageSetupForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "页面设置"
        Me.MarginsGroup.ResumeLayout(False)
        Me.MarginsGroup.PerformLayout()
        Me.PaperSizeGroup.ResumeLayout(False)
        Me.PaperSizeGroup.PerformLayout()
        Me.PaperGroup.ResumeLayout(False)
        Me.PaperGroup.PerformLayout()
        Me.BottomPanel.ResumeLayout(False)
        Me.HeaderFooterGroup.ResumeLayout(False)
        Me.HeaderFooterGroup.PerformLayout()
        Me.ActionsGroup.ResumeLayout(False)
        Me.ScaleGroup.ResumeLayout(False)
        Me.ScaleGroup.PerformLayout()
        Me.SettingsPageGroup.ResumeLayout(False)
        Me.SettingsPageGroup.PerformLayout()
        Me.OffsetsGroup.ResumeLayout(False)
        Me.OffsetsGroup.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.PageTab.ResumeLayout(False)
        Me.PageTab.PerformLayout()
        Me.ImportTab.ResumeLayout(False)
        CType(Me.CopiesBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TopMarginBox As System.Windows.Forms.TextBox
    Friend WithEvents TopMarginLabel As System.Windows.Forms.Label
    Friend WithEvents TopMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents BottomMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents BottomMarginLabel As System.Windows.Forms.Label
    Friend WithEvents BottomMarginBox As System.Windows.Forms.TextBox
    Friend WithEvents RightMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents RightMarginLabel As System.Windows.Forms.Label
    Friend WithEvents RightMarginBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftMarginUnitLabel As System.Windows.Forms.Label
    Friend WithEvents LeftMarginLabel As System.Windows.Forms.Label
    Friend WithEvents LeftMarginBox As System.Windows.Forms.TextBox
    Friend WithEvents PaperWidthLabel As System.Windows.Forms.Label
    Friend WithEvents PaperWidthBox As System.Windows.Forms.TextBox
    Friend WithEvents PaperHeightLabel As System.Windows.Forms.Label
    Friend WithEvents PaperHeightBox As System.Windows.Forms.TextBox
    Friend WithEvents PaperHeightUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PaperWidthUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MarginsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PaperGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderFooterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FooterUnitLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents FooterMarginBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderUnitLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderMarginBox As System.Windows.Forms.TextBox
    Friend WithEvents PaperSizeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PaperSizeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PaperSizeLabel As System.Windows.Forms.Label
    Friend WithEvents PaperSizeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CustomSizeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PresetSizeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ResetMarginsButton As System.Windows.Forms.Button
    Friend WithEvents ResetAllButton As System.Windows.Forms.Button
    Friend WithEvents ActionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents LeftColumnBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftColumnLabel As System.Windows.Forms.Label
    Friend WithEvents MiddleColumnBox As System.Windows.Forms.TextBox
    Friend WithEvents MiddleColumnLabel As System.Windows.Forms.Label
    Friend WithEvents RightColumnBox As System.Windows.Forms.TextBox
    Friend WithEvents RightColumnLabel As System.Windows.Forms.Label
    Friend WithEvents ScaleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DefaultMarginsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CustomMarginsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SettingsPageGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents ImportPathBox As System.Windows.Forms.TextBox
    Friend WithEvents OffsetsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents PageTab As System.Windows.Forms.TabPage
    Friend WithEvents ImportTab As System.Windows.Forms.TabPage
    Friend WithEvents ApplyToAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents CopiesLabel As System.Windows.Forms.Label
    Friend WithEvents CopiesBox As System.Windows.Forms.NumericUpDown
End Class
