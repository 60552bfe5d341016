' Lets the user pick a period and a set of toggles, then configures ReportForm6 and shows it
' maximized as a child of MainForm7. On load the form detaches every page of MainTabs into rcu and
' the second page of OptionTabs into beforercu, fills the AccDataSet tables through their
' adapters, and sets the year and month limits from AppInfo.CurrentData. Each toggle box then adds
' its stored page back or removes it again, so rcu and beforercu must be filled before any toggle
' fires. The OK handler reads the toggles, the pickers and the selected grid rows, and passes them
' to the report as flags and a trailing text.
Imports System.Data.OleDb

Public NotInheritable Class ReportOptionsForm2

    ''' <summary>
    ''' Pages detached from MainTabs at load, in their original order: TabToggle1Box restores index
    ''' 0 and so on up to TabToggle9Box with index 8. The nine slots cap how many pages the load can
    ''' store.
    ''' </summary>
    Dim rcu() As TabPage = New TabPage(8) {}
    ''' <summary>
    ''' Holds the second page of OptionTabs in slot 0 while it is hidden;
    ''' ShowOptionsBox_CheckStateChanged adds or removes it.
    ''' </summary>
    Dim beforercu() As TabPage = New TabPage(1) {}
    ''' <summary>
    ''' Built by OkButton_Click and handed to the report as _trailingText.
    ''' </summary>
    Dim tableselectrequest As String

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Assembles tableselectrequest and pushes every setting to ReportForm6 before refreshing and
    ''' showing it.
    ''' </summary>
    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        Dim selection1, selection2, selection3, selection4, selection5, selection6, selection7, selection8, selection9 As String
        Me.Close()
        tableselectrequest = "请选择并确认数据库的主要内容信息,不需要的数据请选择取消选项."
        ' Grid rows count only when ShowOptionsBox and the matching toggle are both checked; each
        ' selected row adds its first cell's value, in SelectedRows order. The eight blocks below
        ' repeat this with their own toggle and grid, so a grid whose toggle is unchecked is left
        ' out even if it has selected rows.
        If Me.TabToggle1Box.Checked And Me.ShowOptionsBox.Checked Then
            selection1 = ""
            For Each row As DataGridViewRow In Me.TableOneGrid.SelectedRows
                selection1 = selection1 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection1 & ""
        End If
        If Me.TabToggle2Box.Checked And Me.ShowOptionsBox.Checked Then
            selection2 = ""
            For Each row As DataGridViewRow In Me.TableTwoGrid.SelectedRows
                selection2 = selection2 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection2 & ""
        End If
        If Me.TabToggle3Box.Checked And Me.ShowOptionsBox.Checked Then
            selection3 = ""
            For Each row As DataGridViewRow In Me.TableThreeGrid.SelectedRows
                selection3 = selection3 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection3 & ""
        End If
        If Me.TabToggle4Box.Checked And Me.ShowOptionsBox.Checked Then
            selection4 = ""
            For Each row As DataGridViewRow In Me.TableFourGrid.SelectedRows
                selection4 = selection4 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection4 & ""
        End If
        If Me.TabToggle5Box.Checked And Me.ShowOptionsBox.Checked Then
            selection5 = ""
            For Each row As DataGridViewRow In Me.TableFiveGrid.SelectedRows
                selection5 = selection5 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection5 & ""
        End If
        If Me.TabToggle6Box.Checked And Me.ShowOptionsBox.Checked Then
            selection6 = ""
            For Each row As DataGridViewRow In Me.TableSixGrid.SelectedRows
                selection6 = selection6 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection6 & ""
        End If
        If Me.TabToggle7Box.Checked And Me.ShowOptionsBox.Checked Then
            selection7 = ""
            For Each row As DataGridViewRow In Me.TableSevenGrid.SelectedRows
                selection7 = selection7 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection7 & ""
        End If
        If Me.TabToggle8Box.Checked And Me.ShowOptionsBox.Checked Then
            selection8 = ""
            For Each row As DataGridViewRow In Me.TableEightGrid.SelectedRows
                selection8 = selection8 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection8 & ""
        End If
        If Me.TabToggle9Box.Checked And Me.ShowOptionsBox.Checked Then
            selection9 = ""
            For Each row As DataGridViewRow In Me.TableNineGrid.SelectedRows
                selection9 = selection9 & "" & row.Cells(0).Value & ""
            Next
            tableselectrequest = tableselectrequest & "" & selection9 & ""
        End If
        ' Text shorter than 10 characters is cleared, so the report gets no trailing text. Text of
        ' at least 14 characters whose first 13 match the compared value loses its first 14 and
        ' the rest is rewrapped; for a 20-character match only the last 6 characters remain.
        If tableselectrequest.Length < 10 Then
            tableselectrequest = ""
        Else
            If tableselectrequest.Length >= 14 AndAlso tableselectrequest.Substring(0, 13) = "" Then
                tableselectrequest = "" & tableselectrequest.Substring(14) & ""
            End If
        End If
        ' The pickers hold Decimal values, so CInt converts them, and the end month picker feeds
        ' _periodDay. TabToggle5Box sets _showSummary rather than a grouping, TabToggle9Box sets
        ' no flag and only affects the trailing text, and _groupByYear is always True.
        With My.Forms.ReportForm6
            ._periodYear = CInt(Me.YearPicker.Value)
            ._periodMonth = CInt(Me.StartMonthPicker.Value)
            ._periodDay = CInt(Me.EndMonthPicker.Value)
            ._showSummary = Me.TabToggle5Box.Checked
            ._groupByItem = Me.TabToggle1Box.Checked
            ._groupByCode = Me.TabToggle2Box.Checked
            ._groupByCustomer = Me.TabToggle3Box.Checked
            ._groupByWarehouse = Me.TabToggle4Box.Checked
            ._groupByCategory = Me.TabToggle6Box.Checked
            ._groupByMonth = Me.TabToggle7Box.Checked
            ._groupByItemGroup = Me.TabToggle8Box.Checked
            ._groupByYear = True
            ._showDetails = Me.ShowDetailsBox.Checked
            ._trailingText = tableselectrequest
            ' Called after every field is assigned, so the refresh sees the full set of options.
            .RefreshReport()
        End With
        LedgerReports.ShowChildForm(My.Forms.ReportForm6, My.Forms.MainForm7, FormWindowState.Maximized)
    End Sub

    Private Sub ReportOptionsForm2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    ''' <summary>
    ''' The steps run in a fixed order: pages are detached, tables filled, year and month limits
    ''' set, and the boxes reset last. Any exception in the block is shown in a message box and the
    ''' form still opens with whatever was done before it.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim index As Integer
        Try
            ' Each page is saved in rcu before it is removed, so a later Add can restore it. This
            ' runs before the fills, so the toggle handlers find their pages if a fill fails.
            For Each tabpage As TabPage In Me.MainTabs.TabPages.Cast(Of TabPage)().ToList()
                ' MainTabs may hold at most nine pages; a tenth would index past the end of rcu
                ' and end the load in the Catch.
                rcu(index) = tabpage
                index += 1
                Me.MainTabs.TabPages.Remove(tabpage)
            Next
            ' With only one page in OptionTabs, beforercu(0) stays Nothing and ShowOptionsBox has
            ' no page to add back.
            If Me.OptionTabs.TabPages.Count > 1 Then
                beforercu(0) = Me.OptionTabs.TabPages(1)
                Me.OptionTabs.TabPages.Remove(beforercu(0))
            End If
            ' The connection string of each adapter is set before its Fill. All fills share one
            ' Try, so the first failure skips the remaining fills and the year and month setup
            ' below it, and the message is shown.
            Me.AccountAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountAdapter.FillTable(Me.AccDataSet.GetTable37())

            Me.TableSevenAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TableSevenAdapter.Fill7(Me.AccDataSet.GetTable36())

            Me.TableSixAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TableSixAdapter.Fill(Me.AccDataSet.GetTable39())

            Me.TableFiveAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TableFiveAdapter.FillAccounts(Me.AccDataSet.GetTable12())

            Me.TableFourAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TableFourAdapter.Fill13(Me.AccDataSet.GetTable14())

            Me.TableThreeAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TableThreeAdapter.Fill12(Me.AccDataSet.GetTable09())

            Me.TableEightAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TableEightAdapter.FillTable(Me.AccDataSet.GetTable13())

            Me.TableOneAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TableOneAdapter.Fill14(Me.AccDataSet.GetTable21())

            ' Minimum and Maximum are set before Value, since a NumericUpDown rejects a Value
            ' outside its range with an ArgumentOutOfRangeException.
            Me.YearPicker.Minimum = AppInfo.CurrentData.StartYear
            Me.YearPicker.Maximum = AppInfo.CurrentData.CurrentYear
            Dim yesorno As Boolean = (AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear) '此处若为真 则说明数据库只有一个年份的值
            ' In that case only months from StartMonth on may start the period. With several years
            ' the first year's limit is applied later by YearPicker_ValueChanged whenever that
            ' year is picked.
            If (yesorno) Then
                Me.StartMonthPicker.Minimum = AppInfo.CurrentData.StartMonth
            Else
                Me.StartMonthPicker.Minimum = 1
            End If

            ' Assigning a changed YearPicker.Value raises YearPicker_ValueChanged. The start month
            ' assignment raises StartMonthPicker_ValueChanged, which sets the end month floor. If
            ' CurrentMonth is below the start month minimum, this throws and the resets below are
            ' skipped.
            Me.YearPicker.Value = AppInfo.CurrentData.CurrentYear
            Me.StartMonthPicker.Value = AppInfo.CurrentData.CurrentMonth
            ' The toggle handlers index rcu and beforercu, which are filled above. These lines
            ' raise no events because every box is already unchecked in the designer.
            Me.ShowDetailsBox.Checked = False
            Me.ShowOptionsBox.Checked = False
            Me.TabToggle1Box.Checked = False
            Me.TabToggle2Box.Checked = False
            Me.TabToggle3Box.Checked = False
            Me.TabToggle4Box.Checked = False
            Me.TabToggle5Box.Checked = False
            Me.TabToggle6Box.Checked = False
            Me.TabToggle7Box.Checked = False
            Me.TabToggle8Box.Checked = False
            Me.TabToggle9Box.Checked = False
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub StartMonthPicker_ValueChanged(sender As Object, e As EventArgs) Handles StartMonthPicker.ValueChanged
        ' Keeps the end month no earlier than the start month. A NumericUpDown whose Minimum rises
        ' above its Value moves the Value up, so an end month of 3 becomes 5 when the start month
        ' is set to 5.
        Me.EndMonthPicker.Minimum = Me.StartMonthPicker.Value
    End Sub

    Private Sub YearPicker_ValueChanged(sender As Object, e As EventArgs) Handles YearPicker.ValueChanged
        ' Only the first year in the data restricts the start month. Raising Minimum can lift
        ' StartMonthPicker.Value, which raises EndMonthPicker.Minimum in turn; with StartMonth 4,
        ' a start month of 2 becomes 4 and the end month floor becomes 4.
        If Me.YearPicker.Value = AppInfo.CurrentData.StartYear Then
            Me.StartMonthPicker.Minimum = AppInfo.CurrentData.StartMonth
        Else
            Me.StartMonthPicker.Minimum = 1
        End If
    End Sub

    Private Sub EndMonthPicker_ValueChanged(sender As Object, e As EventArgs) Handles EndMonthPicker.ValueChanged

    End Sub

    ''' <summary>
    ''' Commits pending edits in order. Validate ends the edit in the focused control, EndEdit
    ''' pushes TableOneBinding's current edit into its row, and only then does UpdateAll send the
    ''' changes in AccDataSet through TableTwoAdapter.
    ''' </summary>
    Private Sub SaveChanges(sender As Object, e As EventArgs)
        Me.Validate()
        Me.TableOneBinding.EndEdit()
        Me.TableTwoAdapter.UpdateAll(Me.AccDataSet)
    End Sub

    ''' <summary>
    ''' Depends on beforercu(0) stored at load. Add appends, so the restored page always lands after
    ''' the pages still present.
    ''' </summary>
    Private Sub ShowOptionsBox_CheckStateChanged(sender As Object, e As EventArgs) Handles ShowOptionsBox.CheckStateChanged
        If Me.ShowOptionsBox.Checked Then
            Me.OptionTabs.TabPages.Add(beforercu(0))
        Else
            Me.OptionTabs.TabPages.Remove(beforercu(0))
        End If
    End Sub

    ''' <summary>
    ''' Each TabToggleNBox handler pairs with rcu(N-1). Add appends at the end, so pages reappear in
    ''' the order their boxes are checked, not in their original order.
    ''' </summary>
    Private Sub TabToggle1Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle1Box.CheckStateChanged
        If Me.TabToggle1Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(0))
        Else
            Me.MainTabs.TabPages.Remove(rcu(0))
        End If
    End Sub

    Private Sub TabToggle2Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle2Box.CheckStateChanged
        If Me.TabToggle2Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(1))
        Else
            Me.MainTabs.TabPages.Remove(rcu(1))
        End If
    End Sub

    Private Sub TabToggle3Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle3Box.CheckStateChanged
        If Me.TabToggle3Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(2))
        Else
            Me.MainTabs.TabPages.Remove(rcu(2))
        End If
    End Sub

    Private Sub TabToggle4Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle4Box.CheckStateChanged
        If Me.TabToggle4Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(3))
        Else
            Me.MainTabs.TabPages.Remove(rcu(3))
        End If
    End Sub

    Private Sub TabToggle5Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle5Box.CheckStateChanged
        If Me.TabToggle5Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(4))
        Else
            Me.MainTabs.TabPages.Remove(rcu(4))
        End If
    End Sub

    Private Sub TabToggle6Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle6Box.CheckStateChanged
        If Me.TabToggle6Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(5))
        Else
            Me.MainTabs.TabPages.Remove(rcu(5))
        End If
    End Sub

    Private Sub TabToggle7Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle7Box.CheckStateChanged
        If Me.TabToggle7Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(6))
        Else
            Me.MainTabs.TabPages.Remove(rcu(6))
        End If
    End Sub

    Private Sub TabToggle8Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle8Box.CheckStateChanged
        If Me.TabToggle8Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(7))
        Else
            Me.MainTabs.TabPages.Remove(rcu(7))
        End If
    End Sub

    ''' <summary>
    ''' Concatenates the Year and Month of an AppInfo.PreviousPeriod built from year, then mon and
    ''' year, in that order. It runs the result through LedgerReports.QueryTable and binds the
    ''' returned table to dgv. On any failure a message box is shown and dgv keeps its previous
    ''' DataSource.
    ''' </summary>
    Private Sub LoadPeriodData(ByVal year As Integer, ByVal mon As Integer, ByVal dgv As DataGridView)
        Dim hsdt As DataTable
        Dim selstr As String = String.Empty
        Dim period As New AppInfo.PreviousPeriod(year)
        Try
            selstr = "" & period.Year & "" & period.Month & "" & mon & "" & year & ""
            hsdt = LedgerReports.QueryTable(selstr)
            dgv.DataSource = hsdt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' Pairs with rcu(8), the last slot, which is filled only if MainTabs had nine pages at load.
    ''' </summary>
    Private Sub TabToggle9Box_CheckStateChanged(sender As Object, e As EventArgs) Handles TabToggle9Box.CheckStateChanged
        If Me.TabToggle9Box.Checked Then
            Me.MainTabs.TabPages.Add(rcu(8))
        Else
            Me.MainTabs.TabPages.Remove(rcu(8))
        End If
    End Sub

End Class
