<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm2))
        Me.MainNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton
        Me.PositionSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PositionBox = New System.Windows.Forms.ToolStripTextBox
        Me.CountSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton
        Me.LastSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.RecordGrid = New System.Windows.Forms.DataGridView
        Me.SelectColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SummaryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdColumn = New VoucherNoColumn()
        Me.RowNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ActionNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.NewButton = New System.Windows.Forms.ToolStripButton
        Me.DetailButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.ReportsButton = New System.Windows.Forms.ToolStripButton
        Me.ExportSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.EntryButton = New System.Windows.Forms.ToolStripButton
        Me.ExpandButton = New System.Windows.Forms.ToolStripButton
        Me.ExpandSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllButton = New System.Windows.Forms.ToolStripButton
        Me.ReportButton = New System.Windows.Forms.ToolStripButton
        Me.SettingsButton = New System.Windows.Forms.ToolStripButton
        Me.ReportSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.MoreMenuButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.ListMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ExitButton = New System.Windows.Forms.ToolStripButton
        Me.HelpButton = New System.Windows.Forms.ToolStripButton
        Me.Images = New System.Windows.Forms.ImageList(Me.components)
        Me.KeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrderColumn = New VoucherNoColumn()
        Me.LabelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtraColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtraColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StartColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EndColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtraColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OwnerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtraColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WidthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtraColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeightColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReferenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainNavigator.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainNavigator
        '
        Me.MainNavigator.AddNewItem = Nothing
        Me.MainNavigator.CountItem = Me.CountLabel
        Me.MainNavigator.DeleteItem = Nothing
        Me.MainNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.PositionSeparator, Me.PositionBox, Me.CountLabel, Me.CountSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.LastSeparator})
        Me.MainNavigator.Location = New System.Drawing.Point(0, 338)
        Me.MainNavigator.MoveFirstItem = Me.MoveFirstButton
        Me.MainNavigator.MoveLastItem = Me.MoveLastButton
        Me.MainNavigator.MoveNextItem = Me.MoveNextButton
        Me.MainNavigator.MovePreviousItem = Me.MovePreviousButton
        Me.MainNavigator.Name = ResourceStrings.ect(2145660162)
        Me.MainNavigator.PositionItem = Me.PositionBox
        Me.MainNavigator.Size = New System.Drawing.Size(1020, 25)
        Me.MainNavigator.TabIndex = 0
        Me.MainNavigator.Text = ResourceStrings.ect(2145660195)
        '
        'CountLabel
        '
        Me.CountLabel.Name = ResourceStrings.ect(2145657533)
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = ResourceStrings.ect(2145657565)
        Me.CountLabel.ToolTipText = ResourceStrings.ect(2145657550)
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145657439)), System.Drawing.Image)
        Me.MoveFirstButton.Name = ResourceStrings.ect(2145657461)
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = ResourceStrings.ect(2145657737)
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145657790)), System.Drawing.Image)
        Me.MovePreviousButton.Name = ResourceStrings.ect(2145657803)
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = ResourceStrings.ect(2145657826)
        '
        'PositionSeparator
        '
        Me.PositionSeparator.Name = ResourceStrings.ect(2145657622)
        Me.PositionSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PositionBox
        '
        Me.PositionBox.AccessibleName = ResourceStrings.ect(2145657654)
        Me.PositionBox.AutoSize = False
        Me.PositionBox.Name = ResourceStrings.ect(2145657633)
        Me.PositionBox.Size = New System.Drawing.Size(50, 23)
        Me.PositionBox.Text = ResourceStrings.ect(2145657668)
        Me.PositionBox.ToolTipText = ResourceStrings.ect(2145657724)
        '
        'CountSeparator
        '
        Me.CountSeparator.Name = ResourceStrings.ect(2145657703)
        Me.CountSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145656964)), System.Drawing.Image)
        Me.MoveNextButton.Name = ResourceStrings.ect(2145657053)
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = ResourceStrings.ect(2145657072)
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145657056)), System.Drawing.Image)
        Me.MoveLastButton.Name = ResourceStrings.ect(2145656889)
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = ResourceStrings.ect(2145656924)
        '
        'LastSeparator
        '
        Me.LastSeparator.Name = ResourceStrings.ect(2145656908)
        Me.LastSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'GridPanel
        '
        Me.GridPanel.Controls.Add(Me.RecordGrid)
        Me.GridPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPanel.Location = New System.Drawing.Point(0, 25)
        Me.GridPanel.Name = ResourceStrings.ect(2145672171)
        Me.GridPanel.Size = New System.Drawing.Size(1020, 313)
        Me.GridPanel.TabIndex = 1
        '
        'RecordGrid
        '
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelectColumn, Me.SummaryColumn, Me.IdColumn, Me.RowNumberColumn})
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.Location = New System.Drawing.Point(0, 0)
        Me.RecordGrid.Name = ResourceStrings.ect(2145666064)
        Me.RecordGrid.ReadOnly = True
        Me.RecordGrid.RowHeadersWidth = 21
        Me.RecordGrid.RowTemplate.Height = 23
        Me.RecordGrid.Size = New System.Drawing.Size(1020, 313)
        Me.RecordGrid.TabIndex = 0
        '
        'SelectColumn
        '
        Me.SelectColumn.HeaderText = ResourceStrings.ect(2145651558)
        Me.SelectColumn.Name = ResourceStrings.ect(2145650845)
        Me.SelectColumn.ReadOnly = True
        Me.SelectColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SelectColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SelectColumn.ToolTipText = ResourceStrings.ect(2145650831)
        Me.SelectColumn.Width = 55
        '
        'SummaryColumn
        '
        Me.SummaryColumn.DataPropertyName = ResourceStrings.ect(2145650858)
        Me.SummaryColumn.HeaderText = ResourceStrings.ect(2145650858)
        Me.SummaryColumn.Name = ResourceStrings.ect(2145774130)
        Me.SummaryColumn.ReadOnly = True
        '
        'IdColumn
        '
        Me.IdColumn.DataPropertyName = ResourceStrings.ect(2145658569)
        Me.IdColumn.HeaderText = ResourceStrings.ect(2145658569)
        Me.IdColumn.Name = ResourceStrings.ect(2145650853)
        Me.IdColumn.ReadOnly = True
        Me.IdColumn.SetVoucherNoEnabled(False)
        '
        'RowNumberColumn
        '
        Me.RowNumberColumn.DataPropertyName = ResourceStrings.ect(2145663521)
        Me.RowNumberColumn.HeaderText = ResourceStrings.ect(2145663521)
        Me.RowNumberColumn.Name = ResourceStrings.ect(2145774390)
        Me.RowNumberColumn.ReadOnly = True
        Me.RowNumberColumn.Width = 280
        '
        'ActionNavigator
        '
        Me.ActionNavigator.AddNewItem = Nothing
        Me.ActionNavigator.CountItem = Nothing
        Me.ActionNavigator.DeleteItem = Nothing
        Me.ActionNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewButton, Me.DetailButton, Me.DeleteButton, Me.ReportsButton, Me.ExportSeparator, Me.EntryButton, Me.ExpandButton, Me.ExpandSeparator, Me.SelectAllButton, Me.ReportButton, Me.SettingsButton, Me.ReportSeparator, Me.MoreMenuButton, Me.ExitSeparator, Me.ExitButton, Me.HelpButton})
        Me.ActionNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ActionNavigator.MoveFirstItem = Nothing
        Me.ActionNavigator.MoveLastItem = Nothing
        Me.ActionNavigator.MoveNextItem = Nothing
        Me.ActionNavigator.MovePreviousItem = Nothing
        Me.ActionNavigator.Name = ResourceStrings.ect(2145660195)
        Me.ActionNavigator.PositionItem = Nothing
        Me.ActionNavigator.Size = New System.Drawing.Size(1020, 25)
        Me.ActionNavigator.TabIndex = 2
        Me.ActionNavigator.Text = ResourceStrings.ect(2145660195)
        '
        'NewButton
        '
        Me.NewButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145650901)), System.Drawing.Image)
        Me.NewButton.Name = ResourceStrings.ect(2145650934)
        Me.NewButton.RightToLeftAutoMirrorImage = True
        Me.NewButton.Size = New System.Drawing.Size(76, 22)
        Me.NewButton.Text = ResourceStrings.ect(2145650713)
        '
        'DetailButton
        '
        Me.DetailButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145650696)), System.Drawing.Image)
        Me.DetailButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DetailButton.Name = ResourceStrings.ect(2145650741)
        Me.DetailButton.Size = New System.Drawing.Size(76, 22)
        Me.DetailButton.Text = ResourceStrings.ect(2145650780)
        Me.DetailButton.ToolTipText = ResourceStrings.ect(2145650767)
        '
        'DeleteButton
        '
        Me.DeleteButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145650796)), System.Drawing.Image)
        Me.DeleteButton.Name = ResourceStrings.ect(2145651081)
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(76, 22)
        Me.DeleteButton.Text = ResourceStrings.ect(2145651120)
        '
        'ReportsButton
        '
        Me.ReportsButton.Image = ImageResources.GetBitmap7()
        Me.ReportsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReportsButton.Name = ResourceStrings.ect(2145651107)
        Me.ReportsButton.Size = New System.Drawing.Size(76, 22)
        Me.ReportsButton.Text = ResourceStrings.ect(2145651146)
        '
        'ExportSeparator
        '
        Me.ExportSeparator.Name = ResourceStrings.ect(2145672271)
        Me.ExportSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'EntryButton
        '
        Me.EntryButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.EntryButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145651141)), System.Drawing.Image)
        Me.EntryButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EntryButton.Name = ResourceStrings.ect(2145651175)
        Me.EntryButton.Size = New System.Drawing.Size(60, 22)
        Me.EntryButton.Text = ResourceStrings.ect(2145650959)
        '
        'ExpandButton
        '
        Me.ExpandButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExpandButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145651006)), System.Drawing.Image)
        Me.ExpandButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExpandButton.Name = ResourceStrings.ect(2145651035)
        Me.ExpandButton.Size = New System.Drawing.Size(60, 22)
        Me.ExpandButton.Text = ResourceStrings.ect(2145651010)
        '
        'ExpandSeparator
        '
        Me.ExpandSeparator.Name = ResourceStrings.ect(2145670445)
        Me.ExpandSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SelectAllButton
        '
        Me.SelectAllButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SelectAllButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145651069)), System.Drawing.Image)
        Me.SelectAllButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SelectAllButton.Name = ResourceStrings.ect(2145652382)
        Me.SelectAllButton.Size = New System.Drawing.Size(60, 22)
        Me.SelectAllButton.Text = ResourceStrings.ect(2145652353)
        '
        'ReportButton
        '
        Me.ReportButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145652400)), System.Drawing.Image)
        Me.ReportButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReportButton.Name = ResourceStrings.ect(2145652445)
        Me.ReportButton.Size = New System.Drawing.Size(76, 22)
        Me.ReportButton.Text = ResourceStrings.ect(2145652420)
        '
        'SettingsButton
        '
        Me.SettingsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingsButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145652471)), System.Drawing.Image)
        Me.SettingsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SettingsButton.Name = ResourceStrings.ect(2145652240)
        Me.SettingsButton.Size = New System.Drawing.Size(60, 22)
        Me.SettingsButton.Text = ResourceStrings.ect(2145652283)
        Me.SettingsButton.Visible = False
        '
        'ReportSeparator
        '
        Me.ReportSeparator.Name = ResourceStrings.ect(2145659627)
        Me.ReportSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'MoreMenuButton
        '
        Me.MoreMenuButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListMenuItem, Me.MenuItemSeparator, Me.ExportMenuItem, Me.OptionsMenuItem})
        Me.MoreMenuButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145670579)), System.Drawing.Image)
        Me.MoreMenuButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.MoreMenuButton.Name = ResourceStrings.ect(2145670611)
        Me.MoreMenuButton.Size = New System.Drawing.Size(85, 22)
        Me.MoreMenuButton.Text = ResourceStrings.ect(2145652266)
        Me.MoreMenuButton.ToolTipText = ResourceStrings.ect(2145670649)
        '
        'ListMenuItem
        '
        Me.ListMenuItem.Name = ResourceStrings.ect(2145669585)
        Me.ListMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.ListMenuItem.Text = ResourceStrings.ect(2145652261)
        '
        'MenuItemSeparator
        '
        Me.MenuItemSeparator.Name = ResourceStrings.ect(2145670017)
        Me.MenuItemSeparator.Size = New System.Drawing.Size(278, 6)
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.Name = ResourceStrings.ect(2145669567)
        Me.ExportMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.ExportMenuItem.Text = ResourceStrings.ect(2145652290)
        '
        'OptionsMenuItem
        '
        Me.OptionsMenuItem.Name = ResourceStrings.ect(2145652627)
        Me.OptionsMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.OptionsMenuItem.Text = ResourceStrings.ect(2145652664)
        '
        'ExitSeparator
        '
        Me.ExitSeparator.Name = ResourceStrings.ect(2145669780)
        Me.ExitSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ExitButton
        '
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExitButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145652681)), System.Drawing.Image)
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitButton.Name = ResourceStrings.ect(2145652714)
        Me.ExitButton.Size = New System.Drawing.Size(52, 22)
        Me.ExitButton.Text = ResourceStrings.ect(2145652509)
        '
        'HelpButton
        '
        Me.HelpButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145659409)), System.Drawing.Image)
        Me.HelpButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpButton.Name = ResourceStrings.ect(2145659441)
        Me.HelpButton.Size = New System.Drawing.Size(211, 22)
        Me.HelpButton.Text = ResourceStrings.ect(2145652480)
        Me.HelpButton.ToolTipText = ResourceStrings.ect(2145652571)
        '
        'Images
        '
        Me.Images.ImageStream = CType(resources.GetObject(ResourceStrings.ect(2145652578)), System.Windows.Forms.ImageListStreamer)
        Me.Images.TransparentColor = System.Drawing.Color.Transparent
        Me.Images.Images.SetKeyName(0, ResourceStrings.ect(2145651846))
        Me.Images.Images.SetKeyName(1, ResourceStrings.ect(2145651895))
        '
        'KeyColumn
        '
        Me.KeyColumn.DataPropertyName = ResourceStrings.ect(2145774839)
        Me.KeyColumn.HeaderText = ResourceStrings.ect(2145774839)
        Me.KeyColumn.Name = ResourceStrings.ect(2145774665)
        '
        'OrderColumn
        '
        Me.OrderColumn.DataPropertyName = ResourceStrings.ect(2145658569)
        Me.OrderColumn.HeaderText = ResourceStrings.ect(2145658569)
        Me.OrderColumn.Name = ResourceStrings.ect(2145651930)
        Me.OrderColumn.SetVoucherNoEnabled(False)
        '
        'LabelColumn
        '
        Me.LabelColumn.DataPropertyName = ResourceStrings.ect(2145664984)
        Me.LabelColumn.HeaderText = ResourceStrings.ect(2145664984)
        Me.LabelColumn.Name = ResourceStrings.ect(2145774988)
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = ResourceStrings.ect(2145774390)
        Me.CodeColumn.HeaderText = ResourceStrings.ect(2145774390)
        Me.CodeColumn.Name = ResourceStrings.ect(2145774828)
        '
        'TitleColumn
        '
        Me.TitleColumn.DataPropertyName = ResourceStrings.ect(2145651908)
        Me.TitleColumn.HeaderText = ResourceStrings.ect(2145651908)
        Me.TitleColumn.Name = ResourceStrings.ect(2145774649)
        '
        'StatusColumn
        '
        Me.StatusColumn.DataPropertyName = ResourceStrings.ect(2145774178)
        Me.StatusColumn.HeaderText = ResourceStrings.ect(2145774178)
        Me.StatusColumn.Name = ResourceStrings.ect(2145774724)
        '
        'NoteColumn
        '
        Me.NoteColumn.DataPropertyName = ResourceStrings.ect(2145774174)
        Me.NoteColumn.HeaderText = ResourceStrings.ect(2145774174)
        Me.NoteColumn.Name = ResourceStrings.ect(2145765949)
        '
        'ExtraColumn1
        '
        Me.ExtraColumn1.DataPropertyName = ResourceStrings.ect(2145774144)
        Me.ExtraColumn1.HeaderText = ResourceStrings.ect(2145774144)
        Me.ExtraColumn1.Name = ResourceStrings.ect(2145765970)
        '
        'ExtraColumn2
        '
        Me.ExtraColumn2.DataPropertyName = ResourceStrings.ect(2145774192)
        Me.ExtraColumn2.HeaderText = ResourceStrings.ect(2145774192)
        Me.ExtraColumn2.Name = ResourceStrings.ect(2145766003)
        '
        'StartColumn
        '
        Me.StartColumn.DataPropertyName = ResourceStrings.ect(2145774450)
        Me.StartColumn.HeaderText = ResourceStrings.ect(2145774450)
        Me.StartColumn.Name = ResourceStrings.ect(2145766288)
        '
        'EndColumn
        '
        Me.EndColumn.DataPropertyName = ResourceStrings.ect(2145774441)
        Me.EndColumn.HeaderText = ResourceStrings.ect(2145774441)
        Me.EndColumn.Name = ResourceStrings.ect(2145766321)
        '
        'QuantityColumn
        '
        Me.QuantityColumn.DataPropertyName = ResourceStrings.ect(2145773722)
        Me.QuantityColumn.HeaderText = ResourceStrings.ect(2145773722)
        Me.QuantityColumn.Name = ResourceStrings.ect(2145766359)
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = ResourceStrings.ect(2145773748)
        Me.AmountColumn.HeaderText = ResourceStrings.ect(2145773748)
        Me.AmountColumn.Name = ResourceStrings.ect(2145766389)
        '
        'ExtraColumn3
        '
        Me.ExtraColumn3.DataPropertyName = ResourceStrings.ect(2145661814)
        Me.ExtraColumn3.HeaderText = ResourceStrings.ect(2145661814)
        Me.ExtraColumn3.Name = ResourceStrings.ect(2145766151)
        '
        'TypeColumn
        '
        Me.TypeColumn.DataPropertyName = ResourceStrings.ect(2145661796)
        Me.TypeColumn.HeaderText = ResourceStrings.ect(2145661796)
        Me.TypeColumn.Name = ResourceStrings.ect(2145766181)
        '
        'OwnerColumn
        '
        Me.OwnerColumn.DataPropertyName = ResourceStrings.ect(2145651957)
        Me.OwnerColumn.HeaderText = ResourceStrings.ect(2145651957)
        Me.OwnerColumn.Name = ResourceStrings.ect(2145658160)
        '
        'CountColumn
        '
        Me.CountColumn.DataPropertyName = ResourceStrings.ect(2145651739)
        Me.CountColumn.HeaderText = ResourceStrings.ect(2145651739)
        Me.CountColumn.Name = ResourceStrings.ect(2145658181)
        '
        'ExtraColumn4
        '
        Me.ExtraColumn4.DataPropertyName = ResourceStrings.ect(2145661789)
        Me.ExtraColumn4.HeaderText = ResourceStrings.ect(2145661789)
        Me.ExtraColumn4.Name = ResourceStrings.ect(2145658599)
        '
        'WidthColumn
        '
        Me.WidthColumn.DataPropertyName = ResourceStrings.ect(2145759713)
        Me.WidthColumn.HeaderText = ResourceStrings.ect(2145759713)
        Me.WidthColumn.Name = ResourceStrings.ect(2145663627)
        '
        'ExtraColumn5
        '
        Me.ExtraColumn5.DataPropertyName = ResourceStrings.ect(2145759545)
        Me.ExtraColumn5.HeaderText = ResourceStrings.ect(2145759545)
        Me.ExtraColumn5.Name = ResourceStrings.ect(2145663704)
        '
        'WeightColumn
        '
        Me.WeightColumn.DataPropertyName = ResourceStrings.ect(2145759560)
        Me.WeightColumn.HeaderText = ResourceStrings.ect(2145759560)
        Me.WeightColumn.Name = ResourceStrings.ect(2145661076)
        '
        'UnitColumn
        '
        Me.UnitColumn.DataPropertyName = ResourceStrings.ect(2145759591)
        Me.UnitColumn.HeaderText = ResourceStrings.ect(2145759591)
        Me.UnitColumn.Name = ResourceStrings.ect(2145661144)
        '
        'RateColumn
        '
        Me.RateColumn.DataPropertyName = ResourceStrings.ect(2145651725)
        Me.RateColumn.HeaderText = ResourceStrings.ect(2145651725)
        Me.RateColumn.Name = ResourceStrings.ect(2145660958)
        '
        'TotalColumn
        '
        Me.TotalColumn.DataPropertyName = ResourceStrings.ect(2145651774)
        Me.TotalColumn.HeaderText = ResourceStrings.ect(2145651774)
        Me.TotalColumn.Name = ResourceStrings.ect(2145660975)
        '
        'ReferenceColumn
        '
        Me.ReferenceColumn.DataPropertyName = ResourceStrings.ect(2145651755)
        Me.ReferenceColumn.HeaderText = ResourceStrings.ect(2145651755)
        Me.ReferenceColumn.Name = ResourceStrings.ect(2145661005)
        '
        'ValueColumn
        '
        Me.ValueColumn.DataPropertyName = ResourceStrings.ect(2145651748)
        Me.ValueColumn.HeaderText = ResourceStrings.ect(2145651748)
        Me.ValueColumn.Name = ResourceStrings.ect(2145661343)
        '
        'MainForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 363)
        Me.Controls.Add(Me.GridPanel)
        Me.Controls.Add(Me.MainNavigator)
        Me.Controls.Add(Me.ActionNavigator)
        Me.Icon = CType(resources.GetObject(ResourceStrings.ect(2145666244)), System.Drawing.Icon)
        Me.Name = ResourceStrings.ect(2145651793)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.ect(2145651778)
        CType(Me.MainNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainNavigator.ResumeLayout(False)
        Me.MainNavigator.PerformLayout()
        Me.GridPanel.ResumeLayout(False)
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionNavigator.ResumeLayout(False)
        Me.ActionNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PositionSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents CountSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LastSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents ActionNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExpandButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Images As System.Windows.Forms.ImageList
    Friend WithEvents KeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OwnerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WidthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DetailButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SelectAllButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrderColumn As VoucherNoColumn
    Friend WithEvents ExpandSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExportSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EntryButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoreMenuButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ListMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SelectColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SummaryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdColumn As VoucherNoColumn
    Friend WithEvents RowNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
