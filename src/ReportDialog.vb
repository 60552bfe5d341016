' Dialog that either writes a field or clears it for customer records within a month range,
' depending on which radio button is checked. The load handler fills the customer-type list and
' sets the defaults. Two ValueChanged handlers stop each end value from going below its start
' value. The OK handler builds a filter string from the up-down values and the selected type, runs
' it through LedgerReports.ExecuteNonQuery, and reports the affected row count.
Partial Public NotInheritable Class ReportDialog

    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    ''' <summary>
    ''' Me.Close comes after both branches, so any exception shows its message and leaves the dialog
    ''' open for another try.
    ''' </summary>
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Try
            If Me.DefaultRadioButton.Checked Then
                '打印背底
                Dim where As New MasterDetailComponent()
                Dim condition As String
                ' Value 0 is the "全部客户" row seeded on load and adds no compkey clause; the 6 and 7
                ' rows add "compkey=" with that value.
                If SourceComboBox.SelectedValue = 0 Then
                    ' The bounds are built by text concatenation, not arithmetic: MonthUpDown 3
                    ' with EndMonthUpDown 5 gives the text ">=300+5", which the SQL engine
                    ' evaluates.
                    condition = "(year(a.dt)*100+month(a.dt)" + ">=" & MonthUpDown.Value & "00+" & EndMonthUpDown.Value & "and year(a.dt)*100+month(a.dt)<=" & StartDayUpDown.Value & "00+" & EndDayUpDown.Value & ")and(ye" & AppInfo.CurrentData.CurrentYear & ")"
                Else
                    condition = "(year(a.dt)*100+month(a.dt)" + ">=" & MonthUpDown.Value & "00+" & EndMonthUpDown.Value & "and year(a.dt)*100+month(a.dt)<=" & StartDayUpDown.Value & "00+" & EndDayUpDown.Value & ")and(ye" & AppInfo.CurrentData.CurrentYear & " and compkey=" & SourceComboBox.SelectedValue & ")"
                End If
                ' The " where " prefix and the condition are passed to ConfigureCommands before
                ' HeaderSource is read from the same object.
                where.ConfigureCommands(" where " + condition)

                Dim ht As Hashtable = LedgerReports.BuildGroupedSummary(where.HeaderSource())
                ' The "cus" entry's Comment decides whether the per-customer step and its message
                ' run.
                Dim name As String = CType(ht("cus"), AppInfo.AmountRecord).Comment
                Dim where2 As String = String.Empty
                Dim where3 As String = String.Empty
                If Not name Is String.Empty Then
                    where2 = " and name='" + CType(ht("custkey"), AppInfo.AmountRecord).Comment + "'"

                    where3 = "客户：" + CType(ht("custkey"), AppInfo.AmountRecord).Comment + ")"
                    where.ShowRowErrors(where2, ht)
                    ' The reported count is the hashtable's entry count minus two.
                    Dim ss As String = "共打印了明细账" & (ht.Count - 2) & "份。"
                    ' Long names are cut to 120 characters plus "..." so the message box stays
                    ' readable.
                    If name.Length > 120 Then
                        MsgBox(ss + name.Substring(0, 120) + "...", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                    Else
                        MsgBox(ss + (name), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                    End If
                End If
                ' This reuses the same condition as the where clause; where3 stays empty unless
                ' the name branch ran.
                Dim sql As String = "update " + AppInfo.CurrentData.CompanyName + " set ye:02=" + condition + where3
                Dim rdsno As Long = LedgerReports.ExecuteNonQuery(sql)
                MsgBox("更新了" & rdsno & "个客户的背景面。", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                '清除信息
                Dim sql As String
                ' The clear branch applies the same range and type filter as the default branch.
                If SourceComboBox.SelectedValue = 0 Then
                    sql = "update " + " set ye:02='' where (year(a.dt)*100+month(a.dt)" + ">=" & MonthUpDown.Value & "00+" & EndMonthUpDown.Value & "and year(a.dt)*100+month(a.dt)<=" & StartDayUpDown.Value & "00+" & EndDayUpDown.Value & ")and(ye" & AppInfo.CurrentData.CurrentYear & ")"
                Else
                    sql = "update " + " set ye:02='' where (year(a.dt)*100+month(a.dt)" + ">=" & MonthUpDown.Value & "00+" & EndMonthUpDown.Value & "and year(a.dt)*100+month(a.dt)<=" & StartDayUpDown.Value & "00+" & EndDayUpDown.Value & ")and(ye" & AppInfo.CurrentData.CurrentYear & " and compkey=" & SourceComboBox.SelectedValue & ")"
                End If
                Dim rdsno As Long = LedgerReports.ExecuteNonQuery(sql)
                MsgBox("清除了" & rdsno & "个客户的背景面。", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three rows must exist before SelectedValue is set to 0, or the selection has nothing to
    ''' match.
    ''' </summary>
    Private Sub frm_load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Me.LookupDataSet.Tables("table").Rows.Clear()
            Me.LookupDataSet.Tables("table").Rows.Add(New Object() {0, "全部客户"})
            Me.LookupDataSet.Tables("table").Rows.Add(New Object() {6, "固定客户"})
            Me.LookupDataSet.Tables("table").Rows.Add(New Object() {7, "临时客户"})

            Me.StatusLabel.Text = "客户名称：" + AppInfo.CurrentData.CompanyName
            Me.MonthUpDown.Value = AppInfo.CurrentData.CurrentMonth
            Me.DefaultRadioButton.Checked = True
            Me.SourceComboBox.SelectedValue = 0
            ' Minimum is set before Value, so years earlier than the current one cannot be chosen.
            Me.YearUpDown.Minimum = AppInfo.CurrentData.CurrentYear
            Me.YearUpDown.Value = AppInfo.CurrentData.CurrentYear
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Me.Close()
        End Try
    End Sub

    Private Sub txtbmm(ByVal sender As Object, ByVal e As EventArgs) Handles MonthUpDown.ValueChanged
        ' NumericUpDown raises its Value to a new Minimum, so moving the start month up also moves
        ' the end month up.
        Me.EndMonthUpDown.Minimum = Me.MonthUpDown.Value

    End Sub

    Private Sub txtbmm2(ByVal sender As Object, ByVal e As EventArgs) Handles StartDayUpDown.ValueChanged
        ' Same rule for the second pair: EndDayUpDown can never be lower than StartDayUpDown.
        Me.EndDayUpDown.Minimum = Me.StartDayUpDown.Value

    End Sub
End Class
