' Builds a per-account ledger table for one month. The first query fetches the preceding period's
' row and turns it into a seed row with a signed balance. The second query fetches the month's
' detail rows, which are copied in order with a running balance. Subtotal rows marked -3 are
' inserted when the date changes, and rows marked -1 and -2 when a grouping column changes. The
' table is returned to the caller, or Nothing after an error message.
Imports System.Math

Partial Module LedgerReports

    ''' <summary>
    ''' The returned table's first column is a marker: 0 for the seed row, -3, -1 and -2 for
    ''' subtotal rows, and copied source values for detail rows.
    ''' </summary>
    Function BuildAccountLedger(record As StringJoiner.DataRecord, ByVal ledgerYear As Integer, ByVal ledgerMonth As Integer, ByVal period As Integer, ByVal account As String, ByVal includeAll As Boolean) As DataTable
        Try
            Dim StrSQL As String
            Dim GiaTri As Decimal
            Dim D10, M10, DQ, MQ As Decimal
            ' Doubles single quotes so the account can sit inside the quoted SQL literals built
            ' below.
            Dim accountSql As String = Replace(account, "'", "''")
            ' January looks back to the previous year, so year 2024 month 1 queries 2023, while
            ' month 5 of 2024 queries 2024 with month 4.
            If ledgerMonth = 1 Then
                StrSQL = ResourceStrings.ect(2145697040) & Convert.ToDateTime(ledgerYear & ResourceStrings.ect(2145768153) & ledgerMonth & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145697065) & ledgerYear - 1 & ResourceStrings.ect(2145694666) & accountSql & ResourceStrings.ect(2145694471)
            Else
                StrSQL = ResourceStrings.ect(2145697040) & Convert.ToDateTime(ledgerYear & ResourceStrings.ect(2145768153) & ledgerMonth & ResourceStrings.ect(2145704542)).Date & ResourceStrings.ect(2145694519) & ledgerYear & ResourceStrings.ect(2145691710) & ledgerMonth - 1 & ResourceStrings.ect(2145694165) & accountSql & ResourceStrings.ect(2145694471)
            End If
            Dim DtMau = QueryTable(StrSQL)
            ''Bang So Quy nam truoc
            Dim DtOut As New DataTable
            ' Copies the first query's schema so detail rows from the second query can be written
            ' into it by column name.
            For Each col As DataColumn In DtMau.Columns
                DtOut.Columns.Add(col.ColumnName, col.DataType)
            Next
            ' Column types are overridden while the table still has no rows, because changing a
            ' DataType after data is added throws.
            DtOut.Columns(ResourceStrings.ect(2145702684)).DataType = Type.GetType(ResourceStrings.ect(2145760543))
            DtOut.Columns(ResourceStrings.ect(2145702670)).DataType = Type.GetType(ResourceStrings.ect(2145760543))
            DtOut.Columns(ResourceStrings.ect(2145694176)).DataType = Type.GetType(ResourceStrings.ect(2145760543))
            DtOut.Columns(ResourceStrings.ect(2145774130)).DataType = Type.GetType(ResourceStrings.ect(2145749646))
            ''Them dong No dau so
            If DtMau.Rows.Count = 0 Then
                ' With no prior-period row, a zero seed row is added positionally: the date is
                ' built from year and month, and the caption and tag come from the record.
                DtOut.Rows.Add(0, Convert.ToDateTime(ledgerYear & ResourceStrings.ect(2145768153) & ledgerMonth & ResourceStrings.ect(2145704542)).Date, String.Empty, ResourceStrings.ect(2145702852), account, 0, 0, record.Caption, 0, ledgerMonth, ResourceStrings.ect(2145702713), record.Tag)
            Else
                Dim NewRow As DataRow = DtOut.NewRow
                NewRow(ResourceStrings.ect(2145774839)) = 0
                NewRow(ResourceStrings.ect(2145774178)) = account
                NewRow(ResourceStrings.ect(2145774130)) = DtMau.Rows(0)(ResourceStrings.ect(2145774130))
                NewRow(ResourceStrings.ect(2145774390)) = DtMau.Rows(0)(ResourceStrings.ect(2145774390))
                NewRow(ResourceStrings.ect(2145702684)) = DtMau.Rows(0)(ResourceStrings.ect(2145702684))
                NewRow(ResourceStrings.ect(2145702670)) = DtMau.Rows(0)(ResourceStrings.ect(2145702670))
                NewRow(ResourceStrings.ect(2145694176)) = DtMau.Rows(0)(ResourceStrings.ect(2145694176))
                ' A DBNull balance becomes 0, and this value seeds the running balance used in the
                ' detail loop.
                GiaTri = IIf(IsDBNull(NewRow(ResourceStrings.ect(2145694176))), 0, NewRow(ResourceStrings.ect(2145694176)))
                ' Keeps the balance as an absolute amount plus a sign label, so -1500 is stored as
                ' 1500 with the negative label.
                Select Case GiaTri
                    Case Is > 0
                        NewRow(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145773893)
                    Case Is < 0
                        NewRow(ResourceStrings.ect(2145694176)) = Abs(GiaTri)
                        NewRow(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145773866)
                    Case 0
                        NewRow(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145702713)
                        NewRow(ResourceStrings.ect(2145694176)) = 0
                End Select
                NewRow(ResourceStrings.ect(2145774702)) = DtMau.Rows(0)(ResourceStrings.ect(2145774702))
                DtOut.Rows.Add(NewRow)
            End If

            ' Both queries share the same fragments. The second one adds an extra filter with the
            ' flag's text before the closing fragment.
            If includeAll Then
                StrSQL = ResourceStrings.ect(2145693970) & accountSql & ResourceStrings.ect(2145695311) & ledgerMonth & ResourceStrings.ect(2145695341) & period & ResourceStrings.ect(2145695631) & ledgerYear & ResourceStrings.ect(2145695663)
            Else
                StrSQL = ResourceStrings.ect(2145693970) & accountSql & ResourceStrings.ect(2145695311) & ledgerMonth & ResourceStrings.ect(2145695341) & period & ResourceStrings.ect(2145695631) & ledgerYear & ResourceStrings.ect(2145690223) & (Not includeAll) & ResourceStrings.ect(2145695663)
            End If
            ''Open Quy NH to Process
            Dim DtQuyNH As DataTable = QueryTable(StrSQL)
            ' Rows are processed in query order, and subtotals rely on that order grouping equal
            ' dates and equal grouping values together.
            If DtQuyNH.Rows.Count > 0 Then
                ' The grouping value starts at the month. If the first detail row carries a
                ' different value, a -1 row with zeros and a -2 row with the seed totals are
                ' emitted before it.
                Dim TSQ As Integer = ledgerMonth
                Dim ThangGi As Date = DtQuyNH.Rows(0)(ResourceStrings.ect(2145774130))
                ' RowTHD is the last emitted detail row, or the seed row at first, and supplies
                ' the trailing columns of each subtotal row.
                Dim RowTHD As DataRow = DtOut.Rows(0)
                ' The -2 cumulative totals start from the seed row's two amount columns, so they
                ' carry the preceding period forward.
                Dim no_tm As Decimal = IIf(IsDBNull(DtOut.Rows(0)(ResourceStrings.ect(2145702684))), 0, DtOut.Rows(0)(ResourceStrings.ect(2145702684)))
                Dim co_tm As Decimal = IIf(IsDBNull(DtOut.Rows(0)(ResourceStrings.ect(2145702670))), 0, DtOut.Rows(0)(ResourceStrings.ect(2145702670)))
                For Each Row As Object In DtQuyNH.Rows
                    ' The check runs before this row is accumulated, so the -3 row holds only the
                    ' previous date's sums. It cannot fire on the first row, since ThangGi was
                    ' taken from it.
                    If ThangGi <> CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145774130)) Then
                        DtOut.Rows.Add(-3, DBNull.Value, String.Empty, ThangGi.Day & ResourceStrings.ect(2145686060), account, D10, M10, RowTHD(ResourceStrings.ect(2145699461)), RowTHD(ResourceStrings.ect(2145694176)), RowTHD(ResourceStrings.ect(2145703386)), RowTHD(ResourceStrings.ect(2145773903)), RowTHD(ResourceStrings.ect(2145774702)))
                        ' The per-date sums are reset right after their subtotal is emitted.
                        D10 = 0 : M10 = 0
                    End If
                    ''Them dong Tong So Quy
                    If TSQ <> CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145703386)) Then
                        ' A -1 row holds the group's sums, and a -2 row holds the totals
                        ' accumulated since the seed row.
                        DtOut.Rows.Add(-1, DBNull.Value, String.Empty, TSQ & ResourceStrings.ect(2145703383), account, DQ, MQ, RowTHD(ResourceStrings.ect(2145699461)), RowTHD(ResourceStrings.ect(2145694176)), RowTHD(ResourceStrings.ect(2145703386)), RowTHD(ResourceStrings.ect(2145773903)), RowTHD(ResourceStrings.ect(2145774702)))
                        DtOut.Rows.Add(-2, DBNull.Value, String.Empty, ResourceStrings.ect(2145703360), account, no_tm, co_tm, RowTHD(ResourceStrings.ect(2145699461)), RowTHD(ResourceStrings.ect(2145694176)), RowTHD(ResourceStrings.ect(2145703386)), RowTHD(ResourceStrings.ect(2145773903)), RowTHD(ResourceStrings.ect(2145774702)))
                        DQ = 0 : MQ = 0
                    End If
                    ' DBNull amounts count as 0 in every accumulator.
                    Dim No As Decimal = IIf(IsDBNull(CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145702684))), 0, CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145702684)))
                    Dim Co As Decimal = IIf(IsDBNull(CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145702670))), 0, CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145702670)))
                    D10 = D10 + No
                    M10 = M10 + Co
                    DQ = DQ + No
                    MQ = MQ + Co
                    no_tm = no_tm + No
                    co_tm = co_tm + Co
                    ' Running balance: starting at 1000, a row with 200 in the first amount and
                    ' 500 in the second gives 700, which is positive.
                    GiaTri = GiaTri + No - Co
                    Select Case GiaTri
                        Case Is > 0
                            ' The computed balance and its sign label are written back into the
                            ' source row before it is copied, so the copy carries them.
                            CallByName(Row, ResourceStrings.ect(2145775266), CallType.Let, ResourceStrings.ect(2145694176), GiaTri)
                            CallByName(Row, ResourceStrings.ect(2145775266), CallType.Let, ResourceStrings.ect(2145773903), ResourceStrings.ect(2145773893))
                        Case Is < 0
                            CallByName(Row, ResourceStrings.ect(2145775266), CallType.Let, ResourceStrings.ect(2145694176), Abs(GiaTri))
                            CallByName(Row, ResourceStrings.ect(2145775266), CallType.Let, ResourceStrings.ect(2145773903), ResourceStrings.ect(2145773866))
                        Case 0
                            CallByName(Row, ResourceStrings.ect(2145775266), CallType.Let, ResourceStrings.ect(2145694176), GiaTri)
                            CallByName(Row, ResourceStrings.ect(2145775266), CallType.Let, ResourceStrings.ect(2145773903), ResourceStrings.ect(2145702713))

                    End Select
                    ' Each source column is copied by name. The account and trailing column then
                    ' come from the parameter and the previous row.
                    Dim NewRow As DataRow = DtOut.NewRow
                    For Each col As DataColumn In DtQuyNH.Columns
                        NewRow(col.ColumnName) = CallByName(Row, ResourceStrings.ect(2145695581), CallType.Get, col.ColumnName)
                    Next
                    NewRow(ResourceStrings.ect(2145774178)) = account
                    NewRow(ResourceStrings.ect(2145774702)) = RowTHD(ResourceStrings.ect(2145774702))
                    DtOut.Rows.Add(NewRow)
                    ' These values are advanced only after the row is emitted, so the next
                    ' iteration compares against this row.
                    TSQ = CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145703386))
                    ThangGi = CallByName(Row, ResourceStrings.ect(2145775266), CallType.Get, ResourceStrings.ect(2145774130))
                    RowTHD = NewRow
                Next
                ''Them dong Tong So Quy
                DtOut.Rows.Add(-3, DBNull.Value, String.Empty, ThangGi.Day & ResourceStrings.ect(2145686060), account, D10, M10, RowTHD(ResourceStrings.ect(2145699461)), RowTHD(ResourceStrings.ect(2145694176)), RowTHD(ResourceStrings.ect(2145703386)), RowTHD(ResourceStrings.ect(2145773903)), RowTHD(ResourceStrings.ect(2145774702)))
                DtOut.Rows.Add(-1, DBNull.Value, String.Empty, TSQ & ResourceStrings.ect(2145703383), account, DQ, MQ, RowTHD(ResourceStrings.ect(2145699461)), RowTHD(ResourceStrings.ect(2145694176)), RowTHD(ResourceStrings.ect(2145703386)), RowTHD(ResourceStrings.ect(2145773903)), RowTHD(ResourceStrings.ect(2145774702)))
                DtOut.Rows.Add(-2, DBNull.Value, String.Empty, ResourceStrings.ect(2145703360), account, no_tm, co_tm, RowTHD(ResourceStrings.ect(2145699461)), RowTHD(ResourceStrings.ect(2145694176)), RowTHD(ResourceStrings.ect(2145703386)), RowTHD(ResourceStrings.ect(2145773903)), RowTHD(ResourceStrings.ect(2145774702)))
            Else
                ' With no detail rows, the -1 row has zero sums, and the -2 row repeats the seed
                ' row's amounts.
                DtOut.Rows.Add(-1, DBNull.Value, String.Empty, ledgerMonth & ResourceStrings.ect(2145703383), account, 0, 0, DtOut.Rows(0)(ResourceStrings.ect(2145699461)), DtOut.Rows(0)(ResourceStrings.ect(2145694176)), DtOut.Rows(0)(ResourceStrings.ect(2145703386)), DtOut.Rows(0)(ResourceStrings.ect(2145773903)), DtOut.Rows(0)(ResourceStrings.ect(2145774702)))
                DtOut.Rows.Add(-2, DBNull.Value, String.Empty, ResourceStrings.ect(2145703360), account, DtOut.Rows(0)(ResourceStrings.ect(2145702684)), DtOut.Rows(0)(ResourceStrings.ect(2145702670)), DtOut.Rows(0)(ResourceStrings.ect(2145699461)), DtOut.Rows(0)(ResourceStrings.ect(2145694176)), DtOut.Rows(0)(ResourceStrings.ect(2145703386)), DtOut.Rows(0)(ResourceStrings.ect(2145773903)), DtOut.Rows(0)(ResourceStrings.ect(2145774702)))
            End If
            Return DtOut
        Catch ex As Exception
            ' Errors are shown to the user and Nothing is returned, so callers must check for
            ' Nothing before using the table.
            MsgBox(ex.Message, vbExclamation, AppInfo.AppTitle)
            Return Nothing
        End Try

    End Function

End Module
