''' <summary>
''' Opens other forms from the panel's tiles and links. The reports and import tiles first require
''' an open ledger, showing a resource-string message and stopping otherwise. Import also requires
''' CanImport; it then marks the data modified, imports records for the ledger's current month and
''' year, and refreshes the main form.
''' </summary>
Public NotInheritable Class NavigationPanel
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
    End Sub

    Private Sub HelpLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HelpLink.LinkClicked
        My.Forms.SystemInfoForm.Show(Me)
    End Sub


    Private Sub SettingsTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsTile.Click
        My.Forms.ItemReportForm.ShowDialog()
    End Sub

    Private Sub ReportsTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportsTile.Click
        If Not AppInfo.CurrentData.HasOpenLedger() Then
            MsgBox(ResourceStrings.GetString(19), MsgBoxStyle.Information, AppInfo.AppTitle)
            Return
        End If
        ' The message appears only when both the year and the month differ from today's. For
        ' example, a ledger month of 3 viewed in month 5 of a different year shows the message,
        ' while month 5 of a different year still opens the records form.
        If Not (Today.Year = AppInfo.CurrentData.CurrentYear) And Not (AppInfo.CurrentData.CurrentMonth = Today.Month) Then
            MsgBox(ResourceStrings.GetString(65), MsgBoxStyle.Information, AppInfo.AppTitle)
        Else
            My.Forms.RecordsForm2.ShowDialog()
        End If
    End Sub


    Private Sub ImportTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportTile.Click
        If Not AppInfo.CurrentData.HasOpenLedger() Then
            MsgBox(ResourceStrings.GetString(55), MsgBoxStyle.Information, AppInfo.AppTitle)
            Return
        End If
        If Not AppInfo.CurrentData.CanImport Then
            MsgBox(ResourceStrings.GetString(56), MsgBoxStyle.Information, AppInfo.AppTitle)
            Return
        End If

        LedgerReports.WriteLog("千牛世界.wav")
        ' The data is flagged as modified before the two imports run.
        AppInfo.CurrentData.IsModified = True

        AccessDataImporter.AppendFilteredRecords(AppInfo.CurrentData.CurrentMonth, CInt(AppInfo.CurrentData.CurrentYear))
        ' Both imports receive the same month, and the same year converted with CInt.
        AccessDataImporter.CopyRecordsForPeriod(AppInfo.CurrentData.CurrentMonth, CInt(AppInfo.CurrentData.CurrentYear))

        My.Forms.MainForm3.RefreshData()
        ' The status label is shown only after the imports return and the main form has been
        ' refreshed.
        My.Forms.MainForm7.连接ToolStripStatusLabel.Visible = True

    End Sub



    Private Sub ContactLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ContactLink.LinkClicked
        My.Forms.ItemListForm.Show(Me)
    End Sub


    Private Sub ExportTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportTile.Click
        My.Forms.SystemInfoForm.Show(Me)
    End Sub


End Class
