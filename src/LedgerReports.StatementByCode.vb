' Builds a ledger statement table for one code and month: an opening row, then the detail rows,
' with a subtotal row and a cumulative row each time a grouping column changes, and a running
' balance written into every row. BuildStatement first runs a query only to borrow the result
' schema, then loads the opening row (or makes a zero one), then walks the detail query. As it
' walks, it adds Decimal columns into two parallel arrays: lrp holds the current group's sums and
' is zeroed after each subtotal, while lrp0 starts from the opening row and is never reset. A
' final pass recomputes the balance from the opening balance in row order, so the summary rows
' must already be in place. Any exception is shown in a message box and the function returns
' Nothing.
Partial Module LedgerReports

    Function BuildStatement(ByVal nian As Integer, ByVal yue As Integer, ByVal youyi As Integer, ByVal bumen As String, ByVal qijian As Boolean) As DataTable
        Try
            Dim rs, ns4, rs1 As DataTable, rt, h, jilu As DataRow, lrp(), lrp0() As AppInfo.AmountRecord, j As Integer, s As String, jjz As AppInfo.AmountRecord, shunx2, bj, j3 As Integer, quer As AppInfo.AmountRecord
            Dim jjj, jjj2, sx As Decimal
            Dim ns As DataColumn
            Dim kmLvshu As StringJoiner.DataRecord
            kmLvshu = LoadAccountRecord(bumen)
            ' shunx2 is the LengthOfLevel entry one level below the level that LevelOfLength gives
            ' for bumen's length; it is spliced into all three queries.
            shunx2 = CInt(AppInfo.CurrentData.SavedCounts.LengthOfLevel()(AppInfo.CurrentData.SavedCounts.LevelOfLength()(Len(bumen)) + 1))
            ' Single quotes in bumen are doubled before splicing so the literal stays closed; the
            ' query date is always the first of the given month.
            s = ResourceStrings.GetString(2145704651) & Convert.ToDateTime(nian & "-" & yue & "-" & "1").Date & ResourceStrings.GetString(2145704535) & Replace(bumen, "'", "''") & ResourceStrings.GetString(2145704121) & shunx2 & ResourceStrings.GetString(2145704130)
            ns4 = QueryTable(s)
            ' Clone copies only the schema, so rs1 starts empty; retyping columns 8 and 9 to
            ' Decimal works only because no rows exist yet.
            rs1 = ns4.Clone
            rs1.Columns(8).DataType = Type.GetType("System.Decimal")
            rs1.Columns(9).DataType = Type.GetType("System.Decimal")
            ' January takes its opening from the previous year's query form; any other month uses
            ' month yue - 1 of the same year.
            If yue = 1 Then
                s = ResourceStrings.GetString(2145704414) & Convert.ToDateTime(nian & "-" & yue & "-" & "1").Date & ResourceStrings.GetString(2145705607) & (nian - 1) _
                & ResourceStrings.GetString(2145705771) & Replace(bumen, "'", "''") & ResourceStrings.GetString(2145705153) & shunx2 & ResourceStrings.GetString(2145705015)
            Else
                s = ResourceStrings.GetString(2145704414) & Convert.ToDateTime(nian & "-" & yue & "-" & "1").Date & ResourceStrings.GetString(2145705268) & (yue - 1) _
                & ResourceStrings.GetString(2145702836) & nian & ResourceStrings.GetString(2145705771) & Replace(bumen, "'", "''") & ResourceStrings.GetString(2145705153) & shunx2 & ResourceStrings.GetString(2145705015)
            End If
            rs = QueryTable(s)
            ' With no opening data, a zero row marked balanced (平) stands in, so rs.Rows(0) always
            ' exists below; for January its month is 0.
            If rs.Rows.Count = 0 Then
                rt = rs.NewRow
                rt.Item("fsx") = 0
                rt.Item("bumen") = bumen
                rt.Item("frmMy") = kmLvshu.Caption
                rt.Item("tzrq") = FormatDateTime(Convert.ToDateTime(nian & "-" & yue & "-" & "1").Date, DateFormat.ShortDate)
                rt.Item("dshr") = ""
                rt.Item("zy") = "期初"
                rt.Item("yue") = yue - 1
                rt.Item("nian") = nian
                rt.Item("借方") = 0
                rt.Item("贷方") = 0
                rt.Item("借贷") = "平"
                rt.Item("余额") = 0
                rs.Rows.Add(rt)
            End If
            ' Row 0 of rs1 is the opening row; copying by name needs every rs column to exist in
            ' rs1, otherwise the exception handler takes over.
            h = rs1.NewRow
            For Each ns In rs.Columns
                h(ns.ColumnName) = rs.Rows(0)(ns.ColumnName)
            Next
            rs1.Rows.Add(h)
            '合计

            ReDim lrp(rs1.Columns.Count - 1), lrp0(rs1.Columns.Count - 1)
            ' Both arrays get one entry per rs1 column, labelled by column name. lrp starts at
            ' zero everywhere, while lrp0 takes the opening row's value for Decimal and Int32
            ' columns (DBNull counts as 0), so cumulative rows include the opening amounts.
            For j = 0 To rs1.Columns.Count - 1
                quer = New AppInfo.AmountRecord With {.Label = rs1.Columns(j).ColumnName, .Opening = 0}
                lrp(j) = quer : lrp0(j) = quer
                If rs1.Columns(j).DataType = Type.GetType("System.Decimal") Or rs1.Columns(j).DataType = Type.GetType("System.Int32") Then
                    jjz = New AppInfo.AmountRecord
                    With jjz
                        .Label = rs1.Columns(j).ColumnName
                        .Opening = CDec(IIf(IsDBNull(rs1.Rows(0)(j)), 0, rs1.Rows(0)(j)))
                    End With
                    lrp0(j) = jjz
                End If
            Next
            ' The two variants differ only in the closing text of the detail query.
            If qijian Then
                s = ResourceStrings.GetString(2145702694) & shunx2 & ResourceStrings.GetString(2145703653) & nian _
                & ResourceStrings.GetString(2145703917) & yue & ResourceStrings.GetString(2145703683) & youyi & ResourceStrings.GetString(2145703715) & Replace(bumen, "'", "''") & ResourceStrings.GetString(2145703799)
            Else
                s = ResourceStrings.GetString(2145702694) & shunx2 & ResourceStrings.GetString(2145703653) & nian _
                & ResourceStrings.GetString(2145703917) & yue & ResourceStrings.GetString(2145703683) & youyi & ResourceStrings.GetString(2145703715) & Replace(bumen, "'", "''") & ResourceStrings.GetString(2145702943) & CStr(Not qijian) & ResourceStrings.GetString(2145702960)
            End If
            ns4 = QueryTable(s)
            ' j3 tracks the grouping value of the previous detail row. It starts at yue, so if the
            ' first row's value differs from yue, a subtotal of zeros and a cumulative row equal
            ' to the opening values come before any detail.
            j3 = yue
            For Each jilu In ns4.Rows
                ' A change in the grouping value closes the previous group: a subtotal row (fsx 2)
                ' from lrp, then a cumulative row (fsx 3) from lrp0, then lrp is zeroed; Int32
                ' columns are copied too, but fsx is overwritten afterwards.
                If j3 <> jilu.Item(ResourceStrings.GetString(2145703386)) Then
                    h = rs1.NewRow
                    h.Item("zy") = CStr(j3) & "日小计"
                    h("frmMy") = rs1.Rows(0)("frmMy")
                    For j = 0 To rs1.Columns.Count - 1
                        If rs1.Columns(j).DataType = Type.GetType("System.Decimal") Or rs1.Columns(j).DataType = Type.GetType("System.Int32") Then
                            For bj = 0 To lrp.Length - 1
                                If lrp(bj).Label = rs1.Columns(j).ColumnName Then
                                    h(j) = lrp(bj).Opening : Exit For
                                End If
                            Next
                        End If
                    Next

                    h.Item("fsx") = 2
                    rs1.Rows.Add(h)
                    h = rs1.NewRow
                    h.Item("zy") = "累计"
                    h("frmMy") = rs1.Rows(0)("frmMy")
                    For j = 0 To rs1.Columns.Count - 1
                        If rs1.Columns(j).DataType = Type.GetType("System.Decimal") Or rs1.Columns(j).DataType = Type.GetType("System.Int32") Then
                            For bj = 0 To lrp0.Length - 1
                                If lrp0(bj).Label = rs1.Columns(j).ColumnName Then
                                    h(j) = lrp0(bj).Opening : Exit For
                                End If
                            Next

                        End If
                    Next

                    h.Item("fsx") = 3
                    rs1.Rows.Add(h)
                    For j = 0 To lrp.Length - 1
                        lrp(j).Opening = 0
                    Next
                End If
                h = rs1.NewRow
                For Each ns In ns4.Columns
                    ' For codes whose first character is 5, rows whose dshr begins with "#" have
                    ' every Decimal column except debit (借方) and credit (贷方) zeroed in the source
                    ' row before it is copied or summed.
                    If jilu.Item("dshr").ToString.StartsWith("#") And bumen.Substring(0, 1) = 5 Then
                        If ns.DataType = Type.GetType("System.Decimal") And ns.ColumnName <> "借方" And ns.ColumnName <> "贷方" Then
                            jilu.Item(ns.ColumnName) = 0
                        End If
                    End If

                    h.Item(ns.ColumnName) = jilu.Item(ns.ColumnName)
                    If ns.DataType = Type.GetType("System.Decimal") Then
                        Dim shuliang As Decimal
                        If IsDBNull(jilu(ns.ColumnName)) Then
                            shuliang = 0
                        Else
                            shuliang = jilu(ns.ColumnName)
                        End If

                        ' Only Decimal columns of the detail query feed the sums; a DBNull amount
                        ' adds 0, and each amount goes into both the group totals and the running
                        ' totals.
                        For bj = 0 To lrp.Length - 1

                            If lrp(bj).Label = ns.ColumnName Then
                                lrp(bj).Opening = lrp(bj).Opening + shuliang : lrp0(bj).Opening = lrp0(bj).Opening + shuliang : Exit For
                            End If
                        Next
                    End If

                Next


                ' The date text is cut to its first 10 characters; a shorter value makes Substring
                ' throw.
                h.Item("tzrq") = h.Item("tzrq").ToString.Substring(0, 10)
                rs1.Rows.Add(h)
                j3 = CInt(jilu.Item(ResourceStrings.GetString(2145703386)))
            Next
            ' The last group is closed the same way after the loop, so a subtotal row and a
            ' cumulative row are added even when the detail query returns no rows.
            h = rs1.NewRow
            h.Item("zy") = CStr(j3) & "日小计"
            h("frmMy") = rs1.Rows(0)("frmMy")
            For j = 0 To rs1.Columns.Count - 1
                If rs1.Columns(j).DataType = Type.GetType("System.Decimal") Or rs1.Columns(j).DataType = Type.GetType("System.Int32") Then
                    For bj = 0 To lrp.Length - 1
                        If lrp(bj).Label = rs1.Columns(j).ColumnName Then
                            h(j) = lrp(bj).Opening : Exit For
                        End If
                    Next
                End If
            Next

            h.Item("fsx") = 2
            rs1.Rows.Add(h)
            h = rs1.NewRow
            h.Item("zy") = "累计"
            h("frmMy") = rs1.Rows(0)("frmMy")
            For j = 0 To rs1.Columns.Count - 1
                If rs1.Columns(j).DataType = Type.GetType("System.Decimal") Or rs1.Columns(j).DataType = Type.GetType("System.Int32") Then
                    For bj = 0 To lrp0.Length - 1
                        If lrp0(bj).Label = rs1.Columns(j).ColumnName Then
                            h(j) = lrp0(bj).Opening : Exit For
                        End If
                    Next
                End If
            Next

            h.Item("fsx") = 3
            rs1.Rows.Add(h)
            ' The running balance starts from the opening row's stored balance.
            sx = CDec(IIf(IsDBNull(rs1.Rows(0).Item("余额")), 0, rs1.Rows(0).Item("余额")))

            For Each h In rs1.Rows
                ' Rows with fsx 1 add their debit minus credit; fsx 0, 2 and 3 add nothing and
                ' just repeat the current figure. E.g. opening 100, then debit 30 and credit 50
                ' gives 80 借, then credit 120 gives -40, written as 40 贷.
                Select Case h("fsx")
                    Case 1
                        jjj = CDec(IIf(IsDBNull(h.Item("借方")), 0, h.Item("借方")))
                        jjj2 = CDec(IIf(IsDBNull(h.Item("贷方")), 0, h.Item("贷方")))
                    Case 0, 2, 3
                        jjj = 0 : jjj2 = 0
                End Select
                sx = sx + jjj - jjj2
                ' The balance is stored as a magnitude with its side in 借贷: positive is debit (借),
                ' negative is credit (贷), zero is balanced (平).
                If sx > 0 Then
                    h.Item("余额") = sx : h.Item("借贷") = "借"
                ElseIf sx < 0 Then
                    h.Item("余额") = Math.Abs(sx) : h.Item("借贷") = "贷"
                Else
                    h.Item("余额") = sx : h.Item("借贷") = "平"
                End If
            Next
            BuildStatement = rs1

        Catch errs As Exception
            MsgBox(errs.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Function

End Module
