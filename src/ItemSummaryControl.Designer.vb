<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemSummaryControl
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.ItemData = New System.Data.DataSet()
        Me.ItemTable = New System.Data.DataTable()
        Me.CodeDataColumn = New System.Data.DataColumn()
        Me.ReferenceDataColumn = New System.Data.DataColumn()
        Me.AmountDataColumn = New System.Data.DataColumn()
        Me.TaxDataColumn = New System.Data.DataColumn()
        Me.DiscountDataColumn = New System.Data.DataColumn()
        Me.BalanceDataColumn = New System.Data.DataColumn()
        Me.QuantityDataColumn = New System.Data.DataColumn()
        Me.DateDataColumn = New System.Data.DataColumn()
        Me.TotalDataColumn = New System.Data.DataColumn()
        Me.DataGrid = New DetailDataGrid(Me.components)
        Me.SummaryGrid = New DetailDataGrid(Me.components)
        Me.SummaryTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineTotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeHeaderColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailView = New VoucherNoColumn()
        Me.ItemNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceHeaderColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.ItemData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.ect(2145777055), 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = ResourceStrings.ect(2145672116)
        Me.TitleLabel.Size = New System.Drawing.Size(577, 44)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = ResourceStrings.ect(2145672116)
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Name = ResourceStrings.ect(2145672171)
        Me.HeaderPanel.Size = New System.Drawing.Size(577, 44)
        Me.HeaderPanel.TabIndex = 9
        '
        'ItemData
        '
        Me.ItemData.DataSetName = ResourceStrings.ect(2145657961)
        Me.ItemData.Tables.AddRange(New System.Data.DataTable() {Me.ItemTable})
        '
        'ItemTable
        '
        Me.ItemTable.Columns.AddRange(New System.Data.DataColumn() {Me.CodeDataColumn, Me.ReferenceDataColumn, Me.AmountDataColumn, Me.TaxDataColumn, Me.DiscountDataColumn, Me.BalanceDataColumn, Me.QuantityDataColumn, Me.DateDataColumn, Me.TotalDataColumn})
        Me.ItemTable.TableName = ResourceStrings.ect(2145666601)
        '
        'CodeDataColumn
        '
        Me.CodeDataColumn.ColumnName = ResourceStrings.ect(2145777065)
        '
        'ReferenceDataColumn
        '
        Me.ReferenceDataColumn.ColumnName = ResourceStrings.ect(2145777100)
        '
        'AmountDataColumn
        '
        Me.AmountDataColumn.ColumnName = ResourceStrings.ect(2145777142)
        Me.AmountDataColumn.DataType = GetType(Decimal)
        '
        'TaxDataColumn
        '
        Me.TaxDataColumn.ColumnName = ResourceStrings.ect(2145776920)
        Me.TaxDataColumn.DataType = GetType(Decimal)
        '
        'DiscountDataColumn
        '
        Me.DiscountDataColumn.ColumnName = ResourceStrings.ect(2145776959)
        Me.DiscountDataColumn.DataType = GetType(Decimal)
        '
        'BalanceDataColumn
        '
        Me.BalanceDataColumn.ColumnName = ResourceStrings.ect(2145776978)
        Me.BalanceDataColumn.DataType = GetType(Decimal)
        '
        'QuantityDataColumn
        '
        Me.QuantityDataColumn.ColumnName = ResourceStrings.ect(2145776964)
        '
        'DateDataColumn
        '
        Me.DateDataColumn.ColumnName = ResourceStrings.ect(2145777006)
        '
        'TotalDataColumn
        '
        Me.TotalDataColumn.ColumnName = ResourceStrings.ect(2145766029)
        '
        'DataGrid
        '
        Me.DataGrid.AllowUserToAddRows = False
        Me.DataGrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid.AutoGenerateColumns = False
        Me.DataGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font(ResourceStrings.ect(2145777055), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RowNumberColumn, Me.DetailView, Me.ItemNameColumn, Me.AmountColumn, Me.TaxColumn, Me.TotalColumn, Me.BalanceHeaderColumn, Me.HiddenKeyColumn})
        Me.DataGrid.DataSource = Me.BindingSource
        Me.DataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGrid.EnableHeadersVisualStyles = False
        Me.DataGrid.SetEnterTabs(False)
        Me.DataGrid.Location = New System.Drawing.Point(0, 44)
        Me.DataGrid.Name = ResourceStrings.ect(2145910340)
        Me.DataGrid.ReadOnly = True
        Me.DataGrid.RowTemplate.Height = 23
        Me.DataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGrid.Size = New System.Drawing.Size(577, 247)
        Me.DataGrid.TabIndex = 7
        '
        'SummaryGrid
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        Me.SummaryGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.SummaryGrid.AutoGenerateColumns = False
        Me.SummaryGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.SummaryGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SummaryGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.SummaryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SummaryGrid.ColumnHeadersVisible = False
        Me.SummaryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SummaryTextColumn, Me.QuantityColumn, Me.UnitPriceColumn, Me.LineTotalColumn, Me.DiscountColumn, Me.BalanceColumn, Me.CodeColumn, Me.CodeHeaderColumn, Me.DescriptionColumn})
        Me.SummaryGrid.DataMember = ResourceStrings.ect(2145666601)
        Me.SummaryGrid.DataSource = Me.ItemData
        Me.SummaryGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SummaryGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.SummaryGrid.EnableHeadersVisualStyles = False
        Me.SummaryGrid.SetEnterTabs(False)
        Me.SummaryGrid.Location = New System.Drawing.Point(0, 291)
        Me.SummaryGrid.Name = ResourceStrings.ect(2145907569)
        Me.SummaryGrid.ReadOnly = True
        Me.SummaryGrid.RowTemplate.Height = 35
        Me.SummaryGrid.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.SummaryGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SummaryGrid.Size = New System.Drawing.Size(577, 35)
        Me.SummaryGrid.TabIndex = 8
        Me.SummaryGrid.Visible = False
        '
        'SummaryTextColumn
        '
        Me.SummaryTextColumn.DataPropertyName = ResourceStrings.ect(2145777065)
        Me.SummaryTextColumn.HeaderText = ResourceStrings.ect(2145777065)
        Me.SummaryTextColumn.Name = ResourceStrings.ect(2145881167)
        Me.SummaryTextColumn.ReadOnly = True
        Me.SummaryTextColumn.Width = 350
        '
        'QuantityColumn
        '
        Me.QuantityColumn.DataPropertyName = ResourceStrings.ect(2145777100)
        Me.QuantityColumn.HeaderText = ResourceStrings.ect(2145777100)
        Me.QuantityColumn.Name = ResourceStrings.ect(2145881190)
        Me.QuantityColumn.ReadOnly = True
        Me.QuantityColumn.Width = 20
        '
        'UnitPriceColumn
        '
        Me.UnitPriceColumn.DataPropertyName = ResourceStrings.ect(2145777142)
        Me.UnitPriceColumn.HeaderText = ResourceStrings.ect(2145777142)
        Me.UnitPriceColumn.Name = ResourceStrings.ect(2145881526)
        Me.UnitPriceColumn.ReadOnly = True
        Me.UnitPriceColumn.Width = 80
        '
        'LineTotalColumn
        '
        Me.LineTotalColumn.DataPropertyName = ResourceStrings.ect(2145776920)
        Me.LineTotalColumn.HeaderText = ResourceStrings.ect(2145776920)
        Me.LineTotalColumn.Name = ResourceStrings.ect(2145881545)
        Me.LineTotalColumn.ReadOnly = True
        Me.LineTotalColumn.Width = 80
        '
        'DiscountColumn
        '
        Me.DiscountColumn.DataPropertyName = ResourceStrings.ect(2145776959)
        Me.DiscountColumn.HeaderText = ResourceStrings.ect(2145776959)
        Me.DiscountColumn.Name = ResourceStrings.ect(2145881568)
        Me.DiscountColumn.ReadOnly = True
        Me.DiscountColumn.Width = 80
        '
        'BalanceColumn
        '
        Me.BalanceColumn.DataPropertyName = ResourceStrings.ect(2145776978)
        Me.BalanceColumn.HeaderText = ResourceStrings.ect(2145776978)
        Me.BalanceColumn.Name = ResourceStrings.ect(2145881403)
        Me.BalanceColumn.ReadOnly = True
        Me.BalanceColumn.Width = 120
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = ResourceStrings.ect(2145777065)
        Me.CodeColumn.HeaderText = ResourceStrings.ect(2145766029)
        Me.CodeColumn.Name = ResourceStrings.ect(2145766029)
        Me.CodeColumn.ReadOnly = True
        Me.CodeColumn.Width = 120
        '
        'CodeHeaderColumn
        '
        Me.CodeHeaderColumn.DataPropertyName = ResourceStrings.ect(2145777065)
        Me.CodeHeaderColumn.HeaderText = ResourceStrings.ect(2145766056)
        Me.CodeHeaderColumn.Name = ResourceStrings.ect(2145766056)
        Me.CodeHeaderColumn.ReadOnly = True
        Me.CodeHeaderColumn.Width = 20
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = ResourceStrings.ect(2145777065)
        Me.DescriptionColumn.HeaderText = ResourceStrings.ect(2145766092)
        Me.DescriptionColumn.Name = ResourceStrings.ect(2145766092)
        Me.DescriptionColumn.ReadOnly = True
        Me.DescriptionColumn.Width = 80
        '
        'RowNumberColumn
        '
        Me.RowNumberColumn.DataPropertyName = ResourceStrings.ect(2145774130)
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.NullValue = Nothing
        Me.RowNumberColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.RowNumberColumn.HeaderText = ResourceStrings.ect(2145862634)
        Me.RowNumberColumn.Name = ResourceStrings.ect(2145777065)
        Me.RowNumberColumn.ReadOnly = True
        Me.RowNumberColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DetailView
        '
        Me.DetailView.DataPropertyName = ResourceStrings.ect(2145774356)
        Me.DetailView.HeaderText = ResourceStrings.ect(2145862625)
        Me.DetailView.Name = ResourceStrings.ect(2145777100)
        Me.DetailView.ReadOnly = True
        Me.DetailView.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DetailView.SetVoucherNoEnabled(False)
        Me.DetailView.Width = 80
        '
        'ItemNameColumn
        '
        Me.ItemNameColumn.DataPropertyName = ResourceStrings.ect(2145774390)
        DataGridViewCellStyle5.NullValue = Nothing
        Me.ItemNameColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ItemNameColumn.HeaderText = ResourceStrings.ect(2145663521)
        Me.ItemNameColumn.Name = ResourceStrings.ect(2145777142)
        Me.ItemNameColumn.ReadOnly = True
        Me.ItemNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ItemNameColumn.Width = 170
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = ResourceStrings.ect(2145702684)
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = ResourceStrings.ect(2145881529)
        DataGridViewCellStyle6.NullValue = Nothing
        Me.AmountColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.AmountColumn.HeaderText = ResourceStrings.ect(2145661772)
        Me.AmountColumn.Name = ResourceStrings.ect(2145776920)
        Me.AmountColumn.ReadOnly = True
        Me.AmountColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AmountColumn.Width = 80
        '
        'TaxColumn
        '
        Me.TaxColumn.DataPropertyName = ResourceStrings.ect(2145702670)
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = ResourceStrings.ect(2145881529)
        DataGridViewCellStyle7.NullValue = Nothing
        Me.TaxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TaxColumn.HeaderText = ResourceStrings.ect(2145661819)
        Me.TaxColumn.Name = ResourceStrings.ect(2145776959)
        Me.TaxColumn.ReadOnly = True
        Me.TaxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TaxColumn.Width = 80
        '
        'TotalColumn
        '
        Me.TotalColumn.DataPropertyName = ResourceStrings.ect(2145773903)
        Me.TotalColumn.HeaderText = ResourceStrings.ect(2145663605)
        Me.TotalColumn.Name = ResourceStrings.ect(2145777006)
        Me.TotalColumn.ReadOnly = True
        Me.TotalColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TotalColumn.Width = 20
        '
        'BalanceHeaderColumn
        '
        Me.BalanceHeaderColumn.DataPropertyName = ResourceStrings.ect(2145694176)
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = ResourceStrings.ect(2145881529)
        DataGridViewCellStyle8.NullValue = ResourceStrings.ect(2145827019)
        Me.BalanceHeaderColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.BalanceHeaderColumn.HeaderText = ResourceStrings.ect(2145862416)
        Me.BalanceHeaderColumn.Name = ResourceStrings.ect(2145694176)
        Me.BalanceHeaderColumn.ReadOnly = True
        Me.BalanceHeaderColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'HiddenKeyColumn
        '
        Me.HiddenKeyColumn.DataPropertyName = ResourceStrings.ect(2145774839)
        Me.HiddenKeyColumn.HeaderText = ResourceStrings.ect(2145776978)
        Me.HiddenKeyColumn.Name = ResourceStrings.ect(2145776978)
        Me.HiddenKeyColumn.ReadOnly = True
        Me.HiddenKeyColumn.Visible = False
        '
        'ItemSummaryControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DataGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.SummaryGrid)
        Me.Name = ResourceStrings.ect(2145797733)
        Me.Size = New System.Drawing.Size(577, 326)
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        CType(Me.ItemData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGrid As DetailDataGrid
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeHeaderColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryGrid As DetailDataGrid
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SummaryTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LineTotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemData As System.Data.DataSet
    Friend WithEvents ItemTable As System.Data.DataTable
    Friend WithEvents CodeDataColumn As System.Data.DataColumn
    Friend WithEvents ReferenceDataColumn As System.Data.DataColumn
    Friend WithEvents AmountDataColumn As System.Data.DataColumn
    Friend WithEvents TaxDataColumn As System.Data.DataColumn
    Friend WithEvents DiscountDataColumn As System.Data.DataColumn
    Friend WithEvents BalanceDataColumn As System.Data.DataColumn
    Friend WithEvents QuantityDataColumn As System.Data.DataColumn
    Friend WithEvents DateDataColumn As System.Data.DataColumn
    Friend WithEvents TotalDataColumn As System.Data.DataColumn
    Friend WithEvents RowNumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailView As VoucherNoColumn
    Friend WithEvents ItemNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceHeaderColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
