<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExportForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NUDYear = New System.Windows.Forms.NumericUpDown()
        Me.NUDStartMonth = New System.Windows.Forms.NumericUpDown()
        Me.NUDEndMonth = New System.Windows.Forms.NumericUpDown()
        Me.LabelMonth = New System.Windows.Forms.Label()
        Me.LabelYear = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupPrintent = New System.Windows.Forms.GroupBox()
        Me.CBMemberInfo = New System.Windows.Forms.CheckBox()
        Me.CBTransfered = New System.Windows.Forms.CheckBox()
        Me.CBTransfer = New System.Windows.Forms.CheckBox()
        Me.CBSavingCharge = New System.Windows.Forms.CheckBox()
        Me.CBSavingout = New System.Windows.Forms.CheckBox()
        Me.CBSaving = New System.Windows.Forms.CheckBox()
        Me.CBEnrollment = New System.Windows.Forms.CheckBox()
        Me.CBRecharge = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageEnrollment = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENrollmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemberInfoBindingSource = New TempAccDataSet()
        Me.TabPageRecharge = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechangeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageWR = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSWithdraw_Return = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageInterest = New System.Windows.Forms.TabPage()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSInterest = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageSavingin = New System.Windows.Forms.TabPage()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSSavingin = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageSavingout = New System.Windows.Forms.TabPage()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSSavingout = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageLoan = New System.Windows.Forms.TabPage()
        Me.dgvLoan = New System.Windows.Forms.DataGridView()
        Me.ColLoanno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColLoanedatetime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSLoan = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageTransfer = New System.Windows.Forms.TabPage()
        Me.DataGridViewTransfer = New System.Windows.Forms.DataGridView()
        Me.WithdrawColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepositColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsTransfer = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountAdapter7 = New AccountTableAdapter7()
        Me.TableAdapterManager1 = New TableAdapterManager()
        Me.AccountsAdapter5 = New AccountsTableAdapter5()
        Me.RecordsAdapter = New RecordsTableAdapter()
        Me.AccountAdapter = New AccountTableAdapter()
        Me.AccountsAdapter3 = New AccountsTableAdapter3()
        Me.AccountAdapter6 = New AccountTableAdapter6()
        Me.AccountAdapter3 = New AccountTableAdapter3()
        Me.CheckBoxEnrollment = New System.Windows.Forms.CheckBox()
        Me.AccountsAdapter8 = New AccountsTableAdapter8()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NUDYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDStartMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDEndMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPrintent.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageEnrollment.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ENrollmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRecharge.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RechangeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageWR.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSWithdraw_Return, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageInterest.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSInterest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSavingin.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSavingin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSavingout.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSavingout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageLoan.SuspendLayout()
        CType(Me.dgvLoan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSLoan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTransfer.SuspendLayout()
        CType(Me.DataGridViewTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NUDYear)
        Me.GroupBox1.Controls.Add(Me.NUDStartMonth)
        Me.GroupBox1.Controls.Add(Me.NUDEndMonth)
        Me.GroupBox1.Controls.Add(Me.LabelMonth)
        Me.GroupBox1.Controls.Add(Me.LabelYear)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 49)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "选择月份"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "请选择年份"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(351, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "年"
        '
        'NUDYear
        '
        Me.NUDYear.Location = New System.Drawing.Point(80, 20)
        Me.NUDYear.Maximum = New Decimal(New Integer() {2020, 0, 0, 0})
        Me.NUDYear.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.NUDYear.Name = "NUDYear"
        Me.NUDYear.Size = New System.Drawing.Size(49, 21)
        Me.NUDYear.TabIndex = 23
        Me.NUDYear.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'NUDStartMonth
        '
        Me.NUDStartMonth.Location = New System.Drawing.Point(303, 17)
        Me.NUDStartMonth.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUDStartMonth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDStartMonth.Name = "NUDStartMonth"
        Me.NUDStartMonth.Size = New System.Drawing.Size(42, 21)
        Me.NUDStartMonth.TabIndex = 19
        Me.NUDStartMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDStartMonth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDEndMonth
        '
        Me.NUDEndMonth.Location = New System.Drawing.Point(210, 17)
        Me.NUDEndMonth.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUDEndMonth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDEndMonth.Name = "NUDEndMonth"
        Me.NUDEndMonth.Size = New System.Drawing.Size(49, 21)
        Me.NUDEndMonth.TabIndex = 18
        Me.NUDEndMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDEndMonth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelMonth
        '
        Me.LabelMonth.AutoSize = True
        Me.LabelMonth.Location = New System.Drawing.Point(263, 22)
        Me.LabelMonth.Name = "LabelMonth"
        Me.LabelMonth.Size = New System.Drawing.Size(35, 12)
        Me.LabelMonth.TabIndex = 3
        Me.LabelMonth.Text = "月到第"
        '
        'LabelYear
        '
        Me.LabelYear.AutoSize = True
        Me.LabelYear.Location = New System.Drawing.Point(136, 22)
        Me.LabelYear.Name = "LabelYear"
        Me.LabelYear.Size = New System.Drawing.Size(77, 12)
        Me.LabelYear.TabIndex = 2
        Me.LabelYear.Text = "月，起始于第"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(296, 331)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "取消"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(205, 331)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "打印"
        '
        'GroupPrintent
        '
        Me.GroupPrintent.Controls.Add(Me.CBMemberInfo)
        Me.GroupPrintent.Controls.Add(Me.CBTransfered)
        Me.GroupPrintent.Controls.Add(Me.CBTransfer)
        Me.GroupPrintent.Controls.Add(Me.CBSavingCharge)
        Me.GroupPrintent.Controls.Add(Me.CBSavingout)
        Me.GroupPrintent.Controls.Add(Me.CBSaving)
        Me.GroupPrintent.Controls.Add(Me.CBEnrollment)
        Me.GroupPrintent.Controls.Add(Me.CBRecharge)
        Me.GroupPrintent.Location = New System.Drawing.Point(6, 17)
        Me.GroupPrintent.Name = "GroupPrintent"
        Me.GroupPrintent.Size = New System.Drawing.Size(348, 53)
        Me.GroupPrintent.TabIndex = 10
        Me.GroupPrintent.TabStop = False
        Me.GroupPrintent.Text = "类型"
        '
        'CBMemberInfo
        '
        Me.CBMemberInfo.Location = New System.Drawing.Point(272, 50)
        Me.CBMemberInfo.Name = "CBMemberInfo"
        Me.CBMemberInfo.Size = New System.Drawing.Size(96, 24)
        Me.CBMemberInfo.TabIndex = 51
        Me.CBMemberInfo.Text = "会员资料表"
        Me.CBMemberInfo.UseVisualStyleBackColor = True
        Me.CBMemberInfo.Visible = False
        '
        'CBTransfered
        '
        Me.CBTransfered.Location = New System.Drawing.Point(5, 51)
        Me.CBTransfered.Name = "CBTransfered"
        Me.CBTransfered.Size = New System.Drawing.Size(79, 24)
        Me.CBTransfered.TabIndex = 50
        Me.CBTransfered.Text = "转入资料"
        Me.CBTransfered.UseVisualStyleBackColor = True
        Me.CBTransfered.Visible = False
        '
        'CBTransfer
        '
        Me.CBTransfer.Location = New System.Drawing.Point(272, 20)
        Me.CBTransfer.Name = "CBTransfer"
        Me.CBTransfer.Size = New System.Drawing.Size(75, 24)
        Me.CBTransfer.TabIndex = 49
        Me.CBTransfer.Text = "转账资料"
        Me.CBTransfer.UseVisualStyleBackColor = True
        '
        'CBSavingCharge
        '
        Me.CBSavingCharge.Location = New System.Drawing.Point(190, 50)
        Me.CBSavingCharge.Name = "CBSavingCharge"
        Me.CBSavingCharge.Size = New System.Drawing.Size(79, 24)
        Me.CBSavingCharge.TabIndex = 45
        Me.CBSavingCharge.Text = "提款收费"
        Me.CBSavingCharge.UseVisualStyleBackColor = True
        Me.CBSavingCharge.Visible = False
        '
        'CBSavingout
        '
        Me.CBSavingout.Location = New System.Drawing.Point(190, 20)
        Me.CBSavingout.Name = "CBSavingout"
        Me.CBSavingout.Size = New System.Drawing.Size(76, 24)
        Me.CBSavingout.TabIndex = 48
        Me.CBSavingout.Text = "转出资料"
        Me.CBSavingout.UseVisualStyleBackColor = True
        '
        'CBSaving
        '
        Me.CBSaving.Location = New System.Drawing.Point(84, 20)
        Me.CBSaving.Name = "CBSaving"
        Me.CBSaving.Size = New System.Drawing.Size(100, 24)
        Me.CBSaving.TabIndex = 44
        Me.CBSaving.Text = "转入储存资料"
        Me.CBSaving.UseVisualStyleBackColor = True
        '
        'CBEnrollment
        '
        Me.CBEnrollment.Location = New System.Drawing.Point(84, 50)
        Me.CBEnrollment.Name = "CBEnrollment"
        Me.CBEnrollment.Size = New System.Drawing.Size(100, 24)
        Me.CBEnrollment.TabIndex = 47
        Me.CBEnrollment.Text = "登记会员资料"
        Me.CBEnrollment.UseVisualStyleBackColor = True
        Me.CBEnrollment.Visible = False
        '
        'CBRecharge
        '
        Me.CBRecharge.Location = New System.Drawing.Point(5, 20)
        Me.CBRecharge.Name = "CBRecharge"
        Me.CBRecharge.Size = New System.Drawing.Size(79, 24)
        Me.CBRecharge.TabIndex = 46
        Me.CBRecharge.Text = "充值资料"
        Me.CBRecharge.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageEnrollment)
        Me.TabControl1.Controls.Add(Me.TabPageRecharge)
        Me.TabControl1.Controls.Add(Me.TabPageWR)
        Me.TabControl1.Controls.Add(Me.TabPageInterest)
        Me.TabControl1.Controls.Add(Me.TabPageSavingin)
        Me.TabControl1.Controls.Add(Me.TabPageSavingout)
        Me.TabControl1.Controls.Add(Me.TabPageLoan)
        Me.TabControl1.Controls.Add(Me.TabPageTransfer)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(356, 133)
        Me.TabControl1.TabIndex = 11
        '
        'TabPageEnrollment
        '
        Me.TabPageEnrollment.AutoScroll = True
        Me.TabPageEnrollment.Controls.Add(Me.DataGridView1)
        Me.TabPageEnrollment.Location = New System.Drawing.Point(4, 21)
        Me.TabPageEnrollment.Name = "TabPageEnrollment"
        Me.TabPageEnrollment.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEnrollment.Size = New System.Drawing.Size(348, 108)
        Me.TabPageEnrollment.TabIndex = 0
        Me.TabPageEnrollment.Text = " 登记会员资料"
        Me.TabPageEnrollment.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.DataGridView1.DataSource = Me.ENrollmentBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(342, 102)
        Me.DataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Accno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "村号"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Membername"
        Me.DataGridViewTextBoxColumn2.HeaderText = "会员名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'ENrollmentBindingSource
        '
        Me.ENrollmentBindingSource.DataMember = "Enrollment"
        Me.ENrollmentBindingSource.DataSource = Me.MemberInfoBindingSource
        '
        'MemberInfoBindingSource
        '
        Me.MemberInfoBindingSource.DataSetName = "MemberInfo"
        Me.MemberInfoBindingSource.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPageRecharge
        '
        Me.TabPageRecharge.AutoScroll = True
        Me.TabPageRecharge.Controls.Add(Me.DataGridView2)
        Me.TabPageRecharge.Location = New System.Drawing.Point(4, 21)
        Me.TabPageRecharge.Name = "TabPageRecharge"
        Me.TabPageRecharge.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRecharge.Size = New System.Drawing.Size(348, 108)
        Me.TabPageRecharge.TabIndex = 1
        Me.TabPageRecharge.Text = "充值资料"
        Me.TabPageRecharge.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DataGridView2.DataSource = Me.RechangeBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(366, 126)
        Me.DataGridView2.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Rechangedatatime"
        Me.DataGridViewTextBoxColumn4.HeaderText = "充值日期"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "RechangeMoney"
        Me.DataGridViewTextBoxColumn5.HeaderText = "充值金额"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = ""
        Me.DataGridViewTextBoxColumn6.HeaderText = "充值金额"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'RechangeBindingSource
        '
        Me.RechangeBindingSource.DataMember = "Rechange"
        Me.RechangeBindingSource.DataSource = Me.MemberInfoBindingSource
        '
        'TabPageWR
        '
        Me.TabPageWR.AutoScroll = True
        Me.TabPageWR.Controls.Add(Me.DataGridView3)
        Me.TabPageWR.Location = New System.Drawing.Point(4, 21)
        Me.TabPageWR.Name = "TabPageWR"
        Me.TabPageWR.Size = New System.Drawing.Size(348, 108)
        Me.TabPageWR.TabIndex = 2
        Me.TabPageWR.Text = "转出资料"
        Me.TabPageWR.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView3.DataSource = Me.BSWithdraw_Return
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 23
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(372, 132)
        Me.DataGridView3.TabIndex = 0
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Withdraw_Returnno"
        Me.DataGridViewTextBoxColumn8.HeaderText = "提款编号"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Withdraw_Returndatatime"
        Me.DataGridViewTextBoxColumn12.HeaderText = "提款日期"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'BSWithdraw_Return
        '
        Me.BSWithdraw_Return.DataMember = "Withdraw_Return"
        Me.BSWithdraw_Return.DataSource = Me.MemberInfoBindingSource
        '
        'TabPageInterest
        '
        Me.TabPageInterest.AutoScroll = True
        Me.TabPageInterest.Controls.Add(Me.DataGridView4)
        Me.TabPageInterest.Location = New System.Drawing.Point(4, 21)
        Me.TabPageInterest.Name = "TabPageInterest"
        Me.TabPageInterest.Size = New System.Drawing.Size(348, 108)
        Me.TabPageInterest.TabIndex = 3
        Me.TabPageInterest.Text = "转入资料"
        Me.TabPageInterest.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn11})
        Me.DataGridView4.DataSource = Me.BSInterest
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowTemplate.Height = 23
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(372, 132)
        Me.DataGridView4.TabIndex = 0
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "InterestAccno"
        Me.DataGridViewTextBoxColumn7.HeaderText = "利息编号"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Saving"
        Me.DataGridViewTextBoxColumn11.HeaderText = "结息金额"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 150
        '
        'BSInterest
        '
        Me.BSInterest.DataMember = "Interest"
        Me.BSInterest.DataSource = Me.MemberInfoBindingSource
        '
        'TabPageSavingin
        '
        Me.TabPageSavingin.AutoScroll = True
        Me.TabPageSavingin.Controls.Add(Me.DataGridView5)
        Me.TabPageSavingin.Location = New System.Drawing.Point(4, 21)
        Me.TabPageSavingin.Name = "TabPageSavingin"
        Me.TabPageSavingin.Size = New System.Drawing.Size(348, 108)
        Me.TabPageSavingin.TabIndex = 4
        Me.TabPageSavingin.Text = "转入储存资料"
        Me.TabPageSavingin.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn3})
        Me.DataGridView5.DataSource = Me.BSSavingin
        Me.DataGridView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView5.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowTemplate.Height = 23
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(372, 132)
        Me.DataGridView5.TabIndex = 0
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SavingAccno"
        Me.DataGridViewTextBoxColumn9.HeaderText = "储存编号"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Saving"
        Me.DataGridViewTextBoxColumn3.HeaderText = "定期储存"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'BSSavingin
        '
        Me.BSSavingin.DataMember = "SavingIn"
        Me.BSSavingin.DataSource = Me.MemberInfoBindingSource
        '
        'TabPageSavingout
        '
        Me.TabPageSavingout.AutoScroll = True
        Me.TabPageSavingout.Controls.Add(Me.DataGridView6)
        Me.TabPageSavingout.Location = New System.Drawing.Point(4, 21)
        Me.TabPageSavingout.Name = "TabPageSavingout"
        Me.TabPageSavingout.Size = New System.Drawing.Size(348, 108)
        Me.TabPageSavingout.TabIndex = 5
        Me.TabPageSavingout.Text = "转出储存资料"
        Me.TabPageSavingout.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.DataGridView6.DataSource = Me.BSSavingout
        Me.DataGridView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView6.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowTemplate.Height = 23
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(372, 132)
        Me.DataGridView6.TabIndex = 0
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Savingno"
        Me.DataGridViewTextBoxColumn15.HeaderText = "储存编号"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Saving"
        Me.DataGridViewTextBoxColumn16.HeaderText = "储存金额"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 200
        '
        'BSSavingout
        '
        Me.BSSavingout.DataMember = "SavingOut"
        Me.BSSavingout.DataSource = Me.MemberInfoBindingSource
        '
        'TabPageLoan
        '
        Me.TabPageLoan.AutoScroll = True
        Me.TabPageLoan.Controls.Add(Me.dgvLoan)
        Me.TabPageLoan.Location = New System.Drawing.Point(4, 21)
        Me.TabPageLoan.Name = "TabPageLoan"
        Me.TabPageLoan.Size = New System.Drawing.Size(348, 108)
        Me.TabPageLoan.TabIndex = 6
        Me.TabPageLoan.Text = "转账资料"
        Me.TabPageLoan.UseVisualStyleBackColor = True
        '
        'dgvLoan
        '
        Me.dgvLoan.AllowUserToAddRows = False
        Me.dgvLoan.AutoGenerateColumns = False
        Me.dgvLoan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLoan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColLoanno, Me.ColLoanedatetime})
        Me.dgvLoan.DataSource = Me.BSLoan
        Me.dgvLoan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvLoan.Location = New System.Drawing.Point(0, 0)
        Me.dgvLoan.Name = "dgvLoan"
        Me.dgvLoan.ReadOnly = True
        Me.dgvLoan.RowTemplate.Height = 23
        Me.dgvLoan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLoan.Size = New System.Drawing.Size(372, 132)
        Me.dgvLoan.TabIndex = 0
        '
        'ColLoanno
        '
        Me.ColLoanno.DataPropertyName = "Rechangeno"
        Me.ColLoanno.HeaderText = "充值编号"
        Me.ColLoanno.Name = "ColLoanno"
        Me.ColLoanno.ReadOnly = True
        '
        'ColLoanedatetime
        '
        Me.ColLoanedatetime.DataPropertyName = "Rechangedatatime"
        Me.ColLoanedatetime.HeaderText = "充值日期"
        Me.ColLoanedatetime.Name = "ColLoanedatetime"
        Me.ColLoanedatetime.ReadOnly = True
        Me.ColLoanedatetime.Width = 200
        '
        'BSLoan
        '
        Me.BSLoan.DataMember = "Transfer_Send"
        Me.BSLoan.DataSource = Me.MemberInfoBindingSource
        '
        'TabPageTransfer
        '
        Me.TabPageTransfer.AutoScroll = True
        Me.TabPageTransfer.Controls.Add(Me.DataGridViewTransfer)
        Me.TabPageTransfer.Location = New System.Drawing.Point(4, 21)
        Me.TabPageTransfer.Name = "TabPageTransfer"
        Me.TabPageTransfer.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTransfer.Size = New System.Drawing.Size(348, 108)
        Me.TabPageTransfer.TabIndex = 7
        Me.TabPageTransfer.Text = ""
        Me.TabPageTransfer.UseVisualStyleBackColor = True
        '
        'DataGridViewTransfer
        '
        Me.DataGridViewTransfer.AllowUserToAddRows = False
        Me.DataGridViewTransfer.AutoGenerateColumns = False
        Me.DataGridViewTransfer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTransfer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WithdrawColumn, Me.DepositColumn})
        Me.DataGridViewTransfer.DataSource = Me.BsTransfer
        Me.DataGridViewTransfer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewTransfer.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewTransfer.Name = "DataGridViewTransfer"
        Me.DataGridViewTransfer.ReadOnly = True
        Me.DataGridViewTransfer.RowTemplate.Height = 23
        Me.DataGridViewTransfer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewTransfer.Size = New System.Drawing.Size(366, 126)
        Me.DataGridViewTransfer.TabIndex = 0
        '
        'WithdrawColumn
        '
        Me.WithdrawColumn.DataPropertyName = "Rechangeno"
        Me.WithdrawColumn.HeaderText = "充值编号"
        Me.WithdrawColumn.Name = "WithdrawColumn"
        Me.WithdrawColumn.ReadOnly = True
        '
        'DepositColumn
        '
        Me.DepositColumn.DataPropertyName = "Rechangedatatime"
        Me.DepositColumn.HeaderText = "充值日期"
        Me.DepositColumn.Name = "DepositColumn"
        Me.DepositColumn.ReadOnly = True
        '
        'BsTransfer
        '
        Me.BsTransfer.DataMember = "Transfer_Send"
        Me.BsTransfer.DataSource = Me.MemberInfoBindingSource
        '
        'AccountAdapter7
        '
        Me.AccountAdapter7.SetClearBeforeFill(True)
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.SetUseDataSetBackup(False)
        Me.TableAdapterManager1.SetTableAdapter02(Nothing)
        Me.TableAdapterManager1.SetTableAdapter01(Nothing)
        Me.TableAdapterManager1.SetTableAdapter04(Nothing)
        Me.TableAdapterManager1.SetTableAdapter03(Nothing)
        Me.TableAdapterManager1.SetTableAdapter06(Nothing)
        Me.TableAdapterManager1.SetTableAdapter05(Nothing)
        Me.TableAdapterManager1.SetTableAdapter07(Nothing)
        Me.TableAdapterManager1.SetTableAdapter08(Nothing)
        Me.TableAdapterManager1.SetTableAdapter09(Me.AccountsAdapter5)
        Me.TableAdapterManager1.SetTableAdapter10(Nothing)
        Me.TableAdapterManager1.SetTableAdapter11(Nothing)
        Me.TableAdapterManager1.SetTableAdapter39(Me.RecordsAdapter)
        Me.TableAdapterManager1.SetTableAdapter12(Me.AccountAdapter)
        Me.TableAdapterManager1.SetTableAdapter13(Me.AccountsAdapter3)
        Me.TableAdapterManager1.SetTableAdapter37(Nothing)
        Me.TableAdapterManager1.SetTableAdapter14(Me.AccountAdapter6)
        Me.TableAdapterManager1.SetTableAdapter15(Nothing)
        Me.TableAdapterManager1.SetTableAdapter17(Nothing)
        Me.TableAdapterManager1.SetTableAdapter18(Nothing)
        Me.TableAdapterManager1.SetTableAdapter19(Nothing)
        Me.TableAdapterManager1.SetTableAdapter16(Nothing)
        Me.TableAdapterManager1.SetTableAdapter20(Nothing)
        Me.TableAdapterManager1.SetTableAdapter36(Me.AccountAdapter3)
        Me.TableAdapterManager1.SetTableAdapter21(Me.AccountAdapter7)
        Me.TableAdapterManager1.SetTableAdapter23(Nothing)
        Me.TableAdapterManager1.SetTableAdapter24(Nothing)
        Me.TableAdapterManager1.SetTableAdapter22(Nothing)
        Me.TableAdapterManager1.SetTableAdapter25(Nothing)
        Me.TableAdapterManager1.SetTableAdapter38(Nothing)
        Me.TableAdapterManager1.SetTableAdapter28(Nothing)
        Me.TableAdapterManager1.SetTableAdapter27(Nothing)
        Me.TableAdapterManager1.SetTableAdapter29(Nothing)
        Me.TableAdapterManager1.SetTableAdapter26(Nothing)
        Me.TableAdapterManager1.SetTableAdapter30(Nothing)
        Me.TableAdapterManager1.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.TableAdapterManager1.SetTableAdapter31(Nothing)
        Me.TableAdapterManager1.SetTableAdapter32(Nothing)
        Me.TableAdapterManager1.SetTableAdapter34(Nothing)
        Me.TableAdapterManager1.SetTableAdapter35(Nothing)
        Me.TableAdapterManager1.SetTableAdapter33(Nothing)
        '
        'AccountsAdapter5
        '
        Me.AccountsAdapter5.SetClearBeforeFill(True)
        '
        'RecordsAdapter
        '
        Me.RecordsAdapter.SetClearBeforeFill(True)
        '
        'AccountAdapter
        '
        Me.AccountAdapter.SetClearBeforeFill(True)
        '
        'AccountsAdapter3
        '
        Me.AccountsAdapter3.SetClearBeforeFill(True)
        '
        'AccountAdapter6
        '
        Me.AccountAdapter6.SetClearBeforeFill(True)
        '
        'AccountAdapter3
        '
        Me.AccountAdapter3.SetClearBeforeFill(True)
        '
        'CheckBoxEnrollment
        '
        Me.CheckBoxEnrollment.AutoSize = True
        Me.CheckBoxEnrollment.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CheckBoxEnrollment.Location = New System.Drawing.Point(6, 97)
        Me.CheckBoxEnrollment.Name = "CheckBoxEnrollment"
        Me.CheckBoxEnrollment.Size = New System.Drawing.Size(84, 16)
        Me.CheckBoxEnrollment.TabIndex = 12
        Me.CheckBoxEnrollment.Text = "登记会员"
        Me.CheckBoxEnrollment.UseVisualStyleBackColor = True
        '
        'AccountsAdapter8
        '
        Me.AccountsAdapter8.SetClearBeforeFill(True)
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Rechangedatatime"
        Me.DataGridViewTextBoxColumn14.HeaderText = "充值日期"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(15, 249)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "自动打印明细"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Location = New System.Drawing.Point(11, 76)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(370, 164)
        Me.TabControl2.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupPrintent)
        Me.TabPage1.Controls.Add(Me.CheckBoxEnrollment)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(362, 139)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = ""
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabControl1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(362, 139)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = ""
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(127, 249)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 12)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "请选择村号分组"
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "sAccnoName"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(221, 245)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 20)
        Me.ComboBox1.TabIndex = 36
        Me.ComboBox1.ValueMember = "nGroup"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(1, 315)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(388, 2)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Label4"
        '
        'ExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 366)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "打印资料_储存分组查询"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "打印资料"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NUDYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDStartMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDEndMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPrintent.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageEnrollment.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ENrollmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRecharge.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RechangeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageWR.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSWithdraw_Return, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageInterest.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSInterest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSavingin.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSavingin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSavingout.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSavingout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageLoan.ResumeLayout(False)
        CType(Me.dgvLoan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSLoan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTransfer.ResumeLayout(False)
        CType(Me.DataGridViewTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMonth As System.Windows.Forms.Label
    Friend WithEvents LabelYear As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NUDYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDStartMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NUDEndMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupPrintent As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxEnrollment As System.Windows.Forms.CheckBox
    Friend WithEvents CBSavingCharge As System.Windows.Forms.CheckBox
    Friend WithEvents CBSavingout As System.Windows.Forms.CheckBox
    Friend WithEvents CBSaving As System.Windows.Forms.CheckBox
    Friend WithEvents CBRecharge As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageEnrollment As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRecharge As System.Windows.Forms.TabPage
    Friend WithEvents MemberInfoBindingSource As TempAccDataSet
    Friend WithEvents ENrollmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountAdapter7 As AccountTableAdapter7
    Friend WithEvents TableAdapterManager1 As TableAdapterManager
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPageLoan As System.Windows.Forms.TabPage
    Friend WithEvents TabPageWR As System.Windows.Forms.TabPage
    Friend WithEvents TabPageInterest As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSavingin As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSavingout As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTransfer As System.Windows.Forms.TabPage
    Friend WithEvents dgvLoan As System.Windows.Forms.DataGridView
    Friend WithEvents BSLoan As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsAdapter3 As AccountsTableAdapter3
    Friend WithEvents RechangeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents AccountsAdapter5 As AccountsTableAdapter5
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents BSWithdraw_Return As System.Windows.Forms.BindingSource
    Friend WithEvents AccountAdapter6 As AccountTableAdapter6
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents BSInterest As System.Windows.Forms.BindingSource
    Friend WithEvents AccountAdapter As AccountTableAdapter
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents BSSavingin As System.Windows.Forms.BindingSource
    Friend WithEvents RecordsAdapter As RecordsTableAdapter
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents BSSavingout As System.Windows.Forms.BindingSource
    Friend WithEvents AccountAdapter3 As AccountTableAdapter3
    Friend WithEvents BsTransfer As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsAdapter8 As AccountsTableAdapter8
    Friend WithEvents DataGridViewTransfer As System.Windows.Forms.DataGridView
    Friend WithEvents WithdrawColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepositColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CBMemberInfo As System.Windows.Forms.CheckBox
    Friend WithEvents CBTransfered As System.Windows.Forms.CheckBox
    Friend WithEvents CBTransfer As System.Windows.Forms.CheckBox
    Friend WithEvents CBEnrollment As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLoanno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLoanedatetime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
