<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemInfoForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SystemInfoForm))
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.OsTabPage = New System.Windows.Forms.TabPage
        Me.OsLabel = New System.Windows.Forms.Label
        Me.OsList = New System.Windows.Forms.ListView
        Me.OsNameColumn = New System.Windows.Forms.ColumnHeader
        Me.OsValueColumn = New System.Windows.Forms.ColumnHeader
        Me.SystemTabPage = New System.Windows.Forms.TabPage
        Me.SystemLabel = New System.Windows.Forms.Label
        Me.SystemList = New System.Windows.Forms.ListView
        Me.SystemNameColumn = New System.Windows.Forms.ColumnHeader
        Me.SystemValueColumn = New System.Windows.Forms.ColumnHeader
        Me.BiosTabPage = New System.Windows.Forms.TabPage
        Me.BiosLabel = New System.Windows.Forms.Label
        Me.BiosList = New System.Windows.Forms.ListView
        Me.BiosNameColumn = New System.Windows.Forms.ColumnHeader
        Me.BiosValueColumn = New System.Windows.Forms.ColumnHeader
        Me.TabControl.SuspendLayout()
        Me.OsTabPage.SuspendLayout()
        Me.SystemTabPage.SuspendLayout()
        Me.BiosTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.OsTabPage)
        Me.TabControl.Controls.Add(Me.SystemTabPage)
        Me.TabControl.Controls.Add(Me.BiosTabPage)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl1"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(553, 339)
        Me.TabControl.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl.TabIndex = 4
        '
        'OsTabPage
        '
        Me.OsTabPage.Controls.Add(Me.OsLabel)
        Me.OsTabPage.Controls.Add(Me.OsList)
        Me.OsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.OsTabPage.Name = "TabPage1"
        Me.OsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.OsTabPage.Size = New System.Drawing.Size(545, 313)
        Me.OsTabPage.TabIndex = 0
        Me.OsTabPage.Text = "操作系统"
        Me.OsTabPage.UseVisualStyleBackColor = True
        '
        'OsLabel
        '
        Me.OsLabel.AutoSize = True
        Me.OsLabel.Font = New System.Drawing.Font("宋体", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OsLabel.Location = New System.Drawing.Point(8, 11)
        Me.OsLabel.Name = "Label8"
        Me.OsLabel.Size = New System.Drawing.Size(72, 16)
        Me.OsLabel.TabIndex = 1
        Me.OsLabel.Text = "操作系统"
        '
        'OsList
        '
        Me.OsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OsNameColumn, Me.OsValueColumn})
        Me.OsList.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OsList.FullRowSelect = True
        Me.OsList.GridLines = True
        Me.OsList.Location = New System.Drawing.Point(1, 31)
        Me.OsList.Name = "lvOS"
        Me.OsList.Size = New System.Drawing.Size(539, 277)
        Me.OsList.TabIndex = 0
        Me.OsList.UseCompatibleStateImageBehavior = False
        Me.OsList.View = System.Windows.Forms.View.Details
        '
        'OsNameColumn
        '
        Me.OsNameColumn.Text = "名称"
        Me.OsNameColumn.Width = 122
        '
        'OsValueColumn
        '
        Me.OsValueColumn.Text = "数值"
        Me.OsValueColumn.Width = 407
        '
        'SystemTabPage
        '
        Me.SystemTabPage.Controls.Add(Me.SystemLabel)
        Me.SystemTabPage.Controls.Add(Me.SystemList)
        Me.SystemTabPage.Location = New System.Drawing.Point(4, 22)
        Me.SystemTabPage.Name = "TabPage3"
        Me.SystemTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SystemTabPage.Size = New System.Drawing.Size(545, 313)
        Me.SystemTabPage.TabIndex = 1
        Me.SystemTabPage.Text = "硬件"
        Me.SystemTabPage.UseVisualStyleBackColor = True
        '
        'SystemLabel
        '
        Me.SystemLabel.AutoSize = True
        Me.SystemLabel.Font = New System.Drawing.Font("宋体", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemLabel.Location = New System.Drawing.Point(8, 11)
        Me.SystemLabel.Name = "Label7"
        Me.SystemLabel.Size = New System.Drawing.Size(56, 16)
        Me.SystemLabel.TabIndex = 2
        Me.SystemLabel.Text = "硬件"
        '
        'SystemList
        '
        Me.SystemList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.SystemNameColumn, Me.SystemValueColumn})
        Me.SystemList.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemList.FullRowSelect = True
        Me.SystemList.GridLines = True
        Me.SystemList.Location = New System.Drawing.Point(1, 31)
        Me.SystemList.Name = "lvHardware"
        Me.SystemList.Size = New System.Drawing.Size(539, 277)
        Me.SystemList.TabIndex = 1
        Me.SystemList.UseCompatibleStateImageBehavior = False
        Me.SystemList.View = System.Windows.Forms.View.Details
        '
        'SystemNameColumn
        '
        Me.SystemNameColumn.Text = "名称"
        Me.SystemNameColumn.Width = 129
        '
        'SystemValueColumn
        '
        Me.SystemValueColumn.Text = "数值"
        Me.SystemValueColumn.Width = 380
        '
        'BiosTabPage
        '
        Me.BiosTabPage.Controls.Add(Me.BiosLabel)
        Me.BiosTabPage.Controls.Add(Me.BiosList)
        Me.BiosTabPage.Location = New System.Drawing.Point(4, 22)
        Me.BiosTabPage.Name = "TabPage2"
        Me.BiosTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BiosTabPage.Size = New System.Drawing.Size(545, 313)
        Me.BiosTabPage.TabIndex = 2
        Me.BiosTabPage.Text = "计算机"
        Me.BiosTabPage.UseVisualStyleBackColor = True
        '
        'BiosLabel
        '
        Me.BiosLabel.AutoSize = True
        Me.BiosLabel.Font = New System.Drawing.Font("宋体", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosLabel.Location = New System.Drawing.Point(8, 11)
        Me.BiosLabel.Name = "Label2"
        Me.BiosLabel.Size = New System.Drawing.Size(40, 16)
        Me.BiosLabel.TabIndex = 2
        Me.BiosLabel.Text = "计算机"
        '
        'BiosList
        '
        Me.BiosList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.BiosNameColumn, Me.BiosValueColumn})
        Me.BiosList.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosList.FullRowSelect = True
        Me.BiosList.GridLines = True
        Me.BiosList.Location = New System.Drawing.Point(1, 31)
        Me.BiosList.Name = "lvComputer"
        Me.BiosList.Size = New System.Drawing.Size(539, 277)
        Me.BiosList.TabIndex = 1
        Me.BiosList.UseCompatibleStateImageBehavior = False
        Me.BiosList.View = System.Windows.Forms.View.Details
        '
        'BiosNameColumn
        '
        Me.BiosNameColumn.Text = "名称"
        Me.BiosNameColumn.Width = 116
        '
        'BiosValueColumn
        '
        Me.BiosValueColumn.Text = "数值"
        Me.BiosValueColumn.Width = 406
        '
        'SystemInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 339)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmSystemInfo"
        Me.Text = "系统信息"
        Me.TabControl.ResumeLayout(False)
        Me.OsTabPage.ResumeLayout(False)
        Me.OsTabPage.PerformLayout()
        Me.SystemTabPage.ResumeLayout(False)
        Me.SystemTabPage.PerformLayout()
        Me.BiosTabPage.ResumeLayout(False)
        Me.BiosTabPage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents OsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents OsLabel As System.Windows.Forms.Label
    Friend WithEvents OsList As System.Windows.Forms.ListView
    Friend WithEvents OsNameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents OsValueColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SystemTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SystemLabel As System.Windows.Forms.Label
    Friend WithEvents SystemList As System.Windows.Forms.ListView
    Friend WithEvents SystemNameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SystemValueColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents BiosTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BiosLabel As System.Windows.Forms.Label
    Friend WithEvents BiosList As System.Windows.Forms.ListView
    Friend WithEvents BiosNameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents BiosValueColumn As System.Windows.Forms.ColumnHeader
End Class
