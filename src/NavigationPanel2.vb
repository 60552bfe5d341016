''' <summary>
''' Home panel. Each handler only opens a form from My.Forms and keeps no state of its own.
''' </summary>
Public NotInheritable Class NavigationPanel2

    ''' <summary>
    ''' Opens the system management screen as a maximized child of MainForm7, then drives it: a
    ''' window mode and a tree node, both read from resource strings, are set before ApplyButton is
    ''' clicked in code, so the apply step runs with them in place.
    ''' </summary>
    Private Sub HomeMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeMenuButton.Click
        Call LedgerReports.ShowChildForm(My.Forms.SystemManagementForm, My.Forms.MainForm7, FormWindowState.Maximized)
        My.Forms.SystemManagementForm.WindowMode = ResourceStrings.GetString(2145662002)
        My.Forms.SystemManagementForm.SelectNode(ResourceStrings.GetString(2145797389))
        ' PerformClick raises Click only when the button can be selected, that is, when it is
        ' visible and enabled, so this step relies on the form having been shown by the
        ' ShowChildForm call above.
        My.Forms.SystemManagementForm.ApplyButton.PerformClick()
    End Sub

    Private Sub ReportMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportMenuButton.Click
        ' ShowDialog is modal: the handler returns only after the user closes RecordsForm3, and
        ' the same My.Forms default instance is used again on the next click.
        My.Forms.RecordsForm3.ShowDialog()
    End Sub

    Private Sub AboutMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuButton.Click
        ' 销售管理 opens the customer records.
        My.Forms.RecordsForm.ShowDialog()
    End Sub

    Private Sub OpenLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles OpenLinkLabel.LinkClicked
        ' AccountManagerForm is also opened by ContactLinkLabel, so both links lead to the same
        ' default instance of this dialog.
        My.Forms.AccountManagerForm.ShowDialog()
    End Sub

    Private Sub SupportMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportMenuButton.Click
        My.Forms.ItemReportForm.ShowDialog()
    End Sub

    Private Sub HelpMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuButton.Click
        My.Forms.ReportForm.ShowDialog()
    End Sub

    Private Sub OrdersMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersMenuButton.Click
        ' Takes the same maximized child-of-MainForm7 path as the home button, but sets nothing on
        ' the form after showing it.
        Call LedgerReports.ShowChildForm(My.Forms.PeriodDeleteForm, My.Forms.MainForm7, FormWindowState.Maximized)
    End Sub

    Private Sub UpdatesMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesMenuButton.Click
        My.Forms.ReportExportForm.ShowDialog()
    End Sub

    Private Sub LegalMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LegalMenuButton.Click
        ' Unlike the other entries, this one is modeless: Show returns at once and Me is passed as
        ' the owner window instead of waiting for MainForm2 to close.
        My.Forms.MainForm2.Show(Me)
    End Sub

    Private Sub TermsLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles TermsLinkLabel.LinkClicked
        My.Forms.ItemEditorForm.ShowDialog()
    End Sub

    Private Sub LicenseLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LicenseLinkLabel.LinkClicked
        My.Forms.ReportOptionsForm2.ShowDialog()
    End Sub

    Private Sub SettingsMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsMenuButton.Click
        ' HelpBrowserForm is hosted inside MainForm7 like the home and orders screens, not opened
        ' as a separate dialog.
        Call LedgerReports.ShowChildForm(My.Forms.HelpBrowserForm, My.Forms.MainForm7, FormWindowState.Maximized)
    End Sub

    Private Sub PrivacyLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PrivacyLinkLabel.LinkClicked
        My.Forms.PageSetupForm.ShowDialog()
    End Sub

    Private Sub NavigationPanel2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ff As SectionListBox.ItemInfo = Nothing
        ff.Title = ResourceStrings.GetString(2145659135)
        ' The description joins resource text with the company name, the user name and the user
        ' id, which CStr turns into text; it is built only when the panel loads, so later changes
        ' to AppInfo.CurrentData do not show here.
        ff.Description = ResourceStrings.GetString(2145803033) & AppInfo.CurrentData.CompanyName & ResourceStrings.GetString(2145803008) & AppInfo.CurrentData.UserName & ResourceStrings.GetString(2145803051) & CStr(AppInfo.CurrentData.UserId)
        ' Each load of the panel adds this one entry to InfoBox.
        Call InfoBox.AddItem(ff)

    End Sub

    Private Sub CreditsLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles CreditsLinkLabel.LinkClicked
        My.Forms.ConfigurationForm.ShowDialog()
    End Sub

    Private Sub ReportLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ReportLinkLabel.LinkClicked
        My.Forms.SystemInfoForm.ShowDialog()
    End Sub

    Private Sub ContactLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ContactLinkLabel.LinkClicked
        ' Opens the same account dialog as OpenLinkLabel.
        My.Forms.AccountManagerForm.ShowDialog()
    End Sub
End Class
