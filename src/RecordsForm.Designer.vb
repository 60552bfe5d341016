<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsForm))
        Me.RecordsDataSet = New TempAccDataSet
        Me.RecordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookupAdapter = New AccountTableAdapter6
        Me.RecordsAdapter = New TableAdapterManager
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PositionBox = New System.Windows.Forms.ToolStripTextBox
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton
        Me.ThirdSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveButton = New System.Windows.Forms.ToolStripButton
        Me.FourthSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SearchLabel = New System.Windows.Forms.ToolStripLabel
        Me.SearchBox = New System.Windows.Forms.ToolStripTextBox
        Me.Grid = New LinedDataGridView()
        Me.PrimaryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WideColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenColumnOne = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenColumnTwo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenColumnThree = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenColumnFour = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenColumnFive = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenColumnSix = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImageColumn = New System.Windows.Forms.DataGridViewImageColumn
        Me.HiddenColumnSeven = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenColumnEight = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.RecordsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RecordsDataSet
        '
        Me.RecordsDataSet.DataSetName = "数据集"
        Me.RecordsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecordsBindingSource
        '
        Me.RecordsBindingSource.DataMember = "tblEmployees"
        Me.RecordsBindingSource.DataSource = Me.RecordsDataSet
        '
        'LookupAdapter
        '
        Me.LookupAdapter.SetClearBeforeFill(True)
        '
        'RecordsAdapter
        '
        Me.RecordsAdapter.SetUseDataSetBackup(False)
        Me.RecordsAdapter.SetTableAdapter02(Nothing)
        Me.RecordsAdapter.SetTableAdapter01(Nothing)
        Me.RecordsAdapter.SetTableAdapter04(Nothing)
        Me.RecordsAdapter.SetTableAdapter03(Nothing)
        Me.RecordsAdapter.SetTableAdapter06(Nothing)
        Me.RecordsAdapter.SetTableAdapter05(Nothing)
        Me.RecordsAdapter.SetTableAdapter07(Nothing)
        Me.RecordsAdapter.SetTableAdapter08(Nothing)
        Me.RecordsAdapter.SetTableAdapter09(Nothing)
        Me.RecordsAdapter.SetTableAdapter10(Nothing)
        Me.RecordsAdapter.SetTableAdapter11(Nothing)
        Me.RecordsAdapter.SetTableAdapter39(Nothing)
        Me.RecordsAdapter.SetTableAdapter12(Nothing)
        Me.RecordsAdapter.SetTableAdapter13(Nothing)
        Me.RecordsAdapter.SetTableAdapter37(Nothing)
        Me.RecordsAdapter.SetTableAdapter14(Me.LookupAdapter)
        Me.RecordsAdapter.SetTableAdapter15(Nothing)
        Me.RecordsAdapter.SetTableAdapter17(Nothing)
        Me.RecordsAdapter.SetTableAdapter18(Nothing)
        Me.RecordsAdapter.SetTableAdapter19(Nothing)
        Me.RecordsAdapter.SetTableAdapter16(Nothing)
        Me.RecordsAdapter.SetTableAdapter20(Nothing)
        Me.RecordsAdapter.SetTableAdapter36(Nothing)
        Me.RecordsAdapter.SetTableAdapter21(Nothing)
        Me.RecordsAdapter.SetTableAdapter23(Nothing)
        Me.RecordsAdapter.SetTableAdapter24(Nothing)
        Me.RecordsAdapter.SetTableAdapter22(Nothing)
        Me.RecordsAdapter.SetTableAdapter25(Nothing)
        Me.RecordsAdapter.SetTableAdapter38(Nothing)
        Me.RecordsAdapter.SetTableAdapter28(Nothing)
        Me.RecordsAdapter.SetTableAdapter27(Nothing)
        Me.RecordsAdapter.SetTableAdapter29(Nothing)
        Me.RecordsAdapter.SetTableAdapter26(Nothing)
        Me.RecordsAdapter.SetTableAdapter30(Nothing)
        Me.RecordsAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.RecordsAdapter.SetTableAdapter31(Nothing)
        Me.RecordsAdapter.SetTableAdapter32(Nothing)
        Me.RecordsAdapter.SetTableAdapter34(Nothing)
        Me.RecordsAdapter.SetTableAdapter35(Nothing)
        Me.RecordsAdapter.SetTableAdapter33(Nothing)
        '
        'Navigator
        '
        Me.Navigator.AddNewItem = Me.AddNewButton
        Me.Navigator.BindingSource = Me.RecordsBindingSource
        Me.Navigator.CountItem = Me.CountLabel
        Me.Navigator.DeleteItem = Me.DeleteButton
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.FirstSeparator, Me.PositionBox, Me.CountLabel, Me.SecondSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.ThirdSeparator, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.FourthSeparator, Me.SearchLabel, Me.SearchBox})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.MoveFirstButton
        Me.Navigator.MoveLastItem = Me.MoveLastButton
        Me.Navigator.MoveNextItem = Me.MoveNextButton
        Me.Navigator.MovePreviousItem = Me.MovePreviousButton
        Me.Navigator.Name = "客户BindingNavigator"
        Me.Navigator.PositionItem = Me.PositionBox
        Me.Navigator.Size = New System.Drawing.Size(571, 25)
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
        Me.AddNewButton.Text = "添加新客户"
        '
        'CountLabel
        '
        Me.CountLabel.Name = "BindingNavigatorCountItem"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "/ 共 {0} 行"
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
        Me.FirstSeparator.Name = "ToolStripSeparator3"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PositionBox
        '
        Me.PositionBox.AccessibleName = "位置"
        Me.PositionBox.AutoSize = False
        Me.PositionBox.Name = "BindingNavigatorPositionItem"
        Me.PositionBox.Size = New System.Drawing.Size(50, 21)
        Me.PositionBox.Text = "0"
        Me.PositionBox.ToolTipText = "当前位置"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "ToolStripSeparator4"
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
        Me.SaveButton.Image = CType(resources.GetObject("dSUIButton.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "dSUIButton"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "属性设置"
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = "ToolStripSeparator1"
        Me.FourthSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SearchLabel
        '
        Me.SearchLabel.Name = "ToolStripLabel1"
        Me.SearchLabel.Size = New System.Drawing.Size(104, 22)
        Me.SearchLabel.Text = "查找客户名称："
        '
        'SearchBox
        '
        Me.SearchBox.Name = "客户搜索TextBox"
        Me.SearchBox.Size = New System.Drawing.Size(100, 25)
        Me.SearchBox.ToolTipText = "输入客户的名称进行搜索..."
        '
        'Grid
        '
        Me.Grid.AllowUserToAddRows = False
        Me.Grid.AutoGenerateColumns = False
        Me.Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrimaryColumn, Me.WideColumn, Me.HiddenColumnOne, Me.HiddenColumnTwo, Me.HiddenColumnThree, Me.HiddenColumnFour, Me.HiddenColumnFive, Me.HiddenColumnSix, Me.ImageColumn, Me.HiddenColumnSeven, Me.HiddenColumnEight})
        Me.Grid.DataSource = Me.RecordsBindingSource
        Me.Grid.SetColumnLinesEnabled(False)
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.EnableHeadersVisualStyles = False
        Me.Grid.SetEnterTabsNext(True)
        Me.Grid.Location = New System.Drawing.Point(0, 25)
        Me.Grid.Name = "明细DataGridView"
        Me.Grid.SetArrowKeyNavigation(True)
        Me.Grid.RowTemplate.Height = 23
        Me.Grid.Size = New System.Drawing.Size(571, 278)
        Me.Grid.TabIndex = 1
        '
        'PrimaryColumn
        '
        Me.PrimaryColumn.DataPropertyName = "客户编号"
        Me.PrimaryColumn.HeaderText = "客户编号"
        Me.PrimaryColumn.Name = "客户编号"
        '
        'WideColumn
        '
        Me.WideColumn.DataPropertyName = "客户名称"
        Me.WideColumn.HeaderText = "客户名称"
        Me.WideColumn.Name = "客户名称"
        Me.WideColumn.Width = 200
        '
        'HiddenColumnOne
        '
        Me.HiddenColumnOne.DataPropertyName = "ID"
        Me.HiddenColumnOne.HeaderText = "ID"
        Me.HiddenColumnOne.Name = "ID"
        Me.HiddenColumnOne.Visible = False
        '
        'HiddenColumnTwo
        '
        Me.HiddenColumnTwo.DataPropertyName = "分类"
        Me.HiddenColumnTwo.HeaderText = "分类"
        Me.HiddenColumnTwo.Name = "分类"
        Me.HiddenColumnTwo.Visible = False
        '
        'HiddenColumnThree
        '
        Me.HiddenColumnThree.DataPropertyName = "地址"
        Me.HiddenColumnThree.HeaderText = "地址"
        Me.HiddenColumnThree.Name = "地址"
        Me.HiddenColumnThree.Visible = False
        '
        'HiddenColumnFour
        '
        Me.HiddenColumnFour.DataPropertyName = "联系人"
        Me.HiddenColumnFour.HeaderText = "联系人"
        Me.HiddenColumnFour.Name = "联系人"
        Me.HiddenColumnFour.Visible = False
        '
        'HiddenColumnFive
        '
        Me.HiddenColumnFive.DataPropertyName = "长途电话"
        Me.HiddenColumnFive.HeaderText = "长途电话"
        Me.HiddenColumnFive.Name = "长途电话"
        Me.HiddenColumnFive.Visible = False
        '
        'HiddenColumnSix
        '
        Me.HiddenColumnSix.DataPropertyName = "手机号码"
        Me.HiddenColumnSix.HeaderText = "手机号码"
        Me.HiddenColumnSix.Name = "手机号码"
        Me.HiddenColumnSix.Visible = False
        '
        'ImageColumn
        '
        Me.ImageColumn.DataPropertyName = "QQ号码"
        Me.ImageColumn.HeaderText = "QQ号码"
        Me.ImageColumn.Name = "QQ号码"
        Me.ImageColumn.Visible = False
        '
        'HiddenColumnSeven
        '
        Me.HiddenColumnSeven.DataPropertyName = "邮箱"
        Me.HiddenColumnSeven.HeaderText = "邮箱"
        Me.HiddenColumnSeven.Name = "邮箱"
        Me.HiddenColumnSeven.Visible = False
        '
        'HiddenColumnEight
        '
        Me.HiddenColumnEight.DataPropertyName = "客户简拼"
        Me.HiddenColumnEight.HeaderText = "客户简拼"
        Me.HiddenColumnEight.Name = "客户简拼"
        Me.HiddenColumnEight.Visible = False
        '
        'RecordsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 303)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.Navigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RecordsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "客户资料"
        CType(Me.RecordsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RecordsDataSet As TempAccDataSet
    Friend WithEvents RecordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupAdapter As AccountTableAdapter6
    Friend WithEvents RecordsAdapter As TableAdapterManager
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Grid As LinedDataGridView
    Friend WithEvents PrimaryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WideColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumnFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumnSix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HiddenColumnSeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumnEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SearchBox As System.Windows.Forms.ToolStripTextBox
End Class
