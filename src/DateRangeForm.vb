Partial Class DateRangeForm
    ''' <summary>
    ''' Setting Value outside Minimum..Maximum makes NumericUpDown throw, so each range is set
    ''' before its value.
    ''' </summary>
    Private Sub DateRangeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fromYearBox.Minimum = AppInfo.CurrentData.getMinYear()
        fromYearBox.Maximum = AppInfo.CurrentData.getMaxYear()

        If AppInfo.CurrentData.getMaxYear() = AppInfo.CurrentData.getMinYear() Then
            fromMonthBox.Minimum = AppInfo.CurrentData.getMinMonth()
        Else
            fromMonthBox.Minimum = 1
        End If

        ' This fires fromYearBox_ValueChanged only if the value actually changes, so the month
        ' minimum is also set above.
        fromYearBox.Value = AppInfo.CurrentData.getMaxYear()
        fromMonthBox.Value = AppInfo.CurrentData.getMaxMonth()
    End Sub

    Private Sub okButton_Click(sender As Object, e As EventArgs) Handles okButton.Click
        Me.Close()

        With AppHost.Engine.ThisComponent
            .SetYear(Convert.ToInt32(Me.fromYearBox.Value))
            .SetMonth(Convert.ToInt32(Me.fromMonthBox.Value))
            .SetPeriod(Convert.ToInt32(Me.toMonthBox.Value))

            .SetIsExtended(Me.firstOptionCheck.Checked)
            .SetIsPartialMatch(Me.secondOptionCheck.Checked)
            .IsSimulation = Me.thirdOptionCheck.Checked

            ' All options are set first so RefreshData sees the new values.
            .RefreshData()

        End With

        LedgerReports.ShowMainForm(AppHost.Engine.ThisComponent, AppHost.Engine.ThisParent, FormWindowState.Maximized)
    End Sub

    Private Sub fromMonthBox_ValueChanged(sender As Object, e As EventArgs) Handles fromMonthBox.ValueChanged
        ' Raising Minimum above the current Value pulls Value up to it, so the period never starts
        ' before the start month. For example, from 5 and to 3 makes to 5.
        toMonthBox.Minimum = fromMonthBox.Value
    End Sub

    Private Sub fromYearBox_ValueChanged(sender As Object, e As EventArgs) Handles fromYearBox.ValueChanged
        If fromYearBox.Value = AppInfo.CurrentData.getMinYear() Then
            fromMonthBox.Minimum = AppInfo.CurrentData.getMinMonth()
        Else
            fromMonthBox.Minimum = 1
        End If
    End Sub

    Private Sub cancelButton_Click(sender As Object, e As EventArgs) Handles cancelButton.Click
        Me.Close()
    End Sub
End Class
