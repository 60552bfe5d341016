' Builds a statement table for the account identified by 个人. One query supplies the column layout,
' a second supplies an opening row, and a third supplies the detail rows that are appended after
' it. As detail rows pass, per-column amounts are summed into two parallel arrays: tt for the
' current group, and Ct for the running total since the opening. A pair of summary rows is
' inserted whenever the grouping value changes, and once more at the end. A final pass writes a
' running balance and its direction into every row, and any exception is shown in a message box
' with Nothing returned.
Imports System.Runtime.InteropServices

Partial Module LedgerReports

    ''' <summary>
    ''' 日 is used only in the detail queries and 薪酬项目 only in the opening query, while 本月累计 selects
    ''' between two shapes of the detail query; 个人 goes into every query with its single quotes
    ''' doubled.
    ''' </summary>
    Public Function BuildAccountStatement(ByVal 年 As Integer, ByVal 月 As Integer, ByVal 日 As Integer, ByVal 个人 As String, ByVal 薪酬项目 As String, ByVal 状态 As String, ByVal 本月累计 As Boolean) As DataTable
        Try
            Dim 可可 As StringJoiner.DataRecord
            可可 = LoadAccountRecord(个人)
            ' Maps the length of 个人 to an index through LevelOfLength, then reads LengthOfLevel at
            ' the following index; if a code of length 4 gave index 2 and entry 3 held 6, m would
            ' be 6. An index past the end raises an exception that reaches the Catch below.
            Dim m As Integer = CInt(AppInfo.CurrentData.SavedCounts.LengthOfLevel()(AppInfo.CurrentData.SavedCounts.LevelOfLength()(Len(个人)) + 1))
            Dim Sql As String
            ' The date is assembled as text from 年 and 月 and parsed by Convert.ToDateTime, so text
            ' that does not parse throws before any query runs.
            Sql = ResourceStrings.GetString(2145704651) & Convert.ToDateTime(年 & ResourceStrings.GetString(2145768153) & 月 & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145691603) & Replace(个人, "'", "''") & ResourceStrings.GetString(2145704121) & _
           m & ResourceStrings.GetString(2145704130)
            Dim dt As DataTable
            ' Only the schema of dt is used, because Clone below copies the columns without any
            ' rows.
            dt = QueryTable(Sql)
            Dim dm As DataTable
            ' The four retypings of columns 8, 9, 12 and 13 have to happen while the clone is
            ' still empty, since a DataColumn's type cannot be changed once the table holds data.
            Dim 汇总表 As DataTable
            汇总表 = dt.Clone()
            汇总表.Columns(8).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            汇总表.Columns(9).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            汇总表.Columns(12).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            汇总表.Columns(13).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            ' The two branches differ only in the fragment placed between 薪酬项目 and 个人, and the
            ' same IsLocked split recurs in the detail queries.
            If 可可.IsLocked Then
                Sql = ResourceStrings.GetString(2145690659) & Convert.ToDateTime(年 & ResourceStrings.GetString(2145768153) & 月 & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145691070) & Replace(薪酬项目, "'", "''") _
               & ResourceStrings.GetString(2145696417) & Replace(个人, "'", "''") & ResourceStrings.GetString(2145696335) & Replace(状态, "'", "''") & ResourceStrings.GetString(2145696325)
            Else
                Sql = ResourceStrings.GetString(2145690659) & Convert.ToDateTime(年 & ResourceStrings.GetString(2145768153) & 月 & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145691070) & Replace(薪酬项目, "'", "''") _
               & ResourceStrings.GetString(2145696603) & Replace(个人, "'", "''") & ResourceStrings.GetString(2145696335) & Replace(状态, "'", "''") & ResourceStrings.GetString(2145696325)
            End If
            dm = QueryTable(Sql)
            ' With no opening row returned, a placeholder is built so that Rows(0) exists for the
            ' code below. It holds marker 0, zero amounts, the account's caption, the parsed date
            ' in short form, and 月 - 1 with 年, so a request for month 1 stores 0.
            If dm.Rows.Count = 0 Then
                Dim dn As DataRow
                dn = dm.NewRow
                dn(ResourceStrings.GetString(2145702856)) = 0
                dn(ResourceStrings.GetString(2145774178)) = 个人
                dn(ResourceStrings.GetString(2145699461)) = 可可.Caption
                dn(ResourceStrings.GetString(2145774130)) = FormatDateTime(Convert.ToDateTime(年 & ResourceStrings.GetString(2145768153) & 月 & ResourceStrings.GetString(2145704542)).Date, DateFormat.ShortDate)
                dn(ResourceStrings.GetString(2145774356)) = ""
                dn(ResourceStrings.GetString(2145774390)) = ResourceStrings.GetString(2145702852)
                dn(ResourceStrings.GetString(2145702903)) = 月 - 1
                dn(ResourceStrings.GetString(2145702880)) = 年
                dn(ResourceStrings.GetString(2145702684)) = 0
                dn(ResourceStrings.GetString(2145702670)) = 0
                dn(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145702713)
                dn(ResourceStrings.GetString(2145702710)) = 0
                dm.Rows.Add(dn)
            End If
            ' Copies two other columns into the columns the balance pass reads as increase and
            ' decrease; for the placeholder row those source columns were never set, so the zeros
            ' written above are replaced by whatever those columns hold.
            dm.Rows(0)(ResourceStrings.GetString(2145702684)) = dm.Rows(0)(ResourceStrings.GetString(2145695940))
            dm.Rows(0)(ResourceStrings.GetString(2145702670)) = dm.Rows(0)(ResourceStrings.GetString(2145695988))
            Dim tj As DataRow
            tj = 汇总表.NewRow
            ' Only the first row of dm is used, and only columns whose names also exist in the
            ' result table are copied.
            For Each dc As DataColumn In dm.Columns
                If 汇总表.Columns.Contains(dc.ColumnName) Then
                    tj(dc.ColumnName) = dm.Rows(0)(dc.ColumnName)
                End If
            Next
            汇总表.Rows.Add(tj)
            ' Both arrays are indexed by result-column position, so index j in tt and index j in
            ' Ct refer to the same column label.
            Dim tt(汇总表.Columns.Count - 1) As AppInfo.AmountRecord
            Dim Ct(汇总表.Columns.Count - 1) As AppInfo.AmountRecord
            For i = 0 To 汇总表.Columns.Count - 1
                Dim t As AppInfo.AmountRecord = New AppInfo.AmountRecord
                t.Label = 汇总表.Columns(i).ColumnName
                t.Opening = 0
                Dim jj As AppInfo.AmountRecord
                jj = t
                tt(i) = jj
                Ct(i) = jj
                ' For the two amount types, Ct(i) gets its own record seeded with the opening
                ' row's value (DBNull counts as 0), while tt(i) stays at 0. Ct therefore carries
                ' the opening plus all detail, and tt carries only the current group.
                If 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                    Dim tk = New AppInfo.AmountRecord()
                    tk.Label = 汇总表.Columns(i).ColumnName
                    tk.Opening = IIf(IsDBNull(汇总表.Rows(0)(i)), 0, 汇总表.Rows(0)(i))
                    Dim xx As AppInfo.AmountRecord
                    xx = tk
                    Ct(i) = xx
                End If
            Next
            ' There are four query shapes. IsLocked picks the same alternative fragment as in the
            ' opening query, and when 本月累计 is False an extra fragment is added with Not 本月累计,
            ' which concatenates as the text True.
            If 本月累计 Then
                If 可可.IsLocked Then
                    Sql = ResourceStrings.GetString(2145695973) & m & ResourceStrings.GetString(2145697738) & 年 & ResourceStrings.GetString(2145703917) & 月 & ResourceStrings.GetString(2145703683) & 日 & ResourceStrings.GetString(2145696809) & Replace(个人, "'", "''") & ResourceStrings.GetString(2145696895) & Replace(状态, "'", "''") & ResourceStrings.GetString(2145696885)
                Else
                    Sql = ResourceStrings.GetString(2145695973) & m & ResourceStrings.GetString(2145697738) & 年 & ResourceStrings.GetString(2145703917) & 月 & ResourceStrings.GetString(2145703683) & 日 & ResourceStrings.GetString(2145703715) & Replace(个人, "'", "''") & ResourceStrings.GetString(2145696895) & Replace(状态, "'", "''") & ResourceStrings.GetString(2145696885)
                End If
            Else
                If 可可.IsLocked Then
                    Sql = ResourceStrings.GetString(2145695973) & m & ResourceStrings.GetString(2145697738) & 年 & ResourceStrings.GetString(2145703917) & 月 & ResourceStrings.GetString(2145703683) & 日 & ResourceStrings.GetString(2145696809) & Replace(个人, "'", "''") & ResourceStrings.GetString(2145702943) & (Not 本月累计) & ResourceStrings.GetString(2145766860) & Replace(状态, "'", "''") & ResourceStrings.GetString(2145696885)
                Else
                    Sql = ResourceStrings.GetString(2145695973) & m & ResourceStrings.GetString(2145697738) & 年 & ResourceStrings.GetString(2145703917) & 月 & ResourceStrings.GetString(2145703683) & 日 & ResourceStrings.GetString(2145703715) & Replace(个人, "'", "''") & ResourceStrings.GetString(2145702943) & (Not 本月累计) & ResourceStrings.GetString(2145766860) & Replace(状态, "'", "''") & ResourceStrings.GetString(2145696885)
                End If
            End If
            Dim dd As DataTable
            dd = QueryTable(Sql)
            Dim hh As Integer
            ' hh holds the grouping value of the previous detail row and starts from 月, so rows
            ' whose first value equals 月 get no summary pair before them.
            hh = 月
            For Each dr As DataRow In dd.Rows
                ' Example: with 月 = 3 and detail values 3, 3, 4, the first two rows only
                ' accumulate. The row with 4 first emits a subtotal labelled 3 plus the suffix,
                ' filled from tt, and a cumulative row filled from Ct; then tt is cleared.
                If hh <> dr(ResourceStrings.GetString(2145703386)) Then
                    Dim tl As DataRow
                    tl = 汇总表.NewRow
                    tl(ResourceStrings.GetString(2145774390)) = hh & ResourceStrings.GetString(2145703383)
                    tl(ResourceStrings.GetString(2145699461)) = 汇总表.Rows(0)(ResourceStrings.GetString(2145699461))
                    For i = 0 To 汇总表.Columns.Count - 1
                        If 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                            For j = 0 To tt.Length - 1
                                If tt(j).Label = 汇总表.Columns(i).ColumnName Then
                                    tl(i) = tt(j).Opening
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                    ' Marker 2 tags a subtotal row and marker 3 below tags a cumulative row; the
                    ' balance pass treats both, like marker 0, as carrying the balance without
                    ' change.
                    tl(ResourceStrings.GetString(2145702856)) = 2
                    汇总表.Rows.Add(tl)
                    Dim tm As DataRow
                    tm = 汇总表.NewRow
                    tm(ResourceStrings.GetString(2145774390)) = ResourceStrings.GetString(2145703360)
                    tm(ResourceStrings.GetString(2145699461)) = 汇总表.Rows(0)(ResourceStrings.GetString(2145699461))
                    For i = 0 To 汇总表.Columns.Count - 1
                        If 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                            For j = 0 To Ct.Length - 1
                                If Ct(j).Label = 汇总表.Columns(i).ColumnName Then
                                    tm(i) = Ct(j).Opening
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                    tm(ResourceStrings.GetString(2145702856)) = 3
                    汇总表.Rows.Add(tm)
                    ' Only tt is cleared, so Ct keeps accumulating across groups.
                    For j = 0 To tt.Length - 1
                        tt(j).Opening = 0
                    Next
                End If
                Dim ts As DataRow
                ts = 汇总表.NewRow
                For Each c As DataColumn In dd.Columns
                    If 汇总表.Columns.Contains(c.ColumnName) Then
                        ' 个人.Substring(0, 1) throws on an empty code, and CDbl throws if the
                        ' first character of 个人 is not numeric. Either ends in the message box.
                        If Left(dr(ResourceStrings.GetString(2145774356)).ToString, 1) = ResourceStrings.GetString(2145773853) And CDbl(个人.Substring(0, 1)) = 5 Then
                            ' When the condition above holds, amount columns other than the
                            ' increase and decrease columns are zeroed in the source row itself
                            ' before the copy, so those values never reach ts, tt or Ct.
                            If c.DataType = Type.GetType(ResourceStrings.GetString(2145760543)) And (c.ColumnName <> ResourceStrings.GetString(2145702684) And c.ColumnName <> ResourceStrings.GetString(2145702670)) Then
                                dr(c.ColumnName) = 0
                            End If
                        End If
                        ts(c.ColumnName) = dr(c.ColumnName)
                        ' Only columns of the first amount type are accumulated, although summary
                        ' rows fill columns of either type; a DBNull value adds 0.
                        If c.DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Then
                            Dim m2 As Decimal
                            If IsDBNull(dr(c.ColumnName)) Then
                                m2 = 0
                            Else
                                m2 = dr(c.ColumnName)
                            End If
                            ' The search runs over the labels in tt, and the matching index j is
                            ' reused for Ct because both arrays share the column order.
                            For j = 0 To tt.Length - 1
                                If tt(j).Label = c.ColumnName Then
                                    tt(j).Opening += m2
                                    Ct(j).Opening += m2
                                    Exit For
                                End If
                            Next

                        End If
                    End If
                Next
                ' Keeps the first ten characters of the date text; a shorter value makes Substring
                ' throw into the Catch.
                ts(ResourceStrings.GetString(2145774130)) = ts(ResourceStrings.GetString(2145774130)).ToString.Substring(0, 10)
                汇总表.Rows.Add(ts)
                hh = dr(ResourceStrings.GetString(2145703386))
            Next
            ' The final summary pair closes the last group. If dd returned no rows, hh is still 月,
            ' and the pair holds zeros from tt and the opening amounts from Ct.
            Dim tl1 As DataRow
            tl1 = 汇总表.NewRow
            tl1(ResourceStrings.GetString(2145774390)) = hh & ResourceStrings.GetString(2145703383)
            tl1(ResourceStrings.GetString(2145699461)) = 汇总表.Rows(0)(ResourceStrings.GetString(2145699461))
            For i = 0 To 汇总表.Columns.Count - 1
                If 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                    For j = 0 To tt.Length - 1
                        If tt(j).Label = 汇总表.Columns(i).ColumnName Then
                            tl1(i) = tt(j).Opening
                            Exit For
                        End If
                    Next
                End If
            Next
            tl1(ResourceStrings.GetString(2145702856)) = 2
            汇总表.Rows.Add(tl1)
            Dim tm1 As DataRow
            tm1 = 汇总表.NewRow
            tm1(ResourceStrings.GetString(2145774390)) = ResourceStrings.GetString(2145703360)
            tm1(ResourceStrings.GetString(2145699461)) = 汇总表.Rows(0)(ResourceStrings.GetString(2145699461))
            For i = 0 To 汇总表.Columns.Count - 1
                If 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or 汇总表.Columns(i).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                    For j = 0 To Ct.Length - 1
                        If Ct(j).Label = 汇总表.Columns(i).ColumnName Then
                            tm1(i) = Ct(j).Opening
                            Exit For
                        End If
                    Next
                End If
            Next
            tm1(ResourceStrings.GetString(2145702856)) = 3
            汇总表.Rows.Add(tm1)
            Dim we As Decimal
            ' The running balance starts from the balance column of the first row, with DBNull
            ' counting as 0, and that first row is itself processed in the loop.
            we = IIf(IsDBNull(汇总表.Rows(0)(ResourceStrings.GetString(2145702710))), 0, 汇总表.Rows(0)(ResourceStrings.GetString(2145702710)))
            Dim 增量 As Decimal
            Dim 减量 As Decimal
            For Each rh1 As DataRow In 汇总表.Rows
                Dim dc As Object
                dc = rh1(ResourceStrings.GetString(2145702856))
                ' Only marker 1 rows change the balance, while markers 0, 2 and 3 add nothing; any
                ' other marker value reuses the increase and decrease left from the previous row.
                If dc = 1 Then
                    增量 = IIf(IsDBNull(rh1(ResourceStrings.GetString(2145702684))), 0, rh1(ResourceStrings.GetString(2145702684)))
                    减量 = IIf(IsDBNull(rh1(ResourceStrings.GetString(2145702670))), 0, rh1(ResourceStrings.GetString(2145702670)))
                ElseIf dc = 0 OrElse dc = 2 OrElse dc = 3 Then
                    增量 = 0
                    减量 = 0
                End If
                ' Example: with we = 100 and a marker 1 row carrying increase 30 and decrease 50,
                ' the result is 80, stored as 80 with the first direction text. A result of -20 is
                ' stored as 20 with the second direction text, and 0 gets the same text as the
                ' placeholder row.
                we = we + 增量 - 减量
                If we > 0 Then
                    rh1(ResourceStrings.GetString(2145702710)) = we
                    rh1(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145773893)
                ElseIf we < 0 Then
                    rh1(ResourceStrings.GetString(2145702710)) = Math.Abs(we)
                    rh1(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145773866)
                Else
                    rh1(ResourceStrings.GetString(2145702710)) = we
                    rh1(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145702713)
                End If
            Next
            BuildAccountStatement = 汇总表
        Catch ex As Exception
            ' Failures from parsing, querying, indexing or casting all end here, so callers must
            ' handle a Nothing result.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            BuildAccountStatement = Nothing
        End Try
    End Function

End Module
