<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class RecordEditorForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordEditorForm))
        Me.Records = New TempAccDataSet()
        Me.RecordBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.Adapter = New AccountTableAdapter3()
        Me.AdapterManager = New TableAdapterManager()
        Me.Navigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddButton = New System.Windows.Forms.ToolStripButton()
        Me.CountLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstButton = New System.Windows.Forms.ToolStripButton()
        Me.PreviousButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PositionBox = New System.Windows.Forms.ToolStripTextBox()
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.NextButton = New System.Windows.Forms.ToolStripButton()
        Me.LastButton = New System.Windows.Forms.ToolStripButton()
        Me.ThirdSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.FourthSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchLabel = New System.Windows.Forms.ToolStripLabel()
        Me.SearchBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Grid = New LinedDataGridView()
        Me.FirstColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecondColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThirdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FourthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FifthColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Records, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Navigator.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Records
        '
        Me.Records.DataSetName = "BkKmDataSet"
        Me.Records.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecordBinding
        '
        Me.RecordBinding.DataMember = "tblproducts"
        Me.RecordBinding.DataSource = Me.Records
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
        Me.AdapterManager.SetTableAdapter36(Me.Adapter)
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
        Me.Navigator.AddNewItem = Me.AddButton
        Me.Navigator.BindingSource = Me.RecordBinding
        Me.Navigator.CountItem = Me.CountLabel
        Me.Navigator.DeleteItem = Me.DeleteButton
        Me.Navigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstButton, Me.PreviousButton, Me.FirstSeparator, Me.PositionBox, Me.CountLabel, Me.SecondSeparator, Me.NextButton, Me.LastButton, Me.ThirdSeparator, Me.AddButton, Me.DeleteButton, Me.SaveButton, Me.FourthSeparator, Me.SearchLabel, Me.SearchBox})
        Me.Navigator.Location = New System.Drawing.Point(0, 0)
        Me.Navigator.MoveFirstItem = Me.FirstButton
        Me.Navigator.MoveLastItem = Me.LastButton
        Me.Navigator.MoveNextItem = Me.NextButton
        Me.Navigator.MovePreviousItem = Me.PreviousButton
        Me.Navigator.Name = "BkKMBindingNavigator"
        Me.Navigator.PositionItem = Me.PositionBox
        Me.Navigator.Size = New System.Drawing.Size(626, 25)
        Me.Navigator.TabIndex = 0
        Me.Navigator.Text = "BindingNavigator1"
        '
        'AddButton
        '
        Me.AddButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddButton.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.AddButton.Name = "BindingNavigatorAddNewItem"
        Me.AddButton.RightToLeftAutoMirrorImage = True
        Me.AddButton.Size = New System.Drawing.Size(23, 22)
        Me.AddButton.Text = "添加新记录"
        '
        'CountLabel
        '
        Me.CountLabel.Name = "BindingNavigatorCountItem"
        Me.CountLabel.Size = New System.Drawing.Size(39, 22)
        Me.CountLabel.Text = "/ {0}"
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
        'FirstButton
        '
        Me.FirstButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FirstButton.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.FirstButton.Name = "BindingNavigatorMoveFirstItem"
        Me.FirstButton.RightToLeftAutoMirrorImage = True
        Me.FirstButton.Size = New System.Drawing.Size(23, 22)
        Me.FirstButton.Text = "移到第一条记录"
        '
        'PreviousButton
        '
        Me.PreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PreviousButton.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.PreviousButton.Name = "BindingNavigatorMovePreviousItem"
        Me.PreviousButton.RightToLeftAutoMirrorImage = True
        Me.PreviousButton.Size = New System.Drawing.Size(23, 22)
        Me.PreviousButton.Text = "移到上一条记录"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "BindingNavigatorSeparator"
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
        Me.SecondSeparator.Name = "BindingNavigatorSeparator1"
        Me.SecondSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'NextButton
        '
        Me.NextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NextButton.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.NextButton.Name = "BindingNavigatorMoveNextItem"
        Me.NextButton.RightToLeftAutoMirrorImage = True
        Me.NextButton.Size = New System.Drawing.Size(23, 22)
        Me.NextButton.Text = "移到下一条记录"
        '
        'LastButton
        '
        Me.LastButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LastButton.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.LastButton.Name = "BindingNavigatorMoveLastItem"
        Me.LastButton.RightToLeftAutoMirrorImage = True
        Me.LastButton.Size = New System.Drawing.Size(23, 22)
        Me.LastButton.Text = "移到最后一条记录"
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = "BindingNavigatorSeparator2"
        Me.ThirdSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SaveButton
        '
        Me.SaveButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveButton.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "BindingNavigatorSaveItem"
        Me.SaveButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveButton.Text = "保存数据"
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = "BindingNavigatorSeparator3"
        Me.FourthSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'SearchLabel
        '
        Me.SearchLabel.Name = "ToolStripLabel1"
        Me.SearchLabel.Size = New System.Drawing.Size(104, 22)
        Me.SearchLabel.Text = "本月已开办科目"
        '
        'SearchBox
        '
        Me.SearchBox.Name = "ToolStripTextBox1"
        Me.SearchBox.Size = New System.Drawing.Size(100, 25)
        Me.SearchBox.ToolTipText = "查找办帐科目的前几位数字"
        '
        'Grid
        '
        Me.Grid.AllowUserToAddRows = False
        Me.Grid.AutoGenerateColumns = False
        Me.Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn, Me.FourthColumn, Me.FifthColumn})
        Me.Grid.DataSource = Me.RecordBinding
        Me.Grid.SetColumnLinesEnabled(False)
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.EnableHeadersVisualStyles = False
        Me.Grid.SetEnterTabsNext(True)
        Me.Grid.Location = New System.Drawing.Point(0, 25)
        Me.Grid.Name = "DataGridView1"
        Me.Grid.SetArrowKeyNavigation(True)
        Me.Grid.RowTemplate.Height = 23
        Me.Grid.Size = New System.Drawing.Size(626, 316)
        Me.Grid.TabIndex = 1
        '
        'FirstColumn
        '
        Me.FirstColumn.DataPropertyName = "科目码"
        Me.FirstColumn.HeaderText = "本期开办科目"
        Me.FirstColumn.Name = "dhmcdm"
        '
        'SecondColumn
        '
        Me.SecondColumn.DataPropertyName = "科目名称"
        Me.SecondColumn.HeaderText = "科目码及名称"
        Me.SecondColumn.Name = "dm"
        Me.SecondColumn.Width = 250
        '
        'ThirdColumn
        '
        Me.ThirdColumn.DataPropertyName = "科目码"
        Me.ThirdColumn.HeaderText = "科目码"
        Me.ThirdColumn.Name = "fzhs"
        '
        'FourthColumn
        '
        Me.FourthColumn.DataPropertyName = "fzhs"
        Me.FourthColumn.HeaderText = "fzhs"
        Me.FourthColumn.Name = "zhsl"
        Me.FourthColumn.Visible = False
        '
        'FifthColumn
        '
        Me.FifthColumn.DataPropertyName = "科目码及名称"
        Me.FifthColumn.HeaderText = "科目码及名称"
        Me.FifthColumn.Name = "dhsl"
        Me.FifthColumn.Visible = False
        '
        'RecordEditorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 341)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.Navigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RecordEditorForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "查看办帐科目表"
        CType(Me.Records, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Navigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Navigator.ResumeLayout(False)
        Me.Navigator.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Records As TempAccDataSet
    Friend WithEvents RecordBinding As System.Windows.Forms.BindingSource
    Friend WithEvents Adapter As AccountTableAdapter3
    Friend WithEvents AdapterManager As TableAdapterManager
    Friend WithEvents Navigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CountLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PositionBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LastButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Grid As LinedDataGridView
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SearchBox As System.Windows.Forms.ToolStripTextBox
End Class
