<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsForm4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsForm4))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataSet = New TempAccDataSet()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecordsTableAdapter = New RecordsTableAdapter()
        Me.TableAdapterManager = New TableAdapterManager()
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
        Me.TotalLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SearchBox = New System.Windows.Forms.ToolStripTextBox()
        Me.RecordsGrid = New LinedDataGridView()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnThree = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSeven = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnEight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTwelve = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnThirteen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DSC"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource
        '
        Me.BindingSource.DataMember = "tblContract"
        Me.BindingSource.DataSource = Me.DataSet
        '
        'RecordsTableAdapter
        '
        Me.RecordsTableAdapter.SetClearBeforeFill(True)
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
        Me.TableAdapterManager.SetTableAdapter39(Me.RecordsTableAdapter)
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
        Me.TableAdapterManager.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.TableAdapterManager.SetTableAdapter31(Nothing)
        Me.TableAdapterManager.SetTableAdapter32(Nothing)
        Me.TableAdapterManager.SetTableAdapter34(Nothing)
        Me.TableAdapterManager.SetTableAdapter35(Nothing)
        Me.TableAdapterManager.SetTableAdapter33(Nothing)
        '
        'Navigator
        '
        Me.Navigator.AddNewItem = Me.AddNewButton
        Me.Navigator.BindingSource = Me.BindingSource
        Me.Navigator.CountItem = Me.CountLabel
        Me.Navigator.DeleteItem = Me.DeleteButton
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstButton, Me.MovePreviousButton, Me.FirstSeparator, Me.PositionTextBox, Me.CountLabel, Me.SecondSeparator, Me.MoveNextButton, Me.MoveLastButton, Me.ThirdSeparator, Me.AddNewButton, Me.DeleteButton, Me.SaveButton, Me.FourthSeparator, Me.TotalLabel, Me.SearchBox})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.MoveFirstButton
        Me.Navigator.MoveLastItem = Me.MoveLastButton
        Me.Navigator.MoveNextItem = Me.MoveNextButton
        Me.Navigator.MovePreviousItem = Me.MovePreviousButton
        Me.Navigator.Name = "Bn"
        Me.Navigator.PositionItem = Me.PositionTextBox
        Me.Navigator.Size = New System.Drawing.Size(582, 25)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'AddNewButton
        '
        Me.AddNewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddNewButton.Image = CType(resources.GetObject("AddNewItem.Image"), System.Drawing.Image)
        Me.AddNewButton.Name = "AddNewItem"
        Me.AddNewButton.RightToLeftAutoMirrorImage = True
        Me.AddNewButton.Size = New System.Drawing.Size(23, 22)
        Me.AddNewButton.Text = "添加新项"
        '
        'CountLabel
        '
        Me.CountLabel.Name = "CountItem"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "/ {0}"
        Me.CountLabel.ToolTipText = "总项数"
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(resources.GetObject("DeleteItem.Image"), System.Drawing.Image)
        Me.DeleteButton.Name = "DeleteItem"
        Me.DeleteButton.RightToLeftAutoMirrorImage = True
        Me.DeleteButton.Size = New System.Drawing.Size(23, 22)
        Me.DeleteButton.Text = "删除"
        '
        'MoveFirstButton
        '
        Me.MoveFirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveFirstButton.Image = CType(resources.GetObject("MoveFirstItem.Image"), System.Drawing.Image)
        Me.MoveFirstButton.Name = "MoveFirstItem"
        Me.MoveFirstButton.RightToLeftAutoMirrorImage = True
        Me.MoveFirstButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveFirstButton.Text = "移到第一条记录"
        '
        'MovePreviousButton
        '
        Me.MovePreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovePreviousButton.Image = CType(resources.GetObject("MovePreviousItem.Image"), System.Drawing.Image)
        Me.MovePreviousButton.Name = "MovePreviousItem"
        Me.MovePreviousButton.RightToLeftAutoMirrorImage = True
        Me.MovePreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.MovePreviousButton.Text = "移到上一条记录"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "ToolStripSeparator1"
        Me.FirstSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleName = "位置"
        Me.PositionTextBox.AutoSize = False
        Me.PositionTextBox.Name = "TSB_P"
        Me.PositionTextBox.Size = New System.Drawing.Size(50, 21)
        Me.PositionTextBox.Text = "0"
        Me.PositionTextBox.ToolTipText = "当前位置"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "ToolStripSeparator2"
        Me.SecondSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'MoveNextButton
        '
        Me.MoveNextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveNextButton.Image = CType(resources.GetObject("MoveNextItem.Image"), System.Drawing.Image)
        Me.MoveNextButton.Name = "MoveNextItem"
        Me.MoveNextButton.RightToLeftAutoMirrorImage = True
        Me.MoveNextButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveNextButton.Text = "移到下一条记录"
        '
        'MoveLastButton
        '
        Me.MoveLastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MoveLastButton.Image = CType(resources.GetObject("MoveLastItem.Image"), System.Drawing.Image)
        Me.MoveLastButton.Name = "MoveLastItem"
        Me.MoveLastButton.RightToLeftAutoMirrorImage = True
        Me.MoveLastButton.Size = New System.Drawing.Size(23, 22)
        Me.MoveLastButton.Text = "移到最后一条记录"
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = "ToolStripSeparator3"
        Me.ThirdSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SaveButton
        '
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Image = CType(resources.GetObject("Save_Button.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "Save_Button"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "保存数据"
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = "BindingNavigatorSeparator1"
        Me.FourthSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'TotalLabel
        '
        Me.TotalLabel.Name = "TSL_P"
        Me.TotalLabel.Size = New System.Drawing.Size(104, 22)
        Me.TotalLabel.Text = ResourceStrings.ect(2145857778)
        '
        'SearchBox
        '
        Me.SearchBox.Name = "TSB_Q"
        Me.SearchBox.Size = New System.Drawing.Size(100, 25)
        Me.SearchBox.ToolTipText = "输入要查询的编号/名称"
        '
        'RecordsGrid
        '
        Me.RecordsGrid.AllowUserToAddRows = False
        Me.RecordsGrid.AutoGenerateColumns = False
        Me.RecordsGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecordsGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.RecordsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdColumn, Me.NameColumn, Me.ColumnThree, Me.ColumnFour, Me.ColumnFive, Me.ColumnSix, Me.ColumnSeven, Me.ColumnEight, Me.ColumnNine, Me.ColumnTen, Me.AmountColumn, Me.ColumnTwelve, Me.ColumnThirteen})
        Me.RecordsGrid.DataSource = Me.BindingSource
        Me.RecordsGrid.SetColumnLinesEnabled(False)
        Me.RecordsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordsGrid.EnableHeadersVisualStyles = False
        Me.RecordsGrid.SetEnterTabsNext(True)
        Me.RecordsGrid.Location = New System.Drawing.Point(0, 25)
        Me.RecordsGrid.Name = "DG"
        Me.RecordsGrid.SetArrowKeyNavigation(True)
        Me.RecordsGrid.RowTemplate.Height = 23
        Me.RecordsGrid.Size = New System.Drawing.Size(582, 320)
        Me.RecordsGrid.TabIndex = 1
        '
        'IdColumn
        '
        Me.IdColumn.DataPropertyName = "Code"
        Me.IdColumn.HeaderText = "编号"
        Me.IdColumn.Name = "Code"
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "Dn"
        Me.NameColumn.HeaderText = ResourceStrings.ect(2145857568)
        Me.NameColumn.Name = "Dn"
        Me.NameColumn.Width = 200
        '
        'ColumnThree
        '
        Me.ColumnThree.DataPropertyName = ResourceStrings.ect(2145907177)
        Me.ColumnThree.HeaderText = ResourceStrings.ect(2145907177)
        Me.ColumnThree.Name = ResourceStrings.ect(2145774988)
        Me.ColumnThree.Visible = False
        '
        'ColumnFour
        '
        Me.ColumnFour.DataPropertyName = "Code2"
        Me.ColumnFour.HeaderText = "Code2"
        Me.ColumnFour.Name = ResourceStrings.ect(2145774665)
        Me.ColumnFour.Visible = False
        '
        'ColumnFive
        '
        Me.ColumnFive.DataPropertyName = ResourceStrings.ect(2145857619)
        Me.ColumnFive.HeaderText = ResourceStrings.ect(2145857619)
        Me.ColumnFive.Name = ResourceStrings.ect(2145774724)
        Me.ColumnFive.Visible = False
        '
        'ColumnSix
        '
        Me.ColumnSix.DataPropertyName = ResourceStrings.ect(2145857606)
        Me.ColumnSix.HeaderText = ResourceStrings.ect(2145857606)
        Me.ColumnSix.Name = ResourceStrings.ect(2145765949)
        Me.ColumnSix.Visible = False
        '
        'ColumnSeven
        '
        Me.ColumnSeven.DataPropertyName = ResourceStrings.ect(2145857640)
        Me.ColumnSeven.HeaderText = ResourceStrings.ect(2145857640)
        Me.ColumnSeven.Name = ResourceStrings.ect(2145765970)
        Me.ColumnSeven.Visible = False
        '
        'ColumnEight
        '
        Me.ColumnEight.DataPropertyName = ResourceStrings.ect(2145857938)
        Me.ColumnEight.HeaderText = ResourceStrings.ect(2145857938)
        Me.ColumnEight.Name = ResourceStrings.ect(2145766003)
        Me.ColumnEight.Visible = False
        '
        'ColumnNine
        '
        Me.ColumnNine.DataPropertyName = ResourceStrings.ect(2145857922)
        Me.ColumnNine.HeaderText = ResourceStrings.ect(2145857922)
        Me.ColumnNine.Name = ResourceStrings.ect(2145766288)
        Me.ColumnNine.Visible = False
        '
        'ColumnTen
        '
        Me.ColumnTen.DataPropertyName = ResourceStrings.ect(2145857980)
        Me.ColumnTen.HeaderText = ResourceStrings.ect(2145857980)
        Me.ColumnTen.Name = ResourceStrings.ect(2145766321)
        Me.ColumnTen.Visible = False
        '
        'AmountColumn
        '
        Me.AmountColumn.DataPropertyName = ResourceStrings.ect(2145857955)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = ResourceStrings.ect(2145908576)
        Me.AmountColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.AmountColumn.HeaderText = ResourceStrings.ect(2145858009)
        Me.AmountColumn.Name = ResourceStrings.ect(2145766359)
        '
        'ColumnTwelve
        '
        Me.ColumnTwelve.DataPropertyName = ResourceStrings.ect(2145857992)
        Me.ColumnTwelve.HeaderText = ResourceStrings.ect(2145857992)
        Me.ColumnTwelve.Name = ResourceStrings.ect(2145766389)
        Me.ColumnTwelve.Visible = False
        '
        'ColumnThirteen
        '
        Me.ColumnThirteen.DataPropertyName = ResourceStrings.ect(2145857989)
        Me.ColumnThirteen.HeaderText = ResourceStrings.ect(2145857989)
        Me.ColumnThirteen.Name = ResourceStrings.ect(2145766151)
        Me.ColumnThirteen.Visible = False
        '
        'RecordsForm4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 345)
        Me.Controls.Add(Me.RecordsGrid)
        Me.Controls.Add(Me.Navigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "部门档案"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "部门档案"
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet As TempAccDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecordsTableAdapter As RecordsTableAdapter
    Friend WithEvents TableAdapterManager As TableAdapterManager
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
    Friend WithEvents RecordsGrid As LinedDataGridView
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSeven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnNine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwelve As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnThirteen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TotalLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SearchBox As System.Windows.Forms.ToolStripTextBox
End Class
