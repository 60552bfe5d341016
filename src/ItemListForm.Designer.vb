<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemListForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemListForm))
        Me.往来单位窗口 = New System.Windows.Forms.ListBox()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemsDataSet = New TempAccDataSet()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.关闭 = New System.Windows.Forms.Button()
        Me.ItemsTableAdapter = New AccountsTableAdapter()
        Me.TableAdapterManager = New Global.garlatec.TableAdapterManager()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MoveUpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiddenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        '往来单位窗口
        '
        Me.往来单位窗口.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.往来单位窗口.ContextMenuStrip = Me.ContextMenu
        Me.往来单位窗口.DataSource = Me.ItemsBindingSource
        Me.往来单位窗口.DisplayMember = "账套名称"
        Me.往来单位窗口.Dock = System.Windows.Forms.DockStyle.Left
        Me.往来单位窗口.FormattingEnabled = True
        Me.往来单位窗口.ItemHeight = 12
        Me.往来单位窗口.Location = New System.Drawing.Point(0, 0)
        Me.往来单位窗口.Name = "往来单位窗口"
        Me.往来单位窗口.Size = New System.Drawing.Size(202, 217)
        Me.往来单位窗口.TabIndex = 0
        Me.往来单位窗口.ValueMember = "账套ID"
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataSource = Me.ItemsDataSet
        Me.ItemsBindingSource.DataMember = ResourceStrings.GetString(2145889115)
        '
        'ItemsDataSet
        '
        Me.ItemsDataSet.DataSetName = "好记账DataSet"
        Me.ItemsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(220, 23)
        Me.AddButton.Name = "添加"
        Me.AddButton.Size = New System.Drawing.Size(75, 28)
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "添加(&A)"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(220, 94)
        Me.DeleteButton.Name = "删除"
        Me.DeleteButton.Size = New System.Drawing.Size(75, 28)
        Me.DeleteButton.TabIndex = 2
        Me.DeleteButton.Text = "删除(&D)"
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'EditButton
        '
        Me.EditButton.Location = New System.Drawing.Point(220, 57)
        Me.EditButton.Name = "修改"
        Me.EditButton.Size = New System.Drawing.Size(75, 28)
        Me.EditButton.TabIndex = 3
        Me.EditButton.Text = "改名(&M)"
        Me.EditButton.UseVisualStyleBackColor = True
        '
        '关闭
        '
        Me.关闭.Location = New System.Drawing.Point(220, 170)
        Me.关闭.Name = "关闭"
        Me.关闭.Size = New System.Drawing.Size(75, 28)
        Me.关闭.TabIndex = 4
        Me.关闭.Text = "关闭(&X)"
        Me.关闭.UseVisualStyleBackColor = True
        '
        'ItemsTableAdapter
        '
        Me.ItemsTableAdapter.SetClearBeforeFill(True)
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
        Me.TableAdapterManager.SetTableAdapter21(Nothing)
        Me.TableAdapterManager.SetTableAdapter23(Nothing)
        Me.TableAdapterManager.SetTableAdapter24(Nothing)
        Me.TableAdapterManager.SetTableAdapter22(Me.ItemsTableAdapter)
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
        'ContextMenu
        '
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveUpMenuItem, Me.MoveDownMenuItem, Me.HiddenMenuItem})
        Me.ContextMenu.Name = "lvlm"
        Me.ContextMenu.Size = New System.Drawing.Size(149, 70)
        '
        'MoveUpMenuItem
        '
        Me.MoveUpMenuItem.Name = "上移"
        Me.MoveUpMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.MoveUpMenuItem.Text = "上移"
        '
        'MoveDownMenuItem
        '
        Me.MoveDownMenuItem.Name = "下移"
        Me.MoveDownMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.MoveDownMenuItem.Text = "下移"
        '
        'HiddenMenuItem
        '
        Me.HiddenMenuItem.Name = "GhostToolStripMenuItem"
        Me.HiddenMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.HiddenMenuItem.Text = "这是最后一个"
        Me.HiddenMenuItem.Visible = False
        '
        '账套列表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 217)
        Me.Controls.Add(Me.关闭)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.往来单位窗口)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "账套列表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "账套维护"
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        ' Sorted once the list is bound (Mono's BindingSource rejects a sort while it initializes).
        Me.ItemsBindingSource.Sort = "账套顺序"

    End Sub
    Friend WithEvents 往来单位窗口 As System.Windows.Forms.ListBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents 关闭 As System.Windows.Forms.Button
    Friend WithEvents ItemsDataSet As TempAccDataSet
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemsTableAdapter As AccountsTableAdapter
    Friend WithEvents TableAdapterManager As TableAdapterManager
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MoveUpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiddenMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
