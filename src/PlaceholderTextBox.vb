''' <summary>
''' A TextBox that shows a placeholder by putting it into its own Text, so reading Text can return
''' the placeholder rather than user input. On entering the box, a matching placeholder is cleared,
''' an optional coloured Label is placed around the box, and an optional focus back colour is
''' applied. Leaving removes the label and restores the window colour. Validation puts the
''' placeholder back when the text is blank, and it draws the placeholder in its own colour.
''' TextChanged switches the text to the default colour once the text differs from the placeholder.
''' Ctrl+C, Ctrl+V and Ctrl+X are routed to the clipboard methods directly.
''' </summary>
Public NotInheritable Class PlaceholderTextBox
    Inherits TextBox

    ''' <summary>
    ''' One Label instance is reused for every focus: the Enter handler adds it to the parent, and
    ''' the Leave handler removes it.
    ''' </summary>
    Private _focusBorder As New Label
    Private _placeholder As String = String.Empty
    Private _placeholderForeColor As Color
    Private _focusBackColor As Color
    Private _focusBorderEnabled As Boolean
    Private _focusBorderColor As Color

    Public Sub New()
        ' Start in the placeholder colour, because the text shown before any typing is the
        ' placeholder.
        Me.ForeColor = Color.Silver
        SetFocusBorderColor(Color.Red)
        SetFocusBorderEnabled(True)
        SetPlaceholderForeColor(Color.Silver)
        SetFocusBackColor(SystemColors.Window)
    End Sub

    Public Function GetPlaceholder() As String
        Return _placeholder
    End Function

    ''' <summary>
    ''' Text is overwritten only when it is empty, so text the user has typed is kept and only the
    ''' stored placeholder changes.
    ''' </summary>
    Public Sub SetPlaceholder(ByVal value As String)
        _placeholder = value
        If Text = String.Empty Then
            Text = value
        End If
    End Sub

    Public Function GetPlaceholderForeColor() As Color
        Return _placeholderForeColor
    End Function

    Public Sub SetPlaceholderForeColor(ByVal value As Color)
        _placeholderForeColor = value
    End Sub

    Public Function GetFocusBackColor() As Color
        Return _focusBackColor
    End Function

    Public Sub SetFocusBackColor(ByVal value As Color)
        _focusBackColor = value
    End Sub

    Public Function GetFocusBorderEnabled() As Boolean
        Return _focusBorderEnabled
    End Function

    Public Sub SetFocusBorderEnabled(ByVal value As Boolean)
        _focusBorderEnabled = value
    End Sub

    Public Function GetFocusBorderColor() As Color
        Return _focusBorderColor
    End Function

    Public Sub SetFocusBorderColor(ByVal value As Color)
        _focusBorderColor = value
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Returning True marks the key as handled, so the base class never sees these three
        ' shortcuts; all other keys go to the base processing.
        If keyData = (Keys.C Or Keys.Control) Then
            Me.Copy()
            Return True
        ElseIf keyData = (Keys.V Or Keys.Control) Then
            MyBase.Paste()
            Return True
        ElseIf keyData = (Keys.X Or Keys.Control) Then
            Me.Cut()
            Return True
        Else
            Return MyBase.ProcessCmdKey(msg, keyData)
        End If
    End Function

    Private Sub PlaceholderTextBox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Enter
        If _focusBorderEnabled Then
            ' The label is 2 pixels larger on every side than the box. For example, Left 10, Top
            ' 20, Width 100 and Height 23 give bounds (8, 18, 104, 27), so a 2-pixel frame of the
            ' border colour surrounds the box.
            Dim borderBounds As New Rectangle(Me.Left - 2, Me.Top - 2, Me.Width + 4, Me.Bottom - Me.Top + 4)
            Me.Parent.Controls.Add(_focusBorder)
            _focusBorder.Bounds = borderBounds
            _focusBorder.BackColor = _focusBorderColor
        End If
        ' Only a text equal to the placeholder is cleared, so real content stays when the box is
        ' re-entered.
        If Text.Trim() = GetPlaceholder() Then
            Text = String.Empty
        End If
        ' The back colour is replaced only when it differs from the window colour; Leave always
        ' resets it to the window colour.
        If GetFocusBackColor() <> SystemColors.Window Then
            Me.BackColor = GetFocusBackColor()
        End If
    End Sub

    Private Sub PlaceholderTextBox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Leave
        Me.Parent.Controls.Remove(_focusBorder)
        Me.BackColor = SystemColors.Window
    End Sub

    Private Sub PlaceholderTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.TextChanged
        ' This handler never sets the placeholder colour, so the grey look is restored only in the
        ' Validated handler.
        If Text.Trim() <> GetPlaceholder().Trim() Then
            Me.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub PlaceholderTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Validated
        If Text.Trim() <> GetPlaceholder() And Text.Trim() <> String.Empty Then
            Me.ForeColor = Control.DefaultForeColor
        End If
        ' Whitespace-only text counts as blank. Setting Text here raises TextChanged, which leaves
        ' the colour alone because the text equals the placeholder; the next line then applies the
        ' placeholder colour.
        If Text.Trim() = String.Empty Then
            Text = GetPlaceholder()
            Me.ForeColor = GetPlaceholderForeColor()
        End If
    End Sub

    Private Sub PlaceholderTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' A carriage return is replaced by the key sequence held in the resource string, and
            ' Handled stops the box from acting on the Enter key itself.
            My.Computer.Keyboard.SendKeys(ResourceStrings.ect(2145795188))
            e.Handled = True
        End If
    End Sub

End Class
