Imports System.Windows.Forms
Imports GoodAccounting

Public Class MainForm4
    ''' <summary>
    ''' Filled once by LoadPlugins, then read by BuildPluginMenu to build the menu and by RunPlugin
    ''' to find a plugin by name; the instances live as long as the form.
    ''' </summary>
    Dim plugins As New PluginCollection
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        RebuildSidebar()
    End Sub
#Region "全局变量"
    ''' <summary>
    ''' Holds the panel built on each UserPanel MouseEnter; MouseLeave removes and disposes it and
    ''' sets it back to Nothing.
    ''' </summary>
    Private popupPanel As Panel
    ' Sidebar tile captions: OnSidebarItemClick routes on them.
    Private Const clientMenu As String = "功能菜单"
    Private Const appKey As String = "garlatec"
    Private Const btnHome As String = "账务处理"
    ''' <summary>
    ''' Key given to the home tile, whose shown caption is btnHome; OnSidebarItemClick routes on the
    ''' caption, not on this key.
    ''' </summary>
    Private Const btnHomeKey As String = "账务处理首页"
    Private Const btnTest As String = "系统首页"
    Private Const btnRptIn As String = "业务录入"
    Private Const btnRealTime As String = "库存单据"
    Private Const btnSetting As String = "统计分析"
    ''' <summary>
    ''' Prefix put before each plugin's Name in its menu caption; OnPluginMenuClick strips it again
    ''' to recover the name.
    ''' </summary>
    Private Const saoPlugin As String = "插件："
    ' Caption pieces: "garlatec - company - user (2020年3月)".
    Private Const clientTitle As String = "garlatec - "
    Private Const saoSeparator As String = " - "
    Private Const clientTitleInfo As String = " ("
    Private Const clientTitleInfoTail As String = "年"
    Private Const clientEnd As String = "月)"
    ' Period start as text: year & "-" & month & "-1".
    Private Const appKeyBackStr As String = "-"
    Private Const appKeyDateTail As String = "-1"
    Private Const helpUrl As String = "http://localhost:8080/JHJ/Manual/MainForm/mainform.html"
    Private Const borderTip As String = "用户信息"
#End Region

#Region "Load"
    ''' <summary>
    ''' Instantiates every type the scanner finds in the startup folder. A type that cannot be
    ''' created, or does not implement IPlugin (so CType throws), is skipped silently, so one bad
    ''' type does not stop the rest. The menu is built only after the whole scan.
    ''' </summary>
    Private Sub LoadPlugins()
        Dim pluginTypes As New ArrayList
        Dim scanner As New PluginScanner
        pluginTypes = scanner.ScanDirectory(Application.StartupPath)
        For Each t As Type In pluginTypes
            Try
                Dim instance As IPlugin = CType(Activator.CreateInstance(t), IPlugin)
                plugins.Add(instance)
            Catch ex As Exception

            End Try
        Next
        BuildPluginMenu()
    End Sub
    Private Sub BuildPluginMenu()
        ' With no plugins the data menu is left untouched.
        If plugins.Count > 0 Then
            ' The main window's hidden data menu takes the plugins; it stays hidden when no plugin loaded.
            Dim m As ToolStripMenuItem = My.Forms.MainForm7.数据ToolStripMenuItem
            m.Visible = True
            For Each i As IPlugin In plugins
                Dim t As New ToolStripMenuItem(saoPlugin + i.Name)
                AddHandler t.Click, AddressOf OnPluginMenuClick
                m.DropDownItems.Add(t)
            Next
        End If

    End Sub
    Public Sub OnPluginMenuClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim mi As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        ' For a caption made from the prefix and "Export", the result is "Export". Replace removes
        ' every occurrence of the prefix, not just the leading one.
        Dim mName As String = mi.Text.Replace(saoPlugin, String.Empty)
        RunPlugin(mName)
    End Sub
    ''' <summary>
    ''' A new PluginContext is made per click, and every plugin whose Name matches runs with that
    ''' same context, so two plugins sharing a name both run.
    ''' </summary>
    Private Sub RunPlugin(ByVal Name As String)
        Dim context As New PluginContext
        For Each i As IPlugin In plugins
            If i.Name = Name Then
                i.PerformAction(context)
            End If
        Next
    End Sub


#End Region
    ''' <summary>
    ''' 更新菜单，或创建
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RebuildSidebar()
        ' Clearing first makes a repeated call replace the sidebar group instead of stacking a
        ' second one.
        Me.MenuPanel.Controls.Clear()

        Dim m As New SidebarGroup(clientMenu, appKey)
        m.AddClickHandler(New SidebarGroup.ItemClickHandler(AddressOf OnSidebarItemClick))
        ' When IsNewUser is False there are three tiles (home, entry, analysis). When it is True
        ' there are four (system home, entry, stock documents, analysis), the multi-role menu is
        ' shown and a renewal prompt may appear. Both branches set the same caption.
        Select Case AppInfo.CurrentData.IsNewUser
            Case False
                Dim t As New ImageTile(btnHome, Me.IconImages.Images(2), btnHomeKey)
                m.AddItem(t)
                t = New ImageTile(btnRptIn, Me.IconImages.Images(1), btnRptIn)
                m.AddItem(t)
                t = New ImageTile(btnSetting, Me.IconImages.Images(3), btnSetting)
                m.AddItem(t)
                ' For example, company A, user B, year 2020 and month 3 give "garlatec - A - B
                ' (2020年3月)".
                LedgerReports.SetCaption(clientTitle & AppInfo.CurrentData.CompanyName & saoSeparator & AppInfo.CurrentData.UserName _
                      & clientTitleInfo & AppInfo.CurrentData.CurrentYear & clientTitleInfoTail & AppInfo.CurrentData.CurrentMonth & clientEnd)
            Case True
                Dim t As New ImageTile(btnTest, Me.IconImages.Images(0), btnTest)

                m.AddItem(t)

                t = New ImageTile(btnRptIn, Me.IconImages.Images(1), btnRptIn)
                m.AddItem(t)
                t = New ImageTile(btnRealTime, Me.IconImages.Images(2), btnRealTime)
                m.AddItem(t)
                t = New ImageTile(btnSetting, Me.IconImages.Images(3), btnSetting)
                m.AddItem(t)


                '此处提示用户续费
                My.Forms.MainForm7.多角色ToolStripMenuItem.Visible = True

                ' Counts days from the first day of the current period to ServiceDate. For
                ' example, period 2020-3 becomes "2020-3-1", and a ServiceDate of 2020-4-10 gives
                ' 40, which is at most 50, so the dialog opens on its third tab. A ServiceDate
                ' before the period gives a negative count and also opens it. The date text is
                ' parsed with the current culture.
                If Not AppInfo.CurrentData.GetLicense().IsActivated Then
                    Dim a As Integer = (AppInfo.CurrentData.ServiceDate - Convert.ToDateTime(AppInfo.CurrentData.CurrentYear & appKeyBackStr & AppInfo.CurrentData.CurrentMonth & appKeyDateTail)).Days
                    If a <= 50 Then
                        My.Forms.RenewalForm.RenewalTabs.SelectedIndex = 2
                        My.Forms.RenewalForm.ShowDialog()
                    End If
                End If


                LedgerReports.SetCaption(clientTitle & AppInfo.CurrentData.CompanyName & saoSeparator & AppInfo.CurrentData.UserName _
                      & clientTitleInfo & AppInfo.CurrentData.CurrentYear & clientTitleInfoTail & AppInfo.CurrentData.CurrentMonth & clientEnd)

        End Select

        Me.MenuPanel.Controls.Add(m)
        m.Dock = DockStyle.Fill
        ' Selects the first tile added, which is the home tile or the system home tile, depending
        ' on the branch.
        m.SelectItem(0)
    End Sub


    ''' <summary>
    ''' The sidebar is already built by the constructor; Load only adds the plugins.
    ''' </summary>
    Private Sub MainForm4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadPlugins()
    End Sub
    ''' <summary>
    ''' Creates a new page for the clicked tile's caption; any unknown caption gets a plain Control.
    ''' </summary>
    Private Sub OnSidebarItemClick(ByVal sender As SidebarGroup, ByRef m As ImageTile)
        Dim c As Control
        Select Case m.Text
            Case btnTest
                c = New NavigationPanel2
            Case btnRealTime
                c = New ActionPanel
            Case btnRptIn
                c = New LauncherPanel
            Case btnSetting
                c = New EmptyUserControl
            Case btnHome
                c = New NavigationPanel
            Case Else
                c = New Control
        End Select
        '显示
        If Me.ContentPanel.Controls.Count > 0 AndAlso c.Name = Me.ContentPanel.Controls(0).Name Then

        Else
            With Me.ContentPanel
                .SuspendLayout()
                ' The old page is kept aside because Controls.Clear only detaches it. It is
                ' disposed after the new page is docked, and layout is suspended so the swap is
                ' laid out once.
                Dim oldPage As Control = Nothing
                If .Controls.Count > 0 Then oldPage = .Controls(0)
                .Controls.Clear()
                .Controls.Add(c)
                c.Dock = DockStyle.Fill
                .ResumeLayout()
                If oldPage IsNot Nothing Then oldPage.Dispose()
            End With
        End If
    End Sub
    ''' <summary>
    ''' Serves both the support link and a click on the user panel; any failure to launch the help
    ''' page through the shell is swallowed.
    ''' </summary>
    Private Sub OpenOnlineHelp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportLink.LinkClicked, UserPanel.MouseClick
        Try
            Dim psi As New System.Diagnostics.ProcessStartInfo(helpUrl)
            psi.WindowStyle = ProcessWindowStyle.Normal
            System.Diagnostics.Process.Start(psi)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub MainForm4_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Any size change that leaves the form not maximized, including minimizing or restoring,
        ' is forced back to maximized.
        If Me.WindowState <> FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub UserPanel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserPanel.MouseEnter
        popupPanel = New Panel
        ' Adding LinkPanel.Left turns UserPanel's horizontal position into form coordinates, so
        ' the 100-wide, 120-high popup sits right under it: a 100-high picture above a 20-high
        ' label.
        popupPanel.Top = UserPanel.Top + UserPanel.Height
        popupPanel.Left = UserPanel.Left + Me.LinkPanel.Left
        popupPanel.Size = New Size With {.Height = 120, .Width = 100}
        With popupPanel.Controls
            Dim pic As New PictureBox
            pic.Dock = DockStyle.Top
            pic.Height = 100
            pic.BackgroundImage = ImageResources.GetBitmap10()
            pic.BackgroundImageLayout = ImageLayout.Stretch
            .Add(pic)
            popupPanel.BorderStyle = BorderStyle.FixedSingle
            popupPanel.Controls.Add(New Label _
                               With {.TextAlign = ContentAlignment.MiddleCenter _
                               , .Height = 20, .AutoSize = False, .Dock = DockStyle.Bottom _
                               , .Text = borderTip, .Font = New Font(popupPanel.Font.Name, 7.0F) _
                               , .ForeColor = Color.Blue})
            Me.Controls.Add(popupPanel)
            popupPanel.BringToFront()
        End With

    End Sub

    Private Sub UserPanel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserPanel.MouseLeave
        ' Removed from the form before disposal. The label's font was created in MouseEnter, so it
        ' is found first and disposed separately after the panel.
        Me.Controls.Remove(popupPanel)
        If popupPanel IsNot Nothing Then
            Dim tipFont As Font = Nothing
            For Each ctl As Control In popupPanel.Controls
                If TypeOf ctl Is Label Then tipFont = ctl.Font
            Next
            popupPanel.Dispose()
            If tipFont IsNot Nothing Then tipFont.Dispose()
            popupPanel = Nothing
        End If
    End Sub
End Class
