''' <summary>
''' Renewal prompt (MainForm4, when the service date is near): term, notice and an activation
''' page. Activation passes only when the licence probe finds the key, which it never does on
''' this machine; the dialog then stays open with a message.
''' </summary>
Public NotInheritable Class RenewalForm

    Private Sub RenewalForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        InfoLabel.Text = "服务期限：" & Format(AppInfo.CurrentData.ServiceDate, "yyyy年MM月dd日")
    End Sub

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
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
        If KeyBox.Text.Trim().Length = 0 Then Return "请输入授权密匙。"
        If Probe.Detect() = 0 Then Return "授权密匙无效。"
        Return Nothing
    End Function
End Class
