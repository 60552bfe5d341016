<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportFilterForm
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportFilterForm))
        Me.GroupBoxYearRange = New System.Windows.Forms.GroupBox()
        Me.YearHeaderLabel = New System.Windows.Forms.Label()
        Me.MonthSuffixLabel = New System.Windows.Forms.Label()
        Me.YearNumeric = New System.Windows.Forms.NumericUpDown()
        Me.MonthToNumeric = New System.Windows.Forms.NumericUpDown()
        Me.MonthFromNumeric = New System.Windows.Forms.NumericUpDown()
        Me.MonthSeparatorLabel = New System.Windows.Forms.Label()
        Me.YearSeparatorLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.SectionsGroup = New System.Windows.Forms.GroupBox()
        Me.SectionCheckBox8 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox7 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox4 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox3 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox5 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox6 = New System.Windows.Forms.CheckBox()
        Me.SectionCheckBox0 = New System.Windows.Forms.CheckBox()
        Me.SectionTabs = New System.Windows.Forms.TabControl()
        Me.SectionPage0 = New System.Windows.Forms.TabPage()
        Me.GridSection0 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection0Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection0Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection0 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetReport = New TempAccDataSet()
        Me.SectionPage1 = New System.Windows.Forms.TabPage()
        Me.GridSection1 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection1Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection1Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection1Value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionPage2 = New System.Windows.Forms.TabPage()
        Me.GridSection2 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection2Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection2Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionPage3 = New System.Windows.Forms.TabPage()
        Me.GridSection3 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection3Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection3Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionPage4 = New System.Windows.Forms.TabPage()
        Me.GridSection4 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection4Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection4Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionPage5 = New System.Windows.Forms.TabPage()
        Me.GridSection5 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection5Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection5Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionPage6 = New System.Windows.Forms.TabPage()
        Me.GridSection6 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection6Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection6Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionPage7 = New System.Windows.Forms.TabPage()
        Me.GridSection7 = New System.Windows.Forms.DataGridView()
        Me.ColumnSection7Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection7Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSourceSection7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SectionPage8 = New System.Windows.Forms.TabPage()
        Me.GridSection8 = New System.Windows.Forms.DataGridView()
        Me.ScoreTableAdapter = New AccountTableAdapter7()
        Me.EntryTableAdapter = New TableAdapterManager()
        Me.ClassTableAdapter = New AccountsTableAdapter5()
        Me.SubjectTableAdapter = New RecordsTableAdapter()
        Me.ExamTableAdapter = New AccountTableAdapter()
        Me.GradeTableAdapter = New AccountsTableAdapter3()
        Me.TeacherTableAdapter = New AccountTableAdapter6()
        Me.TermTableAdapter = New AccountTableAdapter3()
        Me.ShowSectionsCheckBox = New System.Windows.Forms.CheckBox()
        Me.ResultTableAdapter = New AccountsTableAdapter8()
        Me.HiddenKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBoxIncludeSummary = New System.Windows.Forms.CheckBox()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.SelectionPage = New System.Windows.Forms.TabPage()
        Me.SectionsPage = New System.Windows.Forms.TabPage()
        Me.ColumnSection8Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection8Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection8Period = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSection8Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBoxYearRange.SuspendLayout()
        CType(Me.YearNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthToNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthFromNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionsGroup.SuspendLayout()
        Me.SectionTabs.SuspendLayout()
        Me.SectionPage0.SuspendLayout()
        CType(Me.GridSection0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage1.SuspendLayout()
        CType(Me.GridSection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage2.SuspendLayout()
        CType(Me.GridSection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage3.SuspendLayout()
        CType(Me.GridSection3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage4.SuspendLayout()
        CType(Me.GridSection4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage5.SuspendLayout()
        CType(Me.GridSection5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage6.SuspendLayout()
        CType(Me.GridSection6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage7.SuspendLayout()
        CType(Me.GridSection7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceSection7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionPage8.SuspendLayout()
        CType(Me.GridSection8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SelectionPage.SuspendLayout()
        Me.SectionsPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxYearRange
        '
        Me.GroupBoxYearRange.Controls.Add(Me.YearHeaderLabel)
        Me.GroupBoxYearRange.Controls.Add(Me.MonthSuffixLabel)
        Me.GroupBoxYearRange.Controls.Add(Me.YearNumeric)
        Me.GroupBoxYearRange.Controls.Add(Me.MonthToNumeric)
        Me.GroupBoxYearRange.Controls.Add(Me.MonthFromNumeric)
        Me.GroupBoxYearRange.Controls.Add(Me.MonthSeparatorLabel)
        Me.GroupBoxYearRange.Controls.Add(Me.YearSeparatorLabel)
        Me.GroupBoxYearRange.Location = New System.Drawing.Point(15, 12)
        Me.GroupBoxYearRange.Name = "GroupBoxYearRange"
        Me.GroupBoxYearRange.Size = New System.Drawing.Size(388, 49)
        Me.GroupBoxYearRange.TabIndex = 1
        Me.GroupBoxYearRange.TabStop = False
        Me.GroupBoxYearRange.Text = "基本设置"
        '
        'YearHeaderLabel
        '
        Me.YearHeaderLabel.AutoSize = True
        Me.YearHeaderLabel.Location = New System.Drawing.Point(19, 22)
        Me.YearHeaderLabel.Name = "YearHeaderLabel"
        Me.YearHeaderLabel.Size = New System.Drawing.Size(65, 12)
        Me.YearHeaderLabel.TabIndex = 25
        Me.YearHeaderLabel.Text = "默认年度："
        '
        'MonthSuffixLabel
        '
        Me.MonthSuffixLabel.AutoSize = True
        Me.MonthSuffixLabel.Location = New System.Drawing.Point(364, 22)
        Me.MonthSuffixLabel.Name = "MonthSuffixLabel"
        Me.MonthSuffixLabel.Size = New System.Drawing.Size(17, 12)
        Me.MonthSuffixLabel.TabIndex = 24
        Me.MonthSuffixLabel.Text = "月"
        '
        'YearNumeric
        '
        Me.YearNumeric.Location = New System.Drawing.Point(93, 20)
        Me.YearNumeric.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.YearNumeric.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.YearNumeric.Name = "YearNumeric"
        Me.YearNumeric.Size = New System.Drawing.Size(49, 21)
        Me.YearNumeric.TabIndex = 23
        Me.YearNumeric.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'MonthToNumeric
        '
        Me.MonthToNumeric.Location = New System.Drawing.Point(316, 17)
        Me.MonthToNumeric.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthToNumeric.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MonthToNumeric.Name = "MonthToNumeric"
        Me.MonthToNumeric.Size = New System.Drawing.Size(42, 21)
        Me.MonthToNumeric.TabIndex = 19
        Me.MonthToNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MonthToNumeric.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'MonthFromNumeric
        '
        Me.MonthFromNumeric.Location = New System.Drawing.Point(223, 17)
        Me.MonthFromNumeric.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthFromNumeric.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MonthFromNumeric.Name = "MonthFromNumeric"
        Me.MonthFromNumeric.Size = New System.Drawing.Size(49, 21)
        Me.MonthFromNumeric.TabIndex = 18
        Me.MonthFromNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MonthFromNumeric.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'MonthSeparatorLabel
        '
        Me.MonthSeparatorLabel.AutoSize = True
        Me.MonthSeparatorLabel.Location = New System.Drawing.Point(276, 22)
        Me.MonthSeparatorLabel.Name = "MonthSeparatorLabel"
        Me.MonthSeparatorLabel.Size = New System.Drawing.Size(35, 12)
        Me.MonthSeparatorLabel.TabIndex = 3
        Me.MonthSeparatorLabel.Text = "期间："
        '
        'YearSeparatorLabel
        '
        Me.YearSeparatorLabel.AutoSize = True
        Me.YearSeparatorLabel.Location = New System.Drawing.Point(149, 22)
        Me.YearSeparatorLabel.Name = "YearSeparatorLabel"
        Me.YearSeparatorLabel.Size = New System.Drawing.Size(77, 12)
        Me.YearSeparatorLabel.TabIndex = 2
        Me.YearSeparatorLabel.Text = "年默认期间："
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(324, 334)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(85, 23)
        Me.CancelButton.TabIndex = 9
        Me.CancelButton.Text = "放弃(&C)"
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(233, 334)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(85, 23)
        Me.ExportButton.TabIndex = 8
        Me.ExportButton.Text = "保存(&S)"
        '
        'SectionsGroup
        '
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox8)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox7)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox4)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox3)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox5)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox2)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox1)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox6)
        Me.SectionsGroup.Controls.Add(Me.SectionCheckBox0)
        Me.SectionsGroup.Location = New System.Drawing.Point(6, 17)
        Me.SectionsGroup.Name = "SectionsGroup"
        Me.SectionsGroup.Size = New System.Drawing.Size(371, 101)
        Me.SectionsGroup.TabIndex = 10
        Me.SectionsGroup.TabStop = False
        Me.SectionsGroup.Text = "分别设置"
        '
        'SectionCheckBox8
        '
        Me.SectionCheckBox8.AutoSize = True
        Me.SectionCheckBox8.Location = New System.Drawing.Point(5, 77)
        Me.SectionCheckBox8.Name = "SectionCheckBox8"
        Me.SectionCheckBox8.Size = New System.Drawing.Size(72, 16)
        Me.SectionCheckBox8.TabIndex = 52
        Me.SectionCheckBox8.Text = "供应商"
        Me.SectionCheckBox8.UseVisualStyleBackColor = True
        '
        'SectionCheckBox7
        '
        Me.SectionCheckBox7.AutoSize = True
        Me.SectionCheckBox7.Location = New System.Drawing.Point(272, 47)
        Me.SectionCheckBox7.Name = "SectionCheckBox7"
        Me.SectionCheckBox7.Size = New System.Drawing.Size(96, 16)
        Me.SectionCheckBox7.TabIndex = 51
        Me.SectionCheckBox7.Text = "单位产业链"
        Me.SectionCheckBox7.UseVisualStyleBackColor = True
        '
        'SectionCheckBox4
        '
        Me.SectionCheckBox4.AutoSize = True
        Me.SectionCheckBox4.Location = New System.Drawing.Point(5, 48)
        Me.SectionCheckBox4.Name = "SectionCheckBox4"
        Me.SectionCheckBox4.Size = New System.Drawing.Size(72, 16)
        Me.SectionCheckBox4.TabIndex = 50
        Me.SectionCheckBox4.Text = "员工组"
        Me.SectionCheckBox4.UseVisualStyleBackColor = True
        '
        'SectionCheckBox3
        '
        Me.SectionCheckBox3.AutoSize = True
        Me.SectionCheckBox3.Location = New System.Drawing.Point(272, 20)
        Me.SectionCheckBox3.Name = "SectionCheckBox3"
        Me.SectionCheckBox3.Size = New System.Drawing.Size(72, 16)
        Me.SectionCheckBox3.TabIndex = 49
        Me.SectionCheckBox3.Text = "客户组"
        Me.SectionCheckBox3.UseVisualStyleBackColor = True
        '
        'SectionCheckBox5
        '
        Me.SectionCheckBox5.AutoSize = True
        Me.SectionCheckBox5.Location = New System.Drawing.Point(190, 47)
        Me.SectionCheckBox5.Name = "SectionCheckBox5"
        Me.SectionCheckBox5.Size = New System.Drawing.Size(72, 16)
        Me.SectionCheckBox5.TabIndex = 45
        Me.SectionCheckBox5.Text = "折扣率"
        Me.SectionCheckBox5.UseVisualStyleBackColor = True
        '
        'SectionCheckBox2
        '
        Me.SectionCheckBox2.AutoSize = True
        Me.SectionCheckBox2.Location = New System.Drawing.Point(190, 20)
        Me.SectionCheckBox2.Name = "SectionCheckBox2"
        Me.SectionCheckBox2.Size = New System.Drawing.Size(72, 16)
        Me.SectionCheckBox2.TabIndex = 48
        Me.SectionCheckBox2.Text = "价目组"
        Me.SectionCheckBox2.UseVisualStyleBackColor = True
        '
        'SectionCheckBox1
        '
        Me.SectionCheckBox1.AutoSize = True
        Me.SectionCheckBox1.Location = New System.Drawing.Point(84, 20)
        Me.SectionCheckBox1.Name = "SectionCheckBox1"
        Me.SectionCheckBox1.Size = New System.Drawing.Size(96, 16)
        Me.SectionCheckBox1.TabIndex = 44
        Me.SectionCheckBox1.Text = "核算单位组"
        Me.SectionCheckBox1.UseVisualStyleBackColor = True
        '
        'SectionCheckBox6
        '
        Me.SectionCheckBox6.AutoSize = True
        Me.SectionCheckBox6.Location = New System.Drawing.Point(84, 47)
        Me.SectionCheckBox6.Name = "SectionCheckBox6"
        Me.SectionCheckBox6.Size = New System.Drawing.Size(96, 16)
        Me.SectionCheckBox6.TabIndex = 47
        Me.SectionCheckBox6.Text = "区域产业链"
        Me.SectionCheckBox6.UseVisualStyleBackColor = True
        '
        'SectionCheckBox0
        '
        Me.SectionCheckBox0.AutoSize = True
        Me.SectionCheckBox0.Location = New System.Drawing.Point(5, 20)
        Me.SectionCheckBox0.Name = "SectionCheckBox0"
        Me.SectionCheckBox0.Size = New System.Drawing.Size(72, 16)
        Me.SectionCheckBox0.TabIndex = 46
        Me.SectionCheckBox0.Text = "存货组"
        Me.SectionCheckBox0.UseVisualStyleBackColor = True
        '
        'SectionTabs
        '
        Me.SectionTabs.Controls.Add(Me.SectionPage0)
        Me.SectionTabs.Controls.Add(Me.SectionPage1)
        Me.SectionTabs.Controls.Add(Me.SectionPage2)
        Me.SectionTabs.Controls.Add(Me.SectionPage3)
        Me.SectionTabs.Controls.Add(Me.SectionPage4)
        Me.SectionTabs.Controls.Add(Me.SectionPage5)
        Me.SectionTabs.Controls.Add(Me.SectionPage6)
        Me.SectionTabs.Controls.Add(Me.SectionPage7)
        Me.SectionTabs.Controls.Add(Me.SectionPage8)
        Me.SectionTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SectionTabs.Location = New System.Drawing.Point(3, 3)
        Me.SectionTabs.Name = "SectionTabs"
        Me.SectionTabs.SelectedIndex = 0
        Me.SectionTabs.Size = New System.Drawing.Size(380, 158)
        Me.SectionTabs.TabIndex = 11
        '
        'SectionPage0
        '
        Me.SectionPage0.AutoScroll = True
        Me.SectionPage0.Controls.Add(Me.GridSection0)
        Me.SectionPage0.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage0.Name = "SectionPage0"
        Me.SectionPage0.Padding = New System.Windows.Forms.Padding(3)
        Me.SectionPage0.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage0.TabIndex = 0
        Me.SectionPage0.Text = "存货组"
        Me.SectionPage0.UseVisualStyleBackColor = True
        '
        'GridSection0
        '
        Me.GridSection0.AllowUserToAddRows = False
        Me.GridSection0.AutoGenerateColumns = False
        Me.GridSection0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection0.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection0Code, Me.ColumnSection0Title})
        Me.GridSection0.DataSource = Me.BindingSourceSection0
        Me.GridSection0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection0.Location = New System.Drawing.Point(3, 3)
        Me.GridSection0.Name = "GridSection0"
        Me.GridSection0.ReadOnly = True
        Me.GridSection0.RowTemplate.Height = 23
        Me.GridSection0.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection0.Size = New System.Drawing.Size(366, 126)
        Me.GridSection0.TabIndex = 0
        '
        'ColumnSection0Code
        '
        Me.ColumnSection0Code.DataPropertyName = "RECORDID"
        Me.ColumnSection0Code.HeaderText = "编号"
        Me.ColumnSection0Code.Name = "ColumnSection0Code"
        Me.ColumnSection0Code.ReadOnly = True
        Me.ColumnSection0Code.Width = 150
        '
        'ColumnSection0Title
        '
        Me.ColumnSection0Title.DataPropertyName = "RECORDNAME"
        Me.ColumnSection0Title.HeaderText = "成员名称"
        Me.ColumnSection0Title.Name = "ColumnSection0Title"
        Me.ColumnSection0Title.ReadOnly = True
        Me.ColumnSection0Title.Width = 150
        '
        'BindingSourceSection0
        '
        Me.BindingSourceSection0.DataMember = "Seacct"
        Me.BindingSourceSection0.DataSource = Me.DataSetReport
        '
        'DataSetReport
        '
        Me.DataSetReport.DataSetName = "fDS"
        Me.DataSetReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SectionPage1
        '
        Me.SectionPage1.AutoScroll = True
        Me.SectionPage1.Controls.Add(Me.GridSection1)
        Me.SectionPage1.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage1.Name = "SectionPage1"
        Me.SectionPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.SectionPage1.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage1.TabIndex = 1
        Me.SectionPage1.Text = "核算单位"
        Me.SectionPage1.UseVisualStyleBackColor = True
        '
        'GridSection1
        '
        Me.GridSection1.AllowUserToAddRows = False
        Me.GridSection1.AutoGenerateColumns = False
        Me.GridSection1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection1Code, Me.ColumnSection1Title, Me.ColumnSection1Value})
        Me.GridSection1.DataSource = Me.BindingSourceSection1
        Me.GridSection1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection1.Location = New System.Drawing.Point(3, 3)
        Me.GridSection1.Name = "GridSection1"
        Me.GridSection1.ReadOnly = True
        Me.GridSection1.RowTemplate.Height = 23
        Me.GridSection1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection1.Size = New System.Drawing.Size(366, 126)
        Me.GridSection1.TabIndex = 0
        '
        'ColumnSection1Code
        '
        Me.ColumnSection1Code.DataPropertyName = "RECORDID"
        Me.ColumnSection1Code.HeaderText = "编号"
        Me.ColumnSection1Code.Name = "ColumnSection1Code"
        Me.ColumnSection1Code.ReadOnly = True
        '
        'ColumnSection1Title
        '
        Me.ColumnSection1Title.DataPropertyName = "RECORDNAME"
        Me.ColumnSection1Title.HeaderText = "成员名称"
        Me.ColumnSection1Title.Name = "ColumnSection1Title"
        Me.ColumnSection1Title.ReadOnly = True
        Me.ColumnSection1Title.Width = 200
        '
        'ColumnSection1Value
        '
        Me.ColumnSection1Value.DataPropertyName = "KEYID"
        Me.ColumnSection1Value.HeaderText = "键值"
        Me.ColumnSection1Value.Name = "ColumnSection1Value"
        Me.ColumnSection1Value.ReadOnly = True
        Me.ColumnSection1Value.Visible = False
        '
        'BindingSourceSection1
        '
        Me.BindingSourceSection1.DataMember = "Ldept"
        Me.BindingSourceSection1.DataSource = Me.DataSetReport
        '
        'SectionPage2
        '
        Me.SectionPage2.AutoScroll = True
        Me.SectionPage2.Controls.Add(Me.GridSection2)
        Me.SectionPage2.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage2.Name = "SectionPage2"
        Me.SectionPage2.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage2.TabIndex = 2
        Me.SectionPage2.Text = "价目组"
        Me.SectionPage2.UseVisualStyleBackColor = True
        '
        'GridSection2
        '
        Me.GridSection2.AllowUserToAddRows = False
        Me.GridSection2.AutoGenerateColumns = False
        Me.GridSection2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection2Code, Me.ColumnSection2Title})
        Me.GridSection2.DataSource = Me.BindingSourceSection2
        Me.GridSection2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection2.Location = New System.Drawing.Point(0, 0)
        Me.GridSection2.Name = "GridSection2"
        Me.GridSection2.ReadOnly = True
        Me.GridSection2.RowTemplate.Height = 23
        Me.GridSection2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection2.Size = New System.Drawing.Size(372, 132)
        Me.GridSection2.TabIndex = 0
        '
        'ColumnSection2Code
        '
        Me.ColumnSection2Code.DataPropertyName = "KEYID"
        Me.ColumnSection2Code.HeaderText = "编号"
        Me.ColumnSection2Code.Name = "ColumnSection2Code"
        Me.ColumnSection2Code.ReadOnly = True
        Me.ColumnSection2Code.Width = 150
        '
        'ColumnSection2Title
        '
        Me.ColumnSection2Title.DataPropertyName = "HXDW"
        Me.ColumnSection2Title.HeaderText = "核算单位"
        Me.ColumnSection2Title.Name = "ColumnSection2Title"
        Me.ColumnSection2Title.ReadOnly = True
        Me.ColumnSection2Title.Width = 150
        '
        'BindingSourceSection2
        '
        Me.BindingSourceSection2.DataMember = "HXDW"
        Me.BindingSourceSection2.DataSource = Me.DataSetReport
        '
        'SectionPage3
        '
        Me.SectionPage3.AutoScroll = True
        Me.SectionPage3.Controls.Add(Me.GridSection3)
        Me.SectionPage3.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage3.Name = "SectionPage3"
        Me.SectionPage3.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage3.TabIndex = 3
        Me.SectionPage3.Text = "客户组"
        Me.SectionPage3.UseVisualStyleBackColor = True
        '
        'GridSection3
        '
        Me.GridSection3.AllowUserToAddRows = False
        Me.GridSection3.AutoGenerateColumns = False
        Me.GridSection3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection3Code, Me.ColumnSection3Title})
        Me.GridSection3.DataSource = Me.BindingSourceSection3
        Me.GridSection3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection3.Location = New System.Drawing.Point(0, 0)
        Me.GridSection3.Name = "GridSection3"
        Me.GridSection3.ReadOnly = True
        Me.GridSection3.RowTemplate.Height = 23
        Me.GridSection3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection3.Size = New System.Drawing.Size(372, 132)
        Me.GridSection3.TabIndex = 0
        '
        'ColumnSection3Code
        '
        Me.ColumnSection3Code.DataPropertyName = "KEYID"
        Me.ColumnSection3Code.HeaderText = "编号"
        Me.ColumnSection3Code.Name = "ColumnSection3Code"
        Me.ColumnSection3Code.ReadOnly = True
        Me.ColumnSection3Code.Width = 150
        '
        'ColumnSection3Title
        '
        Me.ColumnSection3Title.DataPropertyName = "PRICELEVE"
        Me.ColumnSection3Title.HeaderText = "业务产业链"
        Me.ColumnSection3Title.Name = "ColumnSection3Title"
        Me.ColumnSection3Title.ReadOnly = True
        Me.ColumnSection3Title.Width = 150
        '
        'BindingSourceSection3
        '
        Me.BindingSourceSection3.DataMember = "Plev"
        Me.BindingSourceSection3.DataSource = Me.DataSetReport
        '
        'SectionPage4
        '
        Me.SectionPage4.AutoScroll = True
        Me.SectionPage4.Controls.Add(Me.GridSection4)
        Me.SectionPage4.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage4.Name = "SectionPage4"
        Me.SectionPage4.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage4.TabIndex = 4
        Me.SectionPage4.Text = "员工组"
        Me.SectionPage4.UseVisualStyleBackColor = True
        '
        'GridSection4
        '
        Me.GridSection4.AllowUserToAddRows = False
        Me.GridSection4.AutoGenerateColumns = False
        Me.GridSection4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection4Code, Me.ColumnSection4Title})
        Me.GridSection4.DataSource = Me.BindingSourceSection4
        Me.GridSection4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection4.Location = New System.Drawing.Point(0, 0)
        Me.GridSection4.Name = "GridSection4"
        Me.GridSection4.ReadOnly = True
        Me.GridSection4.RowTemplate.Height = 23
        Me.GridSection4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection4.Size = New System.Drawing.Size(372, 132)
        Me.GridSection4.TabIndex = 0
        '
        'ColumnSection4Code
        '
        Me.ColumnSection4Code.DataPropertyName = "KEYID"
        Me.ColumnSection4Code.HeaderText = "编号"
        Me.ColumnSection4Code.Name = "ColumnSection4Code"
        Me.ColumnSection4Code.ReadOnly = True
        Me.ColumnSection4Code.Width = 150
        '
        'ColumnSection4Title
        '
        Me.ColumnSection4Title.DataPropertyName = "PRICELEVE"
        Me.ColumnSection4Title.HeaderText = "区域产业链"
        Me.ColumnSection4Title.Name = "ColumnSection4Title"
        Me.ColumnSection4Title.ReadOnly = True
        Me.ColumnSection4Title.Width = 150
        '
        'BindingSourceSection4
        '
        Me.BindingSourceSection4.DataMember = "Detp"
        Me.BindingSourceSection4.DataSource = Me.DataSetReport
        '
        'SectionPage5
        '
        Me.SectionPage5.AutoScroll = True
        Me.SectionPage5.Controls.Add(Me.GridSection5)
        Me.SectionPage5.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage5.Name = "SectionPage5"
        Me.SectionPage5.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage5.TabIndex = 5
        Me.SectionPage5.Text = "折扣率"
        Me.SectionPage5.UseVisualStyleBackColor = True
        '
        'GridSection5
        '
        Me.GridSection5.AllowUserToAddRows = False
        Me.GridSection5.AutoGenerateColumns = False
        Me.GridSection5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection5Code, Me.ColumnSection5Title})
        Me.GridSection5.DataSource = Me.BindingSourceSection5
        Me.GridSection5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection5.Location = New System.Drawing.Point(0, 0)
        Me.GridSection5.Name = "GridSection5"
        Me.GridSection5.ReadOnly = True
        Me.GridSection5.RowTemplate.Height = 23
        Me.GridSection5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection5.Size = New System.Drawing.Size(372, 132)
        Me.GridSection5.TabIndex = 0
        '
        'ColumnSection5Code
        '
        Me.ColumnSection5Code.DataPropertyName = "KEYID"
        Me.ColumnSection5Code.HeaderText = "编号"
        Me.ColumnSection5Code.Name = "ColumnSection5Code"
        Me.ColumnSection5Code.ReadOnly = True
        '
        'ColumnSection5Title
        '
        Me.ColumnSection5Title.DataPropertyName = "COUNTRY"
        Me.ColumnSection5Title.HeaderText = "存货组"
        Me.ColumnSection5Title.Name = "ColumnSection5Title"
        Me.ColumnSection5Title.ReadOnly = True
        Me.ColumnSection5Title.Width = 200
        '
        'BindingSourceSection5
        '
        Me.BindingSourceSection5.DataMember = "COUNTRY"
        Me.BindingSourceSection5.DataSource = Me.DataSetReport
        '
        'SectionPage6
        '
        Me.SectionPage6.AutoScroll = True
        Me.SectionPage6.Controls.Add(Me.GridSection6)
        Me.SectionPage6.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage6.Name = "SectionPage6"
        Me.SectionPage6.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage6.TabIndex = 6
        Me.SectionPage6.Text = "区域产业链"
        Me.SectionPage6.UseVisualStyleBackColor = True
        '
        'GridSection6
        '
        Me.GridSection6.AllowUserToAddRows = False
        Me.GridSection6.AutoGenerateColumns = False
        Me.GridSection6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection6Code, Me.ColumnSection6Title})
        Me.GridSection6.DataSource = Me.BindingSourceSection6
        Me.GridSection6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection6.Location = New System.Drawing.Point(0, 0)
        Me.GridSection6.Name = "GridSection6"
        Me.GridSection6.ReadOnly = True
        Me.GridSection6.RowTemplate.Height = 23
        Me.GridSection6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection6.Size = New System.Drawing.Size(372, 132)
        Me.GridSection6.TabIndex = 0
        '
        'ColumnSection6Code
        '
        Me.ColumnSection6Code.DataPropertyName = "KEYID"
        Me.ColumnSection6Code.HeaderText = "编号"
        Me.ColumnSection6Code.Name = "ColumnSection6Code"
        Me.ColumnSection6Code.ReadOnly = True
        '
        'ColumnSection6Title
        '
        Me.ColumnSection6Title.DataPropertyName = "VENDORNAME"
        Me.ColumnSection6Title.HeaderText = "供应商"
        Me.ColumnSection6Title.Name = "ColumnSection6Title"
        Me.ColumnSection6Title.ReadOnly = True
        Me.ColumnSection6Title.Width = 200
        '
        'BindingSourceSection6
        '
        Me.BindingSourceSection6.DataMember = "VENDOR"
        Me.BindingSourceSection6.DataSource = Me.DataSetReport
        '
        'SectionPage7
        '
        Me.SectionPage7.AutoScroll = True
        Me.SectionPage7.Controls.Add(Me.GridSection7)
        Me.SectionPage7.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage7.Name = "SectionPage7"
        Me.SectionPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.SectionPage7.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage7.TabIndex = 7
        Me.SectionPage7.Text = "单位产业链"
        Me.SectionPage7.UseVisualStyleBackColor = True
        '
        'GridSection7
        '
        Me.GridSection7.AllowUserToAddRows = False
        Me.GridSection7.AutoGenerateColumns = False
        Me.GridSection7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection7Code, Me.ColumnSection7Title})
        Me.GridSection7.DataSource = Me.BindingSourceSection7
        Me.GridSection7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection7.Location = New System.Drawing.Point(3, 3)
        Me.GridSection7.Name = "GridSection7"
        Me.GridSection7.ReadOnly = True
        Me.GridSection7.RowTemplate.Height = 23
        Me.GridSection7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection7.Size = New System.Drawing.Size(366, 126)
        Me.GridSection7.TabIndex = 0
        '
        'ColumnSection7Code
        '
        Me.ColumnSection7Code.DataPropertyName = "KEYID"
        Me.ColumnSection7Code.HeaderText = "编号"
        Me.ColumnSection7Code.Name = "ColumnSection7Code"
        Me.ColumnSection7Code.ReadOnly = True
        '
        'ColumnSection7Title
        '
        Me.ColumnSection7Title.DataPropertyName = "EMPNAME"
        Me.ColumnSection7Title.HeaderText = "员工"
        Me.ColumnSection7Title.Name = "ColumnSection7Title"
        Me.ColumnSection7Title.ReadOnly = True
        '
        'BindingSourceSection7
        '
        Me.BindingSourceSection7.DataMember = "LUSER"
        Me.BindingSourceSection7.DataSource = Me.DataSetReport
        '
        'SectionPage8
        '
        Me.SectionPage8.Controls.Add(Me.GridSection8)
        Me.SectionPage8.Location = New System.Drawing.Point(4, 22)
        Me.SectionPage8.Name = "SectionPage8"
        Me.SectionPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.SectionPage8.Size = New System.Drawing.Size(372, 132)
        Me.SectionPage8.TabIndex = 8
        Me.SectionPage8.Text = "供应商"
        Me.SectionPage8.UseVisualStyleBackColor = True
        '
        'GridSection8
        '
        Me.GridSection8.AllowUserToAddRows = False
        Me.GridSection8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GridSection8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridSection8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSection8Code, Me.ColumnSection8Title, Me.ColumnSection8Period, Me.ColumnSection8Amount})
        Me.GridSection8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridSection8.Location = New System.Drawing.Point(3, 3)
        Me.GridSection8.Name = "GridSection8"
        Me.GridSection8.ReadOnly = True
        Me.GridSection8.RowTemplate.Height = 23
        Me.GridSection8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridSection8.Size = New System.Drawing.Size(366, 126)
        Me.GridSection8.TabIndex = 0
        '
        'ScoreTableAdapter
        '
        Me.ScoreTableAdapter.SetClearBeforeFill(True)
        '
        'EntryTableAdapter
        '
        Me.EntryTableAdapter.SetUseDataSetBackup(False)
        Me.EntryTableAdapter.SetTableAdapter02(Nothing)
        Me.EntryTableAdapter.SetTableAdapter01(Nothing)
        Me.EntryTableAdapter.SetTableAdapter04(Nothing)
        Me.EntryTableAdapter.SetTableAdapter03(Nothing)
        Me.EntryTableAdapter.SetTableAdapter06(Nothing)
        Me.EntryTableAdapter.SetTableAdapter05(Nothing)
        Me.EntryTableAdapter.SetTableAdapter07(Nothing)
        Me.EntryTableAdapter.SetTableAdapter08(Nothing)
        Me.EntryTableAdapter.SetTableAdapter09(Me.ClassTableAdapter)
        Me.EntryTableAdapter.SetTableAdapter10(Nothing)
        Me.EntryTableAdapter.SetTableAdapter11(Nothing)
        Me.EntryTableAdapter.SetTableAdapter39(Me.SubjectTableAdapter)
        Me.EntryTableAdapter.SetTableAdapter12(Me.ExamTableAdapter)
        Me.EntryTableAdapter.SetTableAdapter13(Me.GradeTableAdapter)
        Me.EntryTableAdapter.SetTableAdapter37(Nothing)
        Me.EntryTableAdapter.SetTableAdapter14(Me.TeacherTableAdapter)
        Me.EntryTableAdapter.SetTableAdapter15(Nothing)
        Me.EntryTableAdapter.SetTableAdapter17(Nothing)
        Me.EntryTableAdapter.SetTableAdapter18(Nothing)
        Me.EntryTableAdapter.SetTableAdapter19(Nothing)
        Me.EntryTableAdapter.SetTableAdapter16(Nothing)
        Me.EntryTableAdapter.SetTableAdapter20(Nothing)
        Me.EntryTableAdapter.SetTableAdapter36(Me.TermTableAdapter)
        Me.EntryTableAdapter.SetTableAdapter21(Me.ScoreTableAdapter)
        Me.EntryTableAdapter.SetTableAdapter23(Nothing)
        Me.EntryTableAdapter.SetTableAdapter24(Nothing)
        Me.EntryTableAdapter.SetTableAdapter22(Nothing)
        Me.EntryTableAdapter.SetTableAdapter25(Nothing)
        Me.EntryTableAdapter.SetTableAdapter38(Nothing)
        Me.EntryTableAdapter.SetTableAdapter28(Nothing)
        Me.EntryTableAdapter.SetTableAdapter27(Nothing)
        Me.EntryTableAdapter.SetTableAdapter29(Nothing)
        Me.EntryTableAdapter.SetTableAdapter26(Nothing)
        Me.EntryTableAdapter.SetTableAdapter30(Nothing)
        Me.EntryTableAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.EntryTableAdapter.SetTableAdapter31(Nothing)
        Me.EntryTableAdapter.SetTableAdapter32(Nothing)
        Me.EntryTableAdapter.SetTableAdapter34(Nothing)
        Me.EntryTableAdapter.SetTableAdapter35(Nothing)
        Me.EntryTableAdapter.SetTableAdapter33(Nothing)
        '
        'ClassTableAdapter
        '
        Me.ClassTableAdapter.SetClearBeforeFill(True)
        '
        'SubjectTableAdapter
        '
        Me.SubjectTableAdapter.SetClearBeforeFill(True)
        '
        'ExamTableAdapter
        '
        Me.ExamTableAdapter.SetClearBeforeFill(True)
        '
        'GradeTableAdapter
        '
        Me.GradeTableAdapter.SetClearBeforeFill(True)
        '
        'TeacherTableAdapter
        '
        Me.TeacherTableAdapter.SetClearBeforeFill(True)
        '
        'TermTableAdapter
        '
        Me.TermTableAdapter.SetClearBeforeFill(True)
        '
        'ShowSectionsCheckBox
        '
        Me.ShowSectionsCheckBox.AutoSize = True
        Me.ShowSectionsCheckBox.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ShowSectionsCheckBox.Location = New System.Drawing.Point(6, 124)
        Me.ShowSectionsCheckBox.Name = "ShowSectionsCheckBox"
        Me.ShowSectionsCheckBox.Size = New System.Drawing.Size(84, 16)
        Me.ShowSectionsCheckBox.TabIndex = 12
        Me.ShowSectionsCheckBox.Text = "分组设置"
        Me.ShowSectionsCheckBox.UseVisualStyleBackColor = True
        '
        'ResultTableAdapter
        '
        Me.ResultTableAdapter.SetClearBeforeFill(True)
        '
        'HiddenKeyColumn
        '
        Me.HiddenKeyColumn.DataPropertyName = "EMPNAME"
        Me.HiddenKeyColumn.HeaderText = "员工"
        Me.HiddenKeyColumn.Name = "HiddenKeyColumn"
        Me.HiddenKeyColumn.Visible = False
        '
        'CheckBoxIncludeSummary
        '
        Me.CheckBoxIncludeSummary.AutoSize = True
        Me.CheckBoxIncludeSummary.Location = New System.Drawing.Point(19, 272)
        Me.CheckBoxIncludeSummary.Name = "CheckBoxIncludeSummary"
        Me.CheckBoxIncludeSummary.Size = New System.Drawing.Size(96, 16)
        Me.CheckBoxIncludeSummary.TabIndex = 2
        Me.CheckBoxIncludeSummary.Text = "全部一起设置"
        Me.CheckBoxIncludeSummary.UseVisualStyleBackColor = True
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.SelectionPage)
        Me.MainTabs.Controls.Add(Me.SectionsPage)
        Me.MainTabs.Location = New System.Drawing.Point(15, 76)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(394, 190)
        Me.MainTabs.TabIndex = 13
        '
        'SelectionPage
        '
        Me.SelectionPage.Controls.Add(Me.SectionsGroup)
        Me.SelectionPage.Controls.Add(Me.ShowSectionsCheckBox)
        Me.SelectionPage.Location = New System.Drawing.Point(4, 22)
        Me.SelectionPage.Name = "SelectionPage"
        Me.SelectionPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SelectionPage.Size = New System.Drawing.Size(386, 164)
        Me.SelectionPage.TabIndex = 0
        Me.SelectionPage.Text = "分组设置"
        Me.SelectionPage.UseVisualStyleBackColor = True
        '
        'SectionsPage
        '
        Me.SectionsPage.Controls.Add(Me.SectionTabs)
        Me.SectionsPage.Location = New System.Drawing.Point(4, 22)
        Me.SectionsPage.Name = "SectionsPage"
        Me.SectionsPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SectionsPage.Size = New System.Drawing.Size(386, 164)
        Me.SectionsPage.TabIndex = 1
        Me.SectionsPage.Text = "文件类别"
        Me.SectionsPage.UseVisualStyleBackColor = True
        '
        'ColumnSection8Code
        '
        Me.ColumnSection8Code.DataPropertyName = "RECORDID"
        Me.ColumnSection8Code.HeaderText = "编号"
        Me.ColumnSection8Code.Name = "ColumnSection8Code"
        Me.ColumnSection8Code.ReadOnly = True
        '
        'ColumnSection8Title
        '
        Me.ColumnSection8Title.DataPropertyName = "RECORDNAME"
        Me.ColumnSection8Title.HeaderText = "成员名称"
        Me.ColumnSection8Title.Name = "ColumnSection8Title"
        Me.ColumnSection8Title.ReadOnly = True
        '
        'ColumnSection8Period
        '
        Me.ColumnSection8Period.DataPropertyName = "PERIOD"
        Me.ColumnSection8Period.HeaderText = "期间"
        Me.ColumnSection8Period.Name = "ColumnSection8Period"
        Me.ColumnSection8Period.ReadOnly = True
        '
        'ColumnSection8Amount
        '
        Me.ColumnSection8Amount.DataPropertyName = "Leixing"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ColumnSection8Amount.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnSection8Amount.HeaderText = "类型"
        Me.ColumnSection8Amount.Name = "ColumnSection8Amount"
        Me.ColumnSection8Amount.ReadOnly = True
        '
        'ReportFilterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 369)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.CheckBoxIncludeSummary)
        Me.Controls.Add(Me.GroupBoxYearRange)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ExportButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ReportFilterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "分组设置"
        Me.GroupBoxYearRange.ResumeLayout(False)
        Me.GroupBoxYearRange.PerformLayout()
        CType(Me.YearNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthToNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthFromNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionsGroup.ResumeLayout(False)
        Me.SectionsGroup.PerformLayout()
        Me.SectionTabs.ResumeLayout(False)
        Me.SectionPage0.ResumeLayout(False)
        CType(Me.GridSection0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage1.ResumeLayout(False)
        CType(Me.GridSection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage2.ResumeLayout(False)
        CType(Me.GridSection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage3.ResumeLayout(False)
        CType(Me.GridSection3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage4.ResumeLayout(False)
        CType(Me.GridSection4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage5.ResumeLayout(False)
        CType(Me.GridSection5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage6.ResumeLayout(False)
        CType(Me.GridSection6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage7.ResumeLayout(False)
        CType(Me.GridSection7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceSection7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SectionPage8.ResumeLayout(False)
        CType(Me.GridSection8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.SelectionPage.ResumeLayout(False)
        Me.SelectionPage.PerformLayout()
        Me.SectionsPage.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxYearRange As System.Windows.Forms.GroupBox
    Friend WithEvents MonthSeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents YearSeparatorLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents MonthToNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents MonthFromNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents MonthSuffixLabel As System.Windows.Forms.Label
    Friend WithEvents YearNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents SectionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SectionCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionCheckBox0 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionTabs As System.Windows.Forms.TabControl
    Friend WithEvents SectionPage0 As System.Windows.Forms.TabPage
    Friend WithEvents SectionPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataSetReport As TempAccDataSet
    Friend WithEvents BindingSourceSection0 As System.Windows.Forms.BindingSource
    Friend WithEvents ScoreTableAdapter As AccountTableAdapter7
    Friend WithEvents EntryTableAdapter As TableAdapterManager
    Friend WithEvents GridSection0 As System.Windows.Forms.DataGridView
    Friend WithEvents SectionPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SectionPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SectionPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SectionPage5 As System.Windows.Forms.TabPage
    Friend WithEvents SectionPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GradeTableAdapter As AccountsTableAdapter3
    Friend WithEvents BindingSourceSection1 As System.Windows.Forms.BindingSource
    Friend WithEvents GridSection1 As System.Windows.Forms.DataGridView
    Friend WithEvents ClassTableAdapter As AccountsTableAdapter5
    Friend WithEvents BindingSourceSection2 As System.Windows.Forms.BindingSource
    Friend WithEvents GridSection2 As System.Windows.Forms.DataGridView
    Friend WithEvents TeacherTableAdapter As AccountTableAdapter6
    Friend WithEvents BindingSourceSection3 As System.Windows.Forms.BindingSource
    Friend WithEvents GridSection3 As System.Windows.Forms.DataGridView
    Friend WithEvents ExamTableAdapter As AccountTableAdapter
    Friend WithEvents BindingSourceSection4 As System.Windows.Forms.BindingSource
    Friend WithEvents GridSection4 As System.Windows.Forms.DataGridView
    Friend WithEvents SubjectTableAdapter As RecordsTableAdapter
    Friend WithEvents BindingSourceSection5 As System.Windows.Forms.BindingSource
    Friend WithEvents GridSection5 As System.Windows.Forms.DataGridView
    Friend WithEvents TermTableAdapter As AccountTableAdapter3
    Friend WithEvents BindingSourceSection6 As System.Windows.Forms.BindingSource
    Friend WithEvents GridSection6 As System.Windows.Forms.DataGridView
    Friend WithEvents ShowSectionsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SectionCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents SectionPage7 As System.Windows.Forms.TabPage
    Friend WithEvents BindingSourceSection7 As System.Windows.Forms.BindingSource
    Friend WithEvents ResultTableAdapter As AccountsTableAdapter8
    Friend WithEvents GridSection7 As System.Windows.Forms.DataGridView
    Friend WithEvents HiddenKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection7Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection7Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection6Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection6Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection1Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection1Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection1Value As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection2Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection2Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection3Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection3Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection5Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection5Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection0Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection0Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxIncludeSummary As System.Windows.Forms.CheckBox
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents SelectionPage As System.Windows.Forms.TabPage
    Friend WithEvents SectionsPage As System.Windows.Forms.TabPage
    Friend WithEvents ColumnSection4Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection4Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SectionPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GridSection8 As System.Windows.Forms.DataGridView
    Friend WithEvents SectionCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnSection8Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection8Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection8Period As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSection8Amount As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
