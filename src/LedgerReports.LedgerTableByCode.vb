Imports System.Runtime.InteropServices

Partial Module LedgerReports

    Public Function BuildLedgerTable(ByVal am As Integer, ByVal nm As Integer, ByVal ncurrency As Integer, ByVal strAccTyp As String, ByVal Subtotal As Boolean, ByVal overview As Boolean) As DataTable
        Try
            Dim inpAcc As StringJoiner.DataRecord = LoadAccountRecord(strAccTyp)
            Dim nextLength As Integer = CInt(AppInfo.CurrentData.SavedCounts.LengthOfLevel()(AppInfo.CurrentData.SavedCounts.LevelOfLength()(Len(strAccTyp)) + 1))

            Dim strSql As String
            strSql = ResourceStrings.GetString(2145704651) & Convert.ToDateTime(am & ResourceStrings.GetString(2145768153) & nm & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145704535) & strAccTyp & ResourceStrings.GetString(2145704121) & nextLength & ResourceStrings.GetString(2145703411)

            Dim dtRawList As DataTable = QueryTable(strSql)
            Dim dtRawListTemplate As DataTable = dtRawList.Clone()
            dtRawListTemplate.Columns(8).DataType = Type.GetType(ResourceStrings.GetString(2145760543))
            dtRawListTemplate.Columns(9).DataType = Type.GetType(ResourceStrings.GetString(2145760543))

            Dim lastPeriod As New AppInfo.PreviousPeriod(am)
            If Not lastPeriod.Month = 12 Then
                strSql = ResourceStrings.GetString(2145692365) & Convert.ToDateTime(am & ResourceStrings.GetString(2145768153) & nm & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145692227) & nm & ResourceStrings.GetString(2145692638) & am & ResourceStrings.GetString(2145692621) & lastPeriod.Year & ResourceStrings.GetString(2145691710) & lastPeriod.Month & ResourceStrings.GetString(2145691734) & strAccTyp & ResourceStrings.GetString(2145692129) & nextLength & ResourceStrings.GetString(2145691957) & nm & ResourceStrings.GetString(2145693348) & am & ResourceStrings.GetString(2145693405)
            Else
                strSql = ResourceStrings.GetString(2145692365) & Convert.ToDateTime(am & ResourceStrings.GetString(2145768153) & nm & ResourceStrings.GetString(2145704542)).Date & ResourceStrings.GetString(2145692227) & nm & ResourceStrings.GetString(2145692638) & am & ResourceStrings.GetString(2145693223) & lastPeriod.Year & ResourceStrings.GetString(2145691710) & lastPeriod.Month & ResourceStrings.GetString(2145691734) & strAccTyp & ResourceStrings.GetString(2145692129) & nextLength & ResourceStrings.GetString(2145691957) & nm & ResourceStrings.GetString(2145693348) & am & ResourceStrings.GetString(2145693405)
            End If

            Dim dtOLD As DataTable = QueryTable(strSql)
            If dtOLD.Rows.Count = 0 Then
                Dim drDefault As DataRow = dtOLD.NewRow()
                drDefault(ResourceStrings.GetString(2145702856)) = 0
                drDefault(ResourceStrings.GetString(2145774178)) = strAccTyp
                drDefault(ResourceStrings.GetString(2145699461)) = inpAcc.Caption
                drDefault(ResourceStrings.GetString(2145774130)) = FormatDateTime(Convert.ToDateTime(am & ResourceStrings.GetString(2145768153) & nm & ResourceStrings.GetString(2145704542)).Date, DateFormat.ShortDate)
                drDefault(ResourceStrings.GetString(2145774356)) = String.Empty
                drDefault(ResourceStrings.GetString(2145774390)) = ResourceStrings.GetString(2145702852)
                drDefault(ResourceStrings.GetString(2145702903)) = nm - 1
                drDefault(ResourceStrings.GetString(2145702880)) = am
                drDefault(ResourceStrings.GetString(2145702684)) = 0
                drDefault(ResourceStrings.GetString(2145702670)) = 0
                drDefault(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145702713)
                drDefault(ResourceStrings.GetString(2145702710)) = 0
                dtOLD.Rows.Add(drDefault)
            End If

            Dim codeLength As Integer = strAccTyp.Length
            Dim childLength As Integer = CInt(AppInfo.CurrentData.SavedCounts.LengthOfLevel()(AppInfo.CurrentData.SavedCounts.LevelOfLength()(codeLength) + 1))

            If Subtotal Then
                If overview Then
                    strSql = ResourceStrings.GetString(2145693537) & codeLength & ResourceStrings.GetString(2145692720) & childLength & ResourceStrings.GetString(2145692744) & nm & ResourceStrings.GetString(2145692959) & am & ResourceStrings.GetString(2145692991) & codeLength & ResourceStrings.GetString(2145693010) & childLength & ResourceStrings.GetString(2145693048) & codeLength & ResourceStrings.GetString(2145690271) & strAccTyp & ResourceStrings.GetString(2145690250)
                Else
                    strSql = ResourceStrings.GetString(2145693537) & codeLength & ResourceStrings.GetString(2145692720) & childLength & ResourceStrings.GetString(2145692744) & nm & ResourceStrings.GetString(2145692959) & am & ResourceStrings.GetString(2145690158) & codeLength & ResourceStrings.GetString(2145693010) & childLength & ResourceStrings.GetString(2145693048) & codeLength & ResourceStrings.GetString(2145690271) & strAccTyp & ResourceStrings.GetString(2145690250)
                End If
            Else
                If overview Then
                    strSql = ResourceStrings.GetString(2145693537) & codeLength & ResourceStrings.GetString(2145692720) & childLength & ResourceStrings.GetString(2145692744) & nm & ResourceStrings.GetString(2145692959) & am & ResourceStrings.GetString(2145690223) & (Not Subtotal) & ResourceStrings.GetString(2145692991) & codeLength & ResourceStrings.GetString(2145693010) & childLength & ResourceStrings.GetString(2145693048) & codeLength & ResourceStrings.GetString(2145690271) & strAccTyp & ResourceStrings.GetString(2145690250)
                Else
                    strSql = ResourceStrings.GetString(2145693537) & codeLength & ResourceStrings.GetString(2145692720) & childLength & ResourceStrings.GetString(2145692744) & nm & ResourceStrings.GetString(2145692959) & am & ResourceStrings.GetString(2145690223) & (Not Subtotal) & ResourceStrings.GetString(2145690158) & codeLength & ResourceStrings.GetString(2145693010) & childLength & ResourceStrings.GetString(2145693048) & codeLength & ResourceStrings.GetString(2145690271) & strAccTyp & ResourceStrings.GetString(2145690250)
                End If
            End If

            Dim dtOLD_r As DataTable = QueryTable(strSql)
            If dtOLD_r.Rows.Count > 0 Then
                For Each aaColumn As DataColumn In dtOLD.Columns
                    For Each cColumn As DataColumn In dtOLD_r.Columns
                        If cColumn.ColumnName = aaColumn.ColumnName Then
                            dtOLD.Rows(0)(aaColumn.ColumnName) = IIf(IsDBNull(dtOLD.Rows(0)(aaColumn.ColumnName)), 0, dtOLD.Rows(0)(aaColumn.ColumnName)) + IIf(IsDBNull(dtOLD_r.Rows(0)(aaColumn.ColumnName)), 0, dtOLD_r.Rows(0)(aaColumn.ColumnName))
                        End If
                    Next
                Next
            End If

            Dim drRawListr As DataRow
            drRawListr = dtRawListTemplate.NewRow()

            For Each iColumn As DataColumn In dtOLD.Columns
                drRawListr(iColumn.ColumnName) = dtOLD.Rows(0)(iColumn.ColumnName)
            Next

            dtRawListTemplate.Rows.Add(drRawListr)

            Dim aryCurrencyRecord_l() As AppInfo.AmountRecord
            Dim aryCurrencyRecord_c() As AppInfo.AmountRecord
            aryCurrencyRecord_l = New AppInfo.AmountRecord(dtRawListTemplate.Columns.Count - 1) {}
            aryCurrencyRecord_c = New AppInfo.AmountRecord(dtRawListTemplate.Columns.Count - 1) {}

            Dim i2 As Integer
            For i2 = 0 To dtRawListTemplate.Columns.Count - 1
                Dim currencyRecord As New AppInfo.AmountRecord With {.Label = dtRawListTemplate.Columns(i2).ColumnName, .Opening = 0}
                aryCurrencyRecord_l(i2) = currencyRecord
                aryCurrencyRecord_c(i2) = currencyRecord
                If dtRawListTemplate.Columns(i2).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or dtRawListTemplate.Columns(i2).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                    Dim currencyRecord_c As New AppInfo.AmountRecord()
                    currencyRecord_c.Label = dtRawListTemplate.Columns(i2).ColumnName
                    currencyRecord_c.Opening = IIf(IsDBNull(dtRawListTemplate.Rows(0)(i2)), 0, dtRawListTemplate.Rows(0)(i2))
                    aryCurrencyRecord_c(i2) = currencyRecord_c
                End If
            Next

            If Subtotal Then
                If overview Then
                    strSql = ResourceStrings.GetString(2145690498) & nextLength & ResourceStrings.GetString(2145703653) & am & ResourceStrings.GetString(2145703917) & nm & ResourceStrings.GetString(2145703683) & ncurrency & ResourceStrings.GetString(2145703715) & strAccTyp & ResourceStrings.GetString(2145689694)
                Else
                    strSql = ResourceStrings.GetString(2145690498) & nextLength & ResourceStrings.GetString(2145703653) & am & ResourceStrings.GetString(2145703917) & nm & ResourceStrings.GetString(2145703683) & ncurrency & ResourceStrings.GetString(2145703715) & strAccTyp & ResourceStrings.GetString(2145690061)
                End If
            Else
                If overview Then
                    strSql = ResourceStrings.GetString(2145690498) & nextLength & ResourceStrings.GetString(2145703653) & am & ResourceStrings.GetString(2145703917) & nm & ResourceStrings.GetString(2145703683) & ncurrency & ResourceStrings.GetString(2145703715) & strAccTyp & ResourceStrings.GetString(2145702943) & (Not Subtotal) & ResourceStrings.GetString(2145691283)
                Else
                    strSql = ResourceStrings.GetString(2145690498) & nextLength & ResourceStrings.GetString(2145703653) & am & ResourceStrings.GetString(2145703917) & nm & ResourceStrings.GetString(2145703683) & ncurrency & ResourceStrings.GetString(2145703715) & strAccTyp & ResourceStrings.GetString(2145702943) & (Not Subtotal) & ResourceStrings.GetString(2145691136)
                End If
            End If

            Dim dtE_E As DataTable = QueryTable(strSql)
            Dim lastMonth As Integer = nm
            Dim lbValue As Decimal
            Dim i3 As Integer

            For Each drdTemplateItem As DataRow In dtE_E.Rows
                If lastMonth <> drdTemplateItem(ResourceStrings.GetString(2145703386)) Then

                    Dim drTemplate As DataRow
                    drTemplate = dtRawListTemplate.NewRow()
                    drTemplate(ResourceStrings.GetString(2145774390)) = lastMonth & ResourceStrings.GetString(2145703383)
                    drTemplate(ResourceStrings.GetString(2145699461)) = dtRawListTemplate.Rows(0)(ResourceStrings.GetString(2145699461))

                    For i2 = 0 To dtRawListTemplate.Columns.Count - 1
                        If dtRawListTemplate.Columns(i2).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or dtRawListTemplate.Columns(i2).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                            For i3 = 0 To aryCurrencyRecord_l.Length - 1
                                If aryCurrencyRecord_l(i3).Label = dtRawListTemplate.Columns(i2).ColumnName Then
                                    drTemplate(i2) = aryCurrencyRecord_l(i3).Opening
                                    Exit For
                                End If
                            Next
                        End If
                    Next

                    drTemplate(ResourceStrings.GetString(2145702856)) = 2

                    dtRawListTemplate.Rows.Add(drTemplate)

                    Dim drTemplate_c As DataRow
                    drTemplate_c = dtRawListTemplate.NewRow()
                    drTemplate_c(ResourceStrings.GetString(2145774390)) = ResourceStrings.GetString(2145703360)
                    drTemplate_c(ResourceStrings.GetString(2145699461)) = dtRawListTemplate.Rows(0)(ResourceStrings.GetString(2145699461))

                    For i2 = 0 To dtRawListTemplate.Columns.Count - 1
                        If dtRawListTemplate.Columns(i2).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or dtRawListTemplate.Columns(i2).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                            Dim i5 As Integer
                            For i5 = 0 To aryCurrencyRecord_c.Length - 1
                                If aryCurrencyRecord_c(i5).Label = dtRawListTemplate.Columns(i2).ColumnName Then
                                    drTemplate_c(i2) = aryCurrencyRecord_c(i5).Opening
                                    Exit For
                                End If
                            Next
                        End If
                    Next

                    drTemplate_c(ResourceStrings.GetString(2145702856)) = 3

                    dtRawListTemplate.Rows.Add(drTemplate_c)

                    For i2 = 0 To aryCurrencyRecord_l.Length - 1
                        aryCurrencyRecord_l(i2).Opening = 0
                    Next i2

                End If

                Dim drTemplate_e As DataRow
                drTemplate_e = dtRawListTemplate.NewRow()

                For Each iColumn As DataColumn In dtE_E.Columns

                    If Left(drdTemplateItem(ResourceStrings.GetString(2145774356)).ToString, 1) = ResourceStrings.GetString(2145773853) And strAccTyp.Substring(0, 1) = 5 Then

                        If iColumn.DataType = Type.GetType(ResourceStrings.GetString(2145760543)) And (iColumn.ColumnName <> ResourceStrings.GetString(2145702684) And iColumn.ColumnName <> ResourceStrings.GetString(2145702670)) Then
                            drdTemplateItem(iColumn.ColumnName) = 0
                        End If
                    End If

                    drTemplate_e(iColumn.ColumnName) = drdTemplateItem(iColumn.ColumnName)

                    If iColumn.DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Then
                        If IsDBNull(drdTemplateItem(iColumn.ColumnName)) Then
                            lbValue = 0
                        Else
                            lbValue = drdTemplateItem(iColumn.ColumnName)
                        End If

                        Dim i As Integer

                        For i = 0 To aryCurrencyRecord_l.Length - 1
                            If aryCurrencyRecord_l(i).Label = iColumn.ColumnName Then

                                aryCurrencyRecord_l(i).Opening = aryCurrencyRecord_l(i).Opening + lbValue
                                aryCurrencyRecord_c(i).Opening = aryCurrencyRecord_c(i).Opening + lbValue

                                Exit For
                            End If
                        Next

                    End If
                Next

                drTemplate_e(ResourceStrings.GetString(2145774130)) = drTemplate_e(ResourceStrings.GetString(2145774130)).ToString.Substring(0, 10)
                dtRawListTemplate.Rows.Add(drTemplate_e)

                lastMonth = drdTemplateItem(ResourceStrings.GetString(2145703386))
            Next

            Dim drTemplate_L As DataRow
            drTemplate_L = dtRawListTemplate.NewRow()
            drTemplate_L(ResourceStrings.GetString(2145774390)) = lastMonth & ResourceStrings.GetString(2145703383)
            drTemplate_L(ResourceStrings.GetString(2145699461)) = dtRawListTemplate.Rows(0)(ResourceStrings.GetString(2145699461))

            Dim i4 As Integer
            For i4 = 0 To dtRawListTemplate.Columns.Count - 1
                If dtRawListTemplate.Columns(i4).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or dtRawListTemplate.Columns(i4).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                    Dim inums As Integer = 0
                    For inums = 0 To aryCurrencyRecord_l.Length - 1
                        If aryCurrencyRecord_l(inums).Label = dtRawListTemplate.Columns(i4).ColumnName Then
                            drTemplate_L(i4) = aryCurrencyRecord_l(inums).Opening
                            Exit For
                        End If
                    Next
                End If
            Next

            drTemplate_L(ResourceStrings.GetString(2145702856)) = 2

            dtRawListTemplate.Rows.Add(drTemplate_L)

            Dim drTemplate_CB As DataRow
            drTemplate_CB = dtRawListTemplate.NewRow()
            drTemplate_CB(ResourceStrings.GetString(2145774390)) = ResourceStrings.GetString(2145703360)
            drTemplate_CB(ResourceStrings.GetString(2145699461)) = dtRawListTemplate.Rows(0)(ResourceStrings.GetString(2145699461))

            For i4 = 0 To dtRawListTemplate.Columns.Count - 1
                If dtRawListTemplate.Columns(i4).DataType = Type.GetType(ResourceStrings.GetString(2145760543)) Or dtRawListTemplate.Columns(i4).DataType = Type.GetType(ResourceStrings.GetString(2145760512)) Then
                    Dim inums As Integer = 0
                    For inums = 0 To aryCurrencyRecord_c.Length - 1
                        If aryCurrencyRecord_c(inums).Label = dtRawListTemplate.Columns(i4).ColumnName Then
                            drTemplate_CB(i4) = aryCurrencyRecord_c(inums).Opening
                            Exit For
                        End If
                    Next
                End If
            Next

            drTemplate_CB(ResourceStrings.GetString(2145702856)) = 3

            dtRawListTemplate.Rows.Add(drTemplate_CB)

            Dim decMoney As Decimal
            decMoney = IIf(IsDBNull(dtRawListTemplate.Rows(0)(ResourceStrings.GetString(2145702710))), 0, dtRawListTemplate.Rows(0)(ResourceStrings.GetString(2145702710)))

            Dim decExpence As Decimal, decRevenue As Decimal
            For Each dr As DataRow In dtRawListTemplate.Rows

                Select Case dr(ResourceStrings.GetString(2145702856))
                    Case 1
                        decExpence = IIf(IsDBNull(dr(ResourceStrings.GetString(2145702684))), 0, dr(ResourceStrings.GetString(2145702684)))
                        decRevenue = IIf(IsDBNull(dr(ResourceStrings.GetString(2145702670))), 0, dr(ResourceStrings.GetString(2145702670)))
                    Case 0, 2, 3
                        decExpence = 0
                        decRevenue = 0
                End Select

                decMoney = decMoney + decExpence - decRevenue

                If decMoney > 0 Then
                    dr(ResourceStrings.GetString(2145702710)) = decMoney
                    dr(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145773893)
                ElseIf decMoney < 0 Then
                    dr(ResourceStrings.GetString(2145702710)) = Math.Abs(decMoney)
                    dr(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145773866)
                Else
                    dr(ResourceStrings.GetString(2145702710)) = decMoney
                    dr(ResourceStrings.GetString(2145773903)) = ResourceStrings.GetString(2145702713)
                End If
            Next

            BuildLedgerTable = dtRawListTemplate

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            BuildLedgerTable = Nothing
        End Try

    End Function

End Module
