''' <summary>
''' Each button opens a modal dialog. The handler waits until that dialog closes.
''' </summary>
Public NotInheritable Class ActionPanel

    Private Sub FirstButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstButton.Click
        Call KuCunChuKuDan.ShowDialog()
    End Sub
    Private Sub SecondButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondButton.Click
        Call KuCunXiaoShouDan.ShowDialog()
    End Sub
    Private Sub ThirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdButton.Click
        Call KuCunTuiHuoDan.ShowDialog()
    End Sub

    ''' <summary>
    ''' The detail dialog opens only when the first dialog returns OK. Cancelling the first dialog
    ''' skips it.
    ''' </summary>
    Private Sub FourthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthButton.Click
        If KuCunJiaGongDan.ShowDialog = DialogResult.OK Then
            Call KuCunJiaGongDanMingXi.ShowDialog()
        End If
    End Sub

    Private Sub FifthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthButton.Click
        Call KuCunBaoFeiDan.ShowDialog()
    End Sub
End Class
