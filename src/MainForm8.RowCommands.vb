Imports Microsoft.VisualBasic.CompilerServices

Partial Public NotInheritable Class MainForm8
    Inherits Form

    Friend WithEvents ConfirmButton As ToolStripButton
    Friend WithEvents SubmitButton As ToolStripButton
    Friend WithEvents EntryGrid As EntryGrid
    Friend WithEvents DetailGrid As EntryGrid
    Friend WithEvents HistoryGrid As EntryGrid

    Private Sub CommitRows(ByVal sender As Object, ByVal e As EventArgs)
        If My.Forms.DataGridForm.GridView.RowCount > 1 Then
            ItemsSource.EndEdit()
            For Each row As DataGridViewRow In My.Forms.DataGridForm.GridView.Rows
                If Not row.IsNewRow Then
                    ChildSource.AddNew()
                    Dim entry As DataRowView = CType(ChildSource.CurrencyManager.Current, DataRowView)
                    entry(ResourceStrings.GetText(2145774390)) = row.Cells(ResourceStrings.GetText(2145774649)).Value
                    entry(ResourceStrings.GetText(2145774178)) = row.Cells(ResourceStrings.GetText(2145774724)).Value
                    entry(ResourceStrings.GetText(2145773722)) = row.Cells(ResourceStrings.GetText(2145766181)).Value
                    entry(ResourceStrings.GetText(2145773748)) = row.Cells(ResourceStrings.GetText(2145658160)).Value
                    entry(ResourceStrings.GetText(2145774192)) = NewLateBinding.LateGet(Nothing, GetType(Math), ResourceStrings.GetText(2145759700), New Object() {IIf(IsDBNull(entry(ResourceStrings.GetText(2145773722))), 0, entry(ResourceStrings.GetText(2145773722))) - IIf(IsDBNull(entry(ResourceStrings.GetText(2145773748))), 0, entry(ResourceStrings.GetText(2145773748)))}, Nothing, Nothing, Nothing)
                    Dim balance As Decimal = Nothing
                    CType(EntryGrid.CurrentRow.Cells(1), EditableCell).ShowHint = True
                    CType(EntryGrid.CurrentRow.Cells(1), EditableCell).HintText = BuildBalanceText(CStr(entry(ResourceStrings.GetText(2145774178))), balance)
                    ChildSource.EndEdit()
                End If
            Next
        End If
        My.Forms.DataGridForm.Close()
    End Sub

    Private Sub OnGridCellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim value As Double
        Select Case DetailGrid.Columns(e.ColumnIndex).Name
            Case ResourceStrings.GetText(2145774450)
                Dim quantity As Decimal = CDec(IIf(IsDBNull(DetailGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value), 0, DetailGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
                Dim amount As Decimal = CDec(IIf(IsDBNull(DetailGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetText(2145774192)).Value), 0, DetailGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetText(2145774192)).Value))
                If quantity <> 0 Then
                    DetailGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetText(2145774441)).Value = amount / quantity
                End If
            Case ResourceStrings.GetText(2145774192)
                Dim cellText As String = DetailGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue.ToString()
                If Not String.IsNullOrEmpty(cellText) Then
                    value = Double.Parse(cellText)
                    value = Convert.ToDouble(value.ToString(ResourceStrings.GetText(2145897942)))
                    DetailGrid.CurrentCell.Value = value
                    Dim quantity As Decimal = CDec(IIf(IsDBNull(DetailGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetText(2145774450)).Value), 0, DetailGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetText(2145774450)).Value))
                    If quantity <> 0 Then
                        DetailGrid.Rows(e.RowIndex).Cells(ResourceStrings.GetText(2145774441)).Value = value / Convert.ToDouble(quantity)
                    End If
                End If
        End Select
    End Sub

    Private Sub OnDeleteRowClick(ByVal sender As Object, ByVal e As EventArgs)
        If EntryGrid.SelectedRows.Count > 0 Then
            For Each row As DataGridViewRow In EntryGrid.SelectedRows
                EntryGrid.Rows.Remove(row)
            Next
        ElseIf EntryGrid.CurrentRow IsNot Nothing Then
            EntryGrid.Rows.Remove(EntryGrid.CurrentRow)
        End If
    End Sub

    Private Sub OnMoveUpClick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If EntryGrid.CurrentRow IsNot Nothing AndAlso EntryGrid.CurrentRow.Index > 0 Then
                EntryGrid.CurrentRow.Cells(ResourceStrings.GetText(2145910558)).Value = EntryGrid.CurrentRow.Index - 1
                EntryGrid.Rows(EntryGrid.CurrentRow.Index - 1).Cells(ResourceStrings.GetText(2145910558)).Value = EntryGrid.CurrentRow.Index
                EntryGrid.RefreshEdit()
                ChildSource.EndEdit()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.ErrorCaption)
        End Try
    End Sub

    Private Sub OnMoveDownClick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If EntryGrid.CurrentRow IsNot Nothing AndAlso EntryGrid.CurrentRow.Index < EntryGrid.RowCount - 1 AndAlso Not EntryGrid.Rows(EntryGrid.CurrentRow.Index + 1).IsNewRow Then
                EntryGrid.CurrentRow.Cells(ResourceStrings.GetText(2145910558)).Value = EntryGrid.CurrentRow.Index + 1
                EntryGrid.Rows(EntryGrid.CurrentRow.Index + 1).Cells(ResourceStrings.GetText(2145910558)).Value = EntryGrid.CurrentRow.Index
                EntryGrid.RefreshEdit()
                ChildSource.EndEdit()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.ErrorCaption)
        End Try
    End Sub

    Private Sub OnSubmitClick(ByVal sender As Object, ByVal e As EventArgs)
        Text = ResourceStrings.GetText(2145897713)
        For i As Integer = 0 To EntryGrid.Rows.Count - 2
            Dim row As DataGridViewRow = EntryGrid.Rows(i)
            Dim dataRow As DataRow = CType(row.DataBoundItem, DataRowView).Row
            Dim message As String = LedgerReports.CheckRecord(dataRow, True, _cacheTable).Comment
            EntryGrid.Rows(i).ErrorText = message
            If EntryGrid.Rows(i).ErrorText.ToString().Trim().Length <> 0 Then
                Throw New Exception(ResourceStrings.GetText(2145761145) + CStr(i + 1) + ResourceStrings.GetText(2145895187))
            End If
        Next
        RefreshButton.Visible = False
        ConfirmButton.Visible = True
        SubmitButton.Visible = False
        Dim groups As New Collection()
        For Each header As DataRow In CType(ItemsSource.Current, DataRowView).Row.GetChildRows(ResourceStrings.GetText(2145774275))
            Dim parents As DataRow() = header.GetChildRows(ResourceStrings.GetText(2145774305))
            Dim children As DataRow() = header.GetChildRows(ResourceStrings.GetText(2145760848))
            Dim grouped As New RowGroup() With {.HeaderRow = header, .ParentRows = parents, .ChildRows = children}
            groups.Add(grouped)
        Next
        StartNewEntry()
        ItemsSource.EndEdit()
        For index As Integer = 1 To groups.Count
            Dim source As DataRow = CType(groups(index), RowGroup).HeaderRow
            ChildSource.AddNew()
            Dim target As DataRowView = CType(ChildSource.CurrencyManager.Current, DataRowView)
            For col As Integer = 0 To target.DataView.Table.Columns.Count - 1
                If Not target.DataView.Table.Columns(col).Unique Then
                    Select Case target.DataView.Table.Columns(col).ColumnName
                        Case ResourceStrings.GetText(2145664984)
                        Case Else
                            target(col) = source(col)
                    End Select
                End If
            Next
            ChildSource.EndEdit()
            For Each parentRow As DataRow In CType(groups(index), RowGroup).ParentRows
                CategorySource.AddNew()
                Dim item As DataRowView = CType(CategorySource.CurrencyManager.Current, DataRowView)
                For col As Integer = 0 To item.DataView.Table.Columns.Count - 1
                    If Not item.DataView.Table.Columns(col).Unique Then
                        Select Case item.DataView.Table.Columns(col).ColumnName
                            Case ResourceStrings.GetText(2145774839), ResourceStrings.GetText(2145908715)
                            Case Else
                                item(col) = parentRow(col)
                        End Select
                    End If
                Next
            Next
            CategorySource.EndEdit()
            For Each childRow As DataRow In CType(groups(index), RowGroup).ChildRows
                ExportSource.AddNew()
                Dim item As DataRowView = CType(ExportSource.CurrencyManager.Current, DataRowView)
                For col As Integer = 0 To item.DataView.Table.Columns.Count - 1
                    If Not item.DataView.Table.Columns(col).Unique Then
                        Select Case item.DataView.Table.Columns(col).ColumnName
                            Case ResourceStrings.GetText(2145774839), ResourceStrings.GetText(2145908715)
                            Case Else
                                item(col) = childRow(col)
                        End Select
                    End If
                Next
            Next
            ExportSource.EndEdit()
        Next
    End Sub

    Private Sub OnCreditNoteClick(ByVal sender As Object, ByVal e As EventArgs)
        Text = ResourceStrings.GetText(2145897713)
        For i As Integer = 0 To EntryGrid.Rows.Count - 2
            Dim row As DataGridViewRow = EntryGrid.Rows(i)
            Dim dataRow As DataRow = CType(row.DataBoundItem, DataRowView).Row
            Dim message As String = LedgerReports.CheckRecord(dataRow, True, _cacheTable).Comment
            EntryGrid.Rows(i).ErrorText = message
            If EntryGrid.Rows(i).ErrorText.ToString().Trim().Length <> 0 Then
                Throw New Exception(ResourceStrings.GetText(2145761145) + CStr(i + 1) + ResourceStrings.GetText(2145895187))
            End If
        Next
        RefreshButton.Visible = False
        ConfirmButton.Visible = True
        SubmitButton.Visible = False
        Dim groups As New Collection()
        For Each header As DataRow In CType(ItemsSource.Current, DataRowView).Row.GetChildRows(ResourceStrings.GetText(2145774275))
            Dim parents As DataRow() = header.GetChildRows(ResourceStrings.GetText(2145774305))
            Dim children As DataRow() = header.GetChildRows(ResourceStrings.GetText(2145760848))
            Dim grouped As New RowGroup() With {.HeaderRow = header, .ParentRows = parents, .ChildRows = children}
            groups.Add(grouped)
        Next
        StartNewEntry()
        ItemsSource.EndEdit()
        For index As Integer = 1 To groups.Count
            Dim source As DataRow = CType(groups(index), RowGroup).HeaderRow
            ChildSource.AddNew()
            Dim target As DataRowView = CType(ChildSource.CurrencyManager.Current, DataRowView)
            For col As Integer = 0 To target.DataView.Table.Columns.Count - 1
                If Not target.DataView.Table.Columns(col).Unique Then
                    Select Case target.DataView.Table.Columns(col).ColumnName
                        Case ResourceStrings.GetText(2145664984)
                        Case ResourceStrings.GetText(2145773722), ResourceStrings.GetText(2145773748), ResourceStrings.GetText(2145774192)
                            If Not IsDBNull(source(col)) Then
                                target(col) = source(col) * -1
                            End If
                        Case Else
                            target(col) = source(col)
                    End Select
                End If
            Next
            ChildSource.EndEdit()
            For Each parentRow As DataRow In CType(groups(index), RowGroup).ParentRows
                CategorySource.AddNew()
                Dim item As DataRowView = CType(CategorySource.CurrencyManager.Current, DataRowView)
                For col As Integer = 0 To item.DataView.Table.Columns.Count - 1
                    If Not item.DataView.Table.Columns(col).Unique Then
                        Select Case item.DataView.Table.Columns(col).ColumnName
                            Case ResourceStrings.GetText(2145774839), ResourceStrings.GetText(2145908715)
                            Case ResourceStrings.GetText(2145774450), ResourceStrings.GetText(2145774192)
                                item(col) = IIf(IsDBNull(parentRow(col)), 0, parentRow(col)) * -1
                            Case Else
                                item(col) = parentRow(col)
                        End Select
                    End If
                Next
            Next
            CategorySource.EndEdit()
            For Each childRow As DataRow In CType(groups(index), RowGroup).ChildRows
                ExportSource.AddNew()
                Dim item As DataRowView = CType(ExportSource.CurrencyManager.Current, DataRowView)
                For col As Integer = 0 To item.DataView.Table.Columns.Count - 1
                    If Not item.DataView.Table.Columns(col).Unique Then
                        Select Case item.DataView.Table.Columns(col).ColumnName
                            Case ResourceStrings.GetText(2145774839), ResourceStrings.GetText(2145908715)
                            Case ResourceStrings.GetText(2145760866), ResourceStrings.GetText(2145774192)
                                item(col) = IIf(IsDBNull(childRow(col)), 0, childRow(col)) * -1
                            Case Else
                                item(col) = childRow(col)
                        End Select
                    End If
                Next
            Next
            ExportSource.EndEdit()
        Next
    End Sub

    Private Sub OnToggleViewClick(ByVal sender As Object, ByVal e As EventArgs)
        If ConfirmButton.Visible Then
            ConfirmButton.PerformClick()
        Else
            RefreshButton.PerformClick()
        End If
    End Sub

#Region "内部函数"
    Private Sub BindPeriodOptions(ByVal x As RowAction)
        Dim s As String = String.Empty
        Dim lyear As New AppInfo.PreviousPeriod(DatePicker.Value.Year)
        Try
            Select Case x
                Case RowAction.None
                    s = ResourceStrings.GetText(2145895226)
                Case RowAction.All
                    s = ResourceStrings.GetText(2145895269) + AppInfo.CurrentData.Code + ResourceStrings.GetText(2145894469) + CStr(lyear.Year) + ResourceStrings.GetText(2145684823) + CStr(lyear.Month) + ResourceStrings.GetText(2145894807) + AppInfo.CurrentData.Code + ResourceStrings.GetText(2145896083) + CStr(DatePicker.Value) + ResourceStrings.GetText(2145896106)
                Case RowAction.CashOnly
                    s = ResourceStrings.GetText(2145895269) + AppInfo.CurrentData.Code + ResourceStrings.GetText(2145894469) + CStr(lyear.Year) + ResourceStrings.GetText(2145684823) + CStr(lyear.Month) + ResourceStrings.GetText(2145894807) + AppInfo.CurrentData.Code + ResourceStrings.GetText(2145896083) + CStr(DatePicker.Value) + ResourceStrings.GetText(2145896056)
            End Select
            Dim curTb As DataTable = LedgerReports.QueryTable(s)
            HistorySource.DataSource = curTb
            With CType(HistoryGrid.Columns(ResourceStrings.GetText(2145896202)), DataGridViewComboBoxColumn)
                .ValueMember = ResourceStrings.GetText(2145896232)
                .DisplayMember = ResourceStrings.GetText(2145896231)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.ErrorCaption)
        End Try
    End Sub

    Private Sub BindLookupColumn(ByVal x As SaveTrigger, ByVal lDate As DateTime, ByVal lTag As String)
        Dim s As String = String.Empty
        Dim lyear As New AppInfo.PreviousPeriod(lDate.Year)
        Try
            Select Case x
                Case SaveTrigger.ExtraItems
                    If String.IsNullOrEmpty(lTag) Then
                        s = ResourceStrings.GetText(2145896276) + CStr(lyear.Year) + ResourceStrings.GetText(2145684823) + CStr(lyear.Month) + ResourceStrings.GetText(2145895438) + CStr(lDate) + ResourceStrings.GetText(2145895803) + CStr(lDate.Year) + ResourceStrings.GetText(2145901208)
                    Else
                        s = ResourceStrings.GetText(2145896276) + CStr(lyear.Year) + ResourceStrings.GetText(2145684823) + CStr(lyear.Month) + ResourceStrings.GetText(2145895438) + CStr(lDate) + ResourceStrings.GetText(2145895803) + CStr(lDate.Year) + ResourceStrings.GetText(2145901394) + CStr(lyear.Year) + ResourceStrings.GetText(2145684823) + CStr(lyear.Month) + ResourceStrings.GetText(2145900561) + CStr(lDate) + ResourceStrings.GetText(2145895803) + CStr(lDate.Year) + ResourceStrings.GetText(2145900831) + lTag + ResourceStrings.GetText(2145761518)
                    End If
            End Select
            Dim curTb As DataTable = LedgerReports.QueryTable(s)
            _dataView = curTb.DefaultView
            With CType(DetailGrid.Columns(ResourceStrings.GetText(2145897770)), DataGridViewComboBoxColumn)
                .DataSource = _dataView
                .ValueMember = ResourceStrings.GetText(2145908236)
                .DisplayMember = ResourceStrings.GetText(2145908236)
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.ErrorCaption)
        End Try
    End Sub

#End Region
End Class
