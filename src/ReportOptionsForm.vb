' Lets the user pick a report year, a start and end month, and two options, with each picker's
' lower bound following the one before it: the year sets the earliest start month, and the start
' month sets the earliest end month. On confirm, the choices are written into the shared MainForm3
' instance, this dialog closes, and MainForm3 and MainForm7 are passed to
' LedgerReports.ShowChildForm to be shown maximized.
Partial Public NotInheritable Class ReportOptionsForm

    Private Sub ConfirmButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click

        Dim srcStruct As MainForm3 = My.Forms.MainForm3

        srcStruct.SetYear(CInt(YearPicker.Value))
        srcStruct.SetMonth(CInt(StartMonthPicker.Value))
        ' The end month is passed through SetPeriod.
        srcStruct.SetPeriod(CInt(EndMonthPicker.Value))
        srcStruct.SetIsExtended(OptionCheckBox.Checked)
        srcStruct.IsSimulation = IncludeOptionCheckBox.Checked
        ' This clears only the local variable; the form held by My.Forms keeps its state.
        srcStruct = Nothing

        Me.Close()

        LedgerReports.ShowChildForm(My.Forms.MainForm3, My.Forms.MainForm7, FormWindowState.Maximized)

    End Sub

    Private Sub ReportOptionsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        YearPicker.Minimum = AppInfo.CurrentData.StartYear
        YearPicker.Maximum = AppInfo.CurrentData.CurrentYear
        ' Months before StartMonth are blocked only when the data starts this year; with
        ' StartMonth 4, the start picker begins at April.
        If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear Then
            StartMonthPicker.Minimum = AppInfo.CurrentData.StartMonth
        Else
            StartMonthPicker.Minimum = 1
        End If

        YearPicker.Value = AppInfo.CurrentData.CurrentYear
        ' CurrentMonth must fall within the picker's Minimum and Maximum, or NumericUpDown throws
        ' ArgumentOutOfRangeException.
        StartMonthPicker.Value = AppInfo.CurrentData.CurrentMonth
    End Sub

    Private Sub StartMonthPicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartMonthPicker.ValueChanged
        ' Raising Minimum above the current end value pulls that value up; start 5 with end 3
        ' makes end 5.
        EndMonthPicker.Minimum = StartMonthPicker.Value
    End Sub

    Private Sub YearPicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearPicker.ValueChanged
        ' This applies the same rule as the load handler, but to the year the user picked.
        If YearPicker.Value = AppInfo.CurrentData.StartYear Then
            StartMonthPicker.Minimum = AppInfo.CurrentData.StartMonth
        Else
            StartMonthPicker.Minimum = 1
        End If
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
End Class
