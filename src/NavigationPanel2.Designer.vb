<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NavigationPanel2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationPanel2))
        Me.IconList = New System.Windows.Forms.ImageList(Me.components)
        Me.MainSplit = New System.Windows.Forms.SplitContainer()
        Me.ContentSplit = New System.Windows.Forms.SplitContainer()
        Me.SideButton = New System.Windows.Forms.Button()
        Me.SettingsMenuButton = New MenuButton()
        Me.HomeMenuButton = New MenuButton()
        Me.OrdersMenuButton = New MenuButton()
        Me.CornerButton = New System.Windows.Forms.Button()
        Me.UpdatesMenuButton = New MenuButton()
        Me.LegalMenuButton = New MenuButton()
        Me.SupportMenuButton = New MenuButton()
        Me.WideRightButton = New System.Windows.Forms.Button()
        Me.HelpMenuButton = New MenuButton()
        Me.WideLeftButton = New System.Windows.Forms.Button()
        Me.AboutMenuButton = New MenuButton()
        Me.LeftArrowButton = New System.Windows.Forms.Button()
        Me.ReportMenuButton = New MenuButton()
        Me.RightArrowButton = New System.Windows.Forms.Button()
        Me.CenterLeftButton = New System.Windows.Forms.Button()
        Me.CenterRightButton = New System.Windows.Forms.Button()
        Me.WebView = New System.Windows.Forms.WebBrowser()
        Me.ContactLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.ReportLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.CreditsLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.InfoBox = New SectionListBox()
        Me.PrivacyLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.LicenseLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.TermsLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.OpenLinkLabel = New System.Windows.Forms.LinkLabel()
        CType(Me.MainSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplit.Panel1.SuspendLayout()
        Me.MainSplit.Panel2.SuspendLayout()
        Me.MainSplit.SuspendLayout()
        CType(Me.ContentSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentSplit.Panel1.SuspendLayout()
        Me.ContentSplit.Panel2.SuspendLayout()
        Me.ContentSplit.SuspendLayout()
        Me.SuspendLayout()
        '
        'IconList
        '
        Me.IconList.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconList.TransparentColor = System.Drawing.Color.Transparent
        Me.IconList.Images.SetKeyName(0, "003.png")
        Me.IconList.Images.SetKeyName(1, "02.png")
        Me.IconList.Images.SetKeyName(2, "1.gif")
        Me.IconList.Images.SetKeyName(3, "MegaMenuBannerJelly.png")
        '
        'MainSplit
        '
        Me.MainSplit.BackColor = System.Drawing.Color.AliceBlue
        Me.MainSplit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplit.Location = New System.Drawing.Point(0, 0)
        Me.MainSplit.Name = "SplitContainer1"
        '
        'MainSplit.Panel1
        '
        Me.MainSplit.Panel1.BackColor = System.Drawing.Color.White
        Me.MainSplit.Panel1.Controls.Add(Me.ContentSplit)
        Me.MainSplit.Panel1MinSize = 622
        '
        'MainSplit.Panel2
        '
        Me.MainSplit.Panel2.BackColor = System.Drawing.Color.White
        Me.MainSplit.Panel2.BackgroundImage = ImageResources.GetBitmap8()
        Me.MainSplit.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainSplit.Panel2.Controls.Add(Me.ContactLinkLabel)
        Me.MainSplit.Panel2.Controls.Add(Me.ReportLinkLabel)
        Me.MainSplit.Panel2.Controls.Add(Me.CreditsLinkLabel)
        Me.MainSplit.Panel2.Controls.Add(Me.InfoBox)
        Me.MainSplit.Panel2.Controls.Add(Me.PrivacyLinkLabel)
        Me.MainSplit.Panel2.Controls.Add(Me.LicenseLinkLabel)
        Me.MainSplit.Panel2.Controls.Add(Me.TermsLinkLabel)
        Me.MainSplit.Panel2.Controls.Add(Me.OpenLinkLabel)
        Me.MainSplit.Size = New System.Drawing.Size(824, 436)
        Me.MainSplit.SplitterDistance = 622
        Me.MainSplit.SplitterWidth = 2
        Me.MainSplit.TabIndex = 0
        '
        'ContentSplit
        '
        Me.ContentSplit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentSplit.Location = New System.Drawing.Point(0, 0)
        Me.ContentSplit.Name = "SplitContainer3"
        Me.ContentSplit.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'ContentSplit.Panel1
        '
        Me.ContentSplit.Panel1.Controls.Add(Me.SideButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.SettingsMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.HomeMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.OrdersMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.CornerButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.UpdatesMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.LegalMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.SupportMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.WideRightButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.HelpMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.WideLeftButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.AboutMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.LeftArrowButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.ReportMenuButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.RightArrowButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.CenterLeftButton)
        Me.ContentSplit.Panel1.Controls.Add(Me.CenterRightButton)
        '
        'ContentSplit.Panel2
        '
        Me.ContentSplit.Panel2.Controls.Add(Me.WebView)
        Me.ContentSplit.Panel2Collapsed = True
        Me.ContentSplit.Size = New System.Drawing.Size(622, 436)
        Me.ContentSplit.SplitterDistance = 369
        Me.ContentSplit.TabIndex = 54
        '
        'SideButton
        '
        Me.SideButton.BackColor = System.Drawing.Color.Transparent
        Me.SideButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SideButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SideButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SideButton.FlatAppearance.BorderSize = 0
        Me.SideButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.SideButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.SideButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SideButton.ImageIndex = 0
        Me.SideButton.ImageList = Me.IconList
        Me.SideButton.Location = New System.Drawing.Point(359, 95)
        Me.SideButton.Name = "Button21"
        Me.SideButton.Size = New System.Drawing.Size(37, 52)
        Me.SideButton.TabIndex = 54
        Me.SideButton.TabStop = False
        Me.SideButton.UseVisualStyleBackColor = False
        '
        'SettingsMenuButton
        '
        Me.SettingsMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.SettingsMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SettingsMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.SettingsMenuButton.FlatAppearance.BorderSize = 0
        Me.SettingsMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SettingsMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SettingsMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SettingsMenuButton.ImageIndex = 3
        Me.SettingsMenuButton.ImageList = Me.IconList
        Me.SettingsMenuButton.Location = New System.Drawing.Point(338, 23)
        Me.SettingsMenuButton.Name = "lbl消息接收"
        Me.SettingsMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.SettingsMenuButton.TabIndex = 55
        Me.SettingsMenuButton.TabStop = False
        Me.SettingsMenuButton.Text = "消息接收"
        Me.SettingsMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SettingsMenuButton.UseVisualStyleBackColor = False
        '
        'HomeMenuButton
        '
        Me.HomeMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HomeMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.HomeMenuButton.FlatAppearance.BorderSize = 0
        Me.HomeMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.HomeMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.HomeMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.HomeMenuButton.ImageIndex = 2
        Me.HomeMenuButton.ImageList = Me.IconList
        Me.HomeMenuButton.Location = New System.Drawing.Point(9, 125)
        Me.HomeMenuButton.Name = "lbl系统管理"
        Me.HomeMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.HomeMenuButton.TabIndex = 46
        Me.HomeMenuButton.TabStop = False
        Me.HomeMenuButton.Text = "系统管理"
        Me.HomeMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.HomeMenuButton.UseVisualStyleBackColor = False
        '
        'OrdersMenuButton
        '
        Me.OrdersMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.OrdersMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OrdersMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.OrdersMenuButton.FlatAppearance.BorderSize = 0
        Me.OrdersMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OrdersMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.OrdersMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrdersMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OrdersMenuButton.ImageIndex = 3
        Me.OrdersMenuButton.ImageList = Me.IconList
        Me.OrdersMenuButton.Location = New System.Drawing.Point(400, 263)
        Me.OrdersMenuButton.Name = "lbl辅助工具"
        Me.OrdersMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.OrdersMenuButton.TabIndex = 53
        Me.OrdersMenuButton.TabStop = False
        Me.OrdersMenuButton.Text = "辅助工具"
        Me.OrdersMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OrdersMenuButton.UseVisualStyleBackColor = False
        '
        'CornerButton
        '
        Me.CornerButton.BackColor = System.Drawing.Color.Transparent
        Me.CornerButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CornerButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CornerButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CornerButton.FlatAppearance.BorderSize = 0
        Me.CornerButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CornerButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CornerButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CornerButton.ImageIndex = 0
        Me.CornerButton.ImageList = Me.IconList
        Me.CornerButton.Location = New System.Drawing.Point(99, 95)
        Me.CornerButton.Name = "Button19"
        Me.CornerButton.Size = New System.Drawing.Size(37, 52)
        Me.CornerButton.TabIndex = 31
        Me.CornerButton.TabStop = False
        Me.CornerButton.UseVisualStyleBackColor = False
        '
        'UpdatesMenuButton
        '
        Me.UpdatesMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdatesMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdatesMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.UpdatesMenuButton.FlatAppearance.BorderSize = 0
        Me.UpdatesMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.UpdatesMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.UpdatesMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdatesMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.UpdatesMenuButton.ImageIndex = 3
        Me.UpdatesMenuButton.ImageList = Me.IconList
        Me.UpdatesMenuButton.Location = New System.Drawing.Point(529, 125)
        Me.UpdatesMenuButton.Name = "lbl数据备份与还原"
        Me.UpdatesMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.UpdatesMenuButton.TabIndex = 52
        Me.UpdatesMenuButton.TabStop = False
        Me.UpdatesMenuButton.Text = "数据备份"
        Me.UpdatesMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.UpdatesMenuButton.UseVisualStyleBackColor = False
        '
        'LegalMenuButton
        '
        Me.LegalMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.LegalMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LegalMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.LegalMenuButton.FlatAppearance.BorderSize = 0
        Me.LegalMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LegalMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.LegalMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LegalMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LegalMenuButton.ImageIndex = 3
        Me.LegalMenuButton.ImageList = Me.IconList
        Me.LegalMenuButton.Location = New System.Drawing.Point(400, 125)
        Me.LegalMenuButton.Name = "LinkLabel7"
        Me.LegalMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.LegalMenuButton.TabIndex = 51
        Me.LegalMenuButton.TabStop = False
        Me.LegalMenuButton.Text = "帐簿管理"
        Me.LegalMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LegalMenuButton.UseVisualStyleBackColor = False
        '
        'SupportMenuButton
        '
        Me.SupportMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.SupportMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SupportMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.SupportMenuButton.FlatAppearance.BorderSize = 0
        Me.SupportMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SupportMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SupportMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SupportMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SupportMenuButton.ImageIndex = 3
        Me.SupportMenuButton.ImageList = Me.IconList
        Me.SupportMenuButton.Location = New System.Drawing.Point(273, 125)
        Me.SupportMenuButton.Name = "LinkLabel8"
        Me.SupportMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.SupportMenuButton.TabIndex = 50
        Me.SupportMenuButton.TabStop = False
        Me.SupportMenuButton.Text = "资金管理"
        Me.SupportMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SupportMenuButton.UseVisualStyleBackColor = False
        '
        'WideRightButton
        '
        Me.WideRightButton.BackColor = System.Drawing.Color.Transparent
        Me.WideRightButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WideRightButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.WideRightButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.WideRightButton.FlatAppearance.BorderSize = 0
        Me.WideRightButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.WideRightButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.WideRightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WideRightButton.ImageIndex = 1
        Me.WideRightButton.ImageList = Me.IconList
        Me.WideRightButton.Location = New System.Drawing.Point(466, 153)
        Me.WideRightButton.Name = "LinkLabel9"
        Me.WideRightButton.Size = New System.Drawing.Size(75, 31)
        Me.WideRightButton.TabIndex = 35
        Me.WideRightButton.TabStop = False
        Me.WideRightButton.UseVisualStyleBackColor = False
        '
        'HelpMenuButton
        '
        Me.HelpMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.HelpMenuButton.FlatAppearance.BorderSize = 0
        Me.HelpMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.HelpMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.HelpMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.HelpMenuButton.ImageIndex = 3
        Me.HelpMenuButton.ImageList = Me.IconList
        Me.HelpMenuButton.Location = New System.Drawing.Point(142, 125)
        Me.HelpMenuButton.Name = "lbl查询员工业绩"
        Me.HelpMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.HelpMenuButton.TabIndex = 49
        Me.HelpMenuButton.TabStop = False
        Me.HelpMenuButton.Text = "业绩统计"
        Me.HelpMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.HelpMenuButton.UseVisualStyleBackColor = False
        '
        'WideLeftButton
        '
        Me.WideLeftButton.BackColor = System.Drawing.Color.Transparent
        Me.WideLeftButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WideLeftButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.WideLeftButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.WideLeftButton.FlatAppearance.BorderSize = 0
        Me.WideLeftButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.WideLeftButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.WideLeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WideLeftButton.ImageIndex = 1
        Me.WideLeftButton.ImageList = Me.IconList
        Me.WideLeftButton.Location = New System.Drawing.Point(78, 153)
        Me.WideLeftButton.Name = "lbl计算员工提成"
        Me.WideLeftButton.Size = New System.Drawing.Size(75, 31)
        Me.WideLeftButton.TabIndex = 36
        Me.WideLeftButton.TabStop = False
        Me.WideLeftButton.UseVisualStyleBackColor = False
        '
        'AboutMenuButton
        '
        Me.AboutMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.AboutMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AboutMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.AboutMenuButton.FlatAppearance.BorderSize = 0
        Me.AboutMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.AboutMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.AboutMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AboutMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AboutMenuButton.ImageIndex = 3
        Me.AboutMenuButton.ImageList = Me.IconList
        Me.AboutMenuButton.Location = New System.Drawing.Point(78, 23)
        Me.AboutMenuButton.Name = "lbl销售管理"
        Me.AboutMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.AboutMenuButton.TabIndex = 48
        Me.AboutMenuButton.TabStop = False
        Me.AboutMenuButton.Text = "销售管理"
        Me.AboutMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AboutMenuButton.UseVisualStyleBackColor = False
        '
        'LeftArrowButton
        '
        Me.LeftArrowButton.BackColor = System.Drawing.Color.Transparent
        Me.LeftArrowButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LeftArrowButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.LeftArrowButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.LeftArrowButton.FlatAppearance.BorderSize = 0
        Me.LeftArrowButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.LeftArrowButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.LeftArrowButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LeftArrowButton.ImageIndex = 0
        Me.LeftArrowButton.ImageList = Me.IconList
        Me.LeftArrowButton.Location = New System.Drawing.Point(28, 209)
        Me.LeftArrowButton.Name = "LinkLabel13"
        Me.LeftArrowButton.Size = New System.Drawing.Size(37, 52)
        Me.LeftArrowButton.TabIndex = 37
        Me.LeftArrowButton.TabStop = False
        Me.LeftArrowButton.UseVisualStyleBackColor = False
        '
        'ReportMenuButton
        '
        Me.ReportMenuButton.BackColor = System.Drawing.Color.Transparent
        Me.ReportMenuButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReportMenuButton.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.ReportMenuButton.FlatAppearance.BorderSize = 0
        Me.ReportMenuButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ReportMenuButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ReportMenuButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReportMenuButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ReportMenuButton.ImageIndex = 3
        Me.ReportMenuButton.ImageList = Me.IconList
        Me.ReportMenuButton.Location = New System.Drawing.Point(9, 263)
        Me.ReportMenuButton.Name = "btn库存数结存"
        Me.ReportMenuButton.Size = New System.Drawing.Size(79, 71)
        Me.ReportMenuButton.TabIndex = 47
        Me.ReportMenuButton.TabStop = False
        Me.ReportMenuButton.Text = "库存统计"
        Me.ReportMenuButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ReportMenuButton.UseVisualStyleBackColor = False
        '
        'RightArrowButton
        '
        Me.RightArrowButton.BackColor = System.Drawing.Color.Transparent
        Me.RightArrowButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RightArrowButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightArrowButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RightArrowButton.FlatAppearance.BorderSize = 0
        Me.RightArrowButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.RightArrowButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.RightArrowButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RightArrowButton.ImageIndex = 0
        Me.RightArrowButton.ImageList = Me.IconList
        Me.RightArrowButton.Location = New System.Drawing.Point(419, 209)
        Me.RightArrowButton.Name = "lbl库存管理"
        Me.RightArrowButton.Size = New System.Drawing.Size(37, 52)
        Me.RightArrowButton.TabIndex = 45
        Me.RightArrowButton.TabStop = False
        Me.RightArrowButton.UseVisualStyleBackColor = False
        '
        'CenterLeftButton
        '
        Me.CenterLeftButton.BackColor = System.Drawing.Color.Transparent
        Me.CenterLeftButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CenterLeftButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CenterLeftButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CenterLeftButton.FlatAppearance.BorderSize = 0
        Me.CenterLeftButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CenterLeftButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CenterLeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CenterLeftButton.ImageIndex = 1
        Me.CenterLeftButton.ImageList = Me.IconList
        Me.CenterLeftButton.Location = New System.Drawing.Point(211, 153)
        Me.CenterLeftButton.Name = "Button17"
        Me.CenterLeftButton.Size = New System.Drawing.Size(75, 31)
        Me.CenterLeftButton.TabIndex = 33
        Me.CenterLeftButton.TabStop = False
        Me.CenterLeftButton.UseVisualStyleBackColor = False
        '
        'CenterRightButton
        '
        Me.CenterRightButton.BackColor = System.Drawing.Color.Transparent
        Me.CenterRightButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CenterRightButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CenterRightButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CenterRightButton.FlatAppearance.BorderSize = 0
        Me.CenterRightButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.CenterRightButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CenterRightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CenterRightButton.ImageIndex = 1
        Me.CenterRightButton.ImageList = Me.IconList
        Me.CenterRightButton.Location = New System.Drawing.Point(338, 153)
        Me.CenterRightButton.Name = "Button18"
        Me.CenterRightButton.Size = New System.Drawing.Size(75, 31)
        Me.CenterRightButton.TabIndex = 34
        Me.CenterRightButton.TabStop = False
        Me.CenterRightButton.UseVisualStyleBackColor = False
        '
        'WebView
        '
        Me.WebView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebView.IsWebBrowserContextMenuEnabled = False
        Me.WebView.Location = New System.Drawing.Point(0, 0)
        Me.WebView.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebView.Name = "WebBrowser1"
        Me.WebView.ScriptErrorsSuppressed = True
        Me.WebView.ScrollBarsEnabled = False
        Me.WebView.Size = New System.Drawing.Size(150, 46)
        Me.WebView.TabIndex = 0
        Me.WebView.WebBrowserShortcutsEnabled = False
        '
        'ContactLinkLabel
        '
        Me.ContactLinkLabel.AutoSize = True
        Me.ContactLinkLabel.Font = New System.Drawing.Font("微软雅黑", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ContactLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ContactLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.ContactLinkLabel.Location = New System.Drawing.Point(19, 256)
        Me.ContactLinkLabel.Name = "LinkLabel3"
        Me.ContactLinkLabel.Size = New System.Drawing.Size(82, 15)
        Me.ContactLinkLabel.TabIndex = 7
        Me.ContactLinkLabel.TabStop = True
        Me.ContactLinkLabel.Text = "我的用户组"
        '
        'ReportLinkLabel
        '
        Me.ReportLinkLabel.AutoSize = True
        Me.ReportLinkLabel.Font = New System.Drawing.Font("微软雅黑", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ReportLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ReportLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.ReportLinkLabel.Location = New System.Drawing.Point(19, 222)
        Me.ReportLinkLabel.Name = "LinkLabel6"
        Me.ReportLinkLabel.Size = New System.Drawing.Size(142, 15)
        Me.ReportLinkLabel.TabIndex = 6
        Me.ReportLinkLabel.TabStop = True
        Me.ReportLinkLabel.Text = "推送接收设置与消息"
        '
        'CreditsLinkLabel
        '
        Me.CreditsLinkLabel.AutoSize = True
        Me.CreditsLinkLabel.Font = New System.Drawing.Font("微软雅黑", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CreditsLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.CreditsLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.CreditsLinkLabel.Location = New System.Drawing.Point(19, 304)
        Me.CreditsLinkLabel.Name = "LinkLabel5"
        Me.CreditsLinkLabel.Size = New System.Drawing.Size(97, 15)
        Me.CreditsLinkLabel.TabIndex = 5
        Me.CreditsLinkLabel.TabStop = True
        Me.CreditsLinkLabel.Text = "皮肤自定义色"
        '
        'InfoBox
        '
        Me.InfoBox.SetAlternateColor(System.Drawing.Color.AliceBlue)
        Me.InfoBox.SetAlternateShading(True)
        Me.InfoBox.BackColor = System.Drawing.SystemColors.Window
        Me.InfoBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.InfoBox.Location = New System.Drawing.Point(0, 334)
        Me.InfoBox.Name = "dgvFrequency"
        Me.InfoBox.SetBorderColor(System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(106, Byte), Integer)))
        Me.InfoBox.SetFillColor(System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(214, Byte), Integer)))
        Me.InfoBox.SetSelectionMode(SectionListBox.SelectionMode.HoroScroll)
        Me.InfoBox.Size = New System.Drawing.Size(200, 102)
        Me.InfoBox.TabIndex = 4
        Me.InfoBox.SetItemSpacing(5)
        Me.InfoBox.Visible = False
        '
        'PrivacyLinkLabel
        '
        Me.PrivacyLinkLabel.AutoSize = True
        Me.PrivacyLinkLabel.Font = New System.Drawing.Font("微软雅黑", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PrivacyLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PrivacyLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.PrivacyLinkLabel.Location = New System.Drawing.Point(19, 188)
        Me.PrivacyLinkLabel.Name = "LinkLabel4"
        Me.PrivacyLinkLabel.Size = New System.Drawing.Size(172, 15)
        Me.PrivacyLinkLabel.TabIndex = 3
        Me.PrivacyLinkLabel.TabStop = True
        Me.PrivacyLinkLabel.Text = "打印机与纸箱大小设定"
        '
        'LicenseLinkLabel
        '
        Me.LicenseLinkLabel.AutoSize = True
        Me.LicenseLinkLabel.Font = New System.Drawing.Font("微软雅黑", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LicenseLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LicenseLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.LicenseLinkLabel.Location = New System.Drawing.Point(19, 86)
        Me.LicenseLinkLabel.Name = "LinkLabel2"
        Me.LicenseLinkLabel.Size = New System.Drawing.Size(157, 15)
        Me.LicenseLinkLabel.TabIndex = 2
        Me.LicenseLinkLabel.TabStop = True
        Me.LicenseLinkLabel.Text = "销售流水账单查询"
        '
        'TermsLinkLabel
        '
        Me.TermsLinkLabel.AutoSize = True
        Me.TermsLinkLabel.Font = New System.Drawing.Font("微软雅黑", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TermsLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.TermsLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.TermsLinkLabel.Location = New System.Drawing.Point(19, 154)
        Me.TermsLinkLabel.Name = "LinkLabel1"
        Me.TermsLinkLabel.Size = New System.Drawing.Size(82, 15)
        Me.TermsLinkLabel.TabIndex = 1
        Me.TermsLinkLabel.TabStop = True
        Me.TermsLinkLabel.Text = "客户地址簿"
        '
        'OpenLinkLabel
        '
        Me.OpenLinkLabel.AutoSize = True
        Me.OpenLinkLabel.Font = New System.Drawing.Font("微软雅黑", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.OpenLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.OpenLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.OpenLinkLabel.Location = New System.Drawing.Point(19, 120)
        Me.OpenLinkLabel.Name = "LinkLabel0"
        Me.OpenLinkLabel.Size = New System.Drawing.Size(172, 15)
        Me.OpenLinkLabel.TabIndex = 0
        Me.OpenLinkLabel.TabStop = True
        Me.OpenLinkLabel.Text = "用户信息设置 "
        '
        'NavigationPanel2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.MainSplit)
        Me.Name = "gk"
        Me.Size = New System.Drawing.Size(824, 436)
        Me.MainSplit.Panel1.ResumeLayout(False)
        Me.MainSplit.Panel2.ResumeLayout(False)
        Me.MainSplit.Panel2.PerformLayout()
        CType(Me.MainSplit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplit.ResumeLayout(False)
        Me.ContentSplit.Panel1.ResumeLayout(False)
        Me.ContentSplit.Panel2.ResumeLayout(False)
        CType(Me.ContentSplit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentSplit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IconList As System.Windows.Forms.ImageList
    Friend WithEvents MainSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents RightArrowButton As System.Windows.Forms.Button
    Friend WithEvents LeftArrowButton As System.Windows.Forms.Button
    Friend WithEvents WideLeftButton As System.Windows.Forms.Button
    Friend WithEvents WideRightButton As System.Windows.Forms.Button
    Friend WithEvents CenterRightButton As System.Windows.Forms.Button
    Friend WithEvents CenterLeftButton As System.Windows.Forms.Button
    Friend WithEvents CornerButton As System.Windows.Forms.Button
    Friend WithEvents HomeMenuButton As MenuButton
    Friend WithEvents ReportMenuButton As MenuButton
    Friend WithEvents OrdersMenuButton As MenuButton
    Friend WithEvents UpdatesMenuButton As MenuButton
    Friend WithEvents LegalMenuButton As MenuButton
    Friend WithEvents SupportMenuButton As MenuButton
    Friend WithEvents HelpMenuButton As MenuButton
    Friend WithEvents AboutMenuButton As MenuButton
    Friend WithEvents OpenLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents TermsLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ContentSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents LicenseLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SideButton As System.Windows.Forms.Button
    Friend WithEvents SettingsMenuButton As MenuButton
    Friend WithEvents PrivacyLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents WebView As System.Windows.Forms.WebBrowser
    Friend WithEvents InfoBox As SectionListBox
    Friend WithEvents CreditsLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ReportLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ContactLinkLabel As System.Windows.Forms.LinkLabel

End Class
