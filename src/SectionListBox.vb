''' <summary>
''' A scrolling, owner-drawn list shows items that each have a bold, centred title above a wrapped
''' description. Items live in a SortedList keyed by their insertion position. RecalculateLayout
''' measures every item into the parallel itemTops/itemHeights arrays and sizes the scroll bar. The
''' Paint handler then draws each item through DrawItem, shifted up by the scroll value. MouseDown
''' hit-tests against the same arrays to toggle SelectedIndex and, on a double click, calls the
''' activation handlers. BeginUpdate/EndUpdate hold back layout during bulk adds, and painting or
''' clicking needs the arrays to match the current item count.
''' </summary>
Public NotInheritable Class SectionListBox
    ''' <summary>
    ''' Keys are assigned as the count at the time of adding, so they run 0..Count-1 and a key
    ''' equals the item's position in GetValueList.
    ''' </summary>
    Private items As SortedList
    ''' <summary>
    ''' -1 means no item is selected; any other value is the position of the highlighted item.
    ''' </summary>
    Public SelectedIndex As Integer = -1
    ''' <summary>
    ''' Tops are in content coordinates, before the scroll offset is subtracted; both arrays are
    ''' Nothing when the list is empty.
    ''' </summary>
    Private itemTops() As Integer
    Private itemHeights() As Integer
    ''' <summary>
    ''' Pixel gap placed after each item; it is also added twice to the scroll range.
    ''' </summary>
    Private itemSpacing As Integer = 5
    Private contentHeight As Integer
    ''' <summary>
    ''' Largest scroll offset needed to reach the bottom of the content, clamped to 0.
    ''' </summary>
    Private scrollRange As Integer
    Private alternateShading As Boolean = True
    Private alternateColor As Color = Color.Gainsboro
    Private fillColor As Color = Color.FromArgb(188, 195, 214)
    Private borderColor As Color = Color.FromArgb(10, 36, 106)
    ''' <summary>
    ''' The brush and pen are owned here; their setters dispose the old object before creating a new
    ''' one.
    ''' </summary>
    Private fillBrush As Brush = New SolidBrush(fillColor)
    Private borderPen As Pen = New Pen(borderColor)
    Private currentSelectionMode As SelectionMode = SelectionMode.EverVisible
    Private updateState As LayoutState
    ''' <summary>
    ''' Multicast chain built with Delegate.Combine; it is Nothing when no handler is registered.
    ''' </summary>
    Private itemActivatedCallback As ItemActivatedHandler

    ''' <summary>
    ''' How the list answers the mouse: EverVisible handles left presses, HoroScroll ignores them.
    ''' </summary>
    Public Enum SelectionMode
        EverVisible
        HoroScroll
    End Enum

    ''' <summary>
    ''' As a structure, ItemInfo is returned by value, so editing a result of GetItem changes
    ''' nothing until it is passed back through SetItem.
    ''' </summary>
    Public Structure ItemInfo
        Dim Title As String
        Dim Description As String
        Dim Tag As String
        Public Sub New(ByVal title As String, ByVal description As String, ByVal tag As String)
            Me.Title = title
            Me.Description = description
            Me.Tag = tag
        End Sub
    End Structure

    Public Delegate Sub ItemActivatedHandler(ByVal item As ItemInfo, ByVal e As MouseEventArgs)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' User painting, all-in-WM_PAINT and double buffering together cut flicker, and
        ' ResizeRedraw repaints on every resize.
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.ResizeRedraw, True)
        Me.items = New SortedList
    End Sub

    Public Function GetBorderColor() As Color
        Return borderColor
    End Function
    Public Sub SetBorderColor(ByVal value As Color)
        borderColor = value
        ' The old pen is disposed before it is replaced, so its GDI handle is not left alive.
        borderPen.Dispose()
        borderPen = New Pen(borderColor)
        Me.Invalidate()
    End Sub
    Public Function GetFillColor() As Color
        Return fillColor
    End Function
    Public Sub SetFillColor(ByVal value As Color)
        fillColor = value
        fillBrush.Dispose()
        fillBrush = New SolidBrush(fillColor)
        Me.Invalidate()
    End Sub
    Public Function GetSelectionMode() As SelectionMode
        Return currentSelectionMode
    End Function
    Public Sub SetSelectionMode(ByVal value As SelectionMode)
        currentSelectionMode = value
        ' The selection is cleared so a highlight from the previous mode does not carry over.
        SelectedIndex = -1
        Me.Invalidate()
    End Sub
    Public Function GetAlternateColor() As Color
        Return alternateColor
    End Function
    Public Sub SetAlternateColor(ByVal value As Color)
        alternateColor = value
        Me.Invalidate()
    End Sub
    Public Function GetItemSpacing() As Integer
        Return itemSpacing
    End Function
    Public Sub SetItemSpacing(ByVal value As Integer)
        ' Only a repaint follows, so new spacing reaches itemTops at the next RecalculateLayout
        ' (resize, add, set or EndUpdate).
        itemSpacing = value
        Me.Invalidate()
    End Sub
    Public Function GetAlternateShading() As Boolean
        Return alternateShading
    End Function
    Public Sub SetAlternateShading(ByVal value As Boolean)
        alternateShading = value
        Me.Invalidate()
    End Sub
    Public Sub AddItemActivatedHandler(ByVal handler As ItemActivatedHandler)
        ' Combine returns the handler itself when the chain is Nothing, so the first registration
        ' needs no special case.
        itemActivatedCallback = CType(System.Delegate.Combine(itemActivatedCallback, handler), ItemActivatedHandler)
    End Sub
    Public Sub RemoveItemActivatedHandler(ByVal handler As ItemActivatedHandler)
        itemActivatedCallback = CType(System.Delegate.Remove(itemActivatedCallback, handler), ItemActivatedHandler)
    End Sub
    Public Sub Clear()
        items.Clear()
        SelectedIndex = -1
        ' With zero items, layout nulls the arrays and disables the control.
        RecalculateLayout()
        Me.Invalidate()
        Exit Sub
    End Sub
    ''' <summary>
    ''' While updateState is not Complete, RecalculateLayout returns at once. EndUpdate lays out
    ''' once and repaints.
    ''' </summary>
    Public Sub BeginUpdate()
        '开始添加
        updateState = LayoutState.Adding
        Exit Sub
    End Sub
    Public Sub EndUpdate()
        '添加完成
        updateState = LayoutState.Complete
        ' The state is set to Complete first, because RecalculateLayout returns at once otherwise.
        RecalculateLayout()
        Me.Invalidate()
    End Sub

    Public Sub AddItem(ByVal item As ItemInfo)
        '添加记录
        items.Add(Me.items.Count, item)
        ' A full layout runs for each add; inside BeginUpdate/EndUpdate this call returns
        ' immediately.
        RecalculateLayout()
        Exit Sub
    End Sub
    Public Sub AddItemFromText(ByVal title As String, ByVal description As String, ByVal tag As String)
        AddItem(New ItemInfo(title, description, tag))
        Exit Sub
    End Sub
    Public Function GetItemCount() As Integer
        Return items.Count
    End Function
    Public Function GetItem(ByVal index As Integer) As ItemInfo
        ' The indexer looks up by key, which equals the position because keys are contiguous from
        ' 0.
        Dim item As ItemInfo = CType(items(index), ItemInfo)
        Return item
    End Function
    Public Sub SetItem(ByVal index As Integer, ByVal item As ItemInfo)
        ' Assigning through the SortedList indexer replaces the value for an existing key and adds
        ' a new entry for an absent key.
        items(index) = item
        Me.RecalculateLayout()
    End Sub
    Private Sub RecalculateLayout()
        Try
            Dim index As Integer
            Dim totalHeight As Integer
            Dim availableWidth As Integer
            Dim format As System.Drawing.StringFormat
            ' The width is taken from the scroll bar's current visibility, so showing or hiding
            ' the bar below affects the width only on the next pass.
            If VScrollBar1.Visible Then
                availableWidth = Me.ClientSize.Width - VScrollBar1.Width
            Else
                availableWidth = Me.ClientSize.Width
            End If
            '滚动条可见,则剩余空间减去滚动条宽度
            If Not updateState = LayoutState.Complete Then
                Exit Sub
            End If
            '如果项目还在添加
            If Me.Visible And Me.items IsNot Nothing Then
                ' The list is disabled when empty, and Paint and MouseDown both skip their loops
                ' because Count is 0.
                If Me.items.Count = 0 Then
                    Me.itemTops = Nothing
                    Me.itemHeights = Nothing
                    Me.Enabled = False
                    Exit Sub
                Else
                    Me.Enabled = True
                End If
                totalHeight = 0
                ' The arrays are resized to the item count on every pass, so stale entries never
                ' remain.
                ReDim Me.itemTops(Me.items.Count - 1)
                ReDim Me.itemHeights(Me.items.Count - 1)
                For index = 0 To Me.items.Count - 1
                    '遍历消息数组
                    format = New StringFormat(StringFormatFlags.FitBlackBox)
                    With CType(Me.items.GetValueList()(index), ItemInfo)
                        Dim descriptionSize As SizeF
                        Dim titleSize As SizeF
                        ' The bold font matches the title font DrawItem measures with, so measured
                        ' heights and drawn heights agree.
                        Using measureGraphics As Graphics = Me.CreateGraphics(), boldFont As New Font(Me.Font.Name, Me.Font.Size, FontStyle.Bold)
                            ' A width limit makes MeasureString wrap the text, so a longer
                            ' description gives a taller item.
                            descriptionSize = measureGraphics.MeasureString(.Description, Me.Font, availableWidth, format)
                            titleSize = measureGraphics.MeasureString(.Title, boldFont, availableWidth, format)
                        End Using
                        ' The title and description heights are summed and rounded; for example,
                        ' 15.3 + 30.6 gives 46, and the next top advances by 46 + itemSpacing.
                        itemHeights(index) = CInt(descriptionSize.Height + titleSize.Height)
                        '获得主题内容高度
                        itemTops(index) = totalHeight
                        '获取消息头的位置
                        totalHeight += itemHeights(index) + itemSpacing
                        '获得div+总消息高度
                    End With
                Next
                ' For example, three items 40 high with spacing 5 give totalHeight 135; with
                ' Height 100 the range is 135 - 100 + 10 = 45.
                scrollRange = totalHeight - Me.Height + itemSpacing * 2
                '需要滚动的高度
                If scrollRange < 0 Then
                    '没有滚动
                    scrollRange = 0
                    ' The content fits, so the bar is hidden and its Value stops mattering for
                    ' drawing.
                    VScrollBar1.Visible = False
                    VScrollBar1.Enabled = False
                Else
                    VScrollBar1.Visible = True
                    VScrollBar1.Enabled = True
                    VScrollBar1.Minimum = 0
                    VScrollBar1.Maximum = scrollRange
                End If
            End If
        Catch ex As Exception
            ' Errors are only logged, so the arrays can be left partly filled.
            Console.WriteLine(ex.Message & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one item at its content top minus the scroll value; index must be valid in
    ''' itemTops/itemHeights.
    ''' </summary>
    Private Sub DrawItem(ByVal index As Integer, ByVal g As Graphics)
        Try
            Dim width As Integer
            Dim backBrush As Brush
            Dim item As ItemInfo
            Dim textBrush As Brush
            Dim style As FontStyle
            Dim format As StringFormat
            item = CType(items.GetValueList()(index), ItemInfo)
            style = FontStyle.Regular
            format = New StringFormat(StringFormatFlags.FitBlackBox)
            If VScrollBar1.Visible Then
                width = Me.ClientSize.Width - VScrollBar1.Width
            Else
                width = Me.ClientSize.Width
            End If
            '滚动条可见,则剩余空间减去滚动条宽度

            Dim itemBounds As New RectangleF(0, itemTops(index) - Me.VScrollBar1.Value, width, itemHeights(index))
            ' The fill is inset by 1 pixel, and the border uses width-1/height-1 because
            ' DrawRectangle covers one extra pixel on the right and bottom.
            Dim selectedBounds As New RectangleF(1, itemTops(index) + 1 - Me.VScrollBar1.Value, width - 2, itemHeights(index) - 2)
            Dim borderBounds As New Rectangle(0, itemTops(index) - Me.VScrollBar1.Value, width - 1, itemHeights(index) - 1)
            Dim titleSize As SizeF
            Using measureFont As New Font(Me.Font.Name, Me.Font.Size, FontStyle.Bold)
                ' The title is measured again to split the item box into a title band on top and
                ' the description below it.
                titleSize = g.MeasureString(item.Title, measureFont, width, format)
            End Using
            ' For example, with top 90, scroll 20 and a title 16 high, the description starts at
            ' y=86 and the title band starts at y=70.
            Dim layOut As New RectangleF(0.0F, itemTops(index) + titleSize.Height - Me.VScrollBar1.Value, width, itemHeights(index) - titleSize.Height)
            Dim baseLayOut As New RectangleF(0.0F, itemTops(index) - Me.VScrollBar1.Value, width, titleSize.Height)
            If SelectedIndex = index Then
                'mouse over item
                backBrush = SystemBrushes.Highlight
                textBrush = Brushes.SteelBlue
                style = FontStyle.Regular
            Else
                '主题
                textBrush = Brushes.SteelBlue
                style = FontStyle.Regular
                If alternateShading Then
                    ' Even positions get a freshly created alternate-colour brush, which is
                    ' disposed after the fill; system brushes are shared and are not disposed.
                    If (index And 1) = 0 Then
                        backBrush = New SolidBrush(GetAlternateColor())
                    Else
                        backBrush = SystemBrushes.Window
                    End If
                Else
                    backBrush = SystemBrushes.Window
                End If
            End If
            If SelectedIndex = index Then
                g.FillRectangle(fillBrush, selectedBounds)
                g.DrawRectangle(borderPen, borderBounds)
            Else
                g.FillRectangle(backBrush, itemBounds)
                If alternateShading AndAlso (index And 1) = 0 Then backBrush.Dispose()
            End If
            Using textFont As New Font(Me.Font.Name, Me.Font.Size, style), titleFont As New Font(Me.Font.Name, Me.Font.Size, FontStyle.Bold)
                g.DrawString(item.Description, textFont, textBrush, layOut, format)
                ' The title is centred horizontally inside its band.
                g.DrawString(item.Title, titleFont, textBrush, baseLayOut, New StringFormat() With {.Alignment = System.Drawing.StringAlignment.Center})
            End Using
            backBrush = Nothing
            selectedBounds = Nothing
            borderBounds = Nothing
            titleSize = Nothing
            baseLayOut = Nothing
            itemBounds = Nothing
            layOut = Nothing
            style = FontStyle.Regular
            format = Nothing
        Catch ex As Exception
            Console.WriteLine(ex.Message & ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Renders all items into an off-screen bitmap the size of the client area, then copies it to
    ''' the screen in one call; items outside the view are clipped by the bitmap.
    ''' </summary>
    Private Sub SectionListBox_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        Try
            Dim index As Integer
            Dim canvas As Graphics
            ' A zero-sized client area makes the Bitmap constructor throw, and the empty Catch
            ' skips the paint.
            Dim buffer As Bitmap = New Bitmap(Me.ClientSize.Width, Me.ClientSize.Height)
            canvas = Graphics.FromImage(buffer)
            canvas.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
            canvas.Clear(SystemColors.Window)
            If Me.items.Count > 0 Then
                For index = 0 To Me.items.Count - 1
                    DrawItem(index, canvas)
                Next
            End If
            e.Graphics.DrawImageUnscaled(buffer, 0, 0)
            canvas.Dispose()
            buffer.Dispose()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Hit-tests a left press only in EverVisible mode, then selects, deselects or activates an
    ''' item.
    ''' </summary>
    Private Sub SectionListBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        Try
            Dim index As Integer
            If currentSelectionMode = SelectionMode.EverVisible Then
                If e.Button = MouseButtons.Left Then
                    If Me.items.Count > 0 Then
                        For index = 0 To Me.items.Count - 1
                            ' The click is moved into content coordinates by adding the scroll
                            ' value; the bounds are inclusive, and clicks in spacing gaps match no
                            ' item.
                            If (e.Y + VScrollBar1.Value >= itemTops(index) And e.Y + VScrollBar1.Value <= itemTops(index) + itemHeights(index)) Then
                                'item under mouse
                                If SelectedIndex = index Then
                                    '已经划过了
                                    SelectedIndex = -1
                                    ' Pressing the selected item deselects it; in a double click
                                    ' on an unselected item, the first press selects it and the
                                    ' second deselects and activates it.
                                    Me.Invalidate()
                                    If e.Clicks = 2 Then
                                        'mouse double click -鼠标双击
                                        Dim handler As ItemActivatedHandler = itemActivatedCallback
                                        If handler IsNot Nothing Then
                                            handler.Invoke(CType(Me.items(index), ItemInfo), e)
                                        End If
                                    End If
                                    Exit Sub
                                Else
                                    'item not yet mouse over
                                    SelectedIndex = index
                                    '标记ID
                                    Me.Invalidate()
                                    If e.Clicks = 2 Then
                                        'mouse double click
                                        Dim handler As ItemActivatedHandler = itemActivatedCallback
                                        If handler IsNot Nothing Then
                                            handler.Invoke(CType(Me.items(index), ItemInfo), e)
                                        End If
                                    End If
                                    Exit Sub
                                End If
                            End If
                        Next
                    End If
                    ' A press outside every item clears any selection.
                    If SelectedIndex > -1 Then
                        SelectedIndex = -1
                        Me.Invalidate()
                    End If
                End If
            End If
        Catch wx As Exception
            Console.WriteLine(wx.Message & wx.StackTrace)
        End Try
    End Sub
    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles VScrollBar1.Scroll
        ' Scrolling only repaints, since DrawItem reads VScrollBar1.Value directly.
        Me.Invalidate()
    End Sub

    Private Sub SectionListBox_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        ' A new width changes text wrapping, so every height and top must be measured again.
        Me.RecalculateLayout()
    End Sub

    Private Sub SectionListBox_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        ' Layout is skipped while hidden, so it runs again when the control becomes visible.
        Me.RecalculateLayout()
    End Sub
End Class
