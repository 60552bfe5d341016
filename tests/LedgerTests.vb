Imports System.IO
Imports System.Windows.Forms
Imports garlatec

' The ledger core: the open ledger's periods and code structure (AppInfo.ProgramConfig), the
' LedgerReports helpers the forms call, RowPainter's numbering and formatting and the managed INI file.
<Collection("AccountSet")>
Public Class LedgerTests
    Implements IDisposable

    Private ReadOnly _savedData As AppInfo.ProgramConfig = AppInfo.CurrentData
    Private ReadOnly _savedConnection As String = SettingsHelper.GetSettings().accConnectionString
    Private ReadOnly _path As String = Path.Combine(Path.GetTempPath(), "ledgertests-" & Guid.NewGuid().ToString("N") & ".hjz")

    Public Sub New()
        AppInfo.CurrentData = New AppInfo.ProgramConfig()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppInfo.CurrentData = _savedData
        SettingsHelper.GetSettings().accConnectionString = _savedConnection
        If File.Exists(_path) Then File.Delete(_path)
    End Sub

    ' A settings class with two plain properties, as SettingsBase stores them.
    Private NotInheritable Class TestSettings
        Inherits SettingsBase
        Public Property Host As String
        Public Property Secure As Boolean
        Public Overrides Function DBConnectionString() As String
            Return String.Empty
        End Function
    End Class

    <Fact>
    Public Sub PreviousPeriodOfJanuaryIsDecemberOfTheYearBefore()
        AppInfo.CurrentData.CurrentYear = 2024
        AppInfo.CurrentData.CurrentMonth = 1
        Dim p As New AppInfo.PreviousPeriod(2024)
        Assert.Equal(2023, p.Year)
        Assert.Equal(12, p.Month)
    End Sub

    <Fact>
    Public Sub ClosingDateIsCutToTheLastDayOfAShortMonth()
        AppInfo.CurrentData.CurrentYear = 2024
        AppInfo.CurrentData.CurrentMonth = 2
        Assert.Equal(New Date(2024, 2, 29), LedgerReports.GetLimitDate(31))
        Assert.Equal(New Date(2024, 2, 25), LedgerReports.GetLimitDate(25))
    End Sub

    <Fact>
    Public Sub CodeStructureGivesTheJoinedLevelsAndTheChildCodeLength()
        AppInfo.CurrentData.SavedCounts = New AppInfo.CountRecord With {.Year = 3, .Month = 4, .Day = 2, .Hour = 3}
        Assert.Equal("4-2-3-", StringJoiner.JoinRecords())
        ' The child length of a code, as LedgerReports.BuildLedgerTable works it out.
        Dim counts As AppInfo.CountRecord = AppInfo.CurrentData.SavedCounts
        Assert.Equal(6, counts.LengthOfLevel()(counts.LevelOfLength()(Len("1001")) + 1))
        Assert.Equal(9, counts.LengthOfLevel()(counts.LevelOfLength()(Len("100101")) + 1))
        ' Past the last level there is no child length.
        Assert.Equal(0, counts.LengthOfLevel()(counts.LevelOfLength()(Len("100101001")) + 1))
    End Sub

    <Fact>
    Public Sub SearchCodeTakesTheInitialOfEachChineseCharacter()
        Assert.Equal("KMA1", LedgerReports.ToSearchCode("科目A1"))
        Assert.Equal(String.Empty, LedgerReports.ToSearchCode(Nothing))
    End Sub

    <Fact>
    Public Sub ShowChildFormMakesTheFormAnMdiChildInTheGivenState()
        Dim main As New Form With {.IsMdiContainer = True}
        Dim child As New Form()
        Try
            main.Show()
            LedgerReports.ShowChildForm(child, main, FormWindowState.Maximized)
            Assert.Same(main, child.MdiParent)
            Assert.Equal(FormWindowState.Maximized, child.WindowState)
            Assert.Contains(child, main.MdiChildren)
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NextNumberFollowsTheHighestNumberWithThePrefix()
        DataBaseInf.CreateAccountSet(_path)
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _path & ";Persist Security Info=False;"
        Assert.Equal("C2024001", RowPainter.NextNumber("客户编号", "账单", "C2024", "C2024000"))
        LedgerReports.ExecuteNonQuery("INSERT INTO 账单 (客户编号, 客户名称) VALUES ('C2024009', 'Acme')")
        LedgerReports.ExecuteNonQuery("INSERT INTO 账单 (客户编号, 客户名称) VALUES ('D2024050', 'Bolt')")
        Assert.Equal("C2024010", RowPainter.NextNumber("客户编号", "账单", "C2024", "C2024000"))
    End Sub

    <Fact>
    Public Sub GenerateKeyKeepsTheWidthAndGrowsPastIt()
        Assert.Equal("A0110", RowPainter.GenerateKey("A0109"))
        Assert.Equal("A100", RowPainter.GenerateKey("A99"))
        Assert.Equal("B1", RowPainter.GenerateKey("B"))
    End Sub

    ' Two Валюта rows of one account are rolled up once into the first, in a plain month and in January
    ' (whose query reads the December period).
    <Theory>
    <InlineData(5)>
    <InlineData(1)>
    Public Sub LedgerTableRollsUpTheRowsOfAnAccountOnce(ByVal month As Integer)
        DataBaseInf.CreateAccountSet(_path)
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _path & ";Persist Security Info=False;"
        AppInfo.CurrentData.CurrentYear = 2024
        AppInfo.CurrentData.CurrentMonth = month
        Dim p As New AppInfo.PreviousPeriod(2024)
        For Each column As String In {"ОстДт", "ОстКт", "ОбДт", "ОбКт", "ОборотВалДт", "ОборотВалКт", "ОстИтог"}
            LedgerReports.ExecuteNonQuery("ALTER TABLE Валюта ADD COLUMN " & column & " CURRENCY")
        Next
        For Each column As String In {"ПризнакОтроженияДт", "ПризнакОтроженияКт", "ПризнакОтроженияИтог"}
            LedgerReports.ExecuteNonQuery("ALTER TABLE Валюта ADD COLUMN " & column & " VARCHAR(1)")
        Next
        For Each amounts As String In {"100, 0, 40, 10", "30, 20, 5, 0"}
            LedgerReports.ExecuteNonQuery("INSERT INTO Валюта (НомерДока, ГодУчёта, МесяцУчёта, КодПодразделения, Счет, ОстДт, ОстКт, ОбДт, ОбКт) VALUES (" & p.Month & ", 2024, " & month & ", 2024, '50', " & amounts & ")")
        Next
        Dim first As DataRow = LedgerReports.BuildLedgerTable(2024, month, 2024, True).Rows(0)
        Assert.Equal({130D, 20D, 45D, 10D, 55D}, {first("ОстДт"), first("ОстКт"), first("ОбДт"), first("ОбКт"), first("ОстИтог")}.Select(Function(v) CDec(v)).ToArray())
        Assert.Equal("d", first("ПризнакОтроженияИтог"))
    End Sub

    ' Rows copied from a spreadsheet end in CR LF; a read-only cell is counted and reported once.
    <Fact>
    Public Sub PasteWritesTheCopiedRowsAndReportsReadOnlyCellsOnce()
        Dim grid As New DataGridView With {.AllowUserToAddRows = False}
        Dim form As New Form
        form.Controls.Add(grid)
        grid.Columns.Add("locked", "locked")
        grid.Columns.Add("text", "text")
        grid.Columns(0).ReadOnly = True
        grid.Columns(1).ValueType = GetType(String)
        grid.Rows.Add("x", "x")
        grid.Rows.Add("x", "x")
        Try
            form.Show()
            grid.CurrentCell = grid(0, 0)
            Clipboard.SetText("a" & vbTab & "b" & vbCrLf & "c" & vbTab & "d" & vbCrLf)
            Dim messages As List(Of String) = Answering(Sub() LedgerReports.PasteClipboardIfChanged(grid))
            Assert.Equal({"b", "d"}, {grid(1, 0).Value, grid(1, 1).Value})
            Assert.Single(messages)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CapitalAmountWritesZerosAndWholeAmounts()
        Assert.Equal("壹佰贰拾叁元肆角伍分", RowPainter.ToChineseCapitalAmount("123.45"))
        Assert.Equal("壹元零伍分", RowPainter.ToChineseCapitalAmount("1.05"))
        Assert.Equal("壹万元整", RowPainter.ToChineseCapitalAmount("10000"))
        Assert.Equal(ResourceStrings.ect(2145773093), RowPainter.ToChineseCapitalAmount("abc"))
    End Sub

    <Fact>
    Public Sub SettingsAreSavedToTheIniFileAndLoadedBack()
        File.WriteAllText(_path, "[Other]" & vbCrLf & "Host=kept" & vbCrLf & "[InEx]" & vbCrLf & "Gone=1" & vbCrLf)
        Dim saved As New TestSettings With {.Host = "db.local", .Secure = True}
        Assert.True(saved.SaveData(_path))

        Dim loaded As New TestSettings()
        Assert.True(loaded.LoadSettings(_path))
        Assert.Equal("db.local", loaded.Host)
        Assert.True(loaded.Secure)
        Dim ini As New IniFile(_path)
        Assert.Equal("-", ini.ReadValue("InEx", "Gone", "-"))
        Assert.Equal("kept", ini.ReadValue("Other", "Host", "-"))
    End Sub

    <Fact>
    Public Sub ServerInfoLoadsItsHostPathAndQueryFromTheIniFile()
        File.WriteAllText(_path, "[InEx]" & vbCrLf & "Host=db.local" & vbCrLf & "Path=/books" & vbCrLf & "Query=readonly" & vbCrLf)
        Dim info As New ServerInfo()
        Assert.True(info.LoadSettings(_path))
        Dim text As String = info.DBConnectionString()
        Assert.Contains("db.local", text)
        Assert.Contains("/books", text)
        Assert.Contains("readonly", text)
    End Sub

    <Fact>
    Public Sub SettingsAreNotWrittenWithoutTheFile()
        Assert.False(New TestSettings With {.Host = "x"}.SaveData(_path))
        Assert.False(File.Exists(_path))
    End Sub

    <Fact>
    Public Sub WriteLogAppendsATimeStampedLine()
        Dim before As Integer = If(File.Exists(LedgerReports.LogFilePath()), File.ReadAllLines(LedgerReports.LogFilePath()).Length, 0)
        LedgerReports.WriteLog("ledger test line")
        Dim lines() As String = File.ReadAllLines(LedgerReports.LogFilePath())
        Assert.Equal(before + 1, lines.Length)
        Assert.EndsWith(" ledger test line", lines(lines.Length - 1))
    End Sub

End Class
