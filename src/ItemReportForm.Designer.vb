<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemReportForm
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemReportForm))
        Me.ItemBindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportData = New System.Data.DataSet
        Me.ItemTable = New System.Data.DataTable
        Me.ItemIdColumn = New System.Data.DataColumn
        Me.DateColumn = New System.Data.DataColumn
        Me.AmountColumn = New System.Data.DataColumn
        Me.InColumn = New System.Data.DataColumn
        Me.OutColumn = New System.Data.DataColumn
        Me.BalanceColumn = New System.Data.DataColumn
        Me.ValueColumn = New System.Data.DataColumn
        Me.RowNumberColumn = New System.Data.DataColumn
        Me.NoteColumn = New System.Data.DataColumn
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextItemOne = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextItemTwo = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextItemThree = New System.Windows.Forms.ToolStripMenuItem
        Me.MainSplitter = New System.Windows.Forms.SplitContainer
        Me.RecordGrid = New FooterGridView
        Me.NameGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RowNumberGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpeningGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OutGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BalanceGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoteGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemCodeGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemKeyGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryLabel = New System.Windows.Forms.Label
        Me.ItemNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SettingsButton = New System.Windows.Forms.ToolStripButton
        Me.SettingsSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SearchLabel = New System.Windows.Forms.ToolStripLabel
        Me.SearchTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.ExportDropDown = New System.Windows.Forms.ToolStripDropDownButton
        Me.SetFilterItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearFilterItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportSeparatorThree = New System.Windows.Forms.ToolStripSeparator
        Me.FilterIncludeItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FilterOrItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton
        Me.FilterDropDown = New System.Windows.Forms.ToolStripDropDownButton
        Me.PrintItemFour = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.PrintItemOne = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintItemTwo = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintItemThree = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportSeparatorTwo = New System.Windows.Forms.ToolStripSeparator
        Me.SummaryReportItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolbarSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.ExportButton = New System.Windows.Forms.ToolStripButton
        Me.DetailPanel = New ItemSummaryControl
        Me.DetailNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DetailDropDown = New System.Windows.Forms.ToolStripDropDownButton
        Me.DetailPrintFour = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.DetailPrintOne = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailPrintTwo = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailPrintThree = New System.Windows.Forms.ToolStripMenuItem
        Me.HideDetailButton = New System.Windows.Forms.ToolStripButton
        CType(Me.ItemBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.MainSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitter.Panel1.SuspendLayout()
        Me.MainSplitter.Panel2.SuspendLayout()
        Me.MainSplitter.SuspendLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemNavigator.SuspendLayout()
        CType(Me.DetailNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportData
        '
        Me.ReportData.DataSetName = "DataSet1"
        Me.ReportData.Tables.AddRange(New System.Data.DataTable() {Me.ItemTable})
        '
        'ItemTable
        '
        Me.ItemTable.Columns.AddRange(New System.Data.DataColumn() {Me.ItemIdColumn, Me.DateColumn, Me.AmountColumn, Me.InColumn, Me.OutColumn, Me.BalanceColumn, Me.ValueColumn, Me.RowNumberColumn, Me.NoteColumn})
        Me.ItemTable.TableName = "DataTable1"
        '
        'ItemIdColumn
        '
        Me.ItemIdColumn.ColumnName = "Column1"
        '
        'DateColumn
        '
        Me.DateColumn.ColumnName = "Column2"
        '
        'AmountColumn
        '
        Me.AmountColumn.ColumnName = "Column3"
        Me.AmountColumn.DataType = GetType(System.Decimal)
        '
        'InColumn
        '
        Me.InColumn.ColumnName = "Column4"
        Me.InColumn.DataType = GetType(System.Decimal)
        '
        'OutColumn
        '
        Me.OutColumn.ColumnName = "Column5"
        Me.OutColumn.DataType = GetType(System.Decimal)
        '
        'BalanceColumn
        '
        Me.BalanceColumn.ColumnName = "Column6"
        Me.BalanceColumn.DataType = GetType(System.Decimal)
        '
        'ValueColumn
        '
        Me.ValueColumn.ColumnName = "Column7"
        '
        'RowNumberColumn
        '
        Me.RowNumberColumn.ColumnName = "Column8"
        '
        'NoteColumn
        '
        Me.NoteColumn.ColumnName = "已出"
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextItemOne, Me.ContextItemTwo, Me.ContextItemThree})
        Me.GridContextMenu.Name = "ContextMenuStrip1"
        Me.GridContextMenu.Size = New System.Drawing.Size(110, 70)
        '
        'ContextItemOne
        '
        Me.ContextItemOne.Name = "檢視類別總帳ToolStripMenuItem"
        Me.ContextItemOne.Size = New System.Drawing.Size(109, 22)
        Me.ContextItemOne.Text = "查看"
        '
        'ContextItemTwo
        '
        Me.ContextItemTwo.Name = "檢視現金銀行帳ToolStripMenuItem"
        Me.ContextItemTwo.Size = New System.Drawing.Size(109, 22)
        Me.ContextItemTwo.Text = "檢視帳戶"
        '
        'ContextItemThree
        '
        Me.ContextItemThree.Name = "檢視表格戶頭帳ToolStripMenuItem"
        Me.ContextItemThree.Size = New System.Drawing.Size(109, 22)
        Me.ContextItemThree.Text = "檢視表格"
        '
        'MainSplitter
        '
        Me.MainSplitter.BackColor = System.Drawing.SystemColors.Control
        Me.MainSplitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitter.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MainSplitter.Location = New System.Drawing.Point(0, 0)
        Me.MainSplitter.Name = "SplitContainer1"
        '
        'MainSplitter.Panel1
        '
        Me.MainSplitter.Panel1.Controls.Add(Me.RecordGrid)
        Me.MainSplitter.Panel1.Controls.Add(Me.SummaryLabel)
        Me.MainSplitter.Panel1.Controls.Add(Me.ItemNavigator)
        '
        'MainSplitter.Panel2
        '
        Me.MainSplitter.Panel2.Controls.Add(Me.DetailPanel)
        Me.MainSplitter.Panel2.Controls.Add(Me.DetailNavigator)
        Me.MainSplitter.Panel2Collapsed = True
        Me.MainSplitter.Size = New System.Drawing.Size(866, 420)
        Me.MainSplitter.SplitterDistance = 191
        Me.MainSplitter.TabIndex = 6
        '
        'RecordGrid
        '
        Me.RecordGrid.AllowUserToAddRows = False
        Me.RecordGrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.AliceBlue
        Me.RecordGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.RecordGrid.AutoGenerateColumns = False
        Me.RecordGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecordGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RecordGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameGridColumn, Me.RowNumberGridColumn, Me.OpeningGridColumn, Me.InGridColumn, Me.OutGridColumn, Me.BalanceGridColumn, Me.ValueGridColumn, Me.NoteGridColumn, Me.TotalGridColumn, Me.ItemCodeGridColumn, Me.ItemKeyGridColumn})
        Me.RecordGrid.DataSource = Me.ItemBindings
        Me.RecordGrid.SetFooterLocked(False)
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.EnableHeadersVisualStyles = False
        Me.RecordGrid.SetEnterTabs(False)
        Me.RecordGrid.Location = New System.Drawing.Point(0, 69)
        Me.RecordGrid.Name = "現金銀行查詢Grid"
        Me.RecordGrid.ReadOnly = True
        Me.RecordGrid.RowTemplate.Height = 23
        Me.RecordGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.RecordGrid.Size = New System.Drawing.Size(866, 351)
        Me.RecordGrid.SetSearchTerms(New String() {"摘要", "收入", "支出", "收入累計", "支出累計", "結存"})
        Me.RecordGrid.SetFooterColor(System.Drawing.Color.Empty)
        Me.RecordGrid.SetFooterGap(0)
        Me.RecordGrid.SetFooterVisible(True)
        Me.RecordGrid.SetTitle(Nothing)
        Me.RecordGrid.SetAutoHide(False)
        Me.RecordGrid.TabIndex = 1
        '
        'NameGridColumn
        '
        Me.NameGridColumn.DataPropertyName = "單號"
        Me.NameGridColumn.Frozen = True
        Me.NameGridColumn.HeaderText = "單號"
        Me.NameGridColumn.Name = "Column1"
        Me.NameGridColumn.ReadOnly = True
        Me.NameGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameGridColumn.Width = 350
        '
        'RowNumberGridColumn
        '
        Me.RowNumberGridColumn.DataPropertyName = "日期"
        Me.RowNumberGridColumn.HeaderText = "日"
        Me.RowNumberGridColumn.Name = "Column2"
        Me.RowNumberGridColumn.ReadOnly = True
        Me.RowNumberGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RowNumberGridColumn.Width = 20
        '
        'OpeningGridColumn
        '
        Me.OpeningGridColumn.DataPropertyName = "摘要"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "n"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.OpeningGridColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.OpeningGridColumn.HeaderText = "摘要"
        Me.OpeningGridColumn.Name = "Column3"
        Me.OpeningGridColumn.ReadOnly = True
        Me.OpeningGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OpeningGridColumn.Width = 80
        '
        'InGridColumn
        '
        Me.InGridColumn.DataPropertyName = "收入"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "n"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.InGridColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.InGridColumn.HeaderText = "收入"
        Me.InGridColumn.Name = "Column4"
        Me.InGridColumn.ReadOnly = True
        Me.InGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.InGridColumn.Width = 80
        '
        'OutGridColumn
        '
        Me.OutGridColumn.DataPropertyName = "支出"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "n"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.OutGridColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.OutGridColumn.HeaderText = "支出"
        Me.OutGridColumn.Name = "Column5"
        Me.OutGridColumn.ReadOnly = True
        Me.OutGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OutGridColumn.Width = 80
        '
        'BalanceGridColumn
        '
        Me.BalanceGridColumn.DataPropertyName = "收入累計"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "n"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.BalanceGridColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.BalanceGridColumn.HeaderText = "收入累计"
        Me.BalanceGridColumn.Name = "Column6"
        Me.BalanceGridColumn.ReadOnly = True
        Me.BalanceGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.BalanceGridColumn.Width = 120
        '
        'ValueGridColumn
        '
        Me.ValueGridColumn.DataPropertyName = "支出累計"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "n"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.ValueGridColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.ValueGridColumn.HeaderText = "支出累计"
        Me.ValueGridColumn.Name = "Column7"
        Me.ValueGridColumn.ReadOnly = True
        Me.ValueGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ValueGridColumn.Width = 120
        '
        'NoteGridColumn
        '
        Me.NoteGridColumn.DataPropertyName = "己出"
        Me.NoteGridColumn.HeaderText = "日"
        Me.NoteGridColumn.Name = "Column8"
        Me.NoteGridColumn.ReadOnly = True
        Me.NoteGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NoteGridColumn.Width = 20
        '
        'TotalGridColumn
        '
        Me.TotalGridColumn.DataPropertyName = "結存"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "n"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.TotalGridColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.TotalGridColumn.HeaderText = "结存"
        Me.TotalGridColumn.Name = "結存"
        Me.TotalGridColumn.ReadOnly = True
        Me.TotalGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ItemCodeGridColumn
        '
        Me.ItemCodeGridColumn.DataPropertyName = "單號"
        Me.ItemCodeGridColumn.HeaderText = ""
        Me.ItemCodeGridColumn.Name = "Column10"
        Me.ItemCodeGridColumn.ReadOnly = True
        Me.ItemCodeGridColumn.Visible = False
        '
        'ItemKeyGridColumn
        '
        Me.ItemKeyGridColumn.DataPropertyName = "顏色"
        Me.ItemKeyGridColumn.HeaderText = ""
        Me.ItemKeyGridColumn.Name = "Column11"
        Me.ItemKeyGridColumn.ReadOnly = True
        Me.ItemKeyGridColumn.Visible = False
        '
        'SummaryLabel
        '
        Me.SummaryLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SummaryLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SummaryLabel.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SummaryLabel.Location = New System.Drawing.Point(0, 25)
        Me.SummaryLabel.Name = "戶口單號"
        Me.SummaryLabel.Size = New System.Drawing.Size(866, 44)
        Me.SummaryLabel.TabIndex = 0
        Me.SummaryLabel.Text = "戶口單號"
        Me.SummaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNavigator
        '
        Me.ItemNavigator.AddNewItem = Nothing
        Me.ItemNavigator.BindingSource = Me.ItemBindings
        Me.ItemNavigator.CountItem = Nothing
        Me.ItemNavigator.DeleteItem = Nothing
        Me.ItemNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsButton, Me.SettingsSeparator, Me.SearchLabel, Me.SearchTextBox, Me.ExportDropDown, Me.SearchSeparator, Me.RefreshButton, Me.FilterDropDown, Me.ToolbarSeparatorOne, Me.ExportButton})
        Me.ItemNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ItemNavigator.MoveFirstItem = Nothing
        Me.ItemNavigator.MoveLastItem = Nothing
        Me.ItemNavigator.MoveNextItem = Nothing
        Me.ItemNavigator.MovePreviousItem = Nothing
        Me.ItemNavigator.Name = "詳情BindingNavigator"
        Me.ItemNavigator.PositionItem = Nothing
        Me.ItemNavigator.Size = New System.Drawing.Size(866, 25)
        Me.ItemNavigator.TabIndex = 0
        Me.ItemNavigator.Text = "詳情BindingNavigator"
        '
        'SettingsButton
        '
        Me.SettingsButton.Image = ImageResources.GetBitmap7()
        Me.SettingsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SettingsButton.Name = "ToolStripButton2"
        Me.SettingsButton.Size = New System.Drawing.Size(76, 22)
        Me.SettingsButton.Text = "ToolStripButton2"
        '
        'SettingsSeparator
        '
        Me.SettingsSeparator.Name = "ToolStripSeparator1"
        Me.SettingsSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SearchLabel
        '
        Me.SearchLabel.Name = "ToolStripLabel1"
        Me.SearchLabel.Size = New System.Drawing.Size(68, 22)
        Me.SearchLabel.Text = "快速搜尋："
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Name = "FilterTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(100, 25)
        Me.SearchTextBox.ToolTipText = "按戶頭搜尋"
        '
        'ExportDropDown
        '
        Me.ExportDropDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExportDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetFilterItem, Me.ClearFilterItem, Me.ReportSeparatorThree, Me.FilterIncludeItem, Me.FilterOrItem})
        Me.ExportDropDown.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ExportDropDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExportDropDown.Name = "ToolStripDropDownButton1"
        Me.ExportDropDown.Size = New System.Drawing.Size(69, 22)
        Me.ExportDropDown.Text = "現金項目"
        Me.ExportDropDown.ToolTipText = "現金項目"
        '
        'SetFilterItem
        '
        Me.SetFilterItem.Name = "BindingNavigatorDeleteItem"
        Me.SetFilterItem.Size = New System.Drawing.Size(292, 22)
        Me.SetFilterItem.Text = "刪除項目"
        '
        'ClearFilterItem
        '
        Me.ClearFilterItem.Name = "BindingNavigatorEditItem"
        Me.ClearFilterItem.Size = New System.Drawing.Size(292, 22)
        Me.ClearFilterItem.Text = "修改項目"
        '
        'ReportSeparatorThree
        '
        Me.ReportSeparatorThree.Name = "ToolStripSeparator4"
        Me.ReportSeparatorThree.Size = New System.Drawing.Size(289, 6)
        '
        'FilterIncludeItem
        '
        Me.FilterIncludeItem.Name = "ToolStripMenuItem11"
        Me.FilterIncludeItem.Size = New System.Drawing.Size(292, 22)
        Me.FilterIncludeItem.Text = "現金存入銀行"
        '
        'FilterOrItem
        '
        Me.FilterOrItem.Name = "ToolStripMenuItem12"
        Me.FilterOrItem.Size = New System.Drawing.Size(292, 22)
        Me.FilterOrItem.Text = "銀行轉帳"
        '
        'SearchSeparator
        '
        Me.SearchSeparator.Name = "ToolStripSeparator3"
        Me.SearchSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'RefreshButton
        '
        Me.RefreshButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.RefreshButton.Image = CType(resources.GetObject("刷新ToolStripButton.Image"), System.Drawing.Image)
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshButton.Name = "刷新ToolStripButton"
        Me.RefreshButton.Size = New System.Drawing.Size(60, 22)
        Me.RefreshButton.Text = "刷新"
        '
        'FilterDropDown
        '
        Me.FilterDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintItemFour, Me.ReportSeparatorOne, Me.PrintItemOne, Me.PrintItemTwo, Me.PrintItemThree, Me.ReportSeparatorTwo, Me.SummaryReportItem})
        Me.FilterDropDown.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.FilterDropDown.ImageTransparentColor = System.Drawing.Color.Black
        Me.FilterDropDown.Name = "ToolStripDropDownButton2"
        Me.FilterDropDown.Size = New System.Drawing.Size(121, 22)
        Me.FilterDropDown.Text = "檢視及報表"
        '
        'PrintItemFour
        '
        Me.PrintItemFour.Image = CType(resources.GetObject("檢視類別總帳ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintItemFour.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintItemFour.Name = "檢視類別總帳ToolStripMenuItem1"
        Me.PrintItemFour.Size = New System.Drawing.Size(220, 22)
        Me.PrintItemFour.Text = "先給個大概的"
        '
        'ReportSeparatorOne
        '
        Me.ReportSeparatorOne.Name = "ToolStripSeparator7"
        Me.ReportSeparatorOne.Size = New System.Drawing.Size(217, 6)
        '
        'PrintItemOne
        '
        Me.PrintItemOne.Name = "FORMToolStripMenuItem"
        Me.PrintItemOne.Size = New System.Drawing.Size(220, 22)
        Me.PrintItemOne.Text = "FORM"
        '
        'PrintItemTwo
        '
        Me.PrintItemTwo.Name = "ToolStripMenuItem1"
        Me.PrintItemTwo.Size = New System.Drawing.Size(220, 22)
        Me.PrintItemTwo.Text = "HOME"
        '
        'PrintItemThree
        '
        Me.PrintItemThree.Name = "ToolStripMenuItem2"
        Me.PrintItemThree.Size = New System.Drawing.Size(220, 22)
        Me.PrintItemThree.Text = "SEARCH"
        '
        'ReportSeparatorTwo
        '
        Me.ReportSeparatorTwo.Name = "ToolStripMenuItem4"
        Me.ReportSeparatorTwo.Size = New System.Drawing.Size(217, 6)
        '
        'SummaryReportItem
        '
        Me.SummaryReportItem.Name = "ExportToolStripMenuItem"
        Me.SummaryReportItem.Size = New System.Drawing.Size(220, 22)
        Me.SummaryReportItem.Text = "Export"
        '
        'ToolbarSeparatorOne
        '
        Me.ToolbarSeparatorOne.Name = "ToolStripSeparator5"
        Me.ToolbarSeparatorOne.Size = New System.Drawing.Size(6, 25)
        '
        'ExportButton
        '
        Me.ExportButton.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ExportButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExportButton.Name = "ToolStripMenuItem3"
        Me.ExportButton.Size = New System.Drawing.Size(187, 22)
        Me.ExportButton.Text = "現金出入游标记录"
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.SystemColors.Control
        Me.DetailPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailPanel.Location = New System.Drawing.Point(0, 25)
        Me.DetailPanel.Name = "DetailPanel"
        Me.DetailPanel.Size = New System.Drawing.Size(671, 395)
        Me.DetailPanel.TabIndex = 0
        '
        'DetailNavigator
        '
        Me.DetailNavigator.AddNewItem = Nothing
        Me.DetailNavigator.BindingSource = Me.ItemBindings
        Me.DetailNavigator.CountItem = Nothing
        Me.DetailNavigator.DeleteItem = Nothing
        Me.DetailNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailDropDown, Me.HideDetailButton})
        Me.DetailNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DetailNavigator.MoveFirstItem = Nothing
        Me.DetailNavigator.MoveLastItem = Nothing
        Me.DetailNavigator.MoveNextItem = Nothing
        Me.DetailNavigator.MovePreviousItem = Nothing
        Me.DetailNavigator.Name = "表格戶頭結餘表BindingNavigator"
        Me.DetailNavigator.PositionItem = Nothing
        Me.DetailNavigator.Size = New System.Drawing.Size(671, 25)
        Me.DetailNavigator.TabIndex = 7
        Me.DetailNavigator.Text = "表格戶頭結餘表BindingNavigator"
        '
        'DetailDropDown
        '
        Me.DetailDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailPrintFour, Me.DetailSeparator, Me.DetailPrintOne, Me.DetailPrintTwo, Me.DetailPrintThree})
        Me.DetailDropDown.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.DetailDropDown.ImageTransparentColor = System.Drawing.Color.Black
        Me.DetailDropDown.Name = "ToolStripDropDownButton3"
        Me.DetailDropDown.Size = New System.Drawing.Size(85, 22)
        Me.DetailDropDown.Text = "檢視及報表"
        '
        'DetailPrintFour
        '
        Me.DetailPrintFour.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.DetailPrintFour.ImageTransparentColor = System.Drawing.Color.Black
        Me.DetailPrintFour.Name = "ToolStripMenuItem5"
        Me.DetailPrintFour.Size = New System.Drawing.Size(169, 22)
        Me.DetailPrintFour.Text = "先給個大概的"
        '
        'DetailSeparator
        '
        Me.DetailSeparator.Name = "ToolStripSeparator6"
        Me.DetailSeparator.Size = New System.Drawing.Size(166, 6)
        '
        'DetailPrintOne
        '
        Me.DetailPrintOne.Name = "ToolStripMenuItem8"
        Me.DetailPrintOne.Size = New System.Drawing.Size(169, 22)
        Me.DetailPrintOne.Text = "FORM"
        '
        'DetailPrintTwo
        '
        Me.DetailPrintTwo.Name = "ToolStripMenuItem9"
        Me.DetailPrintTwo.Size = New System.Drawing.Size(169, 22)
        Me.DetailPrintTwo.Text = "HOME"
        '
        'DetailPrintThree
        '
        Me.DetailPrintThree.Name = "ToolStripMenuItem10"
        Me.DetailPrintThree.Size = New System.Drawing.Size(169, 22)
        Me.DetailPrintThree.Text = "SEARCH"
        '
        'HideDetailButton
        '
        Me.HideDetailButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.HideDetailButton.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.HideDetailButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HideDetailButton.Name = "ToolStripButton3"
        Me.HideDetailButton.Size = New System.Drawing.Size(77, 22)
        Me.HideDetailButton.Text = "查看帐号"
        '
        'ItemReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 420)
        Me.Controls.Add(Me.MainSplitter)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ItemReportForm"
        Me.Text = "現金銀行"
        CType(Me.ItemBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        Me.MainSplitter.Panel1.ResumeLayout(False)
        Me.MainSplitter.Panel1.PerformLayout()
        Me.MainSplitter.Panel2.ResumeLayout(False)
        Me.MainSplitter.Panel2.PerformLayout()
        CType(Me.MainSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitter.ResumeLayout(False)
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemNavigator.ResumeLayout(False)
        Me.ItemNavigator.PerformLayout()
        CType(Me.DetailNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailNavigator.ResumeLayout(False)
        Me.DetailNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ItemBindings As System.Windows.Forms.BindingSource
    Friend WithEvents ItemNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents RecordGrid As FooterGridView
    Friend WithEvents ReportData As System.Data.DataSet
    Friend WithEvents ItemTable As System.Data.DataTable
    Friend WithEvents ItemIdColumn As System.Data.DataColumn
    Friend WithEvents DateColumn As System.Data.DataColumn
    Friend WithEvents AmountColumn As System.Data.DataColumn
    Friend WithEvents InColumn As System.Data.DataColumn
    Friend WithEvents OutColumn As System.Data.DataColumn
    Friend WithEvents BalanceColumn As System.Data.DataColumn
    Friend WithEvents ValueColumn As System.Data.DataColumn
    Friend WithEvents RowNumberColumn As System.Data.DataColumn
    Friend WithEvents NoteColumn As System.Data.DataColumn
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents MainSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents DetailPanel As ItemSummaryControl
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SetFilterItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearFilterItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FilterDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PrintItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterIncludeItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterOrItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SummaryReportItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReportSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DetailNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents DetailDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DetailPrintFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DetailPrintOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailPrintTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailPrintThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideDetailButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SettingsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SettingsSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NameGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RowNumberGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpeningGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemCodeGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemKeyGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SearchTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SearchLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SearchSeparator As System.Windows.Forms.ToolStripSeparator
End Class
