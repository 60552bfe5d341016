<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportOptionsForm2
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportOptionsForm2))
        Me.PeriodGroup = New System.Windows.Forms.GroupBox()
        Me.YearLabel = New System.Windows.Forms.Label()
        Me.MonthSuffixLabel = New System.Windows.Forms.Label()
        Me.YearPicker = New System.Windows.Forms.NumericUpDown()
        Me.EndMonthPicker = New System.Windows.Forms.NumericUpDown()
        Me.StartMonthPicker = New System.Windows.Forms.NumericUpDown()
        Me.MonthToLabel = New System.Windows.Forms.Label()
        Me.MonthFromLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.FilterGroup = New System.Windows.Forms.GroupBox()
        Me.TabToggle9Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle8Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle5Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle4Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle6Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle3Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle2Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle7Box = New System.Windows.Forms.CheckBox()
        Me.TabToggle1Box = New System.Windows.Forms.CheckBox()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.FirstTab = New System.Windows.Forms.TabPage()
        Me.TableOneGrid = New System.Windows.Forms.DataGridView()
        Me.TableOneNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableOneSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableOneBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccDataSet = New TempAccDataSet()
        Me.SecondTab = New System.Windows.Forms.TabPage()
        Me.TableTwoGrid = New System.Windows.Forms.DataGridView()
        Me.TableTwoNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableTwoSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableTwoKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableTwoBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.ThirdTab = New System.Windows.Forms.TabPage()
        Me.TableThreeGrid = New System.Windows.Forms.DataGridView()
        Me.TableThreeNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableThreeSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableThreeBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.FourthTab = New System.Windows.Forms.TabPage()
        Me.TableFourGrid = New System.Windows.Forms.DataGridView()
        Me.TableFourNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableFourSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableFourBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.FifthTab = New System.Windows.Forms.TabPage()
        Me.TableFiveGrid = New System.Windows.Forms.DataGridView()
        Me.TableFiveNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableFiveSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableFiveBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.SixthTab = New System.Windows.Forms.TabPage()
        Me.TableSixGrid = New System.Windows.Forms.DataGridView()
        Me.TableSixNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableSixSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableSixBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeventhTab = New System.Windows.Forms.TabPage()
        Me.TableSevenGrid = New System.Windows.Forms.DataGridView()
        Me.TableSevenNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableSevenSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableSevenBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.EighthTab = New System.Windows.Forms.TabPage()
        Me.TableEightGrid = New System.Windows.Forms.DataGridView()
        Me.TableEightNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableEightSelectColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableEightBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.NinthTab = New System.Windows.Forms.TabPage()
        Me.TableNineGrid = New System.Windows.Forms.DataGridView()
        Me.TableNineColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableNineColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableNineColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableNineAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableOneAdapter = New AccountTableAdapter7()
        Me.TableTwoAdapter = New TableAdapterManager()
        Me.TableThreeAdapter = New AccountsTableAdapter5()
        Me.TableSixAdapter = New RecordsTableAdapter()
        Me.TableFiveAdapter = New AccountTableAdapter()
        Me.TableEightAdapter = New AccountsTableAdapter3()
        Me.TableFourAdapter = New AccountTableAdapter6()
        Me.TableSevenAdapter = New AccountTableAdapter3()
        Me.ShowOptionsBox = New System.Windows.Forms.CheckBox()
        Me.AccountAdapter = New AccountsTableAdapter8()
        Me.HiddenColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShowDetailsBox = New System.Windows.Forms.CheckBox()
        Me.OptionTabs = New System.Windows.Forms.TabControl()
        Me.SecondFirstTab = New System.Windows.Forms.TabPage()
        Me.SecondSecondTab = New System.Windows.Forms.TabPage()
        Me.PeriodGroup.SuspendLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndMonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartMonthPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterGroup.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.FirstTab.SuspendLayout()
        CType(Me.TableOneGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableOneBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondTab.SuspendLayout()
        CType(Me.TableTwoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableTwoBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThirdTab.SuspendLayout()
        CType(Me.TableThreeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableThreeBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FourthTab.SuspendLayout()
        CType(Me.TableFourGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableFourBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FifthTab.SuspendLayout()
        CType(Me.TableFiveGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableFiveBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SixthTab.SuspendLayout()
        CType(Me.TableSixGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableSixBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SeventhTab.SuspendLayout()
        CType(Me.TableSevenGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableSevenBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EighthTab.SuspendLayout()
        CType(Me.TableEightGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableEightBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NinthTab.SuspendLayout()
        CType(Me.TableNineGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionTabs.SuspendLayout()
        Me.SecondFirstTab.SuspendLayout()
        Me.SecondSecondTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'PeriodGroup
        '
        Me.PeriodGroup.Controls.Add(Me.YearLabel)
        Me.PeriodGroup.Controls.Add(Me.MonthSuffixLabel)
        Me.PeriodGroup.Controls.Add(Me.YearPicker)
        Me.PeriodGroup.Controls.Add(Me.EndMonthPicker)
        Me.PeriodGroup.Controls.Add(Me.StartMonthPicker)
        Me.PeriodGroup.Controls.Add(Me.MonthToLabel)
        Me.PeriodGroup.Controls.Add(Me.MonthFromLabel)
        Me.PeriodGroup.Location = New System.Drawing.Point(15, 12)
        Me.PeriodGroup.Name = "PeriodGroup"
        Me.PeriodGroup.Size = New System.Drawing.Size(388, 49)
        Me.PeriodGroup.TabIndex = 1
        Me.PeriodGroup.TabStop = False
        Me.PeriodGroup.Text = "报表时间"
        '
        'YearLabel
        '
        Me.YearLabel.AutoSize = True
        Me.YearLabel.Location = New System.Drawing.Point(19, 22)
        Me.YearLabel.Name = "YearLabel"
        Me.YearLabel.Size = New System.Drawing.Size(65, 12)
        Me.YearLabel.TabIndex = 25
        Me.YearLabel.Text = "起始日期："
        '
        'MonthSuffixLabel
        '
        Me.MonthSuffixLabel.AutoSize = True
        Me.MonthSuffixLabel.Location = New System.Drawing.Point(364, 22)
        Me.MonthSuffixLabel.Name = "MonthSuffixLabel"
        Me.MonthSuffixLabel.Size = New System.Drawing.Size(17, 12)
        Me.MonthSuffixLabel.TabIndex = 24
        Me.MonthSuffixLabel.Text = "年"
        '
        'YearPicker
        '
        Me.YearPicker.Location = New System.Drawing.Point(93, 20)
        Me.YearPicker.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.YearPicker.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.YearPicker.Name = "YearPicker"
        Me.YearPicker.Size = New System.Drawing.Size(49, 21)
        Me.YearPicker.TabIndex = 23
        Me.YearPicker.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'EndMonthPicker
        '
        Me.EndMonthPicker.Location = New System.Drawing.Point(316, 17)
        Me.EndMonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.EndMonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EndMonthPicker.Name = "EndMonthPicker"
        Me.EndMonthPicker.Size = New System.Drawing.Size(42, 21)
        Me.EndMonthPicker.TabIndex = 19
        Me.EndMonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EndMonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StartMonthPicker
        '
        Me.StartMonthPicker.Location = New System.Drawing.Point(223, 17)
        Me.StartMonthPicker.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.StartMonthPicker.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StartMonthPicker.Name = "StartMonthPicker"
        Me.StartMonthPicker.Size = New System.Drawing.Size(49, 21)
        Me.StartMonthPicker.TabIndex = 18
        Me.StartMonthPicker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StartMonthPicker.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'MonthToLabel
        '
        Me.MonthToLabel.AutoSize = True
        Me.MonthToLabel.Location = New System.Drawing.Point(276, 22)
        Me.MonthToLabel.Name = "MonthToLabel"
        Me.MonthToLabel.Size = New System.Drawing.Size(35, 12)
        Me.MonthToLabel.TabIndex = 3
        Me.MonthToLabel.Text = "月份："
        '
        'MonthFromLabel
        '
        Me.MonthFromLabel.AutoSize = True
        Me.MonthFromLabel.Location = New System.Drawing.Point(149, 22)
        Me.MonthFromLabel.Name = "MonthFromLabel"
        Me.MonthFromLabel.Size = New System.Drawing.Size(77, 12)
        Me.MonthFromLabel.TabIndex = 2
        Me.MonthFromLabel.Text = "报表类别："
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(324, 334)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "取消"
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(233, 334)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(85, 23)
        Me.OkButton.TabIndex = 8
        Me.OkButton.Text = "确定"
        '
        'FilterGroup
        '
        Me.FilterGroup.Controls.Add(Me.TabToggle9Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle8Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle5Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle4Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle6Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle3Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle2Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle7Box)
        Me.FilterGroup.Controls.Add(Me.TabToggle1Box)
        Me.FilterGroup.Location = New System.Drawing.Point(6, 26)
        Me.FilterGroup.Name = "FilterGroup"
        Me.FilterGroup.Size = New System.Drawing.Size(371, 74)
        Me.FilterGroup.TabIndex = 10
        Me.FilterGroup.TabStop = False
        Me.FilterGroup.Text = "可选项"
        '
        'TabToggle9Box
        '
        Me.TabToggle9Box.Enabled = False
        Me.TabToggle9Box.Location = New System.Drawing.Point(5, 77)
        Me.TabToggle9Box.Name = "TabToggle9Box"
        Me.TabToggle9Box.Size = New System.Drawing.Size(72, 16)
        Me.TabToggle9Box.TabIndex = 52
        Me.TabToggle9Box.Text = "客户信息"
        Me.TabToggle9Box.UseVisualStyleBackColor = True
        Me.TabToggle9Box.Visible = False
        '
        'TabToggle8Box
        '
        Me.TabToggle8Box.Location = New System.Drawing.Point(272, 47)
        Me.TabToggle8Box.Name = "TabToggle8Box"
        Me.TabToggle8Box.Size = New System.Drawing.Size(96, 16)
        Me.TabToggle8Box.TabIndex = 51
        Me.TabToggle8Box.Text = "发票信息"
        Me.TabToggle8Box.UseVisualStyleBackColor = True
        '
        'TabToggle5Box
        '
        Me.TabToggle5Box.Location = New System.Drawing.Point(5, 48)
        Me.TabToggle5Box.Name = "TabToggle5Box"
        Me.TabToggle5Box.Size = New System.Drawing.Size(72, 16)
        Me.TabToggle5Box.TabIndex = 50
        Me.TabToggle5Box.Text = "交货信息"
        Me.TabToggle5Box.UseVisualStyleBackColor = True
        '
        'TabToggle4Box
        '
        Me.TabToggle4Box.Location = New System.Drawing.Point(272, 20)
        Me.TabToggle4Box.Name = "TabToggle4Box"
        Me.TabToggle4Box.Size = New System.Drawing.Size(72, 16)
        Me.TabToggle4Box.TabIndex = 49
        Me.TabToggle4Box.Text = "生产信息"
        Me.TabToggle4Box.UseVisualStyleBackColor = True
        '
        'TabToggle6Box
        '
        Me.TabToggle6Box.Location = New System.Drawing.Point(190, 47)
        Me.TabToggle6Box.Name = "TabToggle6Box"
        Me.TabToggle6Box.Size = New System.Drawing.Size(72, 16)
        Me.TabToggle6Box.TabIndex = 45
        Me.TabToggle6Box.Text = "拣货信息"
        Me.TabToggle6Box.UseVisualStyleBackColor = True
        '
        'TabToggle3Box
        '
        Me.TabToggle3Box.Location = New System.Drawing.Point(190, 20)
        Me.TabToggle3Box.Name = "TabToggle3Box"
        Me.TabToggle3Box.Size = New System.Drawing.Size(72, 16)
        Me.TabToggle3Box.TabIndex = 48
        Me.TabToggle3Box.Text = "进货信息"
        Me.TabToggle3Box.UseVisualStyleBackColor = True
        '
        'TabToggle2Box
        '
        Me.TabToggle2Box.AutoSize = True
        Me.TabToggle2Box.Location = New System.Drawing.Point(84, 20)
        Me.TabToggle2Box.Name = "TabToggle2Box"
        Me.TabToggle2Box.Size = New System.Drawing.Size(96, 16)
        Me.TabToggle2Box.TabIndex = 44
        Me.TabToggle2Box.Text = "mt/进货物料"
        Me.TabToggle2Box.UseVisualStyleBackColor = True
        '
        'TabToggle7Box
        '
        Me.TabToggle7Box.Location = New System.Drawing.Point(84, 47)
        Me.TabToggle7Box.Name = "TabToggle7Box"
        Me.TabToggle7Box.Size = New System.Drawing.Size(96, 16)
        Me.TabToggle7Box.TabIndex = 47
        Me.TabToggle7Box.Text = "出货单信息"
        Me.TabToggle7Box.UseVisualStyleBackColor = True
        '
        'TabToggle1Box
        '
        Me.TabToggle1Box.Location = New System.Drawing.Point(5, 20)
        Me.TabToggle1Box.Name = "TabToggle1Box"
        Me.TabToggle1Box.Size = New System.Drawing.Size(72, 16)
        Me.TabToggle1Box.TabIndex = 46
        Me.TabToggle1Box.Text = "库存信息"
        Me.TabToggle1Box.UseVisualStyleBackColor = True
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.FirstTab)
        Me.MainTabs.Controls.Add(Me.SecondTab)
        Me.MainTabs.Controls.Add(Me.ThirdTab)
        Me.MainTabs.Controls.Add(Me.FourthTab)
        Me.MainTabs.Controls.Add(Me.FifthTab)
        Me.MainTabs.Controls.Add(Me.SixthTab)
        Me.MainTabs.Controls.Add(Me.SeventhTab)
        Me.MainTabs.Controls.Add(Me.EighthTab)
        Me.MainTabs.Controls.Add(Me.NinthTab)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.Location = New System.Drawing.Point(3, 3)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(380, 158)
        Me.MainTabs.TabIndex = 11
        '
        'FirstTab
        '
        Me.FirstTab.AutoScroll = True
        Me.FirstTab.Controls.Add(Me.TableOneGrid)
        Me.FirstTab.Location = New System.Drawing.Point(4, 22)
        Me.FirstTab.Name = "FirstTab"
        Me.FirstTab.Padding = New System.Windows.Forms.Padding(3)
        Me.FirstTab.Size = New System.Drawing.Size(372, 132)
        Me.FirstTab.TabIndex = 0
        Me.FirstTab.Text = "库存信息"
        Me.FirstTab.UseVisualStyleBackColor = True
        '
        'TableOneGrid
        '
        Me.TableOneGrid.AllowUserToAddRows = False
        Me.TableOneGrid.AutoGenerateColumns = False
        Me.TableOneGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableOneGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableOneNameColumn, Me.TableOneSelectColumn})
        Me.TableOneGrid.DataSource = Me.TableOneBinding
        Me.TableOneGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableOneGrid.Location = New System.Drawing.Point(3, 3)
        Me.TableOneGrid.Name = "TableOneGrid"
        Me.TableOneGrid.ReadOnly = True
        Me.TableOneGrid.RowTemplate.Height = 23
        Me.TableOneGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableOneGrid.Size = New System.Drawing.Size(366, 126)
        Me.TableOneGrid.TabIndex = 0
        '
        'TableOneNameColumn
        '
        Me.TableOneNameColumn.DataPropertyName = "库存名称"
        Me.TableOneNameColumn.HeaderText = "库存名称"
        Me.TableOneNameColumn.Name = "TableOneNameColumn"
        Me.TableOneNameColumn.ReadOnly = True
        Me.TableOneNameColumn.Width = 150
        '
        'TableOneSelectColumn
        '
        Me.TableOneSelectColumn.DataPropertyName = "select"
        Me.TableOneSelectColumn.HeaderText = "是否选择"
        Me.TableOneSelectColumn.Name = "TableOneSelectColumn"
        Me.TableOneSelectColumn.ReadOnly = True
        Me.TableOneSelectColumn.Width = 150
        '
        'TableOneBinding
        '
        Me.TableOneBinding.DataMember = "kucun"
        Me.TableOneBinding.DataSource = Me.AccDataSet
        '
        'AccDataSet
        '
        Me.AccDataSet.DataSetName = "Lydata"
        Me.AccDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SecondTab
        '
        Me.SecondTab.AutoScroll = True
        Me.SecondTab.Controls.Add(Me.TableTwoGrid)
        Me.SecondTab.Location = New System.Drawing.Point(4, 22)
        Me.SecondTab.Name = "SecondTab"
        Me.SecondTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SecondTab.Size = New System.Drawing.Size(372, 132)
        Me.SecondTab.TabIndex = 1
        Me.SecondTab.Text = "生产信息"
        Me.SecondTab.UseVisualStyleBackColor = True
        '
        'TableTwoGrid
        '
        Me.TableTwoGrid.AllowUserToAddRows = False
        Me.TableTwoGrid.AutoGenerateColumns = False
        Me.TableTwoGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableTwoGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableTwoNameColumn, Me.TableTwoSelectColumn, Me.TableTwoKeyColumn})
        Me.TableTwoGrid.DataSource = Me.TableTwoBinding
        Me.TableTwoGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableTwoGrid.Location = New System.Drawing.Point(3, 3)
        Me.TableTwoGrid.Name = "TableTwoGrid"
        Me.TableTwoGrid.ReadOnly = True
        Me.TableTwoGrid.RowTemplate.Height = 23
        Me.TableTwoGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableTwoGrid.Size = New System.Drawing.Size(366, 126)
        Me.TableTwoGrid.TabIndex = 0
        '
        'TableTwoNameColumn
        '
        Me.TableTwoNameColumn.DataPropertyName = "生产名称"
        Me.TableTwoNameColumn.HeaderText = "生产信息"
        Me.TableTwoNameColumn.Name = "TableTwoNameColumn"
        Me.TableTwoNameColumn.ReadOnly = True
        '
        'TableTwoSelectColumn
        '
        Me.TableTwoSelectColumn.DataPropertyName = "select"
        Me.TableTwoSelectColumn.HeaderText = "是否选择"
        Me.TableTwoSelectColumn.Name = "TableTwoSelectColumn"
        Me.TableTwoSelectColumn.ReadOnly = True
        Me.TableTwoSelectColumn.Width = 200
        '
        'TableTwoKeyColumn
        '
        Me.TableTwoKeyColumn.DataPropertyName = "bomcode"
        Me.TableTwoKeyColumn.HeaderText = "bom"
        Me.TableTwoKeyColumn.Name = "TableTwoKeyColumn"
        Me.TableTwoKeyColumn.ReadOnly = True
        Me.TableTwoKeyColumn.Visible = False
        '
        'TableTwoBinding
        '
        Me.TableTwoBinding.DataMember = "生产计算选择"
        Me.TableTwoBinding.DataSource = Me.AccDataSet
        '
        'ThirdTab
        '
        Me.ThirdTab.AutoScroll = True
        Me.ThirdTab.Controls.Add(Me.TableThreeGrid)
        Me.ThirdTab.Location = New System.Drawing.Point(4, 22)
        Me.ThirdTab.Name = "ThirdTab"
        Me.ThirdTab.Size = New System.Drawing.Size(372, 132)
        Me.ThirdTab.TabIndex = 2
        Me.ThirdTab.Text = "生产信息"
        Me.ThirdTab.UseVisualStyleBackColor = True
        '
        'TableThreeGrid
        '
        Me.TableThreeGrid.AllowUserToAddRows = False
        Me.TableThreeGrid.AutoGenerateColumns = False
        Me.TableThreeGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableThreeGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableThreeNameColumn, Me.TableThreeSelectColumn})
        Me.TableThreeGrid.DataSource = Me.TableThreeBinding
        Me.TableThreeGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableThreeGrid.Location = New System.Drawing.Point(0, 0)
        Me.TableThreeGrid.Name = "TableThreeGrid"
        Me.TableThreeGrid.ReadOnly = True
        Me.TableThreeGrid.RowTemplate.Height = 23
        Me.TableThreeGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableThreeGrid.Size = New System.Drawing.Size(372, 132)
        Me.TableThreeGrid.TabIndex = 0
        '
        'TableThreeNameColumn
        '
        Me.TableThreeNameColumn.DataPropertyName = "生产名称"
        Me.TableThreeNameColumn.HeaderText = "生产名称"
        Me.TableThreeNameColumn.Name = "TableThreeNameColumn"
        Me.TableThreeNameColumn.ReadOnly = True
        Me.TableThreeNameColumn.Width = 150
        '
        'TableThreeSelectColumn
        '
        Me.TableThreeSelectColumn.DataPropertyName = "select"
        Me.TableThreeSelectColumn.HeaderText = "是否选择"
        Me.TableThreeSelectColumn.Name = "TableThreeSelectColumn"
        Me.TableThreeSelectColumn.ReadOnly = True
        Me.TableThreeSelectColumn.Width = 150
        '
        'TableThreeBinding
        '
        Me.TableThreeBinding.DataMember = "bomlist"
        Me.TableThreeBinding.DataSource = Me.AccDataSet
        '
        'FourthTab
        '
        Me.FourthTab.AutoScroll = True
        Me.FourthTab.Controls.Add(Me.TableFourGrid)
        Me.FourthTab.Location = New System.Drawing.Point(4, 22)
        Me.FourthTab.Name = "FourthTab"
        Me.FourthTab.Size = New System.Drawing.Size(372, 132)
        Me.FourthTab.TabIndex = 3
        Me.FourthTab.Text = "交货信息"
        Me.FourthTab.UseVisualStyleBackColor = True
        '
        'TableFourGrid
        '
        Me.TableFourGrid.AllowUserToAddRows = False
        Me.TableFourGrid.AutoGenerateColumns = False
        Me.TableFourGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableFourGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableFourNameColumn, Me.TableFourSelectColumn})
        Me.TableFourGrid.DataSource = Me.TableFourBinding
        Me.TableFourGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableFourGrid.Location = New System.Drawing.Point(0, 0)
        Me.TableFourGrid.Name = "TableFourGrid"
        Me.TableFourGrid.ReadOnly = True
        Me.TableFourGrid.RowTemplate.Height = 23
        Me.TableFourGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableFourGrid.Size = New System.Drawing.Size(372, 132)
        Me.TableFourGrid.TabIndex = 0
        '
        'TableFourNameColumn
        '
        Me.TableFourNameColumn.DataPropertyName = "交货名称"
        Me.TableFourNameColumn.HeaderText = "交货名称"
        Me.TableFourNameColumn.Name = "TableFourNameColumn"
        Me.TableFourNameColumn.ReadOnly = True
        Me.TableFourNameColumn.Width = 150
        '
        'TableFourSelectColumn
        '
        Me.TableFourSelectColumn.DataPropertyName = "select"
        Me.TableFourSelectColumn.HeaderText = "是否选择"
        Me.TableFourSelectColumn.Name = "TableFourSelectColumn"
        Me.TableFourSelectColumn.ReadOnly = True
        Me.TableFourSelectColumn.Width = 150
        '
        'TableFourBinding
        '
        Me.TableFourBinding.DataMember = "delivlist"
        Me.TableFourBinding.DataSource = Me.AccDataSet
        '
        'FifthTab
        '
        Me.FifthTab.AutoScroll = True
        Me.FifthTab.Controls.Add(Me.TableFiveGrid)
        Me.FifthTab.Location = New System.Drawing.Point(4, 22)
        Me.FifthTab.Name = "FifthTab"
        Me.FifthTab.Size = New System.Drawing.Size(372, 132)
        Me.FifthTab.TabIndex = 4
        Me.FifthTab.Text = "拣货信息"
        Me.FifthTab.UseVisualStyleBackColor = True
        '
        'TableFiveGrid
        '
        Me.TableFiveGrid.AllowUserToAddRows = False
        Me.TableFiveGrid.AutoGenerateColumns = False
        Me.TableFiveGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableFiveGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableFiveNameColumn, Me.TableFiveSelectColumn})
        Me.TableFiveGrid.DataSource = Me.TableFiveBinding
        Me.TableFiveGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableFiveGrid.Location = New System.Drawing.Point(0, 0)
        Me.TableFiveGrid.Name = "TableFiveGrid"
        Me.TableFiveGrid.ReadOnly = True
        Me.TableFiveGrid.RowTemplate.Height = 23
        Me.TableFiveGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableFiveGrid.Size = New System.Drawing.Size(372, 132)
        Me.TableFiveGrid.TabIndex = 0
        '
        'TableFiveNameColumn
        '
        Me.TableFiveNameColumn.DataPropertyName = "拣货名称"
        Me.TableFiveNameColumn.HeaderText = "拣货名称"
        Me.TableFiveNameColumn.Name = "TableFiveNameColumn"
        Me.TableFiveNameColumn.ReadOnly = True
        Me.TableFiveNameColumn.Width = 150
        '
        'TableFiveSelectColumn
        '
        Me.TableFiveSelectColumn.DataPropertyName = "select"
        Me.TableFiveSelectColumn.HeaderText = "是否选择"
        Me.TableFiveSelectColumn.Name = "TableFiveSelectColumn"
        Me.TableFiveSelectColumn.ReadOnly = True
        Me.TableFiveSelectColumn.Width = 150
        '
        'TableFiveBinding
        '
        Me.TableFiveBinding.DataMember = "kiljc"
        Me.TableFiveBinding.DataSource = Me.AccDataSet
        '
        'SixthTab
        '
        Me.SixthTab.AutoScroll = True
        Me.SixthTab.Controls.Add(Me.TableSixGrid)
        Me.SixthTab.Location = New System.Drawing.Point(4, 22)
        Me.SixthTab.Name = "SixthTab"
        Me.SixthTab.Size = New System.Drawing.Size(372, 132)
        Me.SixthTab.TabIndex = 5
        Me.SixthTab.Text = "发票信息"
        Me.SixthTab.UseVisualStyleBackColor = True
        '
        'TableSixGrid
        '
        Me.TableSixGrid.AllowUserToAddRows = False
        Me.TableSixGrid.AutoGenerateColumns = False
        Me.TableSixGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableSixGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableSixNameColumn, Me.TableSixSelectColumn})
        Me.TableSixGrid.DataSource = Me.TableSixBinding
        Me.TableSixGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableSixGrid.Location = New System.Drawing.Point(0, 0)
        Me.TableSixGrid.Name = "TableSixGrid"
        Me.TableSixGrid.ReadOnly = True
        Me.TableSixGrid.RowTemplate.Height = 23
        Me.TableSixGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableSixGrid.Size = New System.Drawing.Size(372, 132)
        Me.TableSixGrid.TabIndex = 0
        '
        'TableSixNameColumn
        '
        Me.TableSixNameColumn.DataPropertyName = "发票名称"
        Me.TableSixNameColumn.HeaderText = "发票信息"
        Me.TableSixNameColumn.Name = "TableSixNameColumn"
        Me.TableSixNameColumn.ReadOnly = True
        '
        'TableSixSelectColumn
        '
        Me.TableSixSelectColumn.DataPropertyName = "select"
        Me.TableSixSelectColumn.HeaderText = "是否选择"
        Me.TableSixSelectColumn.Name = "TableSixSelectColumn"
        Me.TableSixSelectColumn.ReadOnly = True
        Me.TableSixSelectColumn.Width = 200
        '
        'TableSixBinding
        '
        Me.TableSixBinding.DataMember = "invo"
        Me.TableSixBinding.DataSource = Me.AccDataSet
        '
        'SeventhTab
        '
        Me.SeventhTab.AutoScroll = True
        Me.SeventhTab.Controls.Add(Me.TableSevenGrid)
        Me.SeventhTab.Location = New System.Drawing.Point(4, 22)
        Me.SeventhTab.Name = "SeventhTab"
        Me.SeventhTab.Size = New System.Drawing.Size(372, 132)
        Me.SeventhTab.TabIndex = 6
        Me.SeventhTab.Text = "出货单信息"
        Me.SeventhTab.UseVisualStyleBackColor = True
        '
        'TableSevenGrid
        '
        Me.TableSevenGrid.AllowUserToAddRows = False
        Me.TableSevenGrid.AutoGenerateColumns = False
        Me.TableSevenGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableSevenGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableSevenNameColumn, Me.TableSevenSelectColumn})
        Me.TableSevenGrid.DataSource = Me.TableSevenBinding
        Me.TableSevenGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableSevenGrid.Location = New System.Drawing.Point(0, 0)
        Me.TableSevenGrid.Name = "TableSevenGrid"
        Me.TableSevenGrid.ReadOnly = True
        Me.TableSevenGrid.RowTemplate.Height = 23
        Me.TableSevenGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableSevenGrid.Size = New System.Drawing.Size(372, 132)
        Me.TableSevenGrid.TabIndex = 0
        '
        'TableSevenNameColumn
        '
        Me.TableSevenNameColumn.DataPropertyName = "出货单名称"
        Me.TableSevenNameColumn.HeaderText = "出货单信息"
        Me.TableSevenNameColumn.Name = "TableSevenNameColumn"
        Me.TableSevenNameColumn.ReadOnly = True
        '
        'TableSevenSelectColumn
        '
        Me.TableSevenSelectColumn.DataPropertyName = "select"
        Me.TableSevenSelectColumn.HeaderText = "是否选择"
        Me.TableSevenSelectColumn.Name = "TableSevenSelectColumn"
        Me.TableSevenSelectColumn.ReadOnly = True
        Me.TableSevenSelectColumn.Width = 200
        '
        'TableSevenBinding
        '
        Me.TableSevenBinding.DataMember = "Gfout"
        Me.TableSevenBinding.DataSource = Me.AccDataSet
        '
        'EighthTab
        '
        Me.EighthTab.AutoScroll = True
        Me.EighthTab.Controls.Add(Me.TableEightGrid)
        Me.EighthTab.Location = New System.Drawing.Point(4, 22)
        Me.EighthTab.Name = "EighthTab"
        Me.EighthTab.Padding = New System.Windows.Forms.Padding(3)
        Me.EighthTab.Size = New System.Drawing.Size(372, 132)
        Me.EighthTab.TabIndex = 7
        Me.EighthTab.Text = "收款单信息"
        Me.EighthTab.UseVisualStyleBackColor = True
        '
        'TableEightGrid
        '
        Me.TableEightGrid.AllowUserToAddRows = False
        Me.TableEightGrid.AutoGenerateColumns = False
        Me.TableEightGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableEightGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableEightNameColumn, Me.TableEightSelectColumn})
        Me.TableEightGrid.DataSource = Me.TableEightBinding
        Me.TableEightGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableEightGrid.Location = New System.Drawing.Point(3, 3)
        Me.TableEightGrid.Name = "TableEightGrid"
        Me.TableEightGrid.ReadOnly = True
        Me.TableEightGrid.RowTemplate.Height = 23
        Me.TableEightGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableEightGrid.Size = New System.Drawing.Size(366, 126)
        Me.TableEightGrid.TabIndex = 0
        '
        'TableEightNameColumn
        '
        Me.TableEightNameColumn.DataPropertyName = "收款单名称"
        Me.TableEightNameColumn.HeaderText = "收款单信息"
        Me.TableEightNameColumn.Name = "TableEightNameColumn"
        Me.TableEightNameColumn.ReadOnly = True
        '
        'TableEightSelectColumn
        '
        Me.TableEightSelectColumn.DataPropertyName = "select"
        Me.TableEightSelectColumn.HeaderText = "是否选择"
        Me.TableEightSelectColumn.Name = "TableEightSelectColumn"
        Me.TableEightSelectColumn.ReadOnly = True
        '
        'TableEightBinding
        '
        Me.TableEightBinding.DataMember = "receivelist"
        Me.TableEightBinding.DataSource = Me.AccDataSet
        '
        'NinthTab
        '
        Me.NinthTab.Controls.Add(Me.TableNineGrid)
        Me.NinthTab.Location = New System.Drawing.Point(4, 22)
        Me.NinthTab.Name = "NinthTab"
        Me.NinthTab.Padding = New System.Windows.Forms.Padding(3)
        Me.NinthTab.Size = New System.Drawing.Size(372, 132)
        Me.NinthTab.TabIndex = 8
        Me.NinthTab.Text = "客户信息"
        Me.NinthTab.UseVisualStyleBackColor = True
        '
        'TableNineGrid
        '
        Me.TableNineGrid.AllowUserToAddRows = False
        Me.TableNineGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableNineGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableNineGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TableNineColumn1, Me.TableNineColumn2, Me.TableNineColumn3, Me.TableNineAmountColumn})
        Me.TableNineGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableNineGrid.Location = New System.Drawing.Point(3, 3)
        Me.TableNineGrid.Name = "TableNineGrid"
        Me.TableNineGrid.ReadOnly = True
        Me.TableNineGrid.RowTemplate.Height = 23
        Me.TableNineGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TableNineGrid.Size = New System.Drawing.Size(366, 126)
        Me.TableNineGrid.TabIndex = 0
        '
        'TableNineColumn1
        '
        Me.TableNineColumn1.DataPropertyName = ""
        Me.TableNineColumn1.HeaderText = ""
        Me.TableNineColumn1.Name = "TableNineColumn1"
        Me.TableNineColumn1.ReadOnly = True
        '
        'TableNineColumn2
        '
        Me.TableNineColumn2.DataPropertyName = ""
        Me.TableNineColumn2.HeaderText = ""
        Me.TableNineColumn2.Name = "TableNineColumn2"
        Me.TableNineColumn2.ReadOnly = True
        '
        'TableNineColumn3
        '
        Me.TableNineColumn3.DataPropertyName = ""
        Me.TableNineColumn3.HeaderText = ""
        Me.TableNineColumn3.Name = "TableNineColumn3"
        Me.TableNineColumn3.ReadOnly = True
        '
        'TableNineAmountColumn
        '
        Me.TableNineAmountColumn.DataPropertyName = ""
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = ""
        DataGridViewCellStyle1.NullValue = Nothing
        Me.TableNineAmountColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.TableNineAmountColumn.HeaderText = ""
        Me.TableNineAmountColumn.Name = "TableNineAmountColumn"
        Me.TableNineAmountColumn.ReadOnly = True
        '
        'TableOneAdapter
        '
        Me.TableOneAdapter.SetClearBeforeFill(True)
        '
        'TableTwoAdapter
        '
        Me.TableTwoAdapter.SetUseDataSetBackup(False)
        Me.TableTwoAdapter.SetTableAdapter02(Nothing)
        Me.TableTwoAdapter.SetTableAdapter01(Nothing)
        Me.TableTwoAdapter.SetTableAdapter04(Nothing)
        Me.TableTwoAdapter.SetTableAdapter03(Nothing)
        Me.TableTwoAdapter.SetTableAdapter06(Nothing)
        Me.TableTwoAdapter.SetTableAdapter05(Nothing)
        Me.TableTwoAdapter.SetTableAdapter07(Nothing)
        Me.TableTwoAdapter.SetTableAdapter08(Nothing)
        Me.TableTwoAdapter.SetTableAdapter09(Me.TableThreeAdapter)
        Me.TableTwoAdapter.SetTableAdapter10(Nothing)
        Me.TableTwoAdapter.SetTableAdapter11(Nothing)
        Me.TableTwoAdapter.SetTableAdapter39(Me.TableSixAdapter)
        Me.TableTwoAdapter.SetTableAdapter12(Me.TableFiveAdapter)
        Me.TableTwoAdapter.SetTableAdapter13(Me.TableEightAdapter)
        Me.TableTwoAdapter.SetTableAdapter37(Nothing)
        Me.TableTwoAdapter.SetTableAdapter14(Me.TableFourAdapter)
        Me.TableTwoAdapter.SetTableAdapter15(Nothing)
        Me.TableTwoAdapter.SetTableAdapter17(Nothing)
        Me.TableTwoAdapter.SetTableAdapter18(Nothing)
        Me.TableTwoAdapter.SetTableAdapter19(Nothing)
        Me.TableTwoAdapter.SetTableAdapter16(Nothing)
        Me.TableTwoAdapter.SetTableAdapter20(Nothing)
        Me.TableTwoAdapter.SetTableAdapter36(Me.TableSevenAdapter)
        Me.TableTwoAdapter.SetTableAdapter21(Me.TableOneAdapter)
        Me.TableTwoAdapter.SetTableAdapter23(Nothing)
        Me.TableTwoAdapter.SetTableAdapter24(Nothing)
        Me.TableTwoAdapter.SetTableAdapter22(Nothing)
        Me.TableTwoAdapter.SetTableAdapter25(Nothing)
        Me.TableTwoAdapter.SetTableAdapter38(Nothing)
        Me.TableTwoAdapter.SetTableAdapter28(Nothing)
        Me.TableTwoAdapter.SetTableAdapter27(Nothing)
        Me.TableTwoAdapter.SetTableAdapter29(Nothing)
        Me.TableTwoAdapter.SetTableAdapter26(Nothing)
        Me.TableTwoAdapter.SetTableAdapter30(Nothing)
        Me.TableTwoAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.TableTwoAdapter.SetTableAdapter31(Nothing)
        Me.TableTwoAdapter.SetTableAdapter32(Nothing)
        Me.TableTwoAdapter.SetTableAdapter34(Nothing)
        Me.TableTwoAdapter.SetTableAdapter35(Nothing)
        Me.TableTwoAdapter.SetTableAdapter33(Nothing)
        '
        'TableThreeAdapter
        '
        Me.TableThreeAdapter.SetClearBeforeFill(True)
        '
        'TableSixAdapter
        '
        Me.TableSixAdapter.SetClearBeforeFill(True)
        '
        'TableFiveAdapter
        '
        Me.TableFiveAdapter.SetClearBeforeFill(True)
        '
        'TableEightAdapter
        '
        Me.TableEightAdapter.SetClearBeforeFill(True)
        '
        'TableFourAdapter
        '
        Me.TableFourAdapter.SetClearBeforeFill(True)
        '
        'TableSevenAdapter
        '
        Me.TableSevenAdapter.SetClearBeforeFill(True)
        '
        'ShowOptionsBox
        '
        Me.ShowOptionsBox.AutoSize = True
        Me.ShowOptionsBox.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ShowOptionsBox.Location = New System.Drawing.Point(6, 124)
        Me.ShowOptionsBox.Name = "ShowOptionsBox"
        Me.ShowOptionsBox.Size = New System.Drawing.Size(84, 16)
        Me.ShowOptionsBox.TabIndex = 12
        Me.ShowOptionsBox.Text = "全选/反选"
        Me.ShowOptionsBox.UseVisualStyleBackColor = True
        '
        'AccountAdapter
        '
        Me.AccountAdapter.SetClearBeforeFill(True)
        '
        'HiddenColumn
        '
        Me.HiddenColumn.DataPropertyName = "select"
        Me.HiddenColumn.HeaderText = "是否选择"
        Me.HiddenColumn.Name = "HiddenColumn"
        Me.HiddenColumn.Visible = False
        '
        'ShowDetailsBox
        '
        Me.ShowDetailsBox.AutoSize = True
        Me.ShowDetailsBox.Location = New System.Drawing.Point(19, 272)
        Me.ShowDetailsBox.Name = "ShowDetailsBox"
        Me.ShowDetailsBox.Size = New System.Drawing.Size(96, 16)
        Me.ShowDetailsBox.TabIndex = 2
        Me.ShowDetailsBox.Text = "库存视为0/库存不足预警"
        Me.ShowDetailsBox.UseVisualStyleBackColor = True
        '
        'OptionTabs
        '
        Me.OptionTabs.Controls.Add(Me.SecondFirstTab)
        Me.OptionTabs.Controls.Add(Me.SecondSecondTab)
        Me.OptionTabs.Location = New System.Drawing.Point(15, 76)
        Me.OptionTabs.Name = "OptionTabs"
        Me.OptionTabs.SelectedIndex = 0
        Me.OptionTabs.Size = New System.Drawing.Size(394, 190)
        Me.OptionTabs.TabIndex = 13
        '
        'SecondFirstTab
        '
        Me.SecondFirstTab.Controls.Add(Me.FilterGroup)
        Me.SecondFirstTab.Controls.Add(Me.ShowOptionsBox)
        Me.SecondFirstTab.Location = New System.Drawing.Point(4, 22)
        Me.SecondFirstTab.Name = "SecondFirstTab"
        Me.SecondFirstTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SecondFirstTab.Size = New System.Drawing.Size(386, 164)
        Me.SecondFirstTab.TabIndex = 0
        Me.SecondFirstTab.Text = "主要信息"
        Me.SecondFirstTab.UseVisualStyleBackColor = True
        '
        'SecondSecondTab
        '
        Me.SecondSecondTab.Controls.Add(Me.MainTabs)
        Me.SecondSecondTab.Location = New System.Drawing.Point(4, 22)
        Me.SecondSecondTab.Name = "SecondSecondTab"
        Me.SecondSecondTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SecondSecondTab.Size = New System.Drawing.Size(386, 164)
        Me.SecondSecondTab.TabIndex = 1
        Me.SecondSecondTab.Text = " 可选项"
        Me.SecondSecondTab.UseVisualStyleBackColor = True
        '
        'ReportOptionsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 369)
        Me.Controls.Add(Me.OptionTabs)
        Me.Controls.Add(Me.ShowDetailsBox)
        Me.Controls.Add(Me.PeriodGroup)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ReportOptionsForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "选择需要打印的数据信息"
        Me.PeriodGroup.ResumeLayout(False)
        Me.PeriodGroup.PerformLayout()
        CType(Me.YearPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndMonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartMonthPicker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterGroup.ResumeLayout(False)
        Me.FilterGroup.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.FirstTab.ResumeLayout(False)
        CType(Me.TableOneGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableOneBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondTab.ResumeLayout(False)
        CType(Me.TableTwoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableTwoBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThirdTab.ResumeLayout(False)
        CType(Me.TableThreeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableThreeBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FourthTab.ResumeLayout(False)
        CType(Me.TableFourGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableFourBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FifthTab.ResumeLayout(False)
        CType(Me.TableFiveGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableFiveBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SixthTab.ResumeLayout(False)
        CType(Me.TableSixGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableSixBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SeventhTab.ResumeLayout(False)
        CType(Me.TableSevenGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableSevenBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EighthTab.ResumeLayout(False)
        CType(Me.TableEightGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableEightBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NinthTab.ResumeLayout(False)
        CType(Me.TableNineGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionTabs.ResumeLayout(False)
        Me.SecondFirstTab.ResumeLayout(False)
        Me.SecondFirstTab.PerformLayout()
        Me.SecondSecondTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PeriodGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MonthToLabel As System.Windows.Forms.Label
    Friend WithEvents MonthFromLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents EndMonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartMonthPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearLabel As System.Windows.Forms.Label
    Friend WithEvents MonthSuffixLabel As System.Windows.Forms.Label
    Friend WithEvents YearPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TabToggle4Box As System.Windows.Forms.CheckBox
    Friend WithEvents TabToggle6Box As System.Windows.Forms.CheckBox
    Friend WithEvents TabToggle3Box As System.Windows.Forms.CheckBox
    Friend WithEvents TabToggle2Box As System.Windows.Forms.CheckBox
    Friend WithEvents TabToggle7Box As System.Windows.Forms.CheckBox
    Friend WithEvents TabToggle1Box As System.Windows.Forms.CheckBox
    Friend WithEvents TabToggle5Box As System.Windows.Forms.CheckBox
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents FirstTab As System.Windows.Forms.TabPage
    Friend WithEvents SecondTab As System.Windows.Forms.TabPage
    Friend WithEvents AccDataSet As TempAccDataSet
    Friend WithEvents TableOneBinding As System.Windows.Forms.BindingSource
    Friend WithEvents TableOneAdapter As AccountTableAdapter7
    Friend WithEvents TableTwoAdapter As TableAdapterManager
    Friend WithEvents TableOneGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ThirdTab As System.Windows.Forms.TabPage
    Friend WithEvents FourthTab As System.Windows.Forms.TabPage
    Friend WithEvents FifthTab As System.Windows.Forms.TabPage
    Friend WithEvents SixthTab As System.Windows.Forms.TabPage
    Friend WithEvents SeventhTab As System.Windows.Forms.TabPage
    Friend WithEvents TableEightAdapter As AccountsTableAdapter3
    Friend WithEvents TableTwoBinding As System.Windows.Forms.BindingSource
    Friend WithEvents TableTwoGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TableThreeAdapter As AccountsTableAdapter5
    Friend WithEvents TableThreeBinding As System.Windows.Forms.BindingSource
    Friend WithEvents TableThreeGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TableFourAdapter As AccountTableAdapter6
    Friend WithEvents TableFourBinding As System.Windows.Forms.BindingSource
    Friend WithEvents TableFourGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TableFiveAdapter As AccountTableAdapter
    Friend WithEvents TableFiveBinding As System.Windows.Forms.BindingSource
    Friend WithEvents TableFiveGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TableSixAdapter As RecordsTableAdapter
    Friend WithEvents TableSixBinding As System.Windows.Forms.BindingSource
    Friend WithEvents TableSixGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TableSevenAdapter As AccountTableAdapter3
    Friend WithEvents TableSevenBinding As System.Windows.Forms.BindingSource
    Friend WithEvents TableSevenGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ShowOptionsBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabToggle8Box As System.Windows.Forms.CheckBox
    Friend WithEvents EighthTab As System.Windows.Forms.TabPage
    Friend WithEvents TableEightBinding As System.Windows.Forms.BindingSource
    Friend WithEvents AccountAdapter As AccountsTableAdapter8
    Friend WithEvents TableEightGrid As System.Windows.Forms.DataGridView
    Friend WithEvents HiddenColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableEightNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableEightSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableSevenNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableSevenSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableTwoNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableTwoSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableTwoKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableThreeNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableThreeSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableFourNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableFourSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableSixNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableSixSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableOneNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableOneSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShowDetailsBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionTabs As System.Windows.Forms.TabControl
    Friend WithEvents SecondFirstTab As System.Windows.Forms.TabPage
    Friend WithEvents SecondSecondTab As System.Windows.Forms.TabPage
    Friend WithEvents TableFiveNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableFiveSelectColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NinthTab As System.Windows.Forms.TabPage
    Friend WithEvents TableNineGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TabToggle9Box As System.Windows.Forms.CheckBox
    Friend WithEvents TableNineColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableNineColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableNineColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableNineAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
