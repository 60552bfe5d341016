<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemsForm))
        Me.DataSet = New TempAccDataSet()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemTableAdapter = New AccountTableAdapter7()
        Me.TableAdapterManager = New TableAdapterManager()
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.FilterLabel = New System.Windows.Forms.ToolStripLabel()
        Me.FilterTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ItemsDataGridView = New LinedDataGridView()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.ItemsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "u科目DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "tblProject"
        Me.BindingSource.DataSource = Me.DataSet
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.SetClearBeforeFill(True)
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
        Me.TableAdapterManager.SetTableAdapter37(Nothing)
        Me.TableAdapterManager.SetTableAdapter14(Nothing)
        Me.TableAdapterManager.SetTableAdapter15(Nothing)
        Me.TableAdapterManager.SetTableAdapter17(Nothing)
        Me.TableAdapterManager.SetTableAdapter18(Nothing)
        Me.TableAdapterManager.SetTableAdapter19(Nothing)
        Me.TableAdapterManager.SetTableAdapter16(Nothing)
        Me.TableAdapterManager.SetTableAdapter20(Nothing)
        Me.TableAdapterManager.SetTableAdapter36(Nothing)
        Me.TableAdapterManager.SetTableAdapter21(Me.ItemTableAdapter)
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
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.AddNewButton
        Me.BindingNavigator.BindingSource = Me.BindingSource
        Me.BindingNavigator.CountItem = Me.CountLabel
        Me.BindingNavigator.DeleteItem = Me.DeleteButton
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.FirstSeparator, Me.PositionTextBox, Me.CountLabel, Me.SecondSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.ThirdSeparator, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.FourthSeparator, Me.FilterLabel, Me.FilterTextBox})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.MoveFirstButton
        Me.BindingNavigator.MoveLastItem = Me.MoveLastButton
        Me.BindingNavigator.MoveNextItem = Me.MoveNextButton
        Me.BindingNavigator.MovePreviousItem = Me.MovePreviousButton
        Me.BindingNavigator.Name = "BindingNavigator1"
        Me.BindingNavigator.PositionItem = Me.PositionTextBox
        Me.BindingNavigator.Size = New System.Drawing.Size(566, 25)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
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
        Me.CountLabel.Text = "共 {0}项"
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
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleName = "位置"
        Me.PositionTextBox.AutoSize = False
        Me.PositionTextBox.Name = "BindingNavigatorPositionItem"
        Me.PositionTextBox.Size = New System.Drawing.Size(50, 23)
        Me.PositionTextBox.Text = "0"
        Me.PositionTextBox.ToolTipText = "当前位置"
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
        Me.ThirdSeparator.Name = "ToolStripSeparator2"
        Me.ThirdSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SaveButton
        '
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "ToolStripButton1"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "保存"
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = "ToolStripSeparator5"
        Me.FourthSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'FilterLabel
        '
        Me.FilterLabel.Name = "ToolStripLabel1"
        Me.FilterLabel.Size = New System.Drawing.Size(104, 22)
        Me.FilterLabel.Text = "搜索具体科目："
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Name = "ToolStripTextBox1"
        Me.FilterTextBox.Size = New System.Drawing.Size(100, 25)
        Me.FilterTextBox.ToolTipText = "搜索具体科目"
        '
        'ItemsDataGridView
        '
        Me.ItemsDataGridView.AllowUserToAddRows = False
        Me.ItemsDataGridView.AutoGenerateColumns = False
        Me.ItemsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ItemsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameColumn, Me.DescriptionColumn, Me.IdColumn})
        Me.ItemsDataGridView.DataSource = Me.BindingSource
        Me.ItemsDataGridView.SetColumnLinesEnabled(False)
        Me.ItemsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemsDataGridView.EnableHeadersVisualStyles = False
        Me.ItemsDataGridView.SetEnterTabsNext(True)
        Me.ItemsDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ItemsDataGridView.Name = "DataGridView1"
        Me.ItemsDataGridView.SetArrowKeyNavigation(True)
        Me.ItemsDataGridView.RowTemplate.Height = 23
        Me.ItemsDataGridView.Size = New System.Drawing.Size(566, 289)
        Me.ItemsDataGridView.TabIndex = 1
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "科目ID"
        Me.NameColumn.HeaderText = "科目ID"
        Me.NameColumn.Name = "DataGridViewTextBoxColumn1"
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.DataPropertyName = "科目"
        Me.DescriptionColumn.HeaderText = "科目"
        Me.DescriptionColumn.Name = "DataGridViewTextBoxColumn2"
        Me.DescriptionColumn.Width = 250
        '
        'IdColumn
        '
        Me.IdColumn.DataPropertyName = "大类"
        Me.IdColumn.HeaderText = "大类"
        Me.IdColumn.Name = "DataGridViewTextBoxColumn3"
        Me.IdColumn.Visible = False
        Me.IdColumn.Width = 50
        '
        'ItemsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 314)
        Me.Controls.Add(Me.ItemsDataGridView)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "冲账"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "冲账"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.ItemsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemTableAdapter As AccountTableAdapter7
    Friend WithEvents TableAdapterManager As TableAdapterManager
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
    Friend WithEvents ItemsDataGridView As LinedDataGridView
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FilterLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FilterTextBox As System.Windows.Forms.ToolStripTextBox
End Class
