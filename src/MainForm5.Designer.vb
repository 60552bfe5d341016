<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm5))
        Me.AppDataSet = New TempAccDataSet
        Me.TableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EntryTableAdapter = New AccountsTableAdapter5
        Me.AdapterManager = New TableAdapterManager
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewItemButton = New System.Windows.Forms.ToolStripButton
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.DeleteItemButton = New System.Windows.Forms.ToolStripButton
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton
        Me.ThirdSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveItemButton = New System.Windows.Forms.ToolStripButton
        Me.RecordGrid = New LinedDataGridView()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TitleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AppDataSet
        '
        Me.AppDataSet.DataSetName = "NewDataSet"
        Me.AppDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableBindingSource
        '
        Me.TableBindingSource.DataSource = Me.AppDataSet
        Me.TableBindingSource.DataMember = Me.AppDataSet.GetTable09().TableName
        '
        'EntryTableAdapter
        '
        Me.EntryTableAdapter.SetClearBeforeFill(True)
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
        Me.AdapterManager.SetTableAdapter09(Me.EntryTableAdapter)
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
        'Navigator
        '
        Me.Navigator.AddNewItem = Me.AddNewItemButton
        Me.Navigator.BindingSource = Me.TableBindingSource
        Me.Navigator.CountItem = Me.CountLabel
        Me.Navigator.DeleteItem = Me.DeleteItemButton
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.FirstSeparator, Me.PositionTextBox, Me.CountLabel, Me.SecondSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.ThirdSeparator, Me.AddNewItemButton, Me.DeleteItemButton, Me.SaveItemButton})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.MoveFirstButton
        Me.Navigator.MoveLastItem = Me.MoveLastButton
        Me.Navigator.MoveNextItem = Me.MoveNextButton
        Me.Navigator.MovePreviousItem = Me.MovePreviousButton
        Me.Navigator.Name = "Navigator"
        Me.Navigator.PositionItem = Me.PositionTextBox
        Me.Navigator.Size = New System.Drawing.Size(342, 25)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'AddNewItemButton
        '
        Me.AddNewItemButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewItemButton.Image = CType(resources.GetObject("AddNewItemButton.Image"), System.Drawing.Image)
        Me.AddNewItemButton.Name = "AddNewItemButton"
        Me.AddNewItemButton.RightToLeftAutoMirrorImage = True
        Me.AddNewItemButton.Size = New System.Drawing.Size(23, 22)
        Me.AddNewItemButton.Text = "Add new"
        '
        'CountLabel
        '
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "/ {0}"
        Me.CountLabel.ToolTipText = "The total number of items in the source. "
        '
        'DeleteItemButton
        '
        Me.DeleteItemButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteItemButton.Image = CType(resources.GetObject("DeleteItemButton.Image"), System.Drawing.Image)
        Me.DeleteItemButton.Name = "DeleteItemButton"
        Me.DeleteItemButton.RightToLeftAutoMirrorImage = True
        Me.DeleteItemButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteItemButton.Text = "Delete"
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject("MoveFirstButton.Image"), System.Drawing.Image)
        Me.MoveFirstButton.Name = "MoveFirstButton"
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = "Move first"
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject("MovePreviousButton.Image"), System.Drawing.Image)
        Me.MovePreviousButton.Name = "MovePreviousButton"
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = "Move previous"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "FirstSeparator"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleName = "Position"
        Me.PositionTextBox.AutoSize = False
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.Size = New System.Drawing.Size(50, 21)
        Me.PositionTextBox.Text = "0"
        Me.PositionTextBox.ToolTipText = "Current position"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "SecondSeparator"
        Me.SecondSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject("MoveNextButton.Image"), System.Drawing.Image)
        Me.MoveNextButton.Name = "MoveNextButton"
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = "Move next"
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject("MoveLastButton.Image"), System.Drawing.Image)
        Me.MoveLastButton.Name = "MoveLastButton"
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = "Move last"
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = "ThirdSeparator"
        Me.ThirdSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SaveItemButton
        '
        Me.SaveItemButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveItemButton.Image = CType(resources.GetObject("SaveItemButton.Image"), System.Drawing.Image)
        Me.SaveItemButton.Name = "SaveItemButton"
        Me.SaveItemButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveItemButton.Text = "显示全部"
        '
        'RecordGrid
        '
        Me.RecordGrid.AllowUserToAddRows = False
        Me.RecordGrid.AutoGenerateColumns = False
        Me.RecordGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecordGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameColumn, Me.TitleColumn, Me.IdColumn})
        Me.RecordGrid.DataSource = Me.TableBindingSource
        Me.RecordGrid.SetColumnLinesEnabled(False)
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.EnableHeadersVisualStyles = False
        Me.RecordGrid.SetEnterTabsNext(True)
        Me.RecordGrid.Location = New System.Drawing.Point(0, 25)
        Me.RecordGrid.Name = "RecordGrid"
        Me.RecordGrid.SetArrowKeyNavigation(True)
        Me.RecordGrid.RowTemplate.Height = 23
        Me.RecordGrid.Size = New System.Drawing.Size(342, 146)
        Me.RecordGrid.TabIndex = 1
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "fullname"
        Me.NameColumn.HeaderText = "币种名称"
        Me.NameColumn.Name = "NameColumn"
        '
        'TitleColumn
        '
        Me.TitleColumn.DataPropertyName = "stat"
        Me.TitleColumn.HeaderText = "币种代码"
        Me.TitleColumn.Name = "TitleColumn"
        Me.TitleColumn.Width = 200
        '
        'IdColumn
        '
        Me.IdColumn.DataPropertyName = "id"
        Me.IdColumn.HeaderText = "id"
        Me.IdColumn.Name = "IdColumn"
        Me.IdColumn.Visible = False
        '
        'MainForm5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(342, 171)
        Me.Controls.Add(Me.RecordGrid)
        Me.Controls.Add(Me.Navigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "币种信息"
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AppDataSet As TempAccDataSet
    Friend WithEvents TableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EntryTableAdapter As AccountsTableAdapter5
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewItemButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteItemButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveFirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovePreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveNextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveLastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveItemButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RecordGrid As LinedDataGridView
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
