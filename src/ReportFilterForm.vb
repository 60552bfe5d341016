''' <summary>
''' Lets the user pick a report year and month range, choose which of nine report sections to
''' include, and pick rows from each section's grid before opening ReportForm5. Load fills the
''' dataset tables, sets the date limits, and detaches every section tab page and the second main
''' tab page into TX and TX1. The checkbox handlers then add those stored pages back or remove them
''' again. ExportButton_Click gathers the first-cell values of the selected grid rows into setstr,
''' copies the filter settings onto ReportForm5's fields, refreshes that form, and shows it
''' maximized inside MainForm7.
''' </summary>
Public Class ReportFilterForm

    ''' <summary>
    ''' Holds the section tab pages detached in Load, indexed by position. TX(i) is the page that
    ''' SectionCheckBoxi shows or hides, so the nine slots (0 to 8) match the nine section
    ''' checkboxes.
    ''' </summary>
    Private TX(8) As TabPage
    ''' <summary>
    ''' Slot 0 holds the second MainTabs page, which ShowSectionsCheckBox shows or hides. It stays
    ''' Nothing if MainTabs has only one page at load.
    ''' </summary>
    Private TX1(1) As TabPage
    ''' <summary>
    ''' Accumulates the selected section codes during export and ends up as ReportForm5's footer
    ''' text.
    ''' </summary>
    Dim setstr As String

    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        Me.Close()
        setstr = ""
        Dim frm As ReportForm5

        ' A section contributes codes only when both its own checkbox and ShowSectionsCheckBox are
        ' checked. Each selected row adds its first cell's value, in the order of the SelectedRows
        ' collection.
        If Me.SectionCheckBox0.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes0 As String = ""
            For Each row As DataGridViewRow In Me.GridSection0.SelectedRows
                codes0 = codes0 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes0 & ""
        End If
        If Me.SectionCheckBox1.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes1 As String = ""
            For Each row As DataGridViewRow In Me.GridSection1.SelectedRows
                codes1 = codes1 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes1 & ""
        End If
        If Me.SectionCheckBox2.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes2 As String = ""
            For Each row As DataGridViewRow In Me.GridSection2.SelectedRows
                codes2 = codes2 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes2 & ""
        End If
        If Me.SectionCheckBox3.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes3 As String = ""
            For Each row As DataGridViewRow In Me.GridSection3.SelectedRows
                codes3 = codes3 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes3 & ""
        End If
        If Me.SectionCheckBox4.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes4 As String = ""
            For Each row As DataGridViewRow In Me.GridSection4.SelectedRows
                codes4 = codes4 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes4 & ""
        End If
        If Me.SectionCheckBox5.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes5 As String = ""
            For Each row As DataGridViewRow In Me.GridSection5.SelectedRows
                codes5 = codes5 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes5 & ""
        End If
        If Me.SectionCheckBox6.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes6 As String = ""
            For Each row As DataGridViewRow In Me.GridSection6.SelectedRows
                codes6 = codes6 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes6 & ""
        End If
        If Me.SectionCheckBox7.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes7 As String = ""
            For Each row As DataGridViewRow In Me.GridSection7.SelectedRows
                codes7 = codes7 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes7 & ""
        End If
        If Me.SectionCheckBox8.Checked And Me.ShowSectionsCheckBox.Checked Then
            Dim codes8 As String = ""
            For Each row As DataGridViewRow In Me.GridSection8.SelectedRows
                codes8 = codes8 & "" & row.Cells(0).Value & ""
            Next
            setstr = setstr & "" & codes8 & ""
        End If

        ' Results shorter than 10 characters are cleared. The Length >= 14 test runs ahead of
        ' AndAlso, which keeps Substring(0, 13) and Substring(14) inside the string.
        If setstr.Length < 10 Then
            setstr = String.Empty
        ElseIf setstr.Length >= 14 AndAlso setstr.Substring(0, 13) = "" Then
            setstr = "" & setstr.Substring(14) & ""
        End If

        ' My.Forms returns the default instance, so the form set up here is the same object that
        ' ShowChildForm displays below. Clearing frm afterwards only drops this local reference.
        frm = My.Forms.ReportForm5
        frm._reportYear = CInt(Me.YearNumeric.Value)
        frm._reportMonth = CInt(Me.MonthFromNumeric.Value)
        ' The day field takes the "to" month value.
        frm._reportDay = CInt(Me.MonthToNumeric.Value)
        ' The flags follow the checkbox numbers, not their order here; for example, checkbox 4
        ' drives the item columns and checkbox 0 the code columns.
        frm._showItemColumns = Me.SectionCheckBox4.Checked
        frm._showCodeColumns = Me.SectionCheckBox0.Checked
        frm._showAmountColumns = Me.SectionCheckBox1.Checked
        frm._showTaxColumns = Me.SectionCheckBox2.Checked
        frm._showDiscountColumns = Me.SectionCheckBox3.Checked
        frm._showTotalColumns = Me.SectionCheckBox5.Checked
        frm._showDetailColumns = Me.SectionCheckBox6.Checked
        frm._showSummaryColumns = Me.SectionCheckBox7.Checked
        frm._showNoteColumns = Me.SectionCheckBox8.Checked
        frm._showDetails = Me.CheckBoxIncludeSummary.Checked
        frm._footerText = setstr
        ' RefreshGrid runs after every field is set, so the grid is built from this form's choices
        ' before the report form is shown.
        frm.RefreshGrid()
        frm = Nothing
        LedgerReports.ShowChildForm(My.Forms.ReportForm5, My.Forms.MainForm7, FormWindowState.Maximized)
    End Sub

    Private Sub ReportFilterForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub ReportFilterForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ftn As Integer
        Try
            ' Each adapter's connection string is replaced with the configured one before its
            ' fill, so every table is read from the same configured source.
            Me.ResultTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.ResultTableAdapter.FillTable(Me.DataSetReport.GetTable37())
            Me.TermTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TermTableAdapter.Fill7(Me.DataSetReport.GetTable36())
            Me.SubjectTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.SubjectTableAdapter.Fill(Me.DataSetReport.GetTable39())
            Me.ExamTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.ExamTableAdapter.FillAccounts(Me.DataSetReport.GetTable12())
            Me.TeacherTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.TeacherTableAdapter.Fill13(Me.DataSetReport.GetTable14())
            Me.ClassTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.ClassTableAdapter.Fill12(Me.DataSetReport.GetTable09())
            Me.GradeTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.GradeTableAdapter.FillTable(Me.DataSetReport.GetTable13())
            Me.ScoreTableAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            Me.ScoreTableAdapter.Fill14(Me.DataSetReport.GetTable21())

            ' The year range runs from the data's start year to the current year. Months before
            ' StartMonth are blocked only when the start year is also the current year.
            Me.YearNumeric.Minimum = AppInfo.CurrentData.StartYear
            Me.YearNumeric.Maximum = AppInfo.CurrentData.CurrentYear
            If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear Then
                Me.MonthFromNumeric.Minimum = AppInfo.CurrentData.StartMonth
            Else
                Me.MonthFromNumeric.Minimum = 1
            End If
            ' Setting these values raises the ValueChanged handlers below, which set the month
            ' minimums again for the chosen year and month.
            Me.YearNumeric.Value = AppInfo.CurrentData.CurrentYear
            Me.MonthFromNumeric.Value = AppInfo.CurrentData.CurrentMonth
            ' All checkboxes start cleared, which matches the section pages being detached just
            ' below.
            Me.CheckBoxIncludeSummary.Checked = False
            Me.ShowSectionsCheckBox.Checked = False
            Me.SectionCheckBox0.Checked = False
            Me.SectionCheckBox1.Checked = False
            Me.SectionCheckBox2.Checked = False
            Me.SectionCheckBox3.Checked = False
            Me.SectionCheckBox4.Checked = False
            Me.SectionCheckBox5.Checked = False
            Me.SectionCheckBox6.Checked = False
            Me.SectionCheckBox7.Checked = False
            Me.SectionCheckBox8.Checked = False

            ' Stores each section page into TX in tab order and detaches it. For example, the
            ' third page becomes TX(2) and reappears only when SectionCheckBox2 is checked. A
            ' tenth page would index past TX's bounds and end up in the Catch.
            For Each page As TabPage In Me.SectionTabs.TabPages
                TX(ftn) = page
                ftn += 1
                Me.SectionTabs.TabPages.Remove(page)
            Next
            If Me.MainTabs.TabPages.Count > 1 Then
                TX1(0) = Me.MainTabs.TabPages(1)
                Me.MainTabs.TabPages.Remove(TX1(0))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub MonthFromNumeric_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthFromNumeric.ValueChanged
        ' Keeps the "to" month from preceding the "from" month. For example, choosing From = 5
        ' makes 5 the lowest allowed To value, and a NumericUpDown below its new Minimum is raised
        ' to it.
        Me.MonthToNumeric.Minimum = Me.MonthFromNumeric.Value
    End Sub

    Private Sub YearNumeric_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearNumeric.ValueChanged
        ' Uses the same start-year rule as Load, but for whichever year is selected now. Any other
        ' year allows months from 1.
        If Me.YearNumeric.Value = AppInfo.CurrentData.StartYear Then
            Me.MonthFromNumeric.Minimum = AppInfo.CurrentData.StartMonth
        Else
            Me.MonthFromNumeric.Minimum = 1
        End If
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub SaveChanges(sender As Object, e As EventArgs)
        ' Validate commits the focused control, and EndEdit commits the pending row edit, before
        ' UpdateAll writes the dataset. Without those two calls, the last edit would not be saved.
        Me.Validate()
        Me.BindingSourceSection0.EndEdit()
        Me.EntryTableAdapter.UpdateAll(Me.DataSetReport)
    End Sub

    Private Sub ShowSectionsCheckBox_CheckStateChanged(sender As Object, e As EventArgs) Handles ShowSectionsCheckBox.CheckStateChanged
        If Me.ShowSectionsCheckBox.Checked Then
            ' Grid 8's data is loaded only when both this checkbox and SectionCheckBox8 are
            ' checked. SectionCheckBox8's handler makes the same test, so the grid loads whichever
            ' box is checked last.
            Me.MainTabs.TabPages.Add(TX1(0))
        Else
            Me.MainTabs.TabPages.Remove(TX1(0))
        End If
        If Me.SectionCheckBox8.Checked And Me.ShowSectionsCheckBox.Checked Then
            Lestyle(CInt(YearNumeric.Value), CInt(MonthToNumeric.Value), GridSection8)
        End If
    End Sub

    Private Sub SectionCheckBox0_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox0.CheckStateChanged
        If Me.SectionCheckBox0.Checked Then
            Me.SectionTabs.TabPages.Add(TX(0))
        Else
            Me.SectionTabs.TabPages.Remove(TX(0))
        End If
    End Sub

    Private Sub SectionCheckBox1_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox1.CheckStateChanged
        If Me.SectionCheckBox1.Checked Then
            Me.SectionTabs.TabPages.Add(TX(1))
        Else
            Me.SectionTabs.TabPages.Remove(TX(1))
        End If
    End Sub

    Private Sub SectionCheckBox2_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox2.CheckStateChanged
        If Me.SectionCheckBox2.Checked Then
            Me.SectionTabs.TabPages.Add(TX(2))
        Else
            Me.SectionTabs.TabPages.Remove(TX(2))
        End If
    End Sub

    Private Sub SectionCheckBox3_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox3.CheckStateChanged
        If Me.SectionCheckBox3.Checked Then
            Me.SectionTabs.TabPages.Add(TX(3))
        Else
            Me.SectionTabs.TabPages.Remove(TX(3))
        End If
    End Sub

    Private Sub SectionCheckBox4_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox4.CheckStateChanged
        If Me.SectionCheckBox4.Checked Then
            Me.SectionTabs.TabPages.Add(TX(4))
        Else
            Me.SectionTabs.TabPages.Remove(TX(4))
        End If
    End Sub

    Private Sub SectionCheckBox5_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox5.CheckStateChanged
        If Me.SectionCheckBox5.Checked Then
            Me.SectionTabs.TabPages.Add(TX(5))
        Else
            Me.SectionTabs.TabPages.Remove(TX(5))
        End If
    End Sub

    Private Sub SectionCheckBox6_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox6.CheckStateChanged
        If Me.SectionCheckBox6.Checked Then
            Me.SectionTabs.TabPages.Add(TX(6))
        Else
            Me.SectionTabs.TabPages.Remove(TX(6))
        End If
    End Sub

    Private Sub SectionCheckBox7_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox7.CheckStateChanged
        If Me.SectionCheckBox7.Checked Then
            Me.SectionTabs.TabPages.Add(TX(7))
        Else
            Me.SectionTabs.TabPages.Remove(TX(7))
        End If
    End Sub

    ''' <summary>
    ''' Loads a grid with two sets of records combined by UNION ALL: Leinfo rows for the period
    ''' before the given year, and Lmember rows for the given year and period. Leixing is 1 or 2 to
    ''' mark the source, and the rows are sorted by that mark and then by RECORDID. If the query
    ''' fails, a message box is shown and the grid keeps its previous DataSource.
    ''' </summary>
    Private Sub Lestyle(EdateYear As Integer, EdatePeriod As Integer, df As DataGridView)
        '===========单位简称、成员名称查询

        Dim s As String = String.Empty
        ' PreviousPeriod is built from the year alone, and its Year and Month become the filter
        ' for the Leinfo half.
        Dim prev As New AppInfo.PreviousPeriod(EdateYear)

        Try
            ' YEAR is compared as quoted text in both halves, while PERIOD is compared as a bare
            ' number.
            s = "select RECORDID,RECORDNAME,1 as Leixing from Leinfo where YEAR='" & prev.Year & "' AND PERIOD=" & prev.Month &
             "  UNION ALL select RECORDID,RECORDNAME,2 as Leixing from Lmember WHERE PERIOD=" & EdatePeriod & " AND YEAR='" & EdateYear & _
                "' ORDER BY lmember.LEIXING,lmember.RECORDID"
            Dim dt = LedgerReports.QueryTable(s)
            df.DataSource = dt

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub

    Private Sub MonthToNumeric_CausesValidationChanged(sender As Object, e As EventArgs) Handles MonthToNumeric.CausesValidationChanged

    End Sub

    Private Sub MonthToNumeric_ValueChanged(sender As Object, e As EventArgs) Handles MonthToNumeric.ValueChanged

    End Sub

    Private Sub SectionCheckBox8_CheckStateChanged(sender As Object, e As EventArgs) Handles SectionCheckBox8.CheckStateChanged
        If Me.SectionCheckBox8.Checked Then
            Me.SectionTabs.TabPages.Add(TX(8))
        Else
            Me.SectionTabs.TabPages.Remove(TX(8))
        End If
        ' Both callers pass MonthToNumeric as the period, so grid 8 reflects the end of the
        ' selected month range.
        If Me.SectionCheckBox8.Checked And Me.ShowSectionsCheckBox.Checked Then
            Lestyle(CInt(YearNumeric.Value), CInt(MonthToNumeric.Value), GridSection8)
        End If
    End Sub
End Class
