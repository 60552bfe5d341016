<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm4))
        Me.LogoPanel = New System.Windows.Forms.Panel()
        Me.LinkPanel = New System.Windows.Forms.Panel()
        Me.UserPanel = New System.Windows.Forms.Panel()
        Me.SupportLink = New System.Windows.Forms.LinkLabel()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.MenuPanel = New System.Windows.Forms.Panel()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.IconImages = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkPanel.SuspendLayout()
        Me.UserPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LogoPanel
        '
        Me.LogoPanel.BackgroundImage = CType(ImageResources.GetBitmap11(), System.Drawing.Image)
        Me.LogoPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LogoPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LogoPanel.Enabled = False
        Me.LogoPanel.Location = New System.Drawing.Point(0, 0)
        Me.LogoPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.LogoPanel.Name = "lloGUI"
        Me.LogoPanel.Size = New System.Drawing.Size(218, 101)
        Me.LogoPanel.TabIndex = 4
        '
        'LinkPanel
        '
        Me.LinkPanel.BackColor = System.Drawing.Color.Transparent
        Me.LinkPanel.BackgroundImage = CType(ImageResources.GetBitmap6(), System.Drawing.Image)
        Me.LinkPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LinkPanel.Controls.Add(Me.UserPanel)
        Me.LinkPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.LinkPanel.Location = New System.Drawing.Point(860, 0)
        Me.LinkPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkPanel.Name = "lloDoc"
        Me.LinkPanel.Size = New System.Drawing.Size(168, 101)
        Me.LinkPanel.TabIndex = 0
        '
        'UserPanel
        '
        Me.UserPanel.Controls.Add(Me.SupportLink)
        Me.UserPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UserPanel.Location = New System.Drawing.Point(45, 25)
        Me.UserPanel.Name = "lloHelp"
        Me.UserPanel.Size = New System.Drawing.Size(107, 46)
        Me.UserPanel.TabIndex = 1
        '
        'SupportLink
        '
        Me.SupportLink.ActiveLinkColor = System.Drawing.SystemColors.MenuBar
        Me.SupportLink.AutoSize = True
        Me.SupportLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SupportLink.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.SupportLink.LinkColor = System.Drawing.Color.White
        Me.SupportLink.Location = New System.Drawing.Point(41, 13)
        Me.SupportLink.Name = "LinkLabel1"
        Me.SupportLink.Size = New System.Drawing.Size(53, 12)
        Me.SupportLink.TabIndex = 0
        Me.SupportLink.TabStop = True
        Me.SupportLink.Text = "在线帮助"
        Me.SupportLink.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackgroundImage = CType(ImageResources.GetBitmap4(), System.Drawing.Image)
        Me.HeaderPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HeaderPanel.Controls.Add(Me.LinkPanel)
        Me.HeaderPanel.Controls.Add(Me.LogoPanel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.HeaderPanel.Name = "lloTitle"
        Me.HeaderPanel.Size = New System.Drawing.Size(1028, 101)
        Me.HeaderPanel.TabIndex = 1
        '
        'MenuPanel
        '
        Me.MenuPanel.BackgroundImage = CType(ImageResources.GetBitmap5(), System.Drawing.Image)
        Me.MenuPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuPanel.Location = New System.Drawing.Point(0, 101)
        Me.MenuPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MenuPanel.Name = "lloMenu"
        Me.MenuPanel.Size = New System.Drawing.Size(218, 403)
        Me.MenuPanel.TabIndex = 2
        '
        'ContentPanel
        '
        Me.ContentPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(218, 101)
        Me.ContentPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ContentPanel.Name = "lloShow"
        Me.ContentPanel.Size = New System.Drawing.Size(810, 403)
        Me.ContentPanel.TabIndex = 3
        '
        'IconImages
        '
        Me.IconImages.ImageStream = CType(resources.GetObject("dio.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconImages.TransparentColor = System.Drawing.Color.Transparent
        Me.IconImages.Images.SetKeyName(0, "saoLinks")
        Me.IconImages.Images.SetKeyName(1, "saoAdd")
        Me.IconImages.Images.SetKeyName(2, "saoInCome")
        Me.IconImages.Images.SetKeyName(3, "saoOutGo")
        '
        'MainForm4
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1028, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.MenuPanel)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Name = "GL"
        Me.ShowInTaskbar = False
        Me.Text = "AddMenu"
        Me.LinkPanel.ResumeLayout(False)
        Me.UserPanel.ResumeLayout(False)
        Me.UserPanel.PerformLayout()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LinkPanel As System.Windows.Forms.Panel
    Friend WithEvents LogoPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents MenuPanel As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents SupportLink As System.Windows.Forms.LinkLabel
    Friend WithEvents IconImages As System.Windows.Forms.ImageList
    Friend WithEvents UserPanel As System.Windows.Forms.Panel
End Class
