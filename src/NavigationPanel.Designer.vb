<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NavigationPanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationPanel))
        Me.ButtonImages = New System.Windows.Forms.ImageList(Me.components)
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.HelpLink = New System.Windows.Forms.LinkLabel()
        Me.ContactLink = New System.Windows.Forms.LinkLabel()
        Me.LogoButton = New System.Windows.Forms.Button()
        Me.ExportTile = New MenuButton()
        Me.ImportTile = New MenuButton()
        Me.ReportsTile = New MenuButton()
        Me.SettingsTile = New MenuButton()
        Me.SuspendLayout()
        '
        'ButtonImages
        '
        Me.ButtonImages.ImageStream = CType(resources.GetObject("cki.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ButtonImages.TransparentColor = System.Drawing.Color.Transparent
        Me.ButtonImages.Images.SetKeyName(0, "科目1")
        Me.ButtonImages.Images.SetKeyName(1, "出纳")
        Me.ButtonImages.Images.SetKeyName(2, "更换账套")
        Me.ButtonImages.Images.SetKeyName(3, "分裂原子.ico")
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SaveButton.FlatAppearance.BorderSize = 0
        Me.SaveButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.SaveButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.ImageIndex = 1
        Me.SaveButton.ImageList = Me.ButtonImages
        Me.SaveButton.Location = New System.Drawing.Point(348, 173)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 31)
        Me.SaveButton.TabIndex = 20
        Me.SaveButton.TabStop = False
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CancelButton.FlatAppearance.BorderSize = 0
        Me.CancelButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CancelButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.ImageIndex = 1
        Me.CancelButton.ImageList = Me.ButtonImages
        Me.CancelButton.Location = New System.Drawing.Point(143, 173)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(90, 31)
        Me.CancelButton.TabIndex = 18
        Me.CancelButton.TabStop = False
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'HelpLink
        '
        Me.HelpLink.AutoSize = True
        Me.HelpLink.BackColor = System.Drawing.Color.White
        Me.HelpLink.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.HelpLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.HelpLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.HelpLink.Location = New System.Drawing.Point(39, 363)
        Me.HelpLink.Name = "HelpLink"
        Me.HelpLink.Size = New System.Drawing.Size(105, 24)
        Me.HelpLink.TabIndex = 27
        Me.HelpLink.TabStop = True
        Me.HelpLink.Text = "系统运行信息"
        Me.HelpLink.UseCompatibleTextRendering = True
        Me.HelpLink.Visible = False
        '
        'ContactLink
        '
        Me.ContactLink.AutoSize = True
        Me.ContactLink.BackColor = System.Drawing.Color.White
        Me.ContactLink.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ContactLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ContactLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.ContactLink.Location = New System.Drawing.Point(190, 363)
        Me.ContactLink.Name = "ContactLink"
        Me.ContactLink.Size = New System.Drawing.Size(72, 24)
        Me.ContactLink.TabIndex = 31
        Me.ContactLink.TabStop = True
        Me.ContactLink.Text = "更换账套"
        Me.ContactLink.UseCompatibleTextRendering = True
        Me.ContactLink.Visible = False
        '
        'LogoButton
        '
        Me.LogoButton.BackColor = System.Drawing.Color.Transparent
        Me.LogoButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LogoButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LogoButton.FlatAppearance.BorderSize = 0
        Me.LogoButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.LogoButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.LogoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogoButton.ImageIndex = 0
        Me.LogoButton.ImageList = Me.ButtonImages
        Me.LogoButton.Location = New System.Drawing.Point(164, 121)
        Me.LogoButton.Name = "LogoButton"
        Me.LogoButton.Size = New System.Drawing.Size(54, 55)
        Me.LogoButton.TabIndex = 32
        Me.LogoButton.TabStop = False
        Me.LogoButton.UseVisualStyleBackColor = False
        '
        'ExportTile
        '
        Me.ExportTile.BackColor = System.Drawing.Color.Transparent
        Me.ExportTile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExportTile.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.ExportTile.FlatAppearance.BorderSize = 0
        Me.ExportTile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ExportTile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ExportTile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportTile.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ExportTile.ImageIndex = 3
        Me.ExportTile.ImageList = Me.ButtonImages
        Me.ExportTile.Location = New System.Drawing.Point(144, 49)
        Me.ExportTile.Name = "ExportTile"
        Me.ExportTile.Size = New System.Drawing.Size(94, 75)
        Me.ExportTile.TabIndex = 33
        Me.ExportTile.TabStop = False
        Me.ExportTile.Text = "账户设置"
        Me.ExportTile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ExportTile.UseVisualStyleBackColor = False
        '
        'ImportTile
        '
        Me.ImportTile.BackColor = System.Drawing.Color.Transparent
        Me.ImportTile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImportTile.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.ImportTile.FlatAppearance.BorderSize = 0
        Me.ImportTile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ImportTile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ImportTile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportTile.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ImportTile.ImageIndex = 3
        Me.ImportTile.ImageList = Me.ButtonImages
        Me.ImportTile.Location = New System.Drawing.Point(433, 153)
        Me.ImportTile.Name = "ImportTile"
        Me.ImportTile.Size = New System.Drawing.Size(94, 75)
        Me.ImportTile.TabIndex = 30
        Me.ImportTile.TabStop = False
        Me.ImportTile.Text = "导入单据"
        Me.ImportTile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ImportTile.UseVisualStyleBackColor = False
        '
        'ReportsTile
        '
        Me.ReportsTile.BackColor = System.Drawing.Color.Transparent
        Me.ReportsTile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReportsTile.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.ReportsTile.FlatAppearance.BorderSize = 0
        Me.ReportsTile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReportsTile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ReportsTile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReportsTile.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReportsTile.ImageIndex = 3
        Me.ReportsTile.ImageList = Me.ButtonImages
        Me.ReportsTile.Location = New System.Drawing.Point(243, 153)
        Me.ReportsTile.Name = "ReportsTile"
        Me.ReportsTile.Size = New System.Drawing.Size(94, 75)
        Me.ReportsTile.TabIndex = 29
        Me.ReportsTile.TabStop = False
        Me.ReportsTile.Text = "科目设置"
        Me.ReportsTile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReportsTile.UseVisualStyleBackColor = False
        '
        'SettingsTile
        '
        Me.SettingsTile.BackColor = System.Drawing.Color.Transparent
        Me.SettingsTile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SettingsTile.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.SettingsTile.FlatAppearance.BorderSize = 0
        Me.SettingsTile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SettingsTile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SettingsTile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsTile.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SettingsTile.ImageIndex = 3
        Me.SettingsTile.ImageList = Me.ButtonImages
        Me.SettingsTile.Location = New System.Drawing.Point(39, 153)
        Me.SettingsTile.Name = "SettingsTile"
        Me.SettingsTile.Size = New System.Drawing.Size(94, 75)
        Me.SettingsTile.TabIndex = 28
        Me.SettingsTile.TabStop = False
        Me.SettingsTile.Text = "出纳"
        Me.SettingsTile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SettingsTile.UseVisualStyleBackColor = False
        '
        'NavigationPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.ExportTile)
        Me.Controls.Add(Me.LogoButton)
        Me.Controls.Add(Me.ContactLink)
        Me.Controls.Add(Me.ImportTile)
        Me.Controls.Add(Me.ReportsTile)
        Me.Controls.Add(Me.SettingsTile)
        Me.Controls.Add(Me.HelpLink)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Name = "NavigationPanel"
        Me.Size = New System.Drawing.Size(833, 508)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ButtonImages As System.Windows.Forms.ImageList
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents SettingsTile As MenuButton
    Friend WithEvents ReportsTile As MenuButton
    Friend WithEvents ImportTile As MenuButton
    Friend WithEvents ContactLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ExportTile As MenuButton
    Friend WithEvents LogoButton As System.Windows.Forms.Button

End Class
