<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryManagerForm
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
        Me.components = New System.ComponentModel.Container()
        Dim LabelConstruct As System.Windows.Forms.Label
        Dim LabelSection As System.Windows.Forms.Label
        Dim LabelItem As System.Windows.Forms.Label
        Dim LabelUnit As System.Windows.Forms.Label
        Dim LabelAbbreviation As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EntryManagerForm))
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.GeneralPage = New System.Windows.Forms.TabPage()
        Me.SecondPage = New System.Windows.Forms.TabPage()
        Me.ThirdPage = New System.Windows.Forms.TabPage()
        Me.FourthPage = New System.Windows.Forms.TabPage()
        Me.FifthPage = New System.Windows.Forms.TabPage()
        Me.SixthPage = New System.Windows.Forms.TabPage()
        Me.ItemTree = New System.Windows.Forms.TreeView()
        Me.DetailButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.MainSplit = New System.Windows.Forms.SplitContainer()
        Me.ActionsGroup = New System.Windows.Forms.GroupBox()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.PurgeButton = New System.Windows.Forms.Button()
        Me.SyncCheck = New System.Windows.Forms.CheckBox()
        Me.EntryBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppData = New TempAccDataSet()
        Me.FlagsGroup = New System.Windows.Forms.GroupBox()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.WrapCheck = New System.Windows.Forms.CheckBox()
        Me.CaseCheck = New System.Windows.Forms.CheckBox()
        Me.PartnerCheck = New System.Windows.Forms.CheckBox()
        Me.MirrorCheck = New System.Windows.Forms.CheckBox()
        Me.CascadeCheck = New System.Windows.Forms.CheckBox()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.RemoveAllButton = New System.Windows.Forms.Button()
        Me.FirstCheck = New System.Windows.Forms.CheckBox()
        Me.SecondCheck = New System.Windows.Forms.CheckBox()
        Me.ThirdCheck = New System.Windows.Forms.CheckBox()
        Me.LeftCheck = New System.Windows.Forms.CheckBox()
        Me.ShowCheck = New System.Windows.Forms.CheckBox()
        Me.ExtraLabel = New System.Windows.Forms.Label()
        Me.ExtraTextBox = New System.Windows.Forms.TextBox()
        Me.ExtraCheck = New System.Windows.Forms.CheckBox()
        Me.HiddenCheck = New System.Windows.Forms.CheckBox()
        Me.NewNameBox = New System.Windows.Forms.TextBox()
        Me.GroupCombo = New System.Windows.Forms.ComboBox()
        Me.ComboBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModeCombo = New System.Windows.Forms.ComboBox()
        Me.TitleBox = New System.Windows.Forms.TextBox()
        Me.WarningLabel = New System.Windows.Forms.Label()
        Me.CodeAdapter = New RecordTableAdapter2()
        Me.ItemAdapter = New AccountTableAdapter14()
        Me.ModelAdapter = New TableAdapterManager()
        Me.AuxBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.SettingsAdapter = New AccountsTableAdapter14()
        Me.RefreshCheck = New System.Windows.Forms.CheckBox()
        LabelConstruct = New System.Windows.Forms.Label()
        LabelSection = New System.Windows.Forms.Label()
        LabelItem = New System.Windows.Forms.Label()
        LabelUnit = New System.Windows.Forms.Label()
        LabelAbbreviation = New System.Windows.Forms.Label()
        Me.MainTabs.SuspendLayout()
        CType(Me.MainSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplit.Panel1.SuspendLayout()
        Me.MainSplit.Panel2.SuspendLayout()
        Me.MainSplit.SuspendLayout()
        Me.ActionsGroup.SuspendLayout()
        CType(Me.EntryBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlagsGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.ComboBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuxBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelConstruct
        '
        LabelConstruct.AutoSize = True
        LabelConstruct.Location = New System.Drawing.Point(159, 105)
        LabelConstruct.Name = ResourceStrings.GetString(2145857267)
        LabelConstruct.Size = New System.Drawing.Size(59, 12)
        LabelConstruct.TabIndex = 23
        LabelConstruct.Text = ResourceStrings.GetString(2145857249)
        '
        'LabelSection
        '
        LabelSection.AutoSize = True
        LabelSection.Location = New System.Drawing.Point(9, 105)
        LabelSection.Name = ResourceStrings.GetString(2145857046)
        LabelSection.Size = New System.Drawing.Size(59, 12)
        LabelSection.TabIndex = 21
        LabelSection.Text = ResourceStrings.GetString(2145857082)
        '
        'LabelItem
        '
        LabelItem.AutoSize = True
        LabelItem.Location = New System.Drawing.Point(9, 78)
        LabelItem.Name = ResourceStrings.GetString(2145857067)
        LabelItem.Size = New System.Drawing.Size(59, 12)
        LabelItem.TabIndex = 19
        LabelItem.Text = ResourceStrings.GetString(2145857119)
        '
        'LabelUnit
        '
        LabelUnit.AutoSize = True
        LabelUnit.Location = New System.Drawing.Point(9, 51)
        LabelUnit.Name = ResourceStrings.GetString(2145857100)
        LabelUnit.Size = New System.Drawing.Size(59, 12)
        LabelUnit.TabIndex = 17
        LabelUnit.Text = ResourceStrings.GetString(2145857136)
        '
        'LabelAbbreviation
        '
        LabelAbbreviation.AutoSize = True
        LabelAbbreviation.Location = New System.Drawing.Point(116, 47)
        LabelAbbreviation.Name = ResourceStrings.GetString(2145857121)
        LabelAbbreviation.Size = New System.Drawing.Size(0, 12)
        LabelAbbreviation.TabIndex = 41
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.GeneralPage)
        Me.MainTabs.Controls.Add(Me.SecondPage)
        Me.MainTabs.Controls.Add(Me.ThirdPage)
        Me.MainTabs.Controls.Add(Me.FourthPage)
        Me.MainTabs.Controls.Add(Me.FifthPage)
        Me.MainTabs.Controls.Add(Me.SixthPage)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainTabs.HotTrack = True
        Me.MainTabs.ItemSize = New System.Drawing.Size(48, 17)
        Me.MainTabs.Location = New System.Drawing.Point(0, 0)
        Me.MainTabs.Margin = New System.Windows.Forms.Padding(0)
        Me.MainTabs.Name = ResourceStrings.GetString(2145654282)
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(325, 22)
        Me.MainTabs.TabIndex = 0
        '
        'GeneralPage
        '
        Me.GeneralPage.Location = New System.Drawing.Point(4, 21)
        Me.GeneralPage.Name = ResourceStrings.GetString(2145654328)
        Me.GeneralPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GeneralPage.Size = New System.Drawing.Size(317, 0)
        Me.GeneralPage.TabIndex = 0
        Me.GeneralPage.Text = ResourceStrings.GetString(2145857430)
        Me.GeneralPage.UseVisualStyleBackColor = True
        '
        'SecondPage
        '
        Me.SecondPage.Location = New System.Drawing.Point(4, 21)
        Me.SecondPage.Name = ResourceStrings.GetString(2145654349)
        Me.SecondPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SecondPage.Size = New System.Drawing.Size(317, 0)
        Me.SecondPage.TabIndex = 1
        Me.SecondPage.Text = ResourceStrings.GetString(2145857421)
        Me.SecondPage.UseVisualStyleBackColor = True
        '
        'ThirdPage
        '
        Me.ThirdPage.Location = New System.Drawing.Point(4, 21)
        Me.ThirdPage.Name = ResourceStrings.GetString(2145897100)
        Me.ThirdPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ThirdPage.Size = New System.Drawing.Size(317, 0)
        Me.ThirdPage.TabIndex = 2
        Me.ThirdPage.Text = ResourceStrings.GetString(2145857464)
        Me.ThirdPage.UseVisualStyleBackColor = True
        '
        'FourthPage
        '
        Me.FourthPage.Location = New System.Drawing.Point(4, 21)
        Me.FourthPage.Name = ResourceStrings.GetString(2145863151)
        Me.FourthPage.Padding = New System.Windows.Forms.Padding(3)
        Me.FourthPage.Size = New System.Drawing.Size(317, 0)
        Me.FourthPage.TabIndex = 3
        Me.FourthPage.Text = ResourceStrings.GetString(2145857463)
        Me.FourthPage.UseVisualStyleBackColor = True
        '
        'FifthPage
        '
        Me.FifthPage.Location = New System.Drawing.Point(4, 21)
        Me.FifthPage.Name = ResourceStrings.GetString(2145868484)
        Me.FifthPage.Padding = New System.Windows.Forms.Padding(3)
        Me.FifthPage.Size = New System.Drawing.Size(317, 0)
        Me.FifthPage.TabIndex = 4
        Me.FifthPage.Text = ResourceStrings.GetString(2145857442)
        Me.FifthPage.UseVisualStyleBackColor = True
        '
        'SixthPage
        '
        Me.SixthPage.Location = New System.Drawing.Point(4, 21)
        Me.SixthPage.Name = ResourceStrings.GetString(2145857497)
        Me.SixthPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SixthPage.Size = New System.Drawing.Size(317, 0)
        Me.SixthPage.TabIndex = 5
        Me.SixthPage.Text = ResourceStrings.GetString(2145857480)
        Me.SixthPage.UseVisualStyleBackColor = True
        '
        'ItemTree
        '
        Me.ItemTree.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemTree.Location = New System.Drawing.Point(0, 22)
        Me.ItemTree.Margin = New System.Windows.Forms.Padding(0)
        Me.ItemTree.Name = ResourceStrings.GetString(2145857479)
        Me.ItemTree.ShowNodeToolTips = True
        Me.ItemTree.Size = New System.Drawing.Size(325, 481)
        Me.ItemTree.TabIndex = 1
        '
        'DetailButton
        '
        Me.DetailButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DetailButton.Location = New System.Drawing.Point(15, 466)
        Me.DetailButton.Name = ResourceStrings.GetString(2145658339)
        Me.DetailButton.Size = New System.Drawing.Size(67, 23)
        Me.DetailButton.TabIndex = 2
        Me.DetailButton.Text = ResourceStrings.GetString(2145890244)
        Me.DetailButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(161, 466)
        Me.SaveButton.Name = ResourceStrings.GetString(2145672138)
        Me.SaveButton.Size = New System.Drawing.Size(67, 23)
        Me.SaveButton.TabIndex = 3
        Me.SaveButton.Text = ResourceStrings.GetString(2145899126)
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.Location = New System.Drawing.Point(88, 466)
        Me.DeleteButton.Name = ResourceStrings.GetString(2145652869)
        Me.DeleteButton.Size = New System.Drawing.Size(67, 23)
        Me.DeleteButton.TabIndex = 4
        Me.DeleteButton.Text = ResourceStrings.GetString(2145890283)
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.Location = New System.Drawing.Point(234, 466)
        Me.CloseButton.Name = ResourceStrings.GetString(2145766683)
        Me.CloseButton.Size = New System.Drawing.Size(67, 23)
        Me.CloseButton.TabIndex = 8
        Me.CloseButton.Text = ResourceStrings.GetString(2145652509)
        '
        'MainSplit
        '
        Me.MainSplit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplit.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MainSplit.IsSplitterFixed = True
        Me.MainSplit.Location = New System.Drawing.Point(0, 0)
        Me.MainSplit.Name = ResourceStrings.GetString(2145658335)
        '
        'MainSplit.Panel1
        '
        Me.MainSplit.Panel1.Controls.Add(Me.ItemTree)
        Me.MainSplit.Panel1.Controls.Add(Me.MainTabs)
        '
        'MainSplit.Panel2
        '
        Me.MainSplit.Panel2.AutoScroll = True
        Me.MainSplit.Panel2.Controls.Add(Me.ActionsGroup)
        Me.MainSplit.Panel2.Controls.Add(Me.FlagsGroup)
        Me.MainSplit.Panel2.Controls.Add(Me.OptionsGroup)
        Me.MainSplit.Panel2.Controls.Add(Me.CloseButton)
        Me.MainSplit.Panel2.Controls.Add(Me.DetailButton)
        Me.MainSplit.Panel2.Controls.Add(Me.HiddenCheck)
        Me.MainSplit.Panel2.Controls.Add(Me.DeleteButton)
        Me.MainSplit.Panel2.Controls.Add(Me.SaveButton)
        Me.MainSplit.Panel2.Controls.Add(Me.NewNameBox)
        Me.MainSplit.Panel2.Controls.Add(Me.GroupCombo)
        Me.MainSplit.Panel2.Controls.Add(Me.ModeCombo)
        Me.MainSplit.Panel2.Controls.Add(Me.TitleBox)
        Me.MainSplit.Panel2.Controls.Add(LabelConstruct)
        Me.MainSplit.Panel2.Controls.Add(LabelSection)
        Me.MainSplit.Panel2.Controls.Add(LabelItem)
        Me.MainSplit.Panel2.Controls.Add(LabelUnit)
        Me.MainSplit.Panel2.Controls.Add(Me.WarningLabel)
        Me.MainSplit.Size = New System.Drawing.Size(640, 503)
        Me.MainSplit.SplitterDistance = 325
        Me.MainSplit.TabIndex = 9
        '
        'ActionsGroup
        '
        Me.ActionsGroup.Controls.Add(Me.ResetButton)
        Me.ActionsGroup.Controls.Add(Me.PurgeButton)
        Me.ActionsGroup.Controls.Add(Me.SyncCheck)
        Me.ActionsGroup.Location = New System.Drawing.Point(11, 399)
        Me.ActionsGroup.Name = ResourceStrings.GetString(2145652739)
        Me.ActionsGroup.Size = New System.Drawing.Size(289, 50)
        Me.ActionsGroup.TabIndex = 42
        Me.ActionsGroup.TabStop = False
        Me.ActionsGroup.Text = ResourceStrings.GetString(2145857527)
        '
        'ResetButton
        '
        Me.ResetButton.Location = New System.Drawing.Point(193, 21)
        Me.ResetButton.Name = ResourceStrings.GetString(2145654427)
        Me.ResetButton.Size = New System.Drawing.Size(90, 23)
        Me.ResetButton.TabIndex = 42
        Me.ResetButton.Text = ResourceStrings.GetString(2145857300)
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'PurgeButton
        '
        Me.PurgeButton.Location = New System.Drawing.Point(97, 21)
        Me.PurgeButton.Name = ResourceStrings.GetString(2145653612)
        Me.PurgeButton.Size = New System.Drawing.Size(90, 23)
        Me.PurgeButton.TabIndex = 41
        Me.PurgeButton.Text = ResourceStrings.GetString(2145857339)
        Me.PurgeButton.UseVisualStyleBackColor = True
        '
        'SyncCheck
        '
        Me.SyncCheck.AutoSize = True
        Me.SyncCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698884), True))
        Me.SyncCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SyncCheck.Location = New System.Drawing.Point(11, 25)
        Me.SyncCheck.Name = ResourceStrings.GetString(2145857326)
        Me.SyncCheck.Size = New System.Drawing.Size(72, 16)
        Me.SyncCheck.TabIndex = 29
        Me.SyncCheck.Text = ResourceStrings.GetString(2145857367)
        Me.SyncCheck.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.SyncCheck.UseVisualStyleBackColor = True
        '
        'EntryBinding
        '
        Me.EntryBinding.DataMember = ResourceStrings.GetString(2145867797)
        Me.EntryBinding.DataSource = Me.AppData
        '
        'AppData
        '
        Me.AppData.DataSetName = ResourceStrings.GetString(2145774249)
        Me.AppData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FlagsGroup
        '
        Me.FlagsGroup.Controls.Add(Me.RefreshCheck)
        Me.FlagsGroup.Controls.Add(Me.ClearButton)
        Me.FlagsGroup.Controls.Add(Me.WrapCheck)
        Me.FlagsGroup.Controls.Add(Me.CaseCheck)
        Me.FlagsGroup.Controls.Add(Me.PartnerCheck)
        Me.FlagsGroup.Controls.Add(LabelAbbreviation)
        Me.FlagsGroup.Controls.Add(Me.MirrorCheck)
        Me.FlagsGroup.Controls.Add(Me.CascadeCheck)
        Me.FlagsGroup.Location = New System.Drawing.Point(10, 271)
        Me.FlagsGroup.Name = ResourceStrings.GetString(2145662880)
        Me.FlagsGroup.Size = New System.Drawing.Size(291, 122)
        Me.FlagsGroup.TabIndex = 35
        Me.FlagsGroup.TabStop = False
        Me.FlagsGroup.Text = ResourceStrings.GetString(2145857350)
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(11, 91)
        Me.ClearButton.Name = ResourceStrings.GetString(2145653114)
        Me.ClearButton.Size = New System.Drawing.Size(273, 23)
        Me.ClearButton.TabIndex = 43
        Me.ClearButton.Text = ResourceStrings.GetString(2145857397)
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'WrapCheck
        '
        Me.WrapCheck.AutoSize = True
        Me.WrapCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698110), True))
        Me.WrapCheck.Location = New System.Drawing.Point(12, 46)
        Me.WrapCheck.Name = ResourceStrings.GetString(2145856660)
        Me.WrapCheck.Size = New System.Drawing.Size(72, 16)
        Me.WrapCheck.TabIndex = 45
        Me.WrapCheck.Text = ResourceStrings.GetString(2145856691)
        Me.WrapCheck.UseVisualStyleBackColor = True
        '
        'CaseCheck
        '
        Me.CaseCheck.AutoSize = True
        Me.CaseCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698890), True))
        Me.CaseCheck.Location = New System.Drawing.Point(12, 68)
        Me.CaseCheck.Name = ResourceStrings.GetString(2145856674)
        Me.CaseCheck.Size = New System.Drawing.Size(150, 16)
        Me.CaseCheck.TabIndex = 44
        Me.CaseCheck.Text = ResourceStrings.GetString(2145856724)
        Me.CaseCheck.UseVisualStyleBackColor = True
        '
        'PartnerCheck
        '
        Me.PartnerCheck.AutoSize = True
        Me.PartnerCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698853), True))
        Me.PartnerCheck.Location = New System.Drawing.Point(215, 26)
        Me.PartnerCheck.Name = ResourceStrings.GetString(2145856753)
        Me.PartnerCheck.Size = New System.Drawing.Size(72, 16)
        Me.PartnerCheck.TabIndex = 43
        Me.PartnerCheck.Text = ResourceStrings.GetString(2145856542)
        Me.PartnerCheck.UseVisualStyleBackColor = True
        '
        'MirrorCheck
        '
        Me.MirrorCheck.AutoSize = True
        Me.MirrorCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698857), True))
        Me.MirrorCheck.Location = New System.Drawing.Point(118, 26)
        Me.MirrorCheck.Name = ResourceStrings.GetString(2145856521)
        Me.MirrorCheck.Size = New System.Drawing.Size(96, 16)
        Me.MirrorCheck.TabIndex = 42
        Me.MirrorCheck.Text = ResourceStrings.GetString(2145856573)
        Me.MirrorCheck.UseVisualStyleBackColor = True
        '
        'CascadeCheck
        '
        Me.CascadeCheck.AutoSize = True
        Me.CascadeCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698060), True))
        Me.CascadeCheck.Location = New System.Drawing.Point(12, 26)
        Me.CascadeCheck.Name = ResourceStrings.GetString(2145856544)
        Me.CascadeCheck.Size = New System.Drawing.Size(96, 16)
        Me.CascadeCheck.TabIndex = 41
        Me.CascadeCheck.Text = ResourceStrings.GetString(2145856586)
        Me.CascadeCheck.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.RemoveAllButton)
        Me.OptionsGroup.Controls.Add(Me.FirstCheck)
        Me.OptionsGroup.Controls.Add(Me.SecondCheck)
        Me.OptionsGroup.Controls.Add(Me.ThirdCheck)
        Me.OptionsGroup.Controls.Add(Me.LeftCheck)
        Me.OptionsGroup.Controls.Add(Me.ShowCheck)
        Me.OptionsGroup.Controls.Add(Me.ExtraLabel)
        Me.OptionsGroup.Controls.Add(Me.ExtraTextBox)
        Me.OptionsGroup.Controls.Add(Me.ExtraCheck)
        Me.OptionsGroup.Location = New System.Drawing.Point(10, 140)
        Me.OptionsGroup.Name = ResourceStrings.GetString(2145662676)
        Me.OptionsGroup.Size = New System.Drawing.Size(291, 121)
        Me.OptionsGroup.TabIndex = 34
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = ResourceStrings.GetString(2145906815)
        '
        'RemoveAllButton
        '
        Me.RemoveAllButton.Location = New System.Drawing.Point(11, 92)
        Me.RemoveAllButton.Name = ResourceStrings.GetString(2145856633)
        Me.RemoveAllButton.Size = New System.Drawing.Size(273, 23)
        Me.RemoveAllButton.TabIndex = 44
        Me.RemoveAllButton.Text = ResourceStrings.GetString(2145856619)
        Me.RemoveAllButton.UseVisualStyleBackColor = True
        '
        'FirstCheck
        '
        Me.FirstCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698114), True))
        Me.FirstCheck.Location = New System.Drawing.Point(203, 66)
        Me.FirstCheck.Name = ResourceStrings.GetString(2145856906)
        Me.FirstCheck.Size = New System.Drawing.Size(75, 24)
        Me.FirstCheck.TabIndex = 43
        Me.FirstCheck.Text = ResourceStrings.GetString(2145856946)
        Me.FirstCheck.UseVisualStyleBackColor = True
        '
        'SecondCheck
        '
        Me.SecondCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698140), True))
        Me.SecondCheck.Location = New System.Drawing.Point(118, 66)
        Me.SecondCheck.Name = ResourceStrings.GetString(2145856941)
        Me.SecondCheck.Size = New System.Drawing.Size(76, 24)
        Me.SecondCheck.TabIndex = 42
        Me.SecondCheck.Text = ResourceStrings.GetString(2145856971)
        Me.SecondCheck.UseVisualStyleBackColor = True
        '
        'ThirdCheck
        '
        Me.ThirdCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698067), True))
        Me.ThirdCheck.Location = New System.Drawing.Point(118, 42)
        Me.ThirdCheck.Name = ResourceStrings.GetString(2145857018)
        Me.ThirdCheck.Size = New System.Drawing.Size(79, 24)
        Me.ThirdCheck.TabIndex = 41
        Me.ThirdCheck.Text = ResourceStrings.GetString(2145857007)
        Me.ThirdCheck.UseVisualStyleBackColor = True
        '
        'LeftCheck
        '
        Me.LeftCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698092), True))
        Me.LeftCheck.Location = New System.Drawing.Point(12, 66)
        Me.LeftCheck.Name = ResourceStrings.GetString(2145856798)
        Me.LeftCheck.Size = New System.Drawing.Size(104, 24)
        Me.LeftCheck.TabIndex = 39
        Me.LeftCheck.Text = ResourceStrings.GetString(2145856774)
        Me.LeftCheck.UseVisualStyleBackColor = True
        '
        'ShowCheck
        '
        Me.ShowCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145699467), True))
        Me.ShowCheck.Location = New System.Drawing.Point(12, 42)
        Me.ShowCheck.Name = ResourceStrings.GetString(2145856821)
        Me.ShowCheck.Size = New System.Drawing.Size(110, 24)
        Me.ShowCheck.TabIndex = 38
        Me.ShowCheck.Text = ResourceStrings.GetString(2145906940)
        Me.ShowCheck.UseVisualStyleBackColor = True
        '
        'ExtraLabel
        '
        Me.ExtraLabel.AutoSize = True
        Me.ExtraLabel.Enabled = False
        Me.ExtraLabel.Location = New System.Drawing.Point(89, 23)
        Me.ExtraLabel.Name = ResourceStrings.GetString(2145672164)
        Me.ExtraLabel.Size = New System.Drawing.Size(53, 12)
        Me.ExtraLabel.TabIndex = 32
        Me.ExtraLabel.Text = ResourceStrings.GetString(2145856863)
        '
        'ExtraTextBox
        '
        Me.ExtraTextBox.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145666086), Me.EntryBinding, ResourceStrings.GetString(2145856846), True))
        Me.ExtraTextBox.Enabled = False
        Me.ExtraTextBox.Location = New System.Drawing.Point(148, 18)
        Me.ExtraTextBox.Name = ResourceStrings.GetString(2145856882)
        Me.ExtraTextBox.Size = New System.Drawing.Size(54, 21)
        Me.ExtraTextBox.TabIndex = 31
        '
        'ExtraCheck
        '
        Me.ExtraCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698150), True))
        Me.ExtraCheck.Location = New System.Drawing.Point(12, 18)
        Me.ExtraCheck.Name = ResourceStrings.GetString(2145854105)
        Me.ExtraCheck.Size = New System.Drawing.Size(89, 24)
        Me.ExtraCheck.TabIndex = 30
        Me.ExtraCheck.Text = ResourceStrings.GetString(2145906711)
        Me.ExtraCheck.UseVisualStyleBackColor = True
        '
        'HiddenCheck
        '
        Me.HiddenCheck.AutoSize = True
        Me.HiddenCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698110), True))
        Me.HiddenCheck.Location = New System.Drawing.Point(161, 128)
        Me.HiddenCheck.Name = ResourceStrings.GetString(2145854138)
        Me.HiddenCheck.Size = New System.Drawing.Size(72, 16)
        Me.HiddenCheck.TabIndex = 40
        Me.HiddenCheck.Text = ResourceStrings.GetString(2145856691)
        Me.HiddenCheck.UseVisualStyleBackColor = True
        Me.HiddenCheck.Visible = False
        '
        'NewNameBox
        '
        Me.NewNameBox.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145666086), Me.EntryBinding, ResourceStrings.GetString(2145699010), True))
        Me.NewNameBox.Location = New System.Drawing.Point(75, 75)
        Me.NewNameBox.Name = ResourceStrings.GetString(2145854112)
        Me.NewNameBox.Size = New System.Drawing.Size(226, 21)
        Me.NewNameBox.TabIndex = 20
        '
        'GroupCombo
        '
        Me.GroupCombo.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145666463), Me.EntryBinding, ResourceStrings.GetString(2145699069), True))
        Me.GroupCombo.DataSource = Me.ComboBinding
        Me.GroupCombo.DisplayMember = ResourceStrings.GetString(2145854154)
        Me.GroupCombo.Enabled = False
        Me.GroupCombo.FormattingEnabled = True
        Me.GroupCombo.Location = New System.Drawing.Point(75, 102)
        Me.GroupCombo.Name = ResourceStrings.GetString(2145854148)
        Me.GroupCombo.Size = New System.Drawing.Size(70, 20)
        Me.GroupCombo.TabIndex = 22
        Me.GroupCombo.ValueMember = ResourceStrings.GetString(2145774839)
        '
        'ComboBinding
        '
        Me.ComboBinding.DataMember = ResourceStrings.GetString(2145854191)
        Me.ComboBinding.DataSource = Me.AppData
        '
        'ModeCombo
        '
        Me.ModeCombo.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145666086), Me.EntryBinding, ResourceStrings.GetString(2145699461), True))
        Me.ModeCombo.Enabled = False
        Me.ModeCombo.FormattingEnabled = True
        Me.ModeCombo.Items.AddRange(New Object() {ResourceStrings.GetString(2145773893), ResourceStrings.GetString(2145773866)})
        Me.ModeCombo.Location = New System.Drawing.Point(225, 102)
        Me.ModeCombo.Name = ResourceStrings.GetString(2145853968)
        Me.ModeCombo.Size = New System.Drawing.Size(76, 20)
        Me.ModeCombo.TabIndex = 24
        '
        'TitleBox
        '
        Me.TitleBox.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145666086), Me.EntryBinding, ResourceStrings.GetString(2145774178), True))
        Me.TitleBox.Enabled = False
        Me.TitleBox.Location = New System.Drawing.Point(75, 48)
        Me.TitleBox.Name = ResourceStrings.GetString(2145853957)
        Me.TitleBox.Size = New System.Drawing.Size(226, 21)
        Me.TitleBox.TabIndex = 18
        '
        'WarningLabel
        '
        Me.WarningLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(2145671521), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.WarningLabel.ForeColor = System.Drawing.Color.Red
        Me.WarningLabel.Location = New System.Drawing.Point(9, 6)
        Me.WarningLabel.Name = ResourceStrings.GetString(2145672116)
        Me.WarningLabel.Size = New System.Drawing.Size(292, 27)
        Me.WarningLabel.TabIndex = 27
        Me.WarningLabel.Text = ResourceStrings.GetString(2145853999)
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CodeAdapter
        '
        Me.CodeAdapter.SetClearBeforeFill(True)
        '
        'ItemAdapter
        '
        Me.ItemAdapter.SetClearBeforeFill(True)
        '
        'ModelAdapter
        '
        Me.ModelAdapter.SetUseDataSetBackup(False)
        Me.ModelAdapter.SetTableAdapter02(Nothing)
        Me.ModelAdapter.SetTableAdapter01(Nothing)
        Me.ModelAdapter.SetTableAdapter04(Nothing)
        Me.ModelAdapter.SetTableAdapter03(Nothing)
        Me.ModelAdapter.SetTableAdapter06(Nothing)
        Me.ModelAdapter.SetTableAdapter05(Nothing)
        Me.ModelAdapter.SetTableAdapter07(Nothing)
        Me.ModelAdapter.SetTableAdapter08(Nothing)
        Me.ModelAdapter.SetTableAdapter40(Nothing)
        Me.ModelAdapter.SetTableAdapter09(Nothing)
        Me.ModelAdapter.SetTableAdapter10(Nothing)
        Me.ModelAdapter.SetTableAdapter11(Me.ItemAdapter)
        Me.ModelAdapter.SetTableAdapter39(Nothing)
        Me.ModelAdapter.SetTableAdapter12(Nothing)
        Me.ModelAdapter.SetTableAdapter13(Nothing)
        Me.ModelAdapter.SetTableAdapter37(Nothing)
        Me.ModelAdapter.SetTableAdapter14(Nothing)
        Me.ModelAdapter.SetTableAdapter15(Nothing)
        Me.ModelAdapter.SetTableAdapter17(Nothing)
        Me.ModelAdapter.SetTableAdapter18(Nothing)
        Me.ModelAdapter.SetTableAdapter19(Nothing)
        Me.ModelAdapter.SetTableAdapter16(Nothing)
        Me.ModelAdapter.SetTableAdapter20(Nothing)
        Me.ModelAdapter.SetTableAdapter36(Nothing)
        Me.ModelAdapter.SetTableAdapter21(Nothing)
        Me.ModelAdapter.SetTableAdapter23(Nothing)
        Me.ModelAdapter.SetTableAdapter24(Nothing)
        Me.ModelAdapter.SetTableAdapter22(Nothing)
        Me.ModelAdapter.SetTableAdapter25(Nothing)
        Me.ModelAdapter.SetTableAdapter38(Nothing)
        Me.ModelAdapter.SetTableAdapter28(Nothing)
        Me.ModelAdapter.SetTableAdapter27(Nothing)
        Me.ModelAdapter.SetTableAdapter29(Nothing)
        Me.ModelAdapter.SetTableAdapter26(Nothing)
        Me.ModelAdapter.SetTableAdapter30(Nothing)
        Me.ModelAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.ModelAdapter.SetTableAdapter31(Nothing)
        Me.ModelAdapter.SetTableAdapter32(Nothing)
        Me.ModelAdapter.SetTableAdapter34(Nothing)
        Me.ModelAdapter.SetTableAdapter35(Nothing)
        Me.ModelAdapter.SetTableAdapter33(Nothing)
        '
        'AuxBinding
        '
        Me.AuxBinding.DataMember = ResourceStrings.GetString(2145854336)
        Me.AuxBinding.DataSource = Me.AppData
        '
        'SettingsAdapter
        '
        Me.SettingsAdapter.SetClearBeforeFill(True)
        '
        'RefreshCheck
        '
        Me.RefreshCheck.AutoSize = True
        Me.RefreshCheck.DataBindings.Add(New System.Windows.Forms.Binding(ResourceStrings.GetString(2145899049), Me.EntryBinding, ResourceStrings.GetString(2145698933), True))
        Me.RefreshCheck.Location = New System.Drawing.Point(118, 48)
        Me.RefreshCheck.Name = ResourceStrings.GetString(2145854388)
        Me.RefreshCheck.Size = New System.Drawing.Size(96, 16)
        Me.RefreshCheck.TabIndex = 46
        Me.RefreshCheck.Text = ResourceStrings.GetString(2145854417)
        Me.RefreshCheck.UseVisualStyleBackColor = True
        '
        'EntryManagerForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(640, 503)
        Me.Controls.Add(Me.MainSplit)
        Me.Icon = CType(resources.GetObject(ResourceStrings.GetString(2145666244)), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = ResourceStrings.GetString(2145854404)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.GetString(2145854449)
        Me.MainTabs.ResumeLayout(False)
        Me.MainSplit.Panel1.ResumeLayout(False)
        Me.MainSplit.Panel2.ResumeLayout(False)
        Me.MainSplit.Panel2.PerformLayout()
        CType(Me.MainSplit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplit.ResumeLayout(False)
        Me.ActionsGroup.ResumeLayout(False)
        Me.ActionsGroup.PerformLayout()
        CType(Me.EntryBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlagsGroup.ResumeLayout(False)
        Me.FlagsGroup.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.ComboBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuxBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents GeneralPage As System.Windows.Forms.TabPage
    Friend WithEvents SecondPage As System.Windows.Forms.TabPage
    Friend WithEvents ThirdPage As System.Windows.Forms.TabPage
    Friend WithEvents FourthPage As System.Windows.Forms.TabPage
    Friend WithEvents FifthPage As System.Windows.Forms.TabPage
    Friend WithEvents SixthPage As System.Windows.Forms.TabPage
    Friend WithEvents ItemTree As System.Windows.Forms.TreeView
    Friend WithEvents DetailButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents MainSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents NewNameBox As System.Windows.Forms.TextBox
    Friend WithEvents EntryBinding As System.Windows.Forms.BindingSource
    Friend WithEvents AppData As TempAccDataSet
    Friend WithEvents GroupCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBinding As System.Windows.Forms.BindingSource
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents CodeAdapter As RecordTableAdapter2
    Friend WithEvents ItemAdapter As AccountTableAdapter14
    Friend WithEvents ModelAdapter As TableAdapterManager
    Friend WithEvents SyncCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ExtraCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ExtraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ShowCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AuxBinding As System.Windows.Forms.BindingSource
    Friend WithEvents SettingsAdapter As AccountsTableAdapter14
    Friend WithEvents FlagsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HiddenCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LeftCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CascadeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FirstCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SecondCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MirrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PartnerCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PurgeButton As System.Windows.Forms.Button
    Friend WithEvents ActionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CaseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents WrapCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents RemoveAllButton As System.Windows.Forms.Button
    Friend WithEvents RefreshCheck As System.Windows.Forms.CheckBox

End Class
