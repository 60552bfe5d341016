Imports System.IO
Imports System.IO.Compression
Imports garlatec

' The data paths the program rests on, through its own callers, on an account set made by
' DataBaseInf.CreateAccountSet in a temporary file and opened as the program opens it.
Public Class DataTests
    Inherits AccountSetTest

    <Fact>
    Public Sub QueryTableFillsTheRowsTheSqlSelects()
        LedgerReports.ExecuteNonQuery("INSERT INTO 账单 (客户编号, 客户名称) VALUES ('C1', 'Acme')")
        LedgerReports.ExecuteNonQuery("INSERT INTO 账单 (客户编号, 客户名称) VALUES ('C2', 'Bolt')")

        Dim t As DataTable = LedgerReports.QueryTable("select top 1 * from 账单 where 客户编号<>'' order by 客户编号 desc")

        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("Bolt", t.Rows(0)("客户名称"))
    End Sub

    <Fact>
    Public Sub TopLimitsEachPartOfAUnion()
        For i As Integer = 1 To 2
            LedgerReports.ExecuteNonQuery("INSERT INTO 账套数据 (账套ID) VALUES (5)")
            LedgerReports.ExecuteNonQuery("INSERT INTO 科目表 (帐套ID) VALUES (5)")
        Next

        ' The in-use check MainForm6 runs for an account set's ID.
        Dim t As DataTable = LedgerReports.QueryTable("select top 1 [账套数据].[账套ID] from [账套数据] where [账套数据].[账套ID] = 5" & vbCrLf & " union all " & "select top 1 [科目表].[帐套ID] from [科目表] where [科目表].[帐套ID] = 5" & vbCrLf)

        Assert.Equal(2, t.Rows.Count)
    End Sub

    <Fact>
    Public Sub AccessDateFunctionsAndDeleteStarRunOnTheAccountSet()
        LedgerReports.ExecuteNonQuery("INSERT INTO 金额表 (period, periodYear, codedate) VALUES (2, 2024, #2/29/2024#)")
        LedgerReports.ExecuteNonQuery("INSERT INTO 金额表 (period, periodYear, codedate) VALUES (3, 2024, #3/1/2024#)")

        Assert.Equal(1L, CLng(LedgerReports.ExecuteScalar("SELECT count(*) FROM 金额表 WHERE year(codedate)*100+month(codedate) >= 202403")))
        Assert.Equal(1L, LedgerReports.ExecuteNonQuery("DELETE * FROM 金额表 where period = 2 and periodYear = 2024"))
        Assert.Equal(3, CInt(LedgerReports.ExecuteScalar("SELECT period FROM 金额表")))
    End Sub

    <Fact>
    Public Sub UpdateDataSetWritesChangesThroughTheCommandBuilder()
        LedgerReports.ExecuteNonQuery("INSERT INTO 单位 (Description, Ratio) VALUES ('box', 12)")
        Dim ds As DataSet = LedgerReports.QueryDataSet("SELECT * FROM 单位", "单位")
        ds.Tables(0).Rows(0)("Ratio") = 24
        ds.Tables(0).Rows.Add(Nothing, "pack", 0, False, 6)

        Assert.Equal(2L, LedgerReports.UpdateDataSet(ds, "SELECT * FROM 单位"))

        Dim t As DataTable = LedgerReports.QueryTable("SELECT Description, Ratio FROM 单位 ORDER BY ID")
        Assert.Equal(24.0, CDbl(t.Rows(0)("Ratio")))
        Assert.Equal("pack", t.Rows(1)("Description"))
    End Sub

    <Fact>
    Public Sub AdapterInsertSendsItsValuesAsParameters()
        Dim adapter As New AccountTableAdapter10()
        adapter.Insert(7, Nothing, "螺丝", "A01", Nothing, Nothing, "个", Nothing, 3.5, 1.25D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "O'Neil", Nothing, Nothing, New Date(2024, 3, 31))

        Dim t As DataTable = LedgerReports.QueryTable("SELECT * FROM 收费记录 WHERE 修改时间 = #3/31/2024#")

        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("O'Neil", t.Rows(0)("摘要"))
        Assert.Equal(1.25D, CDec(t.Rows(0)("单价")))
        Assert.True(IsDBNull(t.Rows(0)("拼音码")))
    End Sub

    <Fact>
    Public Sub SchemaProviderListsTheViewsOfTheAccountSet()
        LedgerReports.ExecuteNonQuery("CREATE VIEW 客户 AS SELECT 客户名称 FROM 账单")
        Dim provider As New AccessSchemaProvider()
        provider.Open()
        Try
            Dim views As DataTable = provider.GetViews()
            Assert.Equal({"客户"}, views.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TABLE_NAME"))).ToArray())
        Finally
            provider.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WorkbookSheetReadsAsATable()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "datatests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            WriteWorkbook(Path.Combine(folder, "abc.excel"), " abc存", {({"单据号", "代码"}), ({"D1", "x"}), ({"D2", "y"})})
            ' The connection string ImportForm builds for the ACE provider, Data Source naming the folder.
            SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & folder & ";Extended Properties=""Excel 12.0 Xml; HDR=YES;IMEX=1"""

            Dim t As DataTable = LedgerReports.QueryTable("SELECT * FROM [ abc存] WHERE [ abc存].[代码] = 'y'")

            Assert.Equal(1, t.Rows.Count)
            Assert.Equal("D2", t.Rows(0)("单据号"))
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub AMissingAccountSetIsNotOpenedAsAnEmptyOne()
        File.Delete(_path)

        Assert.ThrowsAny(Of IOException)(Sub() LedgerReports.ExecuteNonQuery("DELETE FROM 账单"))
        Assert.False(File.Exists(_path))
    End Sub

    ' A one-sheet .xlsx with inline strings.
    Private Shared Sub WriteWorkbook(ByVal file As String, ByVal sheet As String, ByVal rows As String()())
        Const main As String = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Const rel As String = "http://schemas.openxmlformats.org/package/2006/relationships"
        Const docRel As String = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        Using zip As New ZipArchive(New FileStream(file, FileMode.Create), ZipArchiveMode.Create)
            Dim put = Sub(name As String, xml As String)
                          Using w As New StreamWriter(zip.CreateEntry(name).Open())
                              w.Write(xml)
                          End Using
                      End Sub
            put("[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>")
            put("_rels/.rels", "<Relationships xmlns=""" & rel & """><Relationship Id=""r1"" Type=""" & docRel & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>")
            put("xl/workbook.xml", "<workbook xmlns=""" & main & """ xmlns:r=""" & docRel & """><sheets><sheet name=""" & sheet & """ sheetId=""1"" r:id=""r1""/></sheets></workbook>")
            put("xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & rel & """><Relationship Id=""r1"" Type=""" & docRel & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>")
            put("xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & main & """><sheetData>" &
                String.Concat(rows.Select(Function(r) "<row>" & String.Concat(r.Select(Function(v) "<c t=""inlineStr""><is><t>" & v & "</t></is></c>")) & "</row>")) &
                "</sheetData></worksheet>")
        End Using
    End Sub

End Class
