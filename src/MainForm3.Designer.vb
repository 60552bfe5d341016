<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm3
	Inherits System.Windows.Forms.Form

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

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm3))
		Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DataSet = New System.Data.DataSet()
		Me.DataTable = New System.Data.DataTable()
		Me.CodeColumn = New System.Data.DataColumn()
		Me.NameColumn = New System.Data.DataColumn()
		Me.DebitColumn = New System.Data.DataColumn()
		Me.CreditColumn = New System.Data.DataColumn()
		Me.OpeningColumn = New System.Data.DataColumn()
		Me.ClosingColumn = New System.Data.DataColumn()
		Me.MovementColumn = New System.Data.DataColumn()
		Me.NoteColumn = New System.Data.DataColumn()
		Me.SortColumn = New System.Data.DataColumn()
		Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.FilterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ResetMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailFilterFirstItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailFilterSecondItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailSortSeparator = New System.Windows.Forms.ToolStripSeparator()
		Me.DetailSortItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailSortAscItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailSortDescItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
		Me.DetailExtraItemOne = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailExtraItemTwo = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailExtraItemThree = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
		Me.DetailExtraItemFour = New System.Windows.Forms.ToolStripMenuItem()
		Me.SplitContainer = New System.Windows.Forms.SplitContainer()
		Me.ReportGrid = New FooterGridView()
		Me.CodeGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.NameGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.DebitGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.CreditGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.OpeningGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ClosingGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.MovementGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.NoteGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.SortGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.HiddenCodeGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.HiddenNameGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.TopPanel = New System.Windows.Forms.Panel()
		Me.TitleLabel = New System.Windows.Forms.Label()
		Me.MainNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
		Me.MainSaveButton = New System.Windows.Forms.ToolStripButton()
		Me.MainSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
		Me.SearchLabel = New System.Windows.Forms.ToolStripLabel()
		Me.SearchTextBox = New System.Windows.Forms.ToolStripTextBox()
		Me.MainFilterButton = New System.Windows.Forms.ToolStripDropDownButton()
		Me.MainFilterAllItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainFilterSecondItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainFilterSeparator = New System.Windows.Forms.ToolStripSeparator()
		Me.MainFilterPositiveItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainFilterLastItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SearchSeparator = New System.Windows.Forms.ToolStripSeparator()
		Me.MainRefreshButton = New System.Windows.Forms.ToolStripButton()
		Me.MainExportButton = New System.Windows.Forms.ToolStripDropDownButton()
		Me.MainExportFirstItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainExportSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
		Me.MainExportSecondItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainExportThirdItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainExportFourthItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainExportSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
		Me.MainExportFifthItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
		Me.MainDetailButton = New System.Windows.Forms.ToolStripButton()
		Me.DetailView = New ItemSummaryControl()
		Me.DetailNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
		Me.DetailPrintButton = New System.Windows.Forms.ToolStripDropDownButton()
		Me.DetailPrintAllItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailPrintSeparator = New System.Windows.Forms.ToolStripSeparator()
		Me.DetailPrintPageItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailPrintSummaryItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailPrintTotalItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailFilterButton = New System.Windows.Forms.ToolStripDropDownButton()
		Me.DetailFilterAllItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailFilterNoneItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DetailFilterSeparator = New System.Windows.Forms.ToolStripSeparator()
		Me.MainPrintButton = New System.Windows.Forms.ToolStripButton()
		CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GridContextMenu.SuspendLayout()
		CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SplitContainer.Panel1.SuspendLayout()
		Me.SplitContainer.Panel2.SuspendLayout()
		Me.SplitContainer.SuspendLayout()
		CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TopPanel.SuspendLayout()
		CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainNavigator.SuspendLayout()
		CType(Me.DetailNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.DetailNavigator.SuspendLayout()
		Me.SuspendLayout()
		'
		'DataSet
		'
		Me.DataSet.DataSetName = ResourceStrings.ect(2145657961)
		Me.DataSet.Tables.AddRange(New System.Data.DataTable() {Me.DataTable})
		'
		'DataTable
		'
		Me.DataTable.Columns.AddRange(New System.Data.DataColumn() {Me.CodeColumn, Me.NameColumn, Me.DebitColumn, Me.CreditColumn, Me.OpeningColumn, Me.ClosingColumn, Me.MovementColumn, Me.NoteColumn, Me.SortColumn})
		Me.DataTable.TableName = ResourceStrings.ect(2145666601)
		'
		'CodeColumn
		'
		Me.CodeColumn.ColumnName = ResourceStrings.ect(2145777065)
		'
		'NameColumn
		'
		Me.NameColumn.ColumnName = ResourceStrings.ect(2145777100)
		'
		'DebitColumn
		'
		Me.DebitColumn.ColumnName = ResourceStrings.ect(2145777142)
		Me.DebitColumn.DataType = GetType(Decimal)
		'
		'CreditColumn
		'
		Me.CreditColumn.ColumnName = ResourceStrings.ect(2145776920)
		Me.CreditColumn.DataType = GetType(Decimal)
		'
		'OpeningColumn
		'
		Me.OpeningColumn.ColumnName = ResourceStrings.ect(2145776959)
		Me.OpeningColumn.DataType = GetType(Decimal)
		'
		'ClosingColumn
		'
		Me.ClosingColumn.ColumnName = ResourceStrings.ect(2145776978)
		Me.ClosingColumn.DataType = GetType(Decimal)
		'
		'MovementColumn
		'
		Me.MovementColumn.ColumnName = ResourceStrings.ect(2145776964)
		'
		'NoteColumn
		'
		Me.NoteColumn.ColumnName = ResourceStrings.ect(2145777006)
		'
		'SortColumn
		'
		Me.SortColumn.ColumnName = ResourceStrings.ect(2145766029)
		'
		'GridContextMenu
		'
		Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyMenuItem, Me.FilterMenuItem, Me.ResetMenuItem})
		Me.GridContextMenu.Name = ResourceStrings.ect(2145658270)
		Me.GridContextMenu.Size = New System.Drawing.Size(110, 70)
		'
		'CopyMenuItem
		'
		Me.CopyMenuItem.Name = ResourceStrings.ect(2145864220)
		Me.CopyMenuItem.Size = New System.Drawing.Size(109, 22)
		Me.CopyMenuItem.Text = ResourceStrings.ect(2145681352)
		'
		'FilterMenuItem
		'
		Me.FilterMenuItem.Name = ResourceStrings.ect(2145864251)
		Me.FilterMenuItem.Size = New System.Drawing.Size(109, 22)
		Me.FilterMenuItem.Text = ResourceStrings.ect(2145864228)
		'
		'ResetMenuItem
		'
		Me.ResetMenuItem.Name = ResourceStrings.ect(2145864272)
		Me.ResetMenuItem.Size = New System.Drawing.Size(109, 22)
		Me.ResetMenuItem.Text = ResourceStrings.ect(2145864316)
		'
		'DetailFilterFirstItem
		'
		Me.DetailFilterFirstItem.Name = ResourceStrings.ect(2145897037)
		Me.DetailFilterFirstItem.Size = New System.Drawing.Size(292, 22)
		Me.DetailFilterFirstItem.Text = ResourceStrings.ect(2145864453)
		'
		'DetailFilterSecondItem
		'
		Me.DetailFilterSecondItem.Name = ResourceStrings.ect(2145864956)
		Me.DetailFilterSecondItem.Size = New System.Drawing.Size(292, 22)
		Me.DetailFilterSecondItem.Text = ResourceStrings.ect(2145864488)
		'
		'DetailSortSeparator
		'
		Me.DetailSortSeparator.Name = ResourceStrings.ect(2145670758)
		Me.DetailSortSeparator.Size = New System.Drawing.Size(289, 6)
		'
		'DetailSortItem
		'
		Me.DetailSortItem.Name = ResourceStrings.ect(2145864169)
		Me.DetailSortItem.Size = New System.Drawing.Size(292, 22)
		Me.DetailSortItem.Text = ResourceStrings.ect(2145864562)
		'
		'DetailSortAscItem
		'
		Me.DetailSortAscItem.Name = ResourceStrings.ect(2145863986)
		Me.DetailSortAscItem.Size = New System.Drawing.Size(292, 22)
		Me.DetailSortAscItem.Text = ResourceStrings.ect(2145863856)
		'
		'DetailSortDescItem
		'
		Me.DetailSortDescItem.Image = CType(resources.GetObject(ResourceStrings.ect(2145864730)), System.Drawing.Image)
		Me.DetailSortDescItem.ImageTransparentColor = System.Drawing.Color.Black
		Me.DetailSortDescItem.Name = ResourceStrings.ect(2145903913)
		Me.DetailSortDescItem.Size = New System.Drawing.Size(232, 22)
		Me.DetailSortDescItem.Text = ResourceStrings.ect(2145672540)
		'
		'DetailSeparatorOne
		'
		Me.DetailSeparatorOne.Name = ResourceStrings.ect(2145669298)
		Me.DetailSeparatorOne.Size = New System.Drawing.Size(229, 6)
		'
		'DetailExtraItemOne
		'
		Me.DetailExtraItemOne.Name = ResourceStrings.ect(2145897067)
		Me.DetailExtraItemOne.Size = New System.Drawing.Size(232, 22)
		Me.DetailExtraItemOne.Text = ResourceStrings.ect(2145863907)
		'
		'DetailExtraItemTwo
		'
		Me.DetailExtraItemTwo.Name = ResourceStrings.ect(2145864709)
		Me.DetailExtraItemTwo.Size = New System.Drawing.Size(232, 22)
		Me.DetailExtraItemTwo.Text = ResourceStrings.ect(2145888668)
		'
		'DetailExtraItemThree
		'
		Me.DetailExtraItemThree.Name = ResourceStrings.ect(2145864738)
		Me.DetailExtraItemThree.Size = New System.Drawing.Size(232, 22)
		Me.DetailExtraItemThree.Text = ResourceStrings.ect(2145888676)
		'
		'DetailSeparatorTwo
		'
		Me.DetailSeparatorTwo.Name = ResourceStrings.ect(2145670383)
		Me.DetailSeparatorTwo.Size = New System.Drawing.Size(229, 6)
		'
		'DetailExtraItemFour
		'
		Me.DetailExtraItemFour.Name = ResourceStrings.ect(2145864776)
		Me.DetailExtraItemFour.Size = New System.Drawing.Size(232, 22)
		Me.DetailExtraItemFour.Text = ResourceStrings.ect(2145864822)
		'
		'SplitContainer
		'
		Me.SplitContainer.BackColor = System.Drawing.SystemColors.Control
		Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
		Me.SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
		Me.SplitContainer.Location = New System.Drawing.Point(0, 0)
		Me.SplitContainer.Name = ResourceStrings.ect(2145658335)
		Me.SplitContainer.Panel1.Controls.Add(Me.ReportGrid)
		Me.SplitContainer.Panel1.Controls.Add(Me.TopPanel)
		Me.SplitContainer.Panel1.Controls.Add(Me.MainNavigator)
		Me.SplitContainer.Panel2.Controls.Add(Me.DetailView)
		Me.SplitContainer.Panel2.Controls.Add(Me.DetailNavigator)
		Me.SplitContainer.Panel2Collapsed = True
		Me.SplitContainer.Size = New System.Drawing.Size(965, 420)
		Me.SplitContainer.SplitterDistance = 290
		Me.SplitContainer.TabIndex = 6
		'
		'ReportGrid
		'
		Me.ReportGrid.AllowUserToAddRows = False
		Me.ReportGrid.AllowUserToDeleteRows = False
		DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
		Me.ReportGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
		Me.ReportGrid.AutoGenerateColumns = False
		Me.ReportGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ReportGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
		DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle2.Font = New System.Drawing.Font(ResourceStrings.ect(2145777055), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.ReportGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
		Me.ReportGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.ReportGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeGridColumn, Me.NameGridColumn, Me.DebitGridColumn, Me.CreditGridColumn, Me.OpeningGridColumn, Me.ClosingGridColumn, Me.MovementGridColumn, Me.NoteGridColumn, Me.SortGridColumn, Me.HiddenCodeGridColumn, Me.HiddenNameGridColumn})
		Me.ReportGrid.DataSource = Me.BindingSource
		Me.ReportGrid.SetFooterLocked(False)
		Me.ReportGrid.Dock = System.Windows.Forms.DockStyle.Fill
		Me.ReportGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
		Me.ReportGrid.EnableHeadersVisualStyles = False
		Me.ReportGrid.SetEnterTabs(False)
		Me.ReportGrid.Location = New System.Drawing.Point(0, 69)
		Me.ReportGrid.Name = ResourceStrings.ect(2145910340)
		Me.ReportGrid.ReadOnly = True
		Me.ReportGrid.RowTemplate.Height = 23
		Me.ReportGrid.SetScrollBarMode(System.Windows.Forms.ScrollBars.Vertical)
		Me.ReportGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		Me.ReportGrid.Size = New System.Drawing.Size(965, 351)
		Me.ReportGrid.SetSearchTerms(New String() {ResourceStrings.ect(2145673564), ResourceStrings.ect(2145673550), ResourceStrings.ect(2145673596), ResourceStrings.ect(2145702684), ResourceStrings.ect(2145702670), ResourceStrings.ect(2145694176)})
		Me.ReportGrid.SetFooterColor(System.Drawing.Color.Empty)
		Me.ReportGrid.SetFooterGap(0)
		Me.ReportGrid.SetFooterVisible(True)
		Me.ReportGrid.SetTitle(Nothing)
		Me.ReportGrid.SetAutoHide(False)
		Me.ReportGrid.TabIndex = 1
		'
		'CodeGridColumn
		'
		Me.CodeGridColumn.DataPropertyName = ResourceStrings.ect(2145774702)
		Me.CodeGridColumn.Frozen = True
		Me.CodeGridColumn.HeaderText = ResourceStrings.ect(2145775005)
		Me.CodeGridColumn.Name = ResourceStrings.ect(2145777065)
		Me.CodeGridColumn.ReadOnly = True
		Me.CodeGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.CodeGridColumn.Width = 350
		'
		'NameGridColumn
		'
		Me.NameGridColumn.DataPropertyName = ResourceStrings.ect(2145673571)
		Me.NameGridColumn.HeaderText = ResourceStrings.ect(2145663605)
		Me.NameGridColumn.Name = ResourceStrings.ect(2145777100)
		Me.NameGridColumn.ReadOnly = True
		Me.NameGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.NameGridColumn.Width = 20
		'
		'DebitGridColumn
		'
		Me.DebitGridColumn.DataPropertyName = ResourceStrings.ect(2145673564)
		DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle3.Format = ResourceStrings.ect(2145881529)
		DataGridViewCellStyle3.NullValue = Nothing
		Me.DebitGridColumn.DefaultCellStyle = DataGridViewCellStyle3
		Me.DebitGridColumn.HeaderText = ResourceStrings.ect(2145702852)
		Me.DebitGridColumn.Name = ResourceStrings.ect(2145777142)
		Me.DebitGridColumn.ReadOnly = True
		Me.DebitGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DebitGridColumn.Width = 80
		'
		'CreditGridColumn
		'
		Me.CreditGridColumn.DataPropertyName = ResourceStrings.ect(2145673550)
		DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle4.Format = ResourceStrings.ect(2145881529)
		DataGridViewCellStyle4.NullValue = Nothing
		Me.CreditGridColumn.DefaultCellStyle = DataGridViewCellStyle4
		Me.CreditGridColumn.HeaderText = ResourceStrings.ect(2145665249)
		Me.CreditGridColumn.Name = ResourceStrings.ect(2145776920)
		Me.CreditGridColumn.ReadOnly = True
		Me.CreditGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.CreditGridColumn.Width = 80
		'
		'OpeningGridColumn
		'
		Me.OpeningGridColumn.DataPropertyName = ResourceStrings.ect(2145673596)
		DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle5.Format = ResourceStrings.ect(2145881529)
		DataGridViewCellStyle5.NullValue = Nothing
		Me.OpeningGridColumn.DefaultCellStyle = DataGridViewCellStyle5
		Me.OpeningGridColumn.HeaderText = ResourceStrings.ect(2145665083)
		Me.OpeningGridColumn.Name = ResourceStrings.ect(2145776959)
		Me.OpeningGridColumn.ReadOnly = True
		Me.OpeningGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.OpeningGridColumn.Width = 80
		'
		'ClosingGridColumn
		'
		Me.ClosingGridColumn.DataPropertyName = ResourceStrings.ect(2145702684)
		DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle6.Format = ResourceStrings.ect(2145881529)
		DataGridViewCellStyle6.NullValue = Nothing
		Me.ClosingGridColumn.DefaultCellStyle = DataGridViewCellStyle6
		Me.ClosingGridColumn.HeaderText = ResourceStrings.ect(2145864299)
		Me.ClosingGridColumn.Name = ResourceStrings.ect(2145776978)
		Me.ClosingGridColumn.ReadOnly = True
		Me.ClosingGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.ClosingGridColumn.Width = 120
		'
		'MovementGridColumn
		'
		Me.MovementGridColumn.DataPropertyName = ResourceStrings.ect(2145702670)
		DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle7.Format = ResourceStrings.ect(2145881529)
		DataGridViewCellStyle7.NullValue = Nothing
		Me.MovementGridColumn.DefaultCellStyle = DataGridViewCellStyle7
		Me.MovementGridColumn.HeaderText = ResourceStrings.ect(2145864606)
		Me.MovementGridColumn.Name = ResourceStrings.ect(2145776964)
		Me.MovementGridColumn.ReadOnly = True
		Me.MovementGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.MovementGridColumn.Width = 120
		'
		'NoteGridColumn
		'
		Me.NoteGridColumn.DataPropertyName = ResourceStrings.ect(2145688002)
		Me.NoteGridColumn.HeaderText = ResourceStrings.ect(2145663605)
		Me.NoteGridColumn.Name = ResourceStrings.ect(2145777006)
		Me.NoteGridColumn.ReadOnly = True
		Me.NoteGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.NoteGridColumn.Width = 20
		'
		'SortGridColumn
		'
		Me.SortGridColumn.DataPropertyName = ResourceStrings.ect(2145694176)
		DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle8.Format = ResourceStrings.ect(2145881529)
		DataGridViewCellStyle8.NullValue = Nothing
		Me.SortGridColumn.DefaultCellStyle = DataGridViewCellStyle8
		Me.SortGridColumn.HeaderText = ResourceStrings.ect(2145864589)
		Me.SortGridColumn.Name = ResourceStrings.ect(2145694176)
		Me.SortGridColumn.ReadOnly = True
		Me.SortGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'HiddenCodeGridColumn
		'
		Me.HiddenCodeGridColumn.DataPropertyName = ResourceStrings.ect(2145774178)
		Me.HiddenCodeGridColumn.HeaderText = ResourceStrings.ect(2145766143)
		Me.HiddenCodeGridColumn.Name = ResourceStrings.ect(2145773845)
		Me.HiddenCodeGridColumn.ReadOnly = True
		Me.HiddenCodeGridColumn.Visible = False
		'
		'HiddenNameGridColumn
		'
		Me.HiddenNameGridColumn.DataPropertyName = ResourceStrings.ect(2145699461)
		Me.HiddenNameGridColumn.HeaderText = ResourceStrings.ect(2145766143)
		Me.HiddenNameGridColumn.Name = ResourceStrings.ect(2145773903)
		Me.HiddenNameGridColumn.ReadOnly = True
		Me.HiddenNameGridColumn.Visible = False
		'
		'TopPanel
		'
		Me.TopPanel.Controls.Add(Me.TitleLabel)
		Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
		Me.TopPanel.Location = New System.Drawing.Point(0, 25)
		Me.TopPanel.Name = ResourceStrings.ect(2145672171)
		Me.TopPanel.Size = New System.Drawing.Size(965, 44)
		Me.TopPanel.TabIndex = 5
		'
		'TitleLabel
		'
		Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.ect(2145777055), 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
		Me.TitleLabel.Name = ResourceStrings.ect(2145672116)
		Me.TitleLabel.Size = New System.Drawing.Size(965, 44)
		Me.TitleLabel.TabIndex = 0
		Me.TitleLabel.Text = ResourceStrings.ect(2145672116)
		Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'MainNavigator
		'
		Me.MainNavigator.AddNewItem = Nothing
		Me.MainNavigator.BindingSource = Me.BindingSource
		Me.MainNavigator.CountItem = Nothing
		Me.MainNavigator.DeleteItem = Nothing
		Me.MainNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainSaveButton, Me.MainSeparatorTwo, Me.SearchLabel, Me.SearchTextBox, Me.MainFilterButton, Me.SearchSeparator, Me.MainRefreshButton, Me.MainExportButton, Me.MainSeparatorOne, Me.MainDetailButton})
		Me.MainNavigator.Location = New System.Drawing.Point(0, 0)
		Me.MainNavigator.MoveFirstItem = Nothing
		Me.MainNavigator.MoveLastItem = Nothing
		Me.MainNavigator.MoveNextItem = Nothing
		Me.MainNavigator.MovePreviousItem = Nothing
		Me.MainNavigator.Name = ResourceStrings.ect(2145660195)
		Me.MainNavigator.PositionItem = Nothing
		Me.MainNavigator.Size = New System.Drawing.Size(965, 25)
		Me.MainNavigator.TabIndex = 0
		Me.MainNavigator.Text = ResourceStrings.ect(2145660195)
		'
		'MainSaveButton
		'
		Me.MainSaveButton.Image = CType(ImageResources.GetBitmap7(), System.Drawing.Image)
		Me.MainSaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.MainSaveButton.Name = ResourceStrings.ect(2145651107)
		Me.MainSaveButton.Size = New System.Drawing.Size(76, 22)
		Me.MainSaveButton.Text = ResourceStrings.ect(2145864611)
		'
		'MainSeparatorTwo
		'
		Me.MainSeparatorTwo.Name = ResourceStrings.ect(2145672593)
		Me.MainSeparatorTwo.Size = New System.Drawing.Size(6, 25)
		'
		'SearchLabel
		'
		Me.SearchLabel.Name = ResourceStrings.ect(2145657868)
		Me.SearchLabel.Size = New System.Drawing.Size(68, 22)
		Me.SearchLabel.Text = ResourceStrings.ect(2145864658)
		'
		'SearchTextBox
		'
		Me.SearchTextBox.Name = ResourceStrings.ect(2145906864)
		Me.SearchTextBox.Size = New System.Drawing.Size(100, 25)
		Me.SearchTextBox.ToolTipText = ResourceStrings.ect(2145864643)
		'
		'MainFilterButton
		'
		Me.MainFilterButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.MainFilterButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainFilterAllItem, Me.MainFilterSecondItem, Me.MainFilterSeparator, Me.MainFilterPositiveItem, Me.MainFilterLastItem})
		Me.MainFilterButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145657301)), System.Drawing.Image)
		Me.MainFilterButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.MainFilterButton.Name = ResourceStrings.ect(2145657326)
		Me.MainFilterButton.Size = New System.Drawing.Size(69, 22)
		Me.MainFilterButton.Text = ResourceStrings.ect(2145864458)
		'
		'MainFilterAllItem
		'
		Me.MainFilterAllItem.Name = ResourceStrings.ect(2145657144)
		Me.MainFilterAllItem.Size = New System.Drawing.Size(292, 22)
		Me.MainFilterAllItem.Text = ResourceStrings.ect(2145864453)
		'
		'MainFilterSecondItem
		'
		Me.MainFilterSecondItem.Name = ResourceStrings.ect(2145657167)
		Me.MainFilterSecondItem.Size = New System.Drawing.Size(292, 22)
		Me.MainFilterSecondItem.Text = ResourceStrings.ect(2145864488)
		'
		'MainFilterSeparator
		'
		Me.MainFilterSeparator.Name = ResourceStrings.ect(2145670017)
		Me.MainFilterSeparator.Size = New System.Drawing.Size(289, 6)
		'
		'MainFilterPositiveItem
		'
		Me.MainFilterPositiveItem.Name = ResourceStrings.ect(2145864543)
		Me.MainFilterPositiveItem.Size = New System.Drawing.Size(292, 22)
		Me.MainFilterPositiveItem.Text = ResourceStrings.ect(2145864562)
		'
		'MainFilterLastItem
		'
		Me.MainFilterLastItem.Name = ResourceStrings.ect(2145863839)
		Me.MainFilterLastItem.Size = New System.Drawing.Size(292, 22)
		Me.MainFilterLastItem.Text = ResourceStrings.ect(2145863856)
		'
		'SearchSeparator
		'
		Me.SearchSeparator.Name = ResourceStrings.ect(2145669780)
		Me.SearchSeparator.Size = New System.Drawing.Size(6, 25)
		'
		'MainRefreshButton
		'
		Me.MainRefreshButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.MainRefreshButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145652400)), System.Drawing.Image)
		Me.MainRefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.MainRefreshButton.Name = ResourceStrings.ect(2145652445)
		Me.MainRefreshButton.Size = New System.Drawing.Size(60, 22)
		Me.MainRefreshButton.Text = ResourceStrings.ect(2145863887)
		'
		'MainExportButton
		'
		Me.MainExportButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainExportFirstItem, Me.MainExportSeparatorOne, Me.MainExportSecondItem, Me.MainExportThirdItem, Me.MainExportFourthItem, Me.MainExportSeparatorTwo, Me.MainExportFifthItem})
		Me.MainExportButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145903684)), System.Drawing.Image)
		Me.MainExportButton.ImageTransparentColor = System.Drawing.Color.Black
		Me.MainExportButton.Name = ResourceStrings.ect(2145904025)
		Me.MainExportButton.Size = New System.Drawing.Size(121, 22)
		Me.MainExportButton.Text = ResourceStrings.ect(2145863934)
		'
		'MainExportFirstItem
		'
		Me.MainExportFirstItem.Image = CType(resources.GetObject(ResourceStrings.ect(2145881919)), System.Drawing.Image)
		Me.MainExportFirstItem.ImageTransparentColor = System.Drawing.Color.Black
		Me.MainExportFirstItem.Name = ResourceStrings.ect(2145904055)
		Me.MainExportFirstItem.Size = New System.Drawing.Size(232, 22)
		Me.MainExportFirstItem.Text = ResourceStrings.ect(2145672540)
		'
		'MainExportSeparatorOne
		'
		Me.MainExportSeparatorOne.Name = ResourceStrings.ect(2145659627)
		Me.MainExportSeparatorOne.Size = New System.Drawing.Size(229, 6)
		'
		'MainExportSecondItem
		'
		Me.MainExportSecondItem.Name = ResourceStrings.ect(2145669585)
		Me.MainExportSecondItem.Size = New System.Drawing.Size(232, 22)
		Me.MainExportSecondItem.Text = ResourceStrings.ect(2145863907)
		'
		'MainExportThirdItem
		'
		Me.MainExportThirdItem.Name = ResourceStrings.ect(2145669567)
		Me.MainExportThirdItem.Size = New System.Drawing.Size(232, 22)
		Me.MainExportThirdItem.Text = ResourceStrings.ect(2145888668)
		'
		'MainExportFourthItem
		'
		Me.MainExportFourthItem.Name = ResourceStrings.ect(2145652627)
		Me.MainExportFourthItem.Size = New System.Drawing.Size(232, 22)
		Me.MainExportFourthItem.Text = ResourceStrings.ect(2145888676)
		'
		'MainExportSeparatorTwo
		'
		Me.MainExportSeparatorTwo.Name = ResourceStrings.ect(2145672271)
		Me.MainExportSeparatorTwo.Size = New System.Drawing.Size(229, 6)
		'
		'MainExportFifthItem
		'
		Me.MainExportFifthItem.Name = ResourceStrings.ect(2145863690)
		Me.MainExportFifthItem.Size = New System.Drawing.Size(232, 22)
		Me.MainExportFifthItem.Text = ResourceStrings.ect(2145864822)
		'
		'MainSeparatorOne
		'
		Me.MainSeparatorOne.Name = ResourceStrings.ect(2145670445)
		Me.MainSeparatorOne.Size = New System.Drawing.Size(6, 25)
		'
		'MainDetailButton
		'
		Me.MainDetailButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145659409)), System.Drawing.Image)
		Me.MainDetailButton.ImageTransparentColor = System.Drawing.Color.Black
		Me.MainDetailButton.Name = ResourceStrings.ect(2145659441)
		Me.MainDetailButton.Size = New System.Drawing.Size(199, 22)
		Me.MainDetailButton.Text = ResourceStrings.ect(2145865111)
		'
		'DetailView
		'
		Me.DetailView.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DetailView.Location = New System.Drawing.Point(0, 25)
		Me.DetailView.Name = ResourceStrings.ect(2145863799)
		Me.DetailView.Size = New System.Drawing.Size(671, 395)
		Me.DetailView.TabIndex = 0
		'
		'DetailNavigator
		'
		Me.DetailNavigator.AddNewItem = Nothing
		Me.DetailNavigator.BindingSource = Me.BindingSource
		Me.DetailNavigator.CountItem = Nothing
		Me.DetailNavigator.DeleteItem = Nothing
		Me.DetailNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailPrintButton, Me.DetailFilterButton, Me.DetailFilterSeparator, Me.MainPrintButton})
		Me.DetailNavigator.Location = New System.Drawing.Point(0, 0)
		Me.DetailNavigator.MoveFirstItem = Nothing
		Me.DetailNavigator.MoveLastItem = Nothing
		Me.DetailNavigator.MoveNextItem = Nothing
		Me.DetailNavigator.MovePreviousItem = Nothing
		Me.DetailNavigator.Name = ResourceStrings.ect(2145904385)
		Me.DetailNavigator.PositionItem = Nothing
		Me.DetailNavigator.Size = New System.Drawing.Size(671, 25)
		Me.DetailNavigator.TabIndex = 1
		Me.DetailNavigator.Text = ResourceStrings.ect(2145904385)
		'
		'DetailPrintButton
		'
		Me.DetailPrintButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailPrintAllItem, Me.DetailPrintSeparator, Me.DetailPrintPageItem, Me.DetailPrintSummaryItem, Me.DetailPrintTotalItem})
		Me.DetailPrintButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145865128)), System.Drawing.Image)
		Me.DetailPrintButton.ImageTransparentColor = System.Drawing.Color.Black
		Me.DetailPrintButton.Name = ResourceStrings.ect(2145865165)
		Me.DetailPrintButton.Size = New System.Drawing.Size(97, 22)
		Me.DetailPrintButton.Text = ResourceStrings.ect(2145865196)
		'
		'DetailPrintAllItem
		'
		Me.DetailPrintAllItem.Image = CType(resources.GetObject(ResourceStrings.ect(2145864989)), System.Drawing.Image)
		Me.DetailPrintAllItem.ImageTransparentColor = System.Drawing.Color.Black
		Me.DetailPrintAllItem.Name = ResourceStrings.ect(2145864024)
		Me.DetailPrintAllItem.Size = New System.Drawing.Size(169, 22)
		Me.DetailPrintAllItem.Text = ResourceStrings.ect(2145672540)
		'
		'DetailPrintSeparator
		'
		Me.DetailPrintSeparator.Name = ResourceStrings.ect(2145863959)
		Me.DetailPrintSeparator.Size = New System.Drawing.Size(166, 6)
		'
		'DetailPrintPageItem
		'
		Me.DetailPrintPageItem.Name = ResourceStrings.ect(2145864006)
		Me.DetailPrintPageItem.Size = New System.Drawing.Size(169, 22)
		Me.DetailPrintPageItem.Text = ResourceStrings.ect(2145863907)
		'
		'DetailPrintSummaryItem
		'
		Me.DetailPrintSummaryItem.Name = ResourceStrings.ect(2145865021)
		Me.DetailPrintSummaryItem.Size = New System.Drawing.Size(169, 22)
		Me.DetailPrintSummaryItem.Text = ResourceStrings.ect(2145888668)
		'
		'DetailPrintTotalItem
		'
		Me.DetailPrintTotalItem.Name = ResourceStrings.ect(2145865051)
		Me.DetailPrintTotalItem.Size = New System.Drawing.Size(169, 22)
		Me.DetailPrintTotalItem.Text = ResourceStrings.ect(2145888676)
		'
		'DetailFilterButton
		'
		Me.DetailFilterButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.DetailFilterButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailFilterAllItem, Me.DetailFilterNoneItem})
		Me.DetailFilterButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145865025)), System.Drawing.Image)
		Me.DetailFilterButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.DetailFilterButton.Name = ResourceStrings.ect(2145862298)
		Me.DetailFilterButton.Size = New System.Drawing.Size(69, 22)
		Me.DetailFilterButton.Text = ResourceStrings.ect(2145657097)
		'
		'DetailFilterAllItem
		'
		Me.DetailFilterAllItem.Name = ResourceStrings.ect(2145862277)
		Me.DetailFilterAllItem.Size = New System.Drawing.Size(160, 22)
		Me.DetailFilterAllItem.Text = ResourceStrings.ect(2145862307)
		'
		'DetailFilterNoneItem
		'
		Me.DetailFilterNoneItem.Name = ResourceStrings.ect(2145862356)
		Me.DetailFilterNoneItem.Size = New System.Drawing.Size(160, 22)
		Me.DetailFilterNoneItem.Text = ResourceStrings.ect(2145862386)
		'
		'DetailFilterSeparator
		'
		Me.DetailFilterSeparator.Name = ResourceStrings.ect(2145862369)
		Me.DetailFilterSeparator.Size = New System.Drawing.Size(6, 25)
		Me.DetailFilterSeparator.Visible = False
		'
		'MainPrintButton
		'
		Me.MainPrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.MainPrintButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145650796)), System.Drawing.Image)
		Me.MainPrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.MainPrintButton.Name = ResourceStrings.ect(2145651081)
		Me.MainPrintButton.Size = New System.Drawing.Size(89, 22)
		Me.MainPrintButton.Text = ResourceStrings.ect(2145862156)
		'
		'MainForm3
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(965, 420)
		Me.Controls.Add(Me.SplitContainer)
		Me.Icon = CType(resources.GetObject(ResourceStrings.ect(2145666244)), System.Drawing.Icon)
		Me.Name = ResourceStrings.ect(2145862197)
		Me.Text = ResourceStrings.ect(2145865344)
		CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GridContextMenu.ResumeLayout(False)
		Me.SplitContainer.Panel1.ResumeLayout(False)
		Me.SplitContainer.Panel1.PerformLayout()
		Me.SplitContainer.Panel2.ResumeLayout(False)
		Me.SplitContainer.Panel2.PerformLayout()
		CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
		Me.SplitContainer.ResumeLayout(False)
		CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TopPanel.ResumeLayout(False)
		CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainNavigator.ResumeLayout(False)
		Me.MainNavigator.PerformLayout()
		CType(Me.DetailNavigator, System.ComponentModel.ISupportInitialize).EndInit()
		Me.DetailNavigator.ResumeLayout(False)
		Me.DetailNavigator.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents ReportGrid As FooterGridView
	Friend WithEvents DataSet As System.Data.DataSet
	Friend WithEvents DataTable As System.Data.DataTable
	Friend WithEvents CodeColumn As System.Data.DataColumn
	Friend WithEvents NameColumn As System.Data.DataColumn
	Friend WithEvents DebitColumn As System.Data.DataColumn
	Friend WithEvents CreditColumn As System.Data.DataColumn
	Friend WithEvents OpeningColumn As System.Data.DataColumn
	Friend WithEvents ClosingColumn As System.Data.DataColumn
	Friend WithEvents MovementColumn As System.Data.DataColumn
	Friend WithEvents NoteColumn As System.Data.DataColumn
	Friend WithEvents SortColumn As System.Data.DataColumn
	Friend WithEvents TopPanel As System.Windows.Forms.Panel
	Friend WithEvents TitleLabel As System.Windows.Forms.Label
	Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
	Friend WithEvents DetailView As ItemSummaryControl
	Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents FilterMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ResetMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CodeGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents NameGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents DebitGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents CreditGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents OpeningGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents ClosingGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents MovementGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents NoteGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents SortGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents HiddenCodeGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents HiddenNameGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents DetailNavigator As System.Windows.Forms.BindingNavigator
	Friend WithEvents DetailPrintButton As System.Windows.Forms.ToolStripDropDownButton
	Friend WithEvents DetailPrintAllItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailPrintSeparator As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents DetailPrintPageItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailPrintSummaryItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailPrintTotalItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailFilterButton As System.Windows.Forms.ToolStripDropDownButton
	Friend WithEvents DetailFilterAllItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailFilterNoneItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailFilterSeparator As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents DetailFilterFirstItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailFilterSecondItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailSortSeparator As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents DetailSortItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailSortAscItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailSortDescItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailSeparatorOne As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents DetailExtraItemOne As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailExtraItemTwo As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailExtraItemThree As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DetailSeparatorTwo As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents DetailExtraItemFour As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainNavigator As System.Windows.Forms.BindingNavigator
	Friend WithEvents MainExportButton As System.Windows.Forms.ToolStripDropDownButton
	Friend WithEvents MainExportFirstItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainExportSeparatorOne As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents MainExportSecondItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainExportThirdItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainExportFourthItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainExportSeparatorTwo As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents MainExportFifthItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainFilterButton As System.Windows.Forms.ToolStripDropDownButton
	Friend WithEvents MainFilterAllItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainFilterSecondItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainFilterSeparator As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents MainFilterPositiveItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainFilterLastItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainRefreshButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents MainSeparatorOne As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents MainPrintButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents MainSaveButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents MainSeparatorTwo As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents MainDetailButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents SearchTextBox As System.Windows.Forms.ToolStripTextBox
	Friend WithEvents SearchLabel As System.Windows.Forms.ToolStripLabel
	Friend WithEvents SearchSeparator As System.Windows.Forms.ToolStripSeparator
End Class
