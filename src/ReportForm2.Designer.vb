<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm2
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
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

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportForm2))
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
    Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.SourceBinding = New System.Windows.Forms.BindingSource(Me.components)
    Me.LocalData = New System.Data.DataSet()
    Me.ItemsTable = New System.Data.DataTable()
    Me.PrimaryKeyColumn = New System.Data.DataColumn()
    Me.NumberColumn = New System.Data.DataColumn()
    Me.AmountColumnA = New System.Data.DataColumn()
    Me.AmountColumnB = New System.Data.DataColumn()
    Me.AmountColumnC = New System.Data.DataColumn()
    Me.AmountColumnD = New System.Data.DataColumn()
    Me.TextColumnA = New System.Data.DataColumn()
    Me.TextColumnB = New System.Data.DataColumn()
    Me.RemarksColumn = New System.Data.DataColumn()
    Me.SplitView = New System.Windows.Forms.SplitContainer()
    Me.ResultGrid = New EntryGrid(Me.components)
    Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RecordIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.StateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.SubtotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.TaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.HiddenAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.PriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DiscountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.PercentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.FlagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.GradeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.UnitsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RatingColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.RateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.MarkColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ShortCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.GroupColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.WeightColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.HitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ScoreColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.LastValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.HeaderLabel = New System.Windows.Forms.Label()
    Me.TopNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
    Me.SettingsButton = New System.Windows.Forms.ToolStripButton()
    Me.PrintButton = New System.Windows.Forms.ToolStripButton()
    Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
    Me.FilterLabel = New System.Windows.Forms.ToolStripLabel()
    Me.FilterBox = New System.Windows.Forms.ToolStripTextBox()
    Me.TopSeparator = New System.Windows.Forms.ToolStripSeparator()
    Me.ToolbarButton = New System.Windows.Forms.ToolStripButton()
    Me.SummaryGrid = New DetailDataGrid(Me.components)
    Me.DetailIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailKeyColumn = New VoucherNoColumn()
    Me.DetailNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailAmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailTaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailRateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailUnitsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailFlagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailGradeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailScoreColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DetailExtraColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.FooterLabel = New System.Windows.Forms.Label()
    Me.BottomNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
    Me.PrintDetailButton = New System.Windows.Forms.ToolStripButton()
    Me.BackButton = New System.Windows.Forms.ToolStripButton()
    CType(Me.SourceBinding, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LocalData, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ItemsTable, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SplitView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SplitView.Panel1.SuspendLayout()
    Me.SplitView.Panel2.SuspendLayout()
    Me.SplitView.SuspendLayout()
    CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TopNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TopNavigator.SuspendLayout()
    CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BottomNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.BottomNavigator.SuspendLayout()
    Me.SuspendLayout()
    '
    'LocalData
    '
    Me.LocalData.DataSetName = ResourceStrings.ect(2145657961)
    Me.LocalData.Tables.AddRange(New System.Data.DataTable() {Me.ItemsTable})
    '
    'ItemsTable
    '
    Me.ItemsTable.Columns.AddRange(New System.Data.DataColumn() {Me.PrimaryKeyColumn, Me.NumberColumn, Me.AmountColumnA, Me.AmountColumnB, Me.AmountColumnC, Me.AmountColumnD, Me.TextColumnA, Me.TextColumnB, Me.RemarksColumn})
    Me.ItemsTable.TableName = ResourceStrings.ect(2145666601)
    '
    'PrimaryKeyColumn
    '
    Me.PrimaryKeyColumn.ColumnName = ResourceStrings.ect(2145777065)
    '
    'NumberColumn
    '
    Me.NumberColumn.ColumnName = ResourceStrings.ect(2145777100)
    '
    'AmountColumnA
    '
    Me.AmountColumnA.ColumnName = ResourceStrings.ect(2145777142)
    Me.AmountColumnA.DataType = GetType(Decimal)
    '
    'AmountColumnB
    '
    Me.AmountColumnB.ColumnName = ResourceStrings.ect(2145776920)
    Me.AmountColumnB.DataType = GetType(Decimal)
    '
    'AmountColumnC
    '
    Me.AmountColumnC.ColumnName = ResourceStrings.ect(2145776959)
    Me.AmountColumnC.DataType = GetType(Decimal)
    '
    'AmountColumnD
    '
    Me.AmountColumnD.ColumnName = ResourceStrings.ect(2145776978)
    Me.AmountColumnD.DataType = GetType(Decimal)
    '
    'TextColumnA
    '
    Me.TextColumnA.ColumnName = ResourceStrings.ect(2145776964)
    '
    'TextColumnB
    '
    Me.TextColumnB.ColumnName = ResourceStrings.ect(2145777006)
    '
    'RemarksColumn
    '
    Me.RemarksColumn.ColumnName = ResourceStrings.ect(2145766029)
    '
    'SplitView
    '
    Me.SplitView.BackColor = System.Drawing.SystemColors.Control
    Me.SplitView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitView.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
    Me.SplitView.Location = New System.Drawing.Point(0, 0)
    Me.SplitView.Name = ResourceStrings.ect(2145658335)
    '
    'SplitView.Panel1
    '
    Me.SplitView.Panel1.Controls.Add(Me.ResultGrid)
    Me.SplitView.Panel1.Controls.Add(Me.HeaderLabel)
    Me.SplitView.Panel1.Controls.Add(Me.TopNavigator)
    '
    'SplitView.Panel2
    '
    Me.SplitView.Panel2.Controls.Add(Me.SummaryGrid)
    Me.SplitView.Panel2.Controls.Add(Me.FooterLabel)
    Me.SplitView.Panel2.Controls.Add(Me.BottomNavigator)
    Me.SplitView.Panel2Collapsed = True
    Me.SplitView.Size = New System.Drawing.Size(866, 420)
    Me.SplitView.SplitterDistance = 564
    Me.SplitView.TabIndex = 6
    '
    'ResultGrid
    '
    Me.ResultGrid.AllowUserToAddRows = False
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
    Me.ResultGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.ResultGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.ResultGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
    Me.ResultGrid.ColumnHeadersHeight = 35
    Me.ResultGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    Me.ResultGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameColumn, Me.RecordIdColumn, Me.CodeColumn, Me.DateColumn, Me.StateColumn, Me.QuantityColumn, Me.TotalColumn, Me.SubtotalColumn, Me.TaxColumn, Me.HiddenAmountColumn, Me.AmountColumn, Me.PriceColumn, Me.DiscountColumn, Me.PercentColumn, Me.FlagColumn, Me.GradeColumn, Me.ValueColumn, Me.UnitsColumn, Me.RatingColumn, Me.DueColumn, Me.RateColumn, Me.MarkColumn, Me.ShortCodeColumn, Me.GroupColumn, Me.WeightColumn, Me.HitColumn, Me.ScoreColumn, Me.LastValueColumn})
    Me.ResultGrid.SetAutoNumber(False)
    Me.ResultGrid.SetFooterLocked(False)
    Me.ResultGrid.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ResultGrid.EnableHeadersVisualStyles = False
    Me.ResultGrid.SetMergeHeaders(False)
    Me.ResultGrid.SetEnterTabs(False)
    Me.ResultGrid.SetAllowSort(False)
    Me.ResultGrid.Location = New System.Drawing.Point(0, 69)
    Me.ResultGrid.SetMergeHeaderColor(System.Drawing.SystemColors.Control)
    Me.ResultGrid.MergeColumnNames = CType(resources.GetObject(ResourceStrings.ect(2145846569)), System.Collections.Generic.List(Of String))
    Me.ResultGrid.Name = ResourceStrings.ect(2145910340)
    Me.ResultGrid.SetCopyEnabled(True)
    Me.ResultGrid.SetPasteEnabled(False)
    Me.ResultGrid.ReadOnly = True
    Me.ResultGrid.RowTemplate.Height = 23
    Me.ResultGrid.SetScrollBarMode(System.Windows.Forms.ScrollBars.Vertical)
    Me.ResultGrid.Size = New System.Drawing.Size(866, 351)
    Me.ResultGrid.SetSearchTerms(New String() {ResourceStrings.ect(2145846592), ResourceStrings.ect(2145846653), ResourceStrings.ect(2145846636), ResourceStrings.ect(2145852057), ResourceStrings.ect(2145852043), ResourceStrings.ect(2145852091), ResourceStrings.ect(2145852085), ResourceStrings.ect(2145852071), ResourceStrings.ect(2145852119), ResourceStrings.ect(2145852097), ResourceStrings.ect(2145852146), ResourceStrings.ect(2145852141)})
    Me.ResultGrid.SetFooterColor(System.Drawing.Color.Empty)
    Me.ResultGrid.SetFooterGap(0)
    Me.ResultGrid.SetFooterVisible(True)
    Me.ResultGrid.SetTitle(Nothing)
    Me.ResultGrid.SetAutoHide(False)
    Me.ResultGrid.TabIndex = 5
    '
    'NameColumn
    '
    Me.NameColumn.DataPropertyName = ResourceStrings.ect(2145774702)
    Me.NameColumn.HeaderText = ResourceStrings.ect(2145774686)
    Me.NameColumn.Name = ResourceStrings.ect(2145851934)
    Me.NameColumn.ReadOnly = True
    Me.NameColumn.Width = 200
    '
    'RecordIdColumn
    '
    Me.RecordIdColumn.DataPropertyName = ResourceStrings.ect(2145774178)
    Me.RecordIdColumn.HeaderText = ResourceStrings.ect(2145663580)
    Me.RecordIdColumn.Name = ResourceStrings.ect(2145851904)
    Me.RecordIdColumn.ReadOnly = True
    Me.RecordIdColumn.Visible = False
    '
    'CodeColumn
    '
    Me.CodeColumn.DataPropertyName = ResourceStrings.ect(2145774493)
    Me.CodeColumn.HeaderText = ResourceStrings.ect(2145902787)
    Me.CodeColumn.Name = ResourceStrings.ect(2145851959)
    Me.CodeColumn.ReadOnly = True
    Me.CodeColumn.Width = 40
    '
    'DateColumn
    '
    Me.DateColumn.DataPropertyName = ResourceStrings.ect(2145773584)
    DataGridViewCellStyle2.Format = ResourceStrings.ect(2145775393)
    DataGridViewCellStyle2.NullValue = Nothing
    Me.DateColumn.DefaultCellStyle = DataGridViewCellStyle2
    Me.DateColumn.HeaderText = ResourceStrings.ect(2145907780)
    Me.DateColumn.Name = ResourceStrings.ect(2145851942)
    Me.DateColumn.ReadOnly = True
    Me.DateColumn.Visible = False
    '
    'StateColumn
    '
    Me.StateColumn.DataPropertyName = ResourceStrings.ect(2145650218)
    Me.StateColumn.HeaderText = ResourceStrings.ect(2145846421)
    Me.StateColumn.Name = ResourceStrings.ect(2145851969)
    Me.StateColumn.ReadOnly = True
    '
    'QuantityColumn
    '
    Me.QuantityColumn.DataPropertyName = ResourceStrings.ect(2145907860)
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle3.Format = ResourceStrings.ect(2145881529)
    DataGridViewCellStyle3.NullValue = ResourceStrings.ect(2145657668)
    Me.QuantityColumn.DefaultCellStyle = DataGridViewCellStyle3
    Me.QuantityColumn.HeaderText = ResourceStrings.ect(2145886038)
    Me.QuantityColumn.Name = ResourceStrings.ect(2145852010)
    Me.QuantityColumn.ReadOnly = True
    Me.QuantityColumn.Visible = False
    '
    'TotalColumn
    '
    Me.TotalColumn.DataPropertyName = ResourceStrings.ect(2145650264)
    Me.TotalColumn.HeaderText = ResourceStrings.ect(2145852004)
    Me.TotalColumn.Name = ResourceStrings.ect(2145852299)
    Me.TotalColumn.ReadOnly = True
    Me.TotalColumn.Width = 120
    '
    'SubtotalColumn
    '
    Me.SubtotalColumn.DataPropertyName = ResourceStrings.ect(2145907843)
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle4.Format = ResourceStrings.ect(2145869280)
    Me.SubtotalColumn.DefaultCellStyle = DataGridViewCellStyle4
    Me.SubtotalColumn.HeaderText = ResourceStrings.ect(2145852338)
    Me.SubtotalColumn.Name = ResourceStrings.ect(2145852333)
    Me.SubtotalColumn.ReadOnly = True
    Me.SubtotalColumn.Visible = False
    Me.SubtotalColumn.Width = 80
    '
    'TaxColumn
    '
    Me.TaxColumn.DataPropertyName = ResourceStrings.ect(2145650252)
    Me.TaxColumn.HeaderText = ResourceStrings.ect(2145855917)
    Me.TaxColumn.Name = ResourceStrings.ect(2145852370)
    Me.TaxColumn.ReadOnly = True
    Me.TaxColumn.Width = 80
    '
    'HiddenAmountColumn
    '
    Me.HiddenAmountColumn.DataPropertyName = ResourceStrings.ect(2145907884)
    Me.HiddenAmountColumn.HeaderText = ResourceStrings.ect(2145907934)
    Me.HiddenAmountColumn.Name = ResourceStrings.ect(2145852354)
    Me.HiddenAmountColumn.ReadOnly = True
    Me.HiddenAmountColumn.Visible = False
    Me.HiddenAmountColumn.Width = 80
    '
    'AmountColumn
    '
    Me.AmountColumn.DataPropertyName = ResourceStrings.ect(2145852403)
    Me.AmountColumn.HeaderText = ResourceStrings.ect(2145848317)
    Me.AmountColumn.Name = ResourceStrings.ect(2145852387)
    Me.AmountColumn.ReadOnly = True
    Me.AmountColumn.Width = 80
    '
    'PriceColumn
    '
    Me.PriceColumn.DataPropertyName = ResourceStrings.ect(2145907913)
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle5.Format = ResourceStrings.ect(2145881529)
    DataGridViewCellStyle5.NullValue = ResourceStrings.ect(2145657668)
    Me.PriceColumn.DefaultCellStyle = DataGridViewCellStyle5
    Me.PriceColumn.HeaderText = ResourceStrings.ect(2145907963)
    Me.PriceColumn.Name = ResourceStrings.ect(2145852182)
    Me.PriceColumn.ReadOnly = True
    Me.PriceColumn.Visible = False
    Me.PriceColumn.Width = 80
    '
    'DiscountColumn
    '
    Me.DiscountColumn.DataPropertyName = ResourceStrings.ect(2145908307)
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle6.Format = ResourceStrings.ect(2145881529)
    DataGridViewCellStyle6.NullValue = Nothing
    Me.DiscountColumn.DefaultCellStyle = DataGridViewCellStyle6
    Me.DiscountColumn.HeaderText = ResourceStrings.ect(2145908289)
    Me.DiscountColumn.Name = ResourceStrings.ect(2145852167)
    Me.DiscountColumn.ReadOnly = True
    Me.DiscountColumn.Width = 80
    '
    'PercentColumn
    '
    Me.PercentColumn.DataPropertyName = ResourceStrings.ect(2145908336)
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle7.Format = ResourceStrings.ect(2145881529)
    DataGridViewCellStyle7.NullValue = Nothing
    Me.PercentColumn.DefaultCellStyle = DataGridViewCellStyle7
    Me.PercentColumn.HeaderText = ResourceStrings.ect(2145908321)
    Me.PercentColumn.Name = ResourceStrings.ect(2145852200)
    Me.PercentColumn.ReadOnly = True
    Me.PercentColumn.Width = 80
    '
    'FlagColumn
    '
    Me.FlagColumn.DataPropertyName = ResourceStrings.ect(2145673571)
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.FlagColumn.DefaultCellStyle = DataGridViewCellStyle8
    Me.FlagColumn.HeaderText = ResourceStrings.ect(2145663605)
    Me.FlagColumn.Name = ResourceStrings.ect(2145852252)
    Me.FlagColumn.ReadOnly = True
    Me.FlagColumn.Width = 40
    '
    'GradeColumn
    '
    Me.GradeColumn.DataPropertyName = ResourceStrings.ect(2145846592)
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle9.Format = ResourceStrings.ect(2145908576)
    DataGridViewCellStyle9.NullValue = Nothing
    Me.GradeColumn.DefaultCellStyle = DataGridViewCellStyle9
    Me.GradeColumn.HeaderText = ResourceStrings.ect(2145908546)
    Me.GradeColumn.Name = ResourceStrings.ect(2145852238)
    Me.GradeColumn.ReadOnly = True
    Me.GradeColumn.Width = 60
    '
    'ValueColumn
    '
    Me.ValueColumn.DataPropertyName = ResourceStrings.ect(2145846653)
    DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle10.Format = ResourceStrings.ect(2145851548)
    Me.ValueColumn.DefaultCellStyle = DataGridViewCellStyle10
    Me.ValueColumn.HeaderText = ResourceStrings.ect(2145886057)
    Me.ValueColumn.Name = ResourceStrings.ect(2145851541)
    Me.ValueColumn.ReadOnly = True
    '
    'UnitsColumn
    '
    Me.UnitsColumn.DataPropertyName = ResourceStrings.ect(2145846636)
    DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle11.Format = ResourceStrings.ect(2145851548)
    Me.UnitsColumn.DefaultCellStyle = DataGridViewCellStyle11
    Me.UnitsColumn.HeaderText = ResourceStrings.ect(2145649202)
    Me.UnitsColumn.Name = ResourceStrings.ect(2145851578)
    Me.UnitsColumn.ReadOnly = True
    '
    'RatingColumn
    '
    Me.RatingColumn.DataPropertyName = ResourceStrings.ect(2145852057)
    DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle12.Format = ResourceStrings.ect(2145908576)
    Me.RatingColumn.DefaultCellStyle = DataGridViewCellStyle12
    Me.RatingColumn.HeaderText = ResourceStrings.ect(2145908546)
    Me.RatingColumn.Name = ResourceStrings.ect(2145851573)
    Me.RatingColumn.ReadOnly = True
    Me.RatingColumn.Width = 60
    '
    'DueColumn
    '
    Me.DueColumn.DataPropertyName = ResourceStrings.ect(2145852043)
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle13.Format = ResourceStrings.ect(2145851548)
    Me.DueColumn.DefaultCellStyle = DataGridViewCellStyle13
    Me.DueColumn.HeaderText = ResourceStrings.ect(2145886057)
    Me.DueColumn.Name = ResourceStrings.ect(2145851585)
    Me.DueColumn.ReadOnly = True
    '
    'RateColumn
    '
    Me.RateColumn.DataPropertyName = ResourceStrings.ect(2145852091)
    DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle14.Format = ResourceStrings.ect(2145851548)
    Me.RateColumn.DefaultCellStyle = DataGridViewCellStyle14
    Me.RateColumn.HeaderText = ResourceStrings.ect(2145649202)
    Me.RateColumn.Name = ResourceStrings.ect(2145851639)
    Me.RateColumn.ReadOnly = True
    '
    'MarkColumn
    '
    Me.MarkColumn.DataPropertyName = ResourceStrings.ect(2145852085)
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle15.Format = ResourceStrings.ect(2145908576)
    Me.MarkColumn.DefaultCellStyle = DataGridViewCellStyle15
    Me.MarkColumn.HeaderText = ResourceStrings.ect(2145908546)
    Me.MarkColumn.Name = ResourceStrings.ect(2145851623)
    Me.MarkColumn.ReadOnly = True
    Me.MarkColumn.Width = 60
    '
    'ShortCodeColumn
    '
    Me.ShortCodeColumn.DataPropertyName = ResourceStrings.ect(2145852071)
    DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle16.Format = ResourceStrings.ect(2145851548)
    Me.ShortCodeColumn.DefaultCellStyle = DataGridViewCellStyle16
    Me.ShortCodeColumn.HeaderText = ResourceStrings.ect(2145886057)
    Me.ShortCodeColumn.Name = ResourceStrings.ect(2145851443)
    Me.ShortCodeColumn.ReadOnly = True
    '
    'GroupColumn
    '
    Me.GroupColumn.DataPropertyName = ResourceStrings.ect(2145852119)
    DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle17.Format = ResourceStrings.ect(2145851548)
    Me.GroupColumn.DefaultCellStyle = DataGridViewCellStyle17
    Me.GroupColumn.HeaderText = ResourceStrings.ect(2145649202)
    Me.GroupColumn.Name = ResourceStrings.ect(2145851425)
    Me.GroupColumn.ReadOnly = True
    '
    'WeightColumn
    '
    Me.WeightColumn.DataPropertyName = ResourceStrings.ect(2145688002)
    DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.WeightColumn.DefaultCellStyle = DataGridViewCellStyle18
    Me.WeightColumn.HeaderText = ResourceStrings.ect(2145663605)
    Me.WeightColumn.Name = ResourceStrings.ect(2145851473)
    Me.WeightColumn.ReadOnly = True
    Me.WeightColumn.Width = 40
    '
    'HitColumn
    '
    Me.HitColumn.DataPropertyName = ResourceStrings.ect(2145852097)
    DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle19.Format = ResourceStrings.ect(2145908576)
    Me.HitColumn.DefaultCellStyle = DataGridViewCellStyle19
    Me.HitColumn.HeaderText = ResourceStrings.ect(2145908546)
    Me.HitColumn.Name = ResourceStrings.ect(2145851459)
    Me.HitColumn.ReadOnly = True
    Me.HitColumn.Width = 60
    '
    'ScoreColumn
    '
    Me.ScoreColumn.DataPropertyName = ResourceStrings.ect(2145852146)
    DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle20.Format = ResourceStrings.ect(2145851548)
    Me.ScoreColumn.DefaultCellStyle = DataGridViewCellStyle20
    Me.ScoreColumn.HeaderText = ResourceStrings.ect(2145886057)
    Me.ScoreColumn.Name = ResourceStrings.ect(2145851800)
    Me.ScoreColumn.ReadOnly = True
    '
    'LastValueColumn
    '
    Me.LastValueColumn.DataPropertyName = ResourceStrings.ect(2145852141)
    DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle21.Format = ResourceStrings.ect(2145851548)
    Me.LastValueColumn.DefaultCellStyle = DataGridViewCellStyle21
    Me.LastValueColumn.HeaderText = ResourceStrings.ect(2145649202)
    Me.LastValueColumn.Name = ResourceStrings.ect(2145851785)
    Me.LastValueColumn.ReadOnly = True
    '
    'HeaderLabel
    '
    Me.HeaderLabel.Dock = System.Windows.Forms.DockStyle.Top
    Me.HeaderLabel.Font = New System.Drawing.Font(ResourceStrings.ect(2145777055), 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    Me.HeaderLabel.Location = New System.Drawing.Point(0, 25)
    Me.HeaderLabel.Name = ResourceStrings.ect(2145672116)
    Me.HeaderLabel.Size = New System.Drawing.Size(866, 44)
    Me.HeaderLabel.TabIndex = 0
    Me.HeaderLabel.Text = ResourceStrings.ect(2145672116)
    Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TopNavigator
    '
    Me.TopNavigator.AddNewItem = Nothing
    Me.TopNavigator.BindingSource = Me.SourceBinding
    Me.TopNavigator.CountItem = Nothing
    Me.TopNavigator.DeleteItem = Nothing
    Me.TopNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsButton, Me.PrintButton, Me.FirstSeparator, Me.FilterLabel, Me.FilterBox, Me.TopSeparator, Me.ToolbarButton})
    Me.TopNavigator.Location = New System.Drawing.Point(0, 0)
    Me.TopNavigator.MoveFirstItem = Nothing
    Me.TopNavigator.MoveLastItem = Nothing
    Me.TopNavigator.MoveNextItem = Nothing
    Me.TopNavigator.MovePreviousItem = Nothing
    Me.TopNavigator.Name = ResourceStrings.ect(2145660195)
    Me.TopNavigator.PositionItem = Nothing
    Me.TopNavigator.Size = New System.Drawing.Size(866, 25)
    Me.TopNavigator.TabIndex = 0
    Me.TopNavigator.Text = ResourceStrings.ect(2145660195)
    '
    'SettingsButton
    '
    Me.SettingsButton.Image = ImageResources.GetBitmap7()
    Me.SettingsButton.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.SettingsButton.Name = ResourceStrings.ect(2145651107)
    Me.SettingsButton.Size = New System.Drawing.Size(76, 22)
    Me.SettingsButton.Text = ResourceStrings.ect(2145864611)
    '
    'PrintButton
    '
    Me.PrintButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145903684)), System.Drawing.Image)
    Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Black
    Me.PrintButton.Name = ResourceStrings.ect(2145904025)
    Me.PrintButton.Size = New System.Drawing.Size(76, 22)
    Me.PrintButton.Text = ResourceStrings.ect(2145659640)
    '
    'FirstSeparator
    '
    Me.FirstSeparator.Name = ResourceStrings.ect(2145659627)
    Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
    '
    'FilterLabel
    '
    Me.FilterLabel.Name = ResourceStrings.ect(2145903941)
    Me.FilterLabel.Size = New System.Drawing.Size(35, 22)
    Me.FilterLabel.Text = ResourceStrings.ect(2145846775)
    '
    'FilterBox
    '
    Me.FilterBox.Name = ResourceStrings.ect(2145906864)
    Me.FilterBox.Size = New System.Drawing.Size(100, 25)
    Me.FilterBox.ToolTipText = ResourceStrings.ect(2145864643)
    '
    'TopSeparator
    '
    Me.TopSeparator.Name = ResourceStrings.ect(2145670445)
    Me.TopSeparator.Size = New System.Drawing.Size(6, 25)
    '
    'ToolbarButton
    '
    Me.ToolbarButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145659409)), System.Drawing.Image)
    Me.ToolbarButton.ImageTransparentColor = System.Drawing.Color.Black
    Me.ToolbarButton.Name = ResourceStrings.ect(2145659441)
    Me.ToolbarButton.Size = New System.Drawing.Size(319, 22)
    Me.ToolbarButton.Text = ResourceStrings.ect(2145846752)
    '
    'SummaryGrid
    '
    Me.SummaryGrid.AllowUserToAddRows = False
    Me.SummaryGrid.AllowUserToDeleteRows = False
    DataGridViewCellStyle22.BackColor = System.Drawing.Color.AliceBlue
    Me.SummaryGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
    Me.SummaryGrid.AutoGenerateColumns = False
    Me.SummaryGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.SummaryGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
    DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle23.Font = New System.Drawing.Font(ResourceStrings.ect(2145777055), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.SummaryGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
    Me.SummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.SummaryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DetailIdColumn, Me.DetailKeyColumn, Me.DetailNameColumn, Me.DetailDateColumn, Me.DetailAmountColumn, Me.DetailTotalColumn, Me.DetailTaxColumn, Me.DetailRateColumn, Me.DetailUnitsColumn, Me.DetailFlagColumn, Me.DetailGradeColumn, Me.DetailValueColumn, Me.DetailScoreColumn, Me.DetailExtraColumn})
    Me.SummaryGrid.DataSource = Me.SourceBinding
    Me.SummaryGrid.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SummaryGrid.EnableHeadersVisualStyles = False
    Me.SummaryGrid.SetEnterTabs(False)
    Me.SummaryGrid.Location = New System.Drawing.Point(0, 69)
    Me.SummaryGrid.Name = ResourceStrings.ect(2145831888)
    Me.SummaryGrid.ReadOnly = True
    Me.SummaryGrid.RowTemplate.Height = 23
    Me.SummaryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.SummaryGrid.Size = New System.Drawing.Size(298, 351)
    Me.SummaryGrid.TabIndex = 9
    '
    'DetailIdColumn
    '
    Me.DetailIdColumn.DataPropertyName = ResourceStrings.ect(2145774130)
    DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle24.NullValue = Nothing
    Me.DetailIdColumn.DefaultCellStyle = DataGridViewCellStyle24
    Me.DetailIdColumn.Frozen = True
    Me.DetailIdColumn.HeaderText = ResourceStrings.ect(2145862634)
    Me.DetailIdColumn.Name = ResourceStrings.ect(2145777065)
    Me.DetailIdColumn.ReadOnly = True
    Me.DetailIdColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    '
    'DetailKeyColumn
    '
    Me.DetailKeyColumn.DataPropertyName = ResourceStrings.ect(2145774356)
    Me.DetailKeyColumn.Frozen = True
    Me.DetailKeyColumn.HeaderText = ResourceStrings.ect(2145862625)
    Me.DetailKeyColumn.Name = ResourceStrings.ect(2145777100)
    Me.DetailKeyColumn.ReadOnly = True
    Me.DetailKeyColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DetailKeyColumn.SetVoucherNoEnabled(False)
    '
    'DetailNameColumn
    '
    Me.DetailNameColumn.DataPropertyName = ResourceStrings.ect(2145774390)
    DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle25.NullValue = Nothing
    Me.DetailNameColumn.DefaultCellStyle = DataGridViewCellStyle25
    Me.DetailNameColumn.Frozen = True
    Me.DetailNameColumn.HeaderText = ResourceStrings.ect(2145663521)
    Me.DetailNameColumn.Name = ResourceStrings.ect(2145777142)
    Me.DetailNameColumn.ReadOnly = True
    Me.DetailNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    Me.DetailNameColumn.Width = 200
    '
    'DetailDateColumn
    '
    Me.DetailDateColumn.DataPropertyName = ResourceStrings.ect(2145702684)
    DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle26.Format = ResourceStrings.ect(2145881529)
    DataGridViewCellStyle26.NullValue = Nothing
    Me.DetailDateColumn.DefaultCellStyle = DataGridViewCellStyle26
    Me.DetailDateColumn.Frozen = True
    Me.DetailDateColumn.HeaderText = ResourceStrings.ect(2145661772)
    Me.DetailDateColumn.Name = ResourceStrings.ect(2145776920)
    Me.DetailDateColumn.ReadOnly = True
    Me.DetailDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    Me.DetailDateColumn.Width = 80
    '
    'DetailAmountColumn
    '
    Me.DetailAmountColumn.DataPropertyName = ResourceStrings.ect(2145702670)
    DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle27.Format = ResourceStrings.ect(2145881529)
    DataGridViewCellStyle27.NullValue = Nothing
    Me.DetailAmountColumn.DefaultCellStyle = DataGridViewCellStyle27
    Me.DetailAmountColumn.Frozen = True
    Me.DetailAmountColumn.HeaderText = ResourceStrings.ect(2145661819)
    Me.DetailAmountColumn.Name = ResourceStrings.ect(2145776959)
    Me.DetailAmountColumn.ReadOnly = True
    Me.DetailAmountColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    Me.DetailAmountColumn.Width = 80
    '
    'DetailTotalColumn
    '
    Me.DetailTotalColumn.DataPropertyName = ResourceStrings.ect(2145773903)
    DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.DetailTotalColumn.DefaultCellStyle = DataGridViewCellStyle28
    Me.DetailTotalColumn.Frozen = True
    Me.DetailTotalColumn.HeaderText = ResourceStrings.ect(2145663605)
    Me.DetailTotalColumn.Name = ResourceStrings.ect(2145777006)
    Me.DetailTotalColumn.ReadOnly = True
    Me.DetailTotalColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    Me.DetailTotalColumn.Width = 20
    '
    'DetailTaxColumn
    '
    Me.DetailTaxColumn.DataPropertyName = ResourceStrings.ect(2145702710)
    DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle29.Format = ResourceStrings.ect(2145881529)
    DataGridViewCellStyle29.NullValue = Nothing
    Me.DetailTaxColumn.DefaultCellStyle = DataGridViewCellStyle29
    Me.DetailTaxColumn.Frozen = True
    Me.DetailTaxColumn.HeaderText = ResourceStrings.ect(2145862416)
    Me.DetailTaxColumn.Name = ResourceStrings.ect(2145694176)
    Me.DetailTaxColumn.ReadOnly = True
    Me.DetailTaxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    Me.DetailTaxColumn.Width = 80
    '
    'DetailRateColumn
    '
    Me.DetailRateColumn.DataPropertyName = ResourceStrings.ect(2145650609)
    Me.DetailRateColumn.HeaderText = ResourceStrings.ect(2145776978)
    Me.DetailRateColumn.Name = ResourceStrings.ect(2145776978)
    Me.DetailRateColumn.ReadOnly = True
    Me.DetailRateColumn.Visible = False
    '
    'DetailUnitsColumn
    '
    Me.DetailUnitsColumn.DataPropertyName = ResourceStrings.ect(2145699461)
    Me.DetailUnitsColumn.HeaderText = ResourceStrings.ect(2145776964)
    Me.DetailUnitsColumn.Name = ResourceStrings.ect(2145776964)
    Me.DetailUnitsColumn.ReadOnly = True
    Me.DetailUnitsColumn.Visible = False
    '
    'DetailFlagColumn
    '
    Me.DetailFlagColumn.DataPropertyName = ResourceStrings.ect(2145702880)
    Me.DetailFlagColumn.HeaderText = ResourceStrings.ect(2145766143)
    Me.DetailFlagColumn.Name = ResourceStrings.ect(2145766143)
    Me.DetailFlagColumn.ReadOnly = True
    Me.DetailFlagColumn.Visible = False
    '
    'DetailGradeColumn
    '
    Me.DetailGradeColumn.DataPropertyName = ResourceStrings.ect(2145702903)
    Me.DetailGradeColumn.HeaderText = ResourceStrings.ect(2145765914)
    Me.DetailGradeColumn.Name = ResourceStrings.ect(2145765914)
    Me.DetailGradeColumn.ReadOnly = True
    Me.DetailGradeColumn.Visible = False
    '
    'DetailValueColumn
    '
    Me.DetailValueColumn.DataPropertyName = ResourceStrings.ect(2145702856)
    Me.DetailValueColumn.HeaderText = ResourceStrings.ect(2145765890)
    Me.DetailValueColumn.Name = ResourceStrings.ect(2145765890)
    Me.DetailValueColumn.ReadOnly = True
    Me.DetailValueColumn.Visible = False
    '
    'DetailScoreColumn
    '
    Me.DetailScoreColumn.DataPropertyName = ResourceStrings.ect(2145695940)
    Me.DetailScoreColumn.HeaderText = ResourceStrings.ect(2145766029)
    Me.DetailScoreColumn.Name = ResourceStrings.ect(2145766029)
    Me.DetailScoreColumn.ReadOnly = True
    Me.DetailScoreColumn.Visible = False
    '
    'DetailExtraColumn
    '
    Me.DetailExtraColumn.DataPropertyName = ResourceStrings.ect(2145695988)
    Me.DetailExtraColumn.HeaderText = ResourceStrings.ect(2145766056)
    Me.DetailExtraColumn.Name = ResourceStrings.ect(2145766056)
    Me.DetailExtraColumn.ReadOnly = True
    Me.DetailExtraColumn.Visible = False
    '
    'FooterLabel
    '
    Me.FooterLabel.Dock = System.Windows.Forms.DockStyle.Top
    Me.FooterLabel.Font = New System.Drawing.Font(ResourceStrings.ect(2145777055), 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    Me.FooterLabel.Location = New System.Drawing.Point(0, 25)
    Me.FooterLabel.Name = ResourceStrings.ect(2145672164)
    Me.FooterLabel.Size = New System.Drawing.Size(298, 44)
    Me.FooterLabel.TabIndex = 8
    Me.FooterLabel.Text = ResourceStrings.ect(2145672164)
    Me.FooterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'BottomNavigator
    '
    Me.BottomNavigator.AddNewItem = Nothing
    Me.BottomNavigator.BindingSource = Me.SourceBinding
    Me.BottomNavigator.CountItem = Nothing
    Me.BottomNavigator.DeleteItem = Nothing
    Me.BottomNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintDetailButton, Me.BackButton})
    Me.BottomNavigator.Location = New System.Drawing.Point(0, 0)
    Me.BottomNavigator.MoveFirstItem = Nothing
    Me.BottomNavigator.MoveLastItem = Nothing
    Me.BottomNavigator.MoveNextItem = Nothing
    Me.BottomNavigator.MovePreviousItem = Nothing
    Me.BottomNavigator.Name = ResourceStrings.ect(2145904385)
    Me.BottomNavigator.PositionItem = Nothing
    Me.BottomNavigator.Size = New System.Drawing.Size(298, 25)
    Me.BottomNavigator.TabIndex = 7
    Me.BottomNavigator.Text = ResourceStrings.ect(2145904385)
    '
    'PrintDetailButton
    '
    Me.PrintDetailButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145864090)), System.Drawing.Image)
    Me.PrintDetailButton.ImageTransparentColor = System.Drawing.Color.Black
    Me.PrintDetailButton.Name = ResourceStrings.ect(2145864127)
    Me.PrintDetailButton.Size = New System.Drawing.Size(88, 22)
    Me.PrintDetailButton.Text = ResourceStrings.ect(2145865196)
    '
    'BackButton
    '
    Me.BackButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.BackButton.Image = CType(resources.GetObject(ResourceStrings.ect(2145650796)), System.Drawing.Image)
    Me.BackButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BackButton.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BackButton.Name = ResourceStrings.ect(2145651081)
    Me.BackButton.Size = New System.Drawing.Size(89, 22)
    Me.BackButton.Text = ResourceStrings.ect(2145862156)
    '
    'ReportForm2
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(866, 420)
    Me.Controls.Add(Me.SplitView)
    Me.Icon = CType(resources.GetObject(ResourceStrings.ect(2145666244)), System.Drawing.Icon)
    Me.Name = ResourceStrings.ect(2145831922)
    Me.Text = ResourceStrings.ect(2145851829)
    CType(Me.SourceBinding, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LocalData, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ItemsTable, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitView.Panel1.ResumeLayout(False)
    Me.SplitView.Panel1.PerformLayout()
    Me.SplitView.Panel2.ResumeLayout(False)
    Me.SplitView.Panel2.PerformLayout()
    CType(Me.SplitView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.SplitView.ResumeLayout(False)
    CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TopNavigator, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TopNavigator.ResumeLayout(False)
    Me.TopNavigator.PerformLayout()
    CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BottomNavigator, System.ComponentModel.ISupportInitialize).EndInit()
    Me.BottomNavigator.ResumeLayout(False)
    Me.BottomNavigator.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents SourceBinding As System.Windows.Forms.BindingSource
  Friend WithEvents TopNavigator As System.Windows.Forms.BindingNavigator
  Friend WithEvents LocalData As System.Data.DataSet
  Friend WithEvents ItemsTable As System.Data.DataTable
  Friend WithEvents PrimaryKeyColumn As System.Data.DataColumn
  Friend WithEvents NumberColumn As System.Data.DataColumn
  Friend WithEvents AmountColumnA As System.Data.DataColumn
  Friend WithEvents AmountColumnB As System.Data.DataColumn
  Friend WithEvents AmountColumnC As System.Data.DataColumn
  Friend WithEvents AmountColumnD As System.Data.DataColumn
  Friend WithEvents TextColumnA As System.Data.DataColumn
  Friend WithEvents TextColumnB As System.Data.DataColumn
  Friend WithEvents RemarksColumn As System.Data.DataColumn
  Friend WithEvents HeaderLabel As System.Windows.Forms.Label
  Friend WithEvents SplitView As System.Windows.Forms.SplitContainer
  Friend WithEvents TopSeparator As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents BottomNavigator As System.Windows.Forms.BindingNavigator
  Friend WithEvents BackButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents SettingsButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ResultGrid As EntryGrid = New EntryGrid()
  Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents PrintDetailButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents FilterBox As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents FilterLabel As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolbarButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents RecordIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents StateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents SubtotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents TaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents HiddenAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DiscountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents PercentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents FlagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents GradeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents UnitsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents RatingColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents RateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents MarkColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ShortCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents GroupColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents WeightColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents HitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ScoreColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents LastValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents FooterLabel As System.Windows.Forms.Label
  Friend WithEvents SummaryGrid As DetailDataGrid
  Friend WithEvents DetailIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailKeyColumn As VoucherNoColumn
  Friend WithEvents DetailNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailAmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailTaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailRateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailUnitsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailFlagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailGradeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailScoreColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DetailExtraColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
