''' <summary>
''' Lists recently used files from the settings in a grid and lets the user act on them. On load,
''' each stored "name,path" entry whose file still exists becomes a row; entries whose file is
''' missing are dropped, and the settings are saved. Each row holds a shortened path, the name and
''' the full path in columns 0 to 2. Hovering a cell shows a balloon tip with the name and the full
''' path, cut into 27-character lines, and the tipText field holds that text for the size handler.
''' Right-clicking a cell opens the file's folder, and Delete removes the entry from both the grid
''' and the settings list.
''' </summary>
Public NotInheritable Class RecentFilesControl

#Region "ToolTip for DataGridView"
    Private tipText As String
    'ToolTips for DataGridView
    Private WithEvents fileTip As New ToolTip With {
          .IsBalloon = True,
          .AutomaticDelay = 0,
          .ShowAlways = True,
          .OwnerDraw = True,
          .ToolTipTitle = "文件信息",
          .ToolTipIcon = ToolTipIcon.Info
         }
    ''' <summary>
    ''' Extra pixels added to the tip's size and drawing position. Both start at zero, so by default
    ''' nothing moves.
    ''' </summary>
    Private offsetX As Int64 = 0
    Private offsetY As Int64 = 0
#End Region

    Public Sub New()

        InitializeComponent()

    End Sub

    Private Sub RecentFilesControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '累积显示上一次打开过的文件。
        If SettingsHelper.GetSettings().UsedAccFile IsNot Nothing Then
            ' Walking from the last entry to the first while inserting each row at index 0 keeps
            ' the grid in the stored order. It also means a removed entry cannot shift indices
            ' that are still to be visited.
            For n As Int32 = SettingsHelper.GetSettings().UsedAccFile.Count - 1 To 0 Step -1
                Dim line As String
                line = SettingsHelper.GetSettings().UsedAccFile(n)
                Dim b As String()
                b = line.Split(","c)
                ' Entries without a comma, or whose file is gone, fall to the else branch and are
                ' pruned.
                If b.Length > 1 AndAlso System.IO.File.Exists(b(1)) Then
                    Dim c As String
                    ' Long paths keep the first 3 characters, then "...", then the last 18. A
                    ' 40-character path becomes 24 characters.
                    If b(1).Length > 18 Then
                        c = b(1).Substring(0, 3) & "..." & b(1).Substring(b(1).Length - 18)
                    Else
                        c = b(1)
                    End If
                    HistoryGrid.Rows.Insert(0, c, b(0), b(1))
                Else
                    ' Removes the first string equal to this entry, which is the current one
                    ' unless an identical entry sits earlier in the list.
                    SettingsHelper.GetSettings().UsedAccFile.Remove(line)
                End If
            Next
        End If

        '必要时保存配置。
        SettingsHelper.GetSettings().Save()
    End Sub

    Private Sub FileTip_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs)
        'Implements new size for the tooltip because usually it's too small
        Using tipFont As New Font("宋体", 10, FontStyle.Bold)
            ' Measures the same text that CellMouseEnter stored in tipText, so the size matches
            ' what will be drawn.
            e.ToolTipSize = System.Windows.Forms.TextRenderer.MeasureText(tipText, tipFont)
        End Using
        e.ToolTipSize = New Size(e.ToolTipSize.Width + offsetX, e.ToolTipSize.Height + offsetY)
    End Sub

    Private Sub FileTip_Draw(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawToolTipEventArgs)
        'Moves to far left corner. Because the view is offset 
        'to the right (because the view then contains the mouse pointer) it is neccessary to paint 
        'the tooltip further right.
        Dim newToolTipBounds As System.Drawing.Rectangle = e.Bounds
        ' Shifts the drawing area by the same offsets that the popup handler added to the size.
        newToolTipBounds.Offset(offsetX, offsetY)
        Dim tipFont As New Font("宋体", 10, FontStyle.Bold)
        Dim tooltipargs As New System.Windows.Forms.DrawToolTipEventArgs(e.Graphics, e.AssociatedWindow, e.AssociatedControl, newToolTipBounds, e.ToolTipText, fileTip.BackColor, fileTip.ForeColor, tipFont)
        'Draws the background (necessary for pre-Vista controls, otherwise you only get a black background with transparent text
        tooltipargs.DrawBackground()
        'Draws the border, if you checked IsBalloon it will draw a nice callout ToolTip
        tooltipargs.DrawBorder()
        'Draws the text.
        tooltipargs.DrawText(System.Windows.Forms.TextFormatFlags.TextBoxControl)
        ' The font is created for each paint, so it is released here once the text is drawn.
        tipFont.Dispose()
    End Sub

    Private Sub HistoryGrid_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles HistoryGrid.CellMouseClick
        ' Only right-clicks on real cells act. Header clicks report an index of -1.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.Button = System.Windows.Forms.MouseButtons.Right Then
            HistoryGrid.ClearSelection()
            ' Selects just the clicked row so the user can see which file the folder belongs to.
            HistoryGrid.Rows(e.RowIndex).Selected = True

            Dim r As Rectangle = HistoryGrid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
            Dim p As Point = New Point(r.Left + e.X, r.Top + e.Y)

            ' Column 2 holds the untruncated path, not the shortened text shown in column 0.
            Dim fileName As String = CStr(HistoryGrid.Rows(e.RowIndex).Cells(2).Value)
            ' Opens the file's folder, so "C:\a\b.acc" opens "C:\a".
            OpenPath(System.IO.Path.GetDirectoryName(fileName))
        End If
    End Sub

    Private Sub HistoryGrid_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistoryGrid.CellMouseEnter
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                Exit Sub
            End If
            ' Hides the previous tip first so that the new one appears at the current pointer
            ' position.
            fileTip.Hide(HistoryGrid)
            '显示时需要耗时。
            If e.ColumnIndex >= 0 AndAlso Not e.RowIndex < 0 Then
                Dim MousePT As Point = HistoryGrid.PointToClient(System.Windows.Forms.Control.MousePosition)
                Dim str As String = "文件名：" & HistoryGrid.Item(1, e.RowIndex).Value.ToString & "。" + Chr(13)
                Dim address As String = HistoryGrid.Item(2, e.RowIndex).Value.ToString
                ' Paths longer than 27 characters are wrapped into 27-character lines joined by
                ' CRLF.
                If address.Length > 27 Then
                    str += "完整路径：" & String.Join(vbCrLf, SplitByLength(address, 27))
                Else
                    str += "完整路径：" & HistoryGrid.Item(2, e.RowIndex).Value.ToString
                End If
                ' Kept so that the size handler can measure the exact text shown.
                Me.tipText = str '保证这个字符串里。
                fileTip.Show(str, HistoryGrid, MousePT)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Cuts s into pieces of n characters, and the last piece keeps whatever is left over.
    ''' </summary>
    Private Function SplitByLength(ByVal s As String, ByVal n As Integer) As String()
        Dim lental As Integer = s.Length
        Dim lenres As Integer
        Dim remain As Integer = 0
        Dim iter As Integer

        ' This is the last array index, equal to the number of pieces minus one. For 30 characters
        ' and n = 27: 30\27 - 1 + 1 = 1, giving two pieces of 27 and 3 characters. For 54
        ' characters: 54\27 - 1 + 0 = 1, giving two pieces of 27.
        lenres = CInt(s.Length \ n - 1 + IIf(s.Length Mod n > 0, 1, 0))
        Dim retval(lenres) As String
        For iter = 0 To retval.Length - 1
            remain = lental - iter * n
            ' Only the final piece can be shorter than n.
            If remain < n Then
                retval(iter) = s.Substring(iter * n, remain)
            Else
                retval(iter) = s.Substring(iter * n, n)
            End If
        Next
        Return retval
    End Function

    Private Sub HistoryGrid_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistoryGrid.CellMouseLeave
        '鼠标离开时不需要立即销毁tooltip，提高性能。
        fileTip.Hide(HistoryGrid)
    End Sub

    ''' <summary>
    ''' 画ToolTips的内容
    ''' </summary>
    Private Sub DrawTipContent(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawToolTipEventArgs)
        e.Graphics.FillRectangle(Brushes.AliceBlue, e.Bounds)
        ' Width and height are reduced by one so the border stays inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Chocolate, New System.Drawing.Rectangle(0, 0, e.Bounds.Width - 1, e.Bounds.Height - 1))
        ' Draws the title, the Chinese full stop and a line break before the tip text.
        e.Graphics.DrawString(fileTip.ToolTipTitle & "。" & Chr(13) & e.ToolTipText, e.Font, Brushes.Black, e.Bounds)
    End Sub

    Private Sub HistoryGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HistoryGrid.KeyDown
        '删除文件。
        Dim row As DataGridViewRow = Me.HistoryGrid.CurrentRow
        If e.KeyCode = Keys.Delete AndAlso row IsNot Nothing Then
            ' Rebuilds the "name,path" string from columns 1 and 2 so it matches the entry stored
            ' in the settings list.
            SettingsHelper.GetSettings().UsedAccFile.Remove(String.Join(",", New Object() {row.Cells(1).Value, row.Cells(2).Value}))
            Me.HistoryGrid.Rows.Remove(row)
            ' Hides the tip so it does not keep describing the removed row.
            fileTip.Hide(HistoryGrid)
        End If
    End Sub

    Private Sub OpenPath(ByVal path As String)
        '更好地打开文件，
        Try
            ' The path is handed to the process start, so a folder path opens in the system's
            ' default handler.
            Dim dane As New System.Diagnostics.ProcessStartInfo(path)
            dane.WindowStyle = ProcessWindowStyle.Normal
            System.Diagnostics.Process.Start(dane)
        Catch ex As Exception
            ' Failures, such as a missing folder, are shown as a warning that uses the application
            ' title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub MainLayout_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MainLayout.Paint
    End Sub

    Private Sub HistoryGrid_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HistoryGrid.MouseClick
    End Sub

End Class
