' Loads per-account balance rows for one unit and accounting month, rewrites each signed balance
' as a non-negative amount plus a side marker ("d" positive, "k" negative, "n" zero), then folds
' all rows of each account into that account's first row. The two public builders differ only in
' source table and sort column; both run the same per-row normalization and then call
' AccumulateBalances once per distinct Счет value. AccumulateBalances relies on the markers
' written by that normalization to turn stored absolute amounts back into signed sums, so the
' normalization pass has to finish first. Previous-period month and year come from
' AppInfo.PreviousPeriod for the same unit.
Partial Module LedgerReports

    ''' <summary>
    ''' Reads rows from Валюта ordered by Счет, filtered by unit, accounting month and year, with
    ''' НомерДока matched against the previous period's month; the four query variants differ only
    ''' in the ГодУчёта and ОстПроц conditions.
    ''' </summary>
    Public Function BuildLedgerTable(ByVal unitId As Integer, ByVal accountingMonth As Integer, ByVal accountingYear As Integer, ByVal balanceFlag As Boolean) As DataTable
        Dim period As New AppInfo.PreviousPeriod(unitId)
        Dim sql As String
        If balanceFlag = True Then
            ' Outside December the previous period's year is also matched against ГодУчёта
            ' alongside accountingYear; when the previous month is 12 that condition is left out
            ' and only accountingYear restricts the year.
            If Not period.Month = 12 Then
                sql = "Select * from Валюта k where НомерДока=" & period.Month & " and ГодУчёта=" & period.Year & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " ORDER BY Счет;"
            Else
                sql = "Select * from Валюта k where НомерДока=" & period.Month & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " ORDER BY Счет;"
            End If
        Else
            If Not period.Month = 12 Then
                ' Not balanceFlag is True in this branch, and the Boolean is concatenated as text,
                ' so the filter reads ОстПроц=True.
                sql = "Select * from Валюта k where НомерДока=" & period.Month & " and ГодУчёта=" & period.Year & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " ORDER BY Счет;"
            Else
                sql = "Select * from Валюта k where НомерДока=" & period.Month & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " ORDER BY Счет;"
            End If
        End If
        Dim table As DataTable
        ' The rest of the method edits the returned DataTable in memory, first row by row and then
        ' per account.
        table = QueryTable(sql)
        For Each row As DataRow In table.Rows
            ' Null amounts count as 0, so a row with no stored balance ends up with marker n and
            ' amount 0 rather than staying null.
            Dim openingDebit As Decimal = IIf(IsDBNull(row.Item("ОстДт")), 0, row.Item("ОстДт"))
            Dim openingCredit As Decimal = IIf(IsDBNull(row.Item("ОстКт")), 0, row.Item("ОстКт"))
            Dim turnoverDebit As Decimal = IIf(IsDBNull(row.Item("ОбДт")), 0, row.Item("ОбДт"))
            Dim turnoverCredit As Decimal = IIf(IsDBNull(row.Item("ОбКт")), 0, row.Item("ОбКт"))
            ' The closing total uses the opening credit amount plus debit turnover minus credit
            ' turnover; for example ОстКт 100, ОбДт 30, ОбКт 50 gives 80, marker d, ОстИтог 80,
            ' while ОбКт 150 gives -20, marker k, ОстИтог 20.
            Dim total As Decimal = (openingCredit + turnoverDebit) - turnoverCredit
            ' Each of the three Select blocks covers positive, negative and zero, so every row
            ' leaves this loop with all three markers set and all three amounts non-negative; a
            ' debit of -40 is stored as 40 with marker k.
            Select Case (openingDebit)
                Case Is > 0
                    row.Item("ПризнакОтроженияДт") = "d"
                    row.Item("ОстДт") = openingDebit
                Case Is < 0
                    row.Item("ПризнакОтроженияДт") = "k"
                    row.Item("ОстДт") = Math.Abs(openingDebit)
                Case 0
                    row.Item("ОстДт") = openingDebit
                    row.Item("ПризнакОтроженияДт") = "n"
            End Select
            Select Case (openingCredit)
                Case Is > 0
                    row.Item("ПризнакОтроженияКт") = "d"
                    row.Item("ОстКт") = openingCredit
                Case Is < 0
                    row.Item("ПризнакОтроженияКт") = "k"
                    row.Item("ОстКт") = Math.Abs(openingCredit)
                Case 0
                    row.Item("ОстКт") = openingCredit
                    row.Item("ПризнакОтроженияКт") = "n"
            End Select
            Select Case (total)
                Case Is > 0
                    row.Item("ПризнакОтроженияИтог") = "d"
                    row.Item("ОстИтог") = total
                Case Is < 0
                    row.Item("ПризнакОтроженияИтог") = "k"
                    row.Item("ОстИтог") = Math.Abs(total)
                Case 0
                    row.Item("ОстИтог") = total
                    row.Item("ПризнакОтроженияИтог") = "n"
            End Select
        Next
        ' Roll-up reads the markers and absolute amounts written above, so every row must
        ' be normalized before AccumulateBalances runs, and each account is rolled up once.
        Dim rolledUp As New HashSet(Of String)
        For Each row As DataRow In table.Rows
            ' Rows with a null Счет are skipped and keep only their normalized values; HashSet.Add
            ' returns False for an account already seen, which is what limits the call to one per
            ' account.
            If Not IsDBNull(row.Item("Счет")) AndAlso rolledUp.Add(row.Item("Счет")) Then
                AccumulateBalances(row.Item("Счет"), table)
            End If
        Next
        Return table
    End Function

    ''' <summary>
    ''' Same pipeline as BuildLedgerTable but reading Счета ordered by НомСчета; the roll-up below
    ''' still groups by the Счет column, so rows of this table need that column too.
    ''' </summary>
    Public Function BuildLedgerSummaryTable(ByVal unitId As Integer, ByVal accountingMonth As Integer, ByVal accountingYear As Integer, ByVal balanceFlag As Boolean) As DataTable
        Dim period As New AppInfo.PreviousPeriod(unitId)
        Dim sql As String
        If balanceFlag = True Then
            If Not period.Month = 12 Then
                sql = "Select * from Счета l where НомерДока=" & period.Month & " and ГодУчёта=" & period.Year & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " ORDER BY НомСчета;"
            Else
                sql = "Select * from Счета l where НомерДока=" & period.Month & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " ORDER BY НомСчета;"
            End If
        Else
            If Not period.Month = 12 Then
                sql = "Select * from Счета l where НомерДока=" & period.Month & " and ГодУчёта=" & period.Year & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " ORDER BY НомСчета;"
            Else
                sql = "Select * from Счета l where НомерДока=" & period.Month & " and  МесяцУчёта=" & accountingMonth & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " and  МесяцУчёта=" & accountingMonth & " and ГодУчёта=" & accountingYear & " and КодПодразделения=" & unitId & " and ОстПроц=" & (Not balanceFlag) & " ORDER BY НомСчета;"
            End If
        End If
        Dim table As DataTable
        table = QueryTable(sql)
        For Each row As DataRow In table.Rows
            Dim openingDebit As Decimal = IIf(IsDBNull(row.Item("ОстДт")), 0, row.Item("ОстДт"))
            Dim openingCredit As Decimal = IIf(IsDBNull(row.Item("ОстКт")), 0, row.Item("ОстКт"))
            Dim turnoverDebit As Decimal = IIf(IsDBNull(row.Item("ОбДт")), 0, row.Item("ОбДт"))
            Dim turnoverCredit As Decimal = IIf(IsDBNull(row.Item("ОбКт")), 0, row.Item("ОбКт"))
            Dim total As Decimal = (openingCredit + turnoverDebit) - turnoverCredit
            Select Case (openingDebit)
                Case Is > 0
                    row.Item("ПризнакОтроженияДт") = "d"
                    row.Item("ОстДт") = openingDebit
                Case Is < 0
                    row.Item("ПризнакОтроженияДт") = "k"
                    row.Item("ОстДт") = Math.Abs(openingDebit)
                Case 0
                    row.Item("ОстДт") = openingDebit
                    row.Item("ПризнакОтроженияДт") = "n"
            End Select
            Select Case (openingCredit)
                Case Is > 0
                    row.Item("ПризнакОтроженияКт") = "d"
                    row.Item("ОстКт") = openingCredit
                Case Is < 0
                    row.Item("ПризнакОтроженияКт") = "k"
                    row.Item("ОстКт") = Math.Abs(openingCredit)
                Case 0
                    row.Item("ОстКт") = openingCredit
                    row.Item("ПризнакОтроженияКт") = "n"
            End Select
            Select Case (total)
                Case Is > 0
                    row.Item("ПризнакОтроженияИтог") = "d"
                    row.Item("ОстИтог") = total
                Case Is < 0
                    row.Item("ПризнакОтроженияИтог") = "k"
                    row.Item("ОстИтог") = Math.Abs(total)
                Case 0
                    row.Item("ОстИтог") = total
                    row.Item("ПризнакОтроженияИтог") = "n"
            End Select
        Next
        ' One AccumulateBalances call per account matters here as well, because that call
        ' overwrites the first row with sums that a second call would count again.
        Dim rolledUp As New HashSet(Of String)
        For Each row As DataRow In table.Rows
            If Not IsDBNull(row.Item("Счет")) AndAlso rolledUp.Add(row.Item("Счет")) Then
                AccumulateBalances(row.Item("Счет"), table)
            End If
        Next
        Return table
    End Function

    ''' <summary>
    ''' Sums every row whose Счет equals account and writes the results into the first such row in
    ''' table order; the other rows of the account keep their own values. Signed balances are
    ''' rebuilt from the markers: amounts marked d are added, amounts marked k or n are subtracted,
    ''' and n amounts are 0.
    ''' </summary>
    Private Sub AccumulateBalances(ByVal account As String, ByRef table As DataTable)
        Dim debitBalance, debitPositive, debitNegative, creditPositive, creditNegative, turnoverDebit, turnoverCredit, currencyDebit, currencyCredit As Decimal
        For Each row As DataRow In table.Rows
            If Not IsDBNull(row.Item("Счет")) AndAlso row.Item("Счет") = account Then
                Dim debitAmount As Decimal = IIf(IsDBNull(row.Item("ОстДт")), 0, row.Item("ОстДт"))
                ' Example: rows with ОстДт 50 marked d and 20 marked k give debitPositive 50 and
                ' debitNegative 20, so the account debit balance is 30 with marker d.
                If (row.Item("ПризнакОтроженияДт") = "d") Then
                    debitPositive += debitAmount
                Else
                    debitNegative += debitAmount
                End If
                Dim creditAmount As Decimal = IIf(IsDBNull(row.Item("ОстКт")), 0, row.Item("ОстКт"))
                If (row.Item("ПризнакОтроженияКт") = "d") Then
                    creditPositive += creditAmount
                Else
                    creditNegative += creditAmount
                End If
                ' Turnover and currency-turnover columns are summed as stored, with no markers
                ' involved, since the normalization pass never rewrites them.
                turnoverDebit += IIf(IsDBNull(row.Item("ОбДт")), 0, row.Item("ОбДт"))
                turnoverCredit += IIf(IsDBNull(row.Item("ОбКт")), 0, row.Item("ОбКт"))
                currencyDebit += IIf(IsDBNull(row.Item("ОборотВалДт")), 0, row.Item("ОборотВалДт"))
                currencyCredit += IIf(IsDBNull(row.Item("ОборотВалКт")), 0, row.Item("ОборотВалКт"))
            End If
        Next
        debitBalance = debitPositive - debitNegative
        Dim creditBalance As Decimal = creditPositive - creditNegative
        ' The account total repeats the per-row formula on the summed values: signed credit
        ' balance plus debit turnover minus credit turnover.
        Dim totalBalance As Decimal = ((creditPositive - creditNegative) + turnoverDebit) - turnoverCredit
        For Each parentRow As DataRow In table.Rows
            ' Lowercase счет still resolves to the Счет column because DataRow lookup by column
            ' name falls back to a case-insensitive match.
            If Not IsDBNull(parentRow.Item("счет")) AndAlso (parentRow.Item("счет") = account) Then
                parentRow.Item("ОбДт") = turnoverDebit
                parentRow.Item("ОбКт") = turnoverCredit
                parentRow.Item("ОборотВалДт") = currencyDebit
                parentRow.Item("ОборотВалКт") = currencyCredit
                Dim debitValue As Decimal = debitBalance
                ' The summed balances go back through the same sign-to-marker rule as the per-row
                ' pass, so the aggregate row keeps the non-negative amount and marker layout the
                ' other rows have.
                Select Case (debitValue)
                    Case Is > 0
                        parentRow.Item("ПризнакОтроженияДт") = "d"
                        parentRow.Item("ОстДт") = debitBalance
                    Case Is < 0
                        parentRow.Item("ПризнакОтроженияДт") = "k"
                        parentRow.Item("ОстДт") = Math.Abs(debitBalance)
                    Case 0
                        parentRow.Item("ПризнакОтроженияДт") = "n"
                        parentRow.Item("ОстДт") = debitBalance
                End Select
                Dim creditValue As Decimal = creditBalance
                Select Case (creditValue)
                    Case Is > 0
                        parentRow.Item("ПризнакОтроженияКт") = "d"
                        parentRow.Item("ОстКт") = creditBalance
                    Case Is < 0
                        parentRow.Item("ПризнакОтроженияКт") = "k"
                        parentRow.Item("ОстКт") = Math.Abs(creditBalance)
                    Case 0
                        parentRow.Item("ПризнакОтроженияКт") = "n"
                        parentRow.Item("ОстКт") = creditBalance
                End Select
                Dim totalValue As Decimal = totalBalance
                Select Case (totalValue)
                    Case Is > 0
                        parentRow.Item("ПризнакОтроженияИтог") = "d"
                        parentRow.Item("ОстИтог") = totalBalance
                    Case Is < 0
                        parentRow.Item("ПризнакОтроженияИтог") = "k"
                        parentRow.Item("ОстИтог") = Math.Abs(totalBalance)
                    Case 0
                        parentRow.Item("ОстИтог") = totalBalance
                        parentRow.Item("ПризнакОтроженияИтог") = "n"
                End Select
                ' Stopping after the first match means only one row per account carries the
                ' aggregate, and rows of other accounts are never touched by this call.
                Exit For
            End If
        Next
    End Sub

End Module
