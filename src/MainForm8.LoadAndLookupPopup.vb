' Sets up and runs a ledger-entry form: loading points every data adapter at the configured
' connection string, fills the lookup tables, sets column defaults, and then either loads records
' picked by a criterion string or starts a new entry. A totals grid under the entry grid copies
' its column widths and row header width. Its paint handler covers the first two cells of its
' single row with a label and writes the sums of entry columns 2 and 3 there. Clicking column 1
' shows a lookup popup placed by the cell, and typing in the cell filters the popup's list. A
' double-click or a plain Enter in the popup copies the chosen value into the current child row
' and shows a balance hint. The _lookupHandlersAdded flag makes sure the popup's handlers are
' attached once.
Partial Class MainForm8
  Inherits Form

  Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Every adapter gets the configured connection string before it fills. The currency table
    ' (the currency box's list) is set and filled first.
    ImportLoaderHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    ImportLoaderHolder.FillAccounts(ValidationHelperHolder.GetTable12())
    ' Navigator and the next four adapters only get their connection here. They are filled further
    ' down, after _isInitialized and _criteria have decided what their select commands are.
    Navigator.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    ExportOptionsHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    PrintSettingsHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    ImportWorkerHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    SettingsStoreHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    ReportFilterHolder.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    StatusModelHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    StatusModelHolder.Fill13(ValidationHelperHolder.GetTable14())
    ParameterSetHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    ParameterSetHolder.Fill12(ValidationHelperHolder.GetTable09())
    SortStateHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    SortStateHolder.FillTable(ValidationHelperHolder.GetTable13())
    FilterStateHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    FilterStateHolder.Fill14(ValidationHelperHolder.GetTable21())
    SearchPanelStateHolder.GetConnection().ConnectionString = SettingsHelper.GetSettings.accConnectionString
    SearchPanelStateHolder.Fill(ValidationHelperHolder.GetTable10())
    ' The popup lives in Panel2, so the Location set in OpenLookupPopup is in Panel2's
    ' coordinates. Its height of 197 is the same figure that method uses when it places the popup
    ' above the cell.
    MainSplitContainer.Panel2.Controls.Add(_lookupPopup)
    _lookupPopup.Visible = False
    _lookupPopup.Height = 197
    ' LoadLookupTable is run again each time MainForm7 closes, through the handler that
    ' OpenLookupPopup attaches.
    LoadLookupTable()
    RowPainter.LookupEntries = LedgerReports.LoadLookupEntries()
    RowPainter.NameEntries = LedgerReports.LoadNameEntries()
    RowPainter.UnitEntries = LedgerReports.LoadUnitEntries()
    RowPainter.Accounts = LedgerReports.LoadRateEntries()
    Me.MainSplitContainer.Panel1Collapsed = Not _isLoading
    Me.LeftSplitContainer.Panel2Collapsed = Not _isDirty
    Me.SearchLabel.Visible = _isSearching
    Me.SearchTextBox.Visible = _isSearching
    Me.SavingLabel.Visible = _isSaving
    ' The totals table gets one row with columns 2 and 3 set to zero. PaintHeaderRow writes into
    ' row 0, cells 2 and 3, of TotalsGrid, so this row must exist before the grid is bound.
    Dim drj As DataRow = DataSetStore.Tables(ResourceStrings.GetText(2145648719)).NewRow
    drj(2) = 0 : drj(3) = 0
    DataSetStore.Tables(ResourceStrings.GetText(2145648719)).Rows.Add(drj)
    TotalsGrid.DataSource = DataSetStore
    TotalsGrid.DataMember = ResourceStrings.GetText(2145648719)
    ' Column defaults fill in new rows added to these tables. For example, a new row in table 26
    ' starts with today's date, the value 6, 0 and the current time. Tables 28 and 38 get the same
    ' seven defaults.
    ValidationHelperHolder.GetTable26().Columns(ResourceStrings.GetText(2145774130)).DefaultValue = Now.Date
    ValidationHelperHolder.GetTable26().Columns(ResourceStrings.GetText(2145774124)).DefaultValue = 6
    ValidationHelperHolder.GetTable26().Columns(ResourceStrings.GetText(2145661373)).DefaultValue = 0
    ValidationHelperHolder.GetTable26().Columns(ResourceStrings.GetText(2145661098)).DefaultValue = Now
    ValidationHelperHolder.GetTable27().Columns(ResourceStrings.GetText(2145774174)).DefaultValue = ResourceStrings.GetText(2145774154)
    ValidationHelperHolder.GetTable27().Columns(ResourceStrings.GetText(2145774144)).DefaultValue = 1
    ValidationHelperHolder.GetTable27().Columns(ResourceStrings.GetText(2145774192)).DefaultValue = 0
    ValidationHelperHolder.GetTable27().Columns(ResourceStrings.GetText(2145651908)).DefaultValue = 0
    ValidationHelperHolder.GetTable28().Columns(ResourceStrings.GetText(2145774178)).DefaultValue = String.Empty
    ValidationHelperHolder.GetTable28().Columns(ResourceStrings.GetText(2145774493)).DefaultValue = ResourceStrings.GetText(2145774154)
    ValidationHelperHolder.GetTable28().Columns(ResourceStrings.GetText(2145774144)).DefaultValue = 1
    ValidationHelperHolder.GetTable28().Columns(ResourceStrings.GetText(2145774192)).DefaultValue = 0
    ValidationHelperHolder.GetTable28().Columns(ResourceStrings.GetText(2145774450)).DefaultValue = 0
    ValidationHelperHolder.GetTable28().Columns(ResourceStrings.GetText(2145774441)).DefaultValue = 1
    ValidationHelperHolder.GetTable28().Columns(ResourceStrings.GetText(2145908601)).DefaultValue = ResourceStrings.GetText(2145897250)
    ValidationHelperHolder.GetTable38().Columns(ResourceStrings.GetText(2145774178)).DefaultValue = String.Empty
    ValidationHelperHolder.GetTable38().Columns(ResourceStrings.GetText(2145774493)).DefaultValue = ResourceStrings.GetText(2145774154)
    ValidationHelperHolder.GetTable38().Columns(ResourceStrings.GetText(2145774144)).DefaultValue = 1
    ValidationHelperHolder.GetTable38().Columns(ResourceStrings.GetText(2145774192)).DefaultValue = 0
    ValidationHelperHolder.GetTable38().Columns(ResourceStrings.GetText(2145774450)).DefaultValue = 0
    ValidationHelperHolder.GetTable38().Columns(ResourceStrings.GetText(2145774441)).DefaultValue = 1
    ValidationHelperHolder.GetTable38().Columns(ResourceStrings.GetText(2145908601)).DefaultValue = ResourceStrings.GetText(2145897250)

    TotalsGrid.BackgroundColor = EntryGrid.BackgroundColor
    ' The summary is built from ItemsSource as it stands now, before any of the criterion-driven
    ' fills below run.
    AppInfo.CurrentData.GroupedSummary = LedgerReports.BuildGroupedSummary(Me.ItemsSource)
    BindComboItems(ComboColumn1, ResourceStrings.GetText(2145774730))
    BindComboItems(ComboColumn2, ResourceStrings.GetText(2145699173))
    BindComboItems(ComboColumn3, ResourceStrings.GetText(2145650218))
    BindComboItems(ComboColumn4, ResourceStrings.GetText(2145650264))
    BindComboItems(ComboColumn5, ResourceStrings.GetText(2145650252))
    BindComboItems(ComboColumn6, ResourceStrings.GetText(2145771844))
    ' An initialized form opens existing data: Refresh is shown, Browse is hidden, and Save and
    ' Print are enabled. Otherwise the form shows Browse and starts a blank entry.
    If _isInitialized Then
      Me.BindPeriodOptions(RowAction.None)
      Me.Text = ResourceStrings.GetText(2145661955)
      Me.BrowseButton.Visible = False
      Me.RefreshButton.Visible = True
      Me.SaveMenuItem.Enabled = True
      Me.PrintMenuItem.Enabled = True
      If Me._criteria IsNot Nothing Then
        Dim parts As String() = Me._criteria.Split(New Char() {"="c})
        ' A criterion with exactly one "=" takes this branch. For "Code=A1", parts is
        ' {"Code","A1"} and the filter is built around "A1". The same filter is wrapped into all
        ' four select commands. Navigator is not filled and ItemsSource keeps its position.
        If parts.Length = 2 Then
          Dim filter As String = ResourceStrings.GetText(2145897307) & parts(1) & ResourceStrings.GetText(2145773768)
          ' ExportOptionsHolder gets its own closing text, while the other three commands share
          ' one.
          Me.ExportOptionsHolder.GetSelectCommand().CommandText = ResourceStrings.GetText(2145906429) & filter & ResourceStrings.GetText(2145906179)
          Me.PrintSettingsHolder.GetSelectCommand().CommandText = ResourceStrings.GetText(2145906260) & filter & ResourceStrings.GetText(2145766860)
          Me.ImportWorkerHolder.GetSelectCommand().CommandText = ResourceStrings.GetText(2145906644) & filter & ResourceStrings.GetText(2145766860)
          Me.SettingsStoreHolder.GetSelectCommand().CommandText = ResourceStrings.GetText(2145906544) & filter & ResourceStrings.GetText(2145766860)
          Me.ExportOptionsHolder.Fill29(ValidationHelperHolder.GetTable26())
          Me.PrintSettingsHolder.Fill15(ValidationHelperHolder.GetTable27())
          Me.ImportWorkerHolder.Fill18(ValidationHelperHolder.GetTable28())
          Me.SettingsStoreHolder.FillTable(ValidationHelperHolder.GetTable38())
          Me.SearchLabel.Visible = False
          Me.SearchTextBox.Visible = False
        Else
          ' The key comes from the second ";"-separated segment of the whole criterion. The four
          ' select commands are replaced only when there is a parts(2) longer than one character.
          If parts.Length > 2 AndAlso parts(2).Length > 1 Then
            Dim keys As String() = _criteria.Split(New Char() {";"c})
            Dim headerSql As String = ResourceStrings.GetText(2145897301) & keys(1) & ResourceStrings.GetText(2145896660)
            Me.ExportOptionsHolder.GetSelectCommand().CommandText = headerSql
            Me.PrintSettingsHolder.GetSelectCommand().CommandText = ResourceStrings.GetText(2145896533) & keys(1) & ResourceStrings.GetText(2145896906)
            Me.ImportWorkerHolder.GetSelectCommand().CommandText = ResourceStrings.GetText(2145896822) & keys(1) & ResourceStrings.GetText(2145898218)
            Me.SettingsStoreHolder.GetSelectCommand().CommandText = ResourceStrings.GetText(2145898416) & keys(1) & ResourceStrings.GetText(2145898293)
          End If
          ' These fills run whether or not the commands were replaced above.
          Me.ExportOptionsHolder.Fill29(ValidationHelperHolder.GetTable26())
          Me.PrintSettingsHolder.Fill15(ValidationHelperHolder.GetTable27())
          Me.ImportWorkerHolder.Fill18(ValidationHelperHolder.GetTable28())
          Me.SettingsStoreHolder.FillTable(ValidationHelperHolder.GetTable38())
          Me.Navigator.Fill17(ValidationHelperHolder.GetTable40())
          ' This moves to the row whose column named parts(0) holds parts(1); a criterion with no
          ' "=" has no parts(1) and keeps the position.
          If parts.Length > 1 Then Me.ItemsSource.Position = Me.ItemsSource.Find(parts(0), parts(1))
        End If
      End If
    Else
      Me.BrowseButton.Visible = True
      Me.RefreshButton.Visible = False
      Me.Text = ResourceStrings.GetText(2145897713)
      ' A new entry fills none of the four criterion-driven adapters and leaves Navigator
      ' unfilled.
      Me.StartNewEntry()
    End If
  End Sub

  Private Sub PaintHeaderRow(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    ' The rectangle starts at x = 0 and spans the row header and columns 0 and 1 of row 0. With
    ' RowHeadersWidth 41 and column widths 100 and 200, the width is 40 + 300 = 340. The text is
    ' centred at x = 41 + 1 + 100 = 142, and with a row height of 22 it sits at y = 6.
    Dim rc As Rectangle = New Rectangle(0, 1, TotalsGrid.RowHeadersWidth - 1 + TotalsGrid.Columns(0).Width _
                                        + TotalsGrid.Columns(1).Width, TotalsGrid.Rows(0).Height)
    ' Filling with the form's back colour hides whatever the first two cells of the row would
    ' show, before the label is drawn.
    e.Graphics.FillRectangle(New SolidBrush(Me.BackColor), rc)
    e.Graphics.DrawString(ResourceStrings.GetText(2145897696), New Font(EntryGrid.ColumnHeadersDefaultCellStyle.Font.Name, 13), New SolidBrush(Color.Green) _
         , New Point With {.X = TotalsGrid.RowHeadersWidth + 1 + TotalsGrid.Columns(0).Width _
                           , .Y = rc.Height / 2 - 5}, New StringFormat With {.Alignment = StringAlignment.Center})
    ' The totals grid is disabled so its row can't be selected or edited.
    TotalsGrid.Enabled = False

    ' The sums are recomputed on every paint. The guard skips the work when the totals table has
    ' no row.
    If TotalsGrid.Rows.Count > 0 Then
      TotalsGrid.Rows(0).Cells(2).Value = LedgerReports.SumColumn(EntryGrid, 2)
      TotalsGrid.Rows(0).Cells(3).Value = LedgerReports.SumColumn(EntryGrid, 3)
    End If
  End Sub

  ''' <summary>
  ''' Copies the widths of columns 0 to 3 from EntryGrid. The empty Catch swallows any exception,
  ''' and any widths not yet copied stay as they were.
  ''' </summary>
  Private Sub ResetColumnWidths(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs)
    Try
      If TotalsGrid.Columns.Count > 0 Then
        Dim ColumnIndex As Integer = 0
        Do
          TotalsGrid.Columns(ColumnIndex).Width = EntryGrid.Columns(ColumnIndex).Width
          ColumnIndex = ColumnIndex + 1
        Loop Until ColumnIndex > 3
      End If
    Catch
    End Try
  End Sub

  Private Sub SyncRowHeadersWidth(ByVal sender As Object, ByVal e As System.EventArgs)
    TotalsGrid.RowHeadersWidth = EntryGrid.RowHeadersWidth
  End Sub

  ''' <summary>
  ''' When user rows are allowed, the last grid row is the new-row placeholder, so the last data row
  ''' is RowCount - 2. With 5 rows, row 0 turns SaveMenuItem2 off and Delete on, since 0 &lt; 3. Row
  ''' 3 turns Delete off, row 4 turns all three items off, and rows 1 and 2 turn all three on. With
  ''' one data row plus the placeholder, row 0 also turns Delete off, since 0 &lt; 0 is false.
  ''' </summary>
  Private Sub UpdateNavigationButtons(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    Try
      Dim fhdr As DataGridViewRow = EntryGrid.Rows(e.RowIndex)
      Dim Dv As DataRowView = ChildSource.Current
      If EntryGrid.AllowUserToAddRows Then
        Dim rownum = fhdr.Index
        If rownum = 0 Then
          SaveMenuItem2.Enabled = False
          OpenMenuItem.Enabled = True
          DeleteMenuItem.Enabled = fhdr.Index < EntryGrid.RowCount - 2
        ElseIf rownum = EntryGrid.RowCount - 2 Then
          SaveMenuItem2.Enabled = True
          DeleteMenuItem.Enabled = False
          OpenMenuItem.Enabled = True
        ElseIf rownum = EntryGrid.RowCount - 1 Then
          SaveMenuItem2.Enabled = False
          DeleteMenuItem.Enabled = False
          OpenMenuItem.Enabled = False
        Else
          SaveMenuItem2.Enabled = True
          DeleteMenuItem.Enabled = True
          OpenMenuItem.Enabled = True
        End If
      Else
        ' Without the placeholder, the last data row is RowCount - 1, and there is no row on which
        ' all three items are turned off.
        Dim rownum = fhdr.Index
        If rownum = 0 Then
          SaveMenuItem2.Enabled = False
          OpenMenuItem.Enabled = True
          DeleteMenuItem.Enabled = fhdr.Index < EntryGrid.RowCount - 1
        ElseIf rownum = EntryGrid.RowCount - 1 Then
          SaveMenuItem2.Enabled = True
          DeleteMenuItem.Enabled = False
          OpenMenuItem.Enabled = True
        Else
          SaveMenuItem2.Enabled = True
          DeleteMenuItem.Enabled = True
          OpenMenuItem.Enabled = True
        End If
      End If
    Catch ex1 As Exception
      MsgBox(ex1.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
    End Try
  End Sub

  Private Sub UpdateSplitterDistance(ByVal sender As Object, ByVal e As System.EventArgs)
    ' Index 0 gives 772. Any other index, including -1 when nothing is selected, gives 604.
    Select Case LayoutComboBox.SelectedIndex
      Case 0
        LeftSplitContainer.SplitterDistance = 772
      Case Else
        LeftSplitContainer.SplitterDistance = 604
    End Select
  End Sub

  Private Sub CommitGridEdit(ByVal sender As Object, ByVal e As System.EventArgs)
    Me.ItemsSource.EndEdit()
  End Sub

  ''' <summary>
  ''' Becomes True once the popup's handlers are attached. Nothing here sets it back, so the
  ''' handlers stay attached for the form's lifetime.
  ''' </summary>
  Private _lookupHandlersAdded As Boolean

  Private Sub OpenLookupPopup(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    Try
      Dim fhdr As DataGridViewRow = EntryGrid.Rows(e.RowIndex)
      ' ApplyRowState runs for every clicked cell, whether or not the grid is read-only.
      ApplyRowState(fhdr)
      If Not EntryGrid.ReadOnly Then
        Select Case e.ColumnIndex
          Case 1
            EntryGrid.SetDropDownShown(True)
            Dim cellRect = EntryGrid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
            Dim cellPoint As Point = cellRect.Location
            Dim intx = cellPoint.X
            cellRect = EntryGrid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
            cellPoint = cellRect.Location
            Dim inty = cellPoint.Y
            _lookupPopup.RecordGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _lookupPopup.Width = 348
            Dim offset As Integer = 4
            Dim rowHeight As Integer = EntryGrid.Rows(e.RowIndex).Height
            ' The cell's grid-relative rectangle is shifted into Panel2 coordinates: grid left and
            ' top, plus one row height, the height of InnerSplitContainer.Panel1 and a 4-pixel
            ' gap, so the popup opens just below the cell.
            Dim popupRect = EntryGrid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
            popupRect.X = popupRect.X + EntryGrid.Left
            popupRect.Y = popupRect.Y + (EntryGrid.Top + rowHeight + InnerSplitContainer.Panel1.Height + offset)
            '像弹出窗体一样显示，自己定义底部的距离
            Dim spaceBelow As Long = MainSplitContainer.Panel2.Height - popupRect.Y
            Dim Lct As Point
            ' If there is too little room below, the popup is raised by its own 197 pixels. For a
            ' cell at grid Y 200, grid top 10, row height 22 and Panel1 height 100, popupRect.Y is
            ' 336. If Panel2 is 450 high, the space below is 114, which is less than 197, so Y
            ' becomes 200 - 197 + 104 = 107.
            If spaceBelow < _lookupPopup.Height Then
              Lct = New Point(popupRect.X, inty - 197 + InnerSplitContainer.Panel1.Height + offset)
            Else
              Lct = New Point(popupRect.X, popupRect.Y)
            End If
            _lookupPopup.Location = Lct
            _lookupPopup.BringToFront()
            _lookupPopup.Visible = True
            ' Ending the edit of a new DataRowView adds the row to its table before a lookup value
            ' is written into it.
            Dim flsfl = CType(ChildSource.Current, DataRowView)
            If flsfl.IsNew Then
              flsfl.EndEdit()
            End If
            ' The handlers are attached on the first entry only, so one click applies the selection once.
            If Not _lookupHandlersAdded Then
              ' The lambda reloads the cached account records whenever MainForm7 closes.
              AddHandler My.Forms.MainForm7.FormClosed, Sub(closedSender, closedArgs) LoadLookupTable()
              AddHandler _lookupPopup.RecordGrid.MouseDoubleClick, AddressOf ApplyLookupSelection
              AddHandler _lookupPopup.RecordGrid.KeyDown, AddressOf ApplyLookupOnEnter
              _lookupHandlersAdded = True
            End If
          Case Else
            ' Any other column hides the popup and clears its filter, so the next time it opens it
            ' lists every item.
            EntryGrid.SetDropDownShown(False)
            _lookupPopup.Visible = False
            _lookupPopup.ItemBindingSource.Filter = String.Empty
        End Select
      End If
      ' The edit mode is set after every click that raises no exception, including clicks on a
      ' read-only grid.
      EntryGrid.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
    Catch ex1 As Exception
      MsgBox(ex1.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
    End Try
  End Sub

  Private Sub LoadLookupTable()
    Me._cacheTable = LedgerReports.LoadAccountRecords()
    RowPainter.CacheTable = Me._cacheTable
  End Sub

  ''' <summary>
  ''' Copies cell 0 of the popup's current row into the current child row. If CategorySource has a
  ''' current item, it removes that row's child rows. It then commits the edit and shows a balance
  ''' hint in the current cell, which must be an EditableCell. ApplyLookupOnEnter repeats these
  ''' steps, so a change here must be made there too.
  ''' </summary>
  Private Sub ApplyLookupSelection(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    ' A list that the filter has emptied has no row to pick.
    If _lookupPopup.RecordGrid.CurrentRow Is Nothing Then Return
    Dim Dv As DataRowView = CType(ChildSource.Current, DataRowView)
    Dv.Item(ResourceStrings.GetText(2145774178)) = _lookupPopup.RecordGrid.CurrentRow.Cells(0).Value
    Dim int数量差e As Decimal
    If CategorySource.Current IsNot Nothing Then
      Dim View分录 As Data.DataRow = CType(ChildSource.Current, DataRowView).Row
      DeleteChildRows(View分录)
    End If
    Dv.EndEdit()
    ' A DBNull on either side counts as 0. With 10 and 4 the difference is 6, with only the first
    ' value set to 10 it is 10, and with both null it is 0.
    int数量差e = IIf(IsDBNull(Dv.Item(ResourceStrings.GetText(2145773722))), 0, Dv.Item(ResourceStrings.GetText(2145773722))) - IIf(IsDBNull(Dv.Item(ResourceStrings.GetText(2145773748))), 0, Dv.Item(ResourceStrings.GetText(2145773748)))
    CType(EntryGrid.CurrentCell, EditableCell).ShowHint = True
    CType(EntryGrid.CurrentCell, EditableCell).HintText = BuildBalanceText(Dv.Item(ResourceStrings.GetText(2145774178)), int数量差e)
    _lookupPopup.Visible = False   '关闭
    EntryGrid.Focus()
  End Sub

  Private Sub ApplyLookupOnEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ' KeyData includes modifiers, so only a plain Enter applies the selection, and only to a row.
    If e.KeyData = Keys.Enter AndAlso _lookupPopup.RecordGrid.CurrentRow IsNot Nothing Then
      Dim Dv As DataRowView = CType(ChildSource.Current, DataRowView)
      ' These are the same steps as ApplyLookupSelection, triggered by the keyboard instead of the
      ' mouse.
      Dv.Item(ResourceStrings.GetText(2145774178)) = _lookupPopup.RecordGrid.CurrentRow.Cells(0).Value

      Dim int数量差e As Decimal
      If CategorySource.Current IsNot Nothing Then
        Dim View分录 As Data.DataRow = CType(ChildSource.Current, DataRowView).Row
        DeleteChildRows(View分录)
      End If
      Dv.EndEdit()
      int数量差e = IIf(IsDBNull(Dv.Item(ResourceStrings.GetText(2145773722))), 0, Dv.Item(ResourceStrings.GetText(2145773722))) - IIf(IsDBNull(Dv.Item(ResourceStrings.GetText(2145773748))), 0, Dv.Item(ResourceStrings.GetText(2145773748)))
      CType(EntryGrid.CurrentCell, EditableCell).ShowHint = True
      CType(EntryGrid.CurrentCell, EditableCell).HintText = BuildBalanceText(Dv.Item(ResourceStrings.GetText(2145774178)), int数量差e)
      _lookupPopup.Visible = False   '关闭
      EntryGrid.Focus()
    End If
  End Sub

  Private Sub AttachEditingHandlers(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs)
    ' CType throws if the editing control is not a text box, so every editable column of EntryGrid
    ' is expected to edit through one.
    Dim tbx As DataGridViewTextBoxEditingControl = CType(e.Control, DataGridViewTextBoxEditingControl)
    ' The grid reuses its editing control, so each handler is removed before it is attached again.
    RemoveHandler tbx.TextChanged, AddressOf FilterLookupByText
    AddHandler tbx.TextChanged, AddressOf FilterLookupByText
    RemoveHandler tbx.KeyDown, AddressOf FocusLookupGrid
    AddHandler tbx.KeyDown, AddressOf FocusLookupGrid
  End Sub

  ''' <summary>
  ''' Rebuilds the popup's filter on each keystroke. An EvaluateException from a filter the view
  ''' cannot parse is caught, and the filter already in place stays.
  ''' </summary>
  Private Sub FilterLookupByText(ByVal sender As Object, ByVal e As System.EventArgs)
    Try
      ' Only column 1 drives the lookup filter. Numeric text uses one filter pattern, and any
      ' other text passes through LedgerReports.ToSearchCode first; LedgerReports.LikeText escapes
      ' quotes, brackets and wildcards in either, so the text is matched as typed.
      If EntryGrid.CurrentCell.ColumnIndex = 1 Then
        Dim rb As Boolean = Char.IsNumber(sender.text)
        If rb Then
          _lookupPopup.ItemBindingSource.Filter = ResourceStrings.GetText(2145897501) & LedgerReports.LikeText(sender.text) & ResourceStrings.GetText(2145897479)
        Else
          Dim escapedText = LedgerReports.ToSearchCode(sender.text)
          _lookupPopup.ItemBindingSource.Filter = ResourceStrings.GetText(2145897532) & LedgerReports.LikeText(escapedText) & ResourceStrings.GetText(2145897479)
        End If
      End If
    Catch Ex As EvaluateException
    End Try
  End Sub

  Private Sub FocusLookupGrid(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ' F24 moves focus into the popup grid, where Enter or a double-click applies the current row.
    If e.KeyCode = Keys.F24 Then
      _lookupPopup.RecordGrid.Focus()
    End If
  End Sub

  Private Sub FocusLookupGridFromEditor(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    ' Has the same body as FocusLookupGrid.
    If e.KeyCode = Keys.F24 Then
      _lookupPopup.RecordGrid.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Columns 2 and 3 exclude each other: when this runs for column 2 it clears column 3, and the
  ''' reverse. As a result, the two sums in PaintHeaderRow count a row's amount in one column only.
  ''' </summary>
  Private Sub ClearPairedCellOnValidate(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
    If e.ColumnIndex = 2 Then
      EntryGrid.Rows(e.RowIndex).Cells(3).Value = DBNull.Value
    ElseIf e.ColumnIndex = 3 Then
      EntryGrid.Rows(e.RowIndex).Cells(2).Value = DBNull.Value
    End If
  End Sub
End Class
