Partial Public NotInheritable Class ReportOptionsForm

    Private Sub ConfirmButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click

        Dim srcStruct As ReportSettings2 = AppHost.kze().lav()

        srcStruct.exd(CInt(YearPicker.Value))
        srcStruct.exe(CInt(StartMonthPicker.Value))
        srcStruct.exf(CInt(EndMonthPicker.Value))
        srcStruct.exd(OptionCheckBox.Checked)
        srcStruct.exb = IncludeOptionCheckBox.Checked
        srcStruct = Nothing

        Me.Close()

        LedgerReports.ShowChildForm(AppHost.kze().lav(), AppHost.kze().kzm(), FormWindowState.Maximized)

    End Sub

    Private Sub ReportOptionsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        YearPicker.Minimum = AppInfo.CurrentData.krw()
        YearPicker.Maximum = AppInfo.CurrentData.krs()
        ' With a single selectable year, that earliest-year limit applies.
        If AppInfo.CurrentData.krs() = AppInfo.CurrentData.krw() Then
            StartMonthPicker.Minimum = AppInfo.CurrentData.krr()
        Else
            StartMonthPicker.Minimum = 1
        End If

        YearPicker.Value = AppInfo.CurrentData.krs()
        ' Set only after the minimum is fixed; a value outside Minimum..12 throws.
        StartMonthPicker.Value = AppInfo.CurrentData.bph()
    End Sub

    Private Sub StartMonthPicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartMonthPicker.ValueChanged
        ' Raising the minimum also raises the end month, so it never falls before the start month.
        EndMonthPicker.Minimum = StartMonthPicker.Value
    End Sub

    Private Sub YearPicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearPicker.ValueChanged
        ' Only the earliest selectable year limits the start month; other years allow month 1.
        If YearPicker.Value = AppInfo.CurrentData.krw() Then
            StartMonthPicker.Minimum = AppInfo.CurrentData.krr()
        Else
            StartMonthPicker.Minimum = 1
        End If
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
End Class
