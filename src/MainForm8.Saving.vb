' Saves, verifies and locks sales-order style records on MainForm8 and keeps the entry grid, the
' document number and a linked detail form in step with the bound data. SaveRecord and
' SaveAndVerify share one validation chain: code suffix against quantity, pending edits, period
' and closing-date limits, per-row checks, stock and child-row balances. After that chain they
' write through ReportFilterHolder.UpdateAll. _isFiltered stays True from the start of a save
' until its Finally block runs. The code box's last three digits mirror QuantityInput:
' SyncAmountFromNumber reads them into the quantity, and the save methods write the quantity back
' into them.
Imports System.Data.OleDb

Partial Public NotInheritable Class MainForm8
    Inherits Form

    ''' <summary>
    ''' Checks everything before anything is written, so a thrown exception leaves the database
    ''' untouched and its text is shown to the user.
    ''' </summary>
    Private Sub SaveRecord(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            _isFiltered = True

            ' The last three characters of the code act as a quantity suffix. For example, code
            ' "AB123" with quantity 45 becomes "AB045". A non-numeric suffix makes Convert.ToInt16
            ' throw, and the Catch reports it.
            If (QuantityInput.Value <> Convert.ToInt16(CodeTextBox.Text.Substring(CodeTextBox.Text.Length - 3))) Then
                Dim temp As String = CodeTextBox.Text.Substring(0, CodeTextBox.Text.Length - 3) + QuantityInput.Value.ToString().PadLeft(3, "0")
                ' The rebuilt code is only applied when no stored record already uses it.
                Dim ck As String = FindExistingNumber(temp)
                If ck Is Nothing Then
                    CodeTextBox.Text = temp
                Else
                    Throw New Exception("订单号已经存在")
                End If
            End If
            ' Validate and the EndEdit calls push any pending cell or field edits into the data
            ' rows, so the checks below and the later update see current values.
            Me.Validate()
            ItemsSource.EndEdit()
            ChildSource.EndEdit()
            CategorySource.EndEdit()
            ExportSource.EndEdit()
            RecordsSource.EndEdit()
            Dim 日期 As Date = DatePicker.Value
            日期 = 日期.Date
            ' Both sides are built as year plus a two-digit month, so comparing the strings orders
            ' periods correctly. For example, "202403" is less than "202405", which rejects March
            ' when the books start in May.
            Dim dt As String = 日期.Year & (日期.Month).ToString().PadLeft(2, "0")
            Dim CURR As String = AppInfo.CurrentData.StartYear & (AppInfo.CurrentData.StartMonth).ToString().PadLeft(2, "0")
            If dt < CURR Then
                Throw New Exception("此操作已经超出帐套建立财务年月")
            End If
            ' The closing date is recomputed from ClosingDay before comparing. SaveAndVerify
            ' compares against the stored value without recomputing it.
            AppInfo.CurrentData.ClosingDate = LedgerReports.GetLimitDate(AppInfo.CurrentData.ClosingDay)
            ' The Catch block matches this exact message text, so changing it here also changes
            ' whether the user is offered the follow-up dialog.
            If DatePicker.Value > AppInfo.CurrentData.ClosingDate Then
                Throw New Exception("日期操作超出财务结算日期，请重新结算")
            End If

            Dim hjj As Decimal = 0
            ' Stops at Rows.Count - 2, which leaves out the last grid row, the new-row
            ' placeholder. Each remaining row is checked through LedgerReports.CheckRecord.
            For di As Integer = 0 To EntryGrid.Rows.Count - 2
                Dim gjsRo2 As DataGridViewRow = EntryGrid.Rows(di)
                Dim dr As DataRow = DirectCast(gjsRo2.DataBoundItem, System.Data.DataRowView).Row
                Dim cb As AppInfo.AmountRecord
                cb = LedgerReports.CheckRecord(dr, True, _cacheTable)
                Dim msg3 As String = cb.Comment
                ' The error text is overwritten on every pass, so an empty comment clears an error
                ' left by an earlier check.
                EntryGrid.Rows(di).ErrorText = msg3
                hjj += cb.Opening
                If EntryGrid.Rows(di).ErrorText.ToString().Trim().Length <> 0 Then
                    Throw New Exception("第" & (di + 1) & "行发生错误，过程未完成！请检查。错误描述：" + EntryGrid.Rows(di).ErrorText)
                End If
            Next
            ' The Opening values of all rows must net to zero. For example, +2 and -2 pass, while
            ' +2 alone stops the save.
            If hjj <> 0 Then
                Throw New Exception("未找到库存数等于0的唯一码，请重新输入")
            End If
            ' RowCount includes the placeholder row, so fewer than three grid rows is treated as
            ' having no detail to save.
            If EntryGrid.RowCount < 3 Then
                Throw New Exception("请先添加明细再行审核")
            End If
            Dim mm As DataRowView = ItemsSource.Current
            Dim dh() As DataRow = mm.Row.GetChildRows("js_dh")
            ' Sums hsjg minus hsje over the "js_dh" child rows, counting DBNull as 0. For example,
            ' rows (100, 60) and (50, 90) give 40 + (-40) = 0, which passes.
            Dim huohao3 = dh.Select(Function(rTemp)
                                        Return (IIf(IsDBNull(rTemp("hsjg")), 0, rTemp("hsjg")) - IIf(IsDBNull(rTemp("hsje")), 0, rTemp("hsje")))
                                    End Function).Sum(Function(t)
                                                          Return CDec(t)
                                                      End Function)
            If (huohao3 <> 0) Then
                Throw New Exception("没有完成的发货单")
            End If
            ' Every holder gets the connection string from the current settings before UpdateAll,
            ' so the write goes to the configured database.
            Me.ExportOptionsHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.PrintSettingsHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.ImportWorkerHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.SettingsStoreHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.ReportFilterHolder.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Dim mv As DataRowView
            mv = ItemsSource.Current
            ' shy and dcsj are stamped on the current row just before the update, so they travel
            ' with the same UpdateAll call.
            mv.Item("shy") = AppInfo.AppVersion
            mv.Item("dcsj") = Now
            mv.EndEdit()
            Me.ReportFilterHolder.UpdateAll(Me.ValidationHelperHolder)
            ' AcceptChanges runs only after UpdateAll returns, so a failed update leaves the row
            ' states pending for another attempt.
            Me.ValidationHelperHolder.AcceptChanges()
            ' The saved date becomes the default for rq on table 20, so the entry that
            ' StartNewEntry begins inherits it.
            Me.ValidationHelperHolder.GetTable20().Columns.Item("rq").DefaultValue = DatePicker.Value
            StartNewEntry()
            If My.Forms.MainForm2.Visible = True Then
                My.Forms.MainForm2.NeedsRefresh = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            ' Only the closing-date failure offers to open RecordEditorForm2, and it opens
            ' modally.
            If ex.Message = "日期操作超出财务结算日期，请重新结算" Then
                If MsgBox("是否进入发货", MsgBoxStyle.Information + MsgBoxStyle.YesNo, AppInfo.AppTitle) = vbYes Then
                    My.Forms.RecordEditorForm2.ShowDialog()
                End If
            End If
        Finally
            ' Runs on success, failure and early exit alike, so _isFiltered never stays True after
            ' a save attempt.
            _isFiltered = False
        End Try
    End Sub


    ''' <summary>
    ''' Follows the same checks as SaveRecord, then adds a grouped-summary check and confirms
    ''' success instead of starting a new entry. It does not reset the holders' connection strings
    ''' before updating.
    ''' </summary>
    Private Sub SaveAndVerify(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            _isFiltered = True

            If (QuantityInput.Value <> Convert.ToInt16(CodeTextBox.Text.Substring(CodeTextBox.Text.Length - 3))) Then
                Dim temp As String = CodeTextBox.Text.Substring(0, CodeTextBox.Text.Length - 3) + QuantityInput.Value.ToString().PadLeft(3, "0")
                Dim ck As String = FindExistingNumber(temp)
                If ck Is Nothing Then
                    CodeTextBox.Text = temp
                Else
                    Throw New Exception("订单号已经存在")
                End If
            End If
            Me.Validate()
            ItemsSource.EndEdit()
            ChildSource.EndEdit()
            CategorySource.EndEdit()
            ExportSource.EndEdit()
            RecordsSource.EndEdit()
            Dim 日期 As Date = DatePicker.Value
            日期 = 日期.Date
            Dim dt As String = 日期.Year & (日期.Month).ToString().PadLeft(2, "0")
            Dim CURR As String = AppInfo.CurrentData.StartYear & (AppInfo.CurrentData.StartMonth).ToString().PadLeft(2, "0")
            If dt < CURR Then
                Throw New Exception("此操作已经超出帐套建立财务年月")
            End If
            If DatePicker.Value > AppInfo.CurrentData.ClosingDate Then
                Throw New Exception("日期操作超出财务结算日期，请重新结算")
            End If
            Dim hjj As Decimal = 0
            For di As Integer = 0 To EntryGrid.Rows.Count - 2
                Dim gjsRo2 As DataGridViewRow = EntryGrid.Rows(di)
                Dim dr As DataRow = DirectCast(gjsRo2.DataBoundItem, System.Data.DataRowView).Row
                Dim cb As AppInfo.AmountRecord
                cb = LedgerReports.CheckRecord(dr, True, _cacheTable)
                Dim msg3 As String = cb.Comment
                ' Unlike SaveRecord, an empty comment does not clear an existing error, so a row
                ' still carrying earlier error text stops the save.
                If Not String.IsNullOrEmpty(msg3) Then
                    EntryGrid.Rows(di).ErrorText = msg3
                End If
                hjj += cb.Opening
                If EntryGrid.Rows(di).ErrorText.ToString().Trim().Length <> 0 Then
                    Throw New Exception("第" & (di + 1) & "行发生错误，过程未完成！请检查。错误描述：" + EntryGrid.Rows(di).ErrorText)
                End If
            Next
            If hjj <> 0 Then
                Throw New Exception("未找到库存数等于0的唯一码，请重新输入")
            End If
            If EntryGrid.RowCount < 3 Then
                Throw New Exception("请先添加明细再行审核")
            End If
            Dim mm As DataRowView = ItemsSource.Current
            Dim dh() As DataRow = mm.Row.GetChildRows("js_dh")
            Dim huohao3 = dh.Select(Function(rTemp)
                                        Return (IIf(IsDBNull(rTemp("hsjg")), 0, rTemp("hsjg")) - IIf(IsDBNull(rTemp("hsje")), 0, rTemp("hsje")))
                                    End Function).Sum(Function(t)
                                                          Return CDec(t)
                                                      End Function)
            If (huohao3 <> 0) Then
                Throw New Exception("没有完成的发货单")
            End If
            Dim mv As DataRowView
            mv = ItemsSource.Current
            mv.Item("shy") = AppInfo.AppVersion
            mv.Item("dcsj") = Now
            mv.EndEdit()

            ' If the summary entry carries a comment, the user is told the count (pgroup.Count -
            ' 2) and ItemsSource is filtered on chr. Exit Sub then leaves without updating, though
            ' Finally still resets _isFiltered.
            Dim pgroup As Hashtable = LedgerReports.BuildGroupedSummary(ItemsSource)
            Dim msg As String = DirectCast(pgroup.Item(ResourceStrings.GetString(2145760357)), AppInfo.AmountRecord).Comment
            If Not String.IsNullOrEmpty(msg) Then
                MsgBox(ResourceStrings.GetString(2145663748) & (pgroup.Count - 2) & ResourceStrings.GetString(2145663817), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                Me.ItemsSource.Filter = "chr=" & DirectCast(pgroup.Item(ResourceStrings.GetString(2145760653)), AppInfo.AmountRecord).Comment & ResourceStrings.GetString(2145766860)
                Exit Sub
            End If

            ' This path reaches the database only after every check and the summary test have
            ' passed.
            Me.ReportFilterHolder.UpdateAll(Me.ValidationHelperHolder)
            Me.ValidationHelperHolder.AcceptChanges()
            MsgBox("保存成功", MsgBoxStyle.Information, AppInfo.AppTitle)
            If My.Forms.MainForm2.Visible = True Then
                My.Forms.MainForm2.NeedsRefresh = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            If ex.Message = "日期操作超出财务结算日期，请重新结算" Then
                If MsgBox("是否进入发货", MsgBoxStyle.Information + MsgBoxStyle.YesNo, AppInfo.AppTitle) = vbYes Then
                    My.Forms.RecordEditorForm2.ShowDialog()
                End If
            End If
        Finally
            _isFiltered = False
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the row checks to refresh the error marks, then locks or unlocks the editing
    ''' controls from the current record's flags.
    ''' </summary>
    Private Sub RefreshRowState(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim msg2 As String
            For di As Integer = 0 To EntryGrid.Rows.Count - 2
                Dim gjsRo2 As DataGridViewRow = EntryGrid.Rows(di)
                Dim dr As DataRow = DirectCast(gjsRo2.DataBoundItem, System.Data.DataRowView).Row
                Dim cb As AppInfo.AmountRecord
                cb = LedgerReports.CheckRecord(dr, True, _cacheTable)
                msg2 = cb.Comment
                EntryGrid.Rows(di).ErrorText = msg2
            Next
            Dim m As DataRowView = ItemsSource.Current
            Dim dck As Boolean, dc As Integer
            ' A DBNull 发货 counts as False (editable), and a DBNull chr counts as 6. IIf evaluates
            ' both branches, which is harmless here because reading the item does not throw.
            dck = IIf(IsDBNull(m.Item("发货")), False, m.Item("发货"))
            dc = IIf(IsDBNull(m.Item("chr")), 6, m.Item("chr"))
            RefreshButton.Enabled = Not dck
            RowMenu.Enabled = Not dck
            自动审核.Enabled = Not dck
            AddButton.Enabled = Not dck
            EntryGrid.AllowUserToAddRows = Not dck
            ' When dck is True, every grid becomes read-only and stops offering a new row, and the
            ' input controls are disabled.
            EntryGrid.ReadOnly = dck
            HistoryGrid.AllowUserToAddRows = Not dck
            HistoryGrid.ReadOnly = dck
            RecordGrid.AllowUserToAddRows = Not dck
            RecordGrid.ReadOnly = dck
            DetailGrid.AllowUserToAddRows = Not dck
            DetailGrid.ReadOnly = dck
            TitleLabel.Visible = dck
            ToolsMenuItem.Enabled = Not dck
            QuantityInput.Enabled = Not dck
            ThresholdInput.Enabled = Not dck
            DatePicker.Enabled = Not dck
            CustomerTextBox.Enabled = Not dck
            RowMenu.Enabled = Not dck
            库房.Enabled = Not dck
            ' A chr value of 7 also locks the quantity, threshold and date inputs, even when the
            ' record is otherwise editable.
            If dc = 7 Then
                CaptionLabel.Text = "保存"
                QuantityInput.Enabled = False
                ThresholdInput.Enabled = False
                DatePicker.Enabled = False
            Else
                CaptionLabel.Text = "已发货"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the stored number when the picker's year and month match the record; otherwise it asks
    ''' RowPainter.NextNumber for a fresh one.
    ''' </summary>
    Private Sub UpdateDocumentNumber(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mv As DataRowView
        Try
            mv = ItemsSource.Current
            ' rq is read positionally: characters 1-4 are the year and 5-6 the month. For example,
            ' "X202403…" gives year 2024 and month 3.
            Dim c As Integer = mv.Item("rq").ToString().Substring(5, 2)
            Dim d As Integer = mv.Item("rq").ToString().Substring(1, 4)
            ' Or evaluates both comparisons. A change in either the month or the year forces a new
            ' number.
            If c <> DatePicker.Value.Month Or d <> DatePicker.Value.Year Then
                CodeTextBox.Text = RowPainter.NextNumber("rq", ResourceStrings.GetString(2145774290), ResourceStrings.GetString(2145774336) & DatePicker.Value.Year & DatePicker.Value.Month.ToString().PadLeft(2, "0"), ResourceStrings.GetString(2145774336) & DatePicker.Value.Year & DatePicker.Value.Month.ToString().PadLeft(2, "0") & "00")
            Else
                CodeTextBox.Text = mv.Item("rq")
            End If
        Catch
            ' Any failure, such as no current row, a short or non-numeric rq, or no row at all,
            ' falls back to generating a new number for the picker's month.
            CodeTextBox.Text = RowPainter.NextNumber("rq", ResourceStrings.GetString(2145774290), ResourceStrings.GetString(2145774336) & DatePicker.Value.Year & DatePicker.Value.Month.ToString().PadLeft(2, "0"), ResourceStrings.GetString(2145774336) & DatePicker.Value.Year & DatePicker.Value.Month.ToString().PadLeft(2, "0") & "00")
        End Try
    End Sub

    ''' <summary>
    ''' The length guard avoids Substring failing on codes of three characters or fewer, though a
    ''' non-numeric suffix still throws.
    ''' </summary>
    Private Sub SyncAmountFromNumber(ByVal sender As Object, ByVal e As System.EventArgs)
        If CodeTextBox.Text.Length > 3 Then
            QuantityInput.Value = Convert.ToInt16(CodeTextBox.Text.Substring(CodeTextBox.Text.Length - 3))
        End If
    End Sub

    Private Function FindExistingNumber(ByVal number As String) As String
        Try
            ' Single quotes are doubled before the number is placed in the SQL text, so a quote in
            ' the number cannot end the literal early.
            Dim sql As String = ResourceStrings.GetString(2145895319) & Replace(number, "'", "''") & ResourceStrings.GetString(2145761518)
            Using conn As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim cmd As New OleDbCommand(sql, conn)
                cmd.Connection.Open()
                ' Returns the first column of the first row. No row, or any error caught below,
                ' yields Nothing, which the save methods read as "number not in use".
                Return CStr(cmd.ExecuteScalar())
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Refreshes customer balances first, then rebinds the lookup column for a new record using the
    ''' picker's date.
    ''' </summary>
    Private Sub HandleNewRecord(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadCustomerBalances()
        BindLookupColumn(SaveTrigger.NewRecord, DatePicker.Value, String.Empty)
    End Sub

    Private Sub OnDataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        Select Case e.ColumnIndex
            ' Columns 2 and 3 get an extra warning on any data error.
            Case 2, 3
                MsgBox(ResourceStrings.GetString(2145895362), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Select
        ' On a commit failure, the full exception text is stored as the row's error. The save
        ' loops later overwrite or keep it, as described there.
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            EntryGrid.Rows(e.RowIndex).ErrorText = e.Exception.ToString()
            e.Cancel = True
        End If
    End Sub

    Private Sub OnRowAdded(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs)
        ' The first row has no predecessor, so only later rows copy cell 0 of the row above and
        ' take their index as a sequence number. For example, row 3 copies row 2 and gets 3.
        If e.Row.Index > 0 Then
            With e.Row
                .Cells(ResourceStrings.GetString(2145774390)).Value = EntryGrid.Rows(e.Row.Index - 1).Cells(0).Value
                .Cells(ResourceStrings.GetString(2145910558)).Value = e.Row.Index
            End With
        End If
    End Sub

    Private Sub OnRowErrorTextNeeded(ByVal sender As Object, ByVal e As DataGridViewRowErrorTextNeededEventArgs)
    End Sub

    Private Sub OnRowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs)
        ' Removing rows recalculates the totals in columns 2 and 3 of the single totals row from
        ' what remains in EntryGrid.
        If TotalsGrid.Rows.Count > 0 Then
            TotalsGrid.Rows(0).Cells(2).Value = LedgerReports.SumColumn(EntryGrid, 2)
            TotalsGrid.Rows(0).Cells(3).Value = LedgerReports.SumColumn(EntryGrid, 3)
        End If
    End Sub

    Private Sub CopyRowsToChild(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim line As DataRowView
        ' Runs only when at least one row exists besides the placeholder.
        If EntryGrid.RowCount > 1 Then
            My.Forms.RecordsForm5.Show(Me)
            Dim sortText As String = My.Forms.RecordsForm5.MasterBindingSource.Sort
            ' Sorting is cleared while rows are added so that Current stays on the row just added,
            ' and it is restored after the loop.
            My.Forms.RecordsForm5.MasterBindingSource.Sort = String.Empty
            Dim current As DataRowView = My.Forms.RecordsForm5.MasterBindingSource.Current
            Dim target As DataRowView
            ' A master row that is already new is reused instead of adding a second one.
            If Not current.IsNew Then
                My.Forms.RecordsForm5.MasterBindingSource.AddNew()
            End If
            target = My.Forms.RecordsForm5.MasterBindingSource.CurrencyManager.Current
            target(ResourceStrings.GetString(2145661492)) = EntryGrid.Rows(0).Cells(ResourceStrings.GetString(2145774390)).Value
            My.Forms.RecordsForm5.MasterBindingSource.EndEdit()
            ' Each non-placeholder grid row becomes one detail line, carrying its values, hsjg and
            ' hsje.
            For Each row As DataGridViewRow In EntryGrid.Rows
                If Not row.IsNewRow Then
                    My.Forms.RecordsForm5.DetailBindingSource.AddNew()
                    line = My.Forms.RecordsForm5.DetailBindingSource.CurrencyManager.Current
                    line(ResourceStrings.GetString(2145773859)) = row.Cells(ResourceStrings.GetString(2145774390)).Value
                    line(ResourceStrings.GetString(2145772162)) = row.Cells(ResourceStrings.GetString(2145774178)).Value
                    line("hsjg") = row.Cells("hsjg").Value
                    line("hsje") = row.Cells("hsje").Value
                    My.Forms.RecordsForm5.DetailBindingSource.EndEdit()
                End If
            Next
            My.Forms.RecordsForm5.MasterBindingSource.Sort = sortText
        End If
    End Sub

    Private Sub ShowDetailsForm(ByVal sender As Object, ByVal e As System.EventArgs)
        My.Forms.RecordsForm5.Show(Me)
        My.Forms.RecordsForm5.MainSplitContainer.Panel1Collapsed = False
        ' Removing the handler before adding it keeps CommitRows attached once, however often this
        ' method runs. Removing a handler that is not attached does nothing.
        RemoveHandler My.Forms.RecordsForm5.MasterGridView.DoubleClick, AddressOf CommitRows
        AddHandler My.Forms.RecordsForm5.MasterGridView.DoubleClick, AddressOf CommitRows
    End Sub
End Class
