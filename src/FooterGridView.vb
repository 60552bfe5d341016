' Wraps a grid in a host panel with a summary footer and a gap panel docked below the rows, and
' keeps the grid sized to the space the footer leaves. EndInit runs _init, which copies the grid's
' layout onto _host, puts _host in the grid's slot in its parent, then adds the grid, the gap
' panel and the summary to _host. After that, summary events resize the grid and switch its scroll
' bars, and Resize and RowHeadersWidthChanged reposition the footer. Most other members are plain
' get/set pairs over private fields.
Imports System.ComponentModel

Public Class FooterGridView : Inherits CopyableDataGridView : Implements ISupportInitialize

    Private _enterTabs As Boolean = True
    Private _footerLocked As Boolean = False
    Private _title As String = Nothing
    Private _autoHide As Boolean
    Private _searchTerms As String() = Nothing
    Private _footerVisible As Boolean
    Private _footerGap As Integer = 0
    Private _footerText As String = ResourceStrings.ect(2145778619)
    ''' <summary>
    ''' Private, so outside code subscribes through AddFooterStateChanged and
    ''' RemoveFooterStateChanged, and it fires only through RaiseFooterStateChanged.
    ''' </summary>
    Private Event FooterStateChanged As EventHandler
    Private _summary As SummaryPanel
    Private _host As Panel
    Private _gapPanel As Panel
    ''' <summary>
    ''' Never added to any control; _init reads only its default Height and uses it as the summary's
    ''' row height.
    ''' </summary>
    Private _measureBox As TextBox

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        Me.AlternatingRowsDefaultCellStyle = New DataGridViewCellStyle() With {
            .BackColor = Color.AliceBlue
        }
        _measureBox = New TextBox()
        _host = New Panel()
        _gapPanel = New Panel()
        ' The summary gets this grid at construction and again through SetSourceGrid in _init.
        _summary = New SummaryPanel(Me)
        _summary.AddSummaryChanged(AddressOf Summary_Changed)
        AddHandler Me.Resize, AddressOf Resize_Redirect
        AddHandler Me.RowHeadersWidthChanged, AddressOf Resize_Redirect
        _summary.AddColumnsRefreshed(AddressOf Summary_ColumnsRefreshed)
        AddHandler Me.RowPostPaint, AddressOf RowPainter.显示行序号
    End Sub

    Public Function GetEnterTabs() As Boolean
        Return _enterTabs
    End Function

    Public Sub SetEnterTabs(ByVal value As Boolean)
        _enterTabs = value
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Enter is routed to ProcessTabKey so it moves to the next cell the way Tab does; with the
        ' flag off, Enter keeps the grid's default handling. Both sides of And are always
        ' evaluated.
        If keyData = Keys.Return And GetEnterTabs() Then
            Return Me.ProcessTabKey(Keys.Tab)
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Public Function GetFooterLocked() As Boolean
        Return _footerLocked
    End Function

    Public Sub SetFooterLocked(ByVal value As Boolean)
        _footerLocked = value
    End Sub

    Public Function GetTitle() As String
        Return _title
    End Function

    Public Sub SetTitle(ByVal value As String)
        _title = value
    End Sub

    Public Function GetAutoHide() As Boolean
        Return _autoHide
    End Function

    Public Sub SetAutoHide(ByVal value As Boolean)
        _autoHide = value
    End Sub

    Public Function GetSearchTerms() As String()
        Return _searchTerms
    End Function

    Public Sub SetSearchTerms(ByVal value As String())
        _searchTerms = value
    End Sub

    Public Function GetFooterVisible() As Boolean
        Return _footerVisible
    End Function

    Public Sub SetFooterVisible(ByVal value As Boolean)
        ' The flag is stored even when the panels are missing; only the visibility of the existing
        ' panels is touched.
        _footerVisible = value
        If _summary IsNot Nothing AndAlso _gapPanel IsNot Nothing Then
            _summary.Visible = value
            _gapPanel.Visible = value
        End If
    End Sub

    Public Function GetFooterGap() As Integer
        Return _footerGap
    End Function

    Public Sub SetFooterGap(ByVal value As Integer)
        _footerGap = value
    End Sub

    Public Function GetFooterText() As String
        Return _footerText
    End Function

    Public Sub SetFooterText(ByVal value As String)
        _footerText = value
    End Sub

    Public Function GetFooterColor() As Color
        Return _summary.GetAccentColor()
    End Function

    Public Sub SetFooterColor(ByVal value As Color)
        _summary.SetAccentColor(value)
    End Sub

    Public Function GetScrollBarMode() As ScrollBars
        Return Me.ScrollBars
    End Function

    Public Sub SetScrollBarMode(ByVal value As ScrollBars)
        Me.ScrollBars = value
    End Sub

    Public Sub AddFooterStateChanged(ByVal value As EventHandler)
        AddHandler FooterStateChanged, value
    End Sub

    Public Sub RemoveFooterStateChanged(ByVal value As EventHandler)
        RemoveHandler FooterStateChanged, value
    End Sub

    Public Sub RefreshFooter()
        If _summary IsNot Nothing Then
            _summary.RefreshLayout()
        End If
    End Sub

    Public Sub RaiseFooterStateChanged()
        OnFooterStateChanged(Me, EventArgs.Empty)
    End Sub

    Private Sub OnFooterStateChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent FooterStateChanged(sender, e)
    End Sub

    Private Sub UpdateHostLocation()
        If _summary Is Nothing OrElse Parent Is Nothing Then Exit Sub

        ' The summary sits just below the grid, pushed down by the gap. For example, a
        ' 300-pixel-high grid with a gap of 4 puts the summary's top at 304.
        _summary.Top = Height + _footerGap
        _summary.Left = Left
        _summary.Width = Width
    End Sub

    Private Sub Resize_Redirect(ByVal sender As Object, ByVal e As EventArgs)
        If Not Me.Parent Is Nothing Then
            UpdateHostLocation()
        End If
    End Sub

    Private Sub Summary_ColumnsRefreshed(ByVal sender As Object, ByVal e As EventArgs)
        ' When the summary shows its own grid it is two offsets high, so an offset of 20 gives 40.
        ' Only this case repositions the footer.
        If _summary.GridVisible Then
            _summary.Height = _summary.GetScrollOffset() * 2
            UpdateHostLocation()
        Else
            _summary.Height = _summary.GetScrollOffset()
        End If
    End Sub

    Private Sub Summary_Changed(ByVal sender As Object, ByVal e As EventArgs)
        ' Same sizing as the end of _init. A hidden footer gives the grid the whole host and both
        ' scroll bars. Otherwise the grid loses the footer and gap height, for example 400 - 40 -
        ' 4 = 356, and keeps only the vertical bar.
        If Not _summary.Visible Then
            SetScrollBarMode(ScrollBars.Both)
            Me.Height = _host.Height
        Else
            Me.Height = _host.Height - _summary.Height - _footerGap
            SetScrollBarMode(ScrollBars.Vertical)
        End If
    End Sub

    Private Sub _init()

        ' Does nothing in the designer or before the grid has a parent. An EndInit call made while
        ' the grid is unparented leaves it unwrapped, and nothing here retries.
        If Not Me.DesignMode AndAlso Not Me.Parent Is Nothing Then
            _summary.SetScrollOffset(_measureBox.Height)
            _summary.Height = _summary.GetScrollOffset()
            _summary.BackColor = Me.RowHeadersDefaultCellStyle.BackColor
            _summary.RightToLeft = Me.RightToLeft
            ' _host takes over the grid's bounds, dock, anchor, spacing and border so it fills the
            ' same slot in the parent.
            _host.Bounds = Me.Bounds
            _host.BackColor = Me.BackgroundColor
            _host.Dock = Me.Dock
            _host.Anchor = Me.Anchor
            _host.Padding = Me.Padding
            _host.Margin = Me.Margin
            _host.Top = Me.Top
            _host.Left = Me.Left
            _host.BorderStyle = Me.BorderStyle

            ' The grid is reset to fill the host from its origin, while the summary takes the
            ' host's bottom edge.
            Me.Margin = New Padding(0) : Me.Padding = New Padding(0)
            Me.Top = 0 : Me.Left = 0
            _summary.Dock = DockStyle.Bottom : Me.Dock = DockStyle.Fill

            'remove from container
            Dim container As Control
            If TypeOf Me.Parent Is TableLayoutPanel Then
                ' Cell position and spans are read while the grid is still a child, so the host
                ' can take the same cell and spans after the grid is removed.
                Dim tableContainer As TableLayoutPanel =
                        TryCast(Me.Parent, TableLayoutPanel)
                Dim cellPos As TableLayoutPanelCellPosition =
                        tableContainer.GetCellPosition(Me)
                Dim rowspan As Integer = tableContainer.GetRowSpan(Me)
                Dim colspan As Integer = tableContainer.GetColumnSpan(Me)

                tableContainer.Controls.Remove(Me)
                'Add host into same location as original control
                tableContainer.Controls.Add(_host,
                            cellPos.Column, cellPos.Row)
                tableContainer.SetRowSpan(_host, rowspan)
                tableContainer.SetColumnSpan(_host, colspan)
            Else
                container = Me.Parent
                container.Controls.Remove(Me)
                container.Controls.Add(_host)
            End If

            ' The border was copied onto _host above, so the grid drops its own.
            Me.BorderStyle = BorderStyle.None

            'add to new container
            _host.BringToFront()
            _host.Controls.Add(Me)
            ' Replaces the gap panel made in the constructor. Its height comes from _footerGap, so
            ' gap changes made later don't resize it.
            _gapPanel = New Panel()
            _gapPanel.BackColor = _host.BackColor
            _gapPanel.Height = _footerGap
            _gapPanel.Dock = DockStyle.Bottom
            _host.Controls.Add(_gapPanel)
            If Not _summary.Visible Then
                SetScrollBarMode(ScrollBars.Both)
                Me.Height = _host.Height
            Else
                Me.Height = _host.Height - _summary.Height - _footerGap
                SetScrollBarMode(ScrollBars.Vertical)
            End If
            ' The grid is in the host now, so the summary is bound to it before the summary itself
            ' is added as the last child.
            _summary.SetSourceGrid(Me)
            _summary.BorderStyle = BorderStyle.None
            _host.Controls.Add(_summary)
            UpdateHostLocation()
        End If
    End Sub

    ''' <summary>
    ''' Left empty. All wrapping happens in EndInit, after initialization has given the grid its
    ''' parent and layout properties.
    ''' </summary>
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        _init()
    End Sub

End Class
