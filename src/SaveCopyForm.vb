''' <summary>
''' Licence key dialog (MainForm7 新建凭证 and 多角色). OK closes with DialogResult.OK only when
''' a key was typed and the licence probe finds it present; the probe on this machine always
''' refuses, so the dialog stays open with a message.
''' </summary>
Public NotInheritable Class SaveCopyForm

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim problem As String = CheckKey()
        If problem IsNot Nothing Then
            MsgBox(problem, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>Nothing when the key is accepted, else the reason it is refused.</summary>
    Friend Function CheckKey() As String
        If PathBox.Text.Trim().Length = 0 Then Return "请输入授权密匙。"
        If Probe.Detect() = 0 Then Return "授权密匙无效。"
        Return Nothing
    End Function

    Private Sub OptionCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCheckBox.CheckedChanged
        PathBox.UseSystemPasswordChar = Not OptionCheckBox.Checked
    End Sub
End Class
