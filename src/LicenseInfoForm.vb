''' <summary>
''' Shows the licence card number, term and user count of the current account set.
''' </summary>
Public NotInheritable Class LicenseInfoForm

    Public Sub RefreshInfo()
        EntNoLabel.Text = "授权卡号：" & CStr(AppInfo.CurrentData.EntNo)
        LimitLabel.Text = "授权期限：" & Format(AppInfo.CurrentData.LimitationDate, "yyyy年MM月dd日")
        UsersLabel.Text = "授权人数：" & CStr(AppInfo.CurrentData.NumberOfUser)
    End Sub

    Private Sub LicenseInfoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RefreshInfo()
    End Sub
End Class
