<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'Overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'محرر Windows Form يتطلب الإجراء
    'قد يتم تعديله باستخدام محرر Windows Form. 
    'لا تقم بتعديله باستخدام محرر التعليمة البرمجية.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataEntryForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.AppDataSet = New TempAccDataSet
        Me.MainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemTableAdapter = New AccountsTableAdapter12
        Me.NavigationAdapter = New TableAdapterManager
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveButton = New System.Windows.Forms.ToolStripButton
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryAdapter = New AccountTableAdapter
        Me.EntryGrid = New EntryGrid(Me.components)
        Me.CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RateAdapter = New AccountsTableAdapter3
        Me.AccountAdapter = New RecordsTableAdapter
        Me.PeriodAdapter = New AccountTableAdapter7
        Me.ProjectAdapter = New AccountTableAdapter3
        Me.UnitAdapter = New AccountsTableAdapter5
        Me.ScheduleAdapter = New AccountTableAdapter6
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.UnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.PeriodColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ProjectColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.GroupColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ScheduleColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.LookupColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.LedgerAdapter = New CalendarColumn
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RankColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BalanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LedgerComboColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.OpeningColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DebitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreditColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FlagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SortColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeightColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DurationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StartColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HoursColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FeeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CostColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SubtotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrandTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SummaryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RemarkColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AppDataSet
        '
        Me.AppDataSet.DataSetName = "acc"
        Me.AppDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainBindingSource
        '
        Me.MainBindingSource.AllowNew = True
        Me.MainBindingSource.DataMember = "trbvp"
        Me.MainBindingSource.DataSource = Me.AppDataSet
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.SetClearBeforeFill(True)
        '
        'NavigationAdapter
        '
        Me.NavigationAdapter.SetUseDataSetBackup(False)
        Me.NavigationAdapter.SetTableAdapter02(Nothing)
        Me.NavigationAdapter.SetTableAdapter01(Nothing)
        Me.NavigationAdapter.SetTableAdapter04(Nothing)
        Me.NavigationAdapter.SetTableAdapter03(Nothing)
        Me.NavigationAdapter.SetTableAdapter06(Me.ItemTableAdapter)
        Me.NavigationAdapter.SetTableAdapter05(Nothing)
        Me.NavigationAdapter.SetTableAdapter07(Nothing)
        Me.NavigationAdapter.SetTableAdapter08(Nothing)
        Me.NavigationAdapter.SetTableAdapter09(Nothing)
        Me.NavigationAdapter.SetTableAdapter10(Nothing)
        Me.NavigationAdapter.SetTableAdapter11(Nothing)
        Me.NavigationAdapter.SetTableAdapter39(Nothing)
        Me.NavigationAdapter.SetTableAdapter12(Nothing)
        Me.NavigationAdapter.SetTableAdapter13(Nothing)
        Me.NavigationAdapter.SetTableAdapter37(Nothing)
        Me.NavigationAdapter.SetTableAdapter14(Nothing)
        Me.NavigationAdapter.SetTableAdapter15(Nothing)
        Me.NavigationAdapter.SetTableAdapter17(Nothing)
        Me.NavigationAdapter.SetTableAdapter18(Nothing)
        Me.NavigationAdapter.SetTableAdapter19(Nothing)
        Me.NavigationAdapter.SetTableAdapter16(Nothing)
        Me.NavigationAdapter.SetTableAdapter20(Nothing)
        Me.NavigationAdapter.SetTableAdapter36(Nothing)
        Me.NavigationAdapter.SetTableAdapter21(Nothing)
        Me.NavigationAdapter.SetTableAdapter23(Nothing)
        Me.NavigationAdapter.SetTableAdapter24(Nothing)
        Me.NavigationAdapter.SetTableAdapter22(Nothing)
        Me.NavigationAdapter.SetTableAdapter25(Nothing)
        Me.NavigationAdapter.SetTableAdapter38(Nothing)
        Me.NavigationAdapter.SetTableAdapter28(Nothing)
        Me.NavigationAdapter.SetTableAdapter27(Nothing)
        Me.NavigationAdapter.SetTableAdapter29(Nothing)
        Me.NavigationAdapter.SetTableAdapter26(Nothing)
        Me.NavigationAdapter.SetTableAdapter30(Nothing)
        Me.NavigationAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.NavigationAdapter.SetTableAdapter31(Nothing)
        Me.NavigationAdapter.SetTableAdapter32(Nothing)
        Me.NavigationAdapter.SetTableAdapter34(Nothing)
        Me.NavigationAdapter.SetTableAdapter35(Nothing)
        Me.NavigationAdapter.SetTableAdapter33(Nothing)
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.AddButton
        Me.BindingNavigator.BindingSource = Me.MainBindingSource
        Me.BindingNavigator.CountItem = Nothing
        Me.BindingNavigator.DeleteItem = Me.DeleteButton
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Separator1, Me.AddButton, Me.DeleteButton, Me.SaveButton, Me.Separator2, Me.CountLabel})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Nothing
        Me.BindingNavigator.MoveLastItem = Nothing
        Me.BindingNavigator.MoveNextItem = Nothing
        Me.BindingNavigator.MovePreviousItem = Nothing
        Me.BindingNavigator.Name = "BindingNavigator1"
        Me.BindingNavigator.PositionItem = Nothing
        Me.BindingNavigator.Size = New System.Drawing.Size(725, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'AddButton
        '
        Me.AddButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddButton.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.AddButton.Name = "BindingNavigatorAddNewItem"
        Me.AddButton.RightToLeftAutoMirrorImage = True
        Me.AddButton.Size = New System.Drawing.Size(23, 22)
        Me.AddButton.Text = "Add new"
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "BindingNavigatorDeleteItem"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton.Text = "Delete"
        '
        'Separator1
        '
        Me.Separator1.Name = "ToolStripSeparator1"
        Me.Separator1.Size = New System.Drawing.Size(6, 25)
        '
        'SaveButton
        '
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "BindingNavigatorSaveItem"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "Save Data"
        '
        'Separator2
        '
        Me.Separator2.Name = "ToolStripSeparator2"
        Me.Separator2.Size = New System.Drawing.Size(6, 25)
        '
        'CountLabel
        '
        Me.CountLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CountLabel.Name = "ToolStripLabel1"
        Me.CountLabel.Size = New System.Drawing.Size(260, 22)
        Me.CountLabel.Text = "‫م‬خطط اداء مهني للمعلمين لمراقبة الاداء من قبل المدير"
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = ResourceStrings.GetString(2145904259)
        Me.GridBindingSource.DataSource = Me.AppDataSet
        '
        'CategoryAdapter
        '
        Me.CategoryAdapter.SetClearBeforeFill(True)
        '
        'EntryGrid
        '
        Me.EntryGrid.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.EntryGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.EntryGrid.AutoGenerateColumns = False
        Me.EntryGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EntryGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.EntryGrid.ColumnHeadersHeight = 30
        Me.EntryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateColumn, Me.QuantityColumn, Me.RateColumn, Me.TotalColumn, Me.CategoryColumn, Me.UnitColumn, Me.NoteColumn, Me.AccountColumn, Me.PeriodColumn, Me.ProjectColumn, Me.GroupColumn, Me.ScheduleColumn, Me.LookupColumn, Me.LedgerAdapter, Me.AmountColumn, Me.RankColumn, Me.BalanceColumn, Me.LedgerComboColumn, Me.OpeningColumn, Me.DebitColumn, Me.CreditColumn, Me.FlagColumn, Me.SortColumn, Me.StatusColumn, Me.WeightColumn, Me.DurationColumn, Me.StartColumn, Me.PriceColumn, Me.HoursColumn, Me.FeeColumn, Me.TaxColumn, Me.CostColumn, Me.SubtotalColumn, Me.GrandTotalColumn, Me.SummaryColumn, Me.RemarkColumn})
        Me.EntryGrid.DataSource = Me.MainBindingSource
        Me.EntryGrid.SetAutoNumber(True)
        Me.EntryGrid.SetFooterLocked(True)
        Me.EntryGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EntryGrid.EnableHeadersVisualStyles = False
        Me.EntryGrid.SetMergeHeaders(False)
        Me.EntryGrid.SetEnterTabs(True)
        Me.EntryGrid.SetAllowSort(True)
        Me.EntryGrid.Location = New System.Drawing.Point(0, 25)
        Me.EntryGrid.SetMergeHeaderColor(System.Drawing.SystemColors.Control)
        Me.EntryGrid.MergeColumnNames = CType(resources.GetObject("MyDataGridView.MergeColumnNames"), System.Collections.Generic.List(Of String))
        Me.EntryGrid.Name = "MyDataGridView"
        Me.EntryGrid.SetCopyEnabled(True)
        Me.EntryGrid.SetPasteEnabled(True)
        Me.EntryGrid.RowTemplate.Height = 23
        Me.EntryGrid.Size = New System.Drawing.Size(725, 236)
        Me.EntryGrid.SetSearchTerms(New String() {ResourceStrings.GetString(2145892025), ResourceStrings.GetString(2145763575), ResourceStrings.GetString(2145694176), ResourceStrings.GetString(2145890679), ResourceStrings.GetString(2145763507), ResourceStrings.GetString(2145773722), ResourceStrings.GetString(2145890659), ResourceStrings.GetString(2145763490), ResourceStrings.GetString(2145773748), ResourceStrings.GetString(2145890778), ResourceStrings.GetString(2145763538), ResourceStrings.GetString(2145892788), ResourceStrings.GetString(2145890810), ResourceStrings.GetString(2145763520), ResourceStrings.GetString(2145892772), ResourceStrings.GetString(2145892021), ResourceStrings.GetString(2145763459), ResourceStrings.GetString(2145673564)})
        Me.EntryGrid.SetFooterColor(System.Drawing.Color.Empty)
        Me.EntryGrid.SetFooterGap(0)
        Me.EntryGrid.SetFooterVisible(True)
        Me.EntryGrid.SetTitle(Nothing)
        Me.EntryGrid.SetAutoHide(False)
        Me.EntryGrid.TabIndex = 1
        '
        'CategoryBindingSource
        '
        Me.CategoryBindingSource.DataMember = ResourceStrings.GetString(2145904330)
        Me.CategoryBindingSource.DataSource = Me.AppDataSet
        '
        'RateBindingSource
        '
        Me.RateBindingSource.DataMember = ResourceStrings.GetString(2145886147)
        Me.RateBindingSource.DataSource = Me.AppDataSet
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = ResourceStrings.GetString(2145904293)
        Me.AccountBindingSource.DataSource = Me.AppDataSet
        '
        'PeriodBindingSource
        '
        Me.PeriodBindingSource.DataMember = ResourceStrings.GetString(2145886193)
        Me.PeriodBindingSource.DataSource = Me.AppDataSet
        '
        'GroupBindingSource
        '
        Me.GroupBindingSource.DataMember = ResourceStrings.GetString(2145904377)
        Me.GroupBindingSource.DataSource = Me.AppDataSet
        '
        'UnitBindingSource
        '
        Me.UnitBindingSource.DataMember = ResourceStrings.GetString(2145904373)
        Me.UnitBindingSource.DataSource = Me.AppDataSet
        '
        'RateAdapter
        '
        Me.RateAdapter.SetClearBeforeFill(True)
        '
        'AccountAdapter
        '
        Me.AccountAdapter.SetClearBeforeFill(True)
        '
        'PeriodAdapter
        '
        Me.PeriodAdapter.SetClearBeforeFill(True)
        '
        'ProjectAdapter
        '
        Me.ProjectAdapter.SetClearBeforeFill(True)
        '
        'UnitAdapter
        '
        Me.UnitAdapter.SetClearBeforeFill(True)
        '
        'ScheduleAdapter
        '
        Me.ScheduleAdapter.SetClearBeforeFill(True)
        '
        'DateColumn
        '
        Me.DateColumn.DataPropertyName = ResourceStrings.GetString(2145774839)
        Me.DateColumn.HeaderText = ResourceStrings.GetString(2145774839)
        Me.DateColumn.Name = ResourceStrings.GetString(2145774839)
        Me.DateColumn.Visible = False
        '
        'QuantityColumn
        '
        Me.QuantityColumn.DataPropertyName = ResourceStrings.GetString(2145702880)
        Me.QuantityColumn.HeaderText = ResourceStrings.GetString(2145886183)
        Me.QuantityColumn.Name = ResourceStrings.GetString(2145702880)
        Me.QuantityColumn.ReadOnly = True
        Me.QuantityColumn.Visible = False
        '
        'RateColumn
        '
        Me.RateColumn.DataPropertyName = ResourceStrings.GetString(2145656286)
        Me.RateColumn.HeaderText = ResourceStrings.GetString(2145885974)
        Me.RateColumn.Name = ResourceStrings.GetString(2145656286)
        Me.RateColumn.ReadOnly = True
        Me.RateColumn.Visible = False
        '
        'TotalColumn
        '
        Me.TotalColumn.DataPropertyName = ResourceStrings.GetString(2145908236)
        Me.TotalColumn.HeaderText = ResourceStrings.GetString(2145908286)
        Me.TotalColumn.Name = ResourceStrings.GetString(2145908236)
        '
        'CategoryColumn
        '
        Me.CategoryColumn.DataPropertyName = ResourceStrings.GetString(2145907843)
        Me.CategoryColumn.DataSource = Me.CategoryBindingSource
        Me.CategoryColumn.DisplayMember = ResourceStrings.GetString(2145650264)
        Me.CategoryColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.CategoryColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CategoryColumn.HeaderText = ResourceStrings.GetString(2145885953)
        Me.CategoryColumn.Name = ResourceStrings.GetString(2145907843)
        Me.CategoryColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoryColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CategoryColumn.ValueMember = ResourceStrings.GetString(2145907177)
        Me.CategoryColumn.Width = 120
        '
        'UnitColumn
        '
        Me.UnitColumn.DataPropertyName = ResourceStrings.GetString(2145891977)
        Me.UnitColumn.HeaderText = ResourceStrings.GetString(2145886004)
        Me.UnitColumn.Name = ResourceStrings.GetString(2145891977)
        '
        'NoteColumn
        '
        Me.NoteColumn.DataPropertyName = ResourceStrings.GetString(2145773845)
        Me.NoteColumn.HeaderText = ResourceStrings.GetString(2145885991)
        Me.NoteColumn.Name = ResourceStrings.GetString(2145773845)
        Me.NoteColumn.ReadOnly = True
        Me.NoteColumn.Visible = False
        '
        'AccountColumn
        '
        Me.AccountColumn.DataPropertyName = ResourceStrings.GetString(2145908307)
        Me.AccountColumn.DataSource = Me.RateBindingSource
        Me.AccountColumn.DisplayMember = ResourceStrings.GetString(2145699080)
        Me.AccountColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.AccountColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccountColumn.HeaderText = ResourceStrings.GetString(2145908289)
        Me.AccountColumn.Name = ResourceStrings.GetString(2145908307)
        Me.AccountColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AccountColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AccountColumn.ValueMember = ResourceStrings.GetString(2145699099)
        Me.AccountColumn.Width = 80
        '
        'PeriodColumn
        '
        Me.PeriodColumn.DataPropertyName = ResourceStrings.GetString(2145907860)
        Me.PeriodColumn.DataSource = Me.AccountBindingSource
        DataGridViewCellStyle2.Format = ResourceStrings.GetString(2145908576)
        Me.PeriodColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PeriodColumn.DisplayMember = ResourceStrings.GetString(2145650218)
        Me.PeriodColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.PeriodColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PeriodColumn.HeaderText = ResourceStrings.GetString(2145886038)
        Me.PeriodColumn.Name = ResourceStrings.GetString(2145907860)
        Me.PeriodColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PeriodColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PeriodColumn.ValueMember = ResourceStrings.GetString(2145907153)
        Me.PeriodColumn.Visible = False
        '
        'ProjectColumn
        '
        Me.ProjectColumn.DataPropertyName = ResourceStrings.GetString(2145908336)
        Me.ProjectColumn.DataSource = Me.PeriodBindingSource
        Me.ProjectColumn.DisplayMember = ResourceStrings.GetString(2145699288)
        Me.ProjectColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ProjectColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProjectColumn.HeaderText = ResourceStrings.GetString(2145908321)
        Me.ProjectColumn.Name = ResourceStrings.GetString(2145908336)
        Me.ProjectColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProjectColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ProjectColumn.ValueMember = ResourceStrings.GetString(2145699242)
        Me.ProjectColumn.Width = 80
        '
        'GroupColumn
        '
        Me.GroupColumn.DataPropertyName = ResourceStrings.GetString(2145907884)
        Me.GroupColumn.DataSource = Me.GroupBindingSource
        Me.GroupColumn.DisplayMember = ResourceStrings.GetString(2145650252)
        Me.GroupColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.GroupColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupColumn.HeaderText = ResourceStrings.GetString(2145907934)
        Me.GroupColumn.Name = ResourceStrings.GetString(2145907884)
        Me.GroupColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GroupColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GroupColumn.ValueMember = ResourceStrings.GetString(2145906944)
        Me.GroupColumn.Visible = False
        Me.GroupColumn.Width = 80
        '
        'ScheduleColumn
        '
        Me.ScheduleColumn.DataPropertyName = ResourceStrings.GetString(2145907913)
        Me.ScheduleColumn.DataSource = Me.UnitBindingSource
        Me.ScheduleColumn.DisplayMember = ResourceStrings.GetString(2145771844)
        Me.ScheduleColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ScheduleColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScheduleColumn.HeaderText = ResourceStrings.GetString(2145907963)
        Me.ScheduleColumn.Name = ResourceStrings.GetString(2145907913)
        Me.ScheduleColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ScheduleColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ScheduleColumn.ValueMember = ResourceStrings.GetString(2145906977)
        Me.ScheduleColumn.Visible = False
        Me.ScheduleColumn.Width = 80
        '
        'LookupColumn
        '
        Me.LookupColumn.DataPropertyName = ResourceStrings.GetString(2145773796)
        Me.LookupColumn.DataSource = Me.LookupBindingSource
        Me.LookupColumn.HeaderText = ResourceStrings.GetString(2145907780)
        Me.LookupColumn.Name = ResourceStrings.GetString(2145773796)
        Me.LookupColumn.Visible = False
        '
        'LedgerAdapter
        '
        Me.LedgerAdapter.DataPropertyName = ResourceStrings.GetString(2145891999)
        Me.LedgerAdapter.HeaderText = ResourceStrings.GetString(2145886017)
        Me.LedgerAdapter.Name = ResourceStrings.GetString(2145891999)
        Me.LedgerAdapter.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LedgerAdapter.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LedgerAdapter.Visible = False
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = ResourceStrings.GetString(2145892025)
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AmountColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AmountColumn.HeaderText = ResourceStrings.GetString(2145908546)
        Me.AmountColumn.Name = ResourceStrings.GetString(2145892025)
        Me.AmountColumn.Width = 80
        '
        'RankColumn
        '
        Me.RankColumn.DataPropertyName = ResourceStrings.GetString(2145908601)
        Me.RankColumn.HeaderText = ResourceStrings.GetString(2145908597)
        Me.RankColumn.Name = ResourceStrings.GetString(2145908601)
        Me.RankColumn.Width = 30
        '
        'BalanceColumn
        '
        Me.BalanceColumn.DataPropertyName = ResourceStrings.GetString(2145774441)
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = ResourceStrings.GetString(2145886064)
        DataGridViewCellStyle4.NullValue = Nothing
        Me.BalanceColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.BalanceColumn.HeaderText = ResourceStrings.GetString(2145907865)
        Me.BalanceColumn.Name = ResourceStrings.GetString(2145774441)
        Me.BalanceColumn.Width = 60
        '
        'LedgerComboColumn
        '
        Me.LedgerComboColumn.DataPropertyName = ResourceStrings.GetString(2145774493)
        Me.LedgerComboColumn.DataSource = Me.GridBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LedgerComboColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.LedgerComboColumn.DisplayMember = ResourceStrings.GetString(2145699173)
        Me.LedgerComboColumn.DisplayStyleForCurrentCellOnly = True
        Me.LedgerComboColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LedgerComboColumn.HeaderText = ResourceStrings.GetString(2145902787)
        Me.LedgerComboColumn.Name = ResourceStrings.GetString(2145774493)
        Me.LedgerComboColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LedgerComboColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LedgerComboColumn.ValueMember = ResourceStrings.GetString(2145699173)
        Me.LedgerComboColumn.Width = 60
        '
        'OpeningColumn
        '
        Me.OpeningColumn.DataPropertyName = ResourceStrings.GetString(2145774144)
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OpeningColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.OpeningColumn.HeaderText = ResourceStrings.GetString(2145902819)
        Me.OpeningColumn.Name = ResourceStrings.GetString(2145774144)
        Me.OpeningColumn.ReadOnly = True
        Me.OpeningColumn.Width = 60
        '
        'DebitColumn
        '
        Me.DebitColumn.DataPropertyName = ResourceStrings.GetString(2145763575)
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = ResourceStrings.GetString(2145908576)
        Me.DebitColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DebitColumn.HeaderText = ResourceStrings.GetString(2145886057)
        Me.DebitColumn.Name = ResourceStrings.GetString(2145763575)
        '
        'CreditColumn
        '
        Me.CreditColumn.DataPropertyName = ResourceStrings.GetString(2145694176)
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = ResourceStrings.GetString(2145908576)
        Me.CreditColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CreditColumn.HeaderText = ResourceStrings.GetString(2145649202)
        Me.CreditColumn.Name = ResourceStrings.GetString(2145694176)
        Me.CreditColumn.ReadOnly = True
        Me.CreditColumn.Width = 80
        '
        'FlagColumn
        '
        Me.FlagColumn.DataPropertyName = ResourceStrings.GetString(2145890679)
        Me.FlagColumn.HeaderText = ResourceStrings.GetString(2145885336)
        Me.FlagColumn.Name = ResourceStrings.GetString(2145890679)
        Me.FlagColumn.Visible = False
        '
        'SortColumn
        '
        Me.SortColumn.DataPropertyName = ResourceStrings.GetString(2145763507)
        Me.SortColumn.HeaderText = ResourceStrings.GetString(2145885327)
        Me.SortColumn.Name = ResourceStrings.GetString(2145763507)
        Me.SortColumn.Visible = False
        '
        'StatusColumn
        '
        Me.StatusColumn.DataPropertyName = ResourceStrings.GetString(2145773722)
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StatusColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.StatusColumn.HeaderText = ResourceStrings.GetString(2145885366)
        Me.StatusColumn.Name = ResourceStrings.GetString(2145773722)
        Me.StatusColumn.Visible = False
        '
        'WeightColumn
        '
        Me.WeightColumn.DataPropertyName = ResourceStrings.GetString(2145890659)
        Me.WeightColumn.HeaderText = ResourceStrings.GetString(2145885349)
        Me.WeightColumn.Name = ResourceStrings.GetString(2145890659)
        Me.WeightColumn.Visible = False
        '
        'DurationColumn
        '
        Me.DurationColumn.DataPropertyName = ResourceStrings.GetString(2145763490)
        Me.DurationColumn.HeaderText = ResourceStrings.GetString(2145885384)
        Me.DurationColumn.Name = ResourceStrings.GetString(2145763490)
        Me.DurationColumn.Visible = False
        '
        'StartColumn
        '
        Me.StartColumn.DataPropertyName = ResourceStrings.GetString(2145773748)
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.StartColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.StartColumn.HeaderText = ResourceStrings.GetString(2145885427)
        Me.StartColumn.Name = ResourceStrings.GetString(2145773748)
        Me.StartColumn.Visible = False
        '
        'PriceColumn
        '
        Me.PriceColumn.DataPropertyName = ResourceStrings.GetString(2145890778)
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PriceColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.PriceColumn.HeaderText = ResourceStrings.GetString(2145908546)
        Me.PriceColumn.Name = ResourceStrings.GetString(2145890778)
        '
        'HoursColumn
        '
        Me.HoursColumn.DataPropertyName = ResourceStrings.GetString(2145763538)
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = ResourceStrings.GetString(2145908576)
        Me.HoursColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.HoursColumn.HeaderText = ResourceStrings.GetString(2145886057)
        Me.HoursColumn.Name = ResourceStrings.GetString(2145763538)
        '
        'FeeColumn
        '
        Me.FeeColumn.DataPropertyName = ResourceStrings.GetString(2145892788)
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = ResourceStrings.GetString(2145908576)
        Me.FeeColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.FeeColumn.HeaderText = ResourceStrings.GetString(2145649202)
        Me.FeeColumn.Name = ResourceStrings.GetString(2145892788)
        '
        'TaxColumn
        '
        Me.TaxColumn.DataPropertyName = ResourceStrings.GetString(2145890810)
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TaxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.TaxColumn.HeaderText = ResourceStrings.GetString(2145908546)
        Me.TaxColumn.Name = ResourceStrings.GetString(2145890810)
        '
        'CostColumn
        '
        Me.CostColumn.DataPropertyName = ResourceStrings.GetString(2145763520)
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = ResourceStrings.GetString(2145908576)
        Me.CostColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.CostColumn.HeaderText = ResourceStrings.GetString(2145886057)
        Me.CostColumn.Name = ResourceStrings.GetString(2145763520)
        '
        'SubtotalColumn
        '
        Me.SubtotalColumn.DataPropertyName = ResourceStrings.GetString(2145892772)
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = ResourceStrings.GetString(2145908576)
        Me.SubtotalColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.SubtotalColumn.HeaderText = ResourceStrings.GetString(2145649202)
        Me.SubtotalColumn.Name = ResourceStrings.GetString(2145892772)
        '
        'GrandTotalColumn
        '
        Me.GrandTotalColumn.DataPropertyName = ResourceStrings.GetString(2145892021)
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.GrandTotalColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.GrandTotalColumn.HeaderText = ResourceStrings.GetString(2145908546)
        Me.GrandTotalColumn.Name = ResourceStrings.GetString(2145892021)
        Me.GrandTotalColumn.ReadOnly = True
        '
        'SummaryColumn
        '
        Me.SummaryColumn.DataPropertyName = ResourceStrings.GetString(2145763459)
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = ResourceStrings.GetString(2145908576)
        Me.SummaryColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.SummaryColumn.HeaderText = ResourceStrings.GetString(2145886057)
        Me.SummaryColumn.Name = ResourceStrings.GetString(2145763459)
        Me.SummaryColumn.ReadOnly = True
        '
        'RemarkColumn
        '
        Me.RemarkColumn.DataPropertyName = ResourceStrings.GetString(2145673564)
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = ResourceStrings.GetString(2145908576)
        Me.RemarkColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.RemarkColumn.HeaderText = ResourceStrings.GetString(2145649202)
        Me.RemarkColumn.Name = ResourceStrings.GetString(2145673564)
        Me.RemarkColumn.ReadOnly = True
        '
        'DataEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 261)
        Me.Controls.Add(Me.EntryGrid)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "hbvp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "خطة الاداء المهني"
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpareColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AppDataSet As TempAccDataSet
    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemTableAdapter As AccountsTableAdapter12
    Friend WithEvents NavigationAdapter As TableAdapterManager
    Friend WithEvents BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EntryGrid As EntryGrid
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoryAdapter As AccountTableAdapter
    Friend WithEvents CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RateAdapter As AccountsTableAdapter3
    Friend WithEvents RateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountAdapter As RecordsTableAdapter
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodAdapter As AccountTableAdapter7
    Friend WithEvents PeriodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectAdapter As AccountTableAdapter3
    Friend WithEvents GroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitAdapter As AccountsTableAdapter5
    Friend WithEvents UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScheduleAdapter As AccountTableAdapter6
    Friend WithEvents LookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents UnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PeriodColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ProjectColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents GroupColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ScheduleColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LookupColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LedgerAdapter As CalendarColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RankColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents OpeningColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SortColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HoursColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrandTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemarkColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
