''' <summary>
''' An editing control for a DataGridView combo cell draws its own list items. While the list is
''' open it draws each item that is a DataRowView as a row of fields taken from the item's DataRow.
''' Each name in ColumnNames gets a 100-pixel slot, with a one-pixel gray line between slots.
''' Otherwise it draws the item's display text. OwningCell must be set, and its column must be a
''' MultiColumnComboColumn, before any item is drawn.
''' </summary>
Public NotInheritable Class MultiColumnComboEditingControl
    Inherits DataGridViewComboBoxEditingControl
    Public OwningCell As GoodAccounting.DataGridViewMultiColumnComboCell = Nothing
    ''' <summary>
    ''' Names of DataRow columns to draw, left to right. If it is empty, an open list item gets only
    ''' its background and selection highlight.
    ''' </summary>
    Public ColumnNames() As String = {}
    Public Sub New()
        MyBase.New()
        ' OwnerDrawFixed routes every item through OnDrawItem at one fixed height. DropDownList
        ' stops the user from typing free text.
        Me.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub
    Protected Overrides Sub OnDrawItem(ByVal e As System.Windows.Forms.DrawItemEventArgs)
        Dim x As Integer
        Dim y As Integer
        Dim rect As Rectangle = New Rectangle(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
        Dim dgvc3 As MultiColumnComboColumn = TryCast(OwningCell.OwningColumn, MultiColumnComboColumn)
        Dim dataSource As Object = dgvc3.DataSource
        Dim valueMember As String = dgvc3.ValueMember
        Dim cust As String = ""
        ' This brush is disposed in Finally, so it is released even if a column lookup throws.
        Dim fg As New SolidBrush(Color.FromKnownColor(KnownColor.ControlText))
        Try
            ' An index of -1 means there is no item to draw, so nothing is painted.
            If (e.Index > -1) Then
                Dim drv As DataRowView = TryCast(Me.Items(e.Index), DataRowView)
                ' Items that are not DataRowView are left unpainted.
                If drv IsNot Nothing Then
                    Dim row As DataRow = drv.Row
                    Dim myText As String = Me.GetItemText(Me.Items(e.Index))

                    Using b As SolidBrush = New SolidBrush(Color.White)
                        e.Graphics.FillRectangle(b, rect)
                        ' The columns are drawn only while the list is open and the item's top
                        ' differs from Margin.Top. In every other case the plain text is drawn
                        ' instead.
                        If Me.DroppedDown AndAlso Me.Margin.Top <> rect.Top Then
                            x = rect.Left
                            Using sb As New SolidBrush(Color.FromKnownColor(KnownColor.Highlight))
                            If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
                                e.Graphics.FillRectangle(sb, rect)
                            End If
                            Dim bFirst As Boolean = False
                            For Each column As String In Me.ColumnNames
                                ' Each name must exist in the row's table. IndexOf returns -1 for
                                ' an unknown name, and row(-1) throws.
                                cust = Convert.ToString(row(row.Table.Columns.IndexOf(column)))
                                Dim sbGray As SolidBrush
                                If bFirst Then
                                    sbGray = New SolidBrush(Color.FromKnownColor(KnownColor.Gray))
                                    Dim i As Long = 1
                                    ' This loop runs exactly once. It draws one separator line and
                                    ' moves x on by one pixel.
                                    Do While (i > 0)
                                        i -= 1
                                        Dim p1 As New Point(rect.Left + x, rect.Top)
                                        Dim p2 As New Point(rect.Left + x, rect.Bottom)
                                        Using pn As New Pen(sbGray)
                                            e.Graphics.DrawLine(pn, p1, p2)
                                        End Using
                                        x = x + 1
                                    Loop
                                    sbGray.Dispose()
                                Else
                                    bFirst = True
                                End If

                                Dim colamt As SizeF = e.Graphics.MeasureString(cust, e.Font)
                                Dim width As Decimal = colamt.Width
                                ' The text box is as wide as the measured text, rounded up. For
                                ' example, 37.2 becomes 38.
                                Dim theRectangle As Rectangle = New Rectangle(x, rect.Y, Convert.ToInt32(Math.Truncate(Decimal.Ceiling(width))), rect.Height)
                                If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
                                    Using sbWhite As New SolidBrush(Color.FromKnownColor(KnownColor.HighlightText))

                                    e.Graphics.FillRectangle(sb, x, rect.Y, 100, colamt.Height)
                                    e.Graphics.DrawString(cust, e.Font, sbWhite, theRectangle)
                                    End Using
                                Else
                                    e.Graphics.FillRectangle(b, x, rect.Y, 100, colamt.Height)
                                    e.Graphics.DrawString(cust, e.Font, fg, theRectangle)
                                End If
                                ' Every column moves x on by a fixed 100 pixels, whatever the text
                                ' width. With rect.Left at 0, the slots start at 0, 101 and 202.
                                x = x + 100
                            Next
                            End Using
                        Else
                            ' GetItemText gives the text the combo box would normally show for
                            ' this item.
                            e.Graphics.DrawString(myText, e.Font, fg, rect)
                        End If
                    End Using
                End If
            End If
        Finally
            fg.Dispose()
        End Try

    End Sub
End Class
