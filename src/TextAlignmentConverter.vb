''' <summary>
''' Translates alignment and trimming settings between the DataGridView, Windows Forms, StringFormat
''' and TextRenderer enumerations, so that one cell style can be drawn through either
''' Graphics.DrawString or TextRenderer. Each function tests specific values in turn and falls back
''' to a fixed default for anything it does not list.
''' </summary>
Public Module TextAlignmentConverter
    Public Function ToStringAlignment(ByVal halign As HorizontalAlignment) As StringAlignment
        If halign = HorizontalAlignment.Left Then Return StringAlignment.Near
        If halign = HorizontalAlignment.Right Then Return StringAlignment.Far
        ' Center, and any value other than Left or Right, gives Center.
        Return StringAlignment.Center
    End Function
    Public Function ToHorizontalAlignment(ByVal halign As DataGridViewContentAlignment) As HorizontalAlignment
        ' The vertical part is dropped, so TopRight, MiddleRight and BottomRight all give Right.
        If halign = DataGridViewContentAlignment.BottomLeft OrElse halign = DataGridViewContentAlignment.MiddleLeft OrElse halign = DataGridViewContentAlignment.TopLeft Then Return HorizontalAlignment.Left
        If halign = DataGridViewContentAlignment.BottomRight OrElse halign = DataGridViewContentAlignment.MiddleRight OrElse halign = DataGridViewContentAlignment.TopRight Then Return HorizontalAlignment.Right
        If halign = DataGridViewContentAlignment.BottomCenter OrElse halign = DataGridViewContentAlignment.MiddleCenter OrElse halign = DataGridViewContentAlignment.TopCenter Then Return HorizontalAlignment.Center
        ' NotSet falls back to Left.
        Return HorizontalAlignment.Left
    End Function
    Public Function ToTextFormatFlags(ByVal halign As HorizontalAlignment) As TextFormatFlags
        ' TextFormatFlags.Default has the value zero and already means left-aligned text, so Left
        ' adds no flag.
        If halign = HorizontalAlignment.Left Then Return TextFormatFlags.Default
        If halign = HorizontalAlignment.Right Then Return TextFormatFlags.Right
        Return TextFormatFlags.HorizontalCenter
    End Function

    Public Function ToTrimmingFlags(ByVal Trim As StringTrimming) As TextFormatFlags
        If Trim = StringTrimming.EllipsisCharacter Then Return TextFormatFlags.EndEllipsis
        If Trim = StringTrimming.EllipsisPath Then Return TextFormatFlags.PathEllipsis
        If Trim = StringTrimming.EllipsisWord Then Return TextFormatFlags.WordEllipsis
        ' Word maps to WordBreak, which wraps the text at word boundaries instead of trimming it
        ' with an ellipsis.
        If Trim = StringTrimming.Word Then Return TextFormatFlags.WordBreak
        ' None, Character and any other unlisted value add no trimming flag.
        Return TextFormatFlags.Default
    End Function

End Module
