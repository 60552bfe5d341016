<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DataBrowserForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataBrowserForm))
        Me.DataSet = New TempAccDataSet
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandAdapter = New ItemTableAdapter
        Me.RecordsAdapter = New TableAdapterManager
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MenuDropDownButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.FirstMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FourthSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.HelpButton = New System.Windows.Forms.ToolStripButton
        Me.DataGridView = New System.Windows.Forms.DataGridView
        Me.CustomColumn = New VoucherNoColumn
        Me.TextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "好记账DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "tbl采购订单变更记录"
        Me.BindingSource.DataSource = Me.DataSet
        '
        'CommandAdapter
        '
        Me.CommandAdapter.SetClearBeforeFill(True)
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
        Me.RecordsAdapter.SetTableAdapter14(Nothing)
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
        Me.RecordsAdapter.SetTableAdapter26(Me.CommandAdapter)
        Me.RecordsAdapter.SetTableAdapter30(Nothing)
        Me.RecordsAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.RecordsAdapter.SetTableAdapter31(Nothing)
        Me.RecordsAdapter.SetTableAdapter32(Nothing)
        Me.RecordsAdapter.SetTableAdapter34(Nothing)
        Me.RecordsAdapter.SetTableAdapter35(Nothing)
        Me.RecordsAdapter.SetTableAdapter33(Nothing)
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.AddNewButton
        Me.BindingNavigator.BindingSource = Me.BindingSource
        Me.BindingNavigator.CountItem = Me.CountLabel
        Me.BindingNavigator.DeleteItem = Me.DeleteButton
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.FirstSeparator, Me.PositionBox, Me.CountLabel, Me.SecondSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.ThirdSeparator, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.MenuDropDownButton, Me.FourthSeparator, Me.HelpButton})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.MoveFirstButton
        Me.BindingNavigator.MoveLastItem = Me.MoveLastButton
        Me.BindingNavigator.MoveNextItem = Me.MoveNextButton
        Me.BindingNavigator.MovePreviousItem = Me.MovePreviousButton
        Me.BindingNavigator.Name = "tbl采购订单BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.PositionBox
        Me.BindingNavigator.Size = New System.Drawing.Size(708, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigatorChineseTrans1"
        '
        'AddNewButton
        '
        Me.AddNewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewButton.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.AddNewButton.Name = "BindingNavigatorAddNewItem"
        Me.AddNewButton.RightToLeftAutoMirrorImage = True
        Me.AddNewButton.Size = New System.Drawing.Size(23, 22)
        Me.AddNewButton.Text = "添加新项"
        Me.AddNewButton.Visible = False
        '
        'CountLabel
        '
        Me.CountLabel.Name = "BindingNavigatorCountItem"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "共 {0} 项"
        Me.CountLabel.ToolTipText = "总项数"
        Me.CountLabel.Visible = False
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "BindingNavigatorDeleteItem"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton.Text = "删除"
        Me.DeleteButton.Visible = False
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.MoveFirstButton.Name = "BindingNavigatorMoveFirstItem"
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = "移到第一条记录"
        Me.MoveFirstButton.Visible = False
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.MovePreviousButton.Name = "BindingNavigatorMovePreviousItem"
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = "移到上一条记录"
        Me.MovePreviousButton.Visible = False
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "BindingNavigatorSeparator"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
        Me.FirstSeparator.Visible = False
        '
        'PositionBox
        '
        Me.PositionBox.AccessibleName = "位置"
        Me.PositionBox.AutoSize = False
        Me.PositionBox.Name = "BindingNavigatorPositionItem"
        Me.PositionBox.Size = New System.Drawing.Size(50, 23)
        Me.PositionBox.Text = "0"
        Me.PositionBox.ToolTipText = "当前位置"
        Me.PositionBox.Visible = False
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "BindingNavigatorSeparator1"
        Me.SecondSeparator.Size = New System.Drawing.Size(6, 25)
        Me.SecondSeparator.Visible = False
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.MoveNextButton.Name = "BindingNavigatorMoveNextItem"
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = "移到下一条记录"
        Me.MoveNextButton.Visible = False
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.MoveLastButton.Name = "BindingNavigatorMoveLastItem"
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = "移到最后一条记录"
        Me.MoveLastButton.Visible = False
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = "BindingNavigatorSeparator2"
        Me.ThirdSeparator.Size = New System.Drawing.Size(6, 25)
        Me.ThirdSeparator.Visible = False
        '
        'SaveButton
        '
        Me.SaveButton.Image = CType(resources.GetObject("TextBox61.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "TextBox61"
        Me.SaveButton.Size = New System.Drawing.Size(52, 22)
        Me.SaveButton.Text = "保存"
        '
        'MenuDropDownButton
        '
        Me.MenuDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstMenuItem, Me.SecondMenuItem})
        Me.MenuDropDownButton.Image = CType(resources.GetObject("变更记录本身维护.Image"), System.Drawing.Image)
        Me.MenuDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MenuDropDownButton.Name = "变更记录本身维护"
        Me.MenuDropDownButton.Size = New System.Drawing.Size(69, 22)
        Me.MenuDropDownButton.Text = "变更明细"
        '
        'FirstMenuItem
        '
        Me.FirstMenuItem.Name = "根据订单需求增加产品"
        Me.FirstMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.FirstMenuItem.Text = "新增产品"
        '
        'SecondMenuItem
        '
        Me.SecondMenuItem.Name = "变更已有产品"
        Me.SecondMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.SecondMenuItem.Text = "删改产品"
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = "ToolStripSeparator1"
        Me.FourthSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'HelpButton
        '
        Me.HelpButton.Image = CType(resources.GetObject("查看关联凭证.Image"), System.Drawing.Image)
        Me.HelpButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpButton.Name = "查看关联凭证"
        Me.HelpButton.Size = New System.Drawing.Size(235, 22)
        Me.HelpButton.Text = "每条明细原始凭证"
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.AutoGenerateColumns = False
        Me.DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView.ColumnHeadersHeight = 40
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomColumn, Me.TextColumn, Me.CheckColumn})
        Me.DataGridView.DataSource = Me.BindingSource
        Me.DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView.EnableHeadersVisualStyles = False
        Me.DataGridView.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView.Name = "tbl采购订单变更记录DataGridView"
        Me.DataGridView.RowTemplate.Height = 40
        Me.DataGridView.Size = New System.Drawing.Size(708, 378)
        Me.DataGridView.TabIndex = 1
        '
        'CustomColumn
        '
        Me.CustomColumn.DataPropertyName = ""
        Me.CustomColumn.HeaderText = ""
        Me.CustomColumn.Name = ""
        Me.CustomColumn.ReadOnly = True
        Me.CustomColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomColumn.SetVoucherNoEnabled(True)
        Me.CustomColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CustomColumn.Width = 150
        '
        'TextColumn
        '
        Me.TextColumn.DataPropertyName = ""
        Me.TextColumn.HeaderText = ""
        Me.TextColumn.Name = ""
        Me.TextColumn.Width = 460
        '
        'CheckColumn
        '
        Me.CheckColumn.DataPropertyName = ""
        Me.CheckColumn.HeaderText = ""
        Me.CheckColumn.Name = ""
        Me.CheckColumn.Width = 40
        '
        'DataBrowserForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(708, 403)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "rpt采购订单变更信息_sub"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "订单变更记录明细"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommandAdapter As ItemTableAdapter
    Friend WithEvents RecordsAdapter As TableAdapterManager
    Friend WithEvents BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomColumn As VoucherNoColumn
    Friend WithEvents TextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MenuDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FirstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend Shadows WithEvents HelpButton As System.Windows.Forms.ToolStripButton
End Class
