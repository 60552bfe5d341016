''' <summary>
''' A sidebar section: a caption over a column of ImageTiles. A click on one of its tiles (or
''' SelectItem) highlights that tile and calls the handlers added with AddClickHandler.
''' </summary>
Public Class SidebarGroup
    Inherits Panel

    Public Delegate Sub ItemClickHandler(ByVal sender As SidebarGroup, ByRef item As ImageTile)

    Private ReadOnly caption As New Label()
    Private ReadOnly items As New List(Of ImageTile)
    Private clickHandlers As ItemClickHandler
    Private ReadOnly tileClick As ImageTile.ClickHandler = AddressOf OnTileClick

    Public Sub New(ByVal text As String, ByVal name As String)
        Me.Text = text
        Me.Name = name
        BackColor = Color.SteelBlue
        caption.Text = text
        caption.Dock = DockStyle.Top
        caption.Height = 28
        caption.TextAlign = ContentAlignment.MiddleCenter
        caption.ForeColor = Color.White
        Controls.Add(caption)
        ImageTile.AddClickHandler(tileClick)
    End Sub

    Public Sub AddItem(ByVal item As ImageTile)
        item.SetTag(Me)
        item.Index = CShort(items.Count)
        item.Height = 40
        item.Top = caption.Height + items.Count * (item.Height + 2)
        item.Width = Width
        item.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
        items.Add(item)
        Controls.Add(item)
    End Sub

    Public Sub AddClickHandler(ByVal handler As ItemClickHandler)
        clickHandlers = DirectCast([Delegate].Combine(clickHandlers, handler), ItemClickHandler)
    End Sub

    ''' <summary>Selects the tile at index as if it were clicked.</summary>
    Public Sub SelectItem(ByVal index As Integer)
        OnTileClick(items(index))
    End Sub

    Private Sub OnTileClick(ByVal tile As ImageTile)
        ' ImageTile's click event is shared by all tiles; only this group's tiles count here.
        If tile.GetTag() IsNot Me Then Return
        For Each item As ImageTile In items
            item.BackColor = If(item Is tile, Color.RoyalBlue, BackColor)
        Next
        If clickHandlers IsNot Nothing Then clickHandlers(Me, tile)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then ImageTile.RemoveClickHandler(tileClick)
        MyBase.Dispose(disposing)
    End Sub
End Class
