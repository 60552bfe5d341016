<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecentFilesControl
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.BottomLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.RightButton = New System.Windows.Forms.Button()
        Me.LeftButton = New System.Windows.Forms.Button()
        Me.HistoryGrid = New System.Windows.Forms.DataGridView()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FileColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.LabelColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenPathColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainLayout.SuspendLayout()
        Me.BottomLayout.SuspendLayout()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayout
        '
        Me.MainLayout.BackColor = System.Drawing.SystemColors.Control
        Me.MainLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.MainLayout.ColumnCount = 1
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.Controls.Add(Me.BottomLayout, 0, 2)
        Me.MainLayout.Controls.Add(Me.HistoryGrid, 0, 1)
        Me.MainLayout.Controls.Add(Me.HeaderPanel, 0, 0)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Location = New System.Drawing.Point(0, 0)
        Me.MainLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.MainLayout.Name = "tableLayoutPanel1"
        Me.MainLayout.RowCount = 3
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.MainLayout.Size = New System.Drawing.Size(235, 225)
        Me.MainLayout.TabIndex = 0
        '
        'BottomLayout
        '
        Me.BottomLayout.ColumnCount = 2
        Me.BottomLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.BottomLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.BottomLayout.Controls.Add(Me.RightButton, 1, 0)
        Me.BottomLayout.Controls.Add(Me.LeftButton, 0, 0)
        Me.BottomLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BottomLayout.Location = New System.Drawing.Point(1, 196)
        Me.BottomLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.BottomLayout.Name = "tableLayoutPanel2"
        Me.BottomLayout.RowCount = 1
        Me.BottomLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.BottomLayout.Size = New System.Drawing.Size(233, 28)
        Me.BottomLayout.TabIndex = 0
        '
        'RightButton
        '
        Me.RightButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightButton.FlatAppearance.BorderSize = 0
        Me.RightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RightButton.Image = ImageResources.GetBitmap3()
        Me.RightButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RightButton.Location = New System.Drawing.Point(116, 0)
        Me.RightButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RightButton.Name = "button1"
        Me.RightButton.Size = New System.Drawing.Size(117, 28)
        Me.RightButton.TabIndex = 1
        Me.RightButton.Text = "上级目录"
        Me.RightButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RightButton.UseVisualStyleBackColor = True
        '
        'LeftButton
        '
        Me.LeftButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftButton.FlatAppearance.BorderSize = 0
        Me.LeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LeftButton.Image = ImageResources.GetBitmap1()
        Me.LeftButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LeftButton.Location = New System.Drawing.Point(0, 0)
        Me.LeftButton.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftButton.Name = "button2"
        Me.LeftButton.Size = New System.Drawing.Size(116, 28)
        Me.LeftButton.TabIndex = 0
        Me.LeftButton.Text = "新建一个"
        Me.LeftButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.LeftButton.UseVisualStyleBackColor = True
        '
        'HistoryGrid
        '
        Me.HistoryGrid.AllowUserToAddRows = False
        Me.HistoryGrid.AllowUserToDeleteRows = False
        Me.HistoryGrid.AllowUserToResizeRows = False
        Me.HistoryGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HistoryGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistoryGrid.ColumnHeadersVisible = False
        Me.HistoryGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameColumn, Me.FileColumn, Me.HiddenColumn})
        Me.HistoryGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HistoryGrid.EnableHeadersVisualStyles = False
        Me.HistoryGrid.Location = New System.Drawing.Point(1, 22)
        Me.HistoryGrid.Margin = New System.Windows.Forms.Padding(0)
        Me.HistoryGrid.Name = "dataGridView1"
        Me.HistoryGrid.ReadOnly = True
        Me.HistoryGrid.RowHeadersVisible = False
        Me.HistoryGrid.RowTemplate.Height = 23
        Me.HistoryGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HistoryGrid.ShowCellToolTips = False
        Me.HistoryGrid.Size = New System.Drawing.Size(233, 173)
        Me.HistoryGrid.TabIndex = 1
        '
        'NameColumn
        '
        Me.NameColumn.HeaderText = "文件名"
        Me.NameColumn.Name = "文件名"
        Me.NameColumn.ReadOnly = True
        Me.NameColumn.Width = 195
        '
        'FileColumn
        '
        Me.FileColumn.HeaderText = "状态"
        Me.FileColumn.Name = "状态"
        Me.FileColumn.ReadOnly = True
        Me.FileColumn.Visible = False
        Me.FileColumn.Width = 20
        '
        'HiddenColumn
        '
        Me.HiddenColumn.HeaderText = "文件路径"
        Me.HiddenColumn.Name = "文件路径"
        Me.HiddenColumn.ReadOnly = True
        Me.HiddenColumn.Visible = False
        '
        'ContextMenu
        '
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteMenuItem})
        Me.ContextMenu.Name = "ContextMenuStrip1"
        Me.ContextMenu.Size = New System.Drawing.Size(173, 26)
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = "删除ToolStripMenuItem"
        Me.DeleteMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.DeleteMenuItem.Text = "删除"
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.SystemColors.Control
        Me.HeaderPanel.Controls.Add(Me.HintLabel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeaderPanel.Location = New System.Drawing.Point(1, 1)
        Me.HeaderPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(233, 20)
        Me.HeaderPanel.TabIndex = 2
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HintLabel.Location = New System.Drawing.Point(0, 3)
        Me.HintLabel.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.HintLabel.Name = "label1"
        Me.HintLabel.Size = New System.Drawing.Size(125, 12)
        Me.HintLabel.TabIndex = 2
        Me.HintLabel.Text = "请选择一个文件打开。"
        '
        'LabelColumn
        '
        Me.LabelColumn.DataPropertyName = "文件名"
        Me.LabelColumn.HeaderText = "文件名"
        Me.LabelColumn.Name = "列1"
        Me.LabelColumn.ReadOnly = True
        Me.LabelColumn.Width = 250
        '
        'HiddenPathColumn
        '
        Me.HiddenPathColumn.DataPropertyName = "状态"
        Me.HiddenPathColumn.HeaderText = "状态"
        Me.HiddenPathColumn.Name = "列2"
        Me.HiddenPathColumn.ReadOnly = True
        Me.HiddenPathColumn.Visible = False
        Me.HiddenPathColumn.Width = 20
        '
        'TipColumn
        '
        Me.TipColumn.HeaderText = "文件路径"
        Me.TipColumn.Name = "Column4"
        Me.TipColumn.Visible = False
        '
        'RecentFilesControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Controls.Add(Me.MainLayout)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "kp"
        Me.Size = New System.Drawing.Size(235, 225)
        Me.MainLayout.ResumeLayout(False)
        Me.BottomLayout.ResumeLayout(False)
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BottomLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RightButton As System.Windows.Forms.Button
    Friend WithEvents LeftButton As System.Windows.Forms.Button
    Friend WithEvents HistoryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents LabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenPathColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TipColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
