<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm6))
        Me.DataSet = New TempAccDataSet()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Adapter = New AccountTableAdapter()
        Me.AdapterManager = New TableAdapterManager()
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton()
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton()
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton()
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton()
        Me.ThirdSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.FourthSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.HiddenLabel = New System.Windows.Forms.ToolStripLabel()
        Me.RecordGrid = New LinedDataGridView()
        Me.FirstColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecondColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThirdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FourthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FifthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SixthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LookupColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.LookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookupAdapter = New AccountTableAdapter14()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "拆分账数据集"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource
        '
        Me.BindingSource.DataSource = Me.DataSet
        Me.BindingSource.DataMember = Me.DataSet.GetTable12().TableName
        '
        'Adapter
        '
        Me.Adapter.SetClearBeforeFill(True)
        '
        'AdapterManager
        '
        Me.AdapterManager.SetUseDataSetBackup(False)
        Me.AdapterManager.SetTableAdapter02(Nothing)
        Me.AdapterManager.SetTableAdapter01(Nothing)
        Me.AdapterManager.SetTableAdapter04(Nothing)
        Me.AdapterManager.SetTableAdapter03(Nothing)
        Me.AdapterManager.SetTableAdapter06(Nothing)
        Me.AdapterManager.SetTableAdapter05(Nothing)
        Me.AdapterManager.SetTableAdapter07(Nothing)
        Me.AdapterManager.SetTableAdapter08(Nothing)
        Me.AdapterManager.SetTableAdapter09(Nothing)
        Me.AdapterManager.SetTableAdapter10(Nothing)
        Me.AdapterManager.SetTableAdapter11(Nothing)
        Me.AdapterManager.SetTableAdapter39(Nothing)
        Me.AdapterManager.SetTableAdapter12(Me.Adapter)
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
        'Navigator
        '
        Me.Navigator.AddNewItem = Me.AddNewButton
        Me.Navigator.BindingSource = Me.BindingSource
        Me.Navigator.CountItem = Me.CountLabel
        Me.Navigator.DeleteItem = Me.DeleteButton
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.FirstSeparator, Me.PositionTextBox, Me.CountLabel, Me.SecondSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.ThirdSeparator, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.FourthSeparator, Me.HiddenLabel})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.MoveFirstButton
        Me.Navigator.MoveLastItem = Me.MoveLastButton
        Me.Navigator.MoveNextItem = Me.MoveNextButton
        Me.Navigator.MovePreviousItem = Me.MovePreviousButton
        Me.Navigator.Name = "账套BindingNavigator"
        Me.Navigator.PositionItem = Me.PositionTextBox
        Me.Navigator.Size = New System.Drawing.Size(593, 25)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'AddNewButton
        '
        Me.AddNewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewButton.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.AddNewButton.Name = "BindingNavigatorAddNewItem"
        Me.AddNewButton.RightToLeftAutoMirrorImage = True
        Me.AddNewButton.Size = New System.Drawing.Size(23, 22)
        Me.AddNewButton.Text = "添加新项"
        '
        'CountLabel
        '
        Me.CountLabel.Name = "BindingNavigatorCountItem"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "共 {0} 项"
        Me.CountLabel.ToolTipText = "总项数"
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "BindingNavigatorDeleteItem"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton.Text = "删除"
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.MoveFirstButton.Name = "BindingNavigatorMoveFirstItem"
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = "移到第一条记录"
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.MovePreviousButton.Name = "BindingNavigatorMovePreviousItem"
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = "移到上一条记录"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "BindingNavigatorSeparator"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleName = "位置"
        Me.PositionTextBox.AutoSize = False
        Me.PositionTextBox.Name = "ToolStripTextBox1"
        Me.PositionTextBox.Size = New System.Drawing.Size(50, 23)
        Me.PositionTextBox.Text = "0"
        Me.PositionTextBox.ToolTipText = "当前位置"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "BindingNavigatorSeparator1"
        Me.SecondSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.MoveNextButton.Name = "BindingNavigatorMoveNextItem"
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = "移到下一条记录"
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.MoveLastButton.Name = "BindingNavigatorMoveLastItem"
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = "移到最后一条记录"
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = "BindingNavigatorSeparator2"
        Me.ThirdSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SaveButton
        '
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Image = CType(resources.GetObject("引入账套.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "引入账套"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "引入账套"
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = "BindingNavigatorSeparator3"
        Me.FourthSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'HiddenLabel
        '
        Me.HiddenLabel.Name = "ToolStripLabel2"
        Me.HiddenLabel.Size = New System.Drawing.Size(176, 22)
        Me.HiddenLabel.Text = "必须成组进入或退出房间"
        Me.HiddenLabel.Visible = False
        '
        'RecordGrid
        '
        Me.RecordGrid.AllowUserToAddRows = False
        Me.RecordGrid.AutoGenerateColumns = False
        Me.RecordGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RecordGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn, Me.FourthColumn, Me.FifthColumn, Me.SixthColumn, Me.HiddenIdColumn, Me.HiddenKeyColumn, Me.LookupColumn})
        Me.RecordGrid.DataSource = Me.BindingSource
        Me.RecordGrid.SetColumnLinesEnabled(False)
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.EnableHeadersVisualStyles = False
        Me.RecordGrid.SetEnterTabsNext(True)
        Me.RecordGrid.Location = New System.Drawing.Point(0, 25)
        Me.RecordGrid.Name = "账套DataGridView"
        Me.RecordGrid.SetArrowKeyNavigation(True)
        Me.RecordGrid.RowTemplate.Height = 23
        Me.RecordGrid.Size = New System.Drawing.Size(593, 282)
        Me.RecordGrid.TabIndex = 1
        '
        'FirstColumn
        '
        Me.FirstColumn.DataPropertyName = "ID"
        Me.FirstColumn.HeaderText = "ID"
        Me.FirstColumn.Name = "ID"
        Me.FirstColumn.Width = 60
        '
        'SecondColumn
        '
        Me.SecondColumn.DataPropertyName = "帐套编号"
        Me.SecondColumn.HeaderText = "帐套编号"
        Me.SecondColumn.Name = "Column1"
        Me.SecondColumn.Width = 60
        '
        'ThirdColumn
        '
        Me.ThirdColumn.DataPropertyName = "名称"
        Me.ThirdColumn.HeaderText = "名称"
        Me.ThirdColumn.Name = "DataGridViewTextBoxColumn1"
        Me.ThirdColumn.ToolTipText = "帐套名称"
        Me.ThirdColumn.Width = 80
        '
        'FourthColumn
        '
        Me.FourthColumn.DataPropertyName = "所属公司"
        Me.FourthColumn.HeaderText = "所属公司"
        Me.FourthColumn.Name = "Column2"
        Me.FourthColumn.Width = 80
        '
        'FifthColumn
        '
        Me.FifthColumn.DataPropertyName = "会计期间"
        Me.FifthColumn.HeaderText = "会计期间"
        Me.FifthColumn.Name = "Column3"
        Me.FifthColumn.Width = 80
        '
        'SixthColumn
        '
        Me.SixthColumn.DataPropertyName = "负责人"
        Me.SixthColumn.HeaderText = "负责人"
        Me.SixthColumn.Name = "Column4"
        Me.SixthColumn.Width = 80
        '
        'HiddenIdColumn
        '
        Me.HiddenIdColumn.DataPropertyName = "货币名称"
        Me.HiddenIdColumn.HeaderText = "币种"
        Me.HiddenIdColumn.Name = "Column5"
        Me.HiddenIdColumn.Visible = False
        '
        'HiddenKeyColumn
        '
        Me.HiddenKeyColumn.DataPropertyName = "货币ID"
        Me.HiddenKeyColumn.HeaderText = "货币ID"
        Me.HiddenKeyColumn.Name = "Column6"
        Me.HiddenKeyColumn.Visible = False
        '
        'LookupColumn
        '
        Me.LookupColumn.DataPropertyName = "模板ID"
        Me.LookupColumn.DataSource = Me.LookupBindingSource
        Me.LookupColumn.DisplayMember = "名称"
        Me.LookupColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.LookupColumn.HeaderText = "科目模板"
        Me.LookupColumn.Name = "模板"
        Me.LookupColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LookupColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.LookupColumn.ValueMember = "ID"
        Me.LookupColumn.Width = 110
        '
        'LookupBindingSource
        '
        Me.LookupBindingSource.AllowNew = False
        Me.LookupBindingSource.DataSource = Me.DataSet
        Me.LookupBindingSource.DataMember = Me.DataSet.GetTable11().TableName
        Me.LookupBindingSource.Filter = ""
        '
        'LookupAdapter
        '
        Me.LookupAdapter.SetClearBeforeFill(True)
        '
        'MainForm6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 307)
        Me.Controls.Add(Me.RecordGrid)
        Me.Controls.Add(Me.Navigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "创建帐套"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "账套管理"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        ' Sorted once the list is bound (Mono's BindingSource rejects a sort while it initializes).
        Me.LookupBindingSource.Sort = "ID"

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Adapter As AccountTableAdapter
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RecordGrid As LinedDataGridView
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HiddenLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupAdapter As AccountTableAdapter14
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SixthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LookupColumn As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
