Partial Module LedgerReports
    Public Function BuildStatementTable(ByVal record As StringJoiner.DataRecord, ByVal accountYear As Integer, ByVal accountMonth As Integer, ByVal endMonth As Integer, ByVal accountCode As String, ByVal cumulative As Boolean, ByVal detailed As Boolean) As DataTable
        Try
            Dim period As New AppInfo.PreviousPeriod(accountYear), codeLength As Integer = accountCode.Length, query As String, sqlCode As String = accountCode.Replace("'", "''")
            Dim balance As Decimal
            If cumulative Then
                If detailed Then
                    If period.Month <> 12 Then
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145694820) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145684297) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    Else
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145683867) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145684297) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    End If
                Else
                    If period.Month <> 12 Then
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145694820) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145685130) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    Else
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145683867) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145685130) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    End If
                End If
            Else
                If detailed Then
                    If period.Month <> 12 Then
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145694820) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145690223) & (Not cumulative) & ResourceStrings.GetString(2145684297) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    Else
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145683867) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145690223) & (Not cumulative) & ResourceStrings.GetString(2145684297) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    End If
                Else
                    If period.Month <> 12 Then
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145694820) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145685071) & (Not cumulative) & ResourceStrings.GetString(2145684297) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    Else
                        query = ResourceStrings.GetString(2145695560) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145695603) & accountMonth & ResourceStrings.GetString(2145683867) & sqlCode & ResourceStrings.GetString(2145695077) & period.Year & ResourceStrings.GetString(2145684158) & period.Month & ResourceStrings.GetString(2145684176) & codeLength & ResourceStrings.GetString(2145684086) & codeLength & ResourceStrings.GetString(2145684285) & sqlCode & ResourceStrings.GetString(2145684267) & accountMonth & ResourceStrings.GetString(2145692959) & accountYear & ResourceStrings.GetString(2145685071) & (Not cumulative) & ResourceStrings.GetString(2145684297) & Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145683652) & accountMonth & ResourceStrings.GetString(2145683535)
                    End If
                End If
            End If
            Dim source As DataTable = QueryTable(query), result As New DataTable
            For Each column As DataColumn In source.Columns
                result.Columns.Add(column.ColumnName, column.DataType)
            Next
            result.Columns.Item(ResourceStrings.GetString(2145702684)).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            result.Columns.Item(ResourceStrings.GetString(2145702670)).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            result.Columns.Item(ResourceStrings.GetString(2145694176)).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            result.Columns.Item(ResourceStrings.GetString(2145774130)).DataType = Type.GetType(ResourceStrings.GetString(2145749646))
            If source.Rows.Count = 0 Then
                result.Rows.Add(0, Convert.ToDateTime(accountYear & ResourceStrings.GetString(2145768153) & accountMonth & ResourceStrings.GetString(2145704542)).Date, String.Empty, ResourceStrings.GetString(2145702852), accountCode, 0, 0, record.Caption, 0, accountMonth, ResourceStrings.GetString(2145702713), record.Tag)
            Else
                Dim openingRow As DataRow = result.NewRow
                openingRow.Item(ResourceStrings.GetString(2145774839)) = 0
                openingRow.Item(ResourceStrings.GetString(2145774178)) = accountCode
                openingRow.Item(ResourceStrings.GetString(2145774130)) = source.Rows(0).Item(ResourceStrings.GetString(2145774130))
                openingRow.Item(ResourceStrings.GetString(2145774390)) = source.Rows(0).Item(ResourceStrings.GetString(2145774390))
                openingRow.Item(ResourceStrings.GetString(2145702684)) = source.Rows(0).Item(ResourceStrings.GetString(2145702684))
                openingRow.Item(ResourceStrings.GetString(2145702670)) = source.Rows(0).Item(ResourceStrings.GetString(2145702670))
                openingRow.Item(ResourceStrings.GetString(2145694176)) = source.Rows(0).Item(ResourceStrings.GetString(2145694176))
                balance = IIf(IsDBNull(openingRow.Item(ResourceStrings.GetString(2145694176))), 0, openingRow.Item(ResourceStrings.GetString(2145694176)))
                Select Case balance
                    Case Is > 0
                        openingRow.Item(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145773893)
                    Case Is < 0
                        openingRow.Item(ResourceStrings.GetString(2145694176)) = Math.Abs(balance)
                        openingRow.Item(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145773866)
                    Case Is = 0
                        openingRow.Item(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145702713)
                        openingRow.Item(ResourceStrings.GetString(2145694176)) = 0
                End Select
                openingRow.Item(ResourceStrings.GetString(2145774702)) = source.Rows(0).Item(ResourceStrings.GetString(2145774702))
                result.Rows.Add(openingRow)
            End If
            Dim entriesQuery As String
            If cumulative Then
                entriesQuery = ResourceStrings.GetString(2145693970) & sqlCode & ResourceStrings.GetString(2145695311) & accountMonth & ResourceStrings.GetString(2145695341) & endMonth & ResourceStrings.GetString(2145695631) & accountYear & ResourceStrings.GetString(2145695663)
            Else
                entriesQuery = ResourceStrings.GetString(2145693970) & sqlCode & ResourceStrings.GetString(2145695311) & accountMonth & ResourceStrings.GetString(2145695341) & endMonth & ResourceStrings.GetString(2145695631) & accountYear & ResourceStrings.GetString(2145690223) & (Not cumulative) & ResourceStrings.GetString(2145695663)
            End If
            Dim entries As DataTable = QueryTable(entriesQuery)
            If entries.Rows.Count > 0 Then
                Dim currentMonth As Integer = accountMonth, currentDate As Date = CDate(entries.Rows(0).Item(ResourceStrings.GetString(2145774130))), previousRow As DataRow = result.Rows(0)
                Dim totalDebit As Decimal = IIf(IsDBNull(result.Rows(0).Item(ResourceStrings.GetString(2145702684))), 0, result.Rows(0).Item(ResourceStrings.GetString(2145702684))), totalCredit As Decimal = IIf(IsDBNull(result.Rows(0).Item(ResourceStrings.GetString(2145702670))), 0, result.Rows(0).Item(ResourceStrings.GetString(2145702670)))
                Dim dayDebit, dayCredit, monthDebit, monthCredit As Decimal
                For Each entry As Object In entries.Rows
                    If currentDate <> CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145774130)) Then
                        result.Rows.Add(-3, DBNull.Value, String.Empty, currentDate.Day & ResourceStrings.GetString(2145686060), accountCode, dayDebit, dayCredit, previousRow.Item(ResourceStrings.GetString(2145699461)), previousRow.Item(ResourceStrings.GetString(2145694176)), previousRow.Item(ResourceStrings.GetString(2145703386)), previousRow.Item(ResourceStrings.GetString(2145773903)), previousRow.Item(ResourceStrings.GetString(2145774702)))
                        dayDebit = 0 : dayCredit = 0
                    End If
                    If currentMonth <> CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145703386)) Then
                        result.Rows.Add(-1, DBNull.Value, String.Empty, currentMonth & ResourceStrings.GetString(2145703383), accountCode, monthDebit, monthCredit, previousRow.Item(ResourceStrings.GetString(2145699461)), previousRow.Item(ResourceStrings.GetString(2145694176)), previousRow.Item(ResourceStrings.GetString(2145703386)), previousRow.Item(ResourceStrings.GetString(2145773903)), previousRow.Item(ResourceStrings.GetString(2145774702)))
                        result.Rows.Add(-2, DBNull.Value, String.Empty, ResourceStrings.GetString(2145703360), accountCode, totalDebit, totalCredit, previousRow.Item(ResourceStrings.GetString(2145699461)), previousRow.Item(ResourceStrings.GetString(2145694176)), previousRow.Item(ResourceStrings.GetString(2145703386)), previousRow.Item(ResourceStrings.GetString(2145773903)), previousRow.Item(ResourceStrings.GetString(2145774702)))
                        monthDebit = 0 : monthCredit = 0
                    End If
                    Dim debit As Decimal = IIf(IsDBNull(CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145702684))), 0, CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145702684)))
                    Dim credit As Decimal = IIf(IsDBNull(CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145702670))), 0, CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145702670)))
                    dayDebit += debit : dayCredit += credit : monthDebit += debit : monthCredit += credit : totalDebit += debit : totalCredit += credit
                    balance = balance + debit - credit
                    Select Case balance
                        Case Is > 0
                            CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Let, ResourceStrings.GetString(2145694176), balance)
                            CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Let, ResourceStrings.GetString(2145773903), ResourceStrings.GetString(2145773893))
                        Case Is < 0
                            CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Let, ResourceStrings.GetString(2145694176), Math.Abs(balance))
                            CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Let, ResourceStrings.GetString(2145773903), ResourceStrings.GetString(2145773866))
                        Case Is = 0
                            CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Let, ResourceStrings.GetString(2145694176), balance)
                            CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Let, ResourceStrings.GetString(2145773903), ResourceStrings.GetString(2145702713))
                    End Select
                    Dim newRow As DataRow = result.NewRow
                    For Each column As DataColumn In entries.Columns
                        newRow.Item(column.ColumnName) = CallByName(entry, ResourceStrings.GetString(2145695581), CallType.Get, column.ColumnName)
                    Next
                    newRow.Item(ResourceStrings.GetString(2145774178)) = accountCode
                    newRow.Item(ResourceStrings.GetString(2145774702)) = previousRow.Item(ResourceStrings.GetString(2145774702))
                    result.Rows.Add(newRow)
                    currentMonth = CInt(CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145703386)))
                    currentDate = CDate(CallByName(entry, ResourceStrings.GetString(2145775266), CallType.Get, ResourceStrings.GetString(2145774130)))
                    previousRow = newRow
                Next
                result.Rows.Add(-3, DBNull.Value, String.Empty, currentDate.Day & ResourceStrings.GetString(2145686060), accountCode, dayDebit, dayCredit, previousRow.Item(ResourceStrings.GetString(2145699461)), previousRow.Item(ResourceStrings.GetString(2145694176)), previousRow.Item(ResourceStrings.GetString(2145703386)), previousRow.Item(ResourceStrings.GetString(2145773903)), previousRow.Item(ResourceStrings.GetString(2145774702)))
                result.Rows.Add(-1, DBNull.Value, String.Empty, currentMonth & ResourceStrings.GetString(2145703383), accountCode, monthDebit, monthCredit, previousRow.Item(ResourceStrings.GetString(2145699461)), previousRow.Item(ResourceStrings.GetString(2145694176)), previousRow.Item(ResourceStrings.GetString(2145703386)), previousRow.Item(ResourceStrings.GetString(2145773903)), previousRow.Item(ResourceStrings.GetString(2145774702)))
                result.Rows.Add(-2, DBNull.Value, String.Empty, ResourceStrings.GetString(2145703360), accountCode, totalDebit, totalCredit, previousRow.Item(ResourceStrings.GetString(2145699461)), previousRow.Item(ResourceStrings.GetString(2145694176)), previousRow.Item(ResourceStrings.GetString(2145703386)), previousRow.Item(ResourceStrings.GetString(2145773903)), previousRow.Item(ResourceStrings.GetString(2145774702)))
            Else
                result.Rows.Add(-1, DBNull.Value, String.Empty, accountMonth & ResourceStrings.GetString(2145703383), accountCode, 0, 0, result.Rows(0).Item(ResourceStrings.GetString(2145699461)), result.Rows(0).Item(ResourceStrings.GetString(2145694176)), result.Rows(0).Item(ResourceStrings.GetString(2145703386)), result.Rows(0).Item(ResourceStrings.GetString(2145773903)), result.Rows(0).Item(ResourceStrings.GetString(2145774702)))
                result.Rows.Add(-2, DBNull.Value, String.Empty, ResourceStrings.GetString(2145703360), accountCode, result.Rows(0).Item(ResourceStrings.GetString(2145702684)), result.Rows(0).Item(ResourceStrings.GetString(2145702670)), result.Rows(0).Item(ResourceStrings.GetString(2145699461)), result.Rows(0).Item(ResourceStrings.GetString(2145694176)), result.Rows(0).Item(ResourceStrings.GetString(2145703386)), result.Rows(0).Item(ResourceStrings.GetString(2145773903)), result.Rows(0).Item(ResourceStrings.GetString(2145774702)))
            End If
            Return result
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle) : Return Nothing
        End Try
    End Function
End Module
