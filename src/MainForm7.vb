Imports System.IO
Imports System.ComponentModel

''' <summary>
''' Main MDI window: it runs the startup licence checks, watches the data file, checks for updates
''' in the background, and can replace the running executable with a downloaded one. Its fields hold
''' the watcher created during Load and the source and temp folder used by the download.
''' </summary>
Public NotInheritable Class MainForm7
    ''' <summary>
    ''' Created near the end of the startup setup in 主窗口_Load and disposed in 主窗口_Disposed; it stays
    ''' Nothing if Load throws before reaching that point.
    ''' </summary>
    Private mf子窗口 As WmiEventWatcher
    ''' <summary>
    ''' Passed to the download as its source and to FileWorker to derive the temp file name, so the
    ''' download step and the completion step must derive the same name from it.
    ''' </summary>
    Private targetHash As String = "2145673077"
    ''' <summary>
    ''' Temp folder used as the download destination; its trailing backslash is trimmed because
    ''' FileWorker's result starts with one.
    ''' </summary>
    Dim filePath As String = System.IO.Path.GetTempPath()

    Private Sub 恢复数据ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 恢复数据ToolStripMenuItem.Click
        ' Application.Exit raises FormClosing on open forms, so the exit confirmation in
        ' 主窗口_FormClosing still runs.
        Application.Exit()
    End Sub

    Private Sub 剪除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 剪除ToolStripMenuItem.Click

    End Sub

    Private Sub 复制ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制ToolStripMenuItem.Click

    End Sub

    Private Sub 粘贴ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 粘贴ToolStripMenuItem.Click

    End Sub

    Private Sub 工具栏ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 现金流量表ToolStripMenuItem.Click

        ' The toolbar follows the item's Checked state as it is at the moment of the click.
        ToolStrip1.Visible = 现金流量表ToolStripMenuItem.Checked

    End Sub
    Private Sub 状态栏ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 报表设置ToolStripMenuItem.Click

        StatusStrip1.Visible = 报表设置ToolStripMenuItem.Checked
    End Sub

    Private Sub 主窗口_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' The null-conditional covers a Load that failed before the watcher was created.
        mf子窗口?.Dispose()
    End Sub

    Private Sub 主窗口_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.R Then
            My.Forms.SystemInfoForm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Order matters here: CurrentData and BaseJhjMutiUser must exist before the Finally block
    ''' reads IsLocked, and AppTitle is only reassigned at the end, so earlier message boxes use its
    ''' previous value.
    ''' </summary>
    Private Sub 主窗口_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            AppInfo.CurrentData = New AppInfo.ProgramConfig()
            AppInfo.CurrentData.Region = "master"
            AppInfo.CurrentData.BaseJhjMutiUser = New AppInfo.ExportRecord With {.IsLocked = False}
            ' Holding Shift at launch sets IsEnabled to False and therefore Authorized to True,
            ' and it resets the offline launch counter to 0 before the authorization check below.
            If My.Computer.Keyboard.ShiftKeyDown Then
                AppInfo.CurrentData.BaseJhjMutiUser.IsEnabled = False
                SettingsHelper.GetSettings().UnconnectLogTimes = 0
                SettingsHelper.GetSettings().Authorized = Not AppInfo.CurrentData.BaseJhjMutiUser.IsEnabled
                SettingsHelper.GetSettings().Save()
            End If
            ' EasyMode returning 0 marks beginner mode; the Finally block turns this into the
            ' window title suffix.
            AppInfo.CurrentData.BaseJhjMutiUser.IsLocked = (Probe.EasyMode() = 0)
            mf子窗口 = New WmiEventWatcher()
            LedgerReports.ProgressBeginShow("garlatec 正在初始化。。。")

            If Not My.Application.IsNetworkDeployed Then LedgerReports.ProgressStatus("正在使用未安装的软件")

            ' Only the first MdiClient found is recoloured; the loop stops there.
            For Each ctl As Control In Controls
                If TypeOf ctl Is MdiClient Then
                    ctl.BackColor = Color.AliceBlue
                    Exit For
                End If
            Next

            ' On first use the deadline is today plus 180 days, so a first run on day D stores
            ' D+180, and the flag is cleared so later runs keep that date.
            If SettingsHelper.GetSettings().FirstUse Then
                '时限180天到访日起
                SettingsHelper.GetSettings().JFEDate = DateTime.Today.AddDays(180)
                SettingsHelper.GetSettings().FirstUse = False
                SettingsHelper.GetSettings().Save()
            End If
            ' In this mode the folder of the data file is watched, filtered to that one file name,
            ' and any change, creation, deletion or rename calls a handler that ends the
            ' application.
            If LedgerReports.CheckIfScanMode() Then
                Dim watcher As New IO.FileSystemWatcher()
                watcher.Path = System.IO.Path.GetDirectoryName(AppInfo.CurrentData.Patch)
                watcher.NotifyFilter = (IO.NotifyFilters.FileName Or IO.NotifyFilters.DirectoryName Or IO.NotifyFilters.Size Or IO.NotifyFilters.LastWrite)

                ' 只观察数据库文件
                watcher.Filter = System.IO.Path.GetFileName(AppInfo.CurrentData.Patch)

                ' 添加事件处理程序 
                AddHandler watcher.Changed, AddressOf DBChanged
                AddHandler watcher.Created, AddressOf DBCreated
                AddHandler watcher.Deleted, AddressOf DBDeleted
                AddHandler watcher.Renamed, AddressOf DBRenameEvent

                ' 开始观察 
                watcher.EnableRaisingEvents = True

            End If

            ' Removing the FormClosing handler skips the exit prompt. BeginInvoke defers Close
            ' until Load has returned, and the Finally block still sets the title before Return
            ' leaves.
            If Not SettingsHelper.GetSettings().Authorized Then
                MsgBox("此帐套还未被授权", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                RemoveHandler FormClosing, AddressOf 主窗口_FormClosing
                BeginInvoke(New MethodInvoker(AddressOf Close))
                Return
            End If

            ' A count of exactly 180 still passes; 181 or more closes the form the same way as the
            ' unauthorized case.
            If SettingsHelper.GetSettings().UnconnectLogTimes > 180 Then
                MsgBox("已经提交目的，系统启动时限180天，必须在线上传启动次数日志." & vbCrLf & "系统即将关闭...", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                RemoveHandler FormClosing, AddressOf 主窗口_FormClosing
                BeginInvoke(New MethodInvoker(AddressOf Close))
                Return
            End If
            ' The notes appear only when the assembly revision number is greater than the stored
            ' NotesVersion, as a borderless MDI child that fills the client area.
            If My.Application.Info.Version.Revision > SettingsHelper.GetSettings().NotesVersion Then
                With My.Forms.HelpBrowserForm
                    .Text = "通知(&N)"
                    .MdiParent = Me
                    .FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                    .Dock = DockStyle.Fill
                    .ShowHtml(SettingsHelper.GetSettings().Notes)
                    .Show()
                End With
            End If
            With My.Forms.DocumentForm
                .WindowState = FormWindowState.Normal
                .Show(Me)
                ' The first command-line argument becomes the document path. It is filled in
                ' before the mode check, so the automatic open click uses it.
                If My.Application.CommandLineArgs.Count > 0 Then
                    My.Forms.DocumentForm.FilePathTextBox.Text = My.Application.CommandLineArgs(0).ToString()
                End If
                If My.Forms.DocumentForm.ModeLabel.Text = "自动打开" Then
                    My.Forms.DocumentForm.OpenButton.PerformClick()
                End If
            End With

            AppInfo.AppTitle = "garlatec "
            ' The checker runs on BackgroundWorker1, and its results come back through
            ' FileInfoEvent and ProgressChanged.
            Dim checker As New UpdateChecker()
            BackgroundWorker1.RunWorkerAsync(checker)
        Catch ex As Exception
            ' Any startup exception only shows a message; the form stays open and the Finally
            ' block still sets the title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        Finally
            If AppInfo.CurrentData.BaseJhjMutiUser.IsLocked Then
                Text = AppInfo.AppTitle & AppInfo.AppVersion & " 初学者模式 仅为最多300组分录记账"
            Else
                Text = AppInfo.AppTitle & AppInfo.AppVersion
            End If
        End Try

    End Sub
    ''' <summary>
    ''' These handlers are Shared and run on the watcher's event thread, which shows the message box
    ''' and then exits the application.
    ''' </summary>
    Private Shared Sub DBChanged(ByVal e As Object, ByVal s As System.IO.FileSystemEventArgs)
        MsgBox("数据库被非法获取和修改，系统即将关闭...", MsgBoxStyle.Exclamation, "警告 garlatec")
        Application.Exit()
    End Sub
    Private Shared Sub DBCreated(ByVal e As Object, ByVal s As System.IO.FileSystemEventArgs)
        MsgBox("数据库被非法获取和修改，系统即将关闭...", MsgBoxStyle.Exclamation, "警告 garlatec")
        Application.Exit()
    End Sub
    Private Shared Sub DBDeleted(ByVal e As Object, ByVal s As System.IO.FileSystemEventArgs)
        MsgBox("数据库被非法获取和修改，系统即将关闭...", MsgBoxStyle.Exclamation, "警告 garlatec")
        Application.Exit()
    End Sub
    Private Shared Sub DBRenameEvent(ByVal e As Object, ByVal s As System.IO.RenamedEventArgs)
        MsgBox("数据库被非法获取和修改，系统即将关闭...", MsgBoxStyle.Exclamation, "警告 garlatec")
        Application.Exit()
    End Sub
    Private Sub 通知ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 帮助ToolStripMenuItem.Click
        With My.Forms.HelpBrowserForm
            .ShowHtml(SettingsHelper.GetSettings().Notes)
            .Show(Me)
        End With

    End Sub

#Region "文件Start"

    ''' <summary>
    ''' Forms are first copied into a separate collection because closing them changes OpenForms
    ''' while it is being enumerated. Only forms whose Name differs from the literal in the check
    ''' are closed, then every MDI child, and then the document form is shown again.
    ''' </summary>
    Private Sub 打开帐套ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click, 账套管理ToolStripMenuItem.Click, ToolStripButton11.Click
        Dim openForms As New Collection()
        For Each frm As Form In My.Application.OpenForms
            If frm.Name <> "garlatec" Then
                openForms.Add(frm)
            End If
        Next
        For Each frm As Form In openForms
            frm.Close()
            frm.Dispose()
        Next
        For Each child As Form In MdiChildren
            child.Close()
            child.Dispose()
        Next
        数据ToolStripMenuItem.Visible = False
        保存ToolStripMenuItem.Visible = False
        LedgerReports.ShowChildForm(My.Forms.DocumentForm, Me, System.Windows.Forms.FormWindowState.Normal)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        My.Forms.DataSyncForm.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        My.Forms.YearMonthPickerForm.ShowDialog()
    End Sub

    Private Sub 保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        With My.Forms.SaveCopyForm
            .OptionCheckBox.Visible = True
            .PathBox.Height = 51
            .Show(Me)
        End With
    End Sub

    Private Sub 新建帐套ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click
        My.Forms.SetupWizardForm.ShowDialog(Me)
    End Sub

#End Region

    ''' <summary>
    ''' Runs on the worker thread. The checker reports through FileInfoEvent, which forwards each
    ''' message with ReportProgress so the UI thread can handle it, and the checker is returned as
    ''' the result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, _
        ByVal e As System.ComponentModel.DoWorkEventArgs) _
        Handles BackgroundWorker1.DoWork
        Dim mCommands As UpdateChecker = CType(e.Argument, UpdateChecker)
        '添加一个事件处理函数，以报告检查结果。
        mCommands.[AddHandler](New UpdateChecker.UpdateCheckHandler(AddressOf FileInfoEvent))
        '在BackgroundWorker的线程上执行检查，不会阻塞UI
        mCommands.OnWorkerDoWork(CType(sender, BackgroundWorker), e)
        e.Result = mCommands
    End Sub
    ' 更新进程信息
    Private Sub FileInfoEvent(ByVal sender As Object, ByVal fi As MessageEventArgs)
        '调用BackgroundWorker的ReportProgress方法，
        '调用下面的ProgressChanged事件处理函数。
        BackgroundWorker1.ReportProgress(0, fi)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread; the UserState is the MessageEventArgs that FileInfoEvent passed
    ''' along.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Dim mCommandInfo As MessageEventArgs = CType(e.UserState, MessageEventArgs)
        r_compassnetEvent(mCommandInfo, CLng(e.ProgressPercentage))
    End Sub

    Public Sub r_compassnetEvent(ByVal cv As MessageEventArgs, _
        ByVal percent As Long)
        ' The three status texts are ignored; any other message is taken as the new version text.
        Select Case cv.Message
            Case "最新版本"
            Case "正在检查"
            Case "检查失败"
            Case Else
                If MsgBox("发现新版本 " & cv.Message & "，点击确定开始升级。", MsgBoxStyle.Information, "软件升级") = MsgBoxResult.Ok Then
                    ' Deletes the .Old files left by the completion step of an earlier update.
                    ' Dir() with no argument continues the same search, an empty string ends it,
                    ' and a failed delete is skipped.
                    Dim fileName As String = Dir(Application.StartupPath & "\*.Old", FileAttribute.Normal)
                    Do While fileName <> ""
                        Try
                            IO.File.Delete(Application.StartupPath & "\" & fileName)
                        Catch ex As Exception
                        End Try
                        fileName = Dir()
                    Loop
                    Dim job As New UpdateJob()
                    DownloadWorker.RunWorkerAsync(job)
                Else
                    ' Declining the update clears Authorized and saves it, so the next launch
                    ' stops at the authorization check unless Shift is held.
                    SettingsHelper.GetSettings().Authorized = False
                    SettingsHelper.GetSettings().Save()
                    Application.Exit()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The download runs synchronously on the worker thread into the temp folder plus
    ''' FileWorker(targetHash), and each progress step is reported through DownloadProgressEvent.
    ''' </summary>
    Private Sub DownloadWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles DownloadWorker.DoWork
        Dim mCommands As UpdateJob = CType(e.Argument, UpdateJob)
        '添加一个事件处理函数，以更改标题显示的下载进度。
        mCommands.OnReportProgress(New UpdateJob.UpdateJobHandler(AddressOf DownloadProgressEvent))
        '开始下载和保存文件。并且在BackgroundWorker的线程上执行，这样下载操作是同步的，但不会阻塞UI
        mCommands.DownloadAndSaveFile(targetHash, filePath.TrimEnd("\"c) & FileWorker(targetHash))
        e.Result = mCommands
    End Sub

    ''' <summary>
    ''' The status text is built before Maximum is updated, so it shows the total from the previous
    ''' report.
    ''' </summary>
    Public Sub r_compassnetEvent2(ByVal cv As DownloadProgress, ByVal percent As Long)
        系统当前时间信息.Visible = True
        系统当前时间信息.Text = "正在下载，已完成 " & CalculateFileSize(cv.ProgressBefore) & _
            " / " & CalculateFileSize(ToolStripProgressBar1.Maximum) & " ..."

        ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Maximum = CInt(cv.FileSize)
        ToolStripProgressBar1.Value = CInt(cv.ProgressBefore)

    End Sub

    Private Sub DownloadProgressEvent(ByVal sender As Object, ByVal e As DownloadProgress)
        ' For example, with Minimum 0, Maximum 1000 and ProgressBefore 250, the value passed on is
        ' 250; the DownloadProgress object itself travels as UserState.
        Dim percent As Integer = CInt((e.ProgressBefore - ToolStripProgressBar1.Minimum) Mod ToolStripProgressBar1.Maximum)
        DownloadWorker.ReportProgress(percent, e)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread and hands the DownloadProgress to r_compassnetEvent2, which updates
    ''' the bar and status text.
    ''' </summary>
    Private Sub DownloadWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles DownloadWorker.ProgressChanged
        Dim mCommandInfo As DownloadProgress = CType(e.UserState, DownloadProgress)
        r_compassnetEvent2(mCommandInfo, CLng(e.ProgressPercentage))
    End Sub
    ''' <summary>
    ''' The running executable is renamed to .Old so the downloaded file can take its path. The app
    ''' is then restarted with the same command line and exits, and the next update's cleanup
    ''' removes the .Old file.
    ''' </summary>
    Private Sub DownloadWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles DownloadWorker.RunWorkerCompleted
        '下载完毕 
        ToolStripProgressBar1.Value = ToolStripProgressBar1.Maximum
        ToolStripProgressBar1.Visible = False

        IO.File.Move(Application.ExecutablePath, Application.ExecutablePath + ".Old")
        IO.File.Move(System.IO.Path.GetTempPath() & Me.FileWorker(targetHash), Application.ExecutablePath)
        Process.Start(Application.ExecutablePath, Command())

        Application.Exit()
    End Sub

    ''' <summary>
    ''' Converts a byte count into a readable size string. 500 gives 500字节, and 0 gives just 字节
    ''' because the ###,### format prints no digits for zero. 2048 gives 2KB.
    ''' </summary>
    Private Function CalculateFileSize(ByVal intLength As Long) As String
        Try
            ' value used for dividing to kb, miliion and giga byte
            Dim decValue As Integer = 1024
            Dim intPowValue As Integer = decValue * decValue
            If intLength < CType(decValue, Long) Then
                Return intLength.ToString("###,###") + "字节"
            End If

            ' dRate is the size in KB. The MB branch starts at 1000 KB, not 1024, so 1,024,000
            ' bytes gives 1000 KB and is shown as 0.98MB.
            Dim dRate = intLength / decValue
            ' Calculating the size of file
            If dRate < 1000 Then
                Return (intLength / decValue).ToString("0.##") & "KB"
            End If
            ' For example, 1,500,000 bytes is about 1464.8 KB, so it falls here and shows as
            ' 1.43MB.
            If dRate < 1000000 Then
                Return (intLength / intPowValue).ToString("0.##") & "MB"
            End If
            ' Sizes from 1,000,000 KB up to, but not including, 10,000,000 KB are shown in GB.
            If dRate < 10000000 Then
                Return (intLength / intPowValue / decValue).ToString("0.##") & "GB"

            End If

            Return (intLength / intPowValue / decValue).ToString("0.##") & "TB"
        Catch
            ' If formatting throws, the plain byte count is returned without a unit.
            Return intLength.ToString
        End Try
    End Function
    ''' <summary>
    ''' Returns a backslash plus the text after the last "/", so "a/b/c.exe" gives "\c.exe". A name
    ''' with no "/" gives an empty string, which leaves the target path as the bare folder.
    ''' </summary>
    Private Function FileWorker(ByVal fileName As String) As String

        If fileName.IndexOf("/"c) = -1 Then
            Return ""
        End If
        Return "\" & fileName.Substring(fileName.LastIndexOf("/"c) + 1)
    End Function


    Private Sub 多角色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 多角色ToolStripMenuItem.Click
        ' After confirmation the user count and deadline are copied from their JHJ fields before
        ' CanUpgrade is checked, so they change even when the reset is refused.
        If MsgBox("重新设置授权人数和日期吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, AppInfo.AppTitle) = MsgBoxResult.Yes Then
            AppInfo.CurrentData.NumberOfUser = CLng(AppInfo.CurrentData.JHJUserCount)
            AppInfo.CurrentData.LimitationDate = AppInfo.CurrentData.JHJLimitationDate

            If Not AppInfo.CurrentData.CanUpgrade Then
                MsgBox("授权密匙已经过期，你无法重新设置授权期限和用户人数", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Else
                ' Clearing CanUpgrade after a confirmed dialog means a later reset is refused
                ' until something sets it again.
                If My.Forms.SaveCopyForm.ShowDialog = DialogResult.OK Then
                    LedgerReports.WriteLog("重新注加密匙")
                    AppInfo.CurrentData.CanUpgrade = False
                    Dim SerialNo As String = "授权卡号：" & CStr(AppInfo.CurrentData.EntNo) & Format(AppInfo.CurrentData.LimitationDate, "yyyy年MM月dd日") & "//"
                    LedgerReports.WriteLog(SerialNo)
                    SerialNo = "授权期限：" & CStr(AppInfo.CurrentData.EntNo) & Format(AppInfo.CurrentData.LimitationDate, "yyyy年MM月dd日") & "//"
                    LedgerReports.WriteLog(SerialNo)
                    My.Forms.LicenseInfoForm.RefreshInfo()
                    数据ToolStripMenuItem.Visible = False
                    LedgerReports.WriteLog("[" & AppInfo.CurrentData.AccountName & "][" & AppInfo.CurrentData.UserName & "] 授权卡号：" & CStr(AppInfo.CurrentData.EntNo) & " 期限：" & CStr(AppInfo.CurrentData.LimitationDate) & "]")
                    LedgerReports.WriteLog("授权卡号：" & CStr(AppInfo.CurrentData.EntNo) & " 期限：" & CStr(AppInfo.CurrentData.LimitationDate) & "。")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A separator added to the menu bar is hidden. The match is on the exact type name, so types
    ''' derived from ToolStripSeparator stay visible.
    ''' </summary>
    Private Sub MenuStrip1_ItemAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemEventArgs) Handles MenuStrip1.ItemAdded
        Dim tp = e.Item.GetType.ToString
        If tp = "System.Windows.Forms.ToolStripSeparator" Then
            e.Item.Visible = False
        End If
    End Sub

#Region "帮助"

    ''' <summary>
    ''' Opens a local documentation page through the shell; any failure, such as no handler for the
    ''' address, is silently ignored.
    ''' </summary>
    Private Sub 帮助ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重叠窗口TToolStripMenuItem.Click, ToolStripButton14.Click
        Try
            Dim ps As New System.Diagnostics.ProcessStartInfo("http://localhost:8080/Docs/JHJZC.shtml")
            ps.WindowStyle = ProcessWindowStyle.Normal
            System.Diagnostics.Process.Start(ps)
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for the user manual page: start through the shell and ignore failures.
    ''' </summary>
    Private Sub 用户手册ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 用户手册ToolStripMenuItem.Click
        Try

            Dim ps As New System.Diagnostics.ProcessStartInfo("http://localhost:8080/JHJ/Manual/MainForm/mainform.html")
            ps.WindowStyle = ProcessWindowStyle.Normal
            System.Diagnostics.Process.Start(ps)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the version page.
    ''' </summary>
    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        Try

            Dim ps As New System.Diagnostics.ProcessStartInfo("http://localhost:8080/JHJ/Manual/MainForm/Version.html")
            ps.WindowStyle = ProcessWindowStyle.Normal
            System.Diagnostics.Process.Start(ps)
        Catch
        End Try
    End Sub

#End Region

#Region "窗体关闭"

    ''' <summary>
    ''' Answering No cancels the close. The startup checks remove this handler before closing, so
    ''' those closes skip the prompt.
    ''' </summary>
    Private Sub 主窗口_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim doit = (MsgBox("你确定退出记账吗？", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, AppInfo.AppTitle) = MsgBoxResult.No)
        If doit Then
            e.Cancel = True
        End If
    End Sub
#End Region
End Class
