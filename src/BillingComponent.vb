' Builds one internal-transfer voucher for a given year and month in BillingDataSet, then saves
' it. ApplyColumnDefaults sets column defaults on three tables, filling fields that
' GenerateMonthlyInvoices leaves unset. GenerateMonthlyInvoices adds one header row and then line
' rows from FPLX and ZB. For each ZB row it also adds summary rows from the matching FJMX rows.
' CommitBilling reads _年, _月 and _发票号, so it must run after generation, and it saves only when
' there are at least two line rows.
Partial Public NotInheritable Class BillingComponent
#Region " - 变量 - "
    Private _发票号 As String
    Private _年 As Long
    Private _月 As Long
#End Region
#Region " - Sub - "
    ''' <summary>
    ''' Defaults apply only to rows added afterwards through the binding sources, so this must run
    ''' before GenerateMonthlyInvoices for its rows to receive them.
    ''' </summary>
    Public Sub ApplyColumnDefaults() '基础属性设定
        '设置默认值
        Me.BillingDataSet.GetTable26.Columns.Item(dj.JJ_JZR).DefaultValue = Now.Date
        Me.BillingDataSet.GetTable26.Columns.Item(dj.JJ_FPLX).DefaultValue = 6
        Me.BillingDataSet.GetTable27.Columns.Item(dj.JJ_BB).DefaultValue = dj.BB_MR
        Me.BillingDataSet.GetTable27.Columns.Item(dj.JJ_HL).DefaultValue = 1
        Me.BillingDataSet.GetTable27.Columns.Item(dj.JJ_DFJE).DefaultValue = 0
        Me.BillingDataSet.GetTable28.Columns.Item(dj.JJ_KJKM).DefaultValue = String.Empty
        Me.BillingDataSet.GetTable28.Columns.Item(dj.JJ_BB_MX).DefaultValue = dj.BB_MR
        Me.BillingDataSet.GetTable28.Columns.Item(dj.JJ_HL).DefaultValue = 1
        Me.BillingDataSet.GetTable28.Columns.Item(dj.JJ_DFJE).DefaultValue = 0
    End Sub
    Public Sub GenerateMonthlyInvoices(ByVal FPLX As DataTable, ByVal ZB As DataTable, _
                            ByVal FJMX As DataTable, ByVal Rows As Hashtable, _
                            ByVal 传入年 As Long, ByVal 传入月 As Long)
        Try
            _年 = 传入年
            _月 = 传入月

            ' Each AddNew here also moves Position to the new row (Mono's BindingSource.AddNew leaves it
            ' where it was), so Current is the row just added.
            Me.InvoiceBindingSource.Position = Me.InvoiceBindingSource.IndexOf(Me.InvoiceBindingSource.AddNew())

            ' Built from the year and month directly, whatever the current culture: month 3 of
            ' 2024 gives the first of March.
            Dim NDate As New Date(CInt(传入年), CInt(传入月), 1)

            ' The posting date is the last day of the month: year 2024, month 2 gives 29 days, so
            ' 29 February 2024.
            Dim DaysInMonth As Integer = System.DateTime.DaysInMonth(NDate.Year, NDate.Month)
            Dim lastDayOfMonthDT As New DateTime(NDate.Year, NDate.Month, DaysInMonth)

            With CType(InvoiceBindingSource.Current, DataRowView)
                .Item(dj.GYS_QSND) = 传入月 '转出月份
                .Item(dj.JJ_FPLX) = 6
                .Item(dj.JJ_JZR) = lastDayOfMonthDT '记账时间
                .Item(dj.JJ_ZY) = "内部转账"
                .Item(dj.JJ_CWFYCB) = True
                .Item(dj.JJ_CWKJ) = True
                .Item(dj.JJ_SJB) = Now '时间
                .Item(dj.JJ_XGB) = Now '时间
                .Item(dj.JJ_JZB) = Now '时间
                ' The prefix is the transfer text plus the year and the month padded to two
                ' digits, so year 2024, month 3 gives "内部转账202403" and a second string with " 号"
                ' added. The result is kept in _发票号 for the message in CommitBilling.
                _发票号 = RowPainter.NextNumber(dj.JJ_FPH, Me.BillingDataSet.GetTable26().TableName, "内部转账" & 传入年 & 传入月.ToString().PadLeft(2, "0"c), "内部转账" & 传入年 & 传入月.ToString().PadLeft(2, "0"c) & " 号")

                .Item(dj.JJ_FPH) = _发票号   '凭证号
            End With
            '2、成本结转
            InvoiceBindingSource.EndEdit()

            ' Each FPLX row gives one line row whose debit and credit are both set to that row's
            ' amount.
            For Each row As DataRow In FPLX.Rows
                Me.LineItemBindingSource.Position = Me.LineItemBindingSource.IndexOf(Me.LineItemBindingSource.AddNew())

                With CType(Me.LineItemBindingSource.Current, DataRowView)
                    .Item(dj.JJ_FPHM_XZ) = "-"
                    .Item(dj.JJ_KJKM) = row(dj.JJ_KM) '会计科目
                    .Item(dj.JJ_BQJFJE) = 0  '本期借方金额
                    .Item(dj.JJ_BQDFJE) = 0 '本期贷方金额
                    .Item(dj.JJ_JFJE) = row(dj.JJ_JE) '借方金额
                    .Item(dj.JJ_DFJE) = row(dj.JJ_JE) '贷方金额

                End With

            Next

            ' Unlike FPLX rows, ZB rows take their account from JJ_KMMC_DB and put the debit
            ' amount in JJ_JFJE_DB.
            For Each row As DataRow In ZB.Rows
                Me.LineItemBindingSource.Position = Me.LineItemBindingSource.IndexOf(Me.LineItemBindingSource.AddNew())

                Dim dv As DataView
                With CType(Me.LineItemBindingSource.Current, DataRowView)
                    .Item(dj.JJ_FPHM_XZ) = "-"
                    .Item(dj.JJ_KJKM) = row(dj.JJ_KMMC_DB) '会计科目
                    .Item(dj.JJ_BQJFJE) = 0  '本期借方金额
                    .Item(dj.JJ_BQDFJE) = 0 '本期贷方金额
                    .Item(dj.JJ_JFJE_DB) = row(dj.JJ_JE)
                    .Item(dj.JJ_DFJE) = row(dj.JJ_JE) '贷方金额

                    Me.LineItemBindingSource.EndEdit()

                    ' Filtering a copy leaves FJMX unfiltered for the next ZB row. The filter is
                    ' dj.Filter_KJKM, then the new row's account, then dj.Filter_End.
                    dv = FJMX.Copy().DefaultView
                    dv.RowFilter = dj.Filter_KJKM & .Item(dj.JJ_KJKM) & dj.Filter_End
                End With

                '3.贷项金额行
                For Each nrow As DataRow In dv.ToTable().Rows

                    ' A null JJ_SR counts as 0. Total 150.40 with income 100 gives 50.40 and adds
                    ' a row. Income equal to or above the total adds none.
                    Dim ncost As Decimal = System.Math.Round(nrow(dj.JJ_ZJE) - IIf(IsDBNull(nrow(dj.JJ_SR)), 0, nrow(dj.JJ_SR)), 2)

                    If ncost > 0 Then
                        Me.SummaryBindingSource.Position = Me.SummaryBindingSource.IndexOf(Me.SummaryBindingSource.AddNew())

                        With CType(Me.SummaryBindingSource.Current, DataRowView)
                            .Item(dj.JJ_KJKM_QS) = nrow(dj.GYS_KJKM) '会计科目
                            ' The stored credit is recomputed without rounding, so it can differ
                            ' from the rounded value that passed the check.
                            .Item(dj.JJ_DFJE) = nrow(dj.JJ_ZJE) - IIf(IsDBNull(nrow(dj.JJ_SR)), 0, nrow(dj.JJ_SR))
                        End With
                    End If

                Next

                ' Commits the last summary row added for this ZB row.
                Me.SummaryBindingSource.EndEdit()

            Next

        Catch ex As Exception
            ' An exception stops generation partway, and rows added before it stay in the dataset.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub
    Public Sub CommitBilling()
        Try

            Me.InvoiceBindingSource.EndEdit()
            Me.LineItemBindingSource.EndEdit()

            Me.SummaryBindingSource.EndEdit()

            ' Count includes any line rows the binding source already held, so a single new row
            ' plus one older row still passes.
            If LineItemBindingSource.Count < 2 Then
                Dim msg As String = _年 & "年第" & _月 & "月,暂无需要转账的数据" & "." & Chr(13) & Chr(10)
                msg = msg & "分录数数据可能不全" & Chr(13) & Chr(10)
                msg = msg & "如：" & Chr(13) & Chr(10)
                msg = msg & "当次生成的数据只有一行，另外一行数据为该月之前各月生成的。"
                MsgBox(msg, MsgBoxStyle.Information, AppInfo.AppTitle)
            Else

                ' All three connections get the same settings string before UpdateAll uses them.
                PaymentAdapter.GetConnection.ConnectionString = SettingsHelper.GetSettings.accConnectionString
                InvoiceAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString

                TableAdapterManager1.GetActiveConnection.ConnectionString = SettingsHelper.GetSettings.accConnectionString

                ' Header, line and summary rows are written in one UpdateAll call.
                TableAdapterManager1.UpdateAll(BillingDataSet)

                MsgBox("凭证单号为：" & LedgerReports.FormatCode(_发票号, False), MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Catch ex As Exception
            ' Save failures are only shown. The dataset keeps its pending changes.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub
#End Region


End Class
