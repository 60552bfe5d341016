Imports System.Collections
Imports System.IO
Imports garlatec

' The components' jobs through the program's own classes, on an account set made by
' DataBaseInf.CreateAccountSet.
Public Class ComponentTests
    Inherits AccountSetTest

    <Fact>
    Public Sub RecordCursorMovesOverTheRowsOfItsQuery()
        For Each sx As String In {"a", "b", "c"}
            LedgerReports.ExecuteNonQuery("INSERT INTO zt (sx) VALUES ('" & sx & "')")
        Next
        Dim cursor As New RecordCursor(SettingsHelper.GetSettings().accConnectionString, "SELECT * FROM zt ORDER BY inter")

        Assert.Equal("a", cursor.GetField("sx"))
        cursor.MoveToLast()
        Assert.Equal("c", cursor.GetField("sx"))
        cursor.MovePrevious()
        Assert.Equal("b", cursor.GetField("sx"))
        cursor.MoveBy(2)
        Assert.True(cursor.IsPastEnd())
        cursor.ResetPosition()
        cursor.MovePrevious()
        Assert.True(cursor.IsBeforeStart())
    End Sub

    <Fact>
    Public Sub RecordCursorWritesAnAddedRowBack()
        LedgerReports.ExecuteNonQuery("INSERT INTO zt (sx) VALUES ('a')")
        Dim cursor As New RecordCursor(SettingsHelper.GetSettings().accConnectionString, "SELECT * FROM zt")

        cursor.StartAdd()
        cursor.SetField("sx", "b")
        cursor.SetField("nd", 2024)
        cursor.CommitPending()

        Dim t As DataTable = LedgerReports.QueryTable("SELECT sx, nd FROM zt ORDER BY inter")
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal("b", t.Rows(1)("sx"))
        Assert.Equal(2024, CInt(t.Rows(1)("nd")))
    End Sub

    <Fact>
    Public Sub ChangeMonitorFlagsAnEditedControlUntilReset()
        Dim monitor As New ChangeMonitor()
        Dim box As New TextBox() With {.Text = "a"}
        Dim raised As New List(Of Boolean)
        AddHandler monitor.Changed, Sub(sender, e) raised.Add(e.IsSelected())
        monitor.SetMonitorForChanges(box, True)

        box.Text = "b"
        Assert.Same(box, monitor.GetMonitoredControls().Single())
        box.Text = "a"
        Assert.Empty(monitor.GetMonitoredControls())
        box.Text = "c"
        monitor.ResetAll()
        Assert.Empty(monitor.GetMonitoredControls())
        ' After the reset "c" is the value to compare with, so going back to "a" is a change.
        box.Text = "a"
        Assert.Same(box, monitor.GetMonitoredControls().Single())
        Assert.Equal({True, False, True, True}, raised.ToArray())
    End Sub

    <Fact>
    Public Sub DataTableExporterWritesABlockPerRow()
        Dim folder As String = Path.GetDirectoryName(_path)
        Dim file As String = Path.GetFileNameWithoutExtension(_path) & ".export"
        Dim table As New DataTable()
        table.Columns.Add(ResourceStrings.ect(2145870942))
        table.Columns.Add(ResourceStrings.ect(2145822076))
        table.Rows.Add("tblA", "first caption")
        table.Rows.Add("tblB", "second caption")
        Dim exporter As New DataTableExporter()
        exporter.SetFileName(file)
        exporter.SetDirectory(folder)
        exporter.OpenOutput(Nothing)
        Try
            exporter.Configure(table, New ResourceInstaller(), 0, 0, 0, 0, 0, 0)
        Finally
            exporter.CloseStream()
        End Try

        Dim text As String = System.IO.File.ReadAllText(Path.Combine(folder, file), System.Text.Encoding.Default)
        System.IO.File.Delete(Path.Combine(folder, file))
        Assert.Contains("first caption", text)
        Assert.True(text.IndexOf("tblA", StringComparison.Ordinal) < text.IndexOf("tblB", StringComparison.Ordinal))
    End Sub

    ' Month-end transfer: a revenue account's balance (ClosePrice - HighPrice) becomes a debit line and the
    ' profit account's line takes the balancing credit, both under one voucher header of the last day.
    <Fact>
    Public Sub PostingTransfersABalanceToTheProfitAccount()
        AppInfo.CurrentData = New AppInfo.ProgramConfig With {.CurrentYear = 2024, .CurrentMonth = 2, .UserName = "clerk", .Endpoint = "4103"}
        Dim accounts As New DataTable()
        accounts.Columns.Add("账户")
        accounts.Columns.Add("摘要内容")
        accounts.Columns.Add("明暗标志", GetType(Integer))
        accounts.Rows.Add("6001", "sales", 0)
        accounts.Rows.Add("4103", "profit", 1)
        Dim open As New Hashtable From {{"6001", New StringJoiner.DataRecord With {.IsLocked = True}},
                                        {"4103", New StringJoiner.DataRecord With {.IsLocked = True}}}
        Dim balances As New Hashtable From {{"6001", New AppInfo.PriceRecord With {.ClosePrice = 500, .HighPrice = 200}}}
        Dim posting As New PostingComponent()

        posting.ApplyColumnDefaults()
        posting.FillPostingRows(balances, accounts, open)

        Dim header As DataRow = posting.DataSet.GetTable26().Rows.Cast(Of DataRow)().Single()
        Assert.Equal(New Date(2024, 2, 29), CDate(header(1)))
        Assert.Equal("clerk", header("制单人"))
        Assert.False(String.IsNullOrEmpty(CStr(header(ResourceStrings.GetString(2145774356)))))
        Dim lines As DataRow() = header.GetChildRows(ResourceStrings.GetString(2145774275))
        Assert.Equal(2, lines.Length)
        Assert.Equal("sales", lines(0)("摘要"))
        Assert.Equal(300D, lines(0)("发生额_借"))
        Assert.Equal("profit", lines(1)("摘要"))
        Assert.Equal(300D, lines(1)("发生额_贷"))
    End Sub

    ' Detailed transfer: a marker whose total is 0 is deleted, and the marker after it still gets its total.
    <Fact>
    Public Sub DetailedPostingFillsTheMarkerAfterADeletedOne()
        AppInfo.CurrentData = New AppInfo.ProgramConfig With {.CurrentYear = 2024, .CurrentMonth = 2, .UserName = "clerk", .Endpoint = "4103"}
        Dim accounts As New DataTable()
        accounts.Columns.Add("账户")
        accounts.Columns.Add("摘要内容")
        accounts.Columns.Add("明暗标志", GetType(Integer))
        accounts.Columns.Add("借贷标志")
        accounts.Rows.Add("6001", "sales", 0, 摘要行_.左借右贷)
        accounts.Rows.Add("4103", "year profit", 1, 摘要行_.左借右贷)
        accounts.Rows.Add("4104", "month profit", 1, "")
        Dim open As New Hashtable
        For Each code As String In {"6001", "4103", "4104"}
            open.Add(code, New StringJoiner.DataRecord With {.IsLocked = True})
        Next
        Dim balances As New Hashtable From {{"6001", New AppInfo.PriceRecord With {.ClosePrice = 200, .HighPrice = 500}}}
        Dim posting As New PostingComponent()
        posting.ApplyColumnDefaults()

        Dim shown As List(Of String) = ModalAnswers.Answering(Sub() posting.FillPostingRowsDetailed(balances, accounts, open))

        Assert.Empty(shown)
        Dim lines As DataRow() = posting.DataSet.GetTable27().Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToArray()
        Assert.Equal({"6001", "4104"}, lines.Select(Function(r) CStr(r("账户"))).ToArray())
        Assert.Equal(300D, lines(1)("发生额_借"))
    End Sub

    ' A transfer that fails part-way (an account with no 明暗标志, or a period that makes no date) drops the voucher it
    ' was building, so neither its header nor its lines are left for SaveAll; so does the detailed transfer.
    <Fact>
    Public Sub FailedPostingLeavesNoPartialVoucher()
        Dim accounts As New DataTable()
        accounts.Columns.Add("账户")
        accounts.Columns.Add("摘要内容")
        accounts.Columns.Add("明暗标志", GetType(Integer))
        accounts.Columns.Add("借贷标志")
        accounts.Rows.Add("6001", "sales", 0, 摘要行_.左借右贷)
        accounts.Rows.Add("6002", "fees", 0, 摘要行_.左借右贷)
        accounts.Rows.Add("4103", "profit", DBNull.Value, 摘要行_.左借右贷)
        Dim open As New Hashtable
        For Each code As String In {"6001", "6002", "4103"}
            open.Add(code, New StringJoiner.DataRecord With {.IsLocked = True})
        Next
        Dim balances As New Hashtable From {{"6001", New AppInfo.PriceRecord With {.ClosePrice = 500, .HighPrice = 200}},
                                            {"6002", New AppInfo.PriceRecord With {.ClosePrice = 100, .HighPrice = 50}}}
        For Each month As Integer In {2, 0}
            For Each detailed As Boolean In {False, True}
                AppInfo.CurrentData = New AppInfo.ProgramConfig With {.CurrentYear = 2024, .CurrentMonth = month, .UserName = "clerk", .Endpoint = "4103"}
                Dim posting As New PostingComponent()
                posting.ApplyColumnDefaults()
                Dim shown As List(Of String) = ModalAnswers.Answering(Sub()
                                                                          If detailed Then posting.FillPostingRowsDetailed(balances, accounts, open) Else posting.FillPostingRows(balances, accounts, open)
                                                                      End Sub)
                Assert.Single(shown)
                ' As SaveAll does before it writes.
                posting.MainBindingSource.EndEdit()
                posting.BindingSource分录.EndEdit()
                Assert.Empty(posting.DataSet.GetTable26().Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted))
                Assert.Empty(posting.DataSet.GetTable27().Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted))
            Next
        Next
    End Sub

    ' Internal transfer voucher: one line per cost row and one per receivable row, dated the month's last day.
    ' A receivable's open item fully received (total less receipts 0) adds no credit row.
    <Fact>
    Public Sub BillingBuildsATransferVoucher()
        AppInfo.CurrentData = New AppInfo.ProgramConfig()
        Dim costs As New DataTable()
        costs.Columns.Add(dj.JJ_KM)
        costs.Columns.Add(dj.JJ_JE, GetType(Decimal))
        costs.Rows.Add("5401", 100D)
        Dim totals As New DataTable()
        totals.Columns.Add(dj.JJ_KMMC_DB)
        totals.Columns.Add(dj.JJ_JE, GetType(Decimal))
        totals.Rows.Add("1122", 50D)
        Dim items As New DataTable()
        items.Columns.Add(dj.JJ_KJKM)
        items.Columns.Add(dj.JJ_ZJE, GetType(Decimal))
        items.Columns.Add(dj.JJ_SR, GetType(Decimal))
        items.Columns.Add(dj.GYS_KJKM)
        items.Rows.Add("1122", 50D, 50D, "B")
        Dim billing As New BillingComponent()

        billing.ApplyColumnDefaults()
        billing.GenerateMonthlyInvoices(costs, totals, items, New Hashtable(), 2024, 2)

        Dim header As DataRow = billing.BillingDataSet.GetTable26().Rows.Cast(Of DataRow)().Single()
        Assert.Equal(New Date(2024, 2, 29), CDate(header(dj.JJ_JZR)))
        Assert.Equal(2, CInt(header(dj.GYS_QSND)))
        Assert.False(String.IsNullOrEmpty(CStr(header(dj.JJ_FPH))))
        Dim lines As DataRow() = header.GetChildRows(dj.REL_Zb_MX)
        Assert.Equal({"5401", "1122"}, lines.Select(Function(r) CStr(r(dj.JJ_KJKM))).ToArray())
        Assert.Equal(100D, lines(0)(dj.JJ_JFJE))
        Assert.Equal(50D, lines(1)(dj.JJ_JFJE_DB))
        Assert.Equal(1D, lines(1)(dj.JJ_HL))
        Assert.Empty(billing.BillingDataSet.GetTable28().Rows)
    End Sub

    ' The posting date is built from the year and month, so a day-first culture dates it the same.
    <Fact>
    Public Sub BillingDatesTheVoucherTheMonthsLastDayInADayFirstCulture()
        AppInfo.CurrentData = New AppInfo.ProgramConfig()
        Dim saved As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Dim billing As New BillingComponent()
            billing.ApplyColumnDefaults()
            billing.GenerateMonthlyInvoices(New DataTable(), New DataTable(), New DataTable(), New Hashtable(), 2024, 2)
            Assert.Equal(New Date(2024, 2, 29), CDate(billing.BillingDataSet.GetTable26().Rows(0)(dj.JJ_JZR)))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    ' A month's bills are copied from the given headers: the copy gets the month, its date, the user and a new
    ' key, and the header's lines come along under it.
    <Fact>
    Public Sub MasterDetailCopiesBillsIntoTheMonth()
        AppInfo.CurrentData = New AppInfo.ProgramConfig With {.UserName = "clerk"}
        Dim source As New TempAccDataSet()
        Dim header As DataRow = source.GetTable26().Rows.Add()
        For Each account As String In {"1001", "1002"}
            Dim line As DataRow = source.GetTable27().NewRow()
            line("VoucherId") = header("No")
            line("账户") = account
            source.GetTable27().Rows.Add(line)
        Next
        Dim bills As New MasterDetailComponent()

        bills.SetColumnDefaults()
        bills.AddMonthRows(New BindingSource(source, source.GetTable26().TableName), New Date(2024, 3, 15))

        Dim copy As DataRow = bills.Dataset.GetTable26().Rows.Cast(Of DataRow)().Single()
        Assert.Equal(3, CInt(copy("月份")))
        Assert.Equal(New Date(2024, 3, 15).ToShortDateString(), copy("日期"))
        Assert.Equal("clerk", copy("经手人"))
        Assert.False(String.IsNullOrEmpty(CStr(copy("PK"))))
        Assert.Equal({"1001", "1002"}, copy.GetChildRows(ResourceStrings.GetString(2145774275)).Select(Function(r) CStr(r("账户"))).ToArray())
    End Sub

    ' DataSetComponent loads and recodes table 12, so ConnectAccounts writes its rows back like the other tables'.
    <Fact>
    Public Sub DataSetComponentSavesTable12()
        Dim tool As New DataSetComponent()
        tool.GetDataSet.GetTable12().Rows.Add()
        tool.ConnectAccounts()

        Dim reread As New DataSetComponent()
        Assert.Equal(1, reread.GetTagsAdapter.FillAccounts(reread.GetDataSet.GetTable12()))
    End Sub

End Class
