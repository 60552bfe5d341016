' Clears and rebuilds the balance rows in 金额表 for the year and month chosen on the form. The OK
' handler first runs checkBalance for type codes 6 and 7 and stops if either finds a row with a
' matching code. It then asks before deleting the period's rows up to the closing date and calls
' modifiedBalance. modifiedBalance marks every loaded row of the period deleted, appends rows
' built by LedgerReports.BuildLedgerTable, and saves through the commands of accountsTableAdapter.
Imports System.Data.OleDb

Public NotInheritable Class PeriodDeleteForm
    Structure PeriodCheckResult
        Dim _canProceed As Boolean
        Dim _reason As String
    End Structure

    '检查大量建立余额记录，指定期号和年月。通过检查，返回真值和一个空字符串。未通过则返回假值和一个被放入引号的期号。
    '检查是检查两次，第一次是普通账，检查是否要生成的余额信息已存在了，第二次是特殊账，检查是否已存在主账务退化的余额信息了。两次如失败，说明已有余额信息不可建立。
    Private Function checkBalance(ByVal code As Integer) As PeriodCheckResult
        Dim SQL1 As String, dt As DataTable, newbalancecode As String = String.Empty
        ' The filter is built by joining the picker values into the SQL text, so only rows of this
        ' month, year and type code are read.
        SQL1 = "SELECT * FROM 金额表 where " & "period = " & monthPicker.Value & " and periodYear = " & yearPicker.Value & " and TypeCode = " & code
        dt = LedgerReports.QueryTable(SQL1)
        If code = 6 Then
            ' The month is padded to two digits and followed by 00 inside single quotes, so month
            ' 3 gives the year, then 03, then 00, all quoted.
            newbalancecode = "'" & yearPicker.Value & monthPicker.Value.ToString.PadLeft(2, "0"c) & "00'"
        Else
            newbalancecode = "'" & yearPicker.Value & monthPicker.Value.ToString.PadLeft(2, "0"c) & "00'"
        End If

        '此为检查是否有余额记录的循环，只要有一条存在就说明有记录存在，不能建账。
        For Each dr As DataRow In dt.Rows
            '不得重复建置，否则不同期号的数据会有重复平衡，没有价值。
            newbalancecode = RowPainter.AdjustCode(newbalancecode)
            ' The first row whose Code matches the adjusted code stops the check. An empty
            ' result skips the loop and passes.
            If newbalancecode = dr.Item("Code") Then

                MsgBox("已存在[" & LedgerReports.FormatCode(newbalancecode, False) & "]余额，不能倒也。", vbInformation, AppInfo.AppTitle)
                Return New PeriodCheckResult With {._canProceed = False, ._reason = newbalancecode}
            End If
        Next
        Return New PeriodCheckResult With {._canProceed = True, ._reason = String.Empty}
    End Function

    Private Sub okButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles okButton.Click
        '先检查有没有“明确的”已计算的余额记录也就是账务，普通账
        Dim result = checkBalance(6)
        ' Type 6 is checked before type 7, and each failing check has already shown its own
        ' message, so type 7 is not checked when type 6 fails.
        If Not result._canProceed Then Exit Sub
        '再检查有没有“明确的”已计算的余额记录也就是账务，特殊账
        result = checkBalance(7)
        If Not result._canProceed Then Exit Sub
        '检查完毕，可以继续做事。

        Dim SQL1 As String, dt As DataTable, counter As Long

        '如果已存在其他数据，那么要先询问是否将其删除。
        SQL1 = "SELECT * FROM 金额表 where " & "period = " & monthPicker.Value & " and periodYear = " & yearPicker.Value
        dt = LedgerReports.QueryTable(SQL1)
        ' AndAlso shows the question only when rows exist; answering No leaves the table
        ' untouched.
        If dt.Rows.Count > 0 AndAlso MsgBox("已存在其余额信息数据" & dt.Rows.Count & "条，是否一并删除？", vbYesNo Or vbInformation, AppInfo.AppTitle) = vbNo Then
            Exit Sub
        End If

        ' Only rows with codedate up to the closing date are removed here, and counter holds only
        ' this delete's count, which the final message reports.
        SQL1 = "DELETE * FROM 金额表 where codedate <= " & AppInfo.CurrentData.ClosingDate & " and period = " & monthPicker.Value & " and periodYear = " & yearPicker.Value
        counter = LedgerReports.ExecuteNonQuery(SQL1)

        '作右边的余额试算表。
        modifiedBalance()

        MsgBox("完成取整金额数据" & counter & "个。", MsgBoxStyle.Information, AppInfo.AppTitle)
        Me.Close()
    End Sub

    Private Sub cancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cancelButton.Click
        Me.Close()
    End Sub

    Private Sub BalanceForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Me.yearPicker.Maximum = AppInfo.BaseYear
            ' Minimum is never above StartYear, so assigning StartYear cannot fall below it; if
            ' StartYear exceeds BaseYear, setting Value throws and the catch closes the form.
            Me.yearPicker.Minimum = Math.Min(AppInfo.CurrentData.StartYear, AppInfo.BaseYear)
            Me.yearPicker.Value = AppInfo.CurrentData.StartYear

            Me.monthPicker.Minimum = AppInfo.CurrentData.StartMonth
            Me.monthPicker.Value = AppInfo.CurrentData.StartMonth

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, AppInfo.AppTitle)
            '发生错误，说明内容有错，那就该中止程序了。
            Me.Close()
        End Try
    End Sub

    Private Sub yearPicker_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles yearPicker.ValueChanged
        ' Any month is allowed after the start year; in the start year or earlier the start month
        ' is the lowest choice.
        If Me.yearPicker.Value > AppInfo.CurrentData.StartYear Then
            Me.monthPicker.Minimum = 1
        Else
            Me.monthPicker.Minimum = AppInfo.CurrentData.StartMonth
        End If
    End Sub

    Private Sub modifiedBalance()
        '作右边的余额试算表。
        Dim vouchers As DataTable = LedgerReports.BuildLedgerTable(CInt(yearPicker.Value), CInt(monthPicker.Value), CInt(monthPicker.Value), False)

        Using conn As New OleDbConnection(SettingsHelper.GetSettings.accConnectionString)
            Dim ds As New DataSet,
                dt As New DataTable
            Dim da As New OleDbDataAdapter("SELECT * FROM 金额表 where period = " & monthPicker.Value & " and periodYear = " & yearPicker.Value, conn)
            ' AddWithKey loads the primary key into the schema.
            da.MissingSchemaAction = MissingSchemaAction.AddWithKey
            da.MissingMappingAction = MissingMappingAction.Passthrough

            ' The table is added before Fill so Fill loads into this same dt object.
            dt = ds.Tables.Add("金额表")
            da.Fill(ds, "金额表")

            '在删去了上面的记录之后再添加记录，依序。通过上一步骤，已经删除了 金额表 中关于初醒的所有内容。现在加进来。
            For i As Integer = dt.Rows.Count - 1 To 0 Step -1
                With dt.Rows(i)
                    .Delete()
                End With
            Next

            For Each dr1 As DataRow In vouchers.Rows
                Dim vf As DataRow = dt.NewRow

                vf("periodYear") = yearPicker.Value
                vf("period") = monthPicker.Value

                vf("Code") = dr1("Code")

                vf("Title1") = dr1("Title1")

                ' Amount1 is copied as is when Title1 equals Title3; otherwise it is negated with
                ' DBNull read as 0, so 150 becomes -150.
                If dr1("Title1") = dr1("Title3") Then
                    vf("Amount1") = dr1("Amount1")
                Else
                    vf("Amount1") = IIf(IsDBNull(dr1("Amount1")), 0, dr1("Amount1")) * -1
                End If

                vf("Title3") = dr1("Title3")
                vf("Title4") = dr1("Title4")

                vf("title5") = dr1("title5")
                vf("title6") = dr1("title6")

                ' Amount2 follows the same rule, comparing Title5 with Title3.
                If dr1("Title5") = dr1("Title3") Then
                    vf("Amount2") = dr1("Amount2")
                Else
                    vf("Amount2") = IIf(IsDBNull(dr1("Amount2")), 0, dr1("Amount2")) * -1
                End If

                vf("TypeCode") = AppInfo.AppVersion
                dt.Rows.Add(vf)
            Next
            accountsTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
            ' The adapter reuses the update, insert and delete commands of accountsTableAdapter,
            ' whose connection was pointed at the same settings string just above.
            da.UpdateCommand = accountsTableAdapter.EnsureAdapter().UpdateCommand
            da.InsertCommand = accountsTableAdapter.EnsureAdapter().InsertCommand
            da.DeleteCommand = accountsTableAdapter.EnsureAdapter().DeleteCommand
            da.Update(ds, "金额表")
        End Using
    End Sub

End Class
