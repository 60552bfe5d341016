''' <summary>
''' Shows item rows in a grid, tinting any row whose value in one column is zero or less, and opens
''' a MainForm8 detail window when a row with a non-empty second cell is double-clicked. The detail
''' window is searched by that cell's text, and clicking its refresh button raises the shared
''' Changed event through RaiseChanged.
''' </summary>
Public NotInheritable Class ItemSummaryControl

    Public Delegate Sub ChangedHandler()

    Public Shared Event Changed As ChangedHandler

    Private Sub DataGrid_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGrid.CellFormatting

        ' Header cells carry index -1, so they are skipped before any row is read.
        If (e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0) Then

            ' AndAlso short-circuits, so DBNull never reaches the comparison with zero.
            If Not IsDBNull(DataGrid.Rows(e.RowIndex).Cells(ResourceStrings.ect(2145776978)).Value) AndAlso DataGrid.Rows(e.RowIndex).Cells(ResourceStrings.ect(2145776978)).Value <= 0 Then

                DataGrid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.FromName(ResourceStrings.ect(2145879328))

            End If

        End If
    End Sub

    Private Sub DataGrid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGrid.CellMouseDoubleClick

        Try
            If e.RowIndex > -1 Then

                Dim row As DataGridViewRow = DataGrid.Rows(e.RowIndex)

                If Not IsDBNull(row.Cells(1).Value) AndAlso row.Cells(1).Value.ToString.Length > 0 Then

                    Dim detailForm As New MainForm8

                    detailForm.ShowHidden = True
                    detailForm.ShowTotals = True
                    detailForm.SearchText = String.Format(ResourceStrings.ect(2145658867), row.Cells(1).Value)

                    detailForm.Show(Me)
                    ' Each opened detail form gets its own handler.
                    AddHandler detailForm.RefreshButton.Click, AddressOf RaiseChanged

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, AppInfo.AppTitle)
        End Try

    End Sub

    Private Sub RaiseChanged()
        ' Changed is Shared, so its subscribers hear it from every instance.
        RaiseEvent Changed()
    End Sub

End Class
