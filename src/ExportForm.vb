''' <summary>
''' A report-options form. On load it fills several tables from the configured database, hides the
''' tab pages of both tab controls and limits the year and month pickers to the data's range. While
''' the user works, each category checkbox shows or hides its own stashed tab page. Button1 builds a
''' condition string from the first cell of the selected grid rows in each checked category and
''' passes it, with the picker values and column flags, to ReportForm2 before showing that form. The
''' checkbox handlers rely on the arrays that Load has filled, so Load must run first.
''' </summary>
Public NotInheritable Class ExportForm

    ''' <summary>
    ''' Holds up to eight pages (indices 0 to 7) taken out of TabControl1 in designer order; each
    ''' category handler adds or removes one fixed index, so the mapping depends on the designer's
    ''' tab order.
    ''' </summary>
    Private TabPageArr(7) As TabPage
    ''' <summary>
    ''' Only slot 0 is used: the second page of TabControl2, shown only while CheckBoxEnrollment is
    ''' checked.
    ''' </summary>
    Private TabPage1Arr(1) As TabPage
    ''' <summary>
    ''' Rebuilt on every Button1 click and handed to ReportForm2 as SqlSuffix.
    ''' </summary>
    Private FsSqlCondition As String


    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Closes the form without configuring or showing the report.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim fsSqlCondition1 As String
        Dim fsSqlCondition2 As String
        Dim fsSqlCondition3 As String
        Dim fsSqlCondition4 As String
        Dim fsSqlCondition5 As String
        Dim fsSqlCondition6 As String
        Dim fsSqlCondition7 As String
        Dim fsSqlCondition8 As String

        Me.Close()

        ' Cleared first so that repeated clicks start from an empty condition rather than adding
        ' to the last one.
        FsSqlCondition = ""

        ' Each of the eight blocks runs only when both its category box and CheckBoxEnrollment are
        ' checked. It appends cell 0 of every selected row in the matching grid, in SelectedRows
        ' order, so a block with no selected rows adds only its literal pieces.
        If CBRecharge.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition1 = ""
            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                fsSqlCondition1 = fsSqlCondition1 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition1 & ""
        End If

        If CBSaving.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition2 = ""
            For Each row As DataGridViewRow In DataGridView2.SelectedRows
                fsSqlCondition2 = fsSqlCondition2 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition2 & ""
        End If

        If CBSavingout.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition3 = ""
            For Each row As DataGridViewRow In DataGridView3.SelectedRows
                fsSqlCondition3 = fsSqlCondition3 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition3 & ""
        End If

        If CBTransfer.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition4 = ""
            For Each row As DataGridViewRow In DataGridView4.SelectedRows
                fsSqlCondition4 = fsSqlCondition4 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition4 & ""
        End If

        If CBTransfered.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition5 = ""
            For Each row As DataGridViewRow In DataGridView5.SelectedRows
                fsSqlCondition5 = fsSqlCondition5 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition5 & ""
        End If

        If CBSavingCharge.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition6 = ""
            For Each row As DataGridViewRow In DataGridView6.SelectedRows
                fsSqlCondition6 = fsSqlCondition6 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition6 & ""
        End If

        If CBEnrollment.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition7 = ""
            For Each row As DataGridViewRow In dgvLoan.SelectedRows
                fsSqlCondition7 = fsSqlCondition7 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition7 & ""
        End If

        If CBMemberInfo.Checked And CheckBoxEnrollment.Checked Then
            fsSqlCondition8 = ""
            For Each row As DataGridViewRow In DataGridViewTransfer.SelectedRows
                fsSqlCondition8 = fsSqlCondition8 & "" & row.Cells(0).Value & ""
            Next
            FsSqlCondition = FsSqlCondition & "" & fsSqlCondition8 & ""
        End If

        ' Any result under 10 characters counts as no condition and becomes empty. A result of at
        ' least 14 characters whose first 13 match the literal prefix has its first 14 characters
        ' dropped, and the remainder is rewrapped.
        If FsSqlCondition.Length < 10 Then
            FsSqlCondition = String.Empty
        Else
            If FsSqlCondition.Length >= 14 AndAlso FsSqlCondition.Substring(0, 13) = "" Then
                FsSqlCondition = "" & FsSqlCondition.Substring(14) & ""
            End If
        End If

        ' All properties are assigned before RefreshGrid is called, so the refresh sees the new
        ' year, months, column flags and condition together.
        With My.Forms.ReportForm2
            .StartYear = Convert.ToInt32(NUDYear.Value)
            .StartMonth = Convert.ToInt32(NUDEndMonth.Value)
            .EndMonth = Convert.ToInt32(NUDStartMonth.Value)
            .ShowHeaderColumns = CBTransfered.Checked
            .ShowCodeColumn = CBRecharge.Checked
            .ShowDateColumn = CBSaving.Checked
            .ShowRateColumn = CBSavingout.Checked
            .ShowTotalColumn = CBTransfer.Checked
            .ShowTaxColumn = CBSavingCharge.Checked
            .ShowDetailColumns = CBEnrollment.Checked
            .ShowRemarkColumn = CBMemberInfo.Checked
            .CompactMode = CheckBox1.Checked
            .SqlSuffix = FsSqlCondition
            ' SelectedItem is an Object, so .Value is resolved late. Items carry levels 1 to
            ' Year-1. Picking the item with value 2, for example, reads LengthOfLevel entry 2 for
            ' SelectedGroup and entry 3 for DetailGroup.
            .SelectedGroup = CInt(AppInfo.CurrentData.SavedCounts.LengthOfLevel()(ComboBox1.SelectedItem.Value))
            .DetailGroup = CInt(AppInfo.CurrentData.SavedCounts.LengthOfLevel()(ComboBox1.SelectedItem.Value + 1))
            .RefreshGrid()
        End With

        LedgerReports.ShowChildForm(My.Forms.ReportForm2, My.Forms.MainForm7, FormWindowState.Maximized)

    End Sub

    Private Sub ExportForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    ''' <summary>
    ''' Each adapter gets the same connection string from the settings just before its fill. If any
    ''' step throws, every later step is skipped (including hiding the tabs and filling ComboBox1),
    ''' and the message is shown in a box.
    ''' </summary>
    Private Sub ExportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Try
            Me.AccountsAdapter8.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountsAdapter8.FillTable(Me.MemberInfoBindingSource.GetTable37())

            Me.AccountAdapter3.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountAdapter3.Fill7(Me.MemberInfoBindingSource.GetTable36())

            Me.RecordsAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.RecordsAdapter.Fill(Me.MemberInfoBindingSource.GetTable39())

            Me.AccountAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountAdapter.FillAccounts(Me.MemberInfoBindingSource.GetTable12())

            Me.AccountAdapter6.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountAdapter6.Fill13(Me.MemberInfoBindingSource.GetTable14())

            Me.AccountsAdapter5.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountsAdapter5.Fill12(Me.MemberInfoBindingSource.GetTable09())

            Me.AccountsAdapter3.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountsAdapter3.FillTable(Me.MemberInfoBindingSource.GetTable13())

            Me.AccountAdapter7.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.AccountAdapter7.Fill14(Me.MemberInfoBindingSource.GetTable21())

            ' The year picker is limited to the range from the data's start year to its current
            ' year.
            NUDYear.Minimum = AppInfo.CurrentData.StartYear
            NUDYear.Maximum = AppInfo.CurrentData.CurrentYear


            ' In the start year, months before the start month are blocked; in any other year
            ' every month from 1 is allowed.
            If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear Then
                NUDEndMonth.Minimum = AppInfo.CurrentData.StartMonth
            Else
                NUDEndMonth.Minimum = 1
            End If

            ' Assigning these values can raise the ValueChanged handlers, which recompute the
            ' minimum of the next picker.
            NUDYear.Value = AppInfo.CurrentData.CurrentYear
            NUDEndMonth.Value = AppInfo.CurrentData.CurrentMonth

            ' All boxes are unchecked before the tab pages are stashed below. The handlers are
            ' bound to CheckStateChanged, so they fire here only for boxes whose state actually
            ' changes.
            CheckBox1.Checked = False
            CheckBoxEnrollment.Checked = False
            CBRecharge.Checked = False
            CBSaving.Checked = False
            CBSavingout.Checked = False
            CBTransfer.Checked = False
            CBTransfered.Checked = False
            CBSavingCharge.Checked = False
            CBEnrollment.Checked = False
            CBMemberInfo.Checked = False

            ' i starts at 0 by default. Every page of TabControl1 is stored in order and removed,
            ' so no category tab is visible until its box is checked; the array has room for eight
            ' pages.
            For Each tabPage1 As TabPage In TabControl1.TabPages
                TabPageArr(i) = tabPage1
                i += 1
                TabControl1.TabPages.Remove(tabPage1)
            Next
            ' The second page of TabControl2 is stashed only if it exists; otherwise slot 0 stays
            ' Nothing.
            If TabControl2.TabPages.Count > 1 Then
                TabPage1Arr(0) = TabControl2.TabPages(1)
                TabControl2.TabPages.Remove(TabPage1Arr(0))
            End If

            ' The text is shown through Key and the level number is read back through Value in
            ' Button1. If Year-1 is below 1, the list stays empty and setting SelectedIndex to 0
            ' throws, which the Catch below reports.
            ComboBox1.DisplayMember = "Key"
            ComboBox1.Items.Clear()
            For i = 1 To AppInfo.CurrentData.SavedCounts.Year - 1
                ComboBox1.Items.Add(New KeyValuePair(Of String, Integer)(CStr(i) & "  ", i))
            Next
            ComboBox1.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try


    End Sub

    ''' <summary>
    ''' Applies the same rule as Load, but to the year now picked rather than the current year.
    ''' </summary>
    Private Sub NUDYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDYear.ValueChanged

        If NUDYear.Value = AppInfo.CurrentData.StartYear Then
            NUDEndMonth.Minimum = AppInfo.CurrentData.StartMonth
        Else
            NUDEndMonth.Minimum = 1
        End If
    End Sub

    ''' <summary>
    ''' Keeps NUDStartMonth from going below the value picked in NUDEndMonth.
    ''' </summary>
    Private Sub NUDEndMonth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDEndMonth.ValueChanged
        NUDStartMonth.Minimum = NUDEndMonth.Value
    End Sub


    ''' <summary>
    ''' Has no Handles clause. Validate and EndEdit commit any pending edit to
    ''' ENrollmentBindingSource before UpdateAll writes changes through TableAdapterManager1.
    ''' </summary>
    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ENrollmentBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MemberInfoBindingSource)

    End Sub

    ''' <summary>
    ''' Shows or hides the stashed second page of TabControl2, which holds grids that Button1 reads
    ''' only while this box is checked.
    ''' </summary>
    Private Sub CheckBoxEnrollment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEnrollment.CheckStateChanged

        If CheckBoxEnrollment.Checked Then
            TabControl2.TabPages.Add(TabPage1Arr(0))
        Else
            TabControl2.TabPages.Remove(TabPage1Arr(0))
        End If
    End Sub

    ''' <summary>
    ''' Fixed slots: Recharge 0, Saving 1, Savingout 2, Transfer 3, Transfered 4, SavingCharge 5,
    ''' Enrollment 6, MemberInfo 7. Add appends at the end, so visible tabs appear in the order
    ''' their boxes were checked.
    ''' </summary>
    Private Sub CBRecharge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBRecharge.CheckStateChanged

        If CBRecharge.Checked Then
            TabControl1.TabPages.Add(TabPageArr(0))
        Else
            TabControl1.TabPages.Remove(TabPageArr(0))
        End If
    End Sub

    Private Sub CBSavingout_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSavingout.CheckStateChanged

        If CBSavingout.Checked Then
            TabControl1.TabPages.Add(TabPageArr(2))
        Else
            TabControl1.TabPages.Remove(TabPageArr(2))
        End If
    End Sub

    Private Sub CBSaving_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSaving.CheckStateChanged

        If CBSaving.Checked Then
            TabControl1.TabPages.Add(TabPageArr(1))
        Else
            TabControl1.TabPages.Remove(TabPageArr(1))
        End If
    End Sub

    Private Sub CBEnrollment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBEnrollment.CheckStateChanged

        If CBEnrollment.Checked Then
            TabControl1.TabPages.Add(TabPageArr(6))
        Else
            TabControl1.TabPages.Remove(TabPageArr(6))
        End If
    End Sub

    Private Sub CBSavingCharge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBSavingCharge.CheckStateChanged

        If CBSavingCharge.Checked Then
            TabControl1.TabPages.Add(TabPageArr(5))
        Else
            TabControl1.TabPages.Remove(TabPageArr(5))
        End If
    End Sub

    Private Sub CBTransfer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBTransfer.CheckStateChanged
        If CBTransfer.Checked Then
            TabControl1.TabPages.Add(TabPageArr(3))
        Else
            TabControl1.TabPages.Remove(TabPageArr(3))
        End If

    End Sub

    Private Sub CBTransfered_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBTransfered.CheckStateChanged

        If CBTransfered.Checked Then
            TabControl1.TabPages.Add(TabPageArr(4))
        Else
            TabControl1.TabPages.Remove(TabPageArr(4))
        End If
    End Sub

    Private Sub CBMemberInfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBMemberInfo.CheckStateChanged

        If CBMemberInfo.Checked Then
            TabControl1.TabPages.Add(TabPageArr(7))
        Else
            TabControl1.TabPages.Remove(TabPageArr(7))
        End If
    End Sub
End Class
