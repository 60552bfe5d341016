''' <summary>
''' Account-set state page: after a re-activation (PeriodSelectionForm) it is docked into the main
''' window and shows the period the account set now stands in.
''' </summary>
Public NotInheritable Class AccountProcForm

    Public Sub DockProcForAccount()
        PeriodLabel.Text = "账套所在期间：" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月"
        Me.MdiParent = My.Forms.MainForm7
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Dock = DockStyle.Fill
        Me.Show()
    End Sub
End Class
