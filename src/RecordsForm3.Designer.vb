<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsForm3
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsForm3))
        Me.DataSet = New TempAccDataSet
        Me.RecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainAdapter = New AccountsTableAdapter
        Me.AdapterManager = New TableAdapterManager
        Me.DetailAdapter = New AccountsTableAdapter11
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChildFormMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.PeriodMenuButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton
        Me.SaveButton = New System.Windows.Forms.ToolStripButton
        Me.PrintButton = New System.Windows.Forms.ToolStripButton
        Me.Separator3 = New System.Windows.Forms.ToolStripSeparator
        Me.FilterButton = New System.Windows.Forms.ToolStripButton
        Me.ReportMenuButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.Report4MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.Report1MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Report2MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Report3MenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenListButton = New System.Windows.Forms.ToolStripButton
        Me.DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer = New System.Windows.Forms.SplitContainer
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.GridPanel = New GridSearchControl
        Me.RowContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MoveUpMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoveDownMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteRowMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        Me.RowContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSetPayboardReceipt"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecordBindingSource
        '
        Me.RecordBindingSource.DataMember = ResourceStrings.GetString(2145889115)
        Me.RecordBindingSource.DataSource = Me.DataSet
        '
        'MainAdapter
        '
        Me.MainAdapter.SetClearBeforeFill(True)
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
        Me.AdapterManager.SetTableAdapter23(Me.DetailAdapter)
        Me.AdapterManager.SetTableAdapter24(Nothing)
        Me.AdapterManager.SetTableAdapter22(Me.MainAdapter)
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
        'DetailAdapter
        '
        Me.DetailAdapter.SetClearBeforeFill(True)
        '
        'Navigator
        '
        Me.Navigator.AddNewItem = Me.AddNewButton
        Me.Navigator.BindingSource = Me.RecordBindingSource
        Me.Navigator.ContextMenuStrip = Me.GridContextMenu
        Me.Navigator.CountItem = Me.CountLabel
        Me.Navigator.DeleteItem = Me.DeleteButton
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PeriodMenuButton, Me.MoveFirstButton, Me.MovePreviousButton, Me.Separator1, Me.PositionTextBox, Me.CountLabel, Me.Separator2, Me.MoveNextButton, Me.MoveLastButton, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.PrintButton, Me.Separator3, Me.FilterButton, Me.ReportMenuButton, Me.OpenListButton})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.MoveFirstButton
        Me.Navigator.MoveLastItem = Me.MoveLastButton
        Me.Navigator.MoveNextItem = Me.MoveNextButton
        Me.Navigator.MovePreviousItem = Me.MovePreviousButton
        Me.Navigator.Name = "bnPayboardReceipt"
        Me.Navigator.PositionItem = Me.PositionTextBox
        Me.Navigator.Size = New System.Drawing.Size(1171, 25)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "bnPayboardReceipt"
        '
        'AddNewButton
        '
        Me.AddNewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewButton.Image = CType(resources.GetObject("bnAddNewItem.Image"), System.Drawing.Image)
        Me.AddNewButton.Name = "bnAddNewItem"
        Me.AddNewButton.RightToLeftAutoMirrorImage = True
        Me.AddNewButton.Size = New System.Drawing.Size(23, 22)
        Me.AddNewButton.Text = "Add new"
        Me.AddNewButton.Visible = False
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChildFormMenuItem})
        Me.GridContextMenu.Name = "cmsColunm"
        Me.GridContextMenu.ShowImageMargin = False
        Me.GridContextMenu.Size = New System.Drawing.Size(221, 26)
        '
        'ChildFormMenuItem
        '
        Me.ChildFormMenuItem.Name = "cmsiSubtreeMoveTo"
        Me.ChildFormMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ChildFormMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ChildFormMenuItem.Text = "cmsiSubtreeMoveTo"
        Me.ChildFormMenuItem.Visible = False
        '
        'CountLabel
        '
        Me.CountLabel.Name = "CountItem"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "/ {0}"
        Me.CountLabel.ToolTipText = "总项数"
        Me.CountLabel.Visible = False
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(resources.GetObject("DeleteItem.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "DeleteItem"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton.Text = "删除"
        Me.DeleteButton.Visible = False
        '
        'PeriodMenuButton
        '
        Me.PeriodMenuButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PeriodMenuButton.Image = CType(resources.GetObject("bnReportTime.Image"), System.Drawing.Image)
        Me.PeriodMenuButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PeriodMenuButton.Name = "bnReportTime"
        Me.PeriodMenuButton.Size = New System.Drawing.Size(93, 22)
        Me.PeriodMenuButton.Text = "ToolStripDropDownButton"
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject("MoveFirstItem.Image"), System.Drawing.Image)
        Me.MoveFirstButton.Name = "MoveFirstItem"
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = "移到第一条记录"
        Me.MoveFirstButton.Visible = False
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject("MovePreviousItem.Image"), System.Drawing.Image)
        Me.MovePreviousButton.Name = "MovePreviousItem"
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = "移到上一条记录"
        Me.MovePreviousButton.Visible = False
        '
        'Separator1
        '
        Me.Separator1.Name = "ToolStripSeparator1"
        Me.Separator1.Size = New System.Drawing.Size(6, 25)
        Me.Separator1.Visible = False
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleName = "位置"
        Me.PositionTextBox.AutoSize = False
        Me.PositionTextBox.Name = "tbReportTime"
        Me.PositionTextBox.Size = New System.Drawing.Size(50, 23)
        Me.PositionTextBox.Text = "0"
        Me.PositionTextBox.ToolTipText = "当前位置"
        Me.PositionTextBox.Visible = False
        '
        'Separator2
        '
        Me.Separator2.Name = "ToolStripSeparator2"
        Me.Separator2.Size = New System.Drawing.Size(6, 25)
        Me.Separator2.Visible = False
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject("MoveNextItem.Image"), System.Drawing.Image)
        Me.MoveNextButton.Name = "MoveNextItem"
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = "前进"
        Me.MoveNextButton.Visible = False
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject("MoveLastItem.Image"), System.Drawing.Image)
        Me.MoveLastButton.Name = "MoveLastItem"
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = "移到最后一条记录"
        Me.MoveLastButton.Visible = False
        '
        'SaveButton
        '
        Me.SaveButton.Image = CType(resources.GetObject("btnWorkDayAdd.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "btnWorkDayAdd"
        Me.SaveButton.Size = New System.Drawing.Size(76, 22)
        Me.SaveButton.Text = "添加"
        '
        'PrintButton
        '
        Me.PrintButton.Image = CType(resources.GetObject("btnReportTimeChanged.Image"), System.Drawing.Image)
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton.Name = "btnReportTimeChanged"
        Me.PrintButton.Size = New System.Drawing.Size(76, 22)
        Me.PrintButton.Text = "按账期添加"
        Me.PrintButton.Visible = False
        '
        'Separator3
        '
        Me.Separator3.Name = "ToolStripSeparator3"
        Me.Separator3.Size = New System.Drawing.Size(6, 25)
        '
        'FilterButton
        '
        Me.FilterButton.Image = CType(resources.GetObject("btnDateDel.Image"), System.Drawing.Image)
        Me.FilterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FilterButton.Name = "btnDateDel"
        Me.FilterButton.Size = New System.Drawing.Size(76, 22)
        Me.FilterButton.Text = "添加一天"
        '
        'ReportMenuButton
        '
        Me.ReportMenuButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReportMenuButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Report4MenuItem, Me.ReportSeparator, Me.Report1MenuItem, Me.Report2MenuItem, Me.Report3MenuItem})
        Me.ReportMenuButton.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ReportMenuButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReportMenuButton.Name = "ToolStripMenuItem1"
        Me.ReportMenuButton.Size = New System.Drawing.Size(69, 22)
        Me.ReportMenuButton.Text = "显示数量"
        '
        'Report4MenuItem
        '
        Me.Report4MenuItem.Name = "tsmiCumulativeSales"
        Me.Report4MenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Report4MenuItem.Text = "默认：累计"
        '
        'ReportSeparator
        '
        Me.ReportSeparator.Name = "tsmiCumulativeSeparator"
        Me.ReportSeparator.Size = New System.Drawing.Size(166, 6)
        '
        'Report1MenuItem
        '
        Me.Report1MenuItem.Name = "tsmiDayReportTime"
        Me.Report1MenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Report1MenuItem.Text = "当日"
        '
        'Report2MenuItem
        '
        Me.Report2MenuItem.Name = "tsmiMonthReportTime"
        Me.Report2MenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Report2MenuItem.Text = "当月"
        '
        'Report3MenuItem
        '
        Me.Report3MenuItem.Name = "tsmiQuarterReportTime"
        Me.Report3MenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Report3MenuItem.Text = "当季度"
        '
        'OpenListButton
        '
        Me.OpenListButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OpenListButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenListButton.Name = "btnClose"
        Me.OpenListButton.Size = New System.Drawing.Size(60, 22)
        Me.OpenListButton.Text = "关闭退出"
        '
        'DetailBindingSource
        '
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer.Name = "splitPayboardReceipt_Detail"
        Me.SplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.TitleLabel)
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.GridPanel)
        Me.SplitContainer.Size = New System.Drawing.Size(1171, 404)
        Me.SplitContainer.SplitterDistance = 65
        Me.SplitContainer.TabIndex = 6
        '
        'TitleLabel
        '
        Me.TitleLabel.ContextMenuStrip = Me.GridContextMenu
        Me.TitleLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecordBindingSource, "账期", True))
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleLabel.Font = New System.Drawing.Font("微软雅黑", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "lbAccountTitle"
        Me.TitleLabel.Size = New System.Drawing.Size(1171, 65)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Account"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridPanel
        '
        Me.GridPanel.SetGridLocked(False)
        Me.GridPanel.ContextMenuStrip = Me.GridContextMenu
        Me.GridPanel.SetAutoCommit(False)
        Me.GridPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPanel.Location = New System.Drawing.Point(0, 0)
        Me.GridPanel.Name = "dgvPayboardReceipt_Detail"
        Me.GridPanel.Size = New System.Drawing.Size(1171, 335)
        Me.GridPanel.TabIndex = 0
        '
        'RowContextMenu
        '
        Me.RowContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveUpMenuItem, Me.MoveDownMenuItem, Me.DeleteRowMenuItem, Me.CopyMenuItem, Me.PasteMenuItem})
        Me.RowContextMenu.Name = "cmsColunm"
        Me.RowContextMenu.Size = New System.Drawing.Size(265, 114)
        '
        'MoveUpMenuItem
        '
        Me.MoveUpMenuItem.Name = "tsmiLeftColumnMoveTo"
        Me.MoveUpMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.MoveUpMenuItem.Text = "向左移动"
        '
        'MoveDownMenuItem
        '
        Me.MoveDownMenuItem.Name = "tsmiRightColumnMoveTo"
        Me.MoveDownMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.MoveDownMenuItem.Text = "向右移动"
        '
        'DeleteRowMenuItem
        '
        Me.DeleteRowMenuItem.Name = "tsmiTotalRight"
        Me.DeleteRowMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.DeleteRowMenuItem.Text = "锁定表头"
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = "tsmiSum"
        Me.CopyMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.CopyMenuItem.Text = "tsmiSum"
        Me.CopyMenuItem.Visible = False
        '
        'PasteMenuItem
        '
        Me.PasteMenuItem.Name = "ColumnsLockToolStripMenuItem"
        Me.PasteMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.PasteMenuItem.Text = "ColumnsLockToolStripMenuItem"
        Me.PasteMenuItem.Visible = False
        '
        'RecordsForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1171, 429)
        Me.ContextMenuStrip = Me.GridContextMenu
        Me.Controls.Add(Me.SplitContainer)
        Me.Controls.Add(Me.Navigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RecordsForm3"
        Me.Text = "账期运营数据"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        Me.GridContextMenu.ResumeLayout(False)
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        Me.RowContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents RecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainAdapter As AccountsTableAdapter
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DetailAdapter As AccountsTableAdapter11
    Friend WithEvents DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridPanel As GridSearchControl
    Friend WithEvents FilterButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportMenuButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Report1MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Report2MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Report3MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Report4MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeriodMenuButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ReportSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChildFormMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenListButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RowContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MoveUpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
