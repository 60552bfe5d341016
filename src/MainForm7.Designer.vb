<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm7))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.另存为ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.打印预览VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打印PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.备份数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.恢复数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.撤消ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.重做ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.剪除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.复制ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.粘贴ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.全选ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.税务ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.现金流量表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.报表设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.多角色ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.基础设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.参数设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会计科目ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.录入期初ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.账套管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.用户管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.查修记账文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.窗口ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.重叠窗口TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.用户手册ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.系统当前时间信息 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.连接ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.DownloadWorker = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件ToolStripMenuItem, Me.编辑ToolStripMenuItem, Me.税务ToolStripMenuItem, Me.数据ToolStripMenuItem, Me.系统管理ToolStripMenuItem, Me.查修记账文件ToolStripMenuItem, Me.窗口ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.窗口ToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(857, 25)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '文件ToolStripMenuItem
        '
        Me.文件ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.ToolStripSeparator2, Me.保存ToolStripMenuItem, Me.另存为ToolStripMenuItem, Me.打印预览VToolStripMenuItem, Me.打印PToolStripMenuItem, Me.备份数据ToolStripMenuItem, Me.ToolStripSeparator10, Me.恢复数据ToolStripMenuItem})
        Me.文件ToolStripMenuItem.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.文件ToolStripMenuItem.Name = "文件ToolStripMenuItem"
        Me.文件ToolStripMenuItem.Size = New System.Drawing.Size(58, 21)
        Me.文件ToolStripMenuItem.Text = "文件(&F)"
        '
        '新建NToolStripMenuItem
        '
        Me.新建NToolStripMenuItem.Image = CType(resources.GetObject("新建NToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新建NToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        Me.新建NToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新建NToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.新建NToolStripMenuItem.Text = "新建帐套(&N)"
        Me.新建NToolStripMenuItem.Visible = False
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.Image = CType(resources.GetObject("打开OToolStripMenuItem.Image"), System.Drawing.Image)
        Me.打开OToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        Me.打开OToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.打开OToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.打开OToolStripMenuItem.Text = "打开帐套(&O)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(198, 6)
        Me.ToolStripSeparator2.Visible = False
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.保存ToolStripMenuItem.Text = "新建凭证(&B)"
        Me.保存ToolStripMenuItem.Visible = False
        '
        '另存为ToolStripMenuItem
        '
        Me.另存为ToolStripMenuItem.Name = "另存为ToolStripMenuItem"
        Me.另存为ToolStripMenuItem.Size = New System.Drawing.Size(198, 6)
        '
        '打印预览VToolStripMenuItem
        '
        Me.打印预览VToolStripMenuItem.Enabled = False
        Me.打印预览VToolStripMenuItem.Image = CType(resources.GetObject("打印预览VToolStripMenuItem.Image"), System.Drawing.Image)
        Me.打印预览VToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.打印预览VToolStripMenuItem.Name = "打印预览VToolStripMenuItem"
        Me.打印预览VToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.打印预览VToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.打印预览VToolStripMenuItem.Text = "打印预览(&P)..."
        Me.打印预览VToolStripMenuItem.Visible = False
        '
        '打印PToolStripMenuItem
        '
        Me.打印PToolStripMenuItem.Enabled = False
        Me.打印PToolStripMenuItem.Image = CType(resources.GetObject("打印PToolStripMenuItem.Image"), System.Drawing.Image)
        Me.打印PToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.打印PToolStripMenuItem.Name = "打印PToolStripMenuItem"
        Me.打印PToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.打印PToolStripMenuItem.Text = "打印(&P)..."
        '
        '备份数据ToolStripMenuItem
        '
        Me.备份数据ToolStripMenuItem.Enabled = False
        Me.备份数据ToolStripMenuItem.Name = "备份数据ToolStripMenuItem"
        Me.备份数据ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.备份数据ToolStripMenuItem.Text = "备份数据(&S)"
        Me.备份数据ToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(198, 6)
        '
        '恢复数据ToolStripMenuItem
        '
        Me.恢复数据ToolStripMenuItem.Name = "恢复数据ToolStripMenuItem"
        Me.恢复数据ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.恢复数据ToolStripMenuItem.Text = "恢复数据(&R)"
        '
        '编辑ToolStripMenuItem
        '
        Me.编辑ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.撤消ToolStripMenuItem, Me.重做ToolStripMenuItem, Me.ToolStripSeparator1, Me.剪除ToolStripMenuItem, Me.复制ToolStripMenuItem, Me.粘贴ToolStripMenuItem, Me.ToolStripSeparator9, Me.全选ToolStripMenuItem})
        Me.编辑ToolStripMenuItem.Name = "编辑ToolStripMenuItem"
        Me.编辑ToolStripMenuItem.Size = New System.Drawing.Size(59, 21)
        Me.编辑ToolStripMenuItem.Text = "编辑O"
        Me.编辑ToolStripMenuItem.Visible = False
        '
        '撤消ToolStripMenuItem
        '
        Me.撤消ToolStripMenuItem.Image = CType(resources.GetObject("撤消ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.撤消ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.撤消ToolStripMenuItem.Name = "撤消ToolStripMenuItem"
        Me.撤消ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.撤消ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.撤消ToolStripMenuItem.Text = "撤消(&U)"
        '
        '重做ToolStripMenuItem
        '
        Me.重做ToolStripMenuItem.Image = CType(resources.GetObject("重做ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.重做ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.重做ToolStripMenuItem.Name = "重做ToolStripMenuItem"
        Me.重做ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.重做ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.重做ToolStripMenuItem.Text = "恢复(&R)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(158, 6)
        '
        '剪除ToolStripMenuItem
        '
        Me.剪除ToolStripMenuItem.Image = CType(resources.GetObject("剪除ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.剪除ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.剪除ToolStripMenuItem.Name = "剪除ToolStripMenuItem"
        Me.剪除ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.剪除ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.剪除ToolStripMenuItem.Text = "剪去(&T)"
        '
        '复制ToolStripMenuItem
        '
        Me.复制ToolStripMenuItem.Image = CType(resources.GetObject("复制ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.复制ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.复制ToolStripMenuItem.Name = "复制ToolStripMenuItem"
        Me.复制ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.复制ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.复制ToolStripMenuItem.Text = "复制(&C)"
        '
        '粘贴ToolStripMenuItem
        '
        Me.粘贴ToolStripMenuItem.Image = CType(resources.GetObject("粘贴ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.粘贴ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.粘贴ToolStripMenuItem.Name = "粘贴ToolStripMenuItem"
        Me.粘贴ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.粘贴ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.粘贴ToolStripMenuItem.Text = "粘贴(&P)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(158, 6)
        '
        '全选ToolStripMenuItem
        '
        Me.全选ToolStripMenuItem.Name = "全选ToolStripMenuItem"
        Me.全选ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.全选ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.全选ToolStripMenuItem.Text = "全选(&A)"
        '
        '税务ToolStripMenuItem
        '
        Me.税务ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.现金流量表ToolStripMenuItem, Me.报表设置ToolStripMenuItem})
        Me.税务ToolStripMenuItem.Name = "税务ToolStripMenuItem"
        Me.税务ToolStripMenuItem.Size = New System.Drawing.Size(60, 21)
        Me.税务ToolStripMenuItem.Text = "设置(&S)"
        '
        '现金流量表ToolStripMenuItem
        '
        Me.现金流量表ToolStripMenuItem.Checked = True
        Me.现金流量表ToolStripMenuItem.CheckOnClick = True
        Me.现金流量表ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.现金流量表ToolStripMenuItem.Name = "现金流量表ToolStripMenuItem"
        Me.现金流量表ToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.现金流量表ToolStripMenuItem.Text = "常用工具栏(&T)"
        '
        '报表设置ToolStripMenuItem
        '
        Me.报表设置ToolStripMenuItem.Checked = True
        Me.报表设置ToolStripMenuItem.CheckOnClick = True
        Me.报表设置ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.报表设置ToolStripMenuItem.Name = "报表设置ToolStripMenuItem"
        Me.报表设置ToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.报表设置ToolStripMenuItem.Text = "状态栏(&S)"
        '
        '数据ToolStripMenuItem
        '
        Me.数据ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem1, Me.多角色ToolStripMenuItem})
        Me.数据ToolStripMenuItem.Name = "数据ToolStripMenuItem"
        Me.数据ToolStripMenuItem.Size = New System.Drawing.Size(59, 21)
        Me.数据ToolStripMenuItem.Text = "-数据"
        Me.数据ToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        '多角色ToolStripMenuItem
        '
        Me.多角色ToolStripMenuItem.Name = "多角色ToolStripMenuItem"
        Me.多角色ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
        Me.多角色ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.多角色ToolStripMenuItem.Text = "系统管理ToolStripMenuItem"
        Me.多角色ToolStripMenuItem.Visible = False
        '
        '系统管理ToolStripMenuItem
        '
        Me.系统管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.基础设置ToolStripMenuItem, Me.ToolStripSeparator7, Me.参数设置ToolStripMenuItem, Me.会计科目ToolStripMenuItem, Me.录入期初ToolStripMenuItem, Me.账套管理ToolStripMenuItem, Me.ToolStripSeparator3, Me.用户管理ToolStripMenuItem})
        Me.系统管理ToolStripMenuItem.Name = "系统管理ToolStripMenuItem"
        Me.系统管理ToolStripMenuItem.Size = New System.Drawing.Size(64, 21)
        Me.系统管理ToolStripMenuItem.Text = "garlatec"
        '
        '基础设置ToolStripMenuItem
        '
        Me.基础设置ToolStripMenuItem.Name = "基础设置ToolStripMenuItem"
        Me.基础设置ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.基础设置ToolStripMenuItem.Text = "数据采集(&J)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(139, 6)
        '
        '参数设置ToolStripMenuItem
        '
        Me.参数设置ToolStripMenuItem.Name = "参数设置ToolStripMenuItem"
        Me.参数设置ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.参数设置ToolStripMenuItem.Text = "财务参数(&S)..."
        '
        '会计科目ToolStripMenuItem
        '
        Me.会计科目ToolStripMenuItem.Name = "会计科目ToolStripMenuItem"
        Me.会计科目ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.会计科目ToolStripMenuItem.Text = "会计科目(&l)..."
        '
        '录入期初ToolStripMenuItem
        '
        Me.录入期初ToolStripMenuItem.Name = "录入期初ToolStripMenuItem"
        Me.录入期初ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.录入期初ToolStripMenuItem.Text = "录入期初(&I)"
        '
        '账套管理ToolStripMenuItem
        '
        Me.账套管理ToolStripMenuItem.Name = "账套管理ToolStripMenuItem"
        Me.账套管理ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.账套管理ToolStripMenuItem.Text = "账套管理(&T)..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(139, 6)
        '
        '用户管理ToolStripMenuItem
        '
        Me.用户管理ToolStripMenuItem.Name = "用户管理ToolStripMenuItem"
        Me.用户管理ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.用户管理ToolStripMenuItem.Text = "用户管理(&N)..."
        '
        '查修记账文件ToolStripMenuItem
        '
        Me.查修记账文件ToolStripMenuItem.Name = "查修记账文件ToolStripMenuItem"
        Me.查修记账文件ToolStripMenuItem.Size = New System.Drawing.Size(59, 21)
        Me.查修记账文件ToolStripMenuItem.Text = "重建帐套数据库"
        Me.查修记账文件ToolStripMenuItem.Visible = False
        '
        '窗口ToolStripMenuItem
        '
        Me.窗口ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.重叠窗口TToolStripMenuItem, Me.用户手册ToolStripMenuItem, Me.关于ToolStripMenuItem, Me.ToolStripSeparator8, Me.帮助ToolStripMenuItem})
        Me.窗口ToolStripMenuItem.Name = "窗口ToolStripMenuItem"
        Me.窗口ToolStripMenuItem.Size = New System.Drawing.Size(61, 21)
        Me.窗口ToolStripMenuItem.Text = "窗口(&W)"
        '
        '重叠窗口TToolStripMenuItem
        '
        Me.重叠窗口TToolStripMenuItem.Name = "重叠窗口TToolStripMenuItem"
        Me.重叠窗口TToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.重叠窗口TToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.重叠窗口TToolStripMenuItem.Text = "重叠窗口(&C)"
        '
        '用户手册ToolStripMenuItem
        '
        Me.用户手册ToolStripMenuItem.Image = CType(resources.GetObject("用户手册ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.用户手册ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.用户手册ToolStripMenuItem.Name = "用户手册ToolStripMenuItem"
        Me.用户手册ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.用户手册ToolStripMenuItem.Text = "用户手册(&M)"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Image = CType(resources.GetObject("关于ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.关于ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.关于ToolStripMenuItem.Text = "关于好记账(&A)..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(211, 6)
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.帮助ToolStripMenuItem.Text = "通知(&T)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton21, Me.ToolStripButton11, Me.ToolStripButton8, Me.ToolStripSeparator11, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripSeparator13, Me.ToolStripButton14})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(857, 25)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton21.Text = "帮助(&H)..."
        Me.ToolStripButton21.ToolTipText = "帮助(&H)..."
        Me.ToolStripButton21.Visible = False
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "帮助(&H)..."
        Me.ToolStripButton11.ToolTipText = "帮助(&H)..."
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "用户手册..."
        Me.ToolStripButton8.Visible = False
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator11.Visible = False
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "同步数据到云端"
        Me.ToolStripButton12.Visible = False
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "备份数据到云端"
        Me.ToolStripButton13.Visible = False
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator13.Visible = False
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "清理文件..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.系统当前时间信息, Me.ToolStripProgressBar1, Me.连接ToolStripStatusLabel})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 644)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(857, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        '系统当前时间信息
        '
        Me.系统当前时间信息.BackColor = System.Drawing.Color.Transparent
        Me.系统当前时间信息.Image = CType(resources.GetObject("系统当前时间信息.Image"), System.Drawing.Image)
        Me.系统当前时间信息.ImageTransparentColor = System.Drawing.Color.White
        Me.系统当前时间信息.Name = "系统当前时间信息"
        Me.系统当前时间信息.Size = New System.Drawing.Size(48, 17)
        Me.系统当前时间信息.Spring = True
        Me.系统当前时间信息.Text = "欢迎您!"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        '连接ToolStripStatusLabel
        '
        Me.连接ToolStripStatusLabel.AutoToolTip = True
        Me.连接ToolStripStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.连接ToolStripStatusLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.连接ToolStripStatusLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.连接ToolStripStatusLabel.Name = "连接ToolStripStatusLabel"
        Me.连接ToolStripStatusLabel.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.连接ToolStripStatusLabel.Size = New System.Drawing.Size(134, 22)
        Me.连接ToolStripStatusLabel.Text = "连接ToolStripStatusLabel"
        Me.连接ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.连接ToolStripStatusLabel.Visible = False
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.SystemColors.ControlText
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'DownloadWorker
        '
        Me.DownloadWorker.WorkerReportsProgress = True
        '
        'MainForm7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(857, 666)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(865, 700)
        Me.Name = "garlatec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "garlatec"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 重叠窗口TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 窗口ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 用户手册ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 用户管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 账套管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 基础设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 参数设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会计科目ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 录入期初ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 打印PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印预览VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存为ToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 恢复数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 备份数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 编辑ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 撤消ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重做ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 剪除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 粘贴ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全选ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 税务ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 现金流量表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 报表设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 系统当前时间信息 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents 连接ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents 查修记账文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DownloadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents 多角色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
