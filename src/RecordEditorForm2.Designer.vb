<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordEditorForm2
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordEditorForm2))
        Me.DataSet = New TempAccDataSet()
        Me.RecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapter = New AccountTableAdapter14()
        Me.TableAdapterManager = New Global.garlatec.TableAdapterManager()
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton()
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton()
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton()
        Me.LeadingSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TrailingSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton()
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.RecordGrid = New LinedDataGridView()
        Me.TextColumn01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckColumn01 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn02 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn03 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn04 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn05 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn06 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn07 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn08 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn09 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TextColumn04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TextColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CheckColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TextColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "fphtSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecordBindingSource
        '
        Me.RecordBindingSource.DataMember = "fph"
        Me.RecordBindingSource.DataSource = Me.DataSet
        Me.RecordBindingSource.Sort = ""
        '
        'TableAdapter
        '
        Me.TableAdapter.SetClearBeforeFill(True)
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
        Me.TableAdapterManager.SetTableAdapter11(Me.TableAdapter)
        Me.TableAdapterManager.SetTableAdapter39(Nothing)
        Me.TableAdapterManager.SetTableAdapter12(Nothing)
        Me.TableAdapterManager.SetTableAdapter13(Nothing)
        Me.TableAdapterManager.SetTableAdapter37(Nothing)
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
        'Navigator
        '
        Me.Navigator.AddNewItem = Me.AddNewButton
        Me.Navigator.BindingSource = Me.RecordBindingSource
        Me.Navigator.CountItem = Me.CountLabel
        Me.Navigator.DeleteItem = Me.DeleteButton
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.LeadingSeparator, Me.PositionTextBox, Me.CountLabel, Me.TrailingSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.SaveSeparator, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.RefreshSeparator, Me.RefreshButton})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.MoveFirstButton
        Me.Navigator.MoveLastItem = Me.MoveLastButton
        Me.Navigator.MoveNextItem = Me.MoveNextButton
        Me.Navigator.MovePreviousItem = Me.MovePreviousButton
        Me.Navigator.Name = "bnJhd"
        Me.Navigator.PositionItem = Me.PositionTextBox
        Me.Navigator.Size = New System.Drawing.Size(923, 25)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'AddNewButton
        '
        Me.AddNewButton.Image = CType(resources.GetObject("tlbtnAddNew.Image"), System.Drawing.Image)
        Me.AddNewButton.Name = "tlbtnAddNew"
        Me.AddNewButton.RightToLeftAutoMirrorImage = True
        Me.AddNewButton.Size = New System.Drawing.Size(52, 22)
        Me.AddNewButton.Text = "添加(&A)"
        '
        'CountLabel
        '
        Me.CountLabel.Name = "tlblCount"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "/{0}"
        Me.CountLabel.ToolTipText = "总项数"
        '
        'DeleteButton
        '
        Me.DeleteButton.Image = CType(resources.GetObject("tlbtnDel.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "tlbtnDel"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(52, 22)
        Me.DeleteButton.Text = "删除(&D)"
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject("tlbtnMoveFirst.Image"), System.Drawing.Image)
        Me.MoveFirstButton.Name = "tlbtnMoveFirst"
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = "移到第一条记录"
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject("tlbtnMovePrev.Image"), System.Drawing.Image)
        Me.MovePreviousButton.Name = "tlbtnMovePrev"
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = "移到上一条记录"
        '
        'LeadingSeparator
        '
        Me.LeadingSeparator.Name = "ToolStripSeparator3"
        Me.LeadingSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleName = "位置"
        Me.PositionTextBox.AutoSize = False
        Me.PositionTextBox.Name = "tlbtxtPosItem"
        Me.PositionTextBox.Size = New System.Drawing.Size(50, 23)
        Me.PositionTextBox.Text = "0"
        Me.PositionTextBox.ToolTipText = "当前位置"
        '
        'TrailingSeparator
        '
        Me.TrailingSeparator.Name = "ToolStripSeparator4"
        Me.TrailingSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject("tlbtnMoveNext.Image"), System.Drawing.Image)
        Me.MoveNextButton.Name = "tlbtnMoveNext"
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = "移到下一条记录"
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject("tlbtnMoveLast.Image"), System.Drawing.Image)
        Me.MoveLastButton.Name = "tlbtnMoveLast"
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = "移到最后一条记录"
        '
        'SaveSeparator
        '
        Me.SaveSeparator.Name = "ToolStripSeparator1"
        Me.SaveSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SaveButton
        '
        Me.SaveButton.Image = CType(resources.GetObject("tlbtnSave.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "tlbtnSave"
        Me.SaveButton.Size = New System.Drawing.Size(52, 22)
        Me.SaveButton.Text = "保存(&S)"
        '
        'RefreshSeparator
        '
        Me.RefreshSeparator.Name = "ToolStripSeparator2"
        Me.RefreshSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'RefreshButton
        '
        Me.RefreshButton.Image = CType(resources.GetObject("tlbtnFind.Image"), System.Drawing.Image)
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.RefreshButton.Name = "tlbtnFind"
        Me.RefreshButton.Size = New System.Drawing.Size(52, 22)
        Me.RefreshButton.Text = "查找(&F)"
        '
        'RecordGrid
        '
        Me.RecordGrid.AllowUserToAddRows = True
        Me.RecordGrid.AutoGenerateColumns = False
        Me.RecordGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecordGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TextColumn01, Me.TextColumn02, Me.TextColumn03, Me.CheckColumn01, Me.CheckColumn02, Me.CheckColumn03, Me.CheckColumn04, Me.CheckColumn05, Me.CheckColumn06, Me.CheckColumn07, Me.CheckColumn08, Me.CheckColumn09, Me.CheckColumn10, Me.TextColumn04, Me.TextColumn05, Me.TextColumn06, Me.TextColumn07, Me.TextColumn08, Me.TextColumn09, Me.TextColumn10, Me.CheckColumn11, Me.CheckColumn12, Me.CheckColumn13, Me.CheckColumn14, Me.CheckColumn15, Me.CheckColumn16, Me.TextColumn11, Me.CheckColumn17, Me.CheckColumn18, Me.TextColumn12, Me.TextColumn13})
        Me.RecordGrid.DataSource = Me.RecordBindingSource
        Me.RecordGrid.SetColumnLinesEnabled(False)
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.EnableHeadersVisualStyles = False
        Me.RecordGrid.SetEnterTabsNext(False)
        Me.RecordGrid.Location = New System.Drawing.Point(0, 25)
        Me.RecordGrid.Name = "gdJhd"
        Me.RecordGrid.SetArrowKeyNavigation(True)
        Me.RecordGrid.RowTemplate.Height = 23
        Me.RecordGrid.Size = New System.Drawing.Size(923, 379)
        Me.RecordGrid.TabIndex = 1
        '
        'TextColumn01
        '
        Me.TextColumn01.DataPropertyName = "接收"
        Me.TextColumn01.HeaderText = "接收"
        Me.TextColumn01.Name = "DataGridViewTextBoxColumn7"
        Me.TextColumn01.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TextColumn02
        '
        Me.TextColumn02.DataPropertyName = "序号"
        Me.TextColumn02.HeaderText = "序号"
        Me.TextColumn02.Name = "DataGridViewTextBoxColumn2"
        Me.TextColumn02.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TextColumn03
        '
        Me.TextColumn03.DataPropertyName = "币种"
        Me.TextColumn03.HeaderText = "币种"
        Me.TextColumn03.Name = "DataGridViewTextBoxColumn3"
        Me.TextColumn03.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TextColumn03.Width = 40
        '
        'CheckColumn01
        '
        Me.CheckColumn01.DataPropertyName = "自动"
        Me.CheckColumn01.HeaderText = "自动对冲"
        Me.CheckColumn01.Name = "DataGridViewCheckBoxColumn8"
        Me.CheckColumn01.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CheckColumn01.Width = 60
        '
        'CheckColumn02
        '
        Me.CheckColumn02.DataPropertyName = "推出"
        Me.CheckColumn02.HeaderText = "推出"
        Me.CheckColumn02.Name = "DataGridViewCheckBoxColumn2"
        '
        'CheckColumn03
        '
        Me.CheckColumn03.DataPropertyName = "计入"
        Me.CheckColumn03.HeaderText = "计入"
        Me.CheckColumn03.Name = "DataGridViewCheckBoxColumn3"
        Me.CheckColumn03.Width = 60
        '
        'CheckColumn04
        '
        Me.CheckColumn04.DataPropertyName = "计量"
        Me.CheckColumn04.HeaderText = "计量"
        Me.CheckColumn04.Name = "DataGridViewCheckBoxColumn4"
        Me.CheckColumn04.Width = 60
        '
        'CheckColumn05
        '
        Me.CheckColumn05.DataPropertyName = "盈亏"
        Me.CheckColumn05.HeaderText = "盈亏"
        Me.CheckColumn05.Name = "DataGridViewCheckBoxColumn5"
        Me.CheckColumn05.Width = 60
        '
        'CheckColumn06
        '
        Me.CheckColumn06.DataPropertyName = "有效"
        Me.CheckColumn06.HeaderText = "有效"
        Me.CheckColumn06.Name = "DataGridViewCheckBoxColumn6"
        Me.CheckColumn06.Width = 60
        '
        'CheckColumn07
        '
        Me.CheckColumn07.DataPropertyName = "完整"
        Me.CheckColumn07.HeaderText = "完整"
        Me.CheckColumn07.Name = "DataGridViewCheckBoxColumn7"
        Me.CheckColumn07.Width = 60
        '
        'CheckColumn08
        '
        Me.CheckColumn08.DataPropertyName = "已核销"
        Me.CheckColumn08.HeaderText = "已核销"
        Me.CheckColumn08.Name = "DataGridViewCheckBoxColumn9"
        '
        'CheckColumn09
        '
        Me.CheckColumn09.DataPropertyName = "已结算"
        Me.CheckColumn09.HeaderText = "已结算"
        Me.CheckColumn09.Name = "DataGridViewCheckBoxColumn12"
        Me.CheckColumn09.Width = 60
        '
        'CheckColumn10
        '
        Me.CheckColumn10.DataPropertyName = "被核销"
        Me.CheckColumn10.HeaderText = "被核销"
        Me.CheckColumn10.Name = "DataGridViewCheckBoxColumn13"
        Me.CheckColumn10.Visible = False
        Me.CheckColumn10.Width = 60
        '
        'TextColumn04
        '
        Me.TextColumn04.DataPropertyName = "交货期"
        Me.TextColumn04.HeaderText = "交货期"
        Me.TextColumn04.Name = "DataGridViewTextBoxColumn8"
        Me.TextColumn04.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TextColumn04.Visible = False
        Me.TextColumn04.Width = 40
        '
        'TextColumn05
        '
        Me.TextColumn05.DataPropertyName = "发票号"
        Me.TextColumn05.HeaderText = "发票号"
        Me.TextColumn05.Name = "DataGridViewTextBoxColumn9"
        Me.TextColumn05.Visible = False
        '
        'TextColumn06
        '
        Me.TextColumn06.DataPropertyName = "报关单号"
        Me.TextColumn06.HeaderText = "报关单号"
        Me.TextColumn06.Name = "DataGridViewTextBoxColumn10"
        Me.TextColumn06.Visible = False
        '
        'TextColumn07
        '
        Me.TextColumn07.DataPropertyName = "汇率"
        Me.TextColumn07.HeaderText = "汇率"
        Me.TextColumn07.Name = "DataGridViewTextBoxColumn11"
        Me.TextColumn07.Visible = False
        '
        'TextColumn08
        '
        Me.TextColumn08.DataPropertyName = "数量"
        Me.TextColumn08.HeaderText = "数量"
        Me.TextColumn08.Name = "DataGridViewTextBoxColumn12"
        Me.TextColumn08.Visible = False
        '
        'TextColumn09
        '
        Me.TextColumn09.DataPropertyName = "价格"
        Me.TextColumn09.HeaderText = "价格"
        Me.TextColumn09.Name = "DataGridViewTextBoxColumn13"
        Me.TextColumn09.Visible = False
        '
        'TextColumn10
        '
        Me.TextColumn10.DataPropertyName = "进口费率"
        Me.TextColumn10.HeaderText = "进口费率"
        Me.TextColumn10.Name = "DataGridViewTextBoxColumn14"
        Me.TextColumn10.Visible = False
        '
        'CheckColumn11
        '
        Me.CheckColumn11.DataPropertyName = "国产"
        Me.CheckColumn11.HeaderText = "国产"
        Me.CheckColumn11.Name = "DataGridViewCheckBoxColumn10"
        Me.CheckColumn11.Visible = False
        '
        'CheckColumn12
        '
        Me.CheckColumn12.DataPropertyName = "登帐"
        Me.CheckColumn12.HeaderText = "登帐"
        Me.CheckColumn12.Name = "DataGridViewCheckBoxColumn11"
        Me.CheckColumn12.Visible = False
        '
        'CheckColumn13
        '
        Me.CheckColumn13.DataPropertyName = "库存"
        Me.CheckColumn13.HeaderText = "库存"
        Me.CheckColumn13.Name = "DataGridViewCheckBoxColumn17"
        Me.CheckColumn13.Visible = False
        '
        'CheckColumn14
        '
        Me.CheckColumn14.DataPropertyName = "关单"
        Me.CheckColumn14.HeaderText = "关单"
        Me.CheckColumn14.Name = "DataGridViewCheckBoxColumn18"
        Me.CheckColumn14.Visible = False
        '
        'CheckColumn15
        '
        Me.CheckColumn15.DataPropertyName = "自检"
        Me.CheckColumn15.HeaderText = "自检"
        Me.CheckColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.CheckColumn15.Visible = False
        '
        'CheckColumn16
        '
        Me.CheckColumn16.DataPropertyName = "july"
        Me.CheckColumn16.HeaderText = "july"
        Me.CheckColumn16.Name = "DataGridViewCheckBoxColumn16"
        Me.CheckColumn16.Visible = False
        '
        'TextColumn11
        '
        Me.TextColumn11.DataPropertyName = "bgbp"
        Me.TextColumn11.HeaderText = "bgbp"
        Me.TextColumn11.Name = "DataGridViewTextBoxColumn1"
        Me.TextColumn11.Visible = False
        '
        'CheckColumn17
        '
        Me.CheckColumn17.DataPropertyName = "forex"
        Me.CheckColumn17.HeaderText = "forex"
        Me.CheckColumn17.Name = "DataGridViewCheckBoxColumn1"
        Me.CheckColumn17.Visible = False
        '
        'CheckColumn18
        '
        Me.CheckColumn18.DataPropertyName = "jeft"
        Me.CheckColumn18.HeaderText = "jeft"
        Me.CheckColumn18.Name = "DataGridViewCheckBoxColumn14"
        Me.CheckColumn18.Visible = False
        '
        'TextColumn12
        '
        Me.TextColumn12.DataPropertyName = "jzs1"
        Me.TextColumn12.HeaderText = "jzs1"
        Me.TextColumn12.Name = "DataGridViewTextBoxColumn5"
        Me.TextColumn12.Visible = False
        '
        'TextColumn13
        '
        Me.TextColumn13.DataPropertyName = "jzs2"
        Me.TextColumn13.HeaderText = "jzs2"
        Me.TextColumn13.Name = "DataGridViewTextBoxColumn6"
        Me.TextColumn13.Visible = False
        '
        'RecordEditorForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(923, 404)
        Me.Controls.Add(Me.RecordGrid)
        Me.Controls.Add(Me.Navigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "jhd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "进货单"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents RecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapter As AccountTableAdapter14
    Friend WithEvents TableAdapterManager As Global.garlatec.TableAdapterManager
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LeadingSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents TrailingSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RecordGrid As LinedDataGridView
    Friend WithEvents RefreshSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextColumn01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckColumn01 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn02 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn03 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn04 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn05 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn06 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn07 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn08 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn09 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TextColumn04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TextColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TextColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
