Partial Class MainForm8
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.ValidationHelperHolder = New TempAccDataSet()
        Me.DataSetStore = New System.Data.DataSet()
        Me.ItemsTable = New System.Data.DataTable()
        Me.KeyField = New System.Data.DataColumn()
        Me.ParentKeyField = New System.Data.DataColumn()
        Me.SortField = New System.Data.DataColumn()
        Me.StatusField = New System.Data.DataColumn()
        Me.ItemsSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ChildSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.CategorySource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ExportSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.RecordsSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.HistorySource = New System.Windows.Forms.BindingSource(Me._components)
        Me.CurrencySource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ReportFilterHolder = New TableAdapterManager()
        Me.ExportOptionsHolder = New ItemTableAdapter()
        Me.PrintSettingsHolder = New AccountsTableAdapter6()
        Me.ImportWorkerHolder = New AccountsTableAdapter9()
        Me.SettingsStoreHolder = New AccountsTableAdapter4()
        Me.StatusModelHolder = New AccountTableAdapter6()
        Me.ParameterSetHolder = New AccountsTableAdapter5()
        Me.SortStateHolder = New AccountsTableAdapter3()
        Me.FilterStateHolder = New AccountTableAdapter7()
        Me.SearchPanelStateHolder = New AccountsTableAdapter10()
        Me.ConnectionInfoHolder = New AccountsTableAdapter8()
        Me.ImportLoaderHolder = New AccountTableAdapter()
        Me.Navigator = New RecordTableAdapter4()
        Me.RecordNavigator = New System.Windows.Forms.BindingNavigator(Me._components)
        Me.AddButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolButton = New System.Windows.Forms.ToolStripButton()
        Me.ConfirmButton = New System.Windows.Forms.ToolStripButton()
        Me.SubmitButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.ReloadButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.BrowseButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusLabel = New System.Windows.Forms.ToolStripLabel()
        Me.FilterDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OpenMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RowMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.LayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.DateLabel2 = New System.Windows.Forms.Label()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.QuantityInputLabel = New System.Windows.Forms.Label()
        Me.QuantityInput = New System.Windows.Forms.NumericUpDown()
        Me.ThresholdLabel = New System.Windows.Forms.Label()
        Me.ThresholdInput = New System.Windows.Forms.NumericUpDown()
        Me.WarehouseLabel = New System.Windows.Forms.Label()
        Me.库房 = New System.Windows.Forms.ComboBox()
        Me.EntryUserLabel = New System.Windows.Forms.Label()
        Me.EntryUserTextBox = New System.Windows.Forms.TextBox()
        Me.CurrencyLabel = New System.Windows.Forms.Label()
        Me.CurrencyCombo = New System.Windows.Forms.ComboBox()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountTextBox = New System.Windows.Forms.TextBox()
        Me.RateLabel = New System.Windows.Forms.Label()
        Me.RateTextBox = New System.Windows.Forms.TextBox()
        Me.AccountCodeLabel = New System.Windows.Forms.Label()
        Me.AccountCodeText = New System.Windows.Forms.TextBox()
        Me.LayoutComboBox = New System.Windows.Forms.ComboBox()
        Me.FilterCombo = New System.Windows.Forms.ComboBox()
        Me.SearchLabel = New System.Windows.Forms.Label()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.自动审核 = New System.Windows.Forms.CheckBox()
        Me.SavingLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.InnerSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.DataGrid = New System.Windows.Forms.DataGridView()
        Me.ResultsGrid = New LinedDataGridView()
        Me.LeftSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.EntryGrid = New EntryGrid()
        Me.TotalsGrid = New System.Windows.Forms.DataGridView()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.CustomerLabel = New System.Windows.Forms.Label()
        Me.CustomerTextBox = New System.Windows.Forms.TextBox()
        Me.SupplierLabel = New System.Windows.Forms.Label()
        Me.SupplierTextBox = New System.Windows.Forms.TextBox()
        Me.QuantityPriceBox = New System.Windows.Forms.GroupBox()
        Me.PriceLabel = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.QuantityLabel = New System.Windows.Forms.Label()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.ExchangeLabel = New System.Windows.Forms.Label()
        Me.ExchangeRateBox = New System.Windows.Forms.TextBox()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.DetailTabs = New System.Windows.Forms.TabControl()
        Me.CategoryTab = New System.Windows.Forms.TabPage()
        Me.CategorySplitContainer = New System.Windows.Forms.SplitContainer()
        Me.ItemSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.DetailGrid = New EntryGrid()
        Me.ComboColumn2 = New ListGrid2()
        Me.HistoryGrid = New EntryGrid()
        Me.ComboColumn1 = New ListGrid2()
        Me.ComboColumn3 = New ListGrid2()
        Me.ComboColumn4 = New ListGrid2()
        Me.ComboColumn5 = New ListGrid2()
        Me.ComboColumn6 = New ListGrid2()
        Me.DetailsTab = New System.Windows.Forms.TabPage()
        Me.RecordGrid = New SelectableDataGrid()
        Me.ViewColumn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PhotoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThumbnailColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.OuterSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.CommentTextBox = New System.Windows.Forms.TextBox()
        Me.RightSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.TitleTextBox = New System.Windows.Forms.TextBox()
        Me.ThumbnailHint = New System.Windows.Forms.Label()
        CType(Me.ValidationHelperHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetStore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategorySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExportSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordsSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistorySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuantityInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThresholdInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RecordNavigator.SuspendLayout()
        Me.RowMenu.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        Me.LayoutPanel.SuspendLayout()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        Me.InnerSplitContainer.Panel1.SuspendLayout()
        Me.InnerSplitContainer.Panel2.SuspendLayout()
        Me.InnerSplitContainer.SuspendLayout()
        Me.LeftSplitContainer.Panel1.SuspendLayout()
        Me.LeftSplitContainer.Panel2.SuspendLayout()
        Me.LeftSplitContainer.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.QuantityPriceBox.SuspendLayout()
        Me.DetailTabs.SuspendLayout()
        Me.CategoryTab.SuspendLayout()
        Me.CategorySplitContainer.Panel1.SuspendLayout()
        Me.CategorySplitContainer.Panel2.SuspendLayout()
        Me.CategorySplitContainer.SuspendLayout()
        Me.ItemSplitContainer.Panel1.SuspendLayout()
        Me.ItemSplitContainer.Panel2.SuspendLayout()
        Me.ItemSplitContainer.SuspendLayout()
        Me.DetailsTab.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.OuterSplitContainer.Panel1.SuspendLayout()
        Me.OuterSplitContainer.Panel2.SuspendLayout()
        Me.OuterSplitContainer.SuspendLayout()
        Me.RightSplitContainer.Panel1.SuspendLayout()
        Me.RightSplitContainer.Panel2.SuspendLayout()
        Me.RightSplitContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'ValidationHelperHolder
        '
        Me.ValidationHelperHolder.DataSetName = "TempAccDataSet"
        Me.ValidationHelperHolder.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSetStore: one totals row under the entry grid (columns 2 and 3 hold the sums)
        '
        Me.DataSetStore.DataSetName = "DataSetStore"
        Me.DataSetStore.Tables.AddRange(New System.Data.DataTable() {Me.ItemsTable})
        Me.ItemsTable.Columns.AddRange(New System.Data.DataColumn() {Me.KeyField, Me.ParentKeyField, Me.SortField, Me.StatusField})
        Me.ItemsTable.TableName = ResourceStrings.GetText(2145648719)
        Me.KeyField.ColumnName = "Key"
        Me.ParentKeyField.ColumnName = "ParentKey"
        Me.SortField.ColumnName = "Debit"
        Me.SortField.DataType = GetType(Decimal)
        Me.StatusField.ColumnName = "Credit"
        Me.StatusField.DataType = GetType(Decimal)
        '
        'Binding sources: voucher header (table 26), its lines (relation 26-27), the lines'
        'details (27-28), statements (27-statement) and attachments (27-attachment).
        '
        Me.ItemsSource.DataSource = Me.ValidationHelperHolder
        Me.ItemsSource.DataMember = Me.ValidationHelperHolder.GetTable26().TableName
        Me.ChildSource.DataSource = Me.ItemsSource
        Me.ChildSource.DataMember = ResourceStrings.GetText(2145774275)
        Me.CategorySource.DataSource = Me.ChildSource
        Me.CategorySource.DataMember = ResourceStrings.GetText(2145774305)
        Me.ExportSource.DataSource = Me.ChildSource
        Me.ExportSource.DataMember = ResourceStrings.GetText(2145760848)
        Me.RecordsSource.DataSource = Me.ChildSource
        Me.RecordsSource.DataMember = ResourceStrings.GetText(2145897168)
        Me.CurrencySource.DataSource = Me.ValidationHelperHolder
        Me.CurrencySource.DataMember = Me.ValidationHelperHolder.GetTable12().TableName
        '
        'ReportFilterHolder: the form's adapters, so UpdateAll and the shared connection reach them
        '
        Me.ReportFilterHolder.SetTableAdapter09(Me.ParameterSetHolder)
        Me.ReportFilterHolder.SetTableAdapter10(Me.SearchPanelStateHolder)
        Me.ReportFilterHolder.SetTableAdapter12(Me.ImportLoaderHolder)
        Me.ReportFilterHolder.SetTableAdapter13(Me.SortStateHolder)
        Me.ReportFilterHolder.SetTableAdapter14(Me.StatusModelHolder)
        Me.ReportFilterHolder.SetTableAdapter21(Me.FilterStateHolder)
        Me.ReportFilterHolder.SetTableAdapter26(Me.ExportOptionsHolder)
        Me.ReportFilterHolder.SetTableAdapter27(Me.PrintSettingsHolder)
        Me.ReportFilterHolder.SetTableAdapter28(Me.ImportWorkerHolder)
        Me.ReportFilterHolder.SetTableAdapter37(Me.ConnectionInfoHolder)
        Me.ReportFilterHolder.SetTableAdapter38(Me.SettingsStoreHolder)
        Me.ReportFilterHolder.SetTableAdapter40(Me.Navigator)
        '
        'RecordNavigator
        '
        Me.RecordNavigator.AddNewItem = Nothing
        Me.RecordNavigator.BindingSource = Me.ItemsSource
        Me.RecordNavigator.CountItem = Nothing
        Me.RecordNavigator.DeleteItem = Nothing
        Me.RecordNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddButton, Me.SaveToolButton, Me.ConfirmButton, Me.SubmitButton, Me.RefreshButton, Me.ReloadButton, Me.PrintButton, Me.BrowseButton, Me.FilterDropDown, Me.ExportDropDown, Me.StatusLabel})
        Me.RecordNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RecordNavigator.MoveFirstItem = Nothing
        Me.RecordNavigator.MoveLastItem = Nothing
        Me.RecordNavigator.MoveNextItem = Nothing
        Me.RecordNavigator.MovePreviousItem = Nothing
        Me.RecordNavigator.Name = "RecordNavigator"
        Me.RecordNavigator.PositionItem = Nothing
        Me.RecordNavigator.Size = New System.Drawing.Size(1001, 25)
        Me.RecordNavigator.TabIndex = 0
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Text = "新增"
        Me.SaveToolButton.Name = "SaveToolButton"
        Me.SaveToolButton.Text = "保存"
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Text = "保存并审核"
        Me.ConfirmButton.Visible = False
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Text = "提交"
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Text = "修改"
        Me.ReloadButton.Name = "ReloadButton"
        Me.ReloadButton.Text = "红字冲销"
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Text = "打印"
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Text = "浏览"
        Me.StatusLabel.Name = "StatusLabel"
        Me.FilterDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenuItem2, Me.SaveMenuItem, Me.ExitMenuItem2, Me.ExitMenuItem})
        Me.FilterDropDown.Name = "FilterDropDown"
        Me.FilterDropDown.Text = "资料"
        Me.OpenMenuItem2.Name = "OpenMenuItem2"
        Me.OpenMenuItem2.Text = "冲账"
        Me.SaveMenuItem.Name = "SaveMenuItem"
        Me.SaveMenuItem.Text = "客户档案"
        Me.ExitMenuItem2.Name = "ExitMenuItem2"
        Me.ExitMenuItem2.Text = "币种信息"
        Me.ExitMenuItem.Name = "ExitMenuItem"
        Me.ExitMenuItem.Text = "客户资料"
        Me.ExportDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMenuItem, Me.ViewMenuItem, Me.ToolsMenuItem, Me.HelpMenuItem, Me.PrintMenuItem})
        Me.ExportDropDown.Name = "ExportDropDown"
        Me.ExportDropDown.Text = "更多"
        Me.EditMenuItem.Name = "EditMenuItem"
        Me.EditMenuItem.Text = "转入杂项支出"
        Me.ViewMenuItem.Name = "ViewMenuItem"
        Me.ViewMenuItem.Text = "从杂项支出选择"
        Me.ToolsMenuItem.Name = "ToolsMenuItem"
        Me.ToolsMenuItem.Text = "明细面板"
        Me.HelpMenuItem.Name = "HelpMenuItem"
        Me.HelpMenuItem.Text = "辅助面板"
        Me.PrintMenuItem.Enabled = False
        Me.PrintMenuItem.Name = "PrintMenuItem"
        Me.PrintMenuItem.Text = "审核/修改"
        '
        'RowMenu (entry grid rows)
        '
        Me.RowMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveMenuItem2, Me.DeleteMenuItem, Me.OpenMenuSeparator, Me.OpenMenuItem})
        Me.RowMenu.Name = "RowMenu"
        Me.SaveMenuItem2.Name = "SaveMenuItem2"
        Me.SaveMenuItem2.Text = "上移"
        Me.DeleteMenuItem.Name = "DeleteMenuItem"
        Me.DeleteMenuItem.Text = "下移"
        Me.OpenMenuSeparator.Name = "OpenMenuSeparator"
        Me.OpenMenuItem.Name = "OpenMenuItem"
        Me.OpenMenuItem.Text = "删除行"
        '
        'FilterPanel: the voucher header
        '
        Me.FilterPanel.Controls.Add(Me.LayoutPanel)
        Me.FilterPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterPanel.Location = New System.Drawing.Point(0, 25)
        Me.FilterPanel.Name = "FilterPanel"
        Me.FilterPanel.Size = New System.Drawing.Size(1001, 84)
        Me.FilterPanel.TabIndex = 1
        Me.LayoutPanel.ColumnCount = 10
        Me.LayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutPanel.Name = "LayoutPanel"
        Me.LayoutPanel.RowCount = 3
        Me.LayoutPanel.TabIndex = 0
        Me.LayoutPanel.Controls.Add(Me.CodeLabel, 0, 0)
        Me.LayoutPanel.Controls.Add(Me.CodeTextBox, 1, 0)
        Me.LayoutPanel.Controls.Add(Me.DateLabel2, 2, 0)
        Me.LayoutPanel.Controls.Add(Me.DatePicker, 3, 0)
        Me.LayoutPanel.Controls.Add(Me.QuantityInputLabel, 4, 0)
        Me.LayoutPanel.Controls.Add(Me.QuantityInput, 5, 0)
        Me.LayoutPanel.Controls.Add(Me.ThresholdLabel, 6, 0)
        Me.LayoutPanel.Controls.Add(Me.ThresholdInput, 7, 0)
        Me.LayoutPanel.Controls.Add(Me.TitleLabel, 8, 0)
        Me.LayoutPanel.Controls.Add(Me.CaptionLabel, 9, 0)
        Me.LayoutPanel.Controls.Add(Me.WarehouseLabel, 0, 1)
        Me.LayoutPanel.Controls.Add(Me.库房, 1, 1)
        Me.LayoutPanel.Controls.Add(Me.EntryUserLabel, 2, 1)
        Me.LayoutPanel.Controls.Add(Me.EntryUserTextBox, 3, 1)
        Me.LayoutPanel.Controls.Add(Me.CurrencyLabel, 4, 1)
        Me.LayoutPanel.Controls.Add(Me.CurrencyCombo, 5, 1)
        Me.LayoutPanel.Controls.Add(Me.AmountLabel, 6, 1)
        Me.LayoutPanel.Controls.Add(Me.AmountTextBox, 7, 1)
        Me.LayoutPanel.Controls.Add(Me.RateLabel, 8, 1)
        Me.LayoutPanel.Controls.Add(Me.RateTextBox, 9, 1)
        Me.LayoutPanel.Controls.Add(Me.AccountCodeLabel, 0, 2)
        Me.LayoutPanel.Controls.Add(Me.AccountCodeText, 1, 2)
        Me.LayoutPanel.Controls.Add(Me.LayoutComboBox, 2, 2)
        Me.LayoutPanel.Controls.Add(Me.FilterCombo, 3, 2)
        Me.LayoutPanel.Controls.Add(Me.SearchLabel, 4, 2)
        Me.LayoutPanel.Controls.Add(Me.SearchTextBox, 5, 2)
        Me.LayoutPanel.Controls.Add(Me.自动审核, 6, 2)
        Me.LayoutPanel.Controls.Add(Me.SavingLabel, 7, 2)
        Me.CodeLabel.AutoSize = True
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Text = "单号"
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.DateLabel2.AutoSize = True
        Me.DateLabel2.Name = "DateLabel2"
        Me.DateLabel2.Text = "日期"
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DatePicker.Name = "DatePicker"
        Me.QuantityInputLabel.AutoSize = True
        Me.QuantityInputLabel.Name = "QuantityInputLabel"
        Me.QuantityInputLabel.Text = "序号"
        Me.QuantityInput.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.QuantityInput.Name = "QuantityInput"
        Me.ThresholdLabel.AutoSize = True
        Me.ThresholdLabel.Name = "ThresholdLabel"
        Me.ThresholdLabel.Text = "附件数"
        Me.ThresholdInput.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ThresholdInput.Name = "ThresholdInput"
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.ForeColor = System.Drawing.Color.Red
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Text = "已发货"
        Me.TitleLabel.Visible = False
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.WarehouseLabel.AutoSize = True
        Me.WarehouseLabel.Name = "WarehouseLabel"
        Me.WarehouseLabel.Text = "库房"
        Me.库房.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.库房.Name = "库房"
        Me.EntryUserLabel.AutoSize = True
        Me.EntryUserLabel.Name = "EntryUserLabel"
        Me.EntryUserLabel.Text = "制单人"
        Me.EntryUserTextBox.Name = "EntryUserTextBox"
        Me.EntryUserTextBox.ReadOnly = True
        Me.CurrencyLabel.AutoSize = True
        Me.CurrencyLabel.Name = "CurrencyLabel"
        Me.CurrencyLabel.Text = "币种"
        Me.CurrencyCombo.DataSource = Me.CurrencySource
        Me.CurrencyCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencyCombo.Name = "CurrencyCombo"
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.Name = "AmountLabel"
        Me.AmountLabel.Text = "原币金额"
        Me.AmountTextBox.Name = "AmountTextBox"
        Me.RateLabel.AutoSize = True
        Me.RateLabel.Name = "RateLabel"
        Me.RateLabel.Text = "汇率"
        Me.RateTextBox.Name = "RateTextBox"
        Me.AccountCodeLabel.AutoSize = True
        Me.AccountCodeLabel.Name = "AccountCodeLabel"
        Me.AccountCodeLabel.Text = "往来科目"
        Me.AccountCodeText.Name = "AccountCodeText"
        Me.LayoutComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LayoutComboBox.Items.AddRange(New Object() {"宽栏", "窄栏"})
        Me.LayoutComboBox.Name = "LayoutComboBox"
        Me.FilterCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FilterCombo.Name = "FilterCombo"
        Me.SearchLabel.AutoSize = True
        Me.SearchLabel.Name = "SearchLabel"
        Me.SearchLabel.Text = "查找"
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.自动审核.AutoSize = True
        Me.自动审核.Name = "自动审核"
        Me.自动审核.Text = "自动审核"
        Me.SavingLabel.AutoSize = True
        Me.SavingLabel.Name = "SavingLabel"
        Me.SavingLabel.Text = "正在保存..."
        '
        'MainSplitContainer: Panel1 the voucher list (hidden for a new entry), Panel2 the entry
        '
        Me.MainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitContainer.Location = New System.Drawing.Point(0, 109)
        Me.MainSplitContainer.Name = "MainSplitContainer"
        Me.MainSplitContainer.Panel1.Controls.Add(Me.InnerSplitContainer)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.LeftSplitContainer)
        Me.MainSplitContainer.Size = New System.Drawing.Size(1001, 431)
        Me.MainSplitContainer.SplitterDistance = 200
        Me.MainSplitContainer.TabIndex = 2
        Me.InnerSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InnerSplitContainer.Name = "InnerSplitContainer"
        Me.InnerSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.InnerSplitContainer.Panel1.Controls.Add(Me.DataGrid)
        Me.InnerSplitContainer.Panel2.Controls.Add(Me.ResultsGrid)
        Me.InnerSplitContainer.Panel2Collapsed = True
        Me.InnerSplitContainer.Size = New System.Drawing.Size(200, 431)
        Me.InnerSplitContainer.TabIndex = 0
        Me.DataGrid.AllowUserToAddRows = False
        Me.DataGrid.AllowUserToDeleteRows = False
        Me.DataGrid.DataSource = Me.ItemsSource
        Me.DataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.ReadOnly = True
        Me.DataGrid.RowHeadersVisible = False
        Me.DataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid.TabIndex = 0
        Me.ResultsGrid.DataSource = Me.ExportSource
        Me.ResultsGrid.AutoGenerateColumns = True
        Me.ResultsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.TabIndex = 0
        '
        'LeftSplitContainer: the entry grid with its totals row beside the detail panel
        '
        Me.LeftSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftSplitContainer.Name = "LeftSplitContainer"
        Me.LeftSplitContainer.Panel1.Controls.Add(Me.EntryGrid)
        Me.LeftSplitContainer.Panel1.Controls.Add(Me.TotalsGrid)
        Me.LeftSplitContainer.Panel2.Controls.Add(Me.DetailTabs)
        Me.LeftSplitContainer.Panel2.Controls.Add(Me.DetailPanel)
        Me.LeftSplitContainer.Size = New System.Drawing.Size(797, 431)
        Me.LeftSplitContainer.SplitterDistance = 600
        Me.LeftSplitContainer.TabIndex = 0
        Me.EntryGrid.AutoGenerateColumns = True
        Me.EntryGrid.ContextMenuStrip = Me.RowMenu
        Me.EntryGrid.DataSource = Me.ChildSource
        Me.EntryGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EntryGrid.Name = "EntryGrid"
        Me.EntryGrid.TabIndex = 0
        Me.TotalsGrid.AllowUserToAddRows = False
        Me.TotalsGrid.AllowUserToDeleteRows = False
        Me.TotalsGrid.ColumnHeadersVisible = False
        Me.TotalsGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TotalsGrid.Name = "TotalsGrid"
        Me.TotalsGrid.ReadOnly = True
        Me.TotalsGrid.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TotalsGrid.Size = New System.Drawing.Size(600, 26)
        Me.TotalsGrid.TabIndex = 1
        '
        'DetailPanel: the account's own fields (enabled by its flags)
        '
        Me.DetailPanel.Controls.Add(Me.QuantityPriceBox)
        Me.DetailPanel.Controls.Add(Me.SupplierTextBox)
        Me.DetailPanel.Controls.Add(Me.SupplierLabel)
        Me.DetailPanel.Controls.Add(Me.CustomerTextBox)
        Me.DetailPanel.Controls.Add(Me.CustomerLabel)
        Me.DetailPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DetailPanel.Name = "DetailPanel"
        Me.DetailPanel.Size = New System.Drawing.Size(193, 190)
        Me.DetailPanel.TabIndex = 0
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Location = New System.Drawing.Point(3, 8)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Text = "客户"
        Me.CustomerTextBox.Location = New System.Drawing.Point(45, 5)
        Me.CustomerTextBox.Name = "CustomerTextBox"
        Me.CustomerTextBox.Size = New System.Drawing.Size(140, 21)
        Me.SupplierLabel.AutoSize = True
        Me.SupplierLabel.Location = New System.Drawing.Point(3, 35)
        Me.SupplierLabel.Name = "SupplierLabel"
        Me.SupplierLabel.Text = "供应商"
        Me.SupplierTextBox.Location = New System.Drawing.Point(45, 32)
        Me.SupplierTextBox.Name = "SupplierTextBox"
        Me.SupplierTextBox.Size = New System.Drawing.Size(140, 21)
        Me.QuantityPriceBox.Controls.Add(Me.PriceLabel)
        Me.QuantityPriceBox.Controls.Add(Me.CloseButton)
        Me.QuantityPriceBox.Controls.Add(Me.TotalLabel)
        Me.QuantityPriceBox.Controls.Add(Me.QuantityLabel)
        Me.QuantityPriceBox.Controls.Add(Me.SearchButton)
        Me.QuantityPriceBox.Controls.Add(Me.CountLabel)
        Me.QuantityPriceBox.Controls.Add(Me.UnitLabel)
        Me.QuantityPriceBox.Controls.Add(Me.ExportButton)
        Me.QuantityPriceBox.Controls.Add(Me.DateLabel)
        Me.QuantityPriceBox.Controls.Add(Me.ExchangeLabel)
        Me.QuantityPriceBox.Controls.Add(Me.ExchangeRateBox)
        Me.QuantityPriceBox.Controls.Add(Me.StatusLabel2)
        Me.QuantityPriceBox.Location = New System.Drawing.Point(3, 60)
        Me.QuantityPriceBox.Name = "QuantityPriceBox"
        Me.QuantityPriceBox.Size = New System.Drawing.Size(185, 125)
        Me.QuantityPriceBox.TabStop = False
        Me.QuantityPriceBox.Text = "数量金额"
        Me.PriceLabel.AutoSize = True
        Me.PriceLabel.Location = New System.Drawing.Point(6, 20)
        Me.PriceLabel.Name = "PriceLabel"
        Me.PriceLabel.Text = "单价"
        Me.CloseButton.Location = New System.Drawing.Point(50, 15)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(60, 23)
        Me.CloseButton.Text = "单价"
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(116, 20)
        Me.TotalLabel.Name = "TotalLabel"
        Me.QuantityLabel.AutoSize = True
        Me.QuantityLabel.Location = New System.Drawing.Point(6, 46)
        Me.QuantityLabel.Name = "QuantityLabel"
        Me.QuantityLabel.Text = "数量"
        Me.SearchButton.Location = New System.Drawing.Point(50, 41)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(60, 23)
        Me.SearchButton.Text = "数量"
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Location = New System.Drawing.Point(116, 46)
        Me.CountLabel.Name = "CountLabel"
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Location = New System.Drawing.Point(6, 72)
        Me.UnitLabel.Name = "UnitLabel"
        Me.UnitLabel.Text = "单位"
        Me.ExportButton.Location = New System.Drawing.Point(50, 67)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(60, 23)
        Me.ExportButton.Text = "单位"
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(116, 72)
        Me.DateLabel.Name = "DateLabel"
        Me.ExchangeLabel.AutoSize = True
        Me.ExchangeLabel.Location = New System.Drawing.Point(6, 98)
        Me.ExchangeLabel.Name = "ExchangeLabel"
        Me.ExchangeLabel.Text = "汇率"
        Me.ExchangeRateBox.Location = New System.Drawing.Point(50, 95)
        Me.ExchangeRateBox.Name = "ExchangeRateBox"
        Me.ExchangeRateBox.Size = New System.Drawing.Size(60, 21)
        Me.StatusLabel2.AutoSize = True
        Me.StatusLabel2.Location = New System.Drawing.Point(116, 98)
        Me.StatusLabel2.Name = "StatusLabel2"
        '
        'DetailTabs: CategoryTab (line details, with the period options beside them) and
        'DetailsTab (attachments)
        '
        Me.DetailTabs.Controls.Add(Me.CategoryTab)
        Me.DetailTabs.Controls.Add(Me.DetailsTab)
        Me.DetailTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailTabs.Name = "DetailTabs"
        Me.DetailTabs.SelectedIndex = 0
        Me.DetailTabs.TabIndex = 1
        Me.CategoryTab.Controls.Add(Me.CategorySplitContainer)
        Me.CategoryTab.Name = "CategoryTab"
        Me.CategoryTab.Text = "明细"
        Me.CategoryTab.UseVisualStyleBackColor = True
        Me.CategorySplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CategorySplitContainer.Name = "CategorySplitContainer"
        Me.CategorySplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.CategorySplitContainer.Panel1.Controls.Add(Me.ItemSplitContainer)
        Me.CategorySplitContainer.Panel2.Controls.Add(Me.RightSplitContainer)
        Me.ItemSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemSplitContainer.Name = "ItemSplitContainer"
        Me.ItemSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.ItemSplitContainer.Panel1.Controls.Add(Me.DetailGrid)
        Me.ItemSplitContainer.Panel2.Controls.Add(Me.HistoryGrid)
        Me.DetailGrid.AutoGenerateColumns = True
        Me.DetailGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ComboColumn2})
        Me.DetailGrid.DataSource = Me.CategorySource
        Me.DetailGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailGrid.Name = "DetailGrid"
        Me.DetailGrid.TabIndex = 0
        Me.ComboColumn2.DataPropertyName = ResourceStrings.GetText(2145897770)
        Me.ComboColumn2.Name = ResourceStrings.GetText(2145897770)
        Me.HistoryGrid.AutoGenerateColumns = True
        Me.HistoryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ComboColumn1})
        Me.HistoryGrid.DataSource = Me.HistorySource
        Me.HistoryGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HistoryGrid.Name = "HistoryGrid"
        Me.HistoryGrid.TabIndex = 0
        Me.ComboColumn1.DataPropertyName = ResourceStrings.GetText(2145896202)
        Me.ComboColumn1.Name = ResourceStrings.GetText(2145896202)
        Me.ComboColumn3.Name = "ComboColumn3"
        Me.ComboColumn4.Name = "ComboColumn4"
        Me.ComboColumn5.Name = "ComboColumn5"
        Me.ComboColumn6.Name = "ComboColumn6"
        Me.DetailsTab.Controls.Add(Me.RecordGrid)
        Me.DetailsTab.Name = "DetailsTab"
        Me.DetailsTab.Text = "附件"
        Me.DetailsTab.UseVisualStyleBackColor = True
        Me.RecordGrid.AutoGenerateColumns = False
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ViewColumn, Me.PhotoColumn, Me.ThumbnailColumn, Me.TagColumn})
        Me.RecordGrid.DataSource = Me.RecordsSource
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.Name = "RecordGrid"
        Me.RecordGrid.TabIndex = 0
        Me.ViewColumn.HeaderText = "文件"
        Me.ViewColumn.Name = "ViewColumn"
        Me.PhotoColumn.DataPropertyName = ResourceStrings.GetText(2145897239)
        Me.PhotoColumn.HeaderText = "名称"
        Me.PhotoColumn.Name = "PhotoColumn"
        Me.ThumbnailColumn.DataPropertyName = ResourceStrings.GetText(2145897384)
        Me.ThumbnailColumn.HeaderText = "内容"
        Me.ThumbnailColumn.Name = "ThumbnailColumn"
        Me.TagColumn.DataPropertyName = ResourceStrings.GetText(2145902129)
        Me.TagColumn.HeaderText = "文件名"
        Me.TagColumn.Name = "TagColumn"
        '
        'RightSplitContainer (statements; collapsed with the footer by the secondary-panel toggle)
        '
        Me.RightSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightSplitContainer.Name = "RightSplitContainer"
        Me.RightSplitContainer.Panel1.Controls.Add(Me.ThumbnailHint)
        Me.RightSplitContainer.Panel2.Controls.Add(Me.TitleTextBox)
        Me.ThumbnailHint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThumbnailHint.Name = "ThumbnailHint"
        Me.ThumbnailHint.Text = "摘要"
        Me.TitleTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleTextBox.Multiline = True
        Me.TitleTextBox.Name = "TitleTextBox"
        '
        'FooterPanel: remarks
        '
        Me.FooterPanel.Controls.Add(Me.OuterSplitContainer)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Size = New System.Drawing.Size(1001, 60)
        Me.FooterPanel.TabIndex = 3
        Me.OuterSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OuterSplitContainer.Name = "OuterSplitContainer"
        Me.OuterSplitContainer.Panel1.Controls.Add(Me.CommentTextBox)
        Me.CommentTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CommentTextBox.Multiline = True
        Me.CommentTextBox.Name = "CommentTextBox"
        '
        'Handlers
        '
        AddHandler Me.EntryGrid.CellEnter, AddressOf Me.OpenLookupPopup
        AddHandler Me.EntryGrid.RowEnter, AddressOf Me.UpdateNavigationButtons
        AddHandler Me.EntryGrid.ColumnWidthChanged, AddressOf Me.ResetColumnWidths
        AddHandler Me.EntryGrid.RowHeadersWidthChanged, AddressOf Me.SyncRowHeadersWidth
        AddHandler Me.EntryGrid.EditingControlShowing, AddressOf Me.AttachEditingHandlers
        AddHandler Me.EntryGrid.KeyDown, AddressOf Me.FocusLookupGridFromEditor
        AddHandler Me.EntryGrid.CellBeginEdit, AddressOf Me.ClearPairedCellOnValidate
        AddHandler Me.EntryGrid.CellValidating, AddressOf Me.HandleCellValidating
        AddHandler Me.EntryGrid.CellEndEdit, AddressOf Me.HandleCellEndEdit
        AddHandler Me.EntryGrid.CellValueChanged, AddressOf Me.SyncBalanceColumns
        AddHandler Me.EntryGrid.CellValidated, AddressOf Me.FormatCellValue
        AddHandler Me.EntryGrid.RowValidated, AddressOf Me.ShowRowError
        AddHandler Me.EntryGrid.DataError, AddressOf Me.OnDataError
        AddHandler Me.EntryGrid.UserAddedRow, AddressOf Me.OnRowAdded
        AddHandler Me.EntryGrid.RowErrorTextNeeded, AddressOf Me.OnRowErrorTextNeeded
        AddHandler Me.EntryGrid.RowsRemoved, AddressOf Me.OnRowsRemoved
        AddHandler Me.EntryGrid.Enter, AddressOf Me.CommitGridEdit
        AddHandler Me.TotalsGrid.Paint, AddressOf Me.PaintHeaderRow
        AddHandler Me.DetailGrid.CellValueChanged, AddressOf Me.OnGridCellValueChanged
        AddHandler Me.DetailGrid.EditingControlShowing, AddressOf Me.HookComboSelection
        AddHandler Me.DetailGrid.CellEndEdit, AddressOf Me.CommitGridEdit2
        AddHandler Me.DetailGrid.DataError, AddressOf Me.IgnoreDataError
        AddHandler Me.HistoryGrid.CellEndEdit, AddressOf Me.CommitBindingEdit
        AddHandler Me.HistoryGrid.DataError, AddressOf Me.IgnoreDataError
        AddHandler Me.RecordGrid.CellContentClick, AddressOf Me.AttachFileOnClick
        AddHandler Me.RecordGrid.CellDoubleClick, AddressOf Me.OpenAttachmentOnClick
        AddHandler Me.RecordGrid.CellFormatting, AddressOf Me.ApplyCellPlaceholder
        AddHandler Me.RecordGrid.DataError, AddressOf Me.IgnoreDataError
        AddHandler Me.RecordGrid.UserAddedRow, AddressOf Me.IgnoreRowEvent
        AddHandler Me.ItemsSource.CurrentChanged, AddressOf Me.RefreshRowState
        AddHandler Me.ItemsSource.AddingNew, AddressOf Me.HandleNewRecord
        AddHandler Me.DatePicker.ValueChanged, AddressOf Me.UpdateDocumentNumber
        AddHandler Me.CodeTextBox.TextChanged, AddressOf Me.SyncAmountFromNumber
        AddHandler Me.LayoutComboBox.SelectedIndexChanged, AddressOf Me.UpdateSplitterDistance
        AddHandler Me.CurrencyCombo.SelectionChangeCommitted, AddressOf Me.RecalculateRatio
        AddHandler Me.AmountTextBox.Leave, AddressOf Me.RecalculateRatio
        AddHandler Me.FilterCombo.SelectionChangeCommitted, AddressOf Me.FilterByComboSelection
        AddHandler Me.AddButton.Click, AddressOf Me.StartNewEntry
        AddHandler Me.SaveToolButton.Click, AddressOf Me.SaveRecord
        AddHandler Me.ConfirmButton.Click, AddressOf Me.SaveAndVerify
        AddHandler Me.SubmitButton.Click, AddressOf Me.OnSubmitClick
        AddHandler Me.ReloadButton.Click, AddressOf Me.OnCreditNoteClick
        AddHandler Me.PrintMenuItem.Click, AddressOf Me.OnToggleViewClick
        AddHandler Me.BrowseButton.Click, AddressOf Me.ToggleSidebar
        AddHandler Me.ToolsMenuItem.Click, AddressOf Me.ToggleDetailPanel
        AddHandler Me.HelpMenuItem.Click, AddressOf Me.ToggleSecondaryPanels
        AddHandler Me.EditMenuItem.Click, AddressOf Me.CopyRowsToChild
        AddHandler Me.ViewMenuItem.Click, AddressOf Me.ShowDetailsForm
        AddHandler Me.OpenMenuItem2.Click, AddressOf Me.OpenNaDialog
        AddHandler Me.SaveMenuItem.Click, AddressOf Me.OpenAuDialog
        AddHandler Me.ExitMenuItem2.Click, AddressOf Me.OpenKfDialog
        AddHandler Me.ExitMenuItem.Click, AddressOf Me.OpenDwDialog
        AddHandler Me.SaveMenuItem2.Click, AddressOf Me.OnMoveUpClick
        AddHandler Me.DeleteMenuItem.Click, AddressOf Me.OnMoveDownClick
        AddHandler Me.OpenMenuItem.Click, AddressOf Me.OnDeleteRowClick
        '
        'MainForm8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 600)
        Me.Controls.Add(Me.MainSplitContainer)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.FilterPanel)
        Me.Controls.Add(Me.RecordNavigator)
        Me.Name = "MainForm8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.ValidationHelperHolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetStore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategorySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExportSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordsSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuantityInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThresholdInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecordNavigator.ResumeLayout(False)
        Me.RecordNavigator.PerformLayout()
        Me.RowMenu.ResumeLayout(False)
        Me.FilterPanel.ResumeLayout(False)
        Me.LayoutPanel.ResumeLayout(False)
        Me.LayoutPanel.PerformLayout()
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        Me.MainSplitContainer.ResumeLayout(False)
        Me.InnerSplitContainer.Panel1.ResumeLayout(False)
        Me.InnerSplitContainer.Panel2.ResumeLayout(False)
        Me.InnerSplitContainer.ResumeLayout(False)
        Me.LeftSplitContainer.Panel1.ResumeLayout(False)
        Me.LeftSplitContainer.Panel2.ResumeLayout(False)
        Me.LeftSplitContainer.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        Me.DetailPanel.PerformLayout()
        Me.QuantityPriceBox.ResumeLayout(False)
        Me.QuantityPriceBox.PerformLayout()
        Me.DetailTabs.ResumeLayout(False)
        Me.CategoryTab.ResumeLayout(False)
        Me.CategorySplitContainer.Panel1.ResumeLayout(False)
        Me.CategorySplitContainer.Panel2.ResumeLayout(False)
        Me.CategorySplitContainer.ResumeLayout(False)
        Me.ItemSplitContainer.Panel1.ResumeLayout(False)
        Me.ItemSplitContainer.Panel2.ResumeLayout(False)
        Me.ItemSplitContainer.ResumeLayout(False)
        Me.DetailsTab.ResumeLayout(False)
        Me.FooterPanel.ResumeLayout(False)
        Me.OuterSplitContainer.Panel1.ResumeLayout(False)
        Me.OuterSplitContainer.Panel1.PerformLayout()
        Me.OuterSplitContainer.Panel2.ResumeLayout(False)
        Me.OuterSplitContainer.ResumeLayout(False)
        Me.RightSplitContainer.Panel1.ResumeLayout(False)
        Me.RightSplitContainer.Panel2.ResumeLayout(False)
        Me.RightSplitContainer.Panel2.PerformLayout()
        Me.RightSplitContainer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TotalsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DetailTabs As System.Windows.Forms.TabControl
    Friend WithEvents CategoryTab As System.Windows.Forms.TabPage
    Friend WithEvents CategorySplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents ItemSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel2 As System.Windows.Forms.Label
    Friend WithEvents QuantityInputLabel As System.Windows.Forms.Label
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents WarehouseLabel As System.Windows.Forms.Label
    Friend WithEvents 库房 As System.Windows.Forms.ComboBox
    Friend WithEvents EntryUserLabel As System.Windows.Forms.Label
    Friend WithEvents EntryUserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrencyLabel As System.Windows.Forms.Label
    Friend WithEvents CurrencyCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CurrencySource As System.Windows.Forms.BindingSource
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountCodeLabel As System.Windows.Forms.Label
    Friend WithEvents AccountCodeText As System.Windows.Forms.TextBox
    Friend WithEvents LayoutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FilterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SearchLabel As System.Windows.Forms.Label
    Friend WithEvents 自动审核 As System.Windows.Forms.CheckBox
    Friend WithEvents SavingLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SupplierLabel As System.Windows.Forms.Label
    Friend WithEvents SupplierTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityPriceBox As System.Windows.Forms.GroupBox
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents ExchangeLabel As System.Windows.Forms.Label
    Friend WithEvents ExchangeRateBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BrowseButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboColumn1 As ListGrid2
    Friend WithEvents ComboColumn2 As ListGrid2
    Friend WithEvents ComboColumn3 As ListGrid2
    Friend WithEvents ComboColumn4 As ListGrid2
    Friend WithEvents ComboColumn5 As ListGrid2
    Friend WithEvents ComboColumn6 As ListGrid2
    Friend WithEvents ThumbnailHint As System.Windows.Forms.Label

    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SelectColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EnabledColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ActiveColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReviewedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ApprovedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NameColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OwnerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TargetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InnerSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents QuantityInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents ThresholdInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents OuterSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents LeftSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents RightSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents ResultsGrid As LinedDataGridView
    Friend WithEvents ColumnSeventeen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultsBindings As ContractTextBoxColumn
    Friend WithEvents FilterCriteria As ListGrid
    Friend WithEvents SortCriteria As ListGrid
    Friend WithEvents ItemIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemNameColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentyTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemOwnerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemNoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwentySix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemTaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemDiscountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemUnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemWeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemHeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirtyThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemSelectColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ItemEnabledColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ItemActiveColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ItemLockedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
