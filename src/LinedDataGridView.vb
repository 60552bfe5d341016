''' <summary>
''' Extends the copyable grid with painted ruling lines and keyboard navigation tweaks. The
''' constructor turns on clipboard copying with header text, turns off column auto-generation and
''' hooks row post-painting to RowPainter.显示行序号. ProcessCmdKey reads the two navigation flags set
''' through the accessor pairs. PaintBackground draws the privately held background image and, when
''' column lines are enabled, a grid of lines. DrawColumnRuleLines takes its column positions from
''' the parent grid, so SetParentGrid must be called before it runs. Data errors are swallowed, and
''' a resize repaints ListGrid columns.
''' </summary>
Public NotInheritable Class LinedDataGridView
    Inherits CopyableDataGridView

    Private enterTabsNext As Boolean
    Private arrowKeyNavigation As Boolean

    Public Function GetEnterTabsNext() As Boolean
        Return enterTabsNext
    End Function

    Public Sub SetEnterTabsNext(ByVal e As Boolean)
        enterTabsNext = e
    End Sub

    Public Function GetArrowKeyNavigation() As Boolean
        Return arrowKeyNavigation
    End Function

    Public Sub SetArrowKeyNavigation(ByVal e As Boolean)
        arrowKeyNavigation = e
    End Sub

    ''背景图片
    Private backgroundImg As Image

    ''' <summary>
    ''' Ruler colours used by DrawColumnRuleLines: the second line from the right is unitLineColor,
    ''' the fifth, eighth and every third after that are majorLineColor, and all others are
    ''' minorLineColor.
    ''' </summary>
    Private minorLineColor As Color = Color.Gray, majorLineColor As Color = Color.Blue, unitLineColor As Color = Color.Red
    Private lineWidth As Single = 1
    ''' <summary>
    ''' Pixel gap between neighbouring ruler lines in DrawColumnRuleLines.
    ''' </summary>
    Private lineSpacing As Integer = 12

    Public Sub New()
        ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithAutoHeaderText
        AutoGenerateColumns = False
        AddHandler RowPostPaint, AddressOf RowPainter.显示行序号
    End Sub

    Protected Overrides Function IsInputKey(ByVal e As System.Windows.Forms.Keys) As Boolean
        Return MyBase.IsInputKey(e)
    End Function

    Protected Overrides Function ProcessCmdKey(ByRef e As System.Windows.Forms.Message, ByVal [as] As System.Windows.Forms.Keys) As Boolean
        ' When arrow navigation is on, Up or Down is written into the message's WParam and sent
        ' through key-preview processing instead of the normal command-key path.
        If ([as] = Keys.Down Or [as] = Keys.Up) AndAlso GetArrowKeyNavigation() Then '只读状态，上下键，强制跳行
            e.WParam = New IntPtr(CInt([as]))
            Return MyBase.ProcessKeyPreview(e)

        ElseIf [as] = Keys.Enter And enterTabsNext Then
            ' With enterTabsNext set, Enter behaves like Tab and moves to the next cell.
            Return ProcessTabKey(Keys.Tab)
        End If

        Return MyBase.ProcessCmdKey(e, [as])
    End Function


#Region " 关联表格 "

    Private parentGrid As LinedDataGridView

    Public Function GetParentGrid() As LinedDataGridView
        Return parentGrid
    End Function

    Public Sub SetParentGrid(ByVal e As LinedDataGridView)
        parentGrid = e
    End Sub

#End Region

#Region " 列分隔线 "

    Private columnLinesEnabled As Boolean

    Public Function GetColumnLinesEnabled() As Boolean
        Return columnLinesEnabled
    End Function

    Public Sub SetColumnLinesEnabled(ByVal e As Boolean)
        columnLinesEnabled = e
    End Sub
#End Region


    ''' <summary>手动设置后面才能看到背景</summary>
    <System.ComponentModel.Browsable(True)> _
    Public Overrides Property BackgroundImage() As Image
        Get
            Return backgroundImg
        End Get
        Set(ByVal value As Image)
            ' The image is kept only in this field and never reaches the base property, so it is
            ' drawn only by PaintBackground.
            backgroundImg = value
        End Set
    End Property

    Protected Overrides Sub PaintBackground(ByVal e As System.Drawing.Graphics, ByVal [as] As System.Drawing.Rectangle, ByVal by As System.Drawing.Rectangle)
        MyBase.PaintBackground(e, [as], by)

        If BackgroundImage IsNot Nothing Then
            ' Gray fill first, so areas the image leaves uncovered (for example through
            ' transparency) show gray rather than the base background.
            e.FillRectangle(Brushes.Gray, by)
            e.DrawImage(BackgroundImage, by)
        End If

        If GetColumnLinesEnabled() Then
            Using linePen As New Pen(Color.Gray, 1)
            e.DrawLine(linePen, New Point(RowHeadersWidth - 1, 0), New Point(RowHeadersWidth - 1, Height))
            ' Each visible column gets a vertical line at the right edge of its header display
            ' rectangle, one pixel inside.
            For Each dataGridViewColumn As DataGridViewColumn In Columns
                If dataGridViewColumn.Visible Then
                    e.DrawLine(linePen, New Point((GetCellDisplayRectangle(dataGridViewColumn.Index, -1, True).X - 1 + dataGridViewColumn.Width), 0), New Point(GetCellDisplayRectangle(dataGridViewColumn.Index, -1, True).X - 1 + dataGridViewColumn.Width, Height))
                End If
            Next
            ' Horizontal lines use the template row height, not actual row heights. Example:
            ' bounds 250 high and rows 22 high give CInt(11.36) = 11 lines, at y = 22, 44 … 242,
            ' plus the header height when headers are visible.
            Dim i As Integer = CInt(by.Height / RowTemplate.Height)
            Dim oy As Integer = CInt(IIf(ColumnHeadersVisible, ColumnHeadersHeight, 0))
            For j As Integer = 1 To i
                e.DrawLine(linePen, New Point(0, oy + j * RowTemplate.Height), New Point(by.Width, oy + j * RowTemplate.Height))
            Next
            End Using
        End If
    End Sub

    Public Sub ApplyTransparentHeaders()
        ' Header visual styles must be off, or the header BackColor settings below are ignored.
        EnableHeadersVisualStyles = False
        ColumnHeadersDefaultCellStyle.BackColor = Color.Transparent
        RowHeadersDefaultCellStyle.BackColor = Color.Transparent
        ' Only columns that exist at call time are made transparent; later columns keep their own
        ' style.
        For Each dataGridViewColumn As DataGridViewColumn In Columns
            dataGridViewColumn.DefaultCellStyle.BackColor = Color.Transparent
        Next
    End Sub


    Private Sub DrawColumnRuleLines(ByVal e As System.Drawing.Graphics, ByVal indx As Integer)
        Dim rect As Rectangle

        ' The x position and width come from the parent grid's column header, while the top and
        ' height come from this grid, so the rules line up with the parent's column.
        rect.X = GetParentGrid().GetCellDisplayRectangle(indx, -1, True).X - 1
        rect.Y = Me.ColumnHeadersHeight
        rect.Width = GetParentGrid().GetCellDisplayRectangle(indx, -1, True).Width
        rect.Height = Me.Height - Me.ColumnHeadersHeight

        ' Lines step left from 10px inside the right edge while space remains. Example: width 60
        ' starts at 50 and gives lines at 38, 26, 14 and 2 (minor, unit, minor, minor), then stops
        ' because 2 - 12 is not above 0.
        Dim xPoint As Integer = rect.Width - 10, i As Integer = 1
        While xPoint - Me.lineSpacing > 0
            xPoint = xPoint - Me.lineSpacing

            If i = 2 Then
                Using pen As New Pen(Me.unitLineColor, Me.lineWidth)
                    e.DrawLine(pen, New Point(rect.Left + xPoint, rect.Top), New Point(rect.Left + xPoint, (rect.Top + rect.Height)))
                End Using

            ElseIf i > 2 AndAlso (i - 2) Mod 3 = 0 Then
                Using pen As New Pen(Me.majorLineColor, Me.lineWidth)
                    e.DrawLine(pen, New Point(rect.Left + xPoint, rect.Top), New Point(rect.Left + xPoint, (rect.Top + rect.Height)))
                End Using
            Else
                Using pen As New Pen(Me.minorLineColor, Me.lineWidth)
                    e.DrawLine(pen, New Point(rect.Left + xPoint, rect.Top), New Point(rect.Left + xPoint, (rect.Top + rect.Height)))
                End Using
            End If

            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Handling the event stops DataGridView from showing its default error dialog, so bad values
    ''' are silently ignored.
    ''' </summary>
    Private Sub HandleDataError(ByVal [as] As Object, ByVal by As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Me.DataError
        '注释掉，免得不显示数据时老会弹出消息 
    End Sub

    Private Sub HandleResize(ByVal [as] As Object, ByVal by As System.EventArgs) Handles Me.Resize
        For Each column As DataGridViewColumn In Columns
            If TypeOf column Is ListGrid Then
                ' Only ListGrid columns are redrawn after a resize; other columns rely on normal
                ' repainting.
                InvalidateColumn(column.Index)
            End If
        Next
    End Sub


End Class
