Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.CompilerServices

Partial Module LedgerReports

    Public Function QuerySqlTable(e As String) As DataTable
        Try
            Using connection = New SqlClient.SqlConnection(SettingsHelper.GetSettings().sqlCnnString)
                Dim cmd As SqlClient.SqlCommand = connection.CreateCommand()
                cmd.CommandText = e
                Dim tbl As DataTable

                Dim da = New SqlClient.SqlDataAdapter(cmd)
                tbl = New DataTable
                da.Fill(tbl)
                Return tbl
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, 48, String.Empty)
            Return Nothing
        End Try
    End Function


    Public Function CreateRecord(code As String, label As String, caption As String, dic As Hashtable) As StringJoiner.DataRecord
        Dim jggh As New StringJoiner.DataRecord With {.Code = code, .Label = label}
        Try

            Dim getFirst0 As Regex = New Regex(ResourceStrings.GetString(2145762233), RegexOptions.IgnoreCase)
            Dim mm As Match = getFirst0.Match(code)
            If Not mm.Success Then jggh.IsEnabled = False : jggh.Owner = ResourceStrings.GetString(2145762216) : Return jggh
            If String.IsNullOrEmpty(label) Then jggh.IsEnabled = False : jggh.Owner = ResourceStrings.GetString(2145762251) : Return jggh
            If label.IndexOf(ResourceStrings.GetString(2145772170)) >= 0 Then jggh.IsEnabled = False : jggh.Owner = ResourceStrings.GetString(2145762288) : Return jggh

            Dim njInfo As StringJoiner.DataRecord = Nothing
            If dic Is Nothing Then dic = LoadAccountRecords()
            If code.Length = 4 Then jggh.IsEnabled = False : jggh.Owner = ResourceStrings.GetString(2145762057) : Return jggh

            njInfo = ParseCode(code, dic)

            If Not njInfo.IsEnabled Then jggh.IsEnabled = False : jggh.Owner = njInfo.Owner : Return jggh

            Dim sg As String = ResourceStrings.GetString(2145762088) & CStr(njInfo.Amount) & ResourceStrings.GetString(2145761501) & label.Replace("'", "''") & ResourceStrings.GetString(2145761518)

            Dim dtjy As DataTable = QueryTable(sg)


            If dtjy.Rows.Count > 0 Then jggh.IsEnabled = False : jggh.Owner = ResourceStrings.GetString(2145761509) & label & ResourceStrings.GetString(2145761280) : Return jggh
            If njInfo.Reference = AppInfo.CurrentData.ClosedReference Then jggh.IsEnabled = False : jggh.Owner = njInfo.Tag & ResourceStrings.GetString(2145761329) : Return jggh
            If njInfo.Reference = ResourceStrings.GetString(2145761400) And AppInfo.CurrentData.Mode = 2 Then jggh.IsEnabled = False : jggh.Owner = njInfo.Tag & ResourceStrings.GetString(2145761399) : Return jggh

            With jggh
                .Reference = njInfo.Reference
                .IsEnabled = True
                .Amount = njInfo.Amount
                .Rank = njInfo.Rank

                If Not String.IsNullOrEmpty(caption) Then .Caption = caption Else .Caption = njInfo.Memo
                .Note = njInfo.Note & label
                .Level = njInfo.Level

                .IsSelected = IsCodeReferenced(njInfo.Reference)
                .IsChanged = CountEntries(njInfo.Reference) = 1 And .IsSelected
            End With


        Catch ex As Exception
            jggh.Owner = ex.Message
        End Try

        Return jggh

    End Function

    Public Function CopyPeriodRows(source As String, target As String) As Long


        Try

            Dim sql As String = ResourceStrings.GetString(2145761550) & source & ResourceStrings.GetString(2145761518)

            Dim oldKll As DataTable = QueryTable(sql)

            Using conn = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)

                Dim vc = conn.CreateCommand()
                vc.CommandText = ResourceStrings.GetString(2145761650)
                Dim Adapter As New OleDb.OleDbDataAdapter(vc)


                Dim SqlBuilder = New OleDbCommandBuilder(Adapter)

                Dim data = New DataTable()
                Adapter.Fill(data)


                For Each row As DataRow In oldKll.Rows


                    Dim dr As DataRow = data.NewRow

                    dr.ItemArray = row.ItemArray
                    dr(ResourceStrings.GetString(2145773845)) = target
                    dr(ResourceStrings.GetString(2145763001)) = AppInfo.AppVersion

                    data.Rows.Add(dr)
                Next


                Dim Changes = data.GetChanges()
                If Changes Is Nothing Then Return 0

                ' INSERT SQL statement

                Adapter.InsertCommand = SqlBuilder.GetInsertCommand()

                Dim updateCount As Integer = Adapter.Update(Changes)
                data.AcceptChanges()

                Return updateCount


            End Using


        Catch ex As Exception
            Return -1
        End Try


    End Function

    Public Function IsCodeReferenced(code As String) As Boolean

        Dim sql As String = ResourceStrings.GetString(2145762984) & code & ResourceStrings.GetString(2145762850) & code & ResourceStrings.GetString(2145763248) & code & ResourceStrings.GetString(2145763138)
        Dim dt As DataTable = QueryTable(sql)
        Return dt.Rows.Count > 0

    End Function

    Private Function CountEntries(code As String) As Integer
        Dim sql1 As String = ResourceStrings.GetString(2145763187) & code & ResourceStrings.GetString(2145762529)
        Return CInt(ExecuteScalar(sql1))
    End Function

    Public Sub RefreshAllFlags()
        Try
            Dim sql As String = ResourceStrings.GetString(2145762327)

            Dim tb = QueryTable(sql)


            Dim obj As Object
            Dim ht As New Hashtable
            For Each obj In tb.Rows
                Dim dbrs As Integer = IIf(NewLateBinding.LateGet(obj, Nothing, ResourceStrings.GetString(2145775266), New Object() {ResourceStrings.GetString(2145762580)}, Nothing, Nothing, Nothing) Is DBNull.Value, 0, NewLateBinding.LateGet(obj, Nothing, ResourceStrings.GetString(2145775266), New Object() {ResourceStrings.GetString(2145762580)}, Nothing, Nothing, Nothing))
                ht.Add(obj(ResourceStrings.GetString(2145774178)), dbrs)
            Next


            sql = ResourceStrings.GetString(2145762617)
            Using conn = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)

                Dim vc = conn.CreateCommand()

                vc.CommandText = sql
                Dim Adapter As New OleDb.OleDbDataAdapter(vc)
                Dim SqlBuilder = New OleDbCommandBuilder(Adapter)
                Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                Adapter.MissingMappingAction = MissingMappingAction.Passthrough

                Dim dtAcc = New DataTable()

                Adapter.Fill(dtAcc)

                For Each dr As DataRow In dtAcc.Rows

                    Dim nj As String = dr(ResourceStrings.GetString(2145774178))

                    Dim dbrs As Integer = ht(nj)

                    dr(ResourceStrings.GetString(2145762631)) = dr(ResourceStrings.GetString(2145762679)) Is DBNull.Value Or dbrs > 0
                    dr(ResourceStrings.GetString(2145762660)) = dbrs = 0
                    dr(ResourceStrings.GetString(2145759883)) = GetCodeLevel(nj)
                Next


                Dim Changes = dtAcc.GetChanges()


                Adapter.UpdateCommand = SqlBuilder.GetUpdateCommand()

                REM finally, updating the db 
                If Changes IsNot Nothing Then Adapter.Update(Changes)

            End Using


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)

        End Try

    End Sub


    Public Sub RefreshFlags(code As String, adpt As OleDbCommand)

        Try

            Dim sql1 = ResourceStrings.GetString(2145759928) & code.Substring(0, 4) & ResourceStrings.GetString(2145760170)

            Using conn = New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)

                Dim vc = conn.CreateCommand()

                vc.CommandText = sql1
                Dim Adapter As New OleDb.OleDbDataAdapter(vc)
                Dim SqlBuilder = New OleDbCommandBuilder(Adapter)
                Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                Adapter.MissingMappingAction = MissingMappingAction.Passthrough

                Dim dtAcc = New DataTable()
                Adapter.Fill(dtAcc)

                For Each dr As DataRow In dtAcc.Rows
                    If dr(ResourceStrings.GetString(2145774178)) = code Then

                        Dim dbrs As Integer = IIf(dr(ResourceStrings.GetString(2145762580)) Is DBNull.Value, 0, dr(ResourceStrings.GetString(2145762580)))


                        dr(ResourceStrings.GetString(2145762631)) = dr(ResourceStrings.GetString(2145762679)) Is DBNull.Value Or dbrs > 0
                        dr(ResourceStrings.GetString(2145762660)) = dbrs = 0
                        dr(ResourceStrings.GetString(2145759883)) = GetCodeLevel(code)

                        If Not IsDBNull(dr(ResourceStrings.GetString(2145762679))) Then
                            RefreshRowFlags(dr(ResourceStrings.GetString(2145762679)), dtAcc)
                        End If

                        Exit For

                    End If

                Next
                Dim Changes = dtAcc.GetChanges()
                Adapter.UpdateCommand = adpt
                If Changes IsNot Nothing Then Adapter.Update(Changes)


            End Using


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub



    Private Sub RefreshRowFlags(code As String, ByRef dtAcc As DataTable)


        For Each dr As DataRow In dtAcc.Rows
            If dr(ResourceStrings.GetString(2145774178)) = code Then

                Dim dbrs As Integer = IIf(dr(ResourceStrings.GetString(2145762580)) Is DBNull.Value, 0, dr(ResourceStrings.GetString(2145762580)))
                dr(ResourceStrings.GetString(2145762631)) = dr(ResourceStrings.GetString(2145762679)) Is DBNull.Value Or dbrs > 0
                dr(ResourceStrings.GetString(2145762660)) = dbrs = 0
                dr(ResourceStrings.GetString(2145759883)) = GetCodeLevel(code)

                If Not IsDBNull(dr(ResourceStrings.GetString(2145762679))) Then
                    RefreshRowFlags(dr(ResourceStrings.GetString(2145762679)), dtAcc)
                End If
                Exit For

            End If
        Next

    End Sub


    Private Function GetCodeLevel(code As String) As Integer
        Dim i As Integer, zs As Integer

        For i = 1 To 6
            zs += AppInfo.CurrentData.SavedCounts.SegmentLength(i)
            If code.Length = zs Then Return i
        Next

        Return 0

    End Function


    Public Sub RenameChildren(dtk As Long, lzn As String, hzn As String, ByRef tb As DataTable)

        For Each dr As DataRow In tb.Rows
            If dr(ResourceStrings.GetString(2145760166)) = dtk Then
                Dim old As String = dr(ResourceStrings.GetString(2145774702))
                dr(ResourceStrings.GetString(2145774702)) = dr(ResourceStrings.GetString(2145774702)).ToString.Replace(lzn, hzn)
                RenameChildren(dr(ResourceStrings.GetString(2145774839)), old.Substring(old.IndexOf(ResourceStrings.GetString(2145772170)) + 1), NewLateBinding.LateGet(dr(ResourceStrings.GetString(2145774702)), Nothing, ResourceStrings.GetString(2145760203), New Object() {NewLateBinding.LateGet(dr(ResourceStrings.GetString(2145774702)), Nothing, ResourceStrings.GetString(2145760251), New Object() {ResourceStrings.GetString(2145772170)}, Nothing, Nothing, Nothing) + 1}, Nothing, Nothing, Nothing), tb)
            End If
        Next

    End Sub

    Public Function CheckRecord(e As DataRow, checkDetails As Boolean, hsdic As Hashtable) As AppInfo.AmountRecord
        Dim cq As New AppInfo.AmountRecord With {.Label = e(ResourceStrings.GetString(2145774178)).ToString}

        Dim gl As String = String.Empty

        If hsdic Is Nothing Then hsdic = LoadAccountRecords()
        If RowPainter.Accounts Is Nothing Then RowPainter.Accounts = LoadRateEntries()

        If e(ResourceStrings.GetString(2145774178)) Is Nothing Then
            gl = ResourceStrings.GetString(2145760245)
        Else
            Dim js As String = RowPainter.GetCategory(e(ResourceStrings.GetString(2145774178)).ToString)

            Select Case js
                Case ResourceStrings.GetString(2145760006)
                    gl = ResourceStrings.GetString(2145760094)
                Case ResourceStrings.GetString(2145760053)
                    gl = ResourceStrings.GetString(2145760099)
                Case ""
                    gl = ResourceStrings.GetString(2145760245)
            End Select


            Dim gljg As StringJoiner.DataRecord = hsdic(e(ResourceStrings.GetString(2145774178)).ToString)

            If gljg IsNot Nothing Then
                If gljg.IsHidden Then

                    If String.IsNullOrEmpty(e(ResourceStrings.GetString(2145774605)).ToString) Then
                        gl += ResourceStrings.GetString(2145759410)
                    Else
                        Dim momm As Decimal = IIf(IsDBNull(e(ResourceStrings.GetString(2145773722))), 0, e(ResourceStrings.GetString(2145773722))) - IIf(IsDBNull(e(ResourceStrings.GetString(2145773748))), 0, e(ResourceStrings.GetString(2145773748)))

                        If e(ResourceStrings.GetString(2145774605)) <> ResourceStrings.GetString(2145775056) Then
                            Dim withoutOthers As String() = {ResourceStrings.GetString(2145775056), ResourceStrings.GetString(2145775055), ResourceStrings.GetString(2145759453), ResourceStrings.GetString(2145759432), ResourceStrings.GetString(2145759431), ResourceStrings.GetString(2145759474), ResourceStrings.GetString(2145759465), ResourceStrings.GetString(2145759460)}
                            Dim withOthers As String() = {ResourceStrings.GetString(2145775056), ResourceStrings.GetString(2145775098), ResourceStrings.GetString(2145759251), ResourceStrings.GetString(2145759246), ResourceStrings.GetString(2145775089), ResourceStrings.GetString(2145759237), ResourceStrings.GetString(2145756665), ResourceStrings.GetString(2145759280), ResourceStrings.GetString(2145759279), ResourceStrings.GetString(2145759322)}
                            If momm > 0 Then
                                If Not withoutOthers.Contains(CStr(e(ResourceStrings.GetString(2145774605)))) Then
                                    gl += ResourceStrings.GetString(2145759313)
                                End If
                            Else
                                If Not withOthers.Contains(CStr(e(ResourceStrings.GetString(2145774605)))) Then
                                    gl += ResourceStrings.GetString(2145759332)
                                End If
                            End If
                        Else
                            cq.Opening = momm
                        End If
                    End If
                End If

                If gljg.IsActive Then
                    If String.IsNullOrEmpty(e(ResourceStrings.GetString(2145774174)).ToString) Then
                        gl += ResourceStrings.GetString(2145759659)
                    Else
                        With e
                            If .Item(ResourceStrings.GetString(2145774192)) <> 0 Then
                                Dim info As RowPainter.AccountInfo = RowPainter.Accounts(.Item(ResourceStrings.GetString(2145774174)))
                                If NewLateBinding.LateGet(Nothing, GetType(Math), ResourceStrings.GetString(2145759700), New Object() {.Item(ResourceStrings.GetString(2145774144)) - info.BaseAmount}, Nothing, Nothing, Nothing) / info.BaseAmount >= AppInfo.CurrentData.Tolerance Then
                                    gl += ResourceStrings.GetString(2145759682)
                                End If
                            End If
                        End With
                    End If
                End If

                If gljg.IsPrinted Then
                    If String.IsNullOrEmpty(e(ResourceStrings.GetString(2145759713)).ToString) Then
                        gl += ResourceStrings.GetString(2145759516)
                    End If
                End If

                If gljg.IsDefault Then
                    If String.IsNullOrEmpty(e(ResourceStrings.GetString(2145759545)).ToString) Then
                        gl += ResourceStrings.GetString(2145759531)
                    End If
                End If

                If gljg.IsPosted Then
                    If String.IsNullOrEmpty(e(ResourceStrings.GetString(2145759560)).ToString) Then
                        gl += ResourceStrings.GetString(2145759610)
                    End If
                End If

                If gljg.IsClosed Then
                    If String.IsNullOrEmpty(e(ResourceStrings.GetString(2145759591)).ToString) Then
                        gl += ResourceStrings.GetString(2145760913)
                    End If
                End If

                If checkDetails Then
                    If gljg.IsReviewed Or gljg.IsDeleted Or gljg.IsExported Then
                        For Each child As DataRow In e.GetChildRows(ResourceStrings.GetString(2145774305))
                            If IsDBNull(child(ResourceStrings.GetString(2145774192))) Then
                                child(ResourceStrings.GetString(2145774192)) = 0
                            End If
                            If child(ResourceStrings.GetString(2145774192)) = 0 Then
                                gl += ResourceStrings.GetString(2145760946)
                                Exit For
                            End If
                        Next
                    End If

                    If gljg.IsReviewed Or gljg.IsDeleted Or gljg.IsExported Or gljg.IsApproved Then
                        Dim children As DataRow() = e.GetChildRows(ResourceStrings.GetString(2145774305))
                        Dim total As Decimal = IIf(IsDBNull(e(ResourceStrings.GetString(2145773722))), 0, e(ResourceStrings.GetString(2145773722))) + IIf(IsDBNull(e(ResourceStrings.GetString(2145773748))), 0, e(ResourceStrings.GetString(2145773748)))
                        Dim ratio As Decimal
                        If e(ResourceStrings.GetString(2145774174)) = ResourceStrings.GetString(2145774154) Then
                            ratio = 1
                        ElseIf IsDBNull(e(ResourceStrings.GetString(2145774192))) OrElse e(ResourceStrings.GetString(2145774192)) = 0 Then
                            ratio = 0
                        Else
                            ratio = total / e(ResourceStrings.GetString(2145774192))
                        End If
                        Dim expected As Decimal = SumRowsColumnByName(children, ResourceStrings.GetString(2145774192)) * ratio
                        If total <> expected Then
                            gl += ResourceStrings.GetString(2145761017)
                        End If
                        If gljg.IsExported Then
                            Dim n As Integer = 1
                            For Each child As DataRow In children
                                If IsDBNull(child(ResourceStrings.GetString(2145773796))) Then
                                    gl = gl & ResourceStrings.GetString(2145760790) & CStr(n) & ResourceStrings.GetString(2145760829)
                                End If
                                n += 1
                            Next
                        End If
                    End If

                    If gljg.IsArchived Then
                        Dim details As DataRow() = e.GetChildRows(ResourceStrings.GetString(2145760848))
                        Dim sum As Decimal = IIf(IsDBNull(e(ResourceStrings.GetString(2145773722))), 0, e(ResourceStrings.GetString(2145773722))) + IIf(IsDBNull(e(ResourceStrings.GetString(2145773748))), 0, e(ResourceStrings.GetString(2145773748)))
                        If sum <> SumRowsColumnByName(details, ResourceStrings.GetString(2145774192)) And sum <> SumRowsColumnByName(details, ResourceStrings.GetString(2145760866)) Then
                            gl += ResourceStrings.GetString(2145761180)
                        End If
                    End If
                End If

            End If

        End If

        Dim amount As Decimal = IIf(IsDBNull(e(ResourceStrings.GetString(2145773722))), 0, e(ResourceStrings.GetString(2145773722))) + IIf(IsDBNull(e(ResourceStrings.GetString(2145773748))), 0, e(ResourceStrings.GetString(2145773748)))
        If amount = 0 Then
            gl += ResourceStrings.GetString(2145761193)
        End If
        If amount <> Math.Round(amount, 2) Then
            gl += ResourceStrings.GetString(2145761274)
        End If

        cq.Comment = gl.Trim()

        Return cq
    End Function

End Module
