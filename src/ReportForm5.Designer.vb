<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm5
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

    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ReportDataSet As System.Data.DataSet
    Friend WithEvents ReportDataTable As System.Data.DataTable
    Friend WithEvents ItemNameDataColumn As System.Data.DataColumn
    Friend WithEvents ItemCodeDataColumn As System.Data.DataColumn
    Friend WithEvents QuantityDataColumn As System.Data.DataColumn
    Friend WithEvents UnitPriceDataColumn As System.Data.DataColumn
    Friend WithEvents SubtotalDataColumn As System.Data.DataColumn
    Friend WithEvents TaxAmountDataColumn As System.Data.DataColumn
    Friend WithEvents DiscountDataColumn As System.Data.DataColumn
    Friend WithEvents NetAmountDataColumn As System.Data.DataColumn
    Friend WithEvents TotalDataColumn As System.Data.DataColumn
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents ResultPanel As SummaryGridControl
    Friend WithEvents NavSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DetailNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents CloseButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RecordGrid As EntryGrid = New EntryGrid()
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FilterTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FilterLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportMenuButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PrintGridMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RowNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndexColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LevelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpeningColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClosingColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinimumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaximumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequiredColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LevelColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LengthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SequenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatchColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpiryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpeningColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportForm5))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New System.Data.DataSet()
        Me.ReportDataTable = New System.Data.DataTable()
        Me.ItemNameDataColumn = New System.Data.DataColumn()
        Me.ItemCodeDataColumn = New System.Data.DataColumn()
        Me.QuantityDataColumn = New System.Data.DataColumn()
        Me.UnitPriceDataColumn = New System.Data.DataColumn()
        Me.SubtotalDataColumn = New System.Data.DataColumn()
        Me.TaxAmountDataColumn = New System.Data.DataColumn()
        Me.DiscountDataColumn = New System.Data.DataColumn()
        Me.NetAmountDataColumn = New System.Data.DataColumn()
        Me.TotalDataColumn = New System.Data.DataColumn()
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.MainNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.HelpToolButton = New System.Windows.Forms.ToolStripButton()
        Me.ReportMenuButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PrintGridMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolbarSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.FilterLabel = New System.Windows.Forms.ToolStripLabel()
        Me.FilterTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.NavSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.DetailNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.CloseButton = New System.Windows.Forms.ToolStripButton()
        Me.RecordGrid = New EntryGrid(Me.components)
        Me.ItemNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReferenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndexColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LevelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClosingColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MinimumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaximumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequiredColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LevelColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeightColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LengthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SequenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatchColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpiryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultPanel = New SummaryGridControl()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainNavigator.SuspendLayout()
        CType(Me.DetailNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailNavigator.SuspendLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "ReportDataSet"
        Me.ReportDataSet.Tables.AddRange(New System.Data.DataTable() {Me.ReportDataTable})
        '
        'ReportDataTable
        '
        Me.ReportDataTable.Columns.AddRange(New System.Data.DataColumn() {Me.ItemNameDataColumn, Me.ItemCodeDataColumn, Me.QuantityDataColumn, Me.UnitPriceDataColumn, Me.SubtotalDataColumn, Me.TaxAmountDataColumn, Me.DiscountDataColumn, Me.NetAmountDataColumn, Me.TotalDataColumn})
        Me.ReportDataTable.TableName = "SUMMARY_DIRECTION"
        '
        'ItemNameDataColumn
        '
        Me.ItemNameDataColumn.ColumnName = "ItemName"
        '
        'ItemCodeDataColumn
        '
        Me.ItemCodeDataColumn.ColumnName = "ItemCode"
        '
        'QuantityDataColumn
        '
        Me.QuantityDataColumn.ColumnName = "Quantity"
        Me.QuantityDataColumn.DataType = GetType(Decimal)
        '
        'UnitPriceDataColumn
        '
        Me.UnitPriceDataColumn.ColumnName = "UnitPrice"
        Me.UnitPriceDataColumn.DataType = GetType(Decimal)
        '
        'SubtotalDataColumn
        '
        Me.SubtotalDataColumn.ColumnName = "Subtotal"
        Me.SubtotalDataColumn.DataType = GetType(Decimal)
        '
        'TaxAmountDataColumn
        '
        Me.TaxAmountDataColumn.ColumnName = "TaxAmount"
        Me.TaxAmountDataColumn.DataType = GetType(Decimal)
        '
        'DiscountDataColumn
        '
        Me.DiscountDataColumn.ColumnName = "Discount"
        '
        'NetAmountDataColumn
        '
        Me.NetAmountDataColumn.ColumnName = "NetAmount"
        '
        'TotalDataColumn
        '
        Me.TotalDataColumn.ColumnName = "Total"
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.BackColor = System.Drawing.SystemColors.Control
        Me.MainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MainSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MainSplitContainer.Name = "scMain"
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.Controls.Add(Me.RecordGrid)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.HeaderLabel)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.MainNavigator)
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.Controls.Add(Me.ResultPanel)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.DetailNavigator)
        Me.MainSplitContainer.Panel2Collapsed = True
        Me.MainSplitContainer.Size = New System.Drawing.Size(866, 420)
        Me.MainSplitContainer.SplitterDistance = 568
        Me.MainSplitContainer.TabIndex = 6
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderLabel.Font = New System.Drawing.Font("楷体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(0, 25)
        Me.HeaderLabel.Name = "lblTitle"
        Me.HeaderLabel.Size = New System.Drawing.Size(866, 44)
        Me.HeaderLabel.TabIndex = 0
        Me.HeaderLabel.Text = "lblTitle"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainNavigator
        '
        Me.MainNavigator.AddNewItem = Nothing
        Me.MainNavigator.BindingSource = Me.MainBindingSource
        Me.MainNavigator.CountItem = Nothing
        Me.MainNavigator.DeleteItem = Nothing
        Me.MainNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolButton, Me.ReportMenuButton, Me.ToolbarSeparator, Me.FilterLabel, Me.FilterTextBox, Me.NavSeparator, Me.RefreshButton})
        Me.MainNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainNavigator.MoveFirstItem = Nothing
        Me.MainNavigator.MoveLastItem = Nothing
        Me.MainNavigator.MoveNextItem = Nothing
        Me.MainNavigator.MovePreviousItem = Nothing
        Me.MainNavigator.Name = "bn"
        Me.MainNavigator.PositionItem = Nothing
        Me.MainNavigator.Size = New System.Drawing.Size(866, 25)
        Me.MainNavigator.TabIndex = 0
        Me.MainNavigator.Text = "bn"
        '
        'HelpToolButton
        '
        Me.HelpToolButton.Image = ImageResources.GetBitmap7()
        Me.HelpToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolButton.Name = "btnSearch"
        Me.HelpToolButton.Size = New System.Drawing.Size(76, 22)
        Me.HelpToolButton.Text = "快速搜索"
        '
        'ReportMenuButton
        '
        Me.ReportMenuButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintGridMenuItem, Me.MenuSeparator, Me.ExportMenuItem})
        Me.ReportMenuButton.Image = CType(resources.GetObject("tsbCustomQuery.Image"), System.Drawing.Image)
        Me.ReportMenuButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ReportMenuButton.Name = "tsbCustomQuery"
        Me.ReportMenuButton.Size = New System.Drawing.Size(85, 22)
        Me.ReportMenuButton.Text = "自定义查询"
        '
        'PrintGridMenuItem
        '
        Me.PrintGridMenuItem.Image = CType(resources.GetObject("tsmiNewQueryTemplate.Image"), System.Drawing.Image)
        Me.PrintGridMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintGridMenuItem.Name = "tsmiNewQueryTemplate"
        Me.PrintGridMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PrintGridMenuItem.Text = "新建查询模板..."
        '
        'MenuSeparator
        '
        Me.MenuSeparator.Name = "toolStripSeparator1"
        Me.MenuSeparator.Size = New System.Drawing.Size(205, 6)
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.Name = "tsmiViewCustomQuery"
        Me.ExportMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ExportMenuItem.Text = "查看自定义查询..."
        '
        'ToolbarSeparator
        '
        Me.ToolbarSeparator.Name = "toolStripSeparator"
        Me.ToolbarSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'FilterLabel
        '
        Me.FilterLabel.Name = "tslblMatch"
        Me.FilterLabel.Size = New System.Drawing.Size(35, 22)
        Me.FilterLabel.Text = "包含"
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Name = "tstbSearchText"
        Me.FilterTextBox.Size = New System.Drawing.Size(100, 25)
        Me.FilterTextBox.ToolTipText = "查询被删除的项目记录"
        '
        'NavSeparator
        '
        Me.NavSeparator.Name = "toolStripSeparator4"
        Me.NavSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'RefreshButton
        '
        Me.RefreshButton.Image = CType(resources.GetObject("btnViewAll.Image"), System.Drawing.Image)
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.RefreshButton.Name = "btnViewAll"
        Me.RefreshButton.Size = New System.Drawing.Size(319, 22)
        Me.RefreshButton.Text = "刷新"
        '
        'DetailNavigator
        '
        Me.DetailNavigator.AddNewItem = Nothing
        Me.DetailNavigator.BindingSource = Me.MainBindingSource
        Me.DetailNavigator.CountItem = Nothing
        Me.DetailNavigator.DeleteItem = Nothing
        Me.DetailNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintButton, Me.CloseButton})
        Me.DetailNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DetailNavigator.MoveFirstItem = Nothing
        Me.DetailNavigator.MoveLastItem = Nothing
        Me.DetailNavigator.MoveNextItem = Nothing
        Me.DetailNavigator.MovePreviousItem = Nothing
        Me.DetailNavigator.Name = "bnkzzd"
        Me.DetailNavigator.PositionItem = Nothing
        Me.DetailNavigator.Size = New System.Drawing.Size(294, 25)
        Me.DetailNavigator.TabIndex = 7
        Me.DetailNavigator.Text = "bnkzzd"
        '
        'PrintButton
        '
        Me.PrintButton.Image = CType(resources.GetObject("tsbExitD.Image"), System.Drawing.Image)
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintButton.Name = "tsbExitD"
        Me.PrintButton.Size = New System.Drawing.Size(88, 22)
        Me.PrintButton.Text = "添加账户"
        '
        'CloseButton
        '
        Me.CloseButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CloseButton.Image = CType(resources.GetObject("tsbDelete.Image"), System.Drawing.Image)
        Me.CloseButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CloseButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseButton.Name = "tsbDelete"
        Me.CloseButton.Size = New System.Drawing.Size(89, 22)
        Me.CloseButton.Text = "删除账户"
        '
        'RecordGrid
        '
        Me.RecordGrid.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.RecordGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.RecordGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecordGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.RecordGrid.ColumnHeadersHeight = 35
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemNameColumn, Me.ItemKeyColumn, Me.RowNumberColumn, Me.AmountColumn, Me.ReferenceColumn, Me.DescriptionColumn, Me.QuantityColumn, Me.StatusColumn, Me.TotalColumn, Me.GroupColumn, Me.CountColumn, Me.CodeColumn, Me.NetColumn, Me.TaxColumn, Me.DiscountColumn, Me.IndexColumn, Me.LevelColumn, Me.ModeColumn, Me.BalanceColumn, Me.OpeningColumn, Me.ClosingColumn, Me.MinimumColumn, Me.MaximumColumn, Me.RequiredColumn, Me.LevelColumn3, Me.WeightColumn, Me.BalanceColumn3, Me.LengthColumn, Me.SequenceColumn, Me.BatchColumn, Me.ExpiryColumn, Me.SupplierColumn, Me.OpeningColumn4})
        Me.RecordGrid.SetAutoNumber(False)
        Me.RecordGrid.SetFooterLocked(False)
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.EnableHeadersVisualStyles = False
        Me.RecordGrid.SetMergeHeaders(False)
        Me.RecordGrid.SetEnterTabs(False)
        Me.RecordGrid.SetAllowSort(False)
        Me.RecordGrid.Location = New System.Drawing.Point(0, 69)
        Me.RecordGrid.SetMergeHeaderColor(System.Drawing.SystemColors.Control)
        Me.RecordGrid.MergeColumnNames = CType(resources.GetObject("dgvSearchResult.MergeColumnNames"), System.Collections.Generic.List(Of String))
        Me.RecordGrid.Name = "dgvSearchResult"
        Me.RecordGrid.SetCopyEnabled(True)
        Me.RecordGrid.SetPasteEnabled(False)
        Me.RecordGrid.ReadOnly = True
        Me.RecordGrid.RowTemplate.Height = 23
        Me.RecordGrid.SetScrollBarMode(System.Windows.Forms.ScrollBars.Vertical)
        Me.RecordGrid.Size = New System.Drawing.Size(866, 351)
        Me.RecordGrid.SetSearchTerms(New String() {"经手人编号", "币种编号", "交易编号", "支出", "收入", "成本", "期初", "期末", "借方外币", "贷方外币", "期初外币", "期末外币"})
        Me.RecordGrid.SetFooterColor(System.Drawing.Color.Empty)
        Me.RecordGrid.SetFooterGap(0)
        Me.RecordGrid.SetFooterVisible(True)
        Me.RecordGrid.SetTitle(Nothing)
        Me.RecordGrid.SetAutoHide(False)
        Me.RecordGrid.TabIndex = 5
        '
        'ItemNameColumn
        '
        Me.ItemNameColumn.DataPropertyName = "CHR_PROJECT_NAME"
        Me.ItemNameColumn.HeaderText = "摘要"
        Me.ItemNameColumn.Name = "ItemNameColumn"
        Me.ItemNameColumn.ReadOnly = True
        Me.ItemNameColumn.Width = 200
        '
        'ItemKeyColumn
        '
        Me.ItemKeyColumn.DataPropertyName = "TAG_COMMISSION_PERCENT"
        Me.ItemKeyColumn.HeaderText = "borrowOrLoan"
        Me.ItemKeyColumn.Name = "ItemKeyColumn"
        Me.ItemKeyColumn.ReadOnly = True
        Me.ItemKeyColumn.Visible = False
        '
        'RowNumberColumn
        '
        Me.RowNumberColumn.DataPropertyName = "NUM_POINT_DIRECT"
        Me.RowNumberColumn.HeaderText = "收支"
        Me.RowNumberColumn.Name = "RowNumberColumn"
        Me.RowNumberColumn.ReadOnly = True
        Me.RowNumberColumn.Width = 40
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = "PY"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.AmountColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.AmountColumn.HeaderText = "期初金额"
        Me.AmountColumn.Name = "AmountColumn"
        Me.AmountColumn.ReadOnly = True
        Me.AmountColumn.Visible = False
        '
        'ReferenceColumn
        '
        Me.ReferenceColumn.DataPropertyName = "PYM"
        Me.ReferenceColumn.HeaderText = "期末金额"
        Me.ReferenceColumn.Name = "ReferenceColumn"
        Me.ReferenceColumn.ReadOnly = True
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = "Description"
        Me.DescriptionColumn.HeaderText = ""
        Me.DescriptionColumn.Name = "DescriptionColumn"
        Me.DescriptionColumn.ReadOnly = True
        '
        'QuantityColumn
        '
        Me.QuantityColumn.DataPropertyName = "CHR_OPERATOR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0.00"
        Me.QuantityColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.QuantityColumn.HeaderText = "应收账款"
        Me.QuantityColumn.Name = "QuantityColumn"
        Me.QuantityColumn.ReadOnly = True
        Me.QuantityColumn.Visible = False
        '
        'StatusColumn
        '
        Me.StatusColumn.DataPropertyName = "NUM_PROJECT_ID"
        Me.StatusColumn.HeaderText = "账户"
        Me.StatusColumn.Name = "StatusColumn"
        Me.StatusColumn.ReadOnly = True
        Me.StatusColumn.Width = 120
        '
        'TotalColumn
        '
        Me.TotalColumn.DataPropertyName = "MNY_DEFAULT_VALUE"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.TotalColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.TotalColumn.HeaderText = "借方"
        Me.TotalColumn.Name = "TotalColumn"
        Me.TotalColumn.ReadOnly = True
        Me.TotalColumn.Visible = False
        Me.TotalColumn.Width = 80
        '
        'GroupColumn
        '
        Me.GroupColumn.DataPropertyName = "CHR_REMARK"
        Me.GroupColumn.HeaderText = "应类"
        Me.GroupColumn.Name = "GroupColumn"
        Me.GroupColumn.ReadOnly = True
        Me.GroupColumn.Width = 80
        '
        'CountColumn
        '
        Me.CountColumn.DataPropertyName = "CHR_INPUT_DATE"
        Me.CountColumn.HeaderText = "费用日期"
        Me.CountColumn.Name = "CountColumn"
        Me.CountColumn.ReadOnly = True
        Me.CountColumn.Visible = False
        Me.CountColumn.Width = 80
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = "Code"
        Me.CodeColumn.HeaderText = ""
        Me.CodeColumn.Name = "CodeColumn"
        Me.CodeColumn.ReadOnly = True
        Me.CodeColumn.Width = 80
        '
        'NetColumn
        '
        Me.NetColumn.DataPropertyName = "Net"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0.00"
        Me.NetColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.NetColumn.HeaderText = ""
        Me.NetColumn.Name = "NetColumn"
        Me.NetColumn.ReadOnly = True
        Me.NetColumn.Visible = False
        Me.NetColumn.Width = 80
        '
        'TaxColumn
        '
        Me.TaxColumn.DataPropertyName = "Tax"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.TaxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.TaxColumn.HeaderText = ""
        Me.TaxColumn.Name = "TaxColumn"
        Me.TaxColumn.ReadOnly = True
        Me.TaxColumn.Width = 80
        '
        'DiscountColumn
        '
        Me.DiscountColumn.DataPropertyName = "Discount"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DiscountColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DiscountColumn.HeaderText = ""
        Me.DiscountColumn.Name = "DiscountColumn"
        Me.DiscountColumn.ReadOnly = True
        Me.DiscountColumn.Width = 80
        '
        'IndexColumn
        '
        Me.IndexColumn.DataPropertyName = "billno"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.IndexColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.IndexColumn.HeaderText = "单号"
        Me.IndexColumn.Name = "IndexColumn"
        Me.IndexColumn.ReadOnly = True
        Me.IndexColumn.Width = 40
        '
        'LevelColumn
        '
        Me.LevelColumn.DataPropertyName = "经手人编号"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.LevelColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.LevelColumn.HeaderText = "摘要"
        Me.LevelColumn.Name = "LevelColumn"
        Me.LevelColumn.ReadOnly = True
        Me.LevelColumn.Width = 60
        '
        'ModeColumn
        '
        Me.ModeColumn.DataPropertyName = "bnum"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "c"
        DataGridViewCellStyle10.NullValue = "0.00"
        Me.ModeColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ModeColumn.HeaderText = "收入"
        Me.ModeColumn.Name = "ModeColumn"
        Me.ModeColumn.ReadOnly = True
        '
        'BalanceColumn
        '
        Me.BalanceColumn.DataPropertyName = "币种编号"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.BalanceColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.BalanceColumn.HeaderText = "支出"
        Me.BalanceColumn.Name = "BalanceColumn"
        Me.BalanceColumn.ReadOnly = True
        '
        'OpeningColumn
        '
        Me.OpeningColumn.DataPropertyName = "交易编号"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.OpeningColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.OpeningColumn.HeaderText = "成本"
        Me.OpeningColumn.Name = "OpeningColumn"
        Me.OpeningColumn.ReadOnly = True
        '
        'ClosingColumn
        '
        Me.ClosingColumn.DataPropertyName = "支出"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N2"
        Me.ClosingColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.ClosingColumn.HeaderText = "摘要"
        Me.ClosingColumn.Name = "ClosingColumn"
        Me.ClosingColumn.ReadOnly = True
        Me.ClosingColumn.Width = 60
        '
        'MinimumColumn
        '
        Me.MinimumColumn.DataPropertyName = "ZSYF"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "c"
        DataGridViewCellStyle14.NullValue = "0.00"
        Me.MinimumColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.MinimumColumn.HeaderText = "收入"
        Me.MinimumColumn.Name = "MinimumColumn"
        Me.MinimumColumn.ReadOnly = True
        '
        'MaximumColumn
        '
        Me.MaximumColumn.DataPropertyName = "收入"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.MaximumColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.MaximumColumn.HeaderText = "支出"
        Me.MaximumColumn.Name = "MaximumColumn"
        Me.MaximumColumn.ReadOnly = True
        '
        'RequiredColumn
        '
        Me.RequiredColumn.DataPropertyName = "成本"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.RequiredColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.RequiredColumn.HeaderText = "成本"
        Me.RequiredColumn.Name = "RequiredColumn"
        Me.RequiredColumn.ReadOnly = True
        '
        'LevelColumn3
        '
        Me.LevelColumn3.DataPropertyName = "期初"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N2"
        Me.LevelColumn3.DefaultCellStyle = DataGridViewCellStyle17
        Me.LevelColumn3.HeaderText = "摘要"
        Me.LevelColumn3.Name = "LevelColumn3"
        Me.LevelColumn3.ReadOnly = True
        Me.LevelColumn3.Width = 60
        '
        'WeightColumn
        '
        Me.WeightColumn.DataPropertyName = "ZSYS"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "c"
        DataGridViewCellStyle18.NullValue = "0.00"
        Me.WeightColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.WeightColumn.HeaderText = "收入"
        Me.WeightColumn.Name = "WeightColumn"
        Me.WeightColumn.ReadOnly = True
        '
        'BalanceColumn3
        '
        Me.BalanceColumn3.DataPropertyName = "期末"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.BalanceColumn3.DefaultCellStyle = DataGridViewCellStyle19
        Me.BalanceColumn3.HeaderText = "支出"
        Me.BalanceColumn3.Name = "BalanceColumn3"
        Me.BalanceColumn3.ReadOnly = True
        '
        'LengthColumn
        '
        Me.LengthColumn.DataPropertyName = "借方外币"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.LengthColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.LengthColumn.HeaderText = "成本"
        Me.LengthColumn.Name = "LengthColumn"
        Me.LengthColumn.ReadOnly = True
        '
        'SequenceColumn
        '
        Me.SequenceColumn.DataPropertyName = "pro_type"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SequenceColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.SequenceColumn.HeaderText = "单号"
        Me.SequenceColumn.Name = "SequenceColumn"
        Me.SequenceColumn.ReadOnly = True
        Me.SequenceColumn.Width = 40
        '
        'BatchColumn
        '
        Me.BatchColumn.DataPropertyName = "贷方外币"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "N2"
        Me.BatchColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.BatchColumn.HeaderText = "摘要"
        Me.BatchColumn.Name = "BatchColumn"
        Me.BatchColumn.ReadOnly = True
        Me.BatchColumn.Width = 60
        '
        'ExpiryColumn
        '
        Me.ExpiryColumn.DataPropertyName = "ZSHKYS"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "c"
        DataGridViewCellStyle23.NullValue = "0.00"
        Me.ExpiryColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.ExpiryColumn.HeaderText = "收入"
        Me.ExpiryColumn.Name = "ExpiryColumn"
        Me.ExpiryColumn.ReadOnly = True
        '
        'SupplierColumn
        '
        Me.SupplierColumn.DataPropertyName = "期初外币"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.SupplierColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.SupplierColumn.HeaderText = "支出"
        Me.SupplierColumn.Name = "SupplierColumn"
        Me.SupplierColumn.ReadOnly = True
        '
        'OpeningColumn4
        '
        Me.OpeningColumn4.DataPropertyName = "期末外币"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.OpeningColumn4.DefaultCellStyle = DataGridViewCellStyle25
        Me.OpeningColumn4.HeaderText = "成本"
        Me.OpeningColumn4.Name = "OpeningColumn4"
        Me.OpeningColumn4.ReadOnly = True
        '
        'ResultPanel
        '
        Me.ResultPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultPanel.Location = New System.Drawing.Point(0, 25)
        Me.ResultPanel.Name = "dsjz"
        Me.ResultPanel.Size = New System.Drawing.Size(294, 395)
        Me.ResultPanel.TabIndex = 0
        '
        'ReportForm5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 420)
        Me.Controls.Add(Me.MainSplitContainer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportForm5"
        Me.Text = "结算记录"
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel1.PerformLayout()
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.PerformLayout()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainNavigator.ResumeLayout(False)
        Me.MainNavigator.PerformLayout()
        CType(Me.DetailNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailNavigator.ResumeLayout(False)
        Me.DetailNavigator.PerformLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
