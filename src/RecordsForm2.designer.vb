<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsForm2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsForm2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.t_acc_base = New TempAccDataSet()
        Me.a_acc_baseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.t_acc_baseTableAdapter = New AccountsTableAdapter15()
        Me.TableAdapterManager = New Global.garlatec.TableAdapterManager()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripbtwzje = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripbtdayinjilu = New System.Windows.Forms.ToolStripButton()
        Me.Dvsource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fenvelix_comboxitem = New AccountTableAdapter14()
        Me.fenvelix_tawitems_acc_subject = New LinedDataGridView()
        Me.IDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nuberColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descriptionColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.no2Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fchColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.basenameColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New CalendarColumn()
        Me.cbmxtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.basetypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.basenoColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.basemnameColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.basemnoColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.trade_item = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.trade_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.trade_ok = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.a_acc_tb_rule = New CalendarColumn()
        Me.cs_item = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs_mh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs_level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs_mc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs_ms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.t_acc_base, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a_acc_baseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.Dvsource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenvelix_tawitems_acc_subject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_acc_base
        '
        Me.t_acc_base.DataSetName = "t_acc_base"
        Me.t_acc_base.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'a_acc_baseBindingSource
        '
        Me.a_acc_baseBindingSource.DataMember = "t_acc_base"
        Me.a_acc_baseBindingSource.DataSource = Me.t_acc_base
        '
        't_acc_baseTableAdapter
        '
        Me.t_acc_baseTableAdapter.SetClearBeforeFill(True)
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.SetUseDataSetBackup(False)
        Me.TableAdapterManager.SetTableAdapter02(Nothing)
        Me.TableAdapterManager.SetTableAdapter01(Nothing)
        Me.TableAdapterManager.SetTableAdapter04(Nothing)
        Me.TableAdapterManager.SetTableAdapter03(Nothing)
        Me.TableAdapterManager.SetTableAdapter06(Nothing)
        Me.TableAdapterManager.SetTableAdapter05(Nothing)
        Me.TableAdapterManager.SetTableAdapter07(Nothing)
        Me.TableAdapterManager.SetTableAdapter08(Nothing)
        Me.TableAdapterManager.SetTableAdapter09(Nothing)
        Me.TableAdapterManager.SetTableAdapter10(Nothing)
        Me.TableAdapterManager.SetTableAdapter11(Nothing)
        Me.TableAdapterManager.SetTableAdapter39(Nothing)
        Me.TableAdapterManager.SetTableAdapter12(Nothing)
        Me.TableAdapterManager.SetTableAdapter13(Nothing)
        Me.TableAdapterManager.SetTableAdapter41(Me.t_acc_baseTableAdapter)
        Me.TableAdapterManager.SetTableAdapter14(Nothing)
        Me.TableAdapterManager.SetTableAdapter15(Nothing)
        Me.TableAdapterManager.SetTableAdapter17(Nothing)
        Me.TableAdapterManager.SetTableAdapter18(Nothing)
        Me.TableAdapterManager.SetTableAdapter19(Nothing)
        Me.TableAdapterManager.SetTableAdapter16(Nothing)
        Me.TableAdapterManager.SetTableAdapter20(Nothing)
        Me.TableAdapterManager.SetTableAdapter36(Nothing)
        Me.TableAdapterManager.SetTableAdapter21(Nothing)
        Me.TableAdapterManager.SetTableAdapter23(Nothing)
        Me.TableAdapterManager.SetTableAdapter24(Nothing)
        Me.TableAdapterManager.SetTableAdapter22(Nothing)
        Me.TableAdapterManager.SetTableAdapter25(Nothing)
        Me.TableAdapterManager.SetTableAdapter38(Nothing)
        Me.TableAdapterManager.SetTableAdapter28(Nothing)
        Me.TableAdapterManager.SetTableAdapter27(Nothing)
        Me.TableAdapterManager.SetTableAdapter29(Nothing)
        Me.TableAdapterManager.SetTableAdapter26(Nothing)
        Me.TableAdapterManager.SetTableAdapter30(Nothing)
        Me.TableAdapterManager.SetUpdateOrder(Global.garlatec.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.TableAdapterManager.SetTableAdapter31(Nothing)
        Me.TableAdapterManager.SetTableAdapter32(Nothing)
        Me.TableAdapterManager.SetTableAdapter34(Nothing)
        Me.TableAdapterManager.SetTableAdapter35(Nothing)
        Me.TableAdapterManager.SetTableAdapter33(Nothing)
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.a_acc_baseBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSaveItem, Me.BindingNavigatorSeparator3, Me.ToolStripLabel1, Me.ToolStripbtwzje, Me.ToolStripbtdayinjilu})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(799, 25)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "添加新项"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(39, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "删除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSaveItem
        '
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorSaveItem.Text = "保存数据"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripLabel1.Text = "查找(可搜:名)"
        '
        'ToolStripbtwzje
        '
        Me.ToolStripbtwzje.Name = "ToolStripbtwzje"
        Me.ToolStripbtwzje.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripbtwzje.ToolTipText = "输入文本，来修改明细图筛选"
        '
        'ToolStripbtdayinjilu
        '
        Me.ToolStripbtdayinjilu.Image = CType(resources.GetObject("ToolStripbtdayinjilu.Image"), System.Drawing.Image)
        Me.ToolStripbtdayinjilu.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripbtdayinjilu.Name = "ToolStripbtdayinjilu"
        Me.ToolStripbtdayinjilu.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripbtdayinjilu.Text = "打印"
        '
        'Dvsource
        '
        Me.Dvsource.AllowNew = False
        Me.Dvsource.DataMember = Me.t_acc_base.GetTable11().TableName
        Me.Dvsource.DataSource = Me.t_acc_base
        Me.Dvsource.Filter = String.Empty
        '
        'fenvelix_comboxitem
        '
        Me.fenvelix_comboxitem.SetClearBeforeFill(True)
        '
        'fenvelix_tawitems_acc_subject
        '
        Me.fenvelix_tawitems_acc_subject.AllowUserToAddRows = False
        Me.fenvelix_tawitems_acc_subject.AutoGenerateColumns = False
        Me.fenvelix_tawitems_acc_subject.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fenvelix_tawitems_acc_subject.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.fenvelix_tawitems_acc_subject.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fenvelix_tawitems_acc_subject.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDColumn, Me.nuberColumn1, Me.descriptionColumn1, Me.no2Column1, Me.fchColumn1, Me.basenameColumn1, Me.Column3, Me.cbmxtype, Me.basetypeColumn, Me.basenoColumn1, Me.basemnameColumn1, Me.basemnoColumn1, Me.trade_item, Me.trade_no, Me.trade_ok, Me.a_acc_tb_rule, Me.cs_item, Me.cs_mh, Me.cs_level, Me.cs_mc, Me.cs_ms})
        Me.fenvelix_tawitems_acc_subject.DataSource = Me.a_acc_baseBindingSource
        Me.fenvelix_tawitems_acc_subject.SetColumnLinesEnabled(False)
        Me.fenvelix_tawitems_acc_subject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fenvelix_tawitems_acc_subject.EnableHeadersVisualStyles = False
        Me.fenvelix_tawitems_acc_subject.SetEnterTabsNext(True)
        Me.fenvelix_tawitems_acc_subject.Location = New System.Drawing.Point(0, 25)
        Me.fenvelix_tawitems_acc_subject.Name = "fenvelix_tawitems_acc_subject"
        Me.fenvelix_tawitems_acc_subject.SetArrowKeyNavigation(True)
        Me.fenvelix_tawitems_acc_subject.RowTemplate.Height = 23
        Me.fenvelix_tawitems_acc_subject.Size = New System.Drawing.Size(799, 323)
        Me.fenvelix_tawitems_acc_subject.TabIndex = 1
        '
        'IDColumn
        '
        Me.IDColumn.DataPropertyName = "basekm"
        Me.IDColumn.HeaderText = "科目"
        Me.IDColumn.Name = "IDColumn"
        Me.IDColumn.Width = 80
        '
        'nuberColumn1
        '
        Me.nuberColumn1.DataPropertyName = "nuber"
        Me.nuberColumn1.HeaderText = "nuber"
        Me.nuberColumn1.Name = "nuberColumn1"
        Me.nuberColumn1.Visible = False
        '
        'descriptionColumn1
        '
        Me.descriptionColumn1.DataPropertyName = "basename"
        Me.descriptionColumn1.HeaderText = "名称"
        Me.descriptionColumn1.Name = "descriptionColumn1"
        Me.descriptionColumn1.Visible = False
        '
        'no2Column1
        '
        Me.no2Column1.DataPropertyName = "basenumtm"
        Me.no2Column1.HeaderText = "mno"
        Me.no2Column1.Name = "no2Column1"
        Me.no2Column1.Visible = False
        '
        'fchColumn1
        '
        Me.fchColumn1.DataPropertyName = "basemadta"
        Me.fchColumn1.HeaderText = "辅助核算"
        Me.fchColumn1.Name = "fchColumn1"
        '
        'basenameColumn1
        '
        Me.basenameColumn1.DataPropertyName = "basemtype"
        Me.basenameColumn1.HeaderText = "basemtype"
        Me.basenameColumn1.Name = "basenameColumn1"
        Me.basenameColumn1.Visible = False
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "basevcllx"
        Me.Column3.HeaderText = "basevcllx"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column3.Visible = False
        '
        'cbmxtype
        '
        Me.cbmxtype.DataPropertyName = "basevcllb"
        Me.cbmxtype.HeaderText = "basevcllb"
        Me.cbmxtype.Name = "cbmxtype"
        Me.cbmxtype.Visible = False
        '
        'basetypeColumn
        '
        Me.basetypeColumn.DataPropertyName = "baseskm"
        DataGridViewCellStyle1.Format = "f3"
        Me.basetypeColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.basetypeColumn.HeaderText = "basetype"
        Me.basetypeColumn.Name = "basetypeColumn"
        Me.basetypeColumn.ToolTipText = "现金流量标示，1（只有末级流量才能标示），2（主流量的类型提示，提示资金流动方向" & _
    "）"
        Me.basetypeColumn.Width = 90
        '
        'basenoColumn1
        '
        Me.basenoColumn1.DataPropertyName = "baseldfm"
        Me.basenoColumn1.HeaderText = "baseno"
        Me.basenoColumn1.Name = "basenoColumn1"
        Me.basenoColumn1.Width = 60
        '
        'basemnameColumn1
        '
        Me.basemnameColumn1.DataPropertyName = "basehsfb"
        Me.basemnameColumn1.DataSource = Me.Dvsource
        Me.basemnameColumn1.DisplayMember = "basename"
        Me.basemnameColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.basemnameColumn1.HeaderText = "辅助账类"
        Me.basemnameColumn1.Name = "basehsfb"
        Me.basemnameColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.basemnameColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.basemnameColumn1.ValueMember = "basevno"
        Me.basemnameColumn1.Width = 110
        '
        'basemnoColumn1
        '
        Me.basemnoColumn1.DataPropertyName = "basecxhsfb"
        Me.basemnoColumn1.DataSource = Me.Dvsource
        Me.basemnoColumn1.DisplayMember = "basename"
        Me.basemnoColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.basemnoColumn1.HeaderText = "横向辅助核算"
        Me.basemnoColumn1.Name = "basemnoColumn1"
        Me.basemnoColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.basemnoColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.basemnoColumn1.ValueMember = "basevno"
        Me.basemnoColumn1.Width = 110
        '
        'trade_item
        '
        Me.trade_item.DataPropertyName = "dwbmc"
        Me.trade_item.HeaderText = "dwbmc"
        Me.trade_item.Name = "trade_item"
        Me.trade_item.Visible = False
        '
        'trade_no
        '
        Me.trade_no.DataPropertyName = "basevpjhzs"
        Me.trade_no.HeaderText = "basevpjhzs"
        Me.trade_no.Name = "trade_no"
        Me.trade_no.Visible = False
        '
        'trade_ok
        '
        Me.trade_ok.DataPropertyName = "basevgtp"
        Me.trade_ok.HeaderText = "basevgtp"
        Me.trade_ok.Name = "trade_ok"
        Me.trade_ok.Visible = False
        '
        'a_acc_tb_rule
        '
        Me.a_acc_tb_rule.DataPropertyName = "acc_tb_rule"
        Me.a_acc_tb_rule.HeaderText = "acc_tb_rule"
        Me.a_acc_tb_rule.Name = "a_acc_tb_rule"
        Me.a_acc_tb_rule.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.a_acc_tb_rule.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.a_acc_tb_rule.Visible = False
        '
        'cs_item
        '
        Me.cs_item.DataPropertyName = "basezsyye"
        Me.cs_item.HeaderText = "basezsyye"
        Me.cs_item.Name = "cs_item"
        Me.cs_item.Width = 150
        '
        'cs_mh
        '
        Me.cs_mh.DataPropertyName = "basequtf"
        Me.cs_mh.HeaderText = "basequtf"
        Me.cs_mh.Name = "cs_mh"
        Me.cs_mh.Visible = False
        '
        'cs_level
        '
        Me.cs_level.DataPropertyName = "baseqtc"
        Me.cs_level.HeaderText = "baseqtc"
        Me.cs_level.Name = "cs_level"
        Me.cs_level.Visible = False
        '
        'cs_mc
        '
        Me.cs_mc.DataPropertyName = "baseqshs"
        Me.cs_mc.HeaderText = "baseqshs"
        Me.cs_mc.Name = "cs_mc"
        Me.cs_mc.Visible = False
        '
        'cs_ms
        '
        Me.cs_ms.DataPropertyName = "baseisshow"
        Me.cs_ms.HeaderText = "baseisshow"
        Me.cs_ms.Name = "cs_ms"
        Me.cs_ms.Visible = False
        '
        'RecordsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 348)
        Me.Controls.Add(Me.fenvelix_tawitems_acc_subject)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "fenvelix_accbase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "会计科目"
        CType(Me.t_acc_base, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a_acc_baseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.Dvsource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenvelix_tawitems_acc_subject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        ' Sorted once the list is bound (Mono's BindingSource rejects a sort while it initializes).
        Me.Dvsource.Sort = "basevno"

    End Sub

    Friend WithEvents t_acc_base As TempAccDataSet
    Friend WithEvents a_acc_baseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents t_acc_baseTableAdapter As AccountsTableAdapter15
    Friend WithEvents TableAdapterManager As Global.garlatec.TableAdapterManager
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents fenvelix_tawitems_acc_subject As LinedDataGridView
    Friend WithEvents Dvsource As System.Windows.Forms.BindingSource
    Friend WithEvents fenvelix_comboxitem As AccountTableAdapter14
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripbtwzje As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripbtdayinjilu As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nuberColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descriptionColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents no2Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fchColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents basenameColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As CalendarColumn
    Friend WithEvents cbmxtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents basetypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents basenoColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents basemnameColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents basemnoColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents trade_item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents trade_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents trade_ok As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents a_acc_tb_rule As CalendarColumn
    Friend WithEvents cs_item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cs_mh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cs_level As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cs_mc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cs_ms As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
