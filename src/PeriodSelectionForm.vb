''' <summary>
''' Lets the user pick a year and month from the account set's start period up to, in general, the
''' month before its current period, and applies the pick to the shared AppInfo.CurrentData on OK.
''' Load sets the year range and a default pick. The year and month handlers call the two
''' ValueChanged overloads: one sets the month range for a year, the other sets infoLabel. OK either
''' reactivates the set or moves its current period to the pick, logging each step through
''' LedgerReports.WriteLog.
''' </summary>
Public NotInheritable Class PeriodSelectionForm

    ''' <summary>
    ''' Reactivation is offered only when the start period is picked while the current period still
    ''' equals it. It also needs a usable set, a Yes to the prompt and OK from RenewalForm;
    ''' declining either closes the form unchanged. Every other pick becomes the current period.
    ''' </summary>
    Private Sub okButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles okButton.Click

        If yearUpDown.Value = AppInfo.CurrentData.StartYear AndAlso _
            monthUpDown.Value = AppInfo.CurrentData.StartMonth Then

            If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear And AppInfo.CurrentData.CurrentMonth = AppInfo.CurrentData.StartMonth Then
                '同一期间的情况
                If Not AppInfo.CurrentData.IsCanUse Then
                    MsgBox("帐套尚未激活！", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                    Exit Sub
                End If

                If MsgBox("要重新激活帐套吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, AppInfo.AppTitle) = vbYes Then
                    If My.Forms.RenewalForm.ShowDialog() = DialogResult.OK Then
                        LedgerReports.WriteLog("正在处理！")
                        AppInfo.CurrentData.IsCanUse = False
                        Dim sQjQjKjhs As String = "账期：" & CStr(yearUpDown.Value) & Format(monthUpDown.Value, "00") & "月"
                        LedgerReports.WriteLog(sQjQjKjhs)
                        sQjQjKjhs = "账期：" & CStr(yearUpDown.Value) & Format(monthUpDown.Value, "00") & "月"
                        LedgerReports.WriteLog(sQjQjKjhs)
                        AppInfo.CurrentData.CurrentYear = Convert.ToInt64(yearUpDown.Value)
                        AppInfo.CurrentData.CurrentMonth = Convert.ToInt32(monthUpDown.Value)
                        LedgerReports.WriteLog("账套所在期间是" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月！")
                        My.Forms.AccountProcForm.DockProcForAccount()
                        My.Forms.MainForm7.数据ToolStripMenuItem.Visible = False
                        LedgerReports.WriteLog("帐套标志 = " & AppInfo.CurrentData.Code & " 公司： " & AppInfo.CurrentData.CompanyName & " 公司编号：" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月")
                    End If
                End If
            Else
                ' Here the start period was picked although the current period differs from it, so
                ' the current period is set to the start period and the user is told.
                Dim sQjQjKjhs As String = "账期：" & CStr(yearUpDown.Value) & Format(monthUpDown.Value, "00") & "月"
                LedgerReports.WriteLog(sQjQjKjhs)
                sQjQjKjhs = "账期：" & CStr(yearUpDown.Value + CDec(1)) & Format(monthUpDown.Value, "00") & "月"
                LedgerReports.WriteLog(sQjQjKjhs)
                AppInfo.CurrentData.CurrentYear = Convert.ToInt64(yearUpDown.Value)
                AppInfo.CurrentData.CurrentMonth = Convert.ToInt32(monthUpDown.Value)
                LedgerReports.WriteLog("账套所在期间是" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月！")
                MsgBox("关期已完成！转到" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月", MsgBoxStyle.Information, AppInfo.AppTitle)
                LedgerReports.WriteLog("帐套标志 = " & AppInfo.CurrentData.Code & " 公司： " & AppInfo.CurrentData.CompanyName & " 公司编号：" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月")
            End If
        Else
            '不同期间关期的情况
            Dim sQjQjKjhs As String = "账期：" & CStr(yearUpDown.Value) & Format(monthUpDown.Value, "00") & "月"
            LedgerReports.WriteLog(sQjQjKjhs)
            sQjQjKjhs = "账期：" & CStr(yearUpDown.Value + CDec(1)) & Format(monthUpDown.Value, "00") & "月"
            LedgerReports.WriteLog(sQjQjKjhs)
            AppInfo.CurrentData.CurrentYear = Convert.ToInt64(yearUpDown.Value)
            AppInfo.CurrentData.CurrentMonth = Convert.ToInt32(monthUpDown.Value)
            LedgerReports.WriteLog("账套所在期间是" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月！")
            MsgBox("关期已完成！转到" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月", MsgBoxStyle.Information, AppInfo.AppTitle)
            LedgerReports.WriteLog("帐套标志 = " & AppInfo.CurrentData.Code & " 公司： " & AppInfo.CurrentData.CompanyName & " 公司编号：" & CStr(AppInfo.CurrentData.CurrentYear) & "年" & CStr(AppInfo.CurrentData.CurrentMonth) & "月")
        End If
        ' Reached on every path except the unusable-set exit, whether or not anything was changed.
        Me.Close()
    End Sub

    Private Sub cancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cancelButton.Click
        Me.Close()
    End Sub

    Private Sub PeriodSelectionForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        yearUpDown.Maximum = AppInfo.CurrentData.CurrentYear
        yearUpDown.Minimum = AppInfo.CurrentData.StartYear

        ' Called directly because assigning yearUpDown.Value below raises ValueChanged only when
        ' the value actually changes, and the month bounds must be in place before
        ' monthUpDown.Value is set.
        ValueChanged(CType(yearUpDown.Value, Integer))

        If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear And AppInfo.CurrentData.CurrentMonth = AppInfo.CurrentData.StartMonth Then

            yearUpDown.Value = AppInfo.CurrentData.StartYear
            monthUpDown.Value = AppInfo.CurrentData.StartMonth
            If Not AppInfo.CurrentData.IsCanUse Then
                infoLabel.Text = "帐套尚未激活！"
            Else
                infoLabel.Text = "激活"
            End If

        Else
            ' January wraps to the previous year: current month 1 gives month 12 of the year
            ' before, while current month 5 gives month 4 of the same year.
            If AppInfo.CurrentData.CurrentMonth = 1 Then
                yearUpDown.Value = AppInfo.CurrentData.CurrentYear - 1
                monthUpDown.Value = 12
            Else
                yearUpDown.Value = AppInfo.CurrentData.CurrentYear
                monthUpDown.Value = AppInfo.CurrentData.CurrentMonth - 1
            End If

            infoLabel.Text = "###数据库中多了" & CStr(yearUpDown.Value) & "年" & CStr(monthUpDown.Value) & "月的版本"
        End If
    End Sub

    Private Sub yearUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles yearUpDown.ValueChanged
        ValueChanged(CType(yearUpDown.Value, Integer))
    End Sub

    Private Sub monthUpDown_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles monthUpDown.ValueChanged
        ValueChanged(CType(yearUpDown.Value, Integer), CType(monthUpDown.Value, Integer))
    End Sub

    ''' <summary>
    ''' infoLabel shows the activation status only when the pick is the start period and the current
    ''' month equals the start month. Any other pick is reported as an extra version of that year
    ''' and month.
    ''' </summary>
    Private Sub ValueChanged(ByVal year As Integer, ByVal month As Integer)
        If year = AppInfo.CurrentData.StartYear AndAlso _
 month = AppInfo.CurrentData.StartMonth AndAlso AppInfo.CurrentData.CurrentMonth = AppInfo.CurrentData.StartMonth Then

            If Not AppInfo.CurrentData.IsCanUse Then
                infoLabel.Text = "帐套尚未激活！"
            Else
                infoLabel.Text = "激活"
            End If
        Else
            infoLabel.Text = "###数据库中多了" & CStr(year) & "年" & CStr(month) & "月的版本"
        End If
    End Sub

    ''' <summary>
    ''' Sets the month range for the given year. Start year: StartMonth to 12, or up to CurrentMonth
    ''' − 1 when it is also the current year. Current year: 1 to CurrentMonth − 1. Other years: 1 to
    ''' 12. The start year is tested first, so it wins when both years match.
    ''' </summary>
    Private Sub ValueChanged(ByVal year As Integer)
        Select Case year
            Case AppInfo.CurrentData.StartYear
                monthUpDown.Minimum = AppInfo.CurrentData.StartMonth
                monthUpDown.Maximum = 12
                If year = AppInfo.CurrentData.CurrentYear Then
                    ' Math.Max keeps Maximum from dropping below Minimum: start month 3 with
                    ' current month 7 gives 3 to 6, and current month 3 gives max(2, 3), so only
                    ' 3.
                    monthUpDown.Maximum = Math.Max(CDec(AppInfo.CurrentData.CurrentMonth - 1), monthUpDown.Minimum)
                End If
            Case CInt(AppInfo.CurrentData.CurrentYear)
                monthUpDown.Minimum = 1
                ' Current month 1 would give a maximum of 0, so Math.Max lifts it to 1 and only
                ' January stays selectable.
                monthUpDown.Maximum = Math.Max(CDec(AppInfo.CurrentData.CurrentMonth - 1), monthUpDown.Minimum)
            Case Else
                monthUpDown.Minimum = 1
                monthUpDown.Maximum = 12
        End Select
    End Sub
End Class
