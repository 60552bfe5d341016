Imports System.IO
Imports Microsoft.Reporting.WinForms

Partial Module LedgerReports

    ''' <summary>
    ''' Shows a form as a child of the main window: it joins the parent's MDI children (when the
    ''' parent is an MDI container), takes the given window state and is brought to the front.
    ''' </summary>
    Public Sub ShowChildForm(ByVal child As Form, ByVal parent As Form, ByVal state As FormWindowState)
        If child Is Nothing Then Return
        If parent IsNot Nothing AndAlso parent.IsMdiContainer AndAlso child.MdiParent IsNot parent Then
            child.MdiParent = parent
        End If
        child.WindowState = state
        child.Show()
        child.Activate()
    End Sub

    ''' <summary>
    ''' Starts a long step on the main window: its progress bar runs and the status label shows the
    ''' text. Nothing here waits for the user. The step runs in the caller, so the bar stops when
    ''' the program is idle again.
    ''' </summary>
    Public Sub ProgressBeginShow(ByVal text As String)
        Dim main As MainForm7 = My.Forms.MainForm7
        main.ToolStripProgressBar1.Style = ProgressBarStyle.Marquee
        main.ToolStripProgressBar1.Visible = True
        Dim stopBar As EventHandler = Nothing
        stopBar = Sub(sender As Object, e As EventArgs)
                      RemoveHandler Application.Idle, stopBar
                      main.ToolStripProgressBar1.Visible = False
                  End Sub
        AddHandler Application.Idle, stopBar
        ProgressStatus(text)
    End Sub

    ''' <summary>Shows a status text in the main window's status bar.</summary>
    Public Sub ProgressStatus(ByVal text As String)
        My.Forms.MainForm7.系统当前时间信息.Text = text
    End Sub

    ''' <summary>Sets the main window's caption.</summary>
    Public Sub SetCaption(ByVal text As String)
        My.Forms.MainForm7.Text = text
    End Sub

    ''' <summary>
    ''' True when the open ledger's database file exists, so the main window can watch it for
    ''' changes made outside the program.
    ''' </summary>
    Public Function CheckIfScanMode() As Boolean
        Return AppInfo.CurrentData IsNot Nothing AndAlso Not String.IsNullOrEmpty(AppInfo.CurrentData.Patch) AndAlso File.Exists(AppInfo.CurrentData.Patch)
    End Function

    ''' <summary>Path of the program's log file (in the user's application data folder).</summary>
    Public Function LogFilePath() As String
        Return Path.Combine(Application.UserAppDataPath, "garlatec.log")
    End Function

    ''' <summary>Appends one time-stamped line to the program's log file.</summary>
    Public Sub WriteLog(ByVal message As String)
        File.AppendAllText(LogFilePath(), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Previews, prints or exports a report built from a grid and its data: Preview shows the
    ''' report in a window, Print shows it with the viewer's print button added to the toolbar, and
    ''' Export writes it as a PDF named after the report's Caption parameter.
    ''' </summary>
    Public Sub OutputReport(ByVal grid As DataGridView, ByVal reportPath As String, ByVal dataSourceName As String, ByVal data As BindingSource, ByVal kind As ReportGroupKind, ByVal parameters As ReportParameterCollection, ByVal source As ReportSource, ByVal title As String, ByVal limitColumns As Boolean)
        Dim viewer As New ReportViewer With {.Dock = DockStyle.Fill}
        If kind = ReportGroupKind.Export Then
            ConfigureReportViewer(grid, viewer, reportPath, data, dataSourceName, parameters, False, True, source, limitColumns)
            viewer.Dispose()
            Return
        End If
        Dim host As New Form With {.Text = If(String.IsNullOrEmpty(title), AppInfo.AppTitle, title), .WindowState = FormWindowState.Maximized}
        host.Controls.Add(viewer)
        host.Show()
        ConfigureReportViewer(grid, viewer, reportPath, data, dataSourceName, parameters, kind = ReportGroupKind.Print, False, source, limitColumns)
    End Sub

End Module
