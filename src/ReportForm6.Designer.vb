<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm6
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
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportForm6))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.reportDataSet = New System.Data.DataSet()
        Me.reportTable = New System.Data.DataTable()
        Me.dateColumn = New System.Data.DataColumn()
        Me.keyColumn = New System.Data.DataColumn()
        Me.amountColumn = New System.Data.DataColumn()
        Me.taxColumn = New System.Data.DataColumn()
        Me.subtotalColumn = New System.Data.DataColumn()
        Me.totalColumn = New System.Data.DataColumn()
        Me.codeColumn = New System.Data.DataColumn()
        Me.labelColumn = New System.Data.DataColumn()
        Me.remarkColumn = New System.Data.DataColumn()
        Me.mainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.reportGrid = New EntryGrid(Me.components)
        Me.itemNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lineNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.batchCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unitNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.groupNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.categoryNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.openingQuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.openingValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.receivedQuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.receivedValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.issuedQuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.issuedValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.closingQuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.closingValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rowNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unitPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.differenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.remainingColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.reorderLevelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.supplierNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.supplierCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.notesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.locationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.warehouseColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.shelfColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lastMovedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adjustmentQuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adjustmentPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.valueDifferenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.balanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.summaryLabel = New System.Windows.Forms.Label()
        Me.topNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.settingsButton = New System.Windows.Forms.ToolStripButton()
        Me.exportDropDown = New System.Windows.Forms.ToolStripDropDownButton()
        Me.printGridItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.printAllItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolbarSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.filterLabel = New System.Windows.Forms.ToolStripLabel()
        Me.searchTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.navigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.restoreButton = New System.Windows.Forms.ToolStripButton()
        Me.detailGrid = New System.Windows.Forms.DataGridView()
        Me.detailTitleLabel = New System.Windows.Forms.Label()
        Me.exportNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.printButton = New System.Windows.Forms.ToolStripButton()
        Me.backButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reportTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainSplitContainer.Panel1.SuspendLayout()
        Me.mainSplitContainer.Panel2.SuspendLayout()
        Me.mainSplitContainer.SuspendLayout()
        CType(Me.reportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.topNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.topNavigator.SuspendLayout()
        CType(Me.detailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.exportNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.exportNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'reportDataSet
        '
        Me.reportDataSet.DataSetName = "HzbookDataSet"
        Me.reportDataSet.Tables.AddRange(New System.Data.DataTable() {Me.reportTable})
        '
        'reportTable
        '
        Me.reportTable.Columns.AddRange(New System.Data.DataColumn() {Me.dateColumn, Me.keyColumn, Me.amountColumn, Me.taxColumn, Me.subtotalColumn, Me.totalColumn, Me.codeColumn, Me.labelColumn, Me.remarkColumn})
        Me.reportTable.TableName = "表流水"
        '
        'dateColumn
        '
        Me.dateColumn.ColumnName = "摘要名"
        '
        'keyColumn
        '
        Me.keyColumn.ColumnName = "单位名"
        '
        'amountColumn
        '
        Me.amountColumn.ColumnName = "收入结余"
        Me.amountColumn.DataType = GetType(Decimal)
        '
        'taxColumn
        '
        Me.taxColumn.ColumnName = "收入额"
        Me.taxColumn.DataType = GetType(Decimal)
        '
        'subtotalColumn
        '
        Me.subtotalColumn.ColumnName = "支出额"
        Me.subtotalColumn.DataType = GetType(Decimal)
        '
        'totalColumn
        '
        Me.totalColumn.ColumnName = "月份"
        Me.totalColumn.DataType = GetType(Decimal)
        '
        'codeColumn
        '
        Me.codeColumn.ColumnName = "日期"
        '
        'labelColumn
        '
        Me.labelColumn.ColumnName = "账户"
        '
        'remarkColumn
        '
        Me.remarkColumn.ColumnName = "成员名"
        '
        'mainSplitContainer
        '
        Me.mainSplitContainer.BackColor = System.Drawing.SystemColors.Control
        Me.mainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.mainSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.mainSplitContainer.Name = "mainSplitContainer"
        '
        'mainSplitContainer.Panel1
        '
        Me.mainSplitContainer.Panel1.Controls.Add(Me.reportGrid)
        Me.mainSplitContainer.Panel1.Controls.Add(Me.summaryLabel)
        Me.mainSplitContainer.Panel1.Controls.Add(Me.topNavigator)
        '
        'mainSplitContainer.Panel2
        '
        Me.mainSplitContainer.Panel2.Controls.Add(Me.detailGrid)
        Me.mainSplitContainer.Panel2.Controls.Add(Me.detailTitleLabel)
        Me.mainSplitContainer.Panel2.Controls.Add(Me.exportNavigator)
        Me.mainSplitContainer.Panel2Collapsed = True
        Me.mainSplitContainer.Size = New System.Drawing.Size(866, 420)
        Me.mainSplitContainer.SplitterDistance = 564
        Me.mainSplitContainer.TabIndex = 6
        '
        'reportGrid
        '
        Me.reportGrid.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.reportGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.reportGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.reportGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.reportGrid.ColumnHeadersHeight = 35
        Me.reportGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.reportGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.itemNameColumn, Me.itemCodeColumn, Me.lineNumberColumn, Me.batchCodeColumn, Me.itemDescriptionColumn, Me.unitNameColumn, Me.groupNameColumn, Me.categoryNameColumn, Me.openingQuantityColumn, Me.openingValueColumn, Me.receivedQuantityColumn, Me.receivedValueColumn, Me.issuedQuantityColumn, Me.issuedValueColumn, Me.closingQuantityColumn, Me.closingValueColumn, Me.rowNumberColumn, Me.statusColumn, Me.unitPriceColumn, Me.differenceColumn, Me.remainingColumn, Me.reorderLevelColumn, Me.supplierNameColumn, Me.supplierCodeColumn, Me.notesColumn, Me.locationColumn, Me.warehouseColumn, Me.shelfColumn, Me.lastMovedColumn, Me.ageColumn, Me.adjustmentQuantityColumn, Me.adjustmentPriceColumn, Me.valueDifferenceColumn, Me.balanceColumn})
        Me.reportGrid.SetAutoNumber(False)
        Me.reportGrid.SetFooterLocked(False)
        Me.reportGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reportGrid.EnableHeadersVisualStyles = False
        Me.reportGrid.SetMergeHeaders(False)
        Me.reportGrid.SetEnterTabs(False)
        Me.reportGrid.SetAllowSort(False)
        Me.reportGrid.Location = New System.Drawing.Point(0, 69)
        Me.reportGrid.SetMergeHeaderColor(System.Drawing.SystemColors.Control)
        Me.reportGrid.MergeColumnNames = CType(resources.GetObject("reportGrid.MergeColumnNames"), System.Collections.Generic.List(Of String))
        Me.reportGrid.Name = "reportGrid"
        Me.reportGrid.SetCopyEnabled(True)
        Me.reportGrid.SetPasteEnabled(False)
        Me.reportGrid.ReadOnly = True
        Me.reportGrid.RowTemplate.Height = 23
        Me.reportGrid.SetScrollBarMode(System.Windows.Forms.ScrollBars.Vertical)
        Me.reportGrid.Size = New System.Drawing.Size(866, 351)
        Me.reportGrid.SetSearchTerms(New String() {"流水ID", "数量", "实体名", "<s140>", "<s142>", "<s143>", "<s144>", "<s146>", "<s147>", "<s149>", "<s151>", "<s152>"})
        Me.reportGrid.SetFooterColor(System.Drawing.Color.Empty)
        Me.reportGrid.SetFooterGap(0)
        Me.reportGrid.SetFooterVisible(True)
        Me.reportGrid.SetTitle(Nothing)
        Me.reportGrid.SetAutoHide(False)
        Me.reportGrid.TabIndex = 5
        '
        'itemNameColumn
        '
        Me.itemNameColumn.DataPropertyName = "流水ID"
        Me.itemNameColumn.HeaderText = "ID"
        Me.itemNameColumn.Name = "itemNameColumn"
        Me.itemNameColumn.ReadOnly = True
        Me.itemNameColumn.Width = 200
        '
        'itemCodeColumn
        '
        Me.itemCodeColumn.DataPropertyName = "序号"
        Me.itemCodeColumn.HeaderText = "序号"
        Me.itemCodeColumn.Name = "itemCodeColumn"
        Me.itemCodeColumn.ReadOnly = True
        Me.itemCodeColumn.Visible = False
        '
        'lineNumberColumn
        '
        Me.lineNumberColumn.DataPropertyName = "年份"
        Me.lineNumberColumn.HeaderText = "年份"
        Me.lineNumberColumn.Name = "lineNumberColumn"
        Me.lineNumberColumn.ReadOnly = True
        Me.lineNumberColumn.Width = 40
        '
        'batchCodeColumn
        '
        Me.batchCodeColumn.DataPropertyName = "月份"
        DataGridViewCellStyle2.Format = "00"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.batchCodeColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.batchCodeColumn.HeaderText = "月份"
        Me.batchCodeColumn.Name = "batchCodeColumn"
        Me.batchCodeColumn.ReadOnly = True
        Me.batchCodeColumn.Visible = False
        '
        'itemDescriptionColumn
        '
        Me.itemDescriptionColumn.DataPropertyName = "日期"
        Me.itemDescriptionColumn.HeaderText = "日期"
        Me.itemDescriptionColumn.Name = "itemDescriptionColumn"
        Me.itemDescriptionColumn.ReadOnly = True
        Me.itemDescriptionColumn.Width = 120
        '
        'unitNameColumn
        '
        Me.unitNameColumn.DataPropertyName = "账户ID"
        Me.unitNameColumn.HeaderText = "账户ID"
        Me.unitNameColumn.Name = "unitNameColumn"
        Me.unitNameColumn.ReadOnly = True
        '
        'groupNameColumn
        '
        Me.groupNameColumn.DataPropertyName = "<s137>"
        Me.groupNameColumn.HeaderText = "<s138>"
        Me.groupNameColumn.Name = "groupNameColumn"
        Me.groupNameColumn.ReadOnly = True
        '
        'categoryNameColumn
        '
        Me.categoryNameColumn.DataPropertyName = "<s135>"
        Me.categoryNameColumn.HeaderText = "<s136>"
        Me.categoryNameColumn.Name = "categoryNameColumn"
        Me.categoryNameColumn.ReadOnly = True
        '
        'openingQuantityColumn
        '
        Me.openingQuantityColumn.DataPropertyName = "账户名"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.openingQuantityColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.openingQuantityColumn.HeaderText = "账户名"
        Me.openingQuantityColumn.Name = "openingQuantityColumn"
        Me.openingQuantityColumn.ReadOnly = True
        Me.openingQuantityColumn.Visible = False
        '
        'openingValueColumn
        '
        Me.openingValueColumn.DataPropertyName = "转入账户ID"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.openingValueColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.openingValueColumn.HeaderText = "转入账户"
        Me.openingValueColumn.Name = "openingValueColumn"
        Me.openingValueColumn.ReadOnly = True
        Me.openingValueColumn.Visible = False
        Me.openingValueColumn.Width = 80
        '
        'receivedQuantityColumn
        '
        Me.receivedQuantityColumn.DataPropertyName = "摘要名"
        Me.receivedQuantityColumn.HeaderText = "摘要"
        Me.receivedQuantityColumn.Name = "receivedQuantityColumn"
        Me.receivedQuantityColumn.ReadOnly = True
        Me.receivedQuantityColumn.Width = 80
        '
        'receivedValueColumn
        '
        Me.receivedValueColumn.DataPropertyName = "类型ID"
        Me.receivedValueColumn.HeaderText = "类型"
        Me.receivedValueColumn.Name = "receivedValueColumn"
        Me.receivedValueColumn.ReadOnly = True
        Me.receivedValueColumn.Visible = False
        Me.receivedValueColumn.Width = 80
        '
        'issuedQuantityColumn
        '
        Me.issuedQuantityColumn.DataPropertyName = "单位名"
        Me.issuedQuantityColumn.HeaderText = "单位"
        Me.issuedQuantityColumn.Name = "issuedQuantityColumn"
        Me.issuedQuantityColumn.ReadOnly = True
        Me.issuedQuantityColumn.Width = 80
        '
        'issuedValueColumn
        '
        Me.issuedValueColumn.DataPropertyName = "成员ID"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.issuedValueColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.issuedValueColumn.HeaderText = "经办人"
        Me.issuedValueColumn.Name = "issuedValueColumn"
        Me.issuedValueColumn.ReadOnly = True
        Me.issuedValueColumn.Visible = False
        Me.issuedValueColumn.Width = 80
        '
        'closingQuantityColumn
        '
        Me.closingQuantityColumn.DataPropertyName = "已销账ID"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.closingQuantityColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.closingQuantityColumn.HeaderText = "已销账"
        Me.closingQuantityColumn.Name = "closingQuantityColumn"
        Me.closingQuantityColumn.ReadOnly = True
        Me.closingQuantityColumn.Width = 80
        '
        'closingValueColumn
        '
        Me.closingValueColumn.DataPropertyName = "收入结余"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.closingValueColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.closingValueColumn.HeaderText = "结余"
        Me.closingValueColumn.Name = "closingValueColumn"
        Me.closingValueColumn.ReadOnly = True
        Me.closingValueColumn.Width = 80
        '
        'rowNumberColumn
        '
        Me.rowNumberColumn.DataPropertyName = "支付方式名"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.rowNumberColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.rowNumberColumn.HeaderText = "支付方式"
        Me.rowNumberColumn.Name = "rowNumberColumn"
        Me.rowNumberColumn.ReadOnly = True
        Me.rowNumberColumn.Width = 40
        '
        'statusColumn
        '
        Me.statusColumn.DataPropertyName = "流水ID"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "n0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.statusColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.statusColumn.HeaderText = "差欠额"
        Me.statusColumn.Name = "statusColumn"
        Me.statusColumn.ReadOnly = True
        Me.statusColumn.Width = 60
        '
        'unitPriceColumn
        '
        Me.unitPriceColumn.DataPropertyName = "质量"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.unitPriceColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.unitPriceColumn.HeaderText = "质量"
        Me.unitPriceColumn.Name = "unitPriceColumn"
        Me.unitPriceColumn.ReadOnly = True
        '
        'differenceColumn
        '
        Me.differenceColumn.DataPropertyName = "数量"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.differenceColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.differenceColumn.HeaderText = "数量"
        Me.differenceColumn.Name = "differenceColumn"
        Me.differenceColumn.ReadOnly = True
        '
        'remainingColumn
        '
        Me.remainingColumn.DataPropertyName = "实体名"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.remainingColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.remainingColumn.HeaderText = "实体"
        Me.remainingColumn.Name = "remainingColumn"
        Me.remainingColumn.ReadOnly = True
        '
        'reorderLevelColumn
        '
        Me.reorderLevelColumn.DataPropertyName = "<s140>"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "n0"
        Me.reorderLevelColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.reorderLevelColumn.HeaderText = "差欠额"
        Me.reorderLevelColumn.Name = "reorderLevelColumn"
        Me.reorderLevelColumn.ReadOnly = True
        Me.reorderLevelColumn.Width = 60
        '
        'supplierNameColumn
        '
        Me.supplierNameColumn.DataPropertyName = "<s141>"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = "0"
        Me.supplierNameColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.supplierNameColumn.HeaderText = "质量"
        Me.supplierNameColumn.Name = "supplierNameColumn"
        Me.supplierNameColumn.ReadOnly = True
        '
        'supplierCodeColumn
        '
        Me.supplierCodeColumn.DataPropertyName = "<s142>"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.supplierCodeColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.supplierCodeColumn.HeaderText = "数量"
        Me.supplierCodeColumn.Name = "supplierCodeColumn"
        Me.supplierCodeColumn.ReadOnly = True
        '
        'notesColumn
        '
        Me.notesColumn.DataPropertyName = "<s143>"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.notesColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.notesColumn.HeaderText = "实体"
        Me.notesColumn.Name = "notesColumn"
        Me.notesColumn.ReadOnly = True
        '
        'locationColumn
        '
        Me.locationColumn.DataPropertyName = "<s144>"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "n0"
        Me.locationColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.locationColumn.HeaderText = "差欠额"
        Me.locationColumn.Name = "locationColumn"
        Me.locationColumn.ReadOnly = True
        Me.locationColumn.Width = 60
        '
        'warehouseColumn
        '
        Me.warehouseColumn.DataPropertyName = "<s145>"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = "0"
        Me.warehouseColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.warehouseColumn.HeaderText = "质量"
        Me.warehouseColumn.Name = "warehouseColumn"
        Me.warehouseColumn.ReadOnly = True
        '
        'shelfColumn
        '
        Me.shelfColumn.DataPropertyName = "<s146>"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.shelfColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.shelfColumn.HeaderText = "数量"
        Me.shelfColumn.Name = "shelfColumn"
        Me.shelfColumn.ReadOnly = True
        '
        'lastMovedColumn
        '
        Me.lastMovedColumn.DataPropertyName = "<s147>"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.lastMovedColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.lastMovedColumn.HeaderText = "实体"
        Me.lastMovedColumn.Name = "lastMovedColumn"
        Me.lastMovedColumn.ReadOnly = True
        '
        'ageColumn
        '
        Me.ageColumn.DataPropertyName = "<s148>"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ageColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.ageColumn.HeaderText = "支付方式"
        Me.ageColumn.Name = "ageColumn"
        Me.ageColumn.ReadOnly = True
        Me.ageColumn.Width = 40
        '
        'adjustmentQuantityColumn
        '
        Me.adjustmentQuantityColumn.DataPropertyName = "<s149>"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "n0"
        Me.adjustmentQuantityColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.adjustmentQuantityColumn.HeaderText = "差欠额"
        Me.adjustmentQuantityColumn.Name = "adjustmentQuantityColumn"
        Me.adjustmentQuantityColumn.ReadOnly = True
        Me.adjustmentQuantityColumn.Width = 60
        '
        'adjustmentPriceColumn
        '
        Me.adjustmentPriceColumn.DataPropertyName = "<s150>"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = "0"
        Me.adjustmentPriceColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.adjustmentPriceColumn.HeaderText = "质量"
        Me.adjustmentPriceColumn.Name = "adjustmentPriceColumn"
        Me.adjustmentPriceColumn.ReadOnly = True
        '
        'valueDifferenceColumn
        '
        Me.valueDifferenceColumn.DataPropertyName = "<s151>"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.valueDifferenceColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.valueDifferenceColumn.HeaderText = "数量"
        Me.valueDifferenceColumn.Name = "valueDifferenceColumn"
        Me.valueDifferenceColumn.ReadOnly = True
        '
        'balanceColumn
        '
        Me.balanceColumn.DataPropertyName = "<s152>"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.balanceColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.balanceColumn.HeaderText = "实体"
        Me.balanceColumn.Name = "balanceColumn"
        Me.balanceColumn.ReadOnly = True
        '
        'summaryLabel
        '
        Me.summaryLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.summaryLabel.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.summaryLabel.Location = New System.Drawing.Point(0, 25)
        Me.summaryLabel.Name = "summaryLabel"
        Me.summaryLabel.Size = New System.Drawing.Size(866, 44)
        Me.summaryLabel.TabIndex = 0
        Me.summaryLabel.Text = "summaryLabel"
        Me.summaryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'topNavigator
        '
        Me.topNavigator.AddNewItem = Nothing
        Me.topNavigator.BindingSource = Me.BindingSource1
        Me.topNavigator.CountItem = Nothing
        Me.topNavigator.DeleteItem = Nothing
        Me.topNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.settingsButton, Me.exportDropDown, Me.toolbarSeparatorOne, Me.filterLabel, Me.searchTextBox, Me.navigatorSeparator, Me.restoreButton})
        Me.topNavigator.Location = New System.Drawing.Point(0, 0)
        Me.topNavigator.MoveFirstItem = Nothing
        Me.topNavigator.MoveLastItem = Nothing
        Me.topNavigator.MoveNextItem = Nothing
        Me.topNavigator.MovePreviousItem = Nothing
        Me.topNavigator.Name = "topNavigator"
        Me.topNavigator.PositionItem = Nothing
        Me.topNavigator.Size = New System.Drawing.Size(866, 25)
        Me.topNavigator.TabIndex = 0
        Me.topNavigator.Text = "topNavigator"
        '
        'settingsButton
        '
        Me.settingsButton.Image = ImageResources.GetBitmap7()
        Me.settingsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.settingsButton.Name = "settingsButton"
        Me.settingsButton.Size = New System.Drawing.Size(76, 22)
        Me.settingsButton.Text = "收支记账"
        '
        'exportDropDown
        '
        Me.exportDropDown.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.printGridItem, Me.menuSeparator, Me.printAllItem})
        Me.exportDropDown.Image = CType(resources.GetObject("exportDropDown.Image"), System.Drawing.Image)
        Me.exportDropDown.ImageTransparentColor = System.Drawing.Color.Black
        Me.exportDropDown.Name = "exportDropDown"
        Me.exportDropDown.Size = New System.Drawing.Size(85, 22)
        Me.exportDropDown.Text = "查询条件"
        '
        'printGridItem
        '
        Me.printGridItem.Image = CType(resources.GetObject("printGridItem.Image"), System.Drawing.Image)
        Me.printGridItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.printGridItem.Name = "printGridItem"
        Me.printGridItem.Size = New System.Drawing.Size(208, 22)
        Me.printGridItem.Text = "总收支后欠额"
        '
        'menuSeparator
        '
        Me.menuSeparator.Name = "menuSeparator"
        Me.menuSeparator.Size = New System.Drawing.Size(205, 6)
        Me.menuSeparator.Visible = False
        '
        'printAllItem
        '
        Me.printAllItem.Name = "printAllItem"
        Me.printAllItem.Size = New System.Drawing.Size(208, 22)
        Me.printAllItem.Text = "金额"
        Me.printAllItem.Visible = False
        '
        'toolbarSeparatorOne
        '
        Me.toolbarSeparatorOne.Name = "toolbarSeparatorOne"
        Me.toolbarSeparatorOne.Size = New System.Drawing.Size(6, 25)
        '
        'filterLabel
        '
        Me.filterLabel.Name = "filterLabel"
        Me.filterLabel.Size = New System.Drawing.Size(35, 22)
        Me.filterLabel.Text = "搜索"
        '
        'searchTextBox
        '
        Me.searchTextBox.Name = "searchTextBox"
        Me.searchTextBox.Size = New System.Drawing.Size(100, 25)
        Me.searchTextBox.ToolTipText = "金额"
        '
        'navigatorSeparator
        '
        Me.navigatorSeparator.Name = "navigatorSeparator"
        Me.navigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'restoreButton
        '
        Me.restoreButton.Image = CType(resources.GetObject("restoreButton.Image"), System.Drawing.Image)
        Me.restoreButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.restoreButton.Name = "restoreButton"
        Me.restoreButton.Size = New System.Drawing.Size(331, 22)
        Me.restoreButton.Text = "<s139>"
        '
        'detailGrid
        '
        Me.detailGrid.AllowUserToAddRows = False
        Me.detailGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.detailGrid.ColumnHeadersHeight = 35
        Me.detailGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.detailGrid.EnableHeadersVisualStyles = False
        Me.detailGrid.Location = New System.Drawing.Point(0, 69)
        Me.detailGrid.Name = "detailGrid"
        Me.detailGrid.ReadOnly = True
        Me.detailGrid.RowTemplate.Height = 23
        Me.detailGrid.Size = New System.Drawing.Size(96, 31)
        Me.detailGrid.TabIndex = 9
        '
        'detailTitleLabel
        '
        Me.detailTitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.detailTitleLabel.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.detailTitleLabel.Location = New System.Drawing.Point(0, 25)
        Me.detailTitleLabel.Name = "detailTitleLabel"
        Me.detailTitleLabel.Size = New System.Drawing.Size(96, 44)
        Me.detailTitleLabel.TabIndex = 8
        Me.detailTitleLabel.Text = "detailTitleLabel"
        Me.detailTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'exportNavigator
        '
        Me.exportNavigator.AddNewItem = Nothing
        Me.exportNavigator.BindingSource = Me.BindingSource1
        Me.exportNavigator.CountItem = Nothing
        Me.exportNavigator.DeleteItem = Nothing
        Me.exportNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.printButton, Me.backButton})
        Me.exportNavigator.Location = New System.Drawing.Point(0, 0)
        Me.exportNavigator.MoveFirstItem = Nothing
        Me.exportNavigator.MoveLastItem = Nothing
        Me.exportNavigator.MoveNextItem = Nothing
        Me.exportNavigator.MovePreviousItem = Nothing
        Me.exportNavigator.Name = "exportNavigator"
        Me.exportNavigator.PositionItem = Nothing
        Me.exportNavigator.Size = New System.Drawing.Size(96, 25)
        Me.exportNavigator.TabIndex = 7
        Me.exportNavigator.Text = "exportNavigator"
        '
        'printButton
        '
        Me.printButton.Image = CType(resources.GetObject("printButton.Image"), System.Drawing.Image)
        Me.printButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.printButton.Name = "printButton"
        Me.printButton.Size = New System.Drawing.Size(52, 22)
        Me.printButton.Text = "数据"
        '
        'backButton
        '
        Me.backButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.backButton.Image = CType(resources.GetObject("backButton.Image"), System.Drawing.Image)
        Me.backButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.backButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.backButton.Name = "backButton"
        Me.backButton.Size = New System.Drawing.Size(53, 22)
        Me.backButton.Text = "导出"
        '
        'ReportForm6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 420)
        Me.Controls.Add(Me.mainSplitContainer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportForm6"
        Me.Text = "账户流水记录"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reportTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainSplitContainer.Panel1.ResumeLayout(False)
        Me.mainSplitContainer.Panel1.PerformLayout()
        Me.mainSplitContainer.Panel2.ResumeLayout(False)
        Me.mainSplitContainer.Panel2.PerformLayout()
        CType(Me.mainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainSplitContainer.ResumeLayout(False)
        CType(Me.reportGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.topNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.topNavigator.ResumeLayout(False)
        Me.topNavigator.PerformLayout()
        CType(Me.detailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.exportNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.exportNavigator.ResumeLayout(False)
        Me.exportNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents topNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents reportDataSet As System.Data.DataSet
    Friend WithEvents reportTable As System.Data.DataTable
    Friend WithEvents dateColumn As System.Data.DataColumn
    Friend WithEvents keyColumn As System.Data.DataColumn
    Friend WithEvents amountColumn As System.Data.DataColumn
    Friend WithEvents taxColumn As System.Data.DataColumn
    Friend WithEvents subtotalColumn As System.Data.DataColumn
    Friend WithEvents totalColumn As System.Data.DataColumn
    Friend WithEvents codeColumn As System.Data.DataColumn
    Friend WithEvents labelColumn As System.Data.DataColumn
    Friend WithEvents remarkColumn As System.Data.DataColumn
    Friend WithEvents summaryLabel As System.Windows.Forms.Label
    Friend WithEvents mainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents navigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents exportNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents backButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents settingsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents reportGrid As EntryGrid = New EntryGrid()
    Friend WithEvents printButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbarSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents searchTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents filterLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents restoreButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents exportDropDown As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents printGridItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents printAllItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itemNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lineNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents batchCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents itemDescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unitNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents groupNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents categoryNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents openingQuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents openingValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receivedQuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receivedValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents issuedQuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents issuedValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents closingQuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents closingValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rowNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents statusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unitPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents differenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents remainingColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents reorderLevelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents supplierNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents supplierCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents notesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents locationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents warehouseColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shelfColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lastMovedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents adjustmentQuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents adjustmentPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valueDifferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents balanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents detailGrid As System.Windows.Forms.DataGridView
    Friend WithEvents detailTitleLabel As System.Windows.Forms.Label
End Class
