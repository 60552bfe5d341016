' Lets the user pick a start year and month, a second month and three options, then pushes them
' into MainForm3 and shows it. The year box runs from the start year to the current year, and the
' start-month floor applies only when the start year is chosen. Each change to the start month
' raises the second month's minimum, so the second month is never earlier than the first. On OK
' the form closes first, then the values are applied to MainForm3 before RefreshData, and the
' child forms are shown maximized.
Partial Class DateRangeForm
    Private Sub DateRangeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fromYearBox.Minimum = AppInfo.CurrentData.StartYear
        fromYearBox.Maximum = AppInfo.CurrentData.CurrentYear

        If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear Then
            fromMonthBox.Minimum = AppInfo.CurrentData.StartMonth
        Else
            fromMonthBox.Minimum = 1
        End If

        fromYearBox.Value = AppInfo.CurrentData.CurrentYear
        fromMonthBox.Value = AppInfo.CurrentData.CurrentMonth
    End Sub

    Private Sub okButton_Click(sender As Object, e As EventArgs) Handles okButton.Click
        Me.Close()

        With My.Forms.MainForm3
            .SetYear(Convert.ToInt32(Me.fromYearBox.Value))
            .SetMonth(Convert.ToInt32(Me.fromMonthBox.Value))
            .SetPeriod(Convert.ToInt32(Me.toMonthBox.Value))

            .SetIsExtended(Me.firstOptionCheck.Checked)
            .SetIsPartialMatch(Me.secondOptionCheck.Checked)
            .IsSimulation = Me.thirdOptionCheck.Checked

            .RefreshData()

        End With

        LedgerReports.ShowChildForm(My.Forms.MainForm3, My.Forms.MainForm7, FormWindowState.Maximized)
    End Sub

    Private Sub fromMonthBox_ValueChanged(sender As Object, e As EventArgs) Handles fromMonthBox.ValueChanged
        toMonthBox.Minimum = fromMonthBox.Value
    End Sub

    Private Sub fromYearBox_ValueChanged(sender As Object, e As EventArgs) Handles fromYearBox.ValueChanged
        If fromYearBox.Value = AppInfo.CurrentData.StartYear Then
            fromMonthBox.Minimum = AppInfo.CurrentData.StartMonth
        Else
            fromMonthBox.Minimum = 1
        End If
    End Sub

    Private Sub cancelButton_Click(sender As Object, e As EventArgs) Handles cancelButton.Click
        Me.Close()
    End Sub
End Class
