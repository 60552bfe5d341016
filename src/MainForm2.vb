''' <summary>
''' Shows records from a query on a data file in RecordGrid, with a check-box column for marking
''' rows and at most one expanded row that reveals PopupPanel, a set of detail grids filtered by
''' that row's key. FillTable rebuilds the binding, the popup tabs and the validation marks, and it
''' runs again after child forms close, either every time or only when NeedsRefresh was set. The
''' expand state lives in _selectedRows together with _repaintPending: header clicks, scrolling and
''' the button handlers change them, and RowPostPaint then moves, shows or hides PopupPanel. Marked
''' rows feed the delete-and-renumber path, the paged print table behind the report, and a workbook
''' export. FillTable reads ProjectCode and ValidationEnabled, so set both before calling
''' LoadDataFile.
''' </summary>
Public NotInheritable Class MainForm2
    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Index of the expanded row. Every writer clears the list before adding, so it holds zero or
    ''' one entry, and callers read only element 0.
    ''' </summary>
    Friend _selectedRows As New List(Of Integer)
    ''' <summary>
    ''' Row height while collapsed. It also places the 16-pixel expand icon, centred at (22 - 16) /
    ''' 2 = 3 pixels from the row header's top-left, for both the hit test and the drawing.
    ''' </summary>
    Friend _collapsedHeight As Object = 22
    ''' <summary>
    ''' Height of an expanded row. With the 178-pixel divider below, 22 pixels stay for the cells,
    ''' the same as a collapsed row, and the divider area hosts PopupPanel.
    ''' </summary>
    Friend _expandedHeight As Object = 200
    Friend _collapsedDividerHeight As Object = 0
    ''' <summary>
    ''' Divider used while a row is expanded. PopupPanel starts at 178 - 5 * 2 = 168 pixels tall.
    ''' </summary>
    Friend _expandedDividerHeight As Object = 178
    Friend _margin As Object = 5
    ''' <summary>
    ''' Set by any action that changes the expand state or scrolls. RowPostPaint clears it after the
    ''' first row it paints, so only that row's branch can hide PopupPanel.
    ''' </summary>
    Friend _repaintPending As Boolean
    ''' <summary>
    ''' Each child-form handler resets this to False before the form opens. RefreshIfNeeded reloads
    ''' the grid on close only if something set it back to True meanwhile.
    ''' </summary>
    Public NeedsRefresh As Boolean
    Public ProjectCode As String
    Public ValidationEnabled As Boolean
    ''' <summary>
    ''' Starts hidden. Me_Load makes it a child of RecordGrid, so RowPostPaint positions it in the
    ''' grid's own coordinates.
    ''' </summary>
    Friend PopupPanel As New TabbedDataView With {.Height = _expandedDividerHeight - _margin * 2, .Visible = False}
    Private _keyColumnName As String
    Private _rowFilterFormat As String
    Private _dataFile As String

    ''' <summary>
    ''' Returns the path or query last passed to LoadDataFile.
    ''' </summary>
    Public Function GetDataFile() As String
        Return _dataFile
    End Function
    ''' <summary>
    ''' Stores the source first, because FillTable queries _dataFile.
    ''' </summary>
    Public Sub LoadDataFile(ByVal dataFile As String)
        _dataFile = dataFile
        FillTable()

    End Sub
    ''' <summary>
    ''' Builds the popup row-filter format by appending a suffix to the key column name.
    ''' SelectionChanged relies on that format.
    ''' </summary>
    Private Sub Me_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        _keyColumnName = ResourceStrings.ect(2145658569)
        _rowFilterFormat = _keyColumnName + ResourceStrings.ect(2145651837)
        ' Adding the panel to the grid's controls keeps it inside the grid's client area and
        ' clipped there.
        Me.RecordGrid.Controls.Add(PopupPanel)
        Call RowPainter.显示行序号(Me.RecordGrid)

    End Sub
    ''' <summary>
    ''' Rebuilds everything shown in the form. It binds a fresh DataView, resizes and refills
    ''' PopupPanel, restyles one column, and, when ValidationEnabled is on, sets error text per row.
    ''' Any exception stops the rebuild where it is and is shown in a message box.
    ''' </summary>
    Private Sub FillTable()
        Try
            Dim dgvcbcln As New DataGridViewCheckBoxColumn
            dgvcbcln.Name = ResourceStrings.ect(2145650845)
            dgvcbcln.HeaderText = ResourceStrings.ect(2145651558)
            dgvcbcln.ThreeState = False
            ' The check-box column is added only once, so repeated reloads do not stack duplicate
            ' columns.
            If RecordGrid.Columns.Contains(ResourceStrings.ect(2145650845)) = False Then
                Me.RecordGrid.Columns.Add(dgvcbcln)
            End If
            ' The two navigators and the grid share one BindingSource, so moving in any of them
            ' moves the current record in all three.
            Dim _dv As New DataView
            Dim tbl As DataTable = LedgerReports.QueryTable(_dataFile)
            tbl.TableName = ResourceStrings.ect(2145651822)
            _dv.Table = tbl
            Dim bdsour As New BindingSource
            bdsour.DataSource = _dv
            Dim bd As BindingSource = bdsour
            Me.MainNavigator.BindingSource = bd
            Me.RecordGrid.DataSource = bd
            Me.RecordGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            Me.ActionNavigator.BindingSource = bd

            Dim ddrr As Long

            ' PopupPanel is made as wide as all columns together plus 2. For columns of 100, 80
            ' and 120 pixels it gets 302.
            For i As Integer = 0 To Me.RecordGrid.ColumnCount - 1
                ddrr += Me.RecordGrid.Columns(i).Width
            Next

            PopupPanel.Width = ddrr + 2
            Dim sqlTypeYueFenZhengEr As String = ResourceStrings.ect(2145652122) + ProjectCode

            ' Runs backwards because disposing a control removes it from its parent's collection.
            ' Going forwards would skip every other child.
            For ci As Integer = PopupPanel.Controls.Count - 1 To 0 Step -1
                PopupPanel.Controls(ci).Dispose()
            Next
            ' Clears the list of popup grids that SelectionChanged filters, so only grids from the
            ' new tab are filtered.
            PopupPanel._grids.Clear()
            PopupPanel.Controls.Clear()
            PopupPanel.AddTabForTable(LedgerReports.QueryTable(sqlTypeYueFenZhengEr), ResourceStrings.ect(2145649155))

            SelectAllButton.Text = ResourceStrings.ect(2145652353)
            Dim dgvCellStyle2 As New DataGridViewCellStyle() With {.Alignment = DataGridViewContentAlignment.MiddleRight,
                                                                   .Format = ResourceStrings.ect(2145778362)}
            ' Right-aligns one bound column with a resource-defined format string. It throws if
            ' that column is not in the query result.
            Me.RecordGrid.Columns(ResourceStrings.ect(2145649202)).DefaultCellStyle = dgvCellStyle2
            '开始添加错误提示
            If ValidationEnabled = True Then
                ' Builds a lookup keyed by the record key column from the component's header
                ' source. Each grid row whose key has an entry gets that record's Comment as the
                ' error text of another column; rows without an entry get their error text
                ' cleared.
                Dim jjk As New MasterDetailComponent

                jjk.ConfigureCommands(ResourceStrings.ect(2145763727) + ProjectCode)
                Dim hst As Hashtable = LedgerReports.BuildGroupedSummary(jjk.HeaderSource)
                For Each dgr As DataGridViewRow In Me.RecordGrid.Rows
                    If hst(dgr.Cells(ResourceStrings.ect(2145650853)).Value) Is Nothing Then
                        dgr.Cells(ResourceStrings.ect(2145649193)).ErrorText = String.Empty
                    Else
                        dgr.Cells(ResourceStrings.ect(2145649193)).ErrorText = DirectCast(hst(dgr.Cells(ResourceStrings.ect(2145650853)).Value), AppInfo.AmountRecord).Comment
                    End If
                Next
            End If
            '结束添加错误提示
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, AppInfo.AppTitle)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the entry form owned by this one. Unlike the other openers, it reloads the grid every
    ''' time that form closes, without checking NeedsRefresh.
    ''' </summary>
    Private Sub NewButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewButton.Click
        Try
            Dim frm As Form = New MainForm8
            frm.Show(Me)
            AddHandler frm.FormClosed, Sub(aa As Object, bb As FormClosedEventArgs)
                                           FillTable()
                                       End Sub
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Collapses the current row if it is the expanded one, marks a repaint and then reloads the
    ''' data. The reload runs even when there is no current row.
    ''' </summary>
    Private Sub ExpandButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExpandButton.Click
        If RecordGrid.CurrentRow IsNot Nothing Then

            ' The Select has only Case Else, so this block runs for every row index.
            Select Case RecordGrid.CurrentRow.Index
                Case Else
                    If _selectedRows.Contains(RecordGrid.CurrentRow.Index) = True Then
                        _selectedRows.Clear()
                        RecordGrid.CurrentRow.Height = _collapsedHeight
                        RecordGrid.CurrentRow.DividerHeight = _collapsedDividerHeight
                    End If
                    RecordGrid.ClearSelection()
                    _repaintPending = True
            End Select

        End If
        FillTable()

    End Sub

    ''' <summary>
    ''' A click on a data cell of column 0 flips its value with Not. That column is where
    ''' FillTable's check-box column is expected; column-header clicks (row -1) are ignored.
    ''' </summary>
    Private Sub RecordGrid_CellMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles RecordGrid.CellMouseClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            RecordGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value =
                Not RecordGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        End If

    End Sub


    ''' <summary>
    ''' Keeps PopupPanel as wide as the sum of the column widths, with the same +2 that FillTable
    ''' uses.
    ''' </summary>
    Private Sub RecordGrid_ColumnWidthChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs) Handles RecordGrid.ColumnWidthChanged
        Dim ddrr As Long
        For i As Integer = 0 To Me.RecordGrid.ColumnCount - 1
            ddrr += Me.RecordGrid.Columns(i).Width
        Next
        PopupPanel.Width = ddrr + 2
    End Sub

    ''' <summary>
    ''' Toggles expansion only when the click falls inside the 16x16 icon box at (3, 3) of the row
    ''' header. Clicking the expanded row collapses it. Clicking another row first collapses the old
    ''' one (index ds), then expands the clicked row. In both cases the clicked row ends up as the
    ''' only selected row.
    ''' </summary>
    Private Sub RecordGrid_RowHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles RecordGrid.RowHeaderMouseClick
        Dim rec As New Rectangle((_collapsedHeight - 16) / 2,
                                 (_collapsedHeight - 16) / 2, 16, 16)
        If rec.Contains(e.Location) Then
            If _selectedRows.Contains(e.RowIndex) = True Then
                _selectedRows.Clear()
                RecordGrid.Rows(e.RowIndex).Height = _collapsedHeight
                RecordGrid.Rows(e.RowIndex).DividerHeight = _collapsedDividerHeight

            Else
                If _selectedRows.Count <> 0 Then
                    Dim ds As Integer = _selectedRows(0)
                    _selectedRows.Clear()
                    RecordGrid.Rows(ds).Height = _collapsedHeight
                    RecordGrid.Rows(ds).DividerHeight = _collapsedDividerHeight
                    RecordGrid.ClearSelection()
                    _repaintPending = True
                    RecordGrid.Rows(ds).Selected = True
                End If
                _selectedRows.Add(e.RowIndex)
                RecordGrid.Rows(e.RowIndex).Height = _expandedHeight
                RecordGrid.Rows(e.RowIndex).DividerHeight = _expandedDividerHeight

            End If
            RecordGrid.ClearSelection()
            _repaintPending = True
            RecordGrid.Rows(e.RowIndex).Selected = True
        Else
            ' A click outside the icon only cancels any pending repaint and leaves the expand
            ' state as it is.
            _repaintPending = False

        End If

    End Sub

    ''' <summary>
    ''' Draws image 1 for the expanded row and image 0 for the others in the row-header icon box.
    ''' For the expanded row it also sets one late-bound row property from another minus
    ''' _collapsedHeight, through CallByName, and then places PopupPanel just right of the row
    ''' headers and 5 pixels below the 22-pixel cell strip.
    ''' </summary>
    Private Sub RecordGrid_RowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs) Handles RecordGrid.RowPostPaint

        Dim rec As New Rectangle(
            e.RowBounds.X + (_collapsedHeight - 16) / 2,
             e.RowBounds.Y + (_collapsedHeight - 16) / 2, 16, 16)
        If _repaintPending = True Then
            If _selectedRows.Contains(e.RowIndex) Then

                ' If the property read here holds 200, the one written gets 200 - 22 = 178.
                ' PopupPanel's height then becomes 178 - 10 = 168.
                CallByName(sender.Rows(e.RowIndex), ResourceStrings.ect(2145649233), CallType.Let, CallByName(sender.Rows(e.RowIndex), ResourceStrings.ect(2145649221), CallType.Get) - _collapsedHeight)
                e.Graphics.DrawImage(Images.Images(1), rec)

                PopupPanel.Location = New Point(e.RowBounds.Left + sender.RowHeadersWidth, e.RowBounds.Top + _collapsedHeight + 5)
                PopupPanel.Height = CallByName(sender.Rows(e.RowIndex), ResourceStrings.ect(2145649233), CallType.Get) - 10

                PopupPanel.Visible = True
            Else
                ' Only the first row painted after a state change reaches this branch. If that row
                ' is not the expanded one, the panel is hidden, and a later paint of the expanded
                ' row in the same pass shows it again through the else branch below.
                PopupPanel.Visible = False
                e.Graphics.DrawImage(Images.Images(0), rec)

            End If
            ' Cleared after one row, so the rest of the paint pass takes the plain branch. That
            ' branch never hides the panel.
            _repaintPending = False
        Else

            If _selectedRows.Contains(e.RowIndex) Then
                CallByName(sender.Rows(e.RowIndex), ResourceStrings.ect(2145649233), CallType.Let, CallByName(sender.Rows(e.RowIndex), ResourceStrings.ect(2145649221), CallType.Get) - _collapsedHeight)
                e.Graphics.DrawImage(Images.Images(1), rec)
                PopupPanel.Location = New Point(e.RowBounds.Left + sender.RowHeadersWidth, e.RowBounds.Top + _collapsedHeight + 5)
                PopupPanel.Height = CallByName(sender.Rows(e.RowIndex), ResourceStrings.ect(2145649233), CallType.Get) - 10
                PopupPanel.Visible = True
            Else
                e.Graphics.DrawImage(Images.Images(0), rec)
            End If
        End If

    End Sub

    ''' <summary>
    ''' While a row is expanded, scrolling reselects it and marks a repaint, so the next paint moves
    ''' PopupPanel with the row or hides it.
    ''' </summary>
    Private Sub RecordGrid_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles RecordGrid.Scroll
        If _selectedRows.Count <> 0 Then
            _repaintPending = True
            RecordGrid.ClearSelection()
            RecordGrid.Rows(_selectedRows(0)).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' When the current row is the expanded one, puts the value of cell 2 (addressed by position)
    ''' into _rowFilterFormat. Each popup grid's DataView is then filtered with the result. This
    ''' assumes every grid in _grids is bound directly to a DataView.
    ''' </summary>
    Private Sub RecordGrid_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RecordGrid.SelectionChanged
        If RecordGrid.RowCount <> 0 Then
            If _selectedRows.Contains(RecordGrid.CurrentRow.Index) Then
                For Each item As DataGridView In PopupPanel._grids
                    CType(item.DataSource, DataView).RowFilter = String.Format(_rowFilterFormat, RecordGrid.CurrentRow.Cells(2).Value)
                Next
            End If
        End If

    End Sub


    ''' <summary>
    ''' Delete flow. Walking all rows, it collapses the expanded row and gathers three lists from
    ''' checked rows: a key list for the SQL, a formatted code list for display, and a formatted
    ''' list of checked rows whose note column is not blank. If any listed row has a note, it only
    ''' warns and deletes nothing. Otherwise it asks for confirmation, deletes, and can renumber
    ''' what remains.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteButton.Click
        Dim sqlAnnualType As String = String.Empty
        Dim sqlAnnualTypeP01 As String = String.Empty
        Dim sqlAnnualTypeP02 As String = String.Empty
        For Each rv As DataGridViewRow In RecordGrid.Rows
            Dim rowIndex As Integer = rv.Index
            If _selectedRows.Contains(rowIndex) Then
                _selectedRows.Clear()
                rv.Height = _collapsedHeight
                rv.DividerHeight = _collapsedDividerHeight
            End If
            RecordGrid.ClearSelection()
            _repaintPending = True
            If CBool(rv.Cells(ResourceStrings.ect(2145650845)).Value) = True Then
                ' Each key is wrapped in a prefix and suffix and appended with a leading
                ' separator. The Substring(1) calls below drop the first character of the combined
                ' string.
                sqlAnnualType = sqlAnnualType + ResourceStrings.ect(2145649560) & rv.Cells(ResourceStrings.ect(2145650853)).Value & ResourceStrings.ect(2145773768)
                sqlAnnualTypeP01 = sqlAnnualTypeP01 + ResourceStrings.ect(2145766840) + LedgerReports.FormatCode(CStr(rv.Cells(ResourceStrings.ect(2145650853)).Value), True)

                ' Throws if the cell value is Nothing. This column's text decides whether a row
                ' blocks deletion.
                If rv.Cells(ResourceStrings.ect(2145649193)).Value.ToString.Trim.Length > 0 Then
                    sqlAnnualTypeP02 = sqlAnnualTypeP02 + ResourceStrings.ect(2145766840) + LedgerReports.FormatCode(CStr(rv.Cells(ResourceStrings.ect(2145650853)).Value), True)
                End If
            End If
        Next
        If String.IsNullOrEmpty(sqlAnnualType) = False Then
            sqlAnnualType = sqlAnnualType.Substring(1)
            sqlAnnualTypeP01 = sqlAnnualTypeP01.Substring(1)
            If String.IsNullOrEmpty(sqlAnnualTypeP02) = False Then
                ' Unlike the display list, this string was not trimmed with Substring(1), and the
                ' warning reports parts.Length - 1 entries.
                Dim parts() As String = sqlAnnualTypeP02.Split(","c)
                ' At most five entries are listed, followed by a trailing resource string. With 8
                ' parts, only parts 0 to 4 appear.
                If parts.Length > 5 Then
                    sqlAnnualTypeP02 = String.Empty
                    For i As Integer = 0 To 4
                        sqlAnnualTypeP02 = sqlAnnualTypeP02 + ResourceStrings.ect(2145760364) + parts(i)
                    Next
                    sqlAnnualTypeP02 = sqlAnnualTypeP02 + ResourceStrings.ect(2145649553)
                Else
                    sqlAnnualTypeP02 = String.Empty
                    For Each hll As String In parts
                        sqlAnnualTypeP02 = sqlAnnualTypeP02 + ResourceStrings.ect(2145760364) + hll
                    Next
                End If
                MsgBox(ResourceStrings.ect(2145649536) + CStr(parts.Length - 1) + ResourceStrings.ect(2145649599) + sqlAnnualTypeP02, MsgBoxStyle.Exclamation, AppInfo.AppTitle)


            ElseIf String.IsNullOrEmpty(sqlAnnualType) = False Then
                ' Reached only when no checked row has a note, so the display list of all checked
                ' rows is shown for confirmation, again capped at five entries.
                Dim bh() As String = sqlAnnualTypeP01.Split(","c)
                If bh.Length > 5 Then
                    sqlAnnualTypeP01 = String.Empty
                    For i As Integer = 0 To 4
                        sqlAnnualTypeP01 = sqlAnnualTypeP01 + ResourceStrings.ect(2145760364) + bh(i)
                    Next
                    sqlAnnualTypeP01 = sqlAnnualTypeP01 + ResourceStrings.ect(2145649553)
                Else
                    sqlAnnualTypeP01 = String.Empty
                    For Each hll As String In bh
                        sqlAnnualTypeP01 = sqlAnnualTypeP01 + ResourceStrings.ect(2145760364) + hll
                    Next
                End If
                Dim sd As MsgBoxResult = MsgBox(ResourceStrings.ect(2145649614) + CStr(bh.Length) + ResourceStrings.ect(2145649651) + String.Format(ResourceStrings.ect(2145698040), sqlAnnualTypeP01), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle)
                If sd = MsgBoxResult.Yes Then
                    ' Formats the whole key list into a single resource-defined command, so every
                    ' checked row is removed by one statement.
                    Dim cx As String = ResourceStrings.ect(2145649632) + String.Format(ResourceStrings.ect(2145649412), sqlAnnualType)
                    Try
                        ' Goes from the bottom up because removing a bound item shifts the indexes
                        ' of the rows after it. The Contains test is a plain substring match
                        ' against the key list.
                        For rowPos As Integer = RecordGrid.Rows.Count - 1 To 0 Step -1
                            Dim rv As DataGridViewRow = RecordGrid.Rows(rowPos)
                            If CBool(rv.Cells(ResourceStrings.ect(2145650845)).Value) = True AndAlso sqlAnnualType.Contains(CStr(rv.Cells(ResourceStrings.ect(2145650853)).Value)) Then
                                Me.MainNavigator.BindingSource.Remove(rv.DataBoundItem)
                            End If
                        Next
                        ' Rows are removed from the binding source before the command runs. If the
                        ' command throws, the Catch reports it, and those rows stay missing from
                        ' the view until the next reload.
                        LedgerReports.ExecuteNonQuery(cx)

                        Dim vg As MsgBoxResult = MsgBox(ResourceStrings.ect(2145649449), MsgBoxStyle.YesNo + MsgBoxStyle.Information, AppInfo.AppTitle)
                        If vg = MsgBoxResult.Yes Then
                            ' Groups the deleted keys by characters 1–7. Only the first key of
                            ' each run of equal groups is stored, with its first and last
                            ' characters removed (for a 12-character entry, characters 1–10). If a
                            ' group comes back after a different one, Dictionary.Add throws and
                            ' the Catch reports it.
                            bh = sqlAnnualType.Split(","c)
                            Dim typeunhznstr As String = String.Empty
                            Dim _Dictionary As New Dictionary(Of String, String)
                            For Each code As String In bh
                                If typeunhznstr <> code.Substring(1, 7) Then
                                    _Dictionary.Add(code.Substring(1, 7), code.Substring(1, code.Length - 2))
                                End If
                                typeunhznstr = code.Substring(1, 7)
                            Next

                            ' Renumbers the remaining vouchers of each group, starting from the
                            ' first deleted code in that group.
                            For Each voucherCode As String In _Dictionary.Values
                                RenumberVouchers(voucherCode)
                            Next

                            ' Reuses the expand handler to collapse any open row and reload the
                            ' grid.
                            ExpandButton_Click(sender, e)
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation, AppInfo.AppTitle)
                    End Try

                End If

            End If

        Else
            ' Reached when no row was checked.
            MsgBox(ResourceStrings.ect(2145649482), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End If
    End Sub

    ''' <summary>
    ''' Renumbers the rows that a query selects for this code's year, month and type. Consecutive
    ''' numbers start at the code's own serial. Characters 1–4 give the year, 5–6 the month and the
    ''' last three the serial, so a serial part of 007 gives a starting value of 7.
    ''' </summary>
    Private Sub RenumberVouchers(ByVal code As String)
        Dim voucherType As Integer
        Dim year As Integer = Convert.ToInt16(code.Substring(1, 4))
        Dim month As Integer = Convert.ToInt16(code.Substring(5, 2))
        Dim serial As Integer = Convert.ToInt16(code.Substring(code.Length - 3))
        ' The first letter, lower-cased, picks type 6 or 7. Any other letter leaves voucherType at
        ' 0, and the query then uses 0.
        Select Case code.Substring(0, 1).ToLower
            Case ResourceStrings.ect(2145649523)
                voucherType = 6
            Case ResourceStrings.ect(2145760704)
                voucherType = 7
        End Select
        Try
            Using conn As New OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim ds As New DataSet
                Dim dt As New DataTable
                Dim da As New OleDb.OleDbDataAdapter(ResourceStrings.ect(2145649515) + CStr(year) + ResourceStrings.ect(2145648812) + CStr(month) + ResourceStrings.ect(2145648845) + CStr(voucherType) + ResourceStrings.ect(2145648864) + code + ResourceStrings.ect(2145648646), conn)
                da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                da.MissingMappingAction = MissingMappingAction.Passthrough
                ' The table is added before Fill so that dt refers to the table Fill loads.
                dt = ds.Tables.Add(ResourceStrings.ect(2145648719))
                da.Fill(ds, ResourceStrings.ect(2145648719))
                ' Each row gets a prefix, the year, a two-digit month and a three-digit serial,
                ' and the serial goes up by one for each row. Month 5 with serial 7 gives 05007,
                ' then 05008. Above 999 the serial takes four digits, because PadLeft never
                ' truncates.
                For i As Integer = 1 To dt.Rows.Count
                    If voucherType = 6 Then
                        dt.Rows(i - 1)(ResourceStrings.ect(2145774356)) = ResourceStrings.ect(2145774336) + CStr(year) + month.ToString.PadLeft(2, "0"c) + serial.ToString.PadLeft(3, "0"c)
                    Else
                        dt.Rows(i - 1)(ResourceStrings.ect(2145774356)) = ResourceStrings.ect(2145773853) + CStr(year) + month.ToString.PadLeft(2, "0"c) + serial.ToString.PadLeft(3, "0"c)
                    End If
                    serial = serial + 1
                Next
                ' The command builder derives the update from the select, using the key schema
                ' loaded through AddWithKey. Only changed rows are written back.
                Dim builder As New OleDb.OleDbCommandBuilder(da)
                da.UpdateCommand = builder.GetUpdateCommand()
                da.DeleteCommand = builder.GetDeleteCommand()
                da.InsertCommand = builder.GetInsertCommand()
                da.Update(ds, ResourceStrings.ect(2145648719))
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry form with hidden items and totals shown, and sets its search text to the row
    ''' key and ProjectCode. A reload is wired for the close only when the current row's note column
    ''' is blank.
    ''' </summary>
    Private Sub RecordGrid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles RecordGrid.CellMouseDoubleClick
        Try
            If e.RowIndex > -1 Then
                Dim row As DataGridViewRow = RecordGrid.Rows(e.RowIndex)
                Dim frm As New MainForm8
                frm.ShowHidden = True
                frm.ShowTotals = True
                frm.SearchText = String.Format(ResourceStrings.ect(2145648760), row.Cells(ResourceStrings.ect(2145650853)).Value, ProjectCode)
                frm.Show(Me)
                If RecordGrid.CurrentRow.Cells(ResourceStrings.ect(2145649193)).Value.ToString.Trim.Length = 0 Then
                    NeedsRefresh = False
                    AddHandler frm.FormClosed, Sub(aa As Object, bb As FormClosedEventArgs)
                                                   RefreshIfNeeded()
                                               End Sub
                End If
                ' Clearing the local variable does not close the form. The close handler stays
                ' attached.
                frm = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry form searched by the current row's key and by that key wrapped in two
    ''' resource strings. A reload follows only if NeedsRefresh is set when the form closes.
    ''' </summary>
    Private Sub DetailButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DetailButton.Click
        If RecordGrid.Rows.Count > 0 Then
            Dim frm As New MainForm8
            Dim input As String

            input = ResourceStrings.ect(2145662420) & RecordGrid.CurrentRow.Cells(ResourceStrings.ect(2145650853)).Value & ResourceStrings.ect(2145662448)

            frm.ShowHidden = True
            frm.SearchText = String.Format(ResourceStrings.ect(2145648760), RecordGrid.Rows(RecordGrid.CurrentRow.Index).Cells(ResourceStrings.ect(2145650853)).Value, input)

            frm.Show(Me)
            NeedsRefresh = False
            AddHandler frm.FormClosed, Sub(aabb As Object, bbaa As FormClosedEventArgs)
                                           RefreshIfNeeded()
                                       End Sub

        Else
            MsgBox(ResourceStrings.ect(2145648749), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End If


    End Sub

    ''' <summary>
    ''' The shared close handler for child forms. It reloads only when NeedsRefresh was set to True
    ''' while the child form was open.
    ''' </summary>
    Private Sub RefreshIfNeeded()
        If NeedsRefresh Then
            FillTable()
        End If
    End Sub

    ''' <summary>
    ''' Fills the print table from the checked rows. ab is the number of lines per page. All
    ''' existing rows are marked deleted first. Each record's lines are then copied with a page
    ''' label "page/total", and blank rows are added so the record's last page is full. One Update
    ''' at the end writes the deletes and the inserts together.
    ''' </summary>
    Private Sub FillPrintTable(ByVal bba As Dictionary(Of String, DataGridViewRow), ByVal ab As Integer)
        Dim GE2yu As Integer
        Dim i As Integer
        Dim sqlType3 As DataTable
        Dim sqlType5 As DataRow
        Dim sqlsqlTypedddd As String
        Dim sqlType4 As Integer
        Dim sqlTypeyu As String
        Dim pageNo As Integer
        Dim sqlType5yue As DataRow
        Dim cunxing As String
        Dim sqlType7 As Integer
        Dim dough As New OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
        sqlsqlTypedddd = String.Empty

        Dim sqlType6yue As String = ResourceStrings.ect(2145649034)
        Dim daoqi As DataTable = New DataTable()
        Dim myOleDbDataAdapter1 As New OleDb.OleDbDataAdapter(sqlType6yue, dough)
        myOleDbDataAdapter1.MissingSchemaAction = MissingSchemaAction.AddWithKey
        myOleDbDataAdapter1.MissingMappingAction = MissingMappingAction.Passthrough
        myOleDbDataAdapter1.Fill(daoqi)

        ' Delete only marks the rows. The deletes reach the database with the final Update.
        For i = daoqi.Rows.Count - 1 To 0 Step -1
            Dim row As DataRow = daoqi.Rows(i)
            row.Delete()
        Next

        ' Commits any pending cell edit in the grid.
        Me.RecordGrid.EndEdit()

        ' The progress form is shown only for more than 50 records, but it is still stepped and
        ' closed below.
        If bba.Count > 50 Then
            My.Forms.ProgressForm.ProgressBar.Maximum = bba.Count
            My.Forms.ProgressForm.Show(Me)
        End If
        i = 1
        For Each abaa As DataGridViewRow In bba.Values
            cunxing = CStr(abaa.Cells(ResourceStrings.ect(2145650853)).Value)
            sqlsqlTypedddd = cunxing

            ' The short number is a type prefix plus the serial as an integer, so a serial part of
            ' 007 becomes 7.
            Select Case sqlsqlTypedddd.Substring(0, 1).ToLower
                Case ResourceStrings.ect(2145649523)
                    sqlsqlTypedddd = ResourceStrings.ect(2145760759) + CStr(CInt(Convert.ToInt16(sqlsqlTypedddd.Substring(sqlsqlTypedddd.Length - 3))))
                Case ResourceStrings.ect(2145760704)
                    sqlsqlTypedddd = ResourceStrings.ect(2145760760) + CStr(CInt(Convert.ToInt16(sqlsqlTypedddd.Substring(sqlsqlTypedddd.Length - 3))))
            End Select
            Dim sqlText As String = ResourceStrings.ect(2145649105) + cunxing + ResourceStrings.ect(2145650411)
            sqlType3 = New DataTable()
            Dim myOleDbDataAdapter As New OleDb.OleDbDataAdapter(sqlText, dough)
            myOleDbDataAdapter.Fill(sqlType3)
            sqlType4 = sqlType3.Rows.Count
            ' Padding count. With 10 lines per page, 4 lines get 6 blank rows and 0 lines get 10.
            ' 23 lines get 10 - 3 = 7. For an exact multiple such as 20, GE2yu stays at 0 from the
            ' previous record's padding loop, so no padding is added.
            If sqlType4 <= ab Then
                GE2yu = ab - sqlType4
            Else
                If sqlType4 Mod ab <> 0 Then
                    GE2yu = ab - sqlType4 Mod ab
                End If
            End If

            ' Total pages is the ceiling of lines over ab: 23 lines at 10 per page gives 3, and 20
            ' gives 2. A record with no lines gets a total of 0.
            If (sqlType4 \ ab) = (sqlType4 / ab) Then
                sqlType7 = sqlType4 \ ab
            Else
                sqlType7 = sqlType4 \ ab + 1
            End If

            i = 1
            Do While i <= sqlType3.Rows.Count
                If (i \ ab) = (i / ab) Then
                    pageNo = i \ ab
                Else
                    pageNo = (i \ ab) + 1
                End If

                With daoqi
                    sqlType5 = .NewRow

                    ' Joins up to four optional fields, each with a separator in front. Null
                    ' fields are skipped.
                    sqlTypeyu = String.Empty

                    If sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650218)) Is DBNull.Value = False Then
                        sqlTypeyu = ResourceStrings.ect(2145772170) & sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650218))
                    End If
                    If sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650264)) Is DBNull.Value = False Then
                        sqlTypeyu = sqlTypeyu + ResourceStrings.ect(2145772170) & sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650264))
                    End If
                    If sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650252)) Is DBNull.Value = False Then
                        sqlTypeyu = sqlTypeyu + ResourceStrings.ect(2145772170) & sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650252))
                    End If
                    If sqlType3.Rows(i - 1)(ResourceStrings.ect(2145771844)) Is DBNull.Value = False Then
                        sqlTypeyu = sqlTypeyu + ResourceStrings.ect(2145772170) & sqlType3.Rows(i - 1)(ResourceStrings.ect(2145771844))
                    End If

                    sqlType5(ResourceStrings.ect(2145650297)) = cunxing
                    sqlType5(ResourceStrings.ect(2145774356)) = sqlsqlTypedddd
                    sqlType5(ResourceStrings.ect(2145774130)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650280))
                    sqlType5(ResourceStrings.ect(2145650586)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145774390))
                    sqlType5(ResourceStrings.ect(2145661373)) = IIf(IsDBNull(sqlType3.Rows(i - 1)(ResourceStrings.ect(2145661373))), 0, sqlType3.Rows(i - 1)(ResourceStrings.ect(2145661373)))
                    sqlType5(ResourceStrings.ect(2145774564)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145774564))
                    sqlType5(ResourceStrings.ect(2145774581)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145774581))
                    sqlType5(ResourceStrings.ect(2145774587)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145774587))
                    sqlType5(ResourceStrings.ect(2145650583)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650583))
                    sqlType5(ResourceStrings.ect(2145650566)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650566))
                    sqlType5(ResourceStrings.ect(2145774178)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145650609))
                    sqlType5(ResourceStrings.ect(2145650592)) = sqlTypeyu
                    ' Null stays null and zero becomes null, so zero amounts print blank in both
                    ' columns.
                    If IsDBNull(sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773722))) Then
                        sqlType5(ResourceStrings.ect(2145773722)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773722))
                    Else
                        sqlType5(ResourceStrings.ect(2145773722)) = IIf(sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773722)) = 0, DBNull.Value, sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773722)))
                    End If
                    If IsDBNull(sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773748))) Then
                        sqlType5(ResourceStrings.ect(2145773748)) = sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773748))
                    Else
                        sqlType5(ResourceStrings.ect(2145773748)) = IIf(sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773748)) = 0, DBNull.Value, sqlType3.Rows(i - 1)(ResourceStrings.ect(2145773748)))
                    End If
                    sqlType5(ResourceStrings.ect(2145650634)) = CStr(pageNo) + ResourceStrings.ect(2145768153) + CStr(sqlType7)

                    .Rows.Add(sqlType5)
                End With
                i = i + 1
            Loop

            ' i carries on from the last real line, so padding rows continue the numbering. With
            ' 23 lines and ab 10, rows 24–30 all get page 3 of 3.
            Do Until GE2yu <= 0
                If (i \ ab) = (i / ab) Then
                    pageNo = i \ ab
                Else
                    pageNo = (i \ ab) + 1
                End If

                With daoqi
                    sqlType5yue = .NewRow

                    sqlType5yue(ResourceStrings.ect(2145650297)) = cunxing
                    sqlType5yue(ResourceStrings.ect(2145774356)) = sqlsqlTypedddd
                    sqlType5yue(ResourceStrings.ect(2145650634)) = CStr(pageNo) + ResourceStrings.ect(2145768153) + CStr(sqlType7)
                    sqlType5yue(ResourceStrings.ect(2145774130)) = abaa.Cells(ResourceStrings.ect(2145774130)).Value

                    .Rows.Add(sqlType5yue)
                End With
                i = i + 1
                GE2yu = GE2yu - 1
            Loop

            If My.Forms.ProgressForm.Visible Then
                My.Forms.ProgressForm.ProgressBar.PerformStep()
            End If

        Next
        ' The command builder supplies insert and delete commands for the key schema loaded into
        ' daoqi.
        Dim sqlTypegg As New OleDb.OleDbCommandBuilder(myOleDbDataAdapter1)
        myOleDbDataAdapter1.UpdateCommand = sqlTypegg.GetUpdateCommand()
        myOleDbDataAdapter1.DeleteCommand = sqlTypegg.GetDeleteCommand()
        myOleDbDataAdapter1.InsertCommand = sqlTypegg.GetInsertCommand()
        myOleDbDataAdapter1.Update(daoqi)
        ' Closes the progress form whether or not it was shown.
        My.Forms.ProgressForm.Close()

    End Sub

    ''' <summary>
    ''' Passes the current display options to the report viewer, with ShowGrid taken from the
    ''' dialog's default radio button. The alternate radio picks the embedded report named by a
    ''' resource string; otherwise the file named in the combo box is loaded.
    ''' </summary>
    Private Sub ShowPrintReport(ByVal parameters() As Microsoft.Reporting.WinForms.ReportParameter)
        Dim tart As String = ResourceStrings.ect(2145650629)
        Dim options As AppInfo.DisplayOptions = AppInfo.CurrentData.Display
        options.ShowGrid = My.Forms.ReportDialog.DefaultRadioButton.Checked
        If My.Forms.ReportDialog.AlternateRadioButton.Checked Then
            LedgerReports.ShowReport(My.Forms.ReportForm4.ReportViewer1, LedgerReports.ReportSource.Embedded, ResourceStrings.ect(2145649775), tart, ResourceStrings.ect(2145650048), parameters, ResourceStrings.ect(2145652420), True, False, options)
        Else
            LedgerReports.ShowReport(My.Forms.ReportForm4.ReportViewer1, LedgerReports.ReportSource.physical, My.Forms.ReportDialog.SourceComboBox.Text, tart, ResourceStrings.ect(2145650048), parameters, ResourceStrings.ect(2145652420), True, False, options)
        End If
    End Sub

    ''' <summary>
    ''' Collects the checked rows keyed by the record key. A duplicate key makes Dictionary.Add
    ''' throw. The report runs only if the dialog returns Yes, and the dialog's last-day value is
    ''' used as the number of lines per page.
    ''' </summary>
    Private Sub ReportButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReportButton.Click
        Dim selectedRows As New Dictionary(Of String, DataGridViewRow)
        Dim count As Long
        For Each rv As DataGridViewRow In RecordGrid.Rows
            If CBool(rv.Cells(0).Value) Then
                selectedRows.Add(CStr(rv.Cells(ResourceStrings.ect(2145650853)).Value), rv)
                count = count + 1
            End If
        Next
        If RecordGrid.Rows.Count > 0 AndAlso count > 0 Then
            If My.Forms.ReportDialog.ShowDialog() = DialogResult.Yes Then
                FillPrintTable(selectedRows, Convert.ToInt32(My.Forms.ReportDialog.EndDayUpDown.Value))
                ' An upper bound of 3 gives four parameters: company name, year, start month and
                ' end month.
                Dim parameters(3) As Microsoft.Reporting.WinForms.ReportParameter
                parameters(0) = New Microsoft.Reporting.WinForms.ReportParameter(ResourceStrings.ect(2145665134), AppInfo.CurrentData.CompanyName, False)
                parameters(1) = New Microsoft.Reporting.WinForms.ReportParameter(ResourceStrings.ect(2145650097), My.Forms.ReportDialog.YearUpDown.Text, False)
                parameters(2) = New Microsoft.Reporting.WinForms.ReportParameter(ResourceStrings.ect(2145650080), My.Forms.ReportDialog.MonthUpDown.Text, False)
                parameters(3) = New Microsoft.Reporting.WinForms.ReportParameter(ResourceStrings.ect(2145650129), My.Forms.ReportDialog.EndMonthUpDown.Text, False)
                ShowPrintReport(parameters)
                With My.Forms.ReportForm4
                    .WindowState = FormWindowState.Maximized
                    .MdiParent = My.Forms.MainForm7
                    .Show()
                End With
            End If
        Else
            MsgBox(ResourceStrings.ect(2145650115), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End If
    End Sub

    ''' <summary>
    ''' Collapses the current row if it is expanded, and reselects it. Then it opens the export form
    ''' without waiting for it.
    ''' </summary>
    Private Sub ReportsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReportsButton.Click
        If RecordGrid.CurrentRow IsNot Nothing Then
            Dim rowIndex As Integer = RecordGrid.CurrentRow.Index
            If _selectedRows.Contains(RecordGrid.CurrentRow.Index) Then
                _selectedRows.Clear()
                RecordGrid.CurrentRow.Height = _collapsedHeight
                RecordGrid.CurrentRow.DividerHeight = _collapsedDividerHeight
            End If
            RecordGrid.ClearSelection()
            _repaintPending = True
            RecordGrid.Rows(rowIndex).Selected = True
        End If
        My.Forms.ExportForm.Show(Me)
    End Sub

    ''' <summary>
    ''' The button caption holds the state. While it shows the select-all text every row is checked,
    ''' otherwise every row is unchecked, and then the caption flips.
    ''' </summary>
    Private Sub SelectAllButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectAllButton.Click
        Try
            For Each rv As DataGridViewRow In RecordGrid.Rows
                If SelectAllButton.Text = ResourceStrings.ect(2145652353) Then
                    rv.Cells(ResourceStrings.ect(2145650845)).Value = True
                Else
                    rv.Cells(ResourceStrings.ect(2145650845)).Value = False
                End If
            Next
            If SelectAllButton.Text = ResourceStrings.ect(2145652353) Then
                SelectAllButton.Text = ResourceStrings.ect(2145649948)
            Else
                SelectAllButton.Text = ResourceStrings.ect(2145652353)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Shades the whole row for every formatted cell. A non-empty value in one column wins and
    ''' gives LightSteelBlue. Otherwise a non-empty note column gives AliceBlue, and all other rows
    ''' are White.
    ''' </summary>
    Private Sub RecordGrid_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles RecordGrid.CellFormatting

        If e.Value IsNot Nothing AndAlso e.RowIndex >= 0 Then
            Dim ds As DataGridViewRow = RecordGrid.Rows(e.RowIndex)
            If ds.Cells(ResourceStrings.ect(2145649935)).Value IsNot Nothing AndAlso ds.Cells(ResourceStrings.ect(2145649935)).Value.ToString.Length > 0 Then
                ds.DefaultCellStyle.BackColor = Color.LightSteelBlue
            ElseIf ds.Cells(ResourceStrings.ect(2145649193)).Value IsNot Nothing AndAlso ds.Cells(ResourceStrings.ect(2145649193)).Value.ToString.Length > 0 Then
                ds.DefaultCellStyle.BackColor = Color.AliceBlue
            Else
                ds.DefaultCellStyle.BackColor = Color.White
            End If
        End If

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs)


    End Sub

    ''' <summary>
    ''' Opens the same report dialog that ReportButton_Click reads, so the choices made here are
    ''' what the next report uses. The dialog result is ignored.
    ''' </summary>
    Private Sub SettingsButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsButton.Click
        My.Forms.ReportDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the data entry form. The grid reloads on close only if NeedsRefresh was set while it
    ''' was open.
    ''' </summary>
    Private Sub EntryButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EntryButton.Click
        Dim frm As New DataEntryForm
        frm.Show(Me)
        NeedsRefresh = False
        AddHandler frm.FormClosed, Sub(aa As Object, bb As FormClosedEventArgs)
                                       RefreshIfNeeded()
                                   End Sub
    End Sub

    Private Sub ListMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListMenuItem.Click
        Dim frm As New ReportExportForm
        frm.Show(Me)
        NeedsRefresh = False
        AddHandler frm.FormClosed, Sub(aa As Object, bb As FormClosedEventArgs)
                                       RefreshIfNeeded()
                                   End Sub
    End Sub

    ''' <summary>
    ''' Exports the current project's rows into a workbook chosen by the user. The query result is
    ''' copied into a sheet table, with group and line counters added, and only inserts are written
    ''' back.
    ''' </summary>
    Private Sub 导出excel(ByVal sender As Object, ByVal e As EventArgs) Handles ExportMenuItem.Click
        Try
            ' The XElement only carries a resource string as text, which Value reads back for the
            ' workbook connection.
            Dim xmd As New XElement(XName.Get(ResourceStrings.ect(2145649976), String.Empty))
            xmd.Add(ResourceStrings.ect(2145649974))
            Dim xd As String = xmd.Value
            Dim savefile As New SaveFileDialog()
            With savefile
                .Filter = ResourceStrings.ect(2145654927)
                .Title = ResourceStrings.ect(2145654946)
                .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                .FileName = ResourceStrings.ect(2145655005)
            End With



            If savefile.ShowDialog = DialogResult.OK Then
                '获取文件的名字
                Dim path As String = savefile.FileName '包含文件地址的

                Dim ole As OleDb.OleDbCommand = LedgerReports.OpenWorkbookCommand(path, xd)
                ' Takes the text strictly between the last occurrence of one resource string and
                ' the last occurrence of another in the chosen path. That text is repeated
                ' throughout the sheet query below.
                Dim jject As String = path.Substring(path.LastIndexOf(ResourceStrings.ect(2145766595)) + 1, path.LastIndexOf(ResourceStrings.ect(2145749656)) - path.LastIndexOf(ResourceStrings.ect(2145766595)) - 1)
                Dim str As String = ResourceStrings.ect(2145654988) + ProjectCode + ResourceStrings.ect(2145655266)
                Dim ol As DataTable = LedgerReports.QueryTable(str)
                str = ResourceStrings.ect(2145655074) + jject + ResourceStrings.ect(2145655133) + jject + ResourceStrings.ect(2145655106) + jject + ResourceStrings.ect(2145655153) + jject + ResourceStrings.ect(2145655143) + jject + ResourceStrings.ect(2145656471) + jject + ResourceStrings.ect(2145656507) + jject + ResourceStrings.ect(2145656491) + jject + ResourceStrings.ect(2145656542) + jject + ResourceStrings.ect(2145656515) + jject + ResourceStrings.ect(2145656566) +
                    jject + ResourceStrings.ect(2145656347) + jject + ResourceStrings.ect(2145656332) + jject + ResourceStrings.ect(2145656371) + jject + ResourceStrings.ect(2145656356) + jject + ResourceStrings.ect(2145656393) + jject + ResourceStrings.ect(2145656444) + jject + ResourceStrings.ect(2145656417) + jject + ResourceStrings.ect(2145656714) + jject + ResourceStrings.ect(2145656761) + jject + ResourceStrings.ect(2145656738) + jject + ResourceStrings.ect(2145656790) +
                    jject + ResourceStrings.ect(2145656775) + jject + ResourceStrings.ect(2145656808) + jject + ResourceStrings.ect(2145656603) + jject + ResourceStrings.ect(2145656590) + jject + ResourceStrings.ect(2145656638) + jject + ResourceStrings.ect(2145656620) + jject + ResourceStrings.ect(2145656658) + jject + ResourceStrings.ect(2145656641) + jject + ResourceStrings.ect(2145656683) + jject + ResourceStrings.ect(2145655964) + jject + ResourceStrings.ect(2145655936) +
                    jject + ResourceStrings.ect(2145655984) + jject + ResourceStrings.ect(2145655969) + jject + ResourceStrings.ect(2145656020) + jject + ResourceStrings.ect(2145656056) + jject + ResourceStrings.ect(2145656034) + jject + ResourceStrings.ect(2145655825) + jject + ResourceStrings.ect(2145655812) + jject + ResourceStrings.ect(2145655848) + jject + ResourceStrings.ect(2145655901) + jject + ResourceStrings.ect(2145655879) +
                    jject + ResourceStrings.ect(2145655912) + jject + ResourceStrings.ect(2145656221) + jject + ResourceStrings.ect(2145656251)
                Dim da As New OleDb.OleDbDataAdapter(str, ole.Connection) '查询结果

                da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                da.MissingMappingAction = MissingMappingAction.Passthrough

                Dim ol2 As New DataSet
                Dim dt As New DataTable
                ol2.Tables.Add(ResourceStrings.ect(2145779550))


                da.Fill(ol2, ResourceStrings.ect(2145779550))
                ' a goes up each time the number column changes, so the first group is 2. ididx
                ' counts lines within a group from 0. For numbers X, X, Y it gives a = 2, 2, 3 and
                ' ididx = 0, 1, 0, which assumes equal numbers are next to each other in ol.
                Dim a As Long = 1 '行数判断
                Dim re As String = String.Empty
                Dim ididx As Long = 0
                For Each dts As DataRow In ol.Rows

                    Dim cr As DataRow = ol2.Tables(0).NewRow
                    cr(ResourceStrings.ect(2145656240)) = dts(ResourceStrings.ect(2145774130))
                    cr(ResourceStrings.ect(2145656236)) = dts(ResourceStrings.ect(2145656286))
                    cr(ResourceStrings.ect(2145656264)) = ResourceStrings.ect(2145656261)
                    ' The last three characters of the number column become an Int16.
                    cr(ResourceStrings.ect(2145656306)) = System.Convert.ToInt16(dts(ResourceStrings.ect(2145774356)).Substring(dts(ResourceStrings.ect(2145774356)).Length - 3))

                    If re <> dts(ResourceStrings.ect(2145774356)) Then
                        a = a + 1
                        ididx = 0
                    Else
                        ididx = ididx + 1
                    End If

                    cr(ResourceStrings.ect(2145656090)) = a
                    cr(ResourceStrings.ect(2145656074)) = dts(ResourceStrings.ect(2145661373))
                    cr(ResourceStrings.ect(2145656123)) = ididx
                    cr(ResourceStrings.ect(2145656106)) = dts(ResourceStrings.ect(2145774390))
                    cr(ResourceStrings.ect(2145656097)) = dts(ResourceStrings.ect(2145774178))
                    cr(ResourceStrings.ect(2145656147)) = dts(ResourceStrings.ect(2145774174))
                    cr(ResourceStrings.ect(2145656143)) = dts(ResourceStrings.ect(2145774144))
                    cr(ResourceStrings.ect(2145656191)) = dts(ResourceStrings.ect(2145774192))
                    cr(ResourceStrings.ect(2145656169)) = IIf(IsDBNull(dts(ResourceStrings.ect(2145773722))), 0, dts(ResourceStrings.ect(2145773722)))
                    cr(ResourceStrings.ect(2145653402)) = IIf(IsDBNull(dts(ResourceStrings.ect(2145773748))), 0, dts(ResourceStrings.ect(2145773748)))
                    ' Writes one of two resource strings depending on whether the amount, with
                    ' null counted as 0, is non-zero.
                    If IIf(dts(ResourceStrings.ect(2145773722)) Is DBNull.Value, 0, dts(ResourceStrings.ect(2145773722))) <> 0 Then
                        cr(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145777120)
                    Else
                        cr(ResourceStrings.ect(2145773903)) = ResourceStrings.ect(2145777150)
                    End If
                    cr(ResourceStrings.ect(2145653396)) = dts(ResourceStrings.ect(2145774564))
                    cr(ResourceStrings.ect(2145653383)) = dts(ResourceStrings.ect(2145774587))
                    cr(ResourceStrings.ect(2145653425)) = dts(ResourceStrings.ect(2145774581))
                    ol2.Tables(0).Rows.Add(cr)
                    re = dts(ResourceStrings.ect(2145774356))
                Next

                Dim sqlTypegg As New OleDb.OleDbCommandBuilder(da)

                ' Only an insert command is built, because the sheet table receives new rows only.
                da.InsertCommand = sqlTypegg.GetInsertCommand

                da.Update(ol2, ResourceStrings.ect(2145779550))

                MsgBox(ResourceStrings.ect(2145653408), MsgBoxStyle.Information, AppInfo.AppTitle)
            End If


        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the import form. The grid reloads on close only if NeedsRefresh was set while it was
    ''' open.
    ''' </summary>
    Private Sub OptionsMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OptionsMenuItem.Click
        Dim frm As New ImportForm
        frm.Show(Me)
        NeedsRefresh = False
        AddHandler frm.FormClosed, Sub(aa As Object, bb As FormClosedEventArgs)
                                       RefreshIfNeeded()
                                   End Sub
    End Sub

    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitButton.Click
        Close()
    End Sub
End Class
