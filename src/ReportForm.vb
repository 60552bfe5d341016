' Shows ledger and cash transactions for a range of periods in a grid, and passes the same rows on
' to billing and to report output. RefreshData builds one SQL text from the range fields and the
' current ledger and cash accounts, stores it in ReportQuery and binds the grid to its result.
' Load runs RefreshData first, so every later action reuses that stored text. The billing button
' nests ReportQuery inside grouping queries before handing the tables on. Each print menu item
' calls PrintLedger with an action code that picks preview, print, export or a separate viewer
' form.
Imports Microsoft.Reporting.WinForms

Public NotInheritable Class ReportForm

    ''' <summary>
    ''' Holds the SQL last built by RefreshData. The billing handler nests it as a subquery, so it
    ''' must be set before that button is used.
    ''' </summary>
    Public ReportQuery As String
    ''' <summary>
    ''' Both range bounds are copied from the current data when the form is constructed. A caller
    ''' can overwrite them before the form loads, or before calling RefreshData, to report a
    ''' different range.
    ''' </summary>
    Public RangeStart As Long = AppInfo.CurrentData.StartMonth
    Public RangeEnd As Long = AppInfo.CurrentData.CurrentMonth

    ''' <summary>
    ''' Auto-generation is turned off, so the grid shows only the columns defined in the designer. A
    ''' column added to the query stays hidden until a grid column is added for it.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ResultGrid.AutoGenerateColumns = False
    End Sub

    ''' <summary>
    ''' The form disposes itself once closed, so a closed instance cannot be shown again and a new
    ''' ReportForm is needed.
    ''' </summary>
    Private Sub ReportLedger_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds ReportQuery from the current range and accounts, then reloads the grid. It also
    ''' refreshes the label, so RangeStart 3 and RangeEnd 5 give "Transactions for: 3 to 5".
    ''' </summary>
    Public Sub RefreshData()
        PageLabel.Text = "Transactions for: " & RangeStart & " to " & RangeEnd & "  "
        ' SDET is built from the range start. Its Year and Month filter the parts that select on a
        ' bmh/bmi pair, while the other parts compare bkF against the range bounds.
        Dim SDET As New AppInfo.PreviousPeriod(CInt(RangeStart))
        ' The two queries differ only in the vpi part matched on bMo. When the range starts
        ' anywhere but the start month, rows whose bkU is 0 are dropped from that part. UNION also
        ' removes rows duplicated across the parts.
        If RangeStart = AppInfo.CurrentData.StartMonth Then
            ' Every row carries the range bounds and a title; a range of 3 to 5 gives bkA 3, bkB 5
            ' and the title "Transactions for: 3 to 5". The vpi part matched on bMp also takes
            ' rows after RangeEnd when their bkU is 0.
            ReportQuery = "SELECT " & RangeStart & " as bkA, " & RangeEnd & " as bkB, 'Transactions for: " & RangeStart & " to " & RangeEnd & "' as bTitle, t.* FROM (SELECT bmh, bmi, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, Account, bek, bkb, bkU, bem, bka FROM vinvo WHERE (vinvo.bPI = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bmh = " & SDET.Year & " AND bmi = " & SDET.Month & _
                ") UNION SELECT bmh, bmi, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, bLd as Account, bek, bkb, bkU, bem, bka FROM vinvo WHERE (vinvo.bPO = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bkF >= " & RangeStart & " AND bkF <= " & RangeEnd & _
                ") UNION SELECT bmd, bME, bkF as bel, bkg, bjo, blk, bMm, bMn, bfi, bgX, bNv as Account, bek, bkb, bkU, bem, bka FROM vjtnl WHERE (vjtnl.bAA = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bmh = " & SDET.Year & " AND bmi = " & SDET.Month & _
                ") UNION SELECT bme, 0, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, bnd as Account, bek, bkb, bkU, bem, bka FROM vjtnl WHERE (vjtnl.bmx = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bkF >= " & RangeStart & " AND bkF <= " & RangeEnd & _
                ") UNION SELECT bmh, bmi, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, 'CASH' as Account, bek, bkb, bkU, bem, bka FROM vpi WHERE (vpi.bMo = '" & SqlText(AppInfo.CurrentData.CashAccount) & "' AND bmh = " & SDET.Year & " AND bmi = " & SDET.Month & _
                ") UNION SELECT bmh, bmi, bkF as bel, bkg, bjo, 'CASH' as blK, bMm, bMn, bfi, bgX, bLd as Account, bek, bkb, bkU, bem, bka FROM vpi WHERE (vpi.bMp = '" & SqlText(AppInfo.CurrentData.CashAccount) & "' AND ((bkF >= " & RangeStart & " AND bkF <= " & RangeEnd & ") OR (bkU = 0 AND bkF > " & RangeEnd & _
                "))) UNION SELECT bfP, bfQ, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, 'OPENING' as Account, bek, bkb, bkU, bem, bka FROM vgev WHERE (vgev.bFa = '" & SqlText(AppInfo.CurrentData.CashAccount) & "' AND bkF >= " & RangeStart & ")) AS t"
        Else
            ReportQuery = "SELECT " & RangeStart & " as bkA, " & RangeEnd & " as bkB, 'Transactions for: " & RangeStart & " to " & RangeEnd & "' as bTitle, t.* FROM (SELECT bmh, bmi, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, Account, bek, bkb, bkU, bem, bka FROM vinvo WHERE (vinvo.bPI = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bmh = " & SDET.Year & " AND bmi = " & SDET.Month & _
                ") UNION SELECT bmh, bmi, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, bLd as Account, bek, bkb, bkU, bem, bka FROM vinvo WHERE (vinvo.bPO = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bkF >= " & RangeStart & " AND bkF <= " & RangeEnd & _
                ") UNION SELECT bmd, bME, bkF as bel, bkg, bjo, blk, bMm, bMn, bfi, bgX, bNv as Account, bek, bkb, bkU, bem, bka FROM vjtnl WHERE (vjtnl.bAA = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bmh = " & SDET.Year & " AND bmi = " & SDET.Month & _
                ") UNION SELECT bme, 0, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, bnd as Account, bek, bkb, bkU, bem, bka FROM vjtnl WHERE (vjtnl.bmx = '" & SqlText(AppInfo.CurrentData.LedgerAccount) & "' AND bkF >= " & RangeStart & " AND bkF <= " & RangeEnd & _
                ") UNION SELECT bmh, bmi, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, 'CASH' as Account, bek, bkb, bkU, bem, bka FROM vpi WHERE bkU <> 0 AND (vpi.bMo = '" & SqlText(AppInfo.CurrentData.CashAccount) & "' AND bmh = " & SDET.Year & " AND bmi = " & SDET.Month & _
                ") UNION SELECT bmh, bmi, bkF as bel, bkg, bjo, 'CASH' as blK, bMm, bMn, bfi, bgX, bLd as Account, bek, bkb, bkU, bem, bka FROM vpi WHERE (vpi.bMp = '" & SqlText(AppInfo.CurrentData.CashAccount) & "' AND ((bkF >= " & RangeStart & " AND bkF <= " & RangeEnd & ") OR (bkU = 0 AND bkF > " & RangeEnd & _
                "))) UNION SELECT bfP, bfQ, bkF as bel, bkg, bjo, blK, bMm, bMn, bfi, bgX, 'OPENING' as Account, bek, bkb, bkU, bem, bka FROM vgev WHERE (vgev.bFa = '" & SqlText(AppInfo.CurrentData.CashAccount) & "' AND bkF >= " & RangeStart & ")) AS t"
        End If

        ' The grid, and through it PrintLedger, works on this freshly queried table.
        ResultGrid.DataSource = LedgerReports.QueryTable(ReportQuery)
    End Sub

    ''' <summary>
    ''' Doubles each single quote so an account value stays inside its SQL string literal; a'b
    ''' becomes a''b.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Building the query on load sets ReportQuery before any button or menu item can use it.
    ''' </summary>
    Private Sub ReportLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        RefreshData()
    End Sub

    ''' <summary>
    ''' Runs three queries over the same ReportQuery: the full rows, the distinct bka/Account pairs
    ''' and the bem total per bka. It passes them with the account records and range to
    ''' BillingComponent in this order: defaults, generation, commit. It then requeries so the grid
    ''' reflects the committed state.
    ''' </summary>
    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        Dim billing As BillingComponent
        Dim ledgerTable As DataTable = LedgerReports.QueryTable(ReportQuery)
        Dim printers As Hashtable = LedgerReports.LoadAccountRecords()
        ' DISTINCT keeps one row per bka and Account pair, even when that pair appears on many
        ' transactions.
        Dim accountSql As String = "SELECT DISTINCT bka, Account FROM (" & ReportQuery & ") AS q"
        Dim accountTable As DataTable = LedgerReports.QueryTable(accountSql)
        ' Grouping by bka gives one summed bem per bka, which matches the keys of the distinct
        ' account rows.
        Dim totalSql As String = "SELECT bka, SUM(bem) AS bem FROM (" & ReportQuery & ") AS q GROUP BY bka"
        Dim totalTable As DataTable = LedgerReports.QueryTable(totalSql)
        billing = New BillingComponent()
        billing.ApplyColumnDefaults()
        billing.GenerateMonthlyInvoices(accountTable, totalTable, ledgerTable, printers, RangeStart, RangeEnd)
        billing.CommitBilling()
        ResultGrid.DataSource = LedgerReports.QueryTable(ReportQuery)
    End Sub

    Private Sub Pg(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewMenuItem.Click
        PrintLedger(4)

    End Sub

    Private Sub PrintCash(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintMenuItem.Click
        PrintLedger(1)
    End Sub

    ''' <summary>
    ''' Action codes map to output kinds: 1 preview, 2 print, 3 export, 4 the separate viewer form.
    ''' Any other code builds the parameters and does nothing else. The menu wiring sends
    ''' PrintMenuItem to 1, ExportMenuItem to 2, BankMenuItem to 3 and PreviewMenuItem to 4.
    ''' </summary>
    Private Sub PrintLedger(ByVal ActionParam As Integer)
        Dim reportTitle As String
        Try
            Dim Reportds As New BindingSource
            ' The report is bound to whatever the grid currently shows, so it prints the rows from
            ' the last refresh.
            Reportds.DataSource = ResultGrid.DataSource

            'make the param coll
            Dim Dparam As New Microsoft.Reporting.WinForms.ReportParameterCollection
            Dparam.Add(New Microsoft.Reporting.WinForms.ReportParameter("HaveLoadedSubreportDetails", "No", False))
            Dparam.Add(New Microsoft.Reporting.WinForms.ReportParameter("PageHeader", "Situação até Data: " & Today, False))
            ' BottomInfo takes its months from the current data, not from RangeStart and RangeEnd.
            ' If the range fields were changed, the footer can differ from the grid title.
            Dparam.Add(New Microsoft.Reporting.WinForms.ReportParameter("BottomInfo", "Transactions for: " & AppInfo.CurrentData.StartMonth & " to " & AppInfo.CurrentData.CurrentMonth & " PAGE:", False))
            Dparam.Add(New Microsoft.Reporting.WinForms.ReportParameter("WaterMark", Now.Date & AppInfo.AppTitle, False))
            Select Case ActionParam
                Case 1
                    reportTitle = String.Empty
                    LedgerReports.OutputReport(Me.ResultGrid, "GLLedger.Balanceteste.rdlc", "vinvo", Reportds, LedgerReports.ReportGroupKind.Preview, Dparam, LedgerReports.ReportSource.Embedded, reportTitle, False)
                Case 2
                    reportTitle = String.Empty
                    LedgerReports.OutputReport(Me.ResultGrid, "GLLedger.Balanceteste.rdlc", "vinvo", Reportds, LedgerReports.ReportGroupKind.Print, Dparam, LedgerReports.ReportSource.Embedded, reportTitle, False)
                Case 3
                    reportTitle = String.Empty
                    LedgerReports.OutputReport(Me.ResultGrid, "GLLedger.Balanceteste.rdlc", "vinvo", Reportds, LedgerReports.ReportGroupKind.Export, Dparam, LedgerReports.ReportSource.Embedded, reportTitle, False)
                Case 4
                    ' The viewer form (ReportForm4) is shared through My.Forms and is shown owned by this form.
                    LedgerReports.ConfigureReportViewer(Nothing, My.Forms.ReportForm4.ReportViewer1, "GLLedger.Balanceteste.rdlc", Reportds, "vinvo", Dparam, True, False, LedgerReports.ReportSource.Embedded, True)
                    My.Forms.ReportForm4.Show(Me)
            End Select

        Catch ex As System.IO.FileNotFoundException
            ' A FileNotFoundException is treated as missing report components. The installer path
            ' is taken from the program's folder, and an installer that fails to start is reported.
            If MsgBox("Report components are missing. Install them now and retry after checking setup?", MsgBoxStyle.YesNo, AppInfo.AppTitle) = MsgBoxResult.Yes Then
                Try
                    System.Diagnostics.Process.Start(System.IO.Path.Combine(Application.StartupPath, "Program Files\MicrosoftSQLServer2008ReportDesigner.msi"))
                Catch startError As Exception
                    MsgBox(startError.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                End Try
            End If
        Catch ex As Exception
            ' Any other failure from building parameters or producing output is shown as a
            ' message, and the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    Private Sub PrintCheque(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportMenuItem.Click
        PrintLedger(2)
    End Sub

    ''' <summary>
    ''' Sends the grid's rows to the export path of the shared output routine.
    ''' </summary>
    Private Sub BankMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankMenuItem.Click
        PrintLedger(3)
    End Sub

    ''' <summary>
    ''' Opens the record editor owned by this form. The grid is not refreshed when that editor
    ''' closes.
    ''' </summary>
    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        'here the old ledgeraccount form has to be called.
        My.Forms.RecordEditorForm.Show(Me)
    End Sub
End Class
