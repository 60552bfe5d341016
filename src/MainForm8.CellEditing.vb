' Partial form class that checks and applies edits in the entry grid (EntryGrid), keeps the totals
' row (TotalsGrid) in step, and shows or hides detail panels to match the account on the current
' row. Cell validation parses or evaluates the amount columns 2 and 3 and sets row error text for
' column 1. End-edit then recomputes hints, rates and column sums, and calls ApplyRowState.
' ApplyRowState reads the account flags from _cacheTable and decides which controls, tabs, split
' panels and grid columns are visible or enabled. Several steps read ChildSource.Current, so they
' assume the bound current row matches the grid row being edited. StartNewEntry resets the form
' for a fresh entry.
Partial Public NotInheritable Class MainForm8
    Inherits System.Windows.Forms.Form

#Region "私有成员"

#Region "私有方法"

    '验证单元格
    Private Sub HandleCellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        Try

            ' Read before the new-row check, so the row index from the event must be valid even
            ' for the placeholder row.
            Dim selectRow As DataGridViewRow = EntryGrid.Rows(e.RowIndex)

            ' The uncommitted placeholder row is never validated, so leaving it empty does not
            ' raise errors.
            If selectRow.IsNewRow Then Exit Sub

            Select Case e.ColumnIndex

                Case 1 '科目

                    ' Line breaks are stripped first, so a wrapped display value still matches the
                    ' resource strings. Two specific values and the empty string each set their
                    ' own row error; any other value clears it.
                    Select Case RowPainter.RemoveLineBreaks(e.FormattedValue)
                        Case ResourceStrings.GetString(2145760006)
                            Me.EntryGrid.Rows(e.RowIndex).ErrorText = ResourceStrings.GetString(2145897563)
                        Case ResourceStrings.GetString(2145760053)
                            Me.EntryGrid.Rows(e.RowIndex).ErrorText = ResourceStrings.GetString(2145897582)
                        Case String.Empty
                            Me.EntryGrid.Rows(e.RowIndex).ErrorText = ResourceStrings.GetString(2145897915)
                        Case Else
                            Me.EntryGrid.Rows(e.RowIndex).ErrorText = String.Empty
                    End Select

                Case 2, 3 '借贷，金额

                    ' A leading "=" marks a formula. The whole text goes to FormulaEvaluator, and
                    ' its result is parsed back as a Double.
                    If e.FormattedValue.ToString.Chars(0) = "="c Then
                        Try

                            Dim Math As New FormulaEvaluator
                            Dim Val As Double = Double.Parse(Math.Evaluate(e.FormattedValue))
                            ' Formatting with the resource format string and converting back keeps
                            ' only the precision that format shows. That rounded number is written
                            ' into the cell instead of the raw typed value.
                            Val = Convert.ToDouble(Val.ToString(ResourceStrings.GetString(2145897942)))
                            Me.EntryGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Val

                        Catch ex As Exception
                            ' Cancel is set before throwing, so the outer Catch knows this is a
                            ' validation failure and shows the message while focus stays in the
                            ' cell.
                            e.Cancel = True
                            Throw New Exception(ResourceStrings.GetString(2145897935))
                        End Try
                    Else
                        Try
                            Dim Val As Double = Double.Parse(e.FormattedValue)
                            Val = Convert.ToDouble(Val.ToString(ResourceStrings.GetString(2145897942)))
                            Me.EntryGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Val
                        Catch ex As Exception
                            e.Cancel = True
                            ' Any text Double.Parse rejects, such as letters, lands here with the
                            ' same cancel-then-throw handling as a bad formula.
                            Throw New Exception(ResourceStrings.GetString(2145897954))
                        End Try
                    End If

            End Select

        Catch ex As Exception
            ' Messages are shown only for cancelled validations. Any other exception inside the
            ' Try is swallowed without notice and the edit is accepted.
            If e.Cancel Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub HandleCellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.RowIndex >= 0 Then
            Dim selectRow As DataGridViewRow = Me.EntryGrid.Rows(e.RowIndex)


            Select Case e.ColumnIndex

                Case 1 '科目

                    ' Changing the account clears the stock and item child rows of the current
                    ' bound row. This happens before ApplyRowState rebuilds the detail panels for
                    ' the new account.
                    If CategorySource.Current IsNot Nothing Then
                        Dim _DataRow As DataRow = CType(ChildSource.Current, DataRowView).Row
                        Me.DeleteChildRows(_DataRow)
                    End If


                    Me.ApplyRowState(selectRow)


                    If IsDBNull(selectRow.Cells(1).Value) = False Then
                        ' The hint uses the first named amount cell minus the second, with DBNull
                        ' counted as 0. For example, 100 and 30 give 70, which BuildBalanceText
                        ' receives with the account value.
                        Dim totalMoney As Decimal = IIf(IsDBNull((selectRow.Cells(ResourceStrings.GetString(2145773722)).Value)), 0, selectRow.Cells(ResourceStrings.GetString(2145773722)).Value) - IIf(IsDBNull(selectRow.Cells(ResourceStrings.GetString(2145773748)).Value), 0, selectRow.Cells(ResourceStrings.GetString(2145773748)).Value)
                        CType(selectRow.Cells(1), EditableCell).ShowHint = True
                        CType(selectRow.Cells(1), EditableCell).HintText = Me.BuildBalanceText(selectRow.Cells(1).Value, totalMoney)
                    End If


                Case 2, 3 '借贷，金额

                    Dim _DataRowView As DataRowView = CType(ChildSource.Current, DataRowView)

                    ' A rate is computed only when the bound row's named amount field is not
                    ' DBNull, so the divisions below never see DBNull.
                    If IsDBNull(_DataRowView.Item(ResourceStrings.GetString(2145774192))) = False Then

                        ' Here the two amount cells are added, not subtracted. For example, 100
                        ' and 0 give 100, which is used as the total for rate and amount.
                        Dim totalMoney As Decimal = IIf(IsDBNull(EntryGrid.CurrentRow.Cells(ResourceStrings.GetString(2145773722)).Value), 0, EntryGrid.CurrentRow.Cells(ResourceStrings.GetString(2145773722)).Value) + IIf(IsDBNull(EntryGrid.CurrentRow.Cells(ResourceStrings.GetString(2145773748)).Value), 0, EntryGrid.CurrentRow.Cells(ResourceStrings.GetString(2145773748)).Value)

                        Dim YEFX As String = IIf(IsDBNull(_DataRowView.Item(ResourceStrings.GetString(2145774174))), String.Empty, _DataRowView.Item(ResourceStrings.GetString(2145774174)))

                        ' An empty direction field skips rate handling. One resource value copies
                        ' the total into AmountTextBox and fixes the rate at 1. Any other value is
                        ' looked up as an account key.
                        Select Case YEFX.ToUpper

                            Case String.Empty


                            Case ResourceStrings.GetString(2145774154)

                                AmountTextBox.Text = totalMoney
                                RateTextBox.Text = 1


                            Case Else
                                Dim tempKemu As RowPainter.AccountInfo = RowPainter.Accounts(YEFX)
                                If tempKemu IsNot Nothing AndAlso tempKemu.Category = ResourceStrings.GetString(2145897735) Then


                                    ' For an account whose Category matches the resource string,
                                    ' rate = total / stored amount, rounded to 4 places. For
                                    ' example, 700 / 100 gives 7.
                                    RateTextBox.Text = Math.Round((totalMoney / _DataRowView.Item(ResourceStrings.GetString(2145774192))), 4)

                                ElseIf totalMoney <> 0 Then
                                    ' Otherwise the ratio is inverted, stored amount / total. The
                                    ' nonzero check on the total avoids dividing by zero. For
                                    ' example, 100 / 700 gives 0.1429.
                                    RateTextBox.Text = Math.Round((_DataRowView.Item(ResourceStrings.GetString(2145774192)) / totalMoney), 4)
                                End If

                        End Select

                    End If

                    ' Committing the bound row before summing makes the edited value part of the
                    ' data source that SumColumn and ApplyRowState read.
                    _DataRowView.EndEdit()

                    If TotalsGrid.Rows.Count > 0 Then

                        ' Row 0 of TotalsGrid holds the column sums, and it shares column indexes
                        ' 2 and 3 with EntryGrid.
                        TotalsGrid.Rows(0).Cells(e.ColumnIndex).Value = LedgerReports.SumColumn(EntryGrid, e.ColumnIndex)

                    End If


                    Me.ApplyRowState(selectRow)


            End Select
        End If


    End Sub

    Private Sub SyncBalanceColumns(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Select Case e.ColumnIndex
            Case 1

                ' Row 0 is excluded, so auto-filling applies only to rows after the first. It also
                ' happens only when both amount cells of the row are empty.
                If e.RowIndex > 0 Then
                    If IsDBNull(Me.EntryGrid.Rows(e.RowIndex).Cells(2).Value) = True And IsDBNull(Me.EntryGrid.Rows(e.RowIndex).Cells(3).Value) = True Then

                        ' The new row gets the difference that balances the totals, placed on the
                        ' smaller side. For example, totals 500 in column 2 and 300 in column 3
                        ' put 200 into column 3.
                        If CDec(TotalsGrid.Rows(0).Cells(2).Value) > CDec(TotalsGrid.Rows(0).Cells(3).Value) Then
                            Me.EntryGrid.Rows(e.RowIndex).Cells(3).Value = TotalsGrid.Rows(0).Cells(2).Value - TotalsGrid.Rows(0).Cells(3).Value
                        ElseIf CDec(TotalsGrid.Rows(0).Cells(2).Value) < CDec(TotalsGrid.Rows(0).Cells(3).Value) Then
                            Me.EntryGrid.Rows(e.RowIndex).Cells(2).Value = TotalsGrid.Rows(0).Cells(3).Value - TotalsGrid.Rows(0).Cells(2).Value
                        End If

                    End If
                End If


            Case 2, 3
                ' Any amount edit recomputes just that column's total. Without this, the totals
                ' row would lag behind the grid.
                If TotalsGrid.Rows.Count > 0 Then
                    TotalsGrid.Rows(0).Cells(e.ColumnIndex).Value = LedgerReports.SumColumn(EntryGrid, e.ColumnIndex)
                End If

        End Select

    End Sub

    Private Sub ApplyRowState(ByVal e As DataGridViewRow)
        Try
            Dim jine As Decimal
            Dim _DataRow As DataRow
            ' While the grid is filtered, nothing is changed, so panels and tabs keep their last
            ' state.
            If Not Me._isFiltered Then


                If e.IsNewRow = False Then

                    ' Same difference as the end-edit hint: first named amount minus second,
                    ' DBNull as 0. A zero result takes the collapse path below.
                    jine = IIf(IsDBNull((e.Cells(ResourceStrings.GetString(2145773722)).Value)), 0, e.Cells(ResourceStrings.GetString(2145773722)).Value) - IIf(IsDBNull(e.Cells(ResourceStrings.GetString(2145773748)).Value), 0, e.Cells(ResourceStrings.GetString(2145773748)).Value)

                    If jine <> 0 Then

                        ' The account value in column 1 keys the cached record. A missing record
                        ' is handled as nothing, which collapses the detail panel.
                        Dim km As StringJoiner.DataRecord = _cacheTable(e.Cells(1).Value)

                        If km IsNot Nothing Then
                            ' Each flag drives specific controls. If no flag is set, the panel is
                            ' collapsed and the form shrinks to _collapsedWidth.
                            If km.IsHidden Or km.IsActive Or km.IsReviewed Or km.IsDefault Or km.IsPosted Or km.IsClosed Or km.IsDeleted Or km.IsPrinted Or km.IsExported Or km.IsArchived Or km.IsApproved Or km.IsLinked Then

                                CustomerTextBox.Enabled = km.IsHidden
                                SupplierTextBox.Enabled = km.IsActive
                                QuantityPriceBox.Enabled = km.IsPrinted Or km.IsDefault Or km.IsPosted Or km.IsClosed
                                PriceLabel.Enabled = km.IsPrinted
                                CloseButton.Enabled = km.IsPrinted
                                TotalLabel.Enabled = km.IsPrinted
                                QuantityLabel.Enabled = km.IsDefault
                                PrintButton.Enabled = km.IsDefault
                                CountLabel.Enabled = km.IsDefault
                                UnitLabel.Enabled = km.IsPosted
                                ExportButton.Enabled = km.IsPosted
                                DateLabel.Enabled = km.IsPosted
                                ExchangeLabel.Enabled = km.IsClosed
                                ExchangeRateBox.Enabled = km.IsClosed
                                StatusLabel2.Enabled = km.IsClosed



                                ' The form only grows back to _designWidth here; a wider form is
                                ' left as it is.
                                If Me.Width < Me._designWidth Then
                                    Me.Width = Me._designWidth
                                End If

                                If LeftSplitContainer.Panel2Collapsed Then
                                    LeftSplitContainer.Panel2Collapsed = False

                                End If

                                ' CategoryTab is added only when one of these five flags needs it,
                                ' and removed otherwise. The Contains checks keep it from being
                                ' added twice.
                                If km.IsReviewed Or km.IsDeleted Or km.IsExported Or km.IsArchived Or km.IsApproved Then
                                    If DetailTabs.TabPages.Contains(CategoryTab) = False Then
                                        DetailTabs.TabPages.Add(CategoryTab)
                                    End If

                                    ' Panel1 shows for four of the five flags. With only
                                    ' IsArchived set, just Panel2 shows, through the assignment
                                    ' after this block.
                                    CategorySplitContainer.Panel1Collapsed = Not (km.IsReviewed Or km.IsDeleted Or km.IsExported Or km.IsApproved)
                                    If CategorySplitContainer.Panel1Collapsed = False Then


                                        ' Inside Panel1, the upper item panel needs IsReviewed,
                                        ' IsDeleted or IsApproved. IsExported alone leaves only
                                        ' Panel2 of ItemSplitContainer open.
                                        ItemSplitContainer.Panel1Collapsed = Not (km.IsReviewed Or km.IsDeleted Or km.IsApproved)
                                        If ItemSplitContainer.Panel1Collapsed = False Then

                                            DetailGrid.Columns(ResourceStrings.GetString(2145908307)).Visible = km.IsReviewed
                                            DetailGrid.Columns(ResourceStrings.GetString(2145908336)).Visible = km.IsDeleted
                                            DetailGrid.Columns(ResourceStrings.GetString(2145897791)).Visible = km.IsDeleted
                                            DetailGrid.Columns(ResourceStrings.GetString(2145908601)).Visible = km.IsDeleted
                                            DetailGrid.Columns(ResourceStrings.GetString(2145774441)).Visible = km.IsDeleted
                                            DetailGrid.Columns(ResourceStrings.GetString(2145908236)).Visible = km.IsApproved
                                            ' This column starts hidden on every pass and is shown
                                            ' only in the negative-amount case below.
                                            DetailGrid.Columns(ResourceStrings.GetString(2145897770)).Visible = False



                                            _DataRow = CType(ChildSource.Current, DataRowView).Row


                                            ' For approved accounts, a negative amount (credit
                                            ' larger) swaps which of the two columns is visible.
                                            If km.IsApproved AndAlso jine < 0 Then
                                                DetailGrid.Columns(ResourceStrings.GetString(2145897770)).Visible = True
                                                DetailGrid.Columns(ResourceStrings.GetString(2145908236)).Visible = False


                                            End If
                                        End If

                                        ItemSplitContainer.Panel2Collapsed = Not km.IsExported
                                        If ItemSplitContainer.Panel2Collapsed = False Then

                                            _DataRow = CType(ChildSource.Current, DataRowView).Row

                                            ' Read directly from the bound row, so the field must
                                            ' hold a string; DBNull here would raise and be caught
                                            ' by the outer Catch.
                                            Dim KMFX As String = _DataRow.Item(ResourceStrings.GetString(2145774178))

                                            ' Only newly added rows get a Debit or Credit choice.
                                            ' Debit needs a positive amount and a direction
                                            ' starting with the current debit prefix; everything
                                            ' else added gets Credit. Rows already saved always
                                            ' get None.
                                            Select Case _DataRow.RowState

                                                Case DataRowState.Added

                                                    If jine > 0 And KMFX.StartsWith(AppInfo.CurrentData.DebitPrefix) Then
                                                        Me.BindPeriodOptions(RowAction.Debit)
                                                    Else
                                                        Me.BindPeriodOptions(RowAction.Credit)
                                                    End If

                                                Case Else

                                                    Me.BindPeriodOptions(RowAction.None)

                                            End Select

                                        End If

                                    End If

                                    CategorySplitContainer.Panel2Collapsed = Not km.IsArchived

                                Else
                                    If DetailTabs.TabPages.Contains(CategoryTab) Then
                                        DetailTabs.TabPages.Remove(CategoryTab)
                                    End If
                                End If

                                ' DetailsTab follows IsLinked alone, whatever the other flags are.
                                If km.IsLinked Then
                                    If DetailTabs.TabPages.Contains(DetailsTab) = False Then
                                        DetailTabs.TabPages.Add(DetailsTab)
                                    End If
                                Else
                                    If DetailTabs.TabPages.Contains(DetailsTab) Then
                                        DetailTabs.TabPages.Remove(DetailsTab)
                                    End If
                                End If

                            Else
                                If LeftSplitContainer.Panel2Collapsed = False Then
                                    LeftSplitContainer.Panel2Collapsed = True
                                End If
                                Me.Width = Me._collapsedWidth
                            End If


                        Else
                            If LeftSplitContainer.Panel2Collapsed = False Then
                                LeftSplitContainer.Panel2Collapsed = True
                            End If
                            Me.Width = Me._collapsedWidth
                        End If


                    Else
                        If LeftSplitContainer.Panel2Collapsed = False Then
                            LeftSplitContainer.Panel2Collapsed = True
                        End If
                        Me.Width = Me._collapsedWidth
                    End If
                Else
                    ' For the new-row placeholder, the panel is collapsed, the current bound row
                    ' is committed, and both detail tabs are removed.
                    If LeftSplitContainer.Panel2Collapsed = False Then
                        LeftSplitContainer.Panel2Collapsed = True
                    End If

                    Me.Width = Me._collapsedWidth


                    Dim _DataRowView As DataRowView = CType(ChildSource.Current, DataRowView)
                    _DataRowView.EndEdit()


                    If DetailTabs.TabPages.Contains(CategoryTab) Then
                        DetailTabs.TabPages.Remove(CategoryTab)
                    End If

                    If DetailTabs.TabPages.Contains(DetailsTab) Then
                        DetailTabs.TabPages.Remove(DetailsTab)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure in the layout logic, such as a missing column name, is shown as a
            ' message and not rethrown.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub

    Private Sub DeleteChildRows(ByVal e As DataRow)

        ' Both relations come from resource names, and the row passed in must be the parent in
        ' each. Rows still in the Added state are dropped outright by Delete; others are only
        ' marked deleted until changes are accepted.
        Dim stockRows As DataRow() = e.GetChildRows(ResourceStrings.GetString(2145774305))
        Dim itemRows As DataRow() = e.GetChildRows(ResourceStrings.GetString(2145760848))

        For Each Row As DataRow In stockRows
            Row.Delete()
        Next
        For Each Row As DataRow In itemRows
            Row.Delete()
        Next

    End Sub

    Private Sub ToggleDetailPanel(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.LeftSplitContainer.Panel2Collapsed = Not Me.LeftSplitContainer.Panel2Collapsed
        ' Both inner branches set the same widths. A collapsed panel gives columns 0 and 1 widths
        ' of 180 and 230; a shown panel narrows them to 150 and 200.
        If Me.LeftSplitContainer.Panel2Collapsed Then
            If Me.MainSplitContainer.Panel1Collapsed Then
                Me.EntryGrid.Columns(0).Width = 180
                Me.EntryGrid.Columns(1).Width = 230
            Else
                Me.EntryGrid.Columns(0).Width = 180
                Me.EntryGrid.Columns(1).Width = 230
            End If
        Else
            If Me.MainSplitContainer.Panel1Collapsed Then
                Me.EntryGrid.Columns(0).Width = 150
                Me.EntryGrid.Columns(1).Width = 200
            Else
                Me.EntryGrid.Columns(0).Width = 150
                Me.EntryGrid.Columns(1).Width = 200
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both panels flip on their own, so they stay in sync only if they start in the same state.
    ''' </summary>
    Private Sub ToggleSecondaryPanels(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OuterSplitContainer.Panel2Collapsed = Not Me.OuterSplitContainer.Panel2Collapsed
        Me.RightSplitContainer.Panel2Collapsed = Not Me.RightSplitContainer.Panel2Collapsed

    End Sub

    Private Sub ToggleSidebar(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Collapsing sets the parent to a fixed 765 wide. Expanding adds the sidebar width plus 40
        ' to the current parent width, so repeated toggles can change the final width.
        Me.MainSplitContainer.Panel1Collapsed = Not Me.MainSplitContainer.Panel1Collapsed
        If MainSplitContainer.Panel1Collapsed Then
            Me.Parent.Width = 765
        Else
            Me.Parent.Width = Me.Parent.Width + Me.MainSplitContainer.Panel1.Width + 40
        End If

    End Sub

#End Region

    Private Sub ShowRowError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        ' The row index is used before any range check, so this relies on the event giving a valid
        ' grid row.
        If Me.EntryGrid.Rows(e.RowIndex).IsNewRow = False Then
            Dim row As System.Windows.Forms.DataGridViewRow = Me.EntryGrid.Rows(e.RowIndex)

            Try

                Dim _DataRow As DataRow = CType(row.DataBoundItem, DataRowView).Row
                ' The Comment of the CheckRecord result becomes the row's error text, so an empty
                ' comment clears the error icon. An exception message is shown in its place.
                row.ErrorText = LedgerReports.CheckRecord(_DataRow, True, _cacheTable).Comment

            Catch ex As Exception
                row.ErrorText = ex.Message
            End Try

        End If


    End Sub

#End Region

    Public Sub StartNewEntry()
        ItemsSource.AddNew()
        ' Both totals are reset to 0 so SyncBalanceColumns starts balancing from zero on the new
        ' entry.
        TotalsGrid.Rows(0).Cells(2).Value = 0
        TotalsGrid.Rows(0).Cells(3).Value = 0
        EntryUserTextBox.Text = AppInfo.CurrentData.UserName
        ' The number is made from resource prefixes plus the picker's year and a two-digit month.
        ' Month 3, for example, becomes "03", so the codes keep a fixed width.
        Dim code As String = RowPainter.NextNumber(ResourceStrings.GetString(2145774356), ResourceStrings.GetString(2145774290), ResourceStrings.GetString(2145774336) & CStr(DatePicker.Value.Year) & DatePicker.Value.Month.ToString().PadLeft(2, "0"c), ResourceStrings.GetString(2145774336) & CStr(DatePicker.Value.Year) & DatePicker.Value.Month.ToString().PadLeft(2, "0"c) & ResourceStrings.GetString(2145774392))
        CodeTextBox.Text = code
        ' The new item is committed before the layout changes. The panel collapses, saving stays
        ' disabled, and customer balances reload for the fresh entry.
        ItemsSource.EndEdit()
        LeftSplitContainer.Panel2Collapsed = True
        Me.Width = Me._collapsedWidth
        SaveMenuItem.Enabled = False
        SaveToolButton.Enabled = False
        Me.LoadCustomerBalances()
    End Sub

End Class
