<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SummaryGridControl
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal e As Boolean)
        Try
            If e AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(e)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SummaryGridControl))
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
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultDataSet = New System.Data.DataSet()
        Me.ResultTable = New System.Data.DataTable()
        Me.DataKeyColumn = New System.Data.DataColumn()
        Me.DataLabelColumn = New System.Data.DataColumn()
        Me.DataQuantityColumn = New System.Data.DataColumn()
        Me.DataUnitPriceColumn = New System.Data.DataColumn()
        Me.DataSubtotalColumn = New System.Data.DataColumn()
        Me.DataTaxColumn = New System.Data.DataColumn()
        Me.DataDiscountColumn = New System.Data.DataColumn()
        Me.DataNoteColumn = New System.Data.DataColumn()
        Me.DataCodeColumn = New System.Data.DataColumn()
        Me.DataDescriptionColumn = New System.Data.DataColumn()
        Me.DataCategoryColumn = New System.Data.DataColumn()
        Me.DataVendorColumn = New System.Data.DataColumn()
        Me.DataDateColumn = New System.Data.DataColumn()
        Me.DataTotalColumn = New System.Data.DataColumn()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.ResultsGrid = New EntryGrid(Me.components)
        Me.IndexGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReferenceGridColumn = New VoucherNoColumn()
        Me.NameGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPriceGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubtotalGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarginGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ResultDataSet
        '
        Me.ResultDataSet.DataSetName = "XiaoShouCaoZuo"
        Me.ResultDataSet.Tables.AddRange(New System.Data.DataTable() {Me.ResultTable})
        '
        'ResultTable
        '
        Me.ResultTable.Columns.AddRange(New System.Data.DataColumn() {Me.DataKeyColumn, Me.DataLabelColumn, Me.DataQuantityColumn, Me.DataUnitPriceColumn, Me.DataSubtotalColumn, Me.DataTaxColumn, Me.DataDiscountColumn, Me.DataNoteColumn, Me.DataCodeColumn, Me.DataDescriptionColumn, Me.DataCategoryColumn, Me.DataVendorColumn, Me.DataDateColumn, Me.DataTotalColumn})
        Me.ResultTable.TableName = "XiaoShouCaoZuoMingXi"
        '
        'DataKeyColumn
        '
        Me.DataKeyColumn.ColumnName = "小票号"
        '
        'DataLabelColumn
        '
        Me.DataLabelColumn.ColumnName = "商品"
        '
        'DataQuantityColumn
        '
        Me.DataQuantityColumn.ColumnName = "规格"
        Me.DataQuantityColumn.DataType = GetType(Decimal)
        '
        'DataUnitPriceColumn
        '
        Me.DataUnitPriceColumn.ColumnName = "数量"
        Me.DataUnitPriceColumn.DataType = GetType(Decimal)
        '
        'DataSubtotalColumn
        '
        Me.DataSubtotalColumn.ColumnName = "金额"
        Me.DataSubtotalColumn.DataType = GetType(Decimal)
        '
        'DataTaxColumn
        '
        Me.DataTaxColumn.ColumnName = "折扣"
        Me.DataTaxColumn.DataType = GetType(Decimal)
        '
        'DataDiscountColumn
        '
        Me.DataDiscountColumn.ColumnName = "实际金额"
        '
        'DataNoteColumn
        '
        Me.DataNoteColumn.ColumnName = "单价"
        '
        'DataCodeColumn
        '
        Me.DataCodeColumn.ColumnName = "库存数"
        '
        'DataDescriptionColumn
        '
        Me.DataDescriptionColumn.ColumnName = "时间"
        '
        'DataCategoryColumn
        '
        Me.DataCategoryColumn.ColumnName = "编号"
        '
        'DataVendorColumn
        '
        Me.DataVendorColumn.ColumnName = "厂家"
        '
        'DataDateColumn
        '
        Me.DataDateColumn.ColumnName = "利润"
        '
        'DataTotalColumn
        '
        Me.DataTotalColumn.ColumnName = "类型"
        '
        'TitleLabel
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel.Font = New System.Drawing.Font("微软雅黑", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "Label2"
        Me.TitleLabel.Size = New System.Drawing.Size(877, 44)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Label2"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(877, 44)
        Me.HeaderPanel.TabIndex = 9
        '
        'ResultsGrid
        '
        Me.ResultsGrid.AllowUserToAddRows = False
        Me.ResultsGrid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.ResultsGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ResultsGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ResultsGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ResultsGrid.ColumnHeadersHeight = 35
        Me.ResultsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IndexGridColumn, Me.ReferenceGridColumn, Me.NameGridColumn, Me.QuantityGridColumn, Me.AmountGridColumn, Me.DiscountGridColumn, Me.TaxGridColumn, Me.TotalGridColumn, Me.BalanceGridColumn, Me.CountGridColumn, Me.UnitPriceGridColumn, Me.SubtotalGridColumn, Me.MarginGridColumn, Me.HiddenGridColumn})
        Me.ResultsGrid.SetAutoNumber(False)
        Me.ResultsGrid.SetFooterLocked(False)
        Me.ResultsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ResultsGrid.EnableHeadersVisualStyles = False
        Me.ResultsGrid.SetMergeHeaders(False)
        Me.ResultsGrid.SetEnterTabs(False)
        Me.ResultsGrid.SetAllowSort(False)
        Me.ResultsGrid.Location = New System.Drawing.Point(0, 44)
        Me.ResultsGrid.SetMergeHeaderColor(System.Drawing.SystemColors.Control)
        Me.ResultsGrid.MergeColumnNames = CType(resources.GetObject("DataGridView1.MergeColumnNames"), System.Collections.Generic.List(Of String))
        Me.ResultsGrid.Name = "DataGridView1"
        Me.ResultsGrid.SetCopyEnabled(True)
        Me.ResultsGrid.SetPasteEnabled(False)
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.RowTemplate.Height = 23
        Me.ResultsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ResultsGrid.Size = New System.Drawing.Size(877, 282)
        Me.ResultsGrid.SetSearchTerms(Nothing)
        Me.ResultsGrid.SetFooterColor(System.Drawing.Color.Empty)
        Me.ResultsGrid.SetFooterGap(0)
        Me.ResultsGrid.SetFooterVisible(False)
        Me.ResultsGrid.SetTitle(Nothing)
        Me.ResultsGrid.SetAutoHide(False)
        Me.ResultsGrid.TabIndex = 7
        '
        'IndexGridColumn
        '
        Me.IndexGridColumn.DataPropertyName = "小票号"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "yy0000-00"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.IndexGridColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.IndexGridColumn.HeaderText = "小票号"
        Me.IndexGridColumn.Name = "小票号"
        Me.IndexGridColumn.ReadOnly = True
        Me.IndexGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ReferenceGridColumn
        '
        Me.ReferenceGridColumn.DataPropertyName = "商品"
        Me.ReferenceGridColumn.HeaderText = "商品"
        Me.ReferenceGridColumn.Name = "商品"
        Me.ReferenceGridColumn.ReadOnly = True
        Me.ReferenceGridColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReferenceGridColumn.SetVoucherNoEnabled(False)
        Me.ReferenceGridColumn.Width = 80
        '
        'NameGridColumn
        '
        Me.NameGridColumn.DataPropertyName = "规格"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.NameGridColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.NameGridColumn.HeaderText = "规格"
        Me.NameGridColumn.Name = "规格"
        Me.NameGridColumn.ReadOnly = True
        Me.NameGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameGridColumn.Width = 200
        '
        'QuantityGridColumn
        '
        Me.QuantityGridColumn.DataPropertyName = "数量"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "######0.000"
        Me.QuantityGridColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.QuantityGridColumn.HeaderText = "数量"
        Me.QuantityGridColumn.Name = "数量"
        Me.QuantityGridColumn.ReadOnly = True
        Me.QuantityGridColumn.Width = 80
        '
        'AmountGridColumn
        '
        Me.AmountGridColumn.DataPropertyName = "金额"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "######0.000"
        Me.AmountGridColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.AmountGridColumn.HeaderText = "金额"
        Me.AmountGridColumn.Name = "金额"
        Me.AmountGridColumn.ReadOnly = True
        Me.AmountGridColumn.Width = 80
        '
        'DiscountGridColumn
        '
        Me.DiscountGridColumn.DataPropertyName = "折扣"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DiscountGridColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DiscountGridColumn.HeaderText = "折扣"
        Me.DiscountGridColumn.Name = "折扣"
        Me.DiscountGridColumn.ReadOnly = True
        Me.DiscountGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DiscountGridColumn.Width = 80
        '
        'TaxGridColumn
        '
        Me.TaxGridColumn.DataPropertyName = "实际金额"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "######0.000"
        Me.TaxGridColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.TaxGridColumn.HeaderText = "数量"
        Me.TaxGridColumn.Name = "实际金额"
        Me.TaxGridColumn.ReadOnly = True
        Me.TaxGridColumn.Width = 80
        '
        'TotalGridColumn
        '
        Me.TotalGridColumn.DataPropertyName = "单价"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "######0.000"
        Me.TotalGridColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.TotalGridColumn.HeaderText = "金额"
        Me.TotalGridColumn.Name = "单价"
        Me.TotalGridColumn.ReadOnly = True
        Me.TotalGridColumn.Width = 80
        '
        'BalanceGridColumn
        '
        Me.BalanceGridColumn.DataPropertyName = "库存数"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.BalanceGridColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.BalanceGridColumn.HeaderText = "折扣"
        Me.BalanceGridColumn.Name = "库存数"
        Me.BalanceGridColumn.ReadOnly = True
        Me.BalanceGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.BalanceGridColumn.Width = 80
        '
        'CountGridColumn
        '
        Me.CountGridColumn.DataPropertyName = "时间"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CountGridColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.CountGridColumn.HeaderText = "时间"
        Me.CountGridColumn.Name = "时间"
        Me.CountGridColumn.ReadOnly = True
        Me.CountGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CountGridColumn.Width = 40
        '
        'UnitPriceGridColumn
        '
        Me.UnitPriceGridColumn.DataPropertyName = "利润"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "######0.000"
        Me.UnitPriceGridColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.UnitPriceGridColumn.HeaderText = "数量"
        Me.UnitPriceGridColumn.Name = "利润"
        Me.UnitPriceGridColumn.ReadOnly = True
        Me.UnitPriceGridColumn.Width = 80
        '
        'SubtotalGridColumn
        '
        Me.SubtotalGridColumn.DataPropertyName = ""
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "######0.000"
        Me.SubtotalGridColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.SubtotalGridColumn.HeaderText = "金额"
        Me.SubtotalGridColumn.Name = ""
        Me.SubtotalGridColumn.ReadOnly = True
        Me.SubtotalGridColumn.Width = 80
        '
        'MarginGridColumn
        '
        Me.MarginGridColumn.DataPropertyName = ""
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "0"
        DataGridViewCellStyle14.NullValue = ""
        Me.MarginGridColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.MarginGridColumn.HeaderText = "折扣"
        Me.MarginGridColumn.Name = ""
        Me.MarginGridColumn.ReadOnly = True
        Me.MarginGridColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'HiddenGridColumn
        '
        Me.HiddenGridColumn.DataPropertyName = "类型"
        Me.HiddenGridColumn.HeaderText = "类型"
        Me.HiddenGridColumn.Name = "类型"
        Me.HiddenGridColumn.ReadOnly = True
        Me.HiddenGridColumn.Visible = False
        '
        'SummaryGridControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ResultsGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Name = "SummaryGridControl"
        Me.Size = New System.Drawing.Size(877, 326)
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ResultsGrid As EntryGrid
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResultDataSet As System.Data.DataSet
    Friend WithEvents ResultTable As System.Data.DataTable
    Friend WithEvents DataKeyColumn As System.Data.DataColumn
    Friend WithEvents DataLabelColumn As System.Data.DataColumn
    Friend WithEvents DataQuantityColumn As System.Data.DataColumn
    Friend WithEvents DataUnitPriceColumn As System.Data.DataColumn
    Friend WithEvents DataSubtotalColumn As System.Data.DataColumn
    Friend WithEvents DataTaxColumn As System.Data.DataColumn
    Friend WithEvents DataDiscountColumn As System.Data.DataColumn
    Friend WithEvents DataNoteColumn As System.Data.DataColumn
    Friend WithEvents DataCodeColumn As System.Data.DataColumn
    Friend WithEvents DataDescriptionColumn As System.Data.DataColumn
    Friend WithEvents DataCategoryColumn As System.Data.DataColumn
    Friend WithEvents DataVendorColumn As System.Data.DataColumn
    Friend WithEvents DataDateColumn As System.Data.DataColumn
    Friend WithEvents DataTotalColumn As System.Data.DataColumn
    Friend WithEvents IndexGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceGridColumn As VoucherNoColumn
    Friend WithEvents NameGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPriceGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubtotalGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarginGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
