''' <summary>
''' 对输入的文本进行格式化（即数字千分符等处理），以提高可视性
''' </summary>
Public NotInheritable Class ModeTextBox
    Inherits TextBox

    ''' <summary>
    ''' 文本框类型
    ''' </summary>
    Public Enum TextMode
        普通文本千分位
        汉字金额大写
        日期
        电话号码格式
        身份证号码格式
    End Enum

    ''' <summary>
    ''' 文本框类型
    ''' </summary>
    Dim mode As TextMode = TextMode.普通文本千分位

    ''' <summary>
    ''' 格式化失败前的背景色
    ''' </summary>
    Dim normalBackColor As Color
    ''' <summary>
    ''' Set on the first failed format while normalBackColor holds the color saved before it turned
    ''' red; cleared once formatting succeeds again.
    ''' </summary>
    Dim failColorSet As Boolean = False

    ''' <summary>
    ''' 文本框类型
    ''' </summary>
    Public Function GetMode() As TextMode
        Return mode
    End Function

    ''' <summary>
    ''' 文本框类型
    ''' </summary>
    Public Sub SetMode(ByVal value As TextMode)
        mode = value
    End Sub

    Public Sub New()
        ' With UserPaint on, this control's OnPaint draws the text, so the formatted string is
        ' shown while Text keeps the raw input.
        Me.SetStyle(ControlStyles.UserPaint, True)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' The layout rectangle covers the whole control, from its top-left corner.
        Dim r As New RectangleF(0, 0, Me.Width, Me.Height)
        Dim s As String = Me.Text
        ' Null or empty text draws nothing and leaves the background as it was, including red from
        ' an earlier failure.
        If Not String.IsNullOrEmpty(s) Then
            Dim Type As TextMode = GetMode()
            ' 普通文本千分位 goes through FormatAmount; every other mode goes through
            ' ToChineseCapitalAmount.
            Select Case Type
                Case TextMode.普通文本千分位
                    s = RowPainter.FormatAmount(s)
                Case TextMode.汉字金额大写
                    s = RowPainter.ToChineseCapitalAmount(s)
                Case TextMode.日期
                    s = RowPainter.ToChineseCapitalAmount(s)
                Case TextMode.电话号码格式
                    s = RowPainter.ToChineseCapitalAmount(s)
                Case TextMode.身份证号码格式
                    s = RowPainter.ToChineseCapitalAmount(s)
                Case Else
                    s = RowPainter.ToChineseCapitalAmount(s)
            End Select
            ' The formatter returns this marker on failure; the raw text is then drawn instead and
            ' the background is turned red until formatting succeeds again.
            If s = ResourceStrings.ect(2145773093) Then
                s = Me.Text
                ' The color is saved only on the first failure in a row, so later failing paints
                ' never save red as the normal color.
                If Not failColorSet Then
                    normalBackColor = Me.BackColor
                    failColorSet = True
                End If
                Me.BackColor = Color.Red
            ElseIf failColorSet Then
                failColorSet = False
                Me.BackColor = normalBackColor
            End If
            Using sr As New StringFormat
                sr.Alignment = StringAlignment.Near
                ' Text is drawn left-aligned and vertically centred within the rectangle.
                sr.LineAlignment = StringAlignment.Center
                Using brush As New SolidBrush(Me.ForeColor)
                    e.Graphics.DrawString(s, Me.Font, brush, r, sr)
                End Using
            End Using
        End If
    End Sub
End Class
