Imports GoodAccounting

Public Class ControlTests

    Private Shared Function Column(ByVal name As String) As DataGridViewTextBoxColumn
        Return New DataGridViewTextBoxColumn With {.Name = name, .DataPropertyName = name}
    End Function

    <Fact>
    Public Sub FooterSumsTheSearchTermColumns()
        Using form As New Form()
            Dim grid As New EntryGrid()
            grid.BeginInit()
            grid.Columns.AddRange(Column("Code"), Column("Amount"))
            grid.SetSearchTerms(New String() {"Amount"})
            form.Controls.Add(grid)
            grid.EndInit()
            Dim table As New DataTable()
            table.Columns.Add("Code", GetType(String))
            table.Columns.Add("Amount", GetType(Integer))
            table.Rows.Add("a", 1200)
            table.Rows.Add("b", 34)
            form.Show()
            grid.DataSource = table
            Application.DoEvents()
            ' Mono raises DataBindingComplete before every bound row is in; the footer is asked again.
            grid.RaiseFooterStateChanged()
            Dim footer As SummaryPanel = grid.Parent.Controls.OfType(Of SummaryPanel)().Single()
            Dim totals As DataGridView = footer.Controls.OfType(Of DataGridView)().Single()
            Assert.Equal(String.Format("{0:n}", 1234L), CStr(totals.Rows(0).Cells(1).Value))
        End Using
    End Sub

    ' The footer follows an added row and a value changed in a summed cell that is not the current cell.
    <Fact>
    Public Sub FooterFollowsAddedRowsAndChangedValues()
        Using form As New Form()
            Dim grid As New EntryGrid()
            grid.BeginInit()
            grid.Columns.AddRange(Column("Code"), Column("Amount"))
            grid.SetSearchTerms(New String() {"Amount"})
            form.Controls.Add(grid)
            grid.EndInit()
            form.Show()
            grid.RaiseFooterStateChanged()
            Dim totals As DataGridView = grid.Parent.Controls.OfType(Of SummaryPanel)().Single().Controls.OfType(Of DataGridView)().Single()
            grid.Rows.Add("a", 5)
            Assert.Equal(String.Format("{0:n}", 5L), CStr(totals.Rows(0).Cells(1).Value))
            grid.CurrentCell = grid.Rows(0).Cells(0)
            grid.Rows(0).Cells(1).Value = 7
            Assert.Equal(String.Format("{0:n}", 7L), CStr(totals.Rows(0).Cells(1).Value))
        End Using
    End Sub

    <Fact>
    Public Sub MergedHeaderGivesTheHeaderTwoLevels()
        Using form As New Form()
            Dim grid As New EntryGrid()
            grid.Columns.AddRange(Column("A"), Column("B"), Column("C"))
            form.Controls.Add(grid)
            Dim oneLevel As Integer = grid.ColumnHeadersHeight
            grid.AddMergedHeader(1, 2, "BC")
            form.Show()
            Application.DoEvents()
            Assert.True(grid.ColumnHeadersHeight >= 2 * grid.Font.Height)
            Assert.True(grid.ColumnHeadersHeight > oneLevel)
            Using picture As New Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(picture, New Rectangle(0, 0, grid.Width, grid.Height))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub EqualValuesMergeOnlyInMergeColumns()
        Using form As New Form()
            Dim grid As New EntryGrid()
            grid.Columns.AddRange(Column("Name"), Column("Value"))
            grid.AllowUserToAddRows = False
            form.Controls.Add(grid)
            Dim table As New DataTable()
            table.Columns.Add("Name", GetType(String))
            table.Columns.Add("Value", GetType(String))
            table.Rows.Add("x", "1")
            table.Rows.Add("x", "1")
            table.Rows.Add("y", "1")
            form.Show()
            grid.DataSource = table
            Application.DoEvents()
            grid.MergeColumnNames = New List(Of String) From {"Name"}
            Assert.False(grid.IsMergedWithAbove(0, 1))
            grid.SetMergeHeaders(True)
            Assert.True(grid.IsMergedWithAbove(0, 1))
            Assert.False(grid.IsMergedWithAbove(0, 2))
            Assert.False(grid.IsMergedWithAbove(1, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ComboCellLooksUpItsDisplayText()
        Using form As New Form()
            Dim items As New DataTable()
            items.Columns.Add("Id", GetType(Integer))
            items.Columns.Add("Name", GetType(String))
            items.Rows.Add(1, "one")
            items.Rows.Add(2, "two")
            Dim combo As New MultiColumnComboColumn With {.Name = "Item", .DataSource = items, .ValueMember = "Id", .DisplayMember = "Name"}
            Dim grid As New DataGridView With {.AllowUserToAddRows = False}
            grid.Columns.Add(combo)
            form.Controls.Add(grid)
            form.Show()
            grid.Rows.Add()
            grid.Rows(0).Cells(0).Value = 2
            Application.DoEvents()
            Dim cell As DataGridViewCell = grid.Rows(0).Cells(0)
            Assert.IsType(Of DataGridViewMultiColumnComboCell)(cell)
            Assert.Equal("two", CStr(cell.FormattedValue))
        End Using
    End Sub

    <Fact>
    Public Sub DateColumnParsesDatesAndRefusesOtherText()
        Dim grid As New DataGridView()
        grid.Columns.Add(New CalendarColumn With {.Name = "Day"})
        grid.Rows.Add()
        Dim cell As DataGridViewCell = grid.Rows(0).Cells(0)
        Assert.IsType(Of CalendarCell)(cell)
        Dim style As New DataGridViewCellStyle()
        Dim text As String = New Date(2024, 3, 5).ToShortDateString()
        Assert.Equal(New Date(2024, 3, 5), CDate(cell.ParseFormattedValue(text, style, Nothing, Nothing)))
        Assert.Throws(Of FormatException)(Sub() cell.ParseFormattedValue("no date", style, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub SpreadsheetGridShowsFormulaResults()
        Using search As New GridSearchControl()
            Dim grid As ExtendedGridView = search.GridView
            grid.AllowUserToAddRows = False
            grid.Rows.Add("1", "2", "=A1+B1", "=" & ResourceStrings.GetString(2145796647) & "(A1:C1)", "=E1")
            Assert.Equal("C1", grid.GetCellName(0, 2))
            Assert.Equal("3", CStr(grid.Rows(0).Cells(2).FormattedValue))
            Assert.Equal("6", CStr(grid.Rows(0).Cells(3).FormattedValue))
            ' A formula that refers to itself shows an error, not an endless loop.
            Assert.Equal("#ERROR", CStr(grid.Rows(0).Cells(4).FormattedValue))
            Assert.Equal(6.0, CDbl(grid.EvaluateFormula("=B1*C1")))
        End Using
    End Sub

    ' With arrow navigation on, Down and Up move the current row down and up while a cell is being edited.
    <Fact>
    Public Sub ArrowKeysMoveRowsWhileEditing()
        Using form As New Form()
            Dim grid As New LinedDataGridView With {.AllowUserToAddRows = False}
            grid.Columns.Add(Column("A"))
            grid.SetArrowKeyNavigation(True)
            form.Controls.Add(grid)
            form.Show()
            grid.Rows.Add("1")
            grid.Rows.Add("2")
            grid.Rows.Add("3")
            grid.CurrentCell = grid.Rows(1).Cells(0)
            Dim press = Sub(key As Keys)
                            grid.BeginEdit(True)
                            Dim m As Message = Message.Create(grid.EditingControl.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero)
                            GetType(LinedDataGridView).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, New Object() {m, key})
                        End Sub
            press(Keys.Down)
            Assert.Equal(2, grid.CurrentCell.RowIndex)
            press(Keys.Up)
            Assert.Equal(1, grid.CurrentCell.RowIndex)
        End Using
    End Sub

    <Fact>
    Public Sub AccountCellShowsItsOwnNameUnlessFullNameIsOn()
        Dim column As New ContractTextBoxColumn With {.Name = "Account"}
        Dim grid As New DataGridView With {.AllowUserToAddRows = False}
        grid.Columns.Add(column)
        grid.Rows.Add("Assets" & vbCrLf & "Cash")
        Dim cell As DataGridViewCell = grid.Rows(0).Cells(0)
        Assert.Equal("Cash", CStr(cell.FormattedValue))
        column.SetShowAcctFullName(True)
        Assert.Equal("Assets" & vbCrLf & "Cash", CStr(cell.FormattedValue))
    End Sub

    Private ReadOnly clicked As New List(Of String)

    Private Sub OnTileClicked(ByVal sender As SidebarGroup, ByRef tile As ImageTile)
        clicked.Add(tile.Text)
    End Sub

    <Fact>
    Public Sub SidebarGroupReportsClicksOnItsOwnTilesOnly()
        Dim group As New SidebarGroup("Menu", "key")
        Dim other As New SidebarGroup("Other", "key2")
        clicked.Clear()
        group.AddClickHandler(AddressOf OnTileClicked)
        group.AddItem(New ImageTile("First", Nothing, "t1"))
        group.AddItem(New ImageTile("Second", Nothing, "t2"))
        other.AddItem(New ImageTile("Elsewhere", Nothing, "t3"))
        group.SelectItem(1)
        other.SelectItem(0)
        Assert.Equal(New String() {"Second"}, clicked.ToArray())
        group.Dispose()
        other.Dispose()
    End Sub

    ' Rows added between BeginUpdate and EndUpdate answer a click at once.
    <Fact>
    Public Sub SectionListRowsAddedInOneUpdateAnswerClicks()
        Using form As New Form()
            Dim list As New SectionListBox() With {.Dock = DockStyle.Fill}
            form.Controls.Add(list)
            form.Show()
            list.BeginUpdate()
            list.AddItemFromText("甲", "一", "1")
            list.AddItemFromText("乙", "二", "2")
            list.EndUpdate()
            GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 2, 0)})
            Assert.Equal(0, list.SelectedIndex)
        End Using
    End Sub

End Class
