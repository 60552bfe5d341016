''' <summary>
''' A Windows Forms editor that loads a table of records into a grid and fills each new row with
''' values carried over from the row above. On Save it turns each grid row into a record, writes it
''' to the database with SQL built from resource text, and removes the row from the grid. Saved
''' records are kept in lHash, keyed by code, which rejects duplicate codes and drives the later
''' flag refresh. Load must run first, because it sets both connection strings before filling the
''' table. A successful save clears lHash, but a save that stops on an error leaves its records
''' there, and FormClosed refreshes their flags.
''' </summary>
Public NotInheritable Class RecordEditorForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Records written during the current save pass, keyed by record code; it carries state from
    ''' Save to FormClosed.
    ''' </summary>
    Dim lHash As New Dictionary(Of String, StringJoiner.DataRecord)

    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Convert.ToString turns Nothing into an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    Private Sub jhd_Save(ByVal sender As Object, ByVal e As EventArgs) Handles SaveButton.Click
        Try
            ' Validate and EndEdit push any pending cell edit into the bound data row, so the
            ' values read below are current.
            Me.Validate()
            Me.RecordBindingSource.EndEdit()
            Dim rowView As DataRowView
            Dim record As StringJoiner.DataRecord
            Dim sql As String
            Dim row As DataGridViewRow
            Dim keyValue, receiveValue, serialValue As String
            ' An empty grid returns silently, without the count message.
            If Me.RecordGrid.Rows.Count = 0 Then
                Exit Sub
            End If
            ' Each pass reads row 0 and ends by removing its data row, so the next row moves up;
            ' the loop stops with one row left, which in a grid that accepts new rows is the empty
            ' entry line.
            Do While Me.RecordGrid.Rows.Count > 1
                row = Me.RecordGrid.Rows(0)
                rowView = CType(row.DataBoundItem, DataRowView)
                Dim owner As String
                ' A row that is both 完整 and 已核销 aborts the whole save, while rows before it stay
                ' written and removed.
                If rowView("完整") And rowView("已核销") Then
                    Throw New Exception(ResourceStrings.GetString(2145860785))
                End If
                ' DBNull key, receive and serial values become empty strings before CreateRecord
                ' sees them.
                If IsDBNull(rowView(ResourceStrings.GetString(2145860622))) Then
                    keyValue = String.Empty
                Else
                    keyValue = CStr(rowView(ResourceStrings.GetString(2145860622)))
                End If
                If IsDBNull(rowView("接收")) Then
                    receiveValue = String.Empty
                Else
                    receiveValue = CStr(rowView("接收"))
                End If
                If IsDBNull(rowView("序号")) Then
                    serialValue = String.Empty
                Else
                    serialValue = CStr(rowView("序号"))
                End If
                record = LedgerReports.CreateRecord(receiveValue, serialValue, keyValue, Nothing)
                owner = record.Owner
                ' Owner text is shown as the row's error, and any non-blank value aborts the save
                ' with that text appended to the message.
                row.ErrorText = owner
                If row.ErrorText.ToString().Trim().Length <> 0 Then
                    Throw New Exception(ResourceStrings.GetString(2145860667) & row.ErrorText)
                End If
                ' A code already saved in this pass is rejected before any SQL runs for the row.
                If lHash.ContainsKey(record.Code) Then
                    Throw New Exception("记录编号重复：" & record.Code)
                End If
                ' Caption, Code, Label and Note go through SqlText, while Amount, Rank, the flag
                ' columns and the app version are appended as their plain string forms.
                sql = ResourceStrings.GetString(2145860702) & record.Amount & ResourceStrings.GetString(2145860906) & SqlText(record.Caption) & ResourceStrings.GetString(2145860896) & SqlText(record.Code) & ResourceStrings.GetString(2145860896) & SqlText(record.Label) & ResourceStrings.GetString(2145860896) & SqlText(record.Note) & ResourceStrings.GetString(2145860959) & record.Rank & ResourceStrings.GetString(2145693348) _
                    & rowView("推出") & ResourceStrings.GetString(2145693348) _
                    & rowView("自动") & ResourceStrings.GetString(2145693348) _
                    & rowView("计入") & ResourceStrings.GetString(2145693348) _
                    & rowView("计量") & ResourceStrings.GetString(2145693348) _
                    & rowView("盈亏") & ResourceStrings.GetString(2145693348) _
                    & rowView("有效") & ResourceStrings.GetString(2145693348) _
                    & rowView("完整") & ResourceStrings.GetString(2145766840) _
                    & rowView("已核销") & ResourceStrings.GetString(2145693348) _
                    & rowView("已结算") & ResourceStrings.GetString(2145860906) _
                    & AppInfo.AppVersion & ResourceStrings.GetString(2145860949)
                LedgerReports.ExecuteNonQuery(sql)
                Dim missing As Boolean
                ' For a changed record, CopyPeriodRows is called with Reference and Code, and a
                ' negative return stops the save before the two follow-up statements run.
                If record.IsChanged Then
                    missing = LedgerReports.CopyPeriodRows(record.Reference, record.Code) < 0L
                    If missing Then
                        Throw New Exception(record.Code & ResourceStrings.GetString(2145860933))
                    End If
                    ' These two statements each use both Code and Reference, and they run in this
                    ' order only after CopyPeriodRows succeeds.
                    sql = ResourceStrings.GetString(2145858188) & SqlText(record.Code) & ResourceStrings.GetString(2145858252) & SqlText(record.Reference) & ResourceStrings.GetString(2145761518)
                    LedgerReports.ExecuteNonQuery(sql)
                    sql = ResourceStrings.GetString(2145858078) & SqlText(record.Code) & ResourceStrings.GetString(2145858129) & SqlText(record.Reference) & ResourceStrings.GetString(2145761518)
                    LedgerReports.ExecuteNonQuery(sql)
                End If
                ' The record enters lHash only after all its SQL has run, and removing its data
                ' row shrinks the grid so the loop advances.
                lHash.Add(record.Code, record)
                Me.DataSet.GetTable11().Rows.Remove(rowView.Row)
            Loop

            ' Once every row is written, RefreshFlags runs once per saved code, using the
            ' adapter's update command.
            For Each li In lHash.Values
                LedgerReports.RefreshFlags(li.Code, Me.TableAdapter.EnsureAdapter().UpdateCommand)
            Next
            ' The count is shown before lHash is cleared because the message reads it; e.g. three
            ' rows saved gives 已保存3条进货单记录.
            Me.DataSet.GetTable11().Clear()
            MsgBox("已保存" + CStr(lHash.Count) + "条进货单记录！", vbInformation, AppInfo.AppTitle)
            lHash.Clear()
        Catch ex As Exception
            ' Rows saved before the error are already gone from the grid and remain in lHash.
            MsgBox(ex.Message, vbExclamation, AppInfo.AppTitle)
        End Try
    End Sub

    '关闭窗体时，保存
    Private Sub jhd_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) _
        Handles MyBase.FormClosed
        ' lHash is non-empty here only when a save ended in an error, since a successful save
        ' clears it, so this finishes the flag refresh for those records.
        If lHash.Count > 0 Then
            ' 保存
            For Each li In lHash.Values
                LedgerReports.RefreshFlags(li.Code, Me.TableAdapter.EnsureAdapter().UpdateCommand)
            Next

            MsgBox("已保存" + CStr(lHash.Count) + "条进货单记录！", vbInformation, AppInfo.AppTitle)
        End If
    End Sub

    Private Sub jhd_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Both connections take the settings string before Fill26 reads data into the table.
        Me.TableAdapterManager.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.TableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString

        Me.TableAdapter.Fill26(Me.DataSet.GetTable11())

    End Sub

    Private Sub jhd_CellValidated(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles RecordGrid.CellValidated

        ' A negative row index, as for the header row, is skipped.
        If e.RowIndex >= 0 Then
            Select Case e.ColumnIndex
                ' Columns 5 and 6 act as a pair: ticking one clears the other, and unticking
                ' leaves the other unchanged.
                Case 5
                    If CBool(Me.RecordGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then
                        Me.RecordGrid.Rows(e.RowIndex).Cells(6).Value = False
                    End If
                Case 6
                    If CBool(Me.RecordGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then
                        Me.RecordGrid.Rows(e.RowIndex).Cells(5).Value = False
                    End If
            End Select

        End If
    End Sub

    Private Sub jhd_DefaultValuesNeeded( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) _
            Handles RecordGrid.DefaultValuesNeeded
        Try

            ' The first row gets no defaults; each later row copies from the row above, with 接收
            ' incremented, e.g. a previous 7 gives 8.
            If (e.Row.Index > 0) Then
                With (e.Row)
                    ' Any error in this copying is dropped by the empty Catch, leaving the
                    ' remaining cells at their defaults.
                    .Cells("DataGridViewTextBoxColumn7").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewTextBoxColumn7").Value + 1 '   接收
                    .Cells("DataGridViewCheckBoxColumn8").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn8").Value '   自动对冲
                    .Cells("DataGridViewCheckBoxColumn2").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn2").Value    '   推出
                    .Cells("DataGridViewCheckBoxColumn3").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn3").Value   '   计入
                    .Cells("DataGridViewCheckBoxColumn4").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn4").Value    '   计量
                    .Cells("DataGridViewCheckBoxColumn5").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn5").Value    '   盈亏
                    .Cells("DataGridViewCheckBoxColumn6").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn6").Value    '   有效
                    .Cells("DataGridViewCheckBoxColumn7").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn7").Value    '   完整
                    .Cells("DataGridViewCheckBoxColumn9").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn9").Value    '   已核销
                    .Cells("DataGridViewCheckBoxColumn12").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn12").Value  '   已结算
                    .Cells("DataGridViewCheckBoxColumn13").Value = CType(sender, DataGridView).Rows(e.Row.Index - 1).Cells("DataGridViewCheckBoxColumn13").Value '   被核销
                End With
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub jhd_divide(ByVal sender As Object, ByVal e As EventArgs) Handles _
            RefreshButton.Click
        ' The refresh button only shows a notice and changes no rows.
        MsgBox("对所选行执行分单操作，待开发！", vbInformation, AppInfo.AppTitle)

    End Sub
End Class
