''' <summary>
''' A clickable sidebar tile: a Panel holding an icon PictureBox and a caption Label side by side,
''' with an identifying name, a note and a SidebarGroup attached. Clicks and pointer enter/leave on
''' either child are forwarded as Shared events whose only argument is the tile, so one handler
''' subscribed through the Add/Remove methods serves every tile and tells them apart by that sender.
''' The constructor must lay out the icon before the label, because the label's position and size
''' are read from the icon's.
''' </summary>
Public NotInheritable Class ImageTile
    Inherits System.Windows.Forms.Panel
    ''' <summary>
    ''' Shared events keep one handler list for the whole class, not per tile, and a handler stays
    ''' attached until removed with the matching Remove method.
    ''' </summary>
    Public Shared Event 点击 As ClickHandler
    Public Shared Event 鼠标移出 As LeaveHandler
    Public Shared Event 鼠标移入 As EnterHandler
    Private _Group As SidebarGroup
    ''' <summary>
    ''' Starts at -1 and is only stored here.
    ''' </summary>
    Public Index As Short = -1
    Public Function GetImage() As Image
        Return 图标.Image
    End Function
    Public Sub SetImage(ByVal 图 As Image)
        图标.Image = 图
    End Sub
    Public Overrides Property Text() As String
        Get
            ' A Nothing caption is stored and returned as an empty string.
            Return If(label.Text, String.Empty)
        End Get
        Set(ByVal value As String)
            label.Text = If(value, String.Empty)
        End Set
    End Property
    ''' <summary>
    ''' 获取或者设置特殊的用于识别的文本
    ''' </summary>
    Private _特征值 As String
    ''' <summary>
    ''' 获取或者设置特殊的用于识别的文本
    ''' </summary>
    Public Function GetName() As String
        ' Returns an empty string until SetName is called; SetName stores Nothing as given.
        Return If(_特征值, String.Empty)
    End Function
    ''' <summary>
    ''' 获取或者设置特殊的用于识别的文本
    ''' </summary>
    Public Sub SetName(ByVal value As String)
        _特征值 = value
    End Sub
    Private _Tips As String
    ''' <summary>
    ''' Icon setup runs first since the label takes its Left, Height and Top from the icon. The
    ''' label's width is fixed from the panel's width at construction, so later resizing does not
    ''' change it.
    ''' </summary>
    Public Sub New(ByVal label1 As String, ByVal img As Image)
        设置图标(img)
        设置标签文本(label1)
        Me.Controls.Add(图标)
        Me.Controls.Add(label)
        Me.Cursor = Cursors.Hand

        Me.BackgroundImageLayout = ImageLayout.Stretch

    End Sub
    ''' <summary>
    ''' Tips is stored exactly as given, without the Nothing-to-empty step that SetNote applies.
    ''' </summary>
    Public Sub New(ByVal label1 As String, ByVal img As Image, ByVal Tips As String)
        Me.New(label1, img)
        _Tips = Tips
    End Sub
    Public Shared Sub AddClickHandler(ByVal handler As ClickHandler)
        AddHandler 点击, handler
    End Sub
    Public Shared Sub RemoveClickHandler(ByVal handler As ClickHandler)
        RemoveHandler 点击, handler
    End Sub
    Public Shared Sub AddLeaveHandler(ByVal handler As LeaveHandler)
        AddHandler 鼠标移出, handler
    End Sub
    Public Shared Sub RemoveLeaveHandler(ByVal handler As LeaveHandler)
        RemoveHandler 鼠标移出, handler
    End Sub
    Public Shared Sub AddEnterHandler(ByVal handler As EnterHandler)
        AddHandler 鼠标移入, handler
    End Sub
    Public Shared Sub RemoveEnterHandler(ByVal handler As EnterHandler)
        RemoveHandler 鼠标移入, handler
    End Sub
#Region "Access"

#Region "图标"
    Private WithEvents 图标 As New PictureBox
#End Region

#Region "标签"
    Private WithEvents label As New Label
#End Region

#End Region
    Private ToolTip1 As New ToolTip
    ''' <summary>
    ''' Set to True by a click on the icon or the label and not reset anywhere in this class.
    ''' </summary>
    Public WasClicked As Boolean = False
    Public Function GetNote() As String
        Return If(_Tips, String.Empty)
    End Function
    Public Sub SetNote(ByVal note As String)
        _Tips = If(note, String.Empty)
    End Sub
    Public Function GetTag() As SidebarGroup
        Return _Group
    End Function
    Public Sub SetTag(ByVal group As SidebarGroup)
        _Group = group
    End Sub

    Public Overrides Function ToString() As String
        Return MyBase.ToString()
    End Function
#Region "显示按键"
    ''' <summary>
    ''' 设置图标
    ''' </summary>
    ''' <param name="img">图标</param>
    Private Sub 设置图标(ByVal img As Image)
        With Me.图标
            .BackColor = Color.Transparent
            ' The icon occupies x 7 to 37 and is 35 high, so the label starts at x 37.
            .Width = 30
            .Height = 35
            .Left = 7
            .Top = 0
            .Image = img

            .SizeMode = PictureBoxSizeMode.CenterImage
        End With

    End Sub
    ''' <summary>
    ''' 设置标签文本
    ''' </summary>
    Private Sub 设置标签文本(ByVal label1 As String)
        With Me.label
            .BackColor = Color.Transparent
            ' The label's width subtracts only the icon's 30-pixel width, not its 7-pixel offset.
            .Width = Me.Width - 图标.Width
            .Left = 图标.Right
            .Height = 图标.Height
            .TextAlign = ContentAlignment.MiddleCenter
            .Top = 图标.Top
            .ForeColor = Color.White
            .Font = New Font(Me.Font.SystemFontName, 10, FontStyle.Regular)
            ' label1 must not be Nothing. Captions over 10 characters keep their first 7 plus
            ' "...", so a 12-character caption shows as 10 characters, and one of exactly 10 is
            ' kept whole.
            If label1.Length > 10 Then
                label1 = Strings.Left(label1, 7) & "..."
            End If
            .Text = label1
        End With

    End Sub
#End Region
    ''' <summary>
    ''' Only the caption's colour is read and written here; the icon has no text colour.
    ''' </summary>
    Public Overrides Property ForeColor() As Color
        Get
            Return Me.label.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.label.ForeColor = value
        End Set
    End Property
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            ' The children start transparent; copying the colour to both keeps the tile a single
            ' flat colour.
            MyBase.BackColor = value
            Me.图标.BackColor = value
            Me.label.BackColor = Me.图标.BackColor
        End Set
    End Property
    ''' <summary>
    ''' Only the two children are wired, so a click on bare panel area outside them raises nothing.
    ''' </summary>
    Private Sub other_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 图标.Click
        WasClicked = True
        RaiseEvent 点击(Me)
    End Sub
    ''' <summary>
    ''' Each child reports its own enter and leave, so moving from icon to label raises a leave and
    ''' then an enter for the same tile.
    ''' </summary>
    Private Sub other_mouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 图标.MouseEnter
        RaiseEvent 鼠标移入(Me)
    End Sub
    Private Sub other_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 图标.MouseLeave
        RaiseEvent 鼠标移出(Me)
    End Sub
    Private Sub labelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles label.Click
        WasClicked = True
        RaiseEvent 点击(Me)
    End Sub
    Private Sub labelMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles label.MouseEnter
        RaiseEvent 鼠标移入(Me)
    End Sub
    Private Sub labelMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles label.MouseLeave
        RaiseEvent 鼠标移出(Me)
    End Sub
    ''' <summary>
    ''' All three delegates share one shape that passes only the tile.
    ''' </summary>
    Public Delegate Sub EnterHandler(ByVal sender As ImageTile)
    Public Delegate Sub LeaveHandler(ByVal sender As ImageTile)
    Public Delegate Sub ClickHandler(ByVal sender As ImageTile)
End Class
