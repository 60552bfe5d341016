<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsForm5
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsForm5))
        Dim lbl_Vouhno As System.Windows.Forms.Label
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New TempAccDataSet()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.HiddenStatusLabel = New System.Windows.Forms.ToolStripLabel()
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailGridView = New System.Windows.Forms.DataGridView()
        Me.DetailColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SortableDetailColumn = New ContractTextBoxColumn()
        Me.DetailColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimaryTableAdapter = New LinksTableAdapter()
        Me.AdapterManager = New TableAdapterManager()
        Me.SecondaryTableAdapter = New AccountTableAdapter10()
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.MasterGridView = New System.Windows.Forms.DataGridView()
        Me.MasterColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterCheckColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MasterColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailSplitContainer = New System.Windows.Forms.SplitContainer()
        lbl_Vouhno = New System.Windows.Forms.Label()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        CType(Me.MasterGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailSplitContainer.Panel1.SuspendLayout()
        Me.DetailSplitContainer.Panel2.SuspendLayout()
        Me.DetailSplitContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_Vouhno
        '
        lbl_Vouhno.AutoSize = True
        lbl_Vouhno.Location = New System.Drawing.Point(8, 22)
        lbl_Vouhno.Name = "lbl_Vouhno"
        lbl_Vouhno.Size = New System.Drawing.Size(59, 12)
        lbl_Vouhno.TabIndex = 1
        lbl_Vouhno.Text = "傳票編號"
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.AddNewButton
        Me.BindingNavigator.BindingSource = Me.MasterBindingSource
        Me.BindingNavigator.CountItem = Nothing
        Me.BindingNavigator.DeleteItem = Me.DeleteButton
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.HiddenStatusLabel})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Nothing
        Me.BindingNavigator.MoveLastItem = Nothing
        Me.BindingNavigator.MoveNextItem = Nothing
        Me.BindingNavigator.MovePreviousItem = Nothing
        Me.BindingNavigator.Name = "nav"
        Me.BindingNavigator.PositionItem = Nothing
        Me.BindingNavigator.Size = New System.Drawing.Size(619, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'AddNewButton
        '
        Me.AddNewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewButton.Image = CType(resources.GetObject("btn_Add.Image"), System.Drawing.Image)
        Me.AddNewButton.Name = "btn_Add"
        Me.AddNewButton.RightToLeftAutoMirrorImage = True
        Me.AddNewButton.Size = New System.Drawing.Size(23, 22)
        Me.AddNewButton.Text = "新增項目"
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.AllowNew = True
        Me.MasterBindingSource.DataMember = Me.DataSet.GetTable03().TableName
        Me.MasterBindingSource.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "ds"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "BtnDel"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton.Text = "删除"
        '
        'SaveButton
        '
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "btnUp"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "btnUp"
        '
        'HiddenStatusLabel
        '
        Me.HiddenStatusLabel.Name = "lblCradit"
        Me.HiddenStatusLabel.Size = New System.Drawing.Size(248, 22)
        Me.HiddenStatusLabel.Text = "貸方金額總額："
        Me.HiddenStatusLabel.Visible = False
        '
        'FilterTextBox
        '
        Me.FilterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "VOUHNO", True))
        Me.FilterTextBox.Location = New System.Drawing.Point(73, 19)
        Me.FilterTextBox.Name = "txt_Vouhno"
        Me.FilterTextBox.Size = New System.Drawing.Size(233, 21)
        Me.FilterTextBox.TabIndex = 2
        '
        'DetailBindingSource
        '
        Me.DetailBindingSource.AllowNew = True
        Me.DetailBindingSource.DataSource = Me.MasterBindingSource
        Me.DetailBindingSource.DataMember = ResourceStrings.GetString(2145661888)
        '
        'DetailGridView
        '
        Me.DetailGridView.AutoGenerateColumns = False
        Me.DetailGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DetailGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DetailColumn1, Me.DetailColumn2, Me.DetailColumn3, Me.DetailColumn4, Me.SortableDetailColumn, Me.DetailColumn6, Me.DetailColumn7, Me.DetailColumn8, Me.DetailColumn9, Me.DetailColumn10, Me.DetailColumn11, Me.DetailColumn12, Me.DetailColumn13, Me.DetailColumn14, Me.DetailColumn15, Me.DetailColumn16, Me.DetailColumn17, Me.DetailColumn18, Me.DetailColumn19, Me.DetailColumn20, Me.DetailColumn21})
        Me.DetailGridView.DataSource = Me.DetailBindingSource
        Me.DetailGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailGridView.EnableHeadersVisualStyles = False
        Me.DetailGridView.Location = New System.Drawing.Point(0, 0)
        Me.DetailGridView.Name = "dgvDetail"
        Me.DetailGridView.RowTemplate.Height = 23
        Me.DetailGridView.Size = New System.Drawing.Size(443, 295)
        Me.DetailGridView.TabIndex = 3
        '
        'DetailColumn1
        '
        Me.DetailColumn1.DataPropertyName = "VOUHSEQ"
        Me.DetailColumn1.HeaderText = "VOUHSEQ"
        Me.DetailColumn1.Name = "VOUHSEQDataGridViewTextBoxColumn"
        Me.DetailColumn1.Visible = False
        '
        'DetailColumn2
        '
        Me.DetailColumn2.DataPropertyName = "VOUHNO"
        Me.DetailColumn2.HeaderText = "VOUHNO"
        Me.DetailColumn2.Name = "VOUHNODataGridViewTextBoxColumn"
        Me.DetailColumn2.Visible = False
        '
        'DetailColumn3
        '
        Me.DetailColumn3.DataPropertyName = "CREATEDATE"
        Me.DetailColumn3.HeaderText = "CREATEDATE"
        Me.DetailColumn3.Name = "CREATEDATEDataGridViewTextBoxColumn"
        Me.DetailColumn3.Visible = False
        '
        'DetailColumn4
        '
        Me.DetailColumn4.DataPropertyName = "ACCNO"
        Me.DetailColumn4.HeaderText = "科目代號"
        Me.DetailColumn4.Name = "ACCNODataGridViewTextBoxColumn"
        '
        'SortableDetailColumn
        '
        Me.SortableDetailColumn.DataPropertyName = "ACCNONAME"
        Me.SortableDetailColumn.HeaderText = "科目名稱"
        Me.SortableDetailColumn.Name = "TransVouhno"
        Me.SortableDetailColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SortableDetailColumn.SetShowAcctFullName(False)
        Me.SortableDetailColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DetailColumn6
        '
        Me.DetailColumn6.DataPropertyName = "SUBJECT"
        Me.DetailColumn6.HeaderText = "SUBJECT"
        Me.DetailColumn6.Name = "SUBJECTDataGridViewTextBoxColumn"
        Me.DetailColumn6.Visible = False
        '
        'DetailColumn7
        '
        Me.DetailColumn7.DataPropertyName = "DR2"
        Me.DetailColumn7.HeaderText = "DR2"
        Me.DetailColumn7.Name = "DR2DataGridViewTextBoxColumn"
        Me.DetailColumn7.Visible = False
        '
        'DetailColumn8
        '
        Me.DetailColumn8.DataPropertyName = "CR2"
        Me.DetailColumn8.HeaderText = "CR2"
        Me.DetailColumn8.Name = "CR2DataGridViewTextBoxColumn"
        Me.DetailColumn8.Visible = False
        '
        'DetailColumn9
        '
        Me.DetailColumn9.DataPropertyName = "CHECKNO"
        Me.DetailColumn9.HeaderText = "CHECKNO"
        Me.DetailColumn9.Name = "CHECKNODataGridViewTextBoxColumn"
        Me.DetailColumn9.Visible = False
        '
        'DetailColumn10
        '
        Me.DetailColumn10.DataPropertyName = "RECIPIENT"
        Me.DetailColumn10.HeaderText = "RECIPIENT"
        Me.DetailColumn10.Name = "RECIPIENTDataGridViewTextBoxColumn"
        Me.DetailColumn10.Visible = False
        '
        'DetailColumn11
        '
        Me.DetailColumn11.DataPropertyName = "VIPNAME"
        Me.DetailColumn11.HeaderText = "VIPNAME"
        Me.DetailColumn11.Name = "VIPNAMEDataGridViewTextBoxColumn"
        Me.DetailColumn11.Visible = False
        '
        'DetailColumn12
        '
        Me.DetailColumn12.DataPropertyName = "VIPCODE"
        Me.DetailColumn12.HeaderText = "VIPCODE"
        Me.DetailColumn12.Name = "VIPCODEDataGridViewTextBoxColumn"
        Me.DetailColumn12.Visible = False
        '
        'DetailColumn13
        '
        Me.DetailColumn13.DataPropertyName = "REMARK"
        Me.DetailColumn13.HeaderText = "REMARK"
        Me.DetailColumn13.Name = "REMARKDataGridViewTextBoxColumn"
        Me.DetailColumn13.Visible = False
        '
        'DetailColumn14
        '
        Me.DetailColumn14.DataPropertyName = "DEPARTMENT"
        Me.DetailColumn14.HeaderText = "DEPARTMENT"
        Me.DetailColumn14.Name = "DEPARTMENTDataGridViewTextBoxColumn"
        '
        'DetailColumn15
        '
        Me.DetailColumn15.DataPropertyName = "MAKER"
        Me.DetailColumn15.HeaderText = "經辦人"
        Me.DetailColumn15.Name = "MAKERDataGridViewTextBoxColumn"
        '
        'DetailColumn16
        '
        Me.DetailColumn16.DataPropertyName = "RECIPNAME"
        Me.DetailColumn16.HeaderText = "RECIPNAME"
        Me.DetailColumn16.Name = "RECIPNAMEDataGridViewTextBoxColumn"
        Me.DetailColumn16.Visible = False
        '
        'DetailColumn17
        '
        Me.DetailColumn17.DataPropertyName = "MAKERNAME"
        Me.DetailColumn17.HeaderText = "MAKERNAME"
        Me.DetailColumn17.Name = "MAKERNAMEDataGridViewTextBoxColumn"
        Me.DetailColumn17.Visible = False
        '
        'DetailColumn18
        '
        Me.DetailColumn18.DataPropertyName = "ACCNAME"
        Me.DetailColumn18.HeaderText = "ACCNAME"
        Me.DetailColumn18.Name = "ACCNAMEDataGridViewTextBoxColumn"
        Me.DetailColumn18.Visible = False
        '
        'DetailColumn19
        '
        Me.DetailColumn19.DataPropertyName = "DEPTNAME"
        Me.DetailColumn19.HeaderText = "DEPTNAME"
        Me.DetailColumn19.Name = "DEPTNAMEDataGridViewTextBoxColumn"
        Me.DetailColumn19.Visible = False
        '
        'DetailColumn20
        '
        Me.DetailColumn20.DataPropertyName = "CREATEDATE1"
        Me.DetailColumn20.HeaderText = "CREATEDATE1"
        Me.DetailColumn20.Name = "CREATEDATE1DataGridViewTextBoxColumn"
        Me.DetailColumn20.Visible = False
        '
        'DetailColumn21
        '
        Me.DetailColumn21.DataPropertyName = "VOUHNO"
        Me.DetailColumn21.HeaderText = "VOUHNO"
        Me.DetailColumn21.Name = "VOUHNODataGridViewTextBoxColumn2"
        Me.DetailColumn21.Visible = False
        '
        'PrimaryTableAdapter
        '
        Me.PrimaryTableAdapter.SetClearBeforeFill(True)
        '
        'AdapterManager
        '
        Me.AdapterManager.SetUseDataSetBackup(False)
        Me.AdapterManager.SetTableAdapter02(Nothing)
        Me.AdapterManager.SetTableAdapter01(Nothing)
        Me.AdapterManager.SetTableAdapter04(Me.SecondaryTableAdapter)
        Me.AdapterManager.SetTableAdapter03(Me.PrimaryTableAdapter)
        Me.AdapterManager.SetTableAdapter06(Nothing)
        Me.AdapterManager.SetTableAdapter05(Nothing)
        Me.AdapterManager.SetTableAdapter07(Nothing)
        Me.AdapterManager.SetTableAdapter08(Nothing)
        Me.AdapterManager.SetTableAdapter09(Nothing)
        Me.AdapterManager.SetTableAdapter10(Nothing)
        Me.AdapterManager.SetTableAdapter11(Nothing)
        Me.AdapterManager.SetTableAdapter39(Nothing)
        Me.AdapterManager.SetTableAdapter12(Nothing)
        Me.AdapterManager.SetTableAdapter13(Nothing)
        Me.AdapterManager.SetTableAdapter37(Nothing)
        Me.AdapterManager.SetTableAdapter14(Nothing)
        Me.AdapterManager.SetTableAdapter15(Nothing)
        Me.AdapterManager.SetTableAdapter17(Nothing)
        Me.AdapterManager.SetTableAdapter18(Nothing)
        Me.AdapterManager.SetTableAdapter19(Nothing)
        Me.AdapterManager.SetTableAdapter16(Nothing)
        Me.AdapterManager.SetTableAdapter20(Nothing)
        Me.AdapterManager.SetTableAdapter36(Nothing)
        Me.AdapterManager.SetTableAdapter21(Nothing)
        Me.AdapterManager.SetTableAdapter23(Nothing)
        Me.AdapterManager.SetTableAdapter24(Nothing)
        Me.AdapterManager.SetTableAdapter22(Nothing)
        Me.AdapterManager.SetTableAdapter25(Nothing)
        Me.AdapterManager.SetTableAdapter38(Nothing)
        Me.AdapterManager.SetTableAdapter28(Nothing)
        Me.AdapterManager.SetTableAdapter27(Nothing)
        Me.AdapterManager.SetTableAdapter29(Nothing)
        Me.AdapterManager.SetTableAdapter26(Nothing)
        Me.AdapterManager.SetTableAdapter30(Nothing)
        Me.AdapterManager.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.AdapterManager.SetTableAdapter31(Nothing)
        Me.AdapterManager.SetTableAdapter32(Nothing)
        Me.AdapterManager.SetTableAdapter34(Nothing)
        Me.AdapterManager.SetTableAdapter35(Nothing)
        Me.AdapterManager.SetTableAdapter33(Nothing)
        '
        'SecondaryTableAdapter
        '
        Me.SecondaryTableAdapter.SetClearBeforeFill(True)
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.MainSplitContainer.Location = New System.Drawing.Point(0, 25)
        Me.MainSplitContainer.Name = "scOrder"
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.AutoScroll = True
        Me.MainSplitContainer.Panel1.Controls.Add(Me.MasterGridView)
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.Controls.Add(Me.DetailSplitContainer)
        Me.MainSplitContainer.Size = New System.Drawing.Size(619, 361)
        Me.MainSplitContainer.SplitterDistance = 172
        Me.MainSplitContainer.TabIndex = 4
        '
        'MasterGridView
        '
        Me.MasterGridView.AllowUserToAddRows = False
        Me.MasterGridView.AutoGenerateColumns = False
        Me.MasterGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MasterGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MasterColumn1, Me.MasterColumn2, Me.MasterColumn3, Me.MasterColumn4, Me.MasterColumn5, Me.MasterColumn6, Me.MasterColumn7, Me.MasterColumn8, Me.MasterCheckColumn, Me.MasterColumn10})
        Me.MasterGridView.DataSource = Me.MasterBindingSource
        Me.MasterGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MasterGridView.EnableHeadersVisualStyles = False
        Me.MasterGridView.Location = New System.Drawing.Point(0, 0)
        Me.MasterGridView.Name = "dgvMaster"
        Me.MasterGridView.ReadOnly = True
        Me.MasterGridView.RowHeadersWidth = 21
        Me.MasterGridView.RowTemplate.Height = 23
        Me.MasterGridView.Size = New System.Drawing.Size(172, 361)
        Me.MasterGridView.TabIndex = 0
        '
        'MasterColumn1
        '
        Me.MasterColumn1.DataPropertyName = "VOUHSEQ"
        Me.MasterColumn1.HeaderText = "VOUHSEQ"
        Me.MasterColumn1.Name = "VOUHSEQDataGridViewTextBoxColumn1"
        Me.MasterColumn1.ReadOnly = True
        Me.MasterColumn1.Visible = False
        '
        'MasterColumn2
        '
        Me.MasterColumn2.DataPropertyName = "VOUHNO"
        Me.MasterColumn2.HeaderText = "傳票號碼"
        Me.MasterColumn2.Name = "VOUHNODataGridViewTextBoxColumn1"
        Me.MasterColumn2.ReadOnly = True
        Me.MasterColumn2.Width = 150
        '
        'MasterColumn3
        '
        Me.MasterColumn3.DataPropertyName = "COLUMN3"
        Me.MasterColumn3.HeaderText = "COLUMN3"
        Me.MasterColumn3.Name = "COLUMN3DataGridViewTextBoxColumn"
        Me.MasterColumn3.ReadOnly = True
        Me.MasterColumn3.Visible = False
        '
        'MasterColumn4
        '
        Me.MasterColumn4.DataPropertyName = "COLUMN4"
        Me.MasterColumn4.HeaderText = "COLUMN4"
        Me.MasterColumn4.Name = "COLUMN4DataGridViewTextBoxColumn"
        Me.MasterColumn4.ReadOnly = True
        Me.MasterColumn4.Visible = False
        '
        'MasterColumn5
        '
        Me.MasterColumn5.DataPropertyName = "COLUMN5"
        Me.MasterColumn5.HeaderText = "COLUMN5"
        Me.MasterColumn5.Name = "COLUMN5DataGridViewTextBoxColumn"
        Me.MasterColumn5.ReadOnly = True
        Me.MasterColumn5.Visible = False
        '
        'MasterColumn6
        '
        Me.MasterColumn6.DataPropertyName = "COLUMN6"
        Me.MasterColumn6.HeaderText = "COLUMN6"
        Me.MasterColumn6.Name = "COLUMN6DataGridViewTextBoxColumn"
        Me.MasterColumn6.ReadOnly = True
        Me.MasterColumn6.Visible = False
        '
        'MasterColumn7
        '
        Me.MasterColumn7.DataPropertyName = "COLUMN7"
        Me.MasterColumn7.HeaderText = "COLUMN7"
        Me.MasterColumn7.Name = "COLUMN7DataGridViewTextBoxColumn"
        Me.MasterColumn7.ReadOnly = True
        Me.MasterColumn7.Visible = False
        '
        'MasterColumn8
        '
        Me.MasterColumn8.DataPropertyName = "VOUHNO"
        Me.MasterColumn8.HeaderText = "VOUHNO"
        Me.MasterColumn8.Name = "VOUHNODataGridViewTextBoxColumn3"
        Me.MasterColumn8.ReadOnly = True
        Me.MasterColumn8.Visible = False
        '
        'MasterCheckColumn
        '
        Me.MasterCheckColumn.DataPropertyName = "COLUMN9"
        Me.MasterCheckColumn.HeaderText = "COLUMN9"
        Me.MasterCheckColumn.Name = "COLUMN9DataGridViewCheckBoxColumn"
        Me.MasterCheckColumn.ReadOnly = True
        Me.MasterCheckColumn.Visible = False
        '
        'MasterColumn10
        '
        Me.MasterColumn10.DataPropertyName = "COLUMN10"
        Me.MasterColumn10.HeaderText = "COLUMN10"
        Me.MasterColumn10.Name = "COLUMN10DataGridViewTextBoxColumn"
        Me.MasterColumn10.ReadOnly = True
        Me.MasterColumn10.Visible = False
        '
        'DetailSplitContainer
        '
        Me.DetailSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.DetailSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.DetailSplitContainer.Name = "scLeft"
        Me.DetailSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'DetailSplitContainer.Panel1
        '
        Me.DetailSplitContainer.Panel1.Controls.Add(Me.FilterTextBox)
        Me.DetailSplitContainer.Panel1.Controls.Add(lbl_Vouhno)
        '
        'DetailSplitContainer.Panel2
        '
        Me.DetailSplitContainer.Panel2.Controls.Add(Me.DetailGridView)
        Me.DetailSplitContainer.Size = New System.Drawing.Size(443, 361)
        Me.DetailSplitContainer.SplitterDistance = 62
        Me.DetailSplitContainer.TabIndex = 4
        '
        'RecordsForm5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(619, 386)
        Me.Controls.Add(Me.MainSplitContainer)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RecordsForm5"
        Me.Text = "雜項支出"
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        CType(Me.MasterGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailSplitContainer.Panel1.ResumeLayout(False)
        Me.DetailSplitContainer.Panel1.PerformLayout()
        Me.DetailSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.DetailSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailSplitContainer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
        ' Sorted once the list is bound (Mono's BindingSource rejects a sort while it initializes).
        Me.MasterBindingSource.Sort = "VOUHNO"

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrimaryTableAdapter As LinksTableAdapter
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SecondaryTableAdapter As AccountTableAdapter10
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MasterGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MasterColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MasterCheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MasterColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents HiddenStatusLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DetailColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SortableDetailColumn As ContractTextBoxColumn
    Friend WithEvents DetailColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DetailColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
