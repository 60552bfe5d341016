' Turns the chosen date option and optional advanced text into a filter string and hands it to
' MainForm2. Focusing either date picker selects the custom-range option, and the Advanced
' checkbox turns the advanced inputs on or off.
Partial Public Class DateFilterForm
    Private Sub AdvancedCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedCheck.CheckedChanged
        AdvancedGroup.Enabled = AdvancedCheck.Checked
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Dim fater As String
        Dim wh As String
        Dim wh2 As String
        ' The options are tested in order, and the first checked one wins. If none of the first
        ' three is checked, the picker dates are used with their time part dropped.
        If AllRadio.Checked = True Then
            fater = ""
        ElseIf SinceRadio.Checked = True Then
            fater = "" & CStr(AppInfo.CurrentData.GetPeriodEnd()) & ""
        ElseIf RecentRadio.Checked = True Then
            fater = "" & CStr(AppInfo.CurrentData.GetPeriodStart()) & "" & CStr(AppInfo.CurrentData.GetPeriodEnd()) & ""
        Else
            fater = "" & CStr(FromPicker.Value.Date) & "" & CStr(ToPicker.Value.Date) & ""
        End If
        wh2 = String.Empty
        wh = String.Empty
        ' Only the first non-empty box is used. Doubling single quotes keeps the text inside the
        ' SQL literal, so O'Neil becomes O''Neil.
        If AdvancedCheck.Checked = True Then
            If NameTextBox.Text.Trim.Length > 0 Then
                ' A name match replaces fater entirely, so the date condition is dropped.
                fater = "单号 like '" & NameTextBox.Text.Trim.Replace("'", "''") & "'"
            ElseIf MatchTextBox.Text.Trim.Length > 0 Then
                wh = "(单号 in (SELECT distinct 单号 from 项目 where 名称 like '" & MatchTextBox.Text.Trim.Replace("'", "''") & "')or 单号 in (select 单号 from 销售 where 名称 like '" & MatchTextBox.Text.Trim.Replace("'", "''") & "'))"
            ElseIf FilterTextBox.Text.Trim.Length > 0 Then
                wh2 = "(单号 in (SELECT distinct 单号 from 仓库 where 名称 like '" & FilterTextBox.Text.Trim.Replace("'", "''") & "') )"
            End If
        End If

        ' Because of the ElseIf chain above, at most one of wh and wh2 can be non-empty.
        If wh2.Length > 0 Then
            fater = fater & " and " & wh2
        ElseIf wh.Length > 0 Then
            fater = fater & " and " & wh
        End If
        Dim mysearch As String = "(" & fater & ")"


        ' An already visible MainForm2 is reused rather than shown again.
        If Not My.Forms.MainForm2.Visible Then
            LedgerReports.ShowChildForm(My.Forms.MainForm2, My.Forms.MainForm7, FormWindowState.Maximized)
        End If
        My.Forms.MainForm2.ProjectCode = fater
        My.Forms.MainForm2.LoadDataFile(mysearch)
        My.Forms.MainForm2.ValidationEnabled = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Selecting this option makes OkButton_Click fall through to the picker branch.
    ''' </summary>
    Private Sub DatePicker_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromPicker.Enter, ToPicker.Enter
        CustomRangeRadio.Checked = True
    End Sub

End Class
