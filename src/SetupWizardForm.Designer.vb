<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupWizardForm
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose，以清理组件列表。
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
    Dim OESLabel As System.Windows.Forms.Label
    Dim OALLabel As System.Windows.Forms.Label
    Dim OPBLabel As System.Windows.Forms.Label
    Dim ODALabel As System.Windows.Forms.Label
    Dim LENLabel As System.Windows.Forms.Label
    Dim TierLabel As System.Windows.Forms.Label
    Dim Value1Label As System.Windows.Forms.Label
    Dim Value2Label As System.Windows.Forms.Label
    Dim Value3Label As System.Windows.Forms.Label
    Dim Value4Label As System.Windows.Forms.Label
    Dim Value5Label As System.Windows.Forms.Label
    Dim Value6Label As System.Windows.Forms.Label
    Dim StartDateLabel As System.Windows.Forms.Label
    Dim YearUnitLabel As System.Windows.Forms.Label
    Dim CodeRuleLabel As System.Windows.Forms.Label
    Dim ZTMCLabel As System.Windows.Forms.Label
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupWizardForm))
    Me.WizardTabs = New System.Windows.Forms.TabControl
    Me.IntroTab = New System.Windows.Forms.TabPage
    Me.IntroNote = New System.Windows.Forms.Label
    Me.IntroHeading = New System.Windows.Forms.Label
    Me.DetailsTab = New System.Windows.Forms.TabPage
    Me.RangeBox = New System.Windows.Forms.TextBox
    Me.RecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.RecordDataSet = New TempAccDataSet
    Me.PrintCheck = New System.Windows.Forms.CheckBox
    Me.WarningLabel = New System.Windows.Forms.Label
    Me.CodeBox = New System.Windows.Forms.TextBox
    Me.TitleBox = New System.Windows.Forms.TextBox
    Me.OwnerBox = New System.Windows.Forms.TextBox
    Me.NameBox = New System.Windows.Forms.TextBox
    Me.SettingsTab = New System.Windows.Forms.TabPage
    Me.SummaryGroup = New System.Windows.Forms.GroupBox
    Me.SummaryLabel = New System.Windows.Forms.Label
    Me.NumberBox = New System.Windows.Forms.TextBox
    Me.HostBox = New System.Windows.Forms.TextBox
    Me.ValuesTab = New System.Windows.Forms.TabPage
    Me.HeaderRule = New System.Windows.Forms.Label
    Me.Value6Box = New System.Windows.Forms.NumericUpDown
    Me.Value5Box = New System.Windows.Forms.NumericUpDown
    Me.Value4Box = New System.Windows.Forms.NumericUpDown
    Me.Value3Box = New System.Windows.Forms.NumericUpDown
    Me.Value2Box = New System.Windows.Forms.NumericUpDown
    Me.Value1Box = New System.Windows.Forms.NumericUpDown
    Me.TierCountBox = New System.Windows.Forms.NumericUpDown
    Me.DateTab = New System.Windows.Forms.TabPage
    Me.ResetMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.MaxYearMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.HelpLabel = New System.Windows.Forms.Label
    Me.YearBox = New System.Windows.Forms.NumericUpDown
    Me.MonthBox = New System.Windows.Forms.NumericUpDown
    Me.YearSuffixLabel = New System.Windows.Forms.Label
    Me.OptionsTab = New System.Windows.Forms.TabPage
    Me.FlagsGroup = New System.Windows.Forms.GroupBox
    Me.CheckBottomLeft = New System.Windows.Forms.CheckBox
    Me.CheckLowerRight = New System.Windows.Forms.CheckBox
    Me.CheckLowerLeft = New System.Windows.Forms.CheckBox
    Me.CheckMiddleRight = New System.Windows.Forms.CheckBox
    Me.CheckTopRight = New System.Windows.Forms.CheckBox
    Me.CheckMiddleLeft = New System.Windows.Forms.CheckBox
    Me.CheckUpperRight = New System.Windows.Forms.CheckBox
    Me.CheckTopLeft = New System.Windows.Forms.CheckBox
    Me.CheckUpperLeft = New System.Windows.Forms.CheckBox
    Me.DividerLabel = New System.Windows.Forms.Label
    Me.HintLabelThree = New System.Windows.Forms.Label
    Me.HintLabelTwo = New System.Windows.Forms.Label
    Me.HintLabelOne = New System.Windows.Forms.Label
    Me.LogoBox = New System.Windows.Forms.PictureBox
    Me.BackButton = New System.Windows.Forms.Button
    Me.NextButton = New System.Windows.Forms.Button
    Me.CancelButton = New System.Windows.Forms.Button
    Me.RecordAdapter = New DataTableAdapter
    Me.AdapterManager = New TableAdapterManager
    Me.ItemAdapter = New AccountTableAdapter14
    Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.FooterRule = New System.Windows.Forms.Label
    Me.ProgressBar = New System.Windows.Forms.ProgressBar
    OESLabel = New System.Windows.Forms.Label
    OALLabel = New System.Windows.Forms.Label
    OPBLabel = New System.Windows.Forms.Label
    ODALabel = New System.Windows.Forms.Label
    LENLabel = New System.Windows.Forms.Label
    TierLabel = New System.Windows.Forms.Label
    Value1Label = New System.Windows.Forms.Label
    Value2Label = New System.Windows.Forms.Label
    Value3Label = New System.Windows.Forms.Label
    Value4Label = New System.Windows.Forms.Label
    Value5Label = New System.Windows.Forms.Label
    Value6Label = New System.Windows.Forms.Label
    StartDateLabel = New System.Windows.Forms.Label
    YearUnitLabel = New System.Windows.Forms.Label
    CodeRuleLabel = New System.Windows.Forms.Label
    ZTMCLabel = New System.Windows.Forms.Label
    Me.WizardTabs.SuspendLayout()
    Me.IntroTab.SuspendLayout()
    Me.DetailsTab.SuspendLayout()
    CType(Me.RecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RecordDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SettingsTab.SuspendLayout()
    Me.SummaryGroup.SuspendLayout()
    Me.ValuesTab.SuspendLayout()
    CType(Me.Value6Box, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Value5Box, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Value4Box, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Value3Box, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Value2Box, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Value1Box, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TierCountBox, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.DateTab.SuspendLayout()
    Me.ResetMenu.SuspendLayout()
    CType(Me.YearBox, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MonthBox, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.OptionsTab.SuspendLayout()
    Me.FlagsGroup.SuspendLayout()
    CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'OESLabel
    '
    OESLabel.AutoSize = True
    OESLabel.Location = New System.Drawing.Point(2, 22)
    OESLabel.Name = "OESLabel"
    OESLabel.Size = New System.Drawing.Size(65, 12)
    OESLabel.TabIndex = 0
    OESLabel.Text = "所在路径："
    '
    'OALLabel
    '
    OALLabel.AutoSize = True
    OALLabel.Location = New System.Drawing.Point(26, 129)
    OALLabel.Name = "OALLabel"
    OALLabel.Size = New System.Drawing.Size(41, 12)
    OALLabel.TabIndex = 2
    OALLabel.Text = "单 位："
    '
    'OPBLabel
    '
    OPBLabel.AutoSize = True
    OPBLabel.Location = New System.Drawing.Point(26, 156)
    OPBLabel.Name = "OPBLabel"
    OPBLabel.Size = New System.Drawing.Size(41, 12)
    OPBLabel.TabIndex = 4
    OPBLabel.Text = "抬 头："
    '
    'ODALabel
    '
    ODALabel.AutoSize = True
    ODALabel.Location = New System.Drawing.Point(26, 183)
    ODALabel.Name = "ODALabel"
    ODALabel.Size = New System.Drawing.Size(41, 12)
    ODALabel.TabIndex = 6
    ODALabel.Text = "日 期："
    '
    'LENLabel
    '
    LENLabel.AutoSize = True
    LENLabel.Location = New System.Drawing.Point(26, 26)
    LENLabel.Name = "LENLabel"
    LENLabel.Size = New System.Drawing.Size(53, 12)
    LENLabel.TabIndex = 0
    LENLabel.Text = "开始日期"
    '
    'TierLabel
    '
    TierLabel.AutoSize = True
    TierLabel.Location = New System.Drawing.Point(55, 19)
    TierLabel.Name = ResourceStrings.GetString(2145902588)
    TierLabel.Size = New System.Drawing.Size(83, 12)
    TierLabel.TabIndex = 0
    TierLabel.Text = ResourceStrings.GetString(2145899854)
    '
    'Value1Label
    '
    Value1Label.AutoSize = True
    Value1Label.Location = New System.Drawing.Point(42, 47)
    Value1Label.Name = "Label14"
    Value1Label.Size = New System.Drawing.Size(95, 12)
    Value1Label.TabIndex = 2
    Value1Label.Text = "辅助摘要前几字："
    '
    'Value2Label
    '
    Value2Label.AutoSize = True
    Value2Label.Location = New System.Drawing.Point(42, 73)
    Value2Label.Name = ResourceStrings.GetString(2145902378)
    Value2Label.Size = New System.Drawing.Size(95, 12)
    Value2Label.TabIndex = 4
    Value2Label.Text = ResourceStrings.GetString(2145899836)
    '
    'Value3Label
    '
    Value3Label.AutoSize = True
    Value3Label.Location = New System.Drawing.Point(42, 99)
    Value3Label.Name = ResourceStrings.GetString(2145902425)
    Value3Label.Size = New System.Drawing.Size(95, 12)
    Value3Label.TabIndex = 6
    Value3Label.Text = ResourceStrings.GetString(2145899797)
    '
    'Value4Label
    '
    Value4Label.AutoSize = True
    Value4Label.Location = New System.Drawing.Point(42, 127)
    Value4Label.Name = ResourceStrings.GetString(2145902412)
    Value4Label.Size = New System.Drawing.Size(95, 12)
    Value4Label.TabIndex = 8
    Value4Label.Text = ResourceStrings.GetString(2145900002)
    '
    'Value5Label
    '
    Value5Label.AutoSize = True
    Value5Label.Location = New System.Drawing.Point(42, 155)
    Value5Label.Name = ResourceStrings.GetString(2145902451)
    Value5Label.Size = New System.Drawing.Size(95, 12)
    Value5Label.TabIndex = 10
    Value5Label.Text = ResourceStrings.GetString(2145900027)
    '
    'Value6Label
    '
    Value6Label.AutoSize = True
    Value6Label.Location = New System.Drawing.Point(42, 185)
    Value6Label.Name = ResourceStrings.GetString(2145902438)
    Value6Label.Size = New System.Drawing.Size(95, 12)
    Value6Label.TabIndex = 12
    Value6Label.Text = ResourceStrings.GetString(2145899984)
    '
    'StartDateLabel
    '
    StartDateLabel.AutoSize = True
    StartDateLabel.Location = New System.Drawing.Point(18, 22)
    StartDateLabel.Name = ResourceStrings.GetString(2145902202)
    StartDateLabel.Size = New System.Drawing.Size(107, 12)
    StartDateLabel.TabIndex = 0
    StartDateLabel.Text = ResourceStrings.GetString(2145863203)
    '
    'YearUnitLabel
    '
    YearUnitLabel.AutoSize = True
    YearUnitLabel.Location = New System.Drawing.Point(101, 54)
    YearUnitLabel.Name = ResourceStrings.GetString(2145904826)
    YearUnitLabel.Size = New System.Drawing.Size(17, 12)
    YearUnitLabel.TabIndex = 2
    YearUnitLabel.Text = ResourceStrings.GetString(2145773616)
    '
    'CodeRuleLabel
    '
    CodeRuleLabel.AutoSize = True
    CodeRuleLabel.Location = New System.Drawing.Point(8, 20)
    CodeRuleLabel.Name = ResourceStrings.GetString(2145901808)
    CodeRuleLabel.Size = New System.Drawing.Size(65, 12)
    CodeRuleLabel.TabIndex = 2
    CodeRuleLabel.Text = ResourceStrings.GetString(2145863240)
    '
    'ZTMCLabel
    '
    ZTMCLabel.AutoSize = True
    ZTMCLabel.Location = New System.Drawing.Point(2, 98)
    ZTMCLabel.Name = "ZTMCLabel"
    ZTMCLabel.Size = New System.Drawing.Size(65, 12)
    ZTMCLabel.TabIndex = 10
    ZTMCLabel.Text = "标    题："
    '
    'WizardTabs
    '
    Me.WizardTabs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.WizardTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
    Me.WizardTabs.Controls.Add(Me.IntroTab)
    Me.WizardTabs.Controls.Add(Me.DetailsTab)
    Me.WizardTabs.Controls.Add(Me.SettingsTab)
    Me.WizardTabs.Controls.Add(Me.ValuesTab)
    Me.WizardTabs.Controls.Add(Me.DateTab)
    Me.WizardTabs.Controls.Add(Me.OptionsTab)
    Me.WizardTabs.HotTrack = True
    Me.WizardTabs.Location = New System.Drawing.Point(148, 4)
    Me.WizardTabs.Margin = New System.Windows.Forms.Padding(0)
    Me.WizardTabs.Name = "OEFormTab"
    Me.WizardTabs.SelectedIndex = 0
    Me.WizardTabs.Size = New System.Drawing.Size(283, 279)
    Me.WizardTabs.TabIndex = 0
    '
    'IntroTab
    '
    Me.IntroTab.AutoScroll = True
    Me.IntroTab.BackColor = System.Drawing.SystemColors.Control
    Me.IntroTab.Controls.Add(Me.IntroNote)
    Me.IntroTab.Controls.Add(Me.IntroHeading)
    Me.IntroTab.Location = New System.Drawing.Point(4, 25)
    Me.IntroTab.Margin = New System.Windows.Forms.Padding(0)
    Me.IntroTab.Name = "TabPage7"
    Me.IntroTab.Size = New System.Drawing.Size(275, 250)
    Me.IntroTab.TabIndex = 6
    Me.IntroTab.Text = "其 它"
    '
    'IntroNote
    '
    Me.IntroNote.Location = New System.Drawing.Point(8, 108)
    Me.IntroNote.Name = ResourceStrings.GetString(2145671988)
    Me.IntroNote.Size = New System.Drawing.Size(247, 42)
    Me.IntroNote.TabIndex = 1
    Me.IntroNote.Text = ResourceStrings.GetString(2145863602)
    '
    'IntroHeading
    '
    Me.IntroHeading.Location = New System.Drawing.Point(8, 22)
    Me.IntroHeading.Name = ResourceStrings.GetString(2145672116)
    Me.IntroHeading.Size = New System.Drawing.Size(247, 63)
    Me.IntroHeading.TabIndex = 0
    Me.IntroHeading.Text = ResourceStrings.GetString(2145863621)
    '
    'DetailsTab
    '
    Me.DetailsTab.AutoScroll = True
    Me.DetailsTab.BackColor = System.Drawing.SystemColors.Control
    Me.DetailsTab.Controls.Add(ZTMCLabel)
    Me.DetailsTab.Controls.Add(Me.RangeBox)
    Me.DetailsTab.Controls.Add(Me.PrintCheck)
    Me.DetailsTab.Controls.Add(Me.WarningLabel)
    Me.DetailsTab.Controls.Add(ODALabel)
    Me.DetailsTab.Controls.Add(Me.CodeBox)
    Me.DetailsTab.Controls.Add(OPBLabel)
    Me.DetailsTab.Controls.Add(Me.TitleBox)
    Me.DetailsTab.Controls.Add(OALLabel)
    Me.DetailsTab.Controls.Add(Me.OwnerBox)
    Me.DetailsTab.Controls.Add(OESLabel)
    Me.DetailsTab.Controls.Add(Me.NameBox)
    Me.DetailsTab.Location = New System.Drawing.Point(4, 25)
    Me.DetailsTab.Name = "TabPage1"
    Me.DetailsTab.Padding = New System.Windows.Forms.Padding(3)
    Me.DetailsTab.Size = New System.Drawing.Size(275, 250)
    Me.DetailsTab.TabIndex = 0
    Me.DetailsTab.Text = "基 本"
    '
    'RangeBox
    '
    Me.RangeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, ResourceStrings.GetString(2145862795), True))
    Me.RangeBox.Location = New System.Drawing.Point(67, 95)
    Me.RangeBox.Name = ResourceStrings.GetString(2145862790)
    Me.RangeBox.Size = New System.Drawing.Size(201, 21)
    Me.RangeBox.TabIndex = 11
    '
    'RecordBindingSource
    '
    Me.RecordBindingSource.DataMember = "USysInformation"
    Me.RecordBindingSource.DataSource = Me.RecordDataSet
    '
    'RecordDataSet
    '
    Me.RecordDataSet.DataSetName = ResourceStrings.GetString(2145774249)
    Me.RecordDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'PrintCheck
    '
    Me.PrintCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.RecordBindingSource, ResourceStrings.GetString(2145898668), True))
    Me.PrintCheck.Location = New System.Drawing.Point(67, 205)
    Me.PrintCheck.Name = ResourceStrings.GetString(2145898711)
    Me.PrintCheck.Size = New System.Drawing.Size(104, 24)
    Me.PrintCheck.TabIndex = 10
    Me.PrintCheck.Text = ResourceStrings.GetString(2145862836)
    Me.PrintCheck.UseVisualStyleBackColor = True
    '
    'WarningLabel
    '
    Me.WarningLabel.ForeColor = System.Drawing.Color.Chocolate
    Me.WarningLabel.Location = New System.Drawing.Point(65, 58)
    Me.WarningLabel.Name = "Label22"
    Me.WarningLabel.Size = New System.Drawing.Size(198, 27)
    Me.WarningLabel.TabIndex = 8
    Me.WarningLabel.Text = "（撤消选择窗口，可以帮助您实现它的最小化）"
    '
    'CodeBox
    '
    Me.CodeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, "old", True))
    Me.CodeBox.Location = New System.Drawing.Point(67, 180)
    Me.CodeBox.Name = "ODATextBox"
    Me.CodeBox.Size = New System.Drawing.Size(201, 21)
    Me.CodeBox.TabIndex = 7
    '
    'TitleBox
    '
    Me.TitleBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, ResourceStrings.GetString(2145862715), True))
    Me.TitleBox.Location = New System.Drawing.Point(67, 153)
    Me.TitleBox.Name = "OPBTextBox"
    Me.TitleBox.Size = New System.Drawing.Size(201, 21)
    Me.TitleBox.TabIndex = 5
    '
    'OwnerBox
    '
    Me.OwnerBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, ResourceStrings.GetString(2145862744), True))
    Me.OwnerBox.Location = New System.Drawing.Point(67, 126)
    Me.OwnerBox.Name = "OALTextBox"
    Me.OwnerBox.Size = New System.Drawing.Size(201, 21)
    Me.OwnerBox.TabIndex = 3
    '
    'NameBox
    '
    Me.NameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, "wrp", True))
    Me.NameBox.Location = New System.Drawing.Point(67, 18)
    Me.NameBox.Multiline = True
    Me.NameBox.Name = "OESTextBox"
    Me.NameBox.Size = New System.Drawing.Size(201, 36)
    Me.NameBox.TabIndex = 1
    '
    'SettingsTab
    '
    Me.SettingsTab.AutoScroll = True
    Me.SettingsTab.BackColor = System.Drawing.SystemColors.Control
    Me.SettingsTab.Controls.Add(Me.SummaryGroup)
    Me.SettingsTab.Controls.Add(LENLabel)
    Me.SettingsTab.Controls.Add(Me.HostBox)
    Me.SettingsTab.Location = New System.Drawing.Point(4, 25)
    Me.SettingsTab.Name = "TabPage2"
    Me.SettingsTab.Padding = New System.Windows.Forms.Padding(3)
    Me.SettingsTab.Size = New System.Drawing.Size(275, 250)
    Me.SettingsTab.TabIndex = 1
    Me.SettingsTab.Text = "摘 要"
    '
    'SummaryGroup
    '
    Me.SummaryGroup.Controls.Add(Me.SummaryLabel)
    Me.SummaryGroup.Controls.Add(CodeRuleLabel)
    Me.SummaryGroup.Controls.Add(Me.NumberBox)
    Me.SummaryGroup.Location = New System.Drawing.Point(13, 61)
    Me.SummaryGroup.Name = "Panel13"
    Me.SummaryGroup.Size = New System.Drawing.Size(252, 97)
    Me.SummaryGroup.TabIndex = 5
    Me.SummaryGroup.TabStop = False
    Me.SummaryGroup.Text = "新 设 置"
    '
    'SummaryLabel
    '
    Me.SummaryLabel.Location = New System.Drawing.Point(8, 41)
    Me.SummaryLabel.Name = "Label37"
    Me.SummaryLabel.Size = New System.Drawing.Size(241, 43)
    Me.SummaryLabel.TabIndex = 4
    Me.SummaryLabel.Text = "（基本设置之外的高级设置，春江水暖鸭先知，如非必要，请勿轻动）"
    '
    'NumberBox
    '
    Me.NumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, "bgo", True))
    Me.NumberBox.Location = New System.Drawing.Point(79, 16)
    Me.NumberBox.Name = "NianKanComboBox"
    Me.NumberBox.Size = New System.Drawing.Size(47, 21)
    Me.NumberBox.TabIndex = 3
    '
    'HostBox
    '
    Me.HostBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, "bga", True))
    Me.HostBox.Enabled = False
    Me.HostBox.Location = New System.Drawing.Point(85, 23)
    Me.HostBox.Name = "LENTextBox"
    Me.HostBox.Size = New System.Drawing.Size(47, 21)
    Me.HostBox.TabIndex = 1
    Me.HostBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'ValuesTab
    '
    Me.ValuesTab.AutoScroll = True
    Me.ValuesTab.BackColor = System.Drawing.SystemColors.Control
    Me.ValuesTab.Controls.Add(Me.HeaderRule)
    Me.ValuesTab.Controls.Add(Me.Value6Box)
    Me.ValuesTab.Controls.Add(Me.Value5Box)
    Me.ValuesTab.Controls.Add(Me.Value4Box)
    Me.ValuesTab.Controls.Add(Me.Value3Box)
    Me.ValuesTab.Controls.Add(Me.Value2Box)
    Me.ValuesTab.Controls.Add(Me.Value1Box)
    Me.ValuesTab.Controls.Add(Me.TierCountBox)
    Me.ValuesTab.Controls.Add(Value6Label)
    Me.ValuesTab.Controls.Add(Value5Label)
    Me.ValuesTab.Controls.Add(Value4Label)
    Me.ValuesTab.Controls.Add(Value3Label)
    Me.ValuesTab.Controls.Add(Value2Label)
    Me.ValuesTab.Controls.Add(Value1Label)
    Me.ValuesTab.Controls.Add(TierLabel)
    Me.ValuesTab.Location = New System.Drawing.Point(4, 25)
    Me.ValuesTab.Name = "TabPage3"
    Me.ValuesTab.Padding = New System.Windows.Forms.Padding(3)
    Me.ValuesTab.Size = New System.Drawing.Size(275, 250)
    Me.ValuesTab.TabIndex = 2
    Me.ValuesTab.Text = "附 加"
    '
    'HeaderRule
    '
    Me.HeaderRule.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.HeaderRule.Location = New System.Drawing.Point(2, 37)
    Me.HeaderRule.Name = ResourceStrings.GetString(2145662928)
    Me.HeaderRule.Size = New System.Drawing.Size(271, 2)
    Me.HeaderRule.TabIndex = 23
    Me.HeaderRule.Text = ResourceStrings.GetString(2145662928)
    '
    'Value6Box
    '
    Me.Value6Box.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145899018), True))
    Me.Value6Box.Location = New System.Drawing.Point(141, 178)
    Me.Value6Box.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.Value6Box.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
    Me.Value6Box.Name = "YearNumericUpDown"
    Me.Value6Box.Size = New System.Drawing.Size(51, 21)
    Me.Value6Box.TabIndex = 22
    Me.Value6Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Value6Box.Value = New Decimal(New Integer() {2, 0, 0, 0})
    '
    'Value5Box
    '
    Me.Value5Box.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145899255), True))
    Me.Value5Box.Location = New System.Drawing.Point(141, 151)
    Me.Value5Box.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.Value5Box.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
    Me.Value5Box.Name = "MonthNumericUpDown"
    Me.Value5Box.Size = New System.Drawing.Size(51, 21)
    Me.Value5Box.TabIndex = 21
    Me.Value5Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Value5Box.Value = New Decimal(New Integer() {2, 0, 0, 0})
    '
    'Value4Box
    '
    Me.Value4Box.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145899216), True))
    Me.Value4Box.Location = New System.Drawing.Point(141, 124)
    Me.Value4Box.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.Value4Box.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
    Me.Value4Box.Name = "OHStartNumericUpDown"
    Me.Value4Box.Size = New System.Drawing.Size(51, 21)
    Me.Value4Box.TabIndex = 20
    Me.Value4Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Value4Box.Value = New Decimal(New Integer() {2, 0, 0, 0})
    '
    'Value3Box
    '
    Me.Value3Box.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145899197), True))
    Me.Value3Box.Location = New System.Drawing.Point(141, 97)
    Me.Value3Box.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.Value3Box.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
    Me.Value3Box.Name = "InsertTimeNumericUpDown"
    Me.Value3Box.Size = New System.Drawing.Size(51, 21)
    Me.Value3Box.TabIndex = 19
    Me.Value3Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Value3Box.Value = New Decimal(New Integer() {2, 0, 0, 0})
    '
    'Value2Box
    '
    Me.Value2Box.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145899166), True))
    Me.Value2Box.Location = New System.Drawing.Point(141, 70)
    Me.Value2Box.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.Value2Box.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
    Me.Value2Box.Name = "DayNumericUpDown"
    Me.Value2Box.Size = New System.Drawing.Size(51, 21)
    Me.Value2Box.TabIndex = 18
    Me.Value2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Value2Box.Value = New Decimal(New Integer() {2, 0, 0, 0})
    '
    'Value1Box
    '
    Me.Value1Box.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145901947), True))
    Me.Value1Box.Enabled = False
    Me.Value1Box.Location = New System.Drawing.Point(141, 42)
    Me.Value1Box.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.Value1Box.Name = ResourceStrings.GetString(2145889002)
    Me.Value1Box.Size = New System.Drawing.Size(51, 21)
    Me.Value1Box.TabIndex = 17
    Me.Value1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.Value1Box.Value = New Decimal(New Integer() {4, 0, 0, 0})
    '
    'TierCountBox
    '
    Me.TierCountBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145756217), True))
    Me.TierCountBox.Location = New System.Drawing.Point(141, 13)
    Me.TierCountBox.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
    Me.TierCountBox.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
    Me.TierCountBox.Name = ResourceStrings.GetString(2145888785)
    Me.TierCountBox.Size = New System.Drawing.Size(51, 21)
    Me.TierCountBox.TabIndex = 16
    Me.TierCountBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.TierCountBox.Value = New Decimal(New Integer() {3, 0, 0, 0})
    '
    'DateTab
    '
    Me.DateTab.AutoScroll = True
    Me.DateTab.BackColor = System.Drawing.SystemColors.Control
    Me.DateTab.ContextMenuStrip = Me.ResetMenu
    Me.DateTab.Controls.Add(Me.HelpLabel)
    Me.DateTab.Controls.Add(Me.YearBox)
    Me.DateTab.Controls.Add(Me.MonthBox)
    Me.DateTab.Controls.Add(Me.YearSuffixLabel)
    Me.DateTab.Controls.Add(YearUnitLabel)
    Me.DateTab.Controls.Add(StartDateLabel)
    Me.DateTab.Location = New System.Drawing.Point(4, 25)
    Me.DateTab.Name = ResourceStrings.GetString(2145863151)
    Me.DateTab.Padding = New System.Windows.Forms.Padding(3)
    Me.DateTab.Size = New System.Drawing.Size(275, 250)
    Me.DateTab.TabIndex = 3
    Me.DateTab.Text = ResourceStrings.GetString(2145862942)
    '
    'ResetMenu
    '
    Me.ResetMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaxYearMenuItem})
    Me.ResetMenu.Name = ResourceStrings.GetString(2145658270)
    Me.ResetMenu.Size = New System.Drawing.Size(274, 26)
    '
    'MaxYearMenuItem
    '
    Me.MaxYearMenuItem.Name = ResourceStrings.GetString(2145669585)
    Me.MaxYearMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
    Me.MaxYearMenuItem.Size = New System.Drawing.Size(273, 22)
    Me.MaxYearMenuItem.Text = ResourceStrings.GetString(2145669585)
    Me.MaxYearMenuItem.Visible = False
    '
    'HelpLabel
    '
    Me.HelpLabel.Location = New System.Drawing.Point(20, 96)
    Me.HelpLabel.Name = ResourceStrings.GetString(2145653337)
    Me.HelpLabel.Size = New System.Drawing.Size(237, 114)
    Me.HelpLabel.TabIndex = 19
    Me.HelpLabel.Text = ResourceStrings.GetString(2145862925)
    '
    'YearBox
    '
    Me.YearBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, "biy", True))
    Me.YearBox.Location = New System.Drawing.Point(47, 49)
    Me.YearBox.Maximum = New Decimal(New Integer() {2099, 0, 0, 0})
    Me.YearBox.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
    Me.YearBox.Name = ResourceStrings.GetString(2145904717)
    Me.YearBox.Size = New System.Drawing.Size(49, 21)
    Me.YearBox.TabIndex = 18
    Me.YearBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.YearBox.Value = New Decimal(New Integer() {2016, 0, 0, 0})
    '
    'MonthBox
    '
    Me.MonthBox.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RecordBindingSource, ResourceStrings.GetString(2145902033), True))
    Me.MonthBox.Location = New System.Drawing.Point(122, 49)
    Me.MonthBox.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
    Me.MonthBox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.MonthBox.Name = ResourceStrings.GetString(2145893123)
    Me.MonthBox.Size = New System.Drawing.Size(39, 21)
    Me.MonthBox.TabIndex = 17
    Me.MonthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.MonthBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'YearSuffixLabel
    '
    Me.YearSuffixLabel.AutoSize = True
    Me.YearSuffixLabel.Location = New System.Drawing.Point(163, 54)
    Me.YearSuffixLabel.Name = ResourceStrings.GetString(2145662742)
    Me.YearSuffixLabel.Size = New System.Drawing.Size(17, 12)
    Me.YearSuffixLabel.TabIndex = 4
    Me.YearSuffixLabel.Text = "日"
    '
    'OptionsTab
    '
    Me.OptionsTab.Controls.Add(Me.FlagsGroup)
    Me.OptionsTab.Controls.Add(Me.DividerLabel)
    Me.OptionsTab.Controls.Add(Me.HintLabelThree)
    Me.OptionsTab.Controls.Add(Me.HintLabelTwo)
    Me.OptionsTab.Controls.Add(Me.HintLabelOne)
    Me.OptionsTab.Location = New System.Drawing.Point(4, 25)
    Me.OptionsTab.Name = "TabPage6"
    Me.OptionsTab.Padding = New System.Windows.Forms.Padding(3)
    Me.OptionsTab.Size = New System.Drawing.Size(275, 250)
    Me.OptionsTab.TabIndex = 5
    Me.OptionsTab.Text = "存 储"
    Me.OptionsTab.UseVisualStyleBackColor = True
    '
    'FlagsGroup
    '
    Me.FlagsGroup.Controls.Add(Me.CheckBottomLeft)
    Me.FlagsGroup.Controls.Add(Me.CheckLowerRight)
    Me.FlagsGroup.Controls.Add(Me.CheckLowerLeft)
    Me.FlagsGroup.Controls.Add(Me.CheckMiddleRight)
    Me.FlagsGroup.Controls.Add(Me.CheckTopRight)
    Me.FlagsGroup.Controls.Add(Me.CheckMiddleLeft)
    Me.FlagsGroup.Controls.Add(Me.CheckUpperRight)
    Me.FlagsGroup.Controls.Add(Me.CheckTopLeft)
    Me.FlagsGroup.Controls.Add(Me.CheckUpperLeft)
    Me.FlagsGroup.Location = New System.Drawing.Point(6, 6)
    Me.FlagsGroup.Name = "Panel17"
    Me.FlagsGroup.Size = New System.Drawing.Size(261, 128)
    Me.FlagsGroup.TabIndex = 27
    Me.FlagsGroup.TabStop = False
    Me.FlagsGroup.Text = "(勾选你希望的一切)"
    '
    'CheckBottomLeft
    '
    Me.CheckBottomLeft.AutoSize = True
    Me.CheckBottomLeft.Checked = True
    Me.CheckBottomLeft.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBottomLeft.Location = New System.Drawing.Point(6, 84)
    Me.CheckBottomLeft.Name = "CheckBox30"
    Me.CheckBottomLeft.Size = New System.Drawing.Size(96, 16)
    Me.CheckBottomLeft.TabIndex = 24
    Me.CheckBottomLeft.Text = "单位销售数据"
    Me.CheckBottomLeft.UseVisualStyleBackColor = True
    '
    'CheckLowerRight
    '
    Me.CheckLowerRight.AutoSize = True
    Me.CheckLowerRight.Checked = True
    Me.CheckLowerRight.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckLowerRight.Location = New System.Drawing.Point(137, 104)
    Me.CheckLowerRight.Name = "CheckBox22"
    Me.CheckLowerRight.Size = New System.Drawing.Size(120, 16)
    Me.CheckLowerRight.TabIndex = 21
    Me.CheckLowerRight.Text = "收款对象月统计"
    Me.CheckLowerRight.UseVisualStyleBackColor = True
    '
    'CheckLowerLeft
    '
    Me.CheckLowerLeft.AutoSize = True
    Me.CheckLowerLeft.Checked = True
    Me.CheckLowerLeft.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckLowerLeft.Location = New System.Drawing.Point(6, 104)
    Me.CheckLowerLeft.Name = "CheckBox19"
    Me.CheckLowerLeft.Size = New System.Drawing.Size(120, 16)
    Me.CheckLowerLeft.TabIndex = 26
    Me.CheckLowerLeft.Text = "收款对象月统计(额)"
    Me.CheckLowerLeft.UseVisualStyleBackColor = True
    '
    'CheckMiddleRight
    '
    Me.CheckMiddleRight.AutoSize = True
    Me.CheckMiddleRight.Checked = True
    Me.CheckMiddleRight.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckMiddleRight.Location = New System.Drawing.Point(137, 84)
    Me.CheckMiddleRight.Name = "CheckBox16"
    Me.CheckMiddleRight.Size = New System.Drawing.Size(96, 16)
    Me.CheckMiddleRight.TabIndex = 23
    Me.CheckMiddleRight.Text = "付款对象月统计"
    Me.CheckMiddleRight.UseVisualStyleBackColor = True
    '
    'CheckTopRight
    '
    Me.CheckTopRight.AutoSize = True
    Me.CheckTopRight.Checked = True
    Me.CheckTopRight.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckTopRight.Location = New System.Drawing.Point(137, 64)
    Me.CheckTopRight.Name = ResourceStrings.GetString(2145868729)
    Me.CheckTopRight.Size = New System.Drawing.Size(96, 16)
    Me.CheckTopRight.TabIndex = 25
    Me.CheckTopRight.Text = ResourceStrings.GetString(2145868713)
    Me.CheckTopRight.UseVisualStyleBackColor = True
    '
    'CheckMiddleLeft
    '
    Me.CheckMiddleLeft.AutoSize = True
    Me.CheckMiddleLeft.Checked = True
    Me.CheckMiddleLeft.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckMiddleLeft.Location = New System.Drawing.Point(6, 64)
    Me.CheckMiddleLeft.Name = "CheckBox12"
    Me.CheckMiddleLeft.Size = New System.Drawing.Size(96, 16)
    Me.CheckMiddleLeft.TabIndex = 22
    Me.CheckMiddleLeft.Text = "付款对象明细"
    Me.CheckMiddleLeft.UseVisualStyleBackColor = True
    '
    'CheckUpperRight
    '
    Me.CheckUpperRight.AutoSize = True
    Me.CheckUpperRight.Checked = True
    Me.CheckUpperRight.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckUpperRight.Location = New System.Drawing.Point(137, 44)
    Me.CheckUpperRight.Name = "CheckBox7"
    Me.CheckUpperRight.Size = New System.Drawing.Size(96, 16)
    Me.CheckUpperRight.TabIndex = 20
    Me.CheckUpperRight.Text = "摘要月统计(额)"
    Me.CheckUpperRight.UseVisualStyleBackColor = True
    '
    'CheckTopLeft
    '
    Me.CheckTopLeft.AutoSize = True
    Me.CheckTopLeft.Checked = True
    Me.CheckTopLeft.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckTopLeft.Location = New System.Drawing.Point(6, 22)
    Me.CheckTopLeft.Name = "Label27"
    Me.CheckTopLeft.Size = New System.Drawing.Size(144, 16)
    Me.CheckTopLeft.TabIndex = 19
    Me.CheckTopLeft.Text = "日标题中加上未会计原因"
    Me.CheckTopLeft.UseVisualStyleBackColor = True
    '
    'CheckUpperLeft
    '
    Me.CheckUpperLeft.AutoSize = True
    Me.CheckUpperLeft.Checked = True
    Me.CheckUpperLeft.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckUpperLeft.Location = New System.Drawing.Point(6, 44)
    Me.CheckUpperLeft.Name = "Label24"
    Me.CheckUpperLeft.Size = New System.Drawing.Size(96, 16)
    Me.CheckUpperLeft.TabIndex = 18
    Me.CheckUpperLeft.Text = "收款对象月统计"
    Me.CheckUpperLeft.UseVisualStyleBackColor = True
    '
    'DividerLabel
    '
    Me.DividerLabel.BackColor = System.Drawing.SystemColors.ActiveBorder
    Me.DividerLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.DividerLabel.Location = New System.Drawing.Point(4, 251)
    Me.DividerLabel.Name = "Panel2"
    Me.DividerLabel.Size = New System.Drawing.Size(267, 3)
    Me.DividerLabel.TabIndex = 17
    '
    'HintLabelThree
    '
    Me.HintLabelThree.Location = New System.Drawing.Point(7, 223)
    Me.HintLabelThree.Name = ResourceStrings.GetString(2145653710)
    Me.HintLabelThree.Size = New System.Drawing.Size(260, 22)
    Me.HintLabelThree.TabIndex = 2
    Me.HintLabelThree.Text = ResourceStrings.GetString(2145868576)
    '
    'HintLabelTwo
    '
    Me.HintLabelTwo.Location = New System.Drawing.Point(7, 187)
    Me.HintLabelTwo.Name = ResourceStrings.GetString(2145653724)
    Me.HintLabelTwo.Size = New System.Drawing.Size(260, 30)
    Me.HintLabelTwo.TabIndex = 1
    Me.HintLabelTwo.Text = ResourceStrings.GetString(2145868667)
    '
    'HintLabelOne
    '
    Me.HintLabelOne.Location = New System.Drawing.Point(7, 151)
    Me.HintLabelOne.Name = ResourceStrings.GetString(2145653647)
    Me.HintLabelOne.Size = New System.Drawing.Size(260, 29)
    Me.HintLabelOne.TabIndex = 0
    Me.HintLabelOne.Text = ResourceStrings.GetString(2145867916)
    '
    'LogoBox
    '
    Me.LogoBox.BackColor = System.Drawing.Color.White
    Me.LogoBox.Image = CType(resources.GetObject(ResourceStrings.GetString(2145867991)), System.Drawing.Image)
    Me.LogoBox.Location = New System.Drawing.Point(1, 0)
    Me.LogoBox.Name = ResourceStrings.GetString(2145886403)
    Me.LogoBox.Size = New System.Drawing.Size(147, 279)
    Me.LogoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.LogoBox.TabIndex = 1
    Me.LogoBox.TabStop = False
    '
    'BackButton
    '
    Me.BackButton.Enabled = False
    Me.BackButton.Location = New System.Drawing.Point(165, 290)
    Me.BackButton.Name = "Button2"
    Me.BackButton.Size = New System.Drawing.Size(71, 25)
    Me.BackButton.TabIndex = 2
    Me.BackButton.Text = "上一步"
    Me.BackButton.UseVisualStyleBackColor = True
    '
    'NextButton
    '
    Me.NextButton.Location = New System.Drawing.Point(263, 290)
    Me.NextButton.Name = "Button4"
    Me.NextButton.Size = New System.Drawing.Size(77, 25)
    Me.NextButton.TabIndex = 3
    Me.NextButton.Text = "下一步"
    Me.NextButton.UseVisualStyleBackColor = True
    '
    'CancelButton
    '
    Me.CancelButton.Location = New System.Drawing.Point(355, 290)
    Me.CancelButton.Name = "Button3"
    Me.CancelButton.Size = New System.Drawing.Size(71, 25)
    Me.CancelButton.TabIndex = 4
    Me.CancelButton.Text = "中止"
    Me.CancelButton.UseVisualStyleBackColor = True
    '
    'RecordAdapter
    '
    Me.RecordAdapter.SetClearBeforeFill(True)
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
    Me.AdapterManager.SetTableAdapter11(Me.ItemAdapter)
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
    Me.AdapterManager.SetTableAdapter27(Nothing)
    Me.AdapterManager.SetTableAdapter29(Nothing)
    Me.AdapterManager.SetTableAdapter26(Nothing)
    Me.AdapterManager.SetTableAdapter30(Nothing)
    Me.AdapterManager.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
    Me.AdapterManager.SetTableAdapter31(Me.RecordAdapter)
    Me.AdapterManager.SetTableAdapter32(Nothing)
    Me.AdapterManager.SetTableAdapter34(Nothing)
    Me.AdapterManager.SetTableAdapter35(Nothing)
    Me.AdapterManager.SetTableAdapter33(Nothing)
    '
    'ItemAdapter
    '
    Me.ItemAdapter.SetClearBeforeFill(True)
    '
    'ItemBindingSource
    '
    Me.ItemBindingSource.DataMember = ResourceStrings.GetString(2145867797)
    Me.ItemBindingSource.DataSource = Me.RecordDataSet
    '
    'FooterRule
    '
    Me.FooterRule.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FooterRule.Location = New System.Drawing.Point(-1, 282)
    Me.FooterRule.Name = ResourceStrings.GetString(2145662826)
    Me.FooterRule.Size = New System.Drawing.Size(433, 2)
    Me.FooterRule.TabIndex = 2
    Me.FooterRule.Text = ResourceStrings.GetString(2145662826)
    '
    'ProgressBar
    '
    Me.ProgressBar.Location = New System.Drawing.Point(0, 277)
    Me.ProgressBar.Name = "ProgressBar1"
    Me.ProgressBar.Size = New System.Drawing.Size(431, 6)
    Me.ProgressBar.TabIndex = 5
    Me.ProgressBar.Visible = False
    '
    'SetupWizardForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(431, 322)
    Me.Controls.Add(Me.ProgressBar)
    Me.Controls.Add(Me.FooterRule)
    Me.Controls.Add(Me.CancelButton)
    Me.Controls.Add(Me.NextButton)
    Me.Controls.Add(Me.BackButton)
    Me.Controls.Add(Me.LogoBox)
    Me.Controls.Add(Me.WizardTabs)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "SetupWizardForm"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "账 簿 建立"
    Me.WizardTabs.ResumeLayout(False)
    Me.IntroTab.ResumeLayout(False)
    Me.DetailsTab.ResumeLayout(False)
    Me.DetailsTab.PerformLayout()
    CType(Me.RecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RecordDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SettingsTab.ResumeLayout(False)
    Me.SettingsTab.PerformLayout()
    Me.SummaryGroup.ResumeLayout(False)
    Me.SummaryGroup.PerformLayout()
    Me.ValuesTab.ResumeLayout(False)
    Me.ValuesTab.PerformLayout()
    CType(Me.Value6Box, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Value5Box, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Value4Box, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Value3Box, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Value2Box, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Value1Box, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TierCountBox, System.ComponentModel.ISupportInitialize).EndInit()
    Me.DateTab.ResumeLayout(False)
    Me.DateTab.PerformLayout()
    Me.ResetMenu.ResumeLayout(False)
    CType(Me.YearBox, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MonthBox, System.ComponentModel.ISupportInitialize).EndInit()
    Me.OptionsTab.ResumeLayout(False)
    Me.FlagsGroup.ResumeLayout(False)
    Me.FlagsGroup.PerformLayout()
    CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardTabs As System.Windows.Forms.TabControl
    Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
    Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents ValuesTab As System.Windows.Forms.TabPage
    Friend WithEvents DateTab As System.Windows.Forms.TabPage
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents IntroTab As System.Windows.Forms.TabPage
    Friend WithEvents OptionsTab As System.Windows.Forms.TabPage
    Friend WithEvents IntroHeading As System.Windows.Forms.Label
    Friend WithEvents IntroNote As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents OwnerBox As System.Windows.Forms.TextBox
    Friend WithEvents HostBox As System.Windows.Forms.TextBox
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents YearSuffixLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabelOne As System.Windows.Forms.Label
    Friend WithEvents HintLabelThree As System.Windows.Forms.Label
    Friend WithEvents HintLabelTwo As System.Windows.Forms.Label
    Friend WithEvents RecordDataSet As TempAccDataSet
    Friend WithEvents RecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecordAdapter As DataTableAdapter
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents DividerLabel As System.Windows.Forms.Label
    Friend WithEvents Value6Box As System.Windows.Forms.NumericUpDown
    Friend WithEvents Value5Box As System.Windows.Forms.NumericUpDown
    Friend WithEvents Value4Box As System.Windows.Forms.NumericUpDown
    Friend WithEvents Value3Box As System.Windows.Forms.NumericUpDown
    Friend WithEvents Value2Box As System.Windows.Forms.NumericUpDown
    Friend WithEvents Value1Box As System.Windows.Forms.NumericUpDown
    Friend WithEvents TierCountBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents MonthBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckTopRight As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBottomLeft As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMiddleRight As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMiddleLeft As System.Windows.Forms.CheckBox
    Friend WithEvents CheckLowerRight As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUpperRight As System.Windows.Forms.CheckBox
    Friend WithEvents CheckTopLeft As System.Windows.Forms.CheckBox
    Friend WithEvents CheckUpperLeft As System.Windows.Forms.CheckBox
    Friend WithEvents CheckLowerLeft As System.Windows.Forms.CheckBox
    Friend WithEvents ResetMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MaxYearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemAdapter As AccountTableAdapter14
    Friend WithEvents FooterRule As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents PrintCheck As System.Windows.Forms.CheckBox
    Friend WithEvents HeaderRule As System.Windows.Forms.Label
    Friend WithEvents FlagsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SummaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents NumberBox As System.Windows.Forms.TextBox
    Friend WithEvents HelpLabel As System.Windows.Forms.Label
    Friend WithEvents RangeBox As System.Windows.Forms.TextBox
End Class
