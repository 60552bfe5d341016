''' <summary>
''' Home panel. Each handler only opens a form from AppHost.Forms and keeps no state of its own.
''' </summary>
Public NotInheritable Class NavigationPanel2

    Private Sub HomeMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeMenuButton.Click
        ' The child form is shown first. Its mode and node are set next, so the ApplyButton click
        ' acts on both.
        Call LedgerReports.ShowChildForm(AppHost.Forms.SystemManagementForm, AppHost.Forms.MainForm, FormWindowState.Maximized)
        AppHost.Forms.SystemManagementForm.WindowMode = ResourceStrings.GetString(2145662002)
        AppHost.Forms.SystemManagementForm.SelectNode(ResourceStrings.GetString(2145797389))
        AppHost.Forms.SystemManagementForm.ApplyButton.PerformClick()
    End Sub

    Private Sub ReportMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportMenuButton.Click
        AppHost.Forms.InventoryStatsForm.ShowDialog()
    End Sub

    Private Sub AboutMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuButton.Click
        ' This reuses the main form's sales button, so sales opens the same way as from the main
        ' form.
        AppHost.Forms.MainForm.SalesButton.PerformClick()
    End Sub

    Private Sub OpenLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles OpenLinkLabel.LinkClicked
        AppHost.Forms.UserInfoForm.ShowDialog()
    End Sub

    Private Sub SupportMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportMenuButton.Click
        AppHost.Forms.FundsForm.ShowDialog()
    End Sub

    Private Sub HelpMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuButton.Click
        AppHost.Forms.PerformanceForm.ShowDialog()
    End Sub

    Private Sub OrdersMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersMenuButton.Click
        Call LedgerReports.ShowChildForm(AppHost.Forms.ToolsForm, AppHost.Forms.MainForm, FormWindowState.Maximized)
    End Sub

    Private Sub UpdatesMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesMenuButton.Click
        AppHost.Forms.BackupForm.ShowDialog()
    End Sub

    Private Sub LegalMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LegalMenuButton.Click
        ' Show(Me) opens the ledger form non-modally, so the panel stays usable. The other links
        ' and buttons use ShowDialog and block until their dialog closes.
        AppHost.Forms.LedgerForm.Show(Me)
    End Sub

    Private Sub TermsLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles TermsLinkLabel.LinkClicked
        AppHost.Forms.CustomerAddressForm.ShowDialog()
    End Sub

    Private Sub LicenseLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LicenseLinkLabel.LinkClicked
        AppHost.Forms.SalesJournalForm.ShowDialog()
    End Sub

    Private Sub SettingsMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsMenuButton.Click
        Call LedgerReports.ShowChildForm(AppHost.Forms.MessagesForm, AppHost.Forms.MainForm, FormWindowState.Maximized)
    End Sub

    Private Sub PrivacyLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PrivacyLinkLabel.LinkClicked
        AppHost.Forms.PrinterSetupForm.ShowDialog()
    End Sub

    Private Sub NavigationPanel2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ItemInfo must stay a Structure. As a class, ff would be Nothing and setting Title would
        ' throw.
        Dim ff As SectionListBox.ItemInfo = Nothing
        ff.Title = ResourceStrings.GetString(2145659135)
        ' The description is built from unit name, user name and user id in that order. CStr turns
        ' the numeric id into text.
        ff.Description = ResourceStrings.GetString(2145803033) & AppInfo.CurrentData.GetUnitName() & ResourceStrings.GetString(2145803008) & AppInfo.CurrentData.GetUserName() & ResourceStrings.GetString(2145803051) & CStr(AppInfo.CurrentData.UserId)
        Call InfoBox.AddItem(ff)

    End Sub

    Private Sub CreditsLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles CreditsLinkLabel.LinkClicked
        AppHost.Forms.SkinColorForm.ShowDialog()
    End Sub

    Private Sub ReportLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ReportLinkLabel.LinkClicked
        AppHost.Forms.PushSettingsForm.ShowDialog()
    End Sub

    Private Sub ContactLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ContactLinkLabel.LinkClicked
        AppHost.Forms.UserGroupForm.ShowDialog()
    End Sub
End Class
