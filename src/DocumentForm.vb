''' <summary>
''' Opens an account set: the path box names the file (a missing one is created on request),
''' Open points the connection string and the current data path at it, loads the set's period, name and user, and shows the ledger's first screen (MainForm4) in the main window.
''' MainForm7 shows this form at start; a path given on the command line sets the mode label to
''' "自动打开", and MainForm7 then presses Open itself.
''' </summary>
Public NotInheritable Class DocumentForm

    Private Sub FilePathTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilePathTextBox.TextChanged
        ModeLabel.Text = If(IO.File.Exists(FilePathTextBox.Text.Trim()), "自动打开", "手动打开")
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            FilePathTextBox.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub RecentFiles_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        If e.RowIndex >= 0 Then
            FilePathTextBox.Text = CStr(RecentFiles.HistoryGrid.Rows(e.RowIndex).Cells(2).Value)
        End If
    End Sub

    Private Sub DocumentForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        AddHandler RecentFiles.HistoryGrid.CellDoubleClick, AddressOf RecentFiles_CellDoubleClick
    End Sub

    Private Sub OpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton.Click
        Dim path As String = FilePathTextBox.Text.Trim()
        If path.Length > 0 AndAlso Not IO.File.Exists(path) AndAlso
            MsgBox("帐套文件不存在，是否新建？" & vbCrLf & path, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, AppInfo.AppTitle) = MsgBoxResult.Yes Then
            DataBaseInf.CreateAccountSet(path)
        End If
        Dim problem As String = OpenAccountSet(path)
        If problem IsNot Nothing Then
            MsgBox(problem, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            FilePathTextBox.Focus()
            Return
        End If
        ' The main window hides the voucher menu while no account set is open (打开帐套); an open one shows it.
        Dim main As MainForm7 = If(TryCast(Me.Owner, MainForm7), My.Forms.MainForm7)
        main.保存ToolStripMenuItem.Visible = True
        Dim ledger As MainForm4 = My.Forms.MainForm4
        ledger.MdiParent = main
        ledger.WindowState = FormWindowState.Maximized
        ledger.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Points the program at the account-set file. Returns Nothing when it is open, else the
    ''' reason it is not (empty path, missing file).
    ''' </summary>
    Friend Function OpenAccountSet(ByVal path As String) As String
        If String.IsNullOrEmpty(path) Then Return "请输入或选择帐套文件。"
        If Not IO.File.Exists(path) Then Return "帐套文件不存在：" & path
        path = IO.Path.GetFullPath(path)
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Persist Security Info=False;"
        If AppInfo.CurrentData Is Nothing Then AppInfo.CurrentData = New AppInfo.ProgramConfig()
        AppInfo.CurrentData.Patch = path
        LoadLedgerState()
        If SettingsHelper.GetSettings().UsedAccFile Is Nothing Then
            SettingsHelper.GetSettings().UsedAccFile = New System.Collections.Specialized.StringCollection()
        End If
        ' Recent files are kept as "name,path", the form RecentFilesControl reads.
        Dim entry As String = IO.Path.GetFileNameWithoutExtension(path) & "," & path
        SettingsHelper.GetSettings().UsedAccFile.Remove(entry)
        SettingsHelper.GetSettings().UsedAccFile.Add(entry)
        SettingsHelper.GetSettings().Save()
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the open set's own facts (its row of table 31, as SetupWizardForm writes it; the last one written
    ''' counts) into the current data, the current period starting at the start period, and signs in the set's
    ''' administrator (the UsysUser row "Administrator"), who holds the import right.
    ''' </summary>
    Private Sub LoadLedgerState()
        Dim data As New TempAccDataSet()
        Dim information As New DataTableAdapter()
        information.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        information.Fill(data.GetTable31())
        Dim users As New AccountTableAdapter11()
        users.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        users.Fill20(data.GetTable33())
        With AppInfo.CurrentData
            If data.GetTable31().Rows.Count > 0 Then
                Dim row As DataRow = data.GetTable31().Rows(data.GetTable31().Rows.Count - 1)
                .CompanyName = row("wrp").ToString()
                .Code = row("old").ToString()
                .StartYear = CInt(row("biy"))
                .StartMonth = CInt(row("bhr"))
                .CurrentYear = .StartYear
                .CurrentMonth = .StartMonth
            End If
            For Each user As DataRow In data.GetTable33().Select("columnName = 'Administrator'")
                .UserId = user("columnID")
                .UserName = CStr(user("columnName"))
                .CanImport = True
            Next
        End With
    End Sub
End Class
