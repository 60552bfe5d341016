' Builds a one-month ledger table for a single customer from the fyed table. It has an
' opening-balance row, then each detail row of the requested month with a running balance, then
' month-subtotal and year-to-date rows. BuildLedgerTable first reads the prior period's row for
' the opening balance and copies that query's schema, then reads the month's detail rows. The
' signed balance kept in deacler carries from the opening row through every detail row. Any error
' is shown in a message box and Nothing is returned.
Imports System.Runtime.InteropServices

Partial Friend Module LedgerReports

#Region "API申明"
    Public Function BuildLedgerTable(ByVal gznnzjh As StringJoiner.DataRecord, ByVal gznnznd As Integer, ByVal gznnzyf As Integer, ByVal gznnzdzh As Integer, ByVal gznnzkhch As String, ByVal isgg As Boolean, ByVal ishj As Boolean) As DataTable
        Try
            Dim deacler As Decimal
            ' Apostrophes are doubled so the customer code can sit inside the quoted SQL literals
            ' below, but the raw code is still what gets written into the rows.
            Dim safeKhch As String = Replace(gznnzkhch, "'", "''")
            Dim gnigu As String
            ' January takes its opening balance from the prior year's December row.
            ' Other months read the previous month's row. Either way fdate is replaced by the
            ' first day of the requested month.
            If gznnzyf = 1 Then gnigu = "SELECT '" & Convert.ToDateTime(gznnznd & "-" & gznnzyf & "-" & "1").Date & "' AS fdate,*  FROM fyed WHERE (fyr='" & gznnznd - 1 & "' AND fyf='12') AND fkhch= '" & safeKhch & "' ORDER BY fdate ASC" Else gnigu = "SELECT '" & Convert.ToDateTime(gznnznd & "-" & gznnzyf & "-" & "1").Date & "' AS fdate,*  FROM fyed WHERE (fyr='" & gznnznd & "' AND fyf='" & gznnzyf - 1 & "') AND fkhch= '" & safeKhch & "' ORDER BY fdate ASC"
            Dim tbl As DataTable = QueryTable(gnigu)
            Dim dgv As New DataTable
            For Each col As DataColumn In tbl.Columns
                dgv.Columns.Add(col.ColumnName, col.DataType)
            Next
            ' Types are set by column index before any row is added, so columns 5, 6 and 8 hold
            ' decimal amounts and column 1 a date. This and every positional Rows.Add below rely
            ' on the column order the opening query returns.
            dgv.Columns(5).DataType = GetType(Decimal)
            dgv.Columns(6).DataType = GetType(Decimal)
            dgv.Columns(8).DataType = GetType(Decimal)
            dgv.Columns(1).DataType = GetType(Date)
            Dim dtlan As DataRow
            ' With no prior-period row, a zero opening row labelled as the opening balance total
            ' is added by position and marked balanced, and deacler stays at zero.
            If tbl.Rows.Count = 0 Then
                dgv.Rows.Add(0, Convert.ToDateTime(gznnznd & "-" & gznnzyf & "-" & "1").Date, String.Empty, "期初余额合计", gznnzkhch, 0, 0, gznnzjh.Caption, 0, gznnzyf, "平", gznnzjh.Tag)
            Else
                dtlan = dgv.NewRow
                dtlan("frowno") = 0
                dtlan("fkhch") = gznnzkhch
                dtlan("fjiner") = tbl.Rows(0)("fjiner")
                dtlan("fdjlx") = tbl.Rows(0)("fdjlx")
                dtlan("jiedf") = tbl.Rows(0)("jiedf")
                dtlan("daif") = tbl.Rows(0)("daif")
                dtlan("shuilx") = tbl.Rows(0)("shuilx")
                ' deacler keeps the signed balance while the row stores its absolute value with a
                ' direction. For example, -50 is shown as 50 with "贷", and the running balance
                ' later starts from -50.
                deacler = IIf(IsDBNull(dtlan("shuilx")), 0, dtlan("shuilx"))
                If deacler > 0 Then
                    dtlan("jiedfx") = "借"
                ElseIf deacler < 0 Then
                    dtlan("shuilx") = Math.Abs(deacler)
                    dtlan("jiedfx") = "贷"
                Else
                    dtlan("jiedfx") = "平"
                    dtlan("shuilx") = 0
                End If
                dtlan("ffcodes") = tbl.Rows(0)("ffcodes")
                dgv.Rows.Add(dtlan)
            End If
            ' When isgg is False, an extra filter drops rows whose rowno equals the text of Not
            ' isgg, which is "True".
            If isgg Then
                If ishj Then
                    gnigu = "select *   from fyed   where (fkhch='" & safeKhch & "') and (fyf='" & gznnzyf & "' and fdzh='" & gznnzdzh & "' and fyr='" & gznnznd & "' ) order by frowno asc"
                Else
                    gnigu = "select *   from fyed   where (fkhch='" & safeKhch & "') and (fyf='" & gznnzyf & "' and fdzh='" & gznnzdzh & "' and fyr='" & gznnznd & "' ) order by frowno asc"
                End If
            Else
                If ishj Then
                    gnigu = "select *   from fyed   where (fkhch='" & safeKhch & "') and (fyf='" & gznnzyf & "' and fdzh='" & gznnzdzh & "' and fyr='" & gznnznd & "'  and rowno<>'" & (Not isgg) & "' ) order by frowno asc"
                Else
                    gnigu = "select *   from fyed   where (fkhch='" & safeKhch & "') and (fyf='" & gznnzyf & "' and fdzh='" & gznnzdzh & "' and fyr='" & gznnznd & "'  and rowno<>'" & (Not isgg) & "' ) order by frowno asc"
                End If
            End If
            Dim tblfsehj As DataTable = QueryTable(gnigu)
            If tblfsehj.Rows.Count > 0 Then
                Dim yf As Integer = gznnzyf
                Dim rowsmin As DataRow = dgv.Rows(0)
                ' Year totals start from the opening row's debit and credit, so the year-to-date
                ' row adds this month's movements on top of them.
                Dim bnlj As Decimal = IIf(IsDBNull(dgv.Rows(0)("jiedf")), 0, dgv.Rows(0)("jiedf"))
                Dim bnld As Decimal = IIf(IsDBNull(dgv.Rows(0)("daif")), 0, dgv.Rows(0)("daif"))
                Dim blj, bld As Decimal
                For Each rhj As Object In tblfsehj.Rows
                    ' yf and rowsmin hold the previous row's month and row. When the month
                    ' changes, a month subtotal (frowno -1) and a year total (frowno -2) are
                    ' emitted from the previous row, and the month sums reset.
                    If yf <> rhj.Item("fyf") Then
                        dgv.Rows.Add(-1, DBNull.Value, String.Empty, yf & "月合计", gznnzkhch, blj, bld, rowsmin("fname"), rowsmin("shuilx"), rowsmin("fyf"), rowsmin("jiedfx"), rowsmin("ffcodes"))
                        dgv.Rows.Add(-2, DBNull.Value, String.Empty, "本年合计", gznnzkhch, bnlj, bnld, rowsmin("fname"), rowsmin("shuilx"), rowsmin("fyf"), rowsmin("jiedfx"), rowsmin("ffcodes"))
                        blj = 0
                        bld = 0
                    End If
                    Dim lj As Decimal = IIf(IsDBNull(rhj.Item("jiedf")), 0, rhj.Item("jiedf"))
                    Dim ld As Decimal = IIf(IsDBNull(rhj.Item("daif")), 0, rhj.Item("daif"))
                    blj += lj
                    bld += ld
                    bnlj += lj
                    bnld += ld
                    ' Opening -50, then debit 80 and credit 10, gives -50+80-10 = 20, stored as 20
                    ' with "借". The result is written back into the source row before that row is
                    ' copied.
                    deacler = (deacler + lj) - ld
                    If deacler > 0 Then
                        rhj.Item("shuilx") = deacler
                        rhj.Item("jiedfx") = "借"
                    ElseIf deacler < 0 Then
                        rhj.Item("shuilx") = Math.Abs(deacler)
                        rhj.Item("jiedfx") = "贷"
                    Else
                        rhj.Item("shuilx") = deacler
                        rhj.Item("jiedfx") = "平"
                    End If
                    dtlan = dgv.NewRow
                    ' Copying by column name assumes every detail column exists in dgv, which
                    ' holds because both queries read fyed with *.
                    For Each col As DataColumn In tblfsehj.Columns
                        With col
                            dtlan(.ColumnName) = rhj.Item(.ColumnName)
                        End With
                    Next
                    dtlan("fkhch") = gznnzkhch
                    ' ffcodes comes from the previous row, so the first detail row takes the
                    ' opening row's value.
                    dtlan("ffcodes") = rowsmin("ffcodes")
                    dgv.Rows.Add(dtlan)
                    yf = rhj.Item("fyf")
                    rowsmin = rhj
                Next
                ' After the loop, the last month's subtotal and the year total are emitted from
                ' the final detail row.
                dgv.Rows.Add(-1, DBNull.Value, String.Empty, yf & "月合计", gznnzkhch, blj, bld, rowsmin("fname"), rowsmin("shuilx"), rowsmin("fyf"), rowsmin("jiedfx"), rowsmin("ffcodes"))
                dgv.Rows.Add(-2, DBNull.Value, String.Empty, "本年合计", gznnzkhch, bnlj, bnld, rowsmin("fname"), rowsmin("shuilx"), rowsmin("fyf"), rowsmin("jiedfx"), rowsmin("ffcodes"))
            Else
                ' With no detail rows, the month subtotal is zero and the year total equals the
                ' opening row's debit and credit.
                dgv.Rows.Add(-1, DBNull.Value, String.Empty, gznnzyf & "月合计", gznnzkhch, 0, 0, dgv.Rows(0)("fname"), dgv.Rows(0)("shuilx"), dgv.Rows(0)("fyf"), dgv.Rows(0)("jiedfx"), dgv.Rows(0)("ffcodes"))
                dgv.Rows.Add(-2, DBNull.Value, String.Empty, "本年合计", gznnzkhch, dgv.Rows(0)("jiedf"), dgv.Rows(0)("daif"), dgv.Rows(0)("fname"), dgv.Rows(0)("shuilx"), dgv.Rows(0)("fyf"), dgv.Rows(0)("jiedfx"), dgv.Rows(0)("ffcodes"))
            End If
            Return dgv
        Catch ex As Exception
            ' Failures are shown to the user and the function returns Nothing, so callers must
            ' check for it.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
        Return Nothing
    End Function
#End Region

End Module
