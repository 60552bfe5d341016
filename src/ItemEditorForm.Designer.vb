<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemEditorForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemEditorForm))
        Me.DataSet = New TempAccDataSet
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Connection = New AccountsTableAdapter3
        Me.TableAdapter = New TableAdapterManager
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewButton = New System.Windows.Forms.ToolStripButton
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.MoveFirstButton = New System.Windows.Forms.ToolStripButton
        Me.MovePreviousButton = New System.Windows.Forms.ToolStripButton
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PositionTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.MoveNextButton = New System.Windows.Forms.ToolStripButton
        Me.MoveLastButton = New System.Windows.Forms.ToolStripButton
        Me.ThirdSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveButton = New System.Windows.Forms.ToolStripButton
        Me.FourthSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.TotalLabel = New System.Windows.Forms.ToolStripLabel
        Me.FilterTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.ItemGrid = New LinedDataGridView()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CategoryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HiddenKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreatedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModifiedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreatedByColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModifiedByColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RowVersionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeletedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ActiveColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ApprovedColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SkuColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarcodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LocationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "NwindDataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "tblCustomers"
        Me.ItemBindingSource.DataSource = Me.DataSet
        '
        'Connection
        '
        Me.Connection.SetClearBeforeFill(True)
        '
        'TableAdapter
        '
        Me.TableAdapter.SetUseDataSetBackup(False)
        Me.TableAdapter.SetTableAdapter02(Nothing)
        Me.TableAdapter.SetTableAdapter01(Nothing)
        Me.TableAdapter.SetTableAdapter04(Nothing)
        Me.TableAdapter.SetTableAdapter03(Nothing)
        Me.TableAdapter.SetTableAdapter06(Nothing)
        Me.TableAdapter.SetTableAdapter05(Nothing)
        Me.TableAdapter.SetTableAdapter07(Nothing)
        Me.TableAdapter.SetTableAdapter08(Nothing)
        Me.TableAdapter.SetTableAdapter09(Nothing)
        Me.TableAdapter.SetTableAdapter10(Nothing)
        Me.TableAdapter.SetTableAdapter11(Nothing)
        Me.TableAdapter.SetTableAdapter39(Nothing)
        Me.TableAdapter.SetTableAdapter12(Nothing)
        Me.TableAdapter.SetTableAdapter13(Me.Connection)
        Me.TableAdapter.SetTableAdapter37(Nothing)
        Me.TableAdapter.SetTableAdapter14(Nothing)
        Me.TableAdapter.SetTableAdapter15(Nothing)
        Me.TableAdapter.SetTableAdapter17(Nothing)
        Me.TableAdapter.SetTableAdapter18(Nothing)
        Me.TableAdapter.SetTableAdapter19(Nothing)
        Me.TableAdapter.SetTableAdapter16(Nothing)
        Me.TableAdapter.SetTableAdapter20(Nothing)
        Me.TableAdapter.SetTableAdapter36(Nothing)
        Me.TableAdapter.SetTableAdapter21(Nothing)
        Me.TableAdapter.SetTableAdapter23(Nothing)
        Me.TableAdapter.SetTableAdapter24(Nothing)
        Me.TableAdapter.SetTableAdapter22(Nothing)
        Me.TableAdapter.SetTableAdapter25(Nothing)
        Me.TableAdapter.SetTableAdapter38(Nothing)
        Me.TableAdapter.SetTableAdapter28(Nothing)
        Me.TableAdapter.SetTableAdapter27(Nothing)
        Me.TableAdapter.SetTableAdapter29(Nothing)
        Me.TableAdapter.SetTableAdapter26(Nothing)
        Me.TableAdapter.SetTableAdapter30(Nothing)
        Me.TableAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.TableAdapter.SetTableAdapter31(Nothing)
        Me.TableAdapter.SetTableAdapter32(Nothing)
        Me.TableAdapter.SetTableAdapter34(Nothing)
        Me.TableAdapter.SetTableAdapter35(Nothing)
        Me.TableAdapter.SetTableAdapter33(Nothing)
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.AddNewButton
        Me.BindingNavigator.BindingSource = Me.ItemBindingSource
        Me.BindingNavigator.CountItem = Me.CountLabel
        Me.BindingNavigator.DeleteItem = Me.DeleteButton
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.FirstSeparator, Me.PositionTextBox, Me.CountLabel, Me.SecondSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.ThirdSeparator, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.FourthSeparator, Me.TotalLabel, Me.FilterTextBox})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.MoveFirstButton
        Me.BindingNavigator.MoveLastItem = Me.MoveLastButton
        Me.BindingNavigator.MoveNextItem = Me.MoveNextButton
        Me.BindingNavigator.MovePreviousItem = Me.MovePreviousButton
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.PositionTextBox
        Me.BindingNavigator.Size = New System.Drawing.Size(804, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'AddNewButton
        '
        Me.AddNewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewButton.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.AddNewButton.Name = "AddNewButton"
        Me.AddNewButton.RightToLeftAutoMirrorImage = True
        Me.AddNewButton.Size = New System.Drawing.Size(23, 22)
        Me.AddNewButton.Text = "添加新项"
        '
        'CountLabel
        '
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "/ {0}"
        Me.CountLabel.ToolTipText = "总项数"
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton.Text = "删除"
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.MoveFirstButton.Name = "MoveFirstButton"
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = "移到第一条记录"
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.MovePreviousButton.Name = "MovePreviousButton"
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = "移到上一条记录"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "FirstSeparator"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleName = "位置"
        Me.PositionTextBox.AutoSize = False
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.Size = New System.Drawing.Size(50, 23)
        Me.PositionTextBox.Text = "0"
        Me.PositionTextBox.ToolTipText = "当前位置"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "SecondSeparator"
        Me.SecondSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.MoveNextButton.Name = "MoveNextButton"
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = "移到下一条记录"
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.MoveLastButton.Name = "MoveLastButton"
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = "移到最后一条记录"
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = "ThirdSeparator"
        Me.ThirdSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SaveButton
        '
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "保存数据"
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = "FourthSeparator"
        Me.FourthSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'TotalLabel
        '
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(104, 22)
        Me.TotalLabel.Text = "按客户姓名查找"
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Name = "FilterTextBox"
        Me.FilterTextBox.Size = New System.Drawing.Size(100, 25)
        Me.FilterTextBox.ToolTipText = "按客户姓名查找"
        '
        'ItemGrid
        '
        Me.ItemGrid.AllowUserToAddRows = False
        Me.ItemGrid.AutoGenerateColumns = False
        Me.ItemGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ItemGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdColumn, Me.CodeColumn, Me.DescriptionColumn, Me.PriceColumn, Me.QuantityColumn, Me.CategoryColumn, Me.HiddenKeyColumn, Me.CreatedColumn, Me.ModifiedColumn, Me.CreatedByColumn, Me.ModifiedByColumn, Me.RowVersionColumn, Me.DeletedColumn, Me.NotesColumn, Me.ActiveColumn, Me.ApprovedColumn, Me.SkuColumn, Me.BarcodeColumn, Me.LocationColumn})
        Me.ItemGrid.DataSource = Me.ItemBindingSource
        Me.ItemGrid.SetColumnLinesEnabled(False)
        Me.ItemGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemGrid.EnableHeadersVisualStyles = False
        Me.ItemGrid.SetEnterTabsNext(True)
        Me.ItemGrid.Location = New System.Drawing.Point(0, 25)
        Me.ItemGrid.Name = "ItemGrid"
        Me.ItemGrid.SetArrowKeyNavigation(True)
        Me.ItemGrid.RowTemplate.Height = 23
        Me.ItemGrid.Size = New System.Drawing.Size(804, 358)
        Me.ItemGrid.TabIndex = 1
        '
        'IdColumn
        '
        Me.IdColumn.DataPropertyName = "CUSTOMERID"
        Me.IdColumn.HeaderText = "客户编号"
        Me.IdColumn.Name = "IdColumn"
        '
        'CodeColumn
        '
        Me.CodeColumn.DataPropertyName = "COMPANY"
        Me.CodeColumn.HeaderText = "客户名称"
        Me.CodeColumn.Name = "CodeColumn"
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = "LASTNAME"
        Me.DescriptionColumn.HeaderText = "客户姓"
        Me.DescriptionColumn.Name = "DescriptionColumn"
        Me.DescriptionColumn.Width = 250
        '
        'PriceColumn
        '
        Me.PriceColumn.DataPropertyName = "FIRSTNAME"
        Me.PriceColumn.HeaderText = "客户名"
        Me.PriceColumn.Name = "PriceColumn"
        '
        'QuantityColumn
        '
        Me.QuantityColumn.DataPropertyName = "ADDRESS"
        Me.QuantityColumn.HeaderText = "联系地址"
        Me.QuantityColumn.Name = "QuantityColumn"
        '
        'CategoryColumn
        '
        Me.CategoryColumn.DataPropertyName = "CITY"
        Me.CategoryColumn.HeaderText = "城市"
        Me.CategoryColumn.Name = "CategoryColumn"
        '
        'HiddenKeyColumn
        '
        Me.HiddenKeyColumn.DataPropertyName = "STATEPROVINCE"
        Me.HiddenKeyColumn.HeaderText = "STATEPROVINCE"
        Me.HiddenKeyColumn.Name = "HiddenKeyColumn"
        Me.HiddenKeyColumn.Visible = False
        '
        'CreatedColumn
        '
        Me.CreatedColumn.DataPropertyName = "ZIPPOSTALCODE"
        Me.CreatedColumn.HeaderText = "ZIPPOSTALCODE"
        Me.CreatedColumn.Name = "CreatedColumn"
        Me.CreatedColumn.Visible = False
        '
        'ModifiedColumn
        '
        Me.ModifiedColumn.DataPropertyName = "BUSINESSPHONE"
        Me.ModifiedColumn.HeaderText = "BUSINESSPHONE"
        Me.ModifiedColumn.Name = "ModifiedColumn"
        Me.ModifiedColumn.Visible = False
        '
        'CreatedByColumn
        '
        Me.CreatedByColumn.DataPropertyName = "HOMEPHONE"
        Me.CreatedByColumn.HeaderText = "HOMEPHONE"
        Me.CreatedByColumn.Name = "CreatedByColumn"
        Me.CreatedByColumn.Visible = False
        '
        'ModifiedByColumn
        '
        Me.ModifiedByColumn.DataPropertyName = "FAXNUMBER"
        Me.ModifiedByColumn.HeaderText = "FAXNUMBER"
        Me.ModifiedByColumn.Name = "ModifiedByColumn"
        Me.ModifiedByColumn.Visible = False
        '
        'RowVersionColumn
        '
        Me.RowVersionColumn.DataPropertyName = "SHIPADDRESS"
        Me.RowVersionColumn.HeaderText = "SHIPADDRESS"
        Me.RowVersionColumn.Name = "RowVersionColumn"
        Me.RowVersionColumn.Visible = False
        '
        'DeletedColumn
        '
        Me.DeletedColumn.DataPropertyName = "SHIPCITY"
        Me.DeletedColumn.HeaderText = "SHIPCITY"
        Me.DeletedColumn.Name = "DeletedColumn"
        Me.DeletedColumn.Visible = False
        '
        'NotesColumn
        '
        Me.NotesColumn.DataPropertyName = "SHIPSTATEPROVINCE"
        Me.NotesColumn.HeaderText = "SHIPSTATEPROVINCE"
        Me.NotesColumn.Name = "NotesColumn"
        Me.NotesColumn.Visible = False
        '
        'ActiveColumn
        '
        Me.ActiveColumn.DataPropertyName = "DELETED"
        Me.ActiveColumn.HeaderText = "DELETED"
        Me.ActiveColumn.Name = "ActiveColumn"
        Me.ActiveColumn.Visible = False
        '
        'ApprovedColumn
        '
        Me.ApprovedColumn.DataPropertyName = "DELETED1"
        Me.ApprovedColumn.HeaderText = "DELETED1"
        Me.ApprovedColumn.Name = "ApprovedColumn"
        Me.ApprovedColumn.Visible = False
        '
        'SkuColumn
        '
        Me.SkuColumn.DataPropertyName = "UNIONNAME"
        Me.SkuColumn.HeaderText = "UNIONNAME"
        Me.SkuColumn.Name = "SkuColumn"
        Me.SkuColumn.Visible = False
        '
        'BarcodeColumn
        '
        Me.BarcodeColumn.DataPropertyName = "ACCTCODE"
        Me.BarcodeColumn.HeaderText = "ACCTCODE"
        Me.BarcodeColumn.Name = "BarcodeColumn"
        Me.BarcodeColumn.Visible = False
        '
        'LocationColumn
        '
        Me.LocationColumn.DataPropertyName = "TERMRATE"
        Me.LocationColumn.HeaderText = "TERMRATE"
        Me.LocationColumn.Name = "LocationColumn"
        Me.LocationColumn.Visible = False
        '
        'CLIENT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 383)
        Me.Controls.Add(Me.ItemGrid)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CLIENT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "客户档案"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Connection As AccountsTableAdapter3
    Friend WithEvents TableAdapter As TableAdapterManager
    Friend WithEvents BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ItemGrid As LinedDataGridView
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreatedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModifiedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreatedByColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModifiedByColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RowVersionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeletedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ApprovedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SkuColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarcodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TotalLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FilterTextBox As System.Windows.Forms.ToolStripTextBox
End Class
