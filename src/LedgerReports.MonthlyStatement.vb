Partial Module LedgerReports


    Public Function BuildStatement(ByVal record As StringJoiner.DataRecord, ByVal year As Integer, ByVal month As Integer, ByVal endMonth As Integer, ByVal accountCode As String, ByVal onlyPosted As Boolean, _
                        ByVal detailed As Boolean) As DataTable
        Try

            ' 原生SQL
            Dim prior As AppInfo.PreviousPeriod = New AppInfo.PreviousPeriod(year)
            Dim codeLength As Integer = accountCode.Length
            Dim sqlCode As String = accountCode.Replace("'", "''")
            Dim sql As String
            If onlyPosted = True Then
                If detailed = True Then
                    If Not prior.Month = 12 Then
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145694820) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145684297) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    Else
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145683867) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145684297) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    End If
                Else
                    If Not prior.Month = 12 Then
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145694820) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145685130) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    Else
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145683867) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145685130) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    End If
                End If
            Else
                If detailed = True Then
                    If Not prior.Month = 12 Then
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145694820) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145690223) & (Not onlyPosted) & _
                            ResourceStrings.ect(2145684297) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    Else
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145683867) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145690223) & (Not onlyPosted) & _
                            ResourceStrings.ect(2145684297) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    End If
                Else
                    If Not prior.Month = 12 Then
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145694820) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145685071) & (Not onlyPosted) & _
                            ResourceStrings.ect(2145684297) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    Else
                        sql = ResourceStrings.ect(2145695560) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145695603) & month & ResourceStrings.ect(2145683867) & sqlCode & ResourceStrings.ect(2145695077) & prior.Year & ResourceStrings.ect(2145684158) & prior.Month & ResourceStrings.ect(2145684176) & codeLength & ResourceStrings.ect(2145684086) & _
                            codeLength & ResourceStrings.ect(2145684285) & sqlCode & ResourceStrings.ect(2145684267) & month & ResourceStrings.ect(2145692959) & year & ResourceStrings.ect(2145685071) & (Not onlyPosted) & _
                            ResourceStrings.ect(2145684297) & Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145683652) & _
                            month & ResourceStrings.ect(2145683535)
                    End If
                End If
            End If
            Dim sourceTable As DataTable = QueryTable(sql)
            Dim result As DataTable = New DataTable
            For Each column As DataColumn In sourceTable.Columns
                result.Columns.Add(column.ColumnName, column.DataType)
            Next
            result.Columns(5).DataType = Type.GetType(ResourceStrings.ect(2145760543))
            result.Columns(6).DataType = Type.GetType(ResourceStrings.ect(2145760543))
            result.Columns(8).DataType = Type.GetType(ResourceStrings.ect(2145760543))
            result.Columns(1).DataType = Type.GetType(ResourceStrings.ect(2145749646))

            Dim balance As Decimal

            ' 填充期初
            If sourceTable.Rows.Count = 0 Then
                result.Rows.Add(0, Convert.ToDateTime(year & ResourceStrings.ect(2145768153) & month & ResourceStrings.ect(2145704542)).Date, String.Empty, ResourceStrings.ect(2145702852), accountCode, 0, 0, record.Caption, 0, month, ResourceStrings.ect(2145702713), record.Tag)
            Else
                Dim openingRow As DataRow = result.NewRow
                openingRow(ResourceStrings.ect(2145774839)) = 0
                openingRow(ResourceStrings.ect(2145774178)) = accountCode
                openingRow(ResourceStrings.ect(2145774130)) = sourceTable.Rows(0)(ResourceStrings.ect(2145774130))
                openingRow(ResourceStrings.ect(2145774390)) = sourceTable.Rows(0)(ResourceStrings.ect(2145774390))
                openingRow(ResourceStrings.ect(2145702684)) = sourceTable.Rows(0)(ResourceStrings.ect(2145702684))
                openingRow(ResourceStrings.ect(2145702670)) = sourceTable.Rows(0)(ResourceStrings.ect(2145702670))
                openingRow(ResourceStrings.ect(2145694176)) = sourceTable.Rows(0)(ResourceStrings.ect(2145694176))
                balance = IIf(IsDBNull(openingRow(ResourceStrings.ect(2145694176))), 0, openingRow(ResourceStrings.ect(2145694176)))
                If balance > 0 Then
                    openingRow(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145773893)
                ElseIf balance < 0 Then
                    openingRow(ResourceStrings.ect(2145694176)) = System.Math.Abs(balance)
                    openingRow(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145773866)
                Else
                    openingRow(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145702713)
                    openingRow(ResourceStrings.ect(2145694176)) = 0
                End If
                openingRow(ResourceStrings.ect(2145774702)) = sourceTable.Rows(0)(ResourceStrings.ect(2145774702))
                result.Rows.Add(openingRow)
            End If

            ' 填充明细，同时计算余额
            Dim detailSql As String
            If onlyPosted = True Then
                If detailed = True Then
                    detailSql = ResourceStrings.ect(2145693970) & sqlCode & ResourceStrings.ect(2145695311) & month & ResourceStrings.ect(2145695341) & endMonth & ResourceStrings.ect(2145695631) & year & ResourceStrings.ect(2145695663)
                Else
                    detailSql = ResourceStrings.ect(2145693970) & sqlCode & ResourceStrings.ect(2145695311) & month & ResourceStrings.ect(2145695341) & endMonth & ResourceStrings.ect(2145695631) & year & ResourceStrings.ect(2145695739)
                End If
            Else
                If detailed = True Then
                    detailSql = ResourceStrings.ect(2145693970) & sqlCode & ResourceStrings.ect(2145695311) & month & ResourceStrings.ect(2145695341) & endMonth & ResourceStrings.ect(2145695631) & year & ResourceStrings.ect(2145690223) & (Not onlyPosted) & _
                    ResourceStrings.ect(2145695663)
                Else
                    detailSql = ResourceStrings.ect(2145693970) & sqlCode & ResourceStrings.ect(2145695311) & month & ResourceStrings.ect(2145695341) & endMonth & ResourceStrings.ect(2145695631) & year & ResourceStrings.ect(2145690223) & (Not onlyPosted) & _
                    ResourceStrings.ect(2145695739)
                End If
            End If
            Dim detailTable As DataTable = QueryTable(detailSql)
            If detailTable.Rows.Count > 0 Then
                Dim currentMonth As Integer = month
                Dim lastRow As DataRow = result.Rows(0)
                Dim yearDebit, yearCredit As Decimal
                yearDebit = IIf(IsDBNull(result.Rows(0)(ResourceStrings.ect(2145702684))), 0, result.Rows(0)(ResourceStrings.ect(2145702684)))
                yearCredit = IIf(IsDBNull(result.Rows(0)(ResourceStrings.ect(2145702670))), 0, result.Rows(0)(ResourceStrings.ect(2145702670)))
                Dim monthDebit, monthCredit As Decimal
                Dim newRow As DataRow
                For Each row As Object In detailTable.Rows
                    If currentMonth <> row(ResourceStrings.ect(2145703386)) Then
                        result.Rows.Add(-1, System.DBNull.Value, String.Empty, currentMonth & ResourceStrings.ect(2145703383), accountCode,
                                  monthDebit, monthCredit, lastRow(ResourceStrings.ect(2145699461)), lastRow(ResourceStrings.ect(2145694176)),
                                  lastRow(ResourceStrings.ect(2145703386)), lastRow(ResourceStrings.ect(2145773903)), lastRow(ResourceStrings.ect(2145774702)))
                        result.Rows.Add(-2, System.DBNull.Value, String.Empty, ResourceStrings.ect(2145703360), accountCode,
                                     yearDebit, yearCredit, lastRow(ResourceStrings.ect(2145699461)), lastRow(ResourceStrings.ect(2145694176)),
                                     lastRow(ResourceStrings.ect(2145703386)), lastRow(ResourceStrings.ect(2145773903)), lastRow(ResourceStrings.ect(2145774702)))
                        monthDebit = 0
                        monthCredit = 0
                    End If
                    Dim debit As Decimal = IIf(IsDBNull(row(ResourceStrings.ect(2145702684))), 0, row(ResourceStrings.ect(2145702684)))
                    Dim credit As Decimal = IIf(IsDBNull(row(ResourceStrings.ect(2145702670))), 0, row(ResourceStrings.ect(2145702670)))
                    monthDebit = monthDebit + debit
                    monthCredit = monthCredit + credit
                    yearDebit = yearDebit + debit
                    yearCredit = yearCredit + credit
                    balance = balance + debit - credit
                    If balance > 0 Then
                        row(ResourceStrings.ect(2145694176)) = balance
                        row(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145773893)
                    ElseIf balance < 0 Then
                        row(ResourceStrings.ect(2145694176)) = System.Math.Abs(balance)
                        row(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145773866)
                    Else
                        row(ResourceStrings.ect(2145694176)) = balance
                        row(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145702713)
                    End If
                    newRow = result.NewRow
                    For Each detailColumn As DataColumn In detailTable.Columns
                        newRow(detailColumn.ColumnName) = row(detailColumn.ColumnName)
                    Next
                    newRow(ResourceStrings.ect(2145774178)) = accountCode
                    newRow(ResourceStrings.ect(2145774702)) = lastRow(ResourceStrings.ect(2145774702))
                    result.Rows.Add(newRow)
                    currentMonth = row(ResourceStrings.ect(2145703386))
                    lastRow = newRow
                Next
                result.Rows.Add(-1, System.DBNull.Value, String.Empty, currentMonth & ResourceStrings.ect(2145703383), accountCode,
                            monthDebit, monthCredit, lastRow(ResourceStrings.ect(2145699461)), lastRow(ResourceStrings.ect(2145694176)),
                            lastRow(ResourceStrings.ect(2145703386)), lastRow(ResourceStrings.ect(2145773903)), lastRow(ResourceStrings.ect(2145774702)))
                result.Rows.Add(-2, System.DBNull.Value, String.Empty, ResourceStrings.ect(2145703360), accountCode,
                            yearDebit, yearCredit, lastRow(ResourceStrings.ect(2145699461)), lastRow(ResourceStrings.ect(2145694176)),
                            lastRow(ResourceStrings.ect(2145703386)), lastRow(ResourceStrings.ect(2145773903)), lastRow(ResourceStrings.ect(2145774702)))
            Else
                result.Rows.Add(-1, System.DBNull.Value, String.Empty, month & ResourceStrings.ect(2145703383), accountCode,
                            0, 0, result.Rows(0)(ResourceStrings.ect(2145699461)), result.Rows(0)(ResourceStrings.ect(2145694176)), _
                            result.Rows(0)(ResourceStrings.ect(2145703386)), result.Rows(0)(ResourceStrings.ect(2145773903)), result.Rows(0)(ResourceStrings.ect(2145774702)))
                result.Rows.Add(-2, System.DBNull.Value, String.Empty, ResourceStrings.ect(2145703360), accountCode,
                            result.Rows(0)(ResourceStrings.ect(2145702684)), result.Rows(0)(ResourceStrings.ect(2145702670)),
                            result.Rows(0)(ResourceStrings.ect(2145699461)), result.Rows(0)(ResourceStrings.ect(2145694176)),
                            result.Rows(0)(ResourceStrings.ect(2145703386)), result.Rows(0)(ResourceStrings.ect(2145773903)), result.Rows(0)(ResourceStrings.ect(2145774702)))
            End If
            Return result
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return Nothing
        End Try
    End Function

End Module
