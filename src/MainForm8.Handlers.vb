' Event handlers for this form's grids, combos and dialogs. RecalculateRatio derives a rate from
' the current ChildSource row and AmountTextBox. The grid handlers reformat a numeric cell, commit
' pending edits and copy combo selections into DetailGrid. LoadCustomerBalances fills _entryTable,
' which BuildBalanceText later reads, so it must run first; if _entryTable is still Nothing,
' BuildBalanceText fails and returns "0". The dialog openers refill lookup tables once a child
' form closes, and the attachment handlers move file bytes between disk and the current
' RecordsSource row.
Imports System.IO

Partial Public NotInheritable Class MainForm8
    Inherits Form

    ''' <summary>
    ''' Any exception, such as AmountTextBox not converting to Double, is swallowed and RateTextBox keeps
    ''' its old text. The amount is read from the first column, or from the second when the first is
    ''' DBNull.
    ''' </summary>
    Private Sub RecalculateRatio(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim current As DataRowView = CType(ChildSource.Current, DataRowView)
            Dim amount As Decimal = CDec(IIf(IsDBNull(current(ResourceStrings.GetString(2145773722))), current(ResourceStrings.GetString(2145773748)), current(ResourceStrings.GetString(2145773722))))
            ' CallByName reads a property of SelectedValue by name at run time, and the
            ' comparisons below are late-bound Object-to-String comparisons.
            Dim selected As Object = CallByName(CurrencyCombo.SelectedValue, ResourceStrings.GetString(2145902228), CallType.Get)
            ' An empty selection does nothing, so RateTextBox keeps whatever rate it had before.
            If selected = String.Empty Then
            ElseIf selected = ResourceStrings.GetString(2145774154) Then
                ' This one selection gets a fixed rate of 1 and does no division at all.
                RateTextBox.Text = CStr(1)
            Else
                ' The lookup key is the whole SelectedValue, not the property read above; when no
                ' account is found, the Else branch below is taken.
                Dim account As RowPainter.AccountInfo = CType(RowPainter.Accounts(CurrencyCombo.SelectedValue), RowPainter.AccountInfo)
                ' The account kind decides which way the ratio runs. With amount 100 and
                ' AmountTextBox 50, one kind gives 2 and the other gives 0.5, rounded to four places
                ' by Math.Round's default to-even rule.
                If account IsNot Nothing AndAlso account.Category = ResourceStrings.GetString(2145897735) Then
                    RateTextBox.Text = CStr(Math.Round(Convert.ToDouble(amount) / CDbl(AmountTextBox.Text), 4))
                Else
                    RateTextBox.Text = CStr(Math.Round(CDbl(AmountTextBox.Text) / Convert.ToDouble(amount), 4))
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only one named column is handled. Empty text is skipped, and any other text must parse as a
    ''' Double under the current culture.
    ''' </summary>
    Private Sub FormatCellValue(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim columnName As String = EntryGrid.Columns(e.ColumnIndex).Name
        If columnName = ResourceStrings.GetString(2145661343) Then
            Dim text As String = EntryGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue.ToString()
            If Not String.IsNullOrEmpty(text) Then
                Dim value As Double = Double.Parse(text)
                value = Convert.ToDouble(value.ToString(ResourceStrings.GetString(2145897942)))
                ' The result goes to EntryGrid.CurrentCell rather than to the cell addressed by e.
                EntryGrid.CurrentCell.Value = value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends the pending edit so the bound row takes the grid's changes; CommitBindingEdit below
    ''' does the same.
    ''' </summary>
    Private Sub CommitGridEdit2(ByVal sender As Object, ByVal e As EventArgs)
        ChildSource.EndEdit()
    End Sub

    Private Sub HookComboSelection(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        ' Only combo-box editors are hooked; text and other editing controls pass through
        ' untouched.
        If TypeOf e.Control Is DataGridViewComboBoxEditingControl Then
            Dim combo As ComboBox = CType(e.Control, ComboBox)
            If combo IsNot Nothing Then
                ' The grid reuses its editing control, so the handler is removed before it is attached again.
                RemoveHandler combo.SelectionChangeCommitted, AddressOf ComboSelectionChanged
                AddHandler combo.SelectionChangeCommitted, AddressOf ComboSelectionChanged
            End If
        End If
    End Sub

    Private Sub ComboSelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim combo As ComboBox = CType(sender, ComboBox)
        ' The committed item must be a DataRowView, so the combo has to be bound to table data, or
        ' the cast throws.
        Dim item As DataRowView = CType(combo.SelectedItem, DataRowView)
        ' The copied value goes into DetailGrid's current row, so a row must be current when the
        ' selection is committed.
        DetailGrid.CurrentRow.Cells(ResourceStrings.GetString(2145774192)).Value = item(ResourceStrings.GetString(2145902214))
    End Sub

    Private Sub CommitBindingEdit(ByVal sender As Object, ByVal e As EventArgs)
        ChildSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Balances for the picked date and account code are loaded into a fresh Hashtable keyed by one
    ''' column, so earlier entries are discarded on each call.
    ''' </summary>
    Private Sub LoadCustomerBalances()
        Try
            Dim row As DataRow
            Dim balances As DataTable = LedgerReports.LoadAccountBalances(DatePicker.Value, AccountCodeText.Text, True)
            _entryTable = New Hashtable()
            For Each row In balances.Rows
                Dim record As New AppInfo.MetricsRecord()
                With record
                    ' Rows whose type column matches this value are stored negated; a stored 250
                    ' becomes a NetValue of -250.
                    If row(ResourceStrings.GetString(2145688002)) = ResourceStrings.GetString(2145773866) Then
                        .NetValue = CDec(row(ResourceStrings.GetString(2145694176)) * -1)
                    Else
                        .NetValue = CDec(row(ResourceStrings.GetString(2145694176)))
                    End If
                End With
                ' Hashtable.Add throws on a duplicate key, which ends the loop in the catch below
                ' and leaves the table holding only the rows added so far.
                _entryTable.Add(row(ResourceStrings.GetString(2145774178)), record)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a text balance for one key. It sums the current item's child rows for that key, adds
    ''' the loaded net value and subtracts amount.
    ''' </summary>
    Private Function BuildBalanceText(ByVal key As String, ByVal amount As Decimal) As String
        Try
            Dim balance As Decimal
            Dim childRows As DataRow() = CType(ItemsSource.Current, DataRowView).Row.GetChildRows(ResourceStrings.GetString(2145774275))
            ' Each matching child row contributes its first column minus its second, with DBNull
            ' counted as 0. The sum is taken as Double and converted back to Decimal.
            Dim total As Decimal = CDec(childRows.Where(Function(r) r(ResourceStrings.GetString(2145774178)) = key) _
                .Select(Function(r) IIf(IsDBNull(r(ResourceStrings.GetString(2145773722))), 0, r(ResourceStrings.GetString(2145773722))) - IIf(IsDBNull(r(ResourceStrings.GetString(2145773748))), 0, r(ResourceStrings.GetString(2145773748)))) _
                .Sum(Function(v) CDbl(v)))
            ' Example: child rows (100, DBNull) and (DBNull, 30) give 70. A NetValue of -250
            ' brings it to -180, and an amount of 20 gives -200, which takes the negative prefix
            ' with 200 formatted.
            balance = total + CType(_entryTable(key), AppInfo.MetricsRecord).NetValue - amount
            Select Case balance
                Case Is > 0
                    Return ResourceStrings.GetString(2145902262) & String.Format(ResourceStrings.GetString(2145902253), balance)
                Case Is < 0
                    Return ResourceStrings.GetString(2145902302) & String.Format(ResourceStrings.GetString(2145902253), Math.Abs(balance))
            End Select
            ' Only an exact zero reaches this line and uses its own format.
            Return balance.ToString(ResourceStrings.GetString(2145667051))
        Catch ex As Exception
            ' Any failure, including a missing relation, current item or _entryTable, yields the
            ' text "0".
            Return CStr(0)
        End Try
    End Function

    Private Sub BindComboItems(ByVal grid As ListGrid2, ByVal displayMember As String)
        With grid
            ' Each combo item is read as a DataRowView and shown as its displayMember column; Cast
            ' throws when the sequence is enumerated if any item is of another type.
            .SetItemTextSelector(Function(items As ComboBox.ObjectCollection) items.Cast(Of DataRowView)().Select(Function(row As DataRowView) row(displayMember).ToString()))
        End With
    End Sub

    Private Sub TrackMaxWidth(ByVal sender As Object, ByVal e As EventArgs) Handles Me.SizeChanged
        ' _designWidth only ever grows, so it holds the widest width this form has reached.
        If Size.Width > _designWidth Then
            _designWidth = Size.Width
        End If
    End Sub

    ''' <summary>
    ''' Show(Me) is modeless and returns at once, so the reload runs from FormClosed; the other
    ''' Open*Dialog handlers follow the same pattern, each with its own form and table.
    ''' </summary>
    Private Sub OpenNaDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As New ItemsForm()
        AddHandler dialog.FormClosed, Sub(s As Object, args As FormClosedEventArgs)
                                          ReloadAfterNaDialog()
                                      End Sub
        dialog.Show(Me)
    End Sub

    Private Sub ReloadAfterNaDialog()
        FilterStateHolder.Fill14(ValidationHelperHolder.GetTable21())
    End Sub

    Private Sub OpenAuDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As New ItemEditorForm()
        AddHandler dialog.FormClosed, Sub(s As Object, args As FormClosedEventArgs)
                                          ReloadAfterAuDialog()
                                      End Sub
        dialog.Show(Me)
    End Sub

    Private Sub ReloadAfterAuDialog()
        SortStateHolder.FillTable(ValidationHelperHolder.GetTable13())
    End Sub

    Private Sub OpenKfDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As New MainForm5()
        AddHandler dialog.FormClosed, Sub(s As Object, args As FormClosedEventArgs)
                                          ReloadAfterKfDialog()
                                      End Sub
        dialog.Show(Me)
    End Sub

    Private Sub ReloadAfterKfDialog()
        ParameterSetHolder.Fill12(ValidationHelperHolder.GetTable09())
    End Sub

    Private Sub OpenDwDialog(ByVal sender As Object, ByVal e As EventArgs)
        Dim dialog As New RecordsForm()
        AddHandler dialog.FormClosed, Sub(s As Object, args As FormClosedEventArgs)
                                          ReloadAfterDwDialog()
                                      End Sub
        dialog.Show(Me)
    End Sub

    Private Sub ReloadAfterDwDialog()
        StatusModelHolder.Fill13(ValidationHelperHolder.GetTable14())
    End Sub

    Private Sub FilterByComboSelection(ByVal sender As Object, ByVal e As EventArgs)
        ' A Nothing SelectedValue concatenates as an empty string, leaving just the prefix and
        ' suffix in the filter.
        _dataView.RowFilter = CStr(ResourceStrings.GetString(2145902322) & FilterCombo.SelectedValue & ResourceStrings.GetString(2145773768))
    End Sub

    Private Sub ApplyCellPlaceholder(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Select Case e.ColumnIndex
            Case 0
                ' Column 0 always displays this fixed text whatever the bound value is; only the
                ' display changes, not the data.
                e.Value = ResourceStrings.GetString(2145897360)
        End Select
    End Sub

    ''' <summary>
    ''' A click in column 0 loads one chosen file into the current row: its bytes, its name without
    ''' extension and its full file name.
    ''' </summary>
    Private Sub AttachFileOnClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim current As DataRowView = CType(RecordsSource.Current, DataRowView)
        Dim stream As FileStream
        Select Case e.ColumnIndex
            Case 0
                With New OpenFileDialog()
                    .Title = ResourceStrings.GetString(2145902306)
                    .Multiselect = False
                    .CheckPathExists = True
                    .Filter = ResourceStrings.GetString(2145902091)
                    If .ShowDialog() = DialogResult.OK Then
                        stream = New FileStream(.FileName, FileMode.Open, FileAccess.Read)
                        Dim reader As New BinaryReader(stream)
                        Dim data As Byte() = reader.ReadBytes(CInt(stream.Length))
                        ' Closing the reader also closes the FileStream beneath it.
                        reader.Close()
                        current(ResourceStrings.GetString(2145897384)) = data
                        current(ResourceStrings.GetString(2145897239)) = Path.GetFileNameWithoutExtension(.FileName)
                        ' For a chosen file report.pdf, the two columns receive "report" and
                        ' "report.pdf".
                        current(ResourceStrings.GetString(2145902129)) = Path.GetFileName(.FileName)
                        ' EndEdit commits the three values to the row at once.
                        current.EndEdit()
                    End If
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Handling DataError, even with an empty body, stops DataGridView from showing its default
    ''' error dialog.
    ''' </summary>
    Private Sub IgnoreDataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
    End Sub

    Private Sub OpenAttachmentOnClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim current As DataRowView = CType(RecordsSource.Current, DataRowView)
        Select Case e.ColumnIndex
            Case 2
                ' The temp file name comes from a row column, so it must hold a usable file name.
                Dim tempPath As String = Path.Combine(Path.GetTempPath(), current.Row.Field(Of String)(ResourceStrings.GetString(2145897359)))
                Dim data As Byte() = current.Row.Field(Of Byte())(ResourceStrings.GetString(2145897384))
                LedgerReports.SaveBytesToFile(data, tempPath)
                ' Process.Start opens the saved file with whatever program the shell associates
                ' with its extension.
                Process.Start(tempPath)
        End Select
    End Sub

    Private Sub IgnoreRowEvent(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs)
    End Sub

End Class
