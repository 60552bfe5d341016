Imports System.IO
Imports System.Reflection
Imports System.Text
Imports garlatec
Imports Microsoft.Reporting.WinForms

<Collection("AccountSet")>
Public Class ReportTests

    Private Shared Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "reports-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' The export run's settings as ReportForm3 fills them: organization, year, first and last month.
    Private Shared Function RunSettings() As ResourceInstaller
        Dim settings As New ResourceInstaller
        settings.SettingsVersion("公司甲")
        settings.SequenceNumber = 2024
        settings.Generation = 1
        settings.Attempts = 3
        Return settings
    End Function

    ' Runs a sheet writer the way ReportForm3 does: file name and folder, OpenOutput(Nothing), the
    ' writer's own entry, CloseStream. Returns the file's text.
    Private Shared Function WriteSheet(ByVal writer As ReportGenerator, ByVal run As Action) As String
        Dim folder As String = NewFolder()
        writer.SetFileName("sheet.htm")
        writer.SetDirectory(folder)
        writer.OpenOutput(Nothing)
        run()
        writer.CloseStream()
        Return File.ReadAllText(Path.Combine(folder, "sheet.htm"), Encoding.Default)
    End Function

    Private Shared Function Table(ByVal ParamArray ids As Integer()) As DataTable
        Dim t As New DataTable
        For Each id As Integer In ids
            t.Columns.Add(ResourceStrings.ect(id), GetType(String))
        Next
        Return t
    End Function

    ' Runs action on a fresh account set while a timer closes each modal window (message boxes too).
    ' Returns the class names of the modal windows that opened, and the message texts.
    Private Shared Function OnAccountSet(ByVal action As Action) As List(Of String)
        Dim book As String = Path.Combine(Path.GetTempPath(), "reports-" & Guid.NewGuid().ToString("N") & ".hjz")
        Dim savedConnection As String = SettingsHelper.GetSettings().accConnectionString
        Dim savedData As AppInfo.ProgramConfig = AppInfo.CurrentData
        DataBaseInf.CreateAccountSet(book)
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & book & ";Persist Security Info=False;"
        AppInfo.CurrentData = New AppInfo.ProgramConfig()
        Try
            Return Answering(action)
        Finally
            SettingsHelper.GetSettings().accConnectionString = savedConnection
            AppInfo.CurrentData = savedData
            File.Delete(book)
        End Try
    End Function

    ' Each report window opens from its caller: the home panel's menu buttons, and the settings button of
    ' the cash/bank window for the Excel export.
    <Theory>
    <InlineData("NavigationPanel2", "HelpMenuButton_Click", "ReportForm")>
    <InlineData("NavigationPanel2", "SupportMenuButton_Click", "ItemReportForm")>
    <InlineData("NavigationPanel2", "UpdatesMenuButton_Click", "ReportExportForm")>
    <InlineData("ItemReportForm", "SettingsButton_Click", "ReportForm3")>
    Public Sub ReportWindowOpensFromItsCaller(ByVal caller As String, ByVal handler As String, ByVal window As String)
        Dim opened As List(Of String) = OnAccountSet(
            Sub()
                Dim source As Object = Activator.CreateInstance(GetType(ReportForm).Assembly.GetType("garlatec." & caller))
                source.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(source, New Object() {Nothing, Nothing})
            End Sub)
        Assert.Contains(window, opened)
    End Sub

    ' ItemReportForm (現金銀行): the refresh button rebuilds the list as LoadItems does, with the 己出 column that the
    ' note column is bound to.
    <Fact>
    Public Sub ItemReportRefreshKeepsTheNoteColumn()
        Dim columns As String() = Nothing
        OnAccountSet(Sub()
                         Using form As New ItemReportForm()
                             form.ReportYear = 2020 : form.ReportMonth = 1 : form.WarehouseId = 1
                             form.IsDetailed = True
                             form.ShowAllRows = True
                             form.RefreshButton.PerformClick()
                             columns = CType(form.ItemBindings.DataSource, DataView).Table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
                         End Using
                     End Sub)
        Assert.Contains("己出", columns)
    End Sub

    ' ItemReportForm (現金銀行): a search that starts with a letter takes the search code of the typed text.
    <Fact>
    Public Sub ItemReportSearchTakesALetter()
        Dim failure As Exception = Nothing
        OnAccountSet(Sub()
                         Using form As New ItemReportForm()
                             form.ReportYear = 2020 : form.ReportMonth = 1 : form.WarehouseId = 1
                             form.IsDetailed = True
                             form.ShowAllRows = True
                             form.LoadItems()
                             failure = Record.Exception(Sub() form.SearchTextBox.Text = "a")
                         End Using
                     End Sub)
        Assert.Null(failure)
    End Sub

    ' ReportForm6 (销售流水账单): a search text that makes no filter expression yet, a digit and a quote, is let be
    ' while typing goes on. The grid is bound to a DataView as RefreshReport binds it.
    <Fact>
    Public Sub SalesJournalSearchLetsAnUnfinishedFilterBe()
        Dim failure As Exception = Nothing
        OnAccountSet(Sub()
                         Using form As New ReportForm6()
                             form.reportGrid.DataSource = New DataTable().DefaultView
                             failure = Record.Exception(Sub() form.searchTextBox.Text = "1'")
                         End Using
                     End Sub)
        Assert.Null(failure)
    End Sub

    <Fact>
    Public Sub ItemReportWritesEachItemRowWithTwoDecimals()
        Dim items As New DataTable
        For Each name As String In {"款号", "编号", "货名", "单位"}
            items.Columns.Add(name, GetType(String))
        Next
        For Each name As String In {"数量", "单价", "折扣", "实价", "金额", "成本"}
            items.Columns.Add(name, GetType(Decimal))
        Next
        items.Rows.Add("K-01", "B7", "球杆", "支", 12.5D, 3D, 0D, 3D, 37.5D, 2D)
        Dim writer As New ReportWriter4
        Dim html As String = WriteSheet(writer, Sub() writer.Generate(items, "客户甲", RunSettings(), 0, 0, 0))
        Assert.Contains("客户甲", html)
        Assert.Contains(">K-01</span>", html)
        Assert.Contains(">球杆<", html)
        Assert.Contains(">" & String.Format("{0:0.00}", 12.5D) & "<", html)
        Assert.Contains("2024-1-3", html)
        Assert.EndsWith("</html>", html.TrimEnd())
    End Sub

    ' A firm or item name with "&" or "<" is written escaped; other text, Chinese too, as it is.
    <Fact>
    Public Sub ItemReportEscapesMarkupCharactersInNames()
        Dim items As New DataTable
        For Each name As String In {"款号", "编号", "货名", "单位", "数量", "单价", "折扣", "实价", "金额", "成本"}
            items.Columns.Add(name)
        Next
        items.Rows.Add("K-01", "B7", "球杆<加长>", "支", 1, 1, 0, 1, 1, 1)
        Dim writer As New ReportWriter4
        Dim html As String = WriteSheet(writer, Sub() writer.Generate(items, "张&李商行", RunSettings(), 0, 0, 0))
        Assert.Contains("张&amp;李商行", html)
        Assert.Contains(">球杆&lt;加长&gt;<", html)
    End Sub

    ' A report written over an earlier, longer file of the same name leaves none of the old text behind.
    <Fact>
    Public Sub SheetReplacesAnEarlierLongerFile()
        Dim folder As String = NewFolder()
        File.WriteAllText(Path.Combine(folder, "sheet.htm"), New String("x"c, 100000))
        Dim writer As New ReportWriter4
        writer.SetFileName("sheet.htm")
        writer.SetDirectory(folder)
        writer.OpenOutput(Nothing)
        writer.Generate(Nothing, "客户甲", RunSettings(), 0, 0, 0)
        writer.CloseStream()
        Assert.EndsWith("</html>", File.ReadAllText(Path.Combine(folder, "sheet.htm"), Encoding.Default).TrimEnd())
    End Sub

    <Fact>
    Public Sub StoreSheetListsEveryStoreAndPlace()
        Dim stores As New DataTable
        stores.Columns.Add("领料仓库名称", GetType(String))
        stores.Columns.Add("领料仓位", GetType(String))
        stores.Rows.Add("一号库", "A-3")
        stores.Rows.Add("二号库", "B-9")
        Dim writer As New ReportWriter5
        Dim html As String = WriteSheet(writer, Sub() writer.Configure(stores, RunSettings(), 0, 2024, 3, 0, 0))
        Assert.Contains("<TITLE>公司甲</TITLE>", html)
        Assert.Contains("<TD><B>A-3</B></TD>", html)
        Assert.Contains("<TD><B>B-9</B></TD>", html)
    End Sub

    <Fact>
    Public Sub TableReportWritesOneBlockPerRecord()
        Dim records As DataTable = Table(2145774702, 2145774178, 2145673571, 2145673564, 2145673550, 2145673596, 2145702684, 2145702670, 2145688002, 2145694176)
        records.Rows.Add("现金", "1001")
        records.Rows.Add("银行存款", "1002")
        Dim writer As New TableReport
        Dim page As String = WriteSheet(writer, Sub() writer.ExportWithOptions(records, RunSettings(), 0, 0, 0))
        Assert.Contains("现金", page)
        Assert.Contains("银行存款", page)
        ' One opening line per record.
        Dim opening As String = ResourceStrings.ect(2145821082)
        Assert.Equal(2, page.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None).Count(Function(l) l = opening))
    End Sub

    <Fact>
    Public Sub DataSetPageListsAccountsAndLeavesOutKeySectionsWithoutTheFlag()
        Dim data As New DataSet
        Dim accounts As DataTable = Table(2145870942)
        accounts.TableName = ResourceStrings.ect(2145883023)
        accounts.Rows.Add("资产类")
        Dim keys As DataTable = Table(2145871406)
        keys.TableName = ResourceStrings.ect(2145825323)
        keys.Rows.Add("仅在标志下出现")
        data.Tables.Add(accounts)
        data.Tables.Add(keys)
        Dim writer As New DataSetReportWriter
        Dim page As String = WriteSheet(writer, Sub() writer.Generate(data, RunSettings(), False))
        Assert.Contains("资产类", page)
        Assert.DoesNotContain("仅在标志下出现", page)
    End Sub

    <Fact>
    Public Sub AccountRowSheetWritesEachTransactionWithItsTypeAndLength()
        Dim account As DataTable = Table(2145774390, 2145818015, 2145818019)
        account.Rows.Add("人民币", "应收账款", "备注")
        Dim lines As DataTable = Table(2145819508, 2145813948, 2145813983, 2145818773, 2145813655)
        lines.Rows.Add("L-1", "20", "Text", "other", DBNull.Value)
        Dim writer As New ReportWriter6
        Dim page As String = WriteSheet(writer, Sub() writer.Initialize(account.Rows(0), lines, RunSettings(), 0, 0, 0))
        Assert.Contains("应收账款", page)
        Assert.Contains("L-1", page)
        Assert.Contains("Text" & ResourceStrings.ect(2145667047) & "20" & ResourceStrings.ect(2145766860), page)
    End Sub

    ' An account without notes still gets its whole sheet.
    <Fact>
    Public Sub AccountRowSheetWritesAnAccountWithoutNotes()
        Dim account As DataTable = Table(2145774390, 2145818015, 2145818019)
        account.Rows.Add("人民币", "应收账款", DBNull.Value)
        Dim lines As DataTable = Table(2145819508, 2145813948, 2145813983, 2145818773, 2145813655)
        Dim writer As New ReportWriter6
        Dim page As String = WriteSheet(writer, Sub() writer.Initialize(account.Rows(0), lines, RunSettings(), 0, 0, 0))
        Assert.Contains("应收账款", page)
    End Sub

    <Fact>
    Public Sub JobSourceListNamesEachSheetFile()
        Dim folder As String = NewFolder()
        Dim writer As New ReportWriter3(folder, Path.Combine(folder, "source.htm"), "viewer", RunSettings())
        writer.OpenXmlWriter()
        writer.WriteXmlRootStart()
        writer.WriteSourceEntry("总账$明细", Path.Combine(folder, "sheet.htm"), 11)
        writer.EndXmlElement()
        writer.CloseXmlWriter()
        writer.WriteEmptyReport()
        Dim files As String() = Directory.GetFiles(folder)
        Assert.Equal(2, files.Length)
        Dim list As String = files.Select(Function(f) File.ReadAllText(f, Encoding.Default)).First(Function(t) t.Contains("sheet.htm"))
        Assert.Contains("总账.明细", list)
        Assert.Contains("""11""", list)
    End Sub

    ' A viewer that fails to start is reported in a message, and the job goes on.
    <Fact>
    Public Sub JobReportsAViewerThatFailsToStart()
        Dim folder As String = NewFolder()
        Dim writer As New ReportWriter3(folder, Path.Combine(folder, "source.htm"), Path.Combine(folder, "viewer.exe"), RunSettings())
        Assert.Single(Answering(Sub() writer.RunViewerProcess()))
    End Sub

    <Fact>
    Public Sub GridReportExportWritesThePdfNamedAfterTheCaptionAndAddsThePrintButton()
        Dim folder As String = NewFolder()
        Dim previous As String = Environment.CurrentDirectory
        Dim rows As New DataTable
        rows.Columns.Add("名称", GetType(String))
        rows.Rows.Add("甲")
        Dim grid As New DataGridView With {.DataSource = rows}
        Dim host As New ReportForm4
        Dim viewer As ReportViewer = host.ReportViewer1
        Dim parameters As New ReportParameterCollection
        parameters.Add(New ReportParameter("Caption", "月报", False))
        Try
            Environment.CurrentDirectory = folder
            LedgerReports.ConfigureReportViewer(grid, viewer, "Reports/月报.rdlc", New BindingSource With {.DataSource = rows}, "DataSet1", parameters, True, True, LedgerReports.ReportSource.Url, False)
            Environment.CurrentDirectory = previous
            Assert.True(File.Exists(Path.Combine(folder, "月报.pdf")))
            Assert.Equal("Reports/月报.rdlc", viewer.LocalReport.ReportPath)
            Assert.Equal("DataSet1", viewer.LocalReport.DataSources.Single().Name)
            Assert.Equal("月报", viewer.LocalReport.DisplayName)
            ' The viewer's toolbar gets the added "print now" button.
            Dim toolbar As ToolStrip = CType(viewer.Controls(0).Controls(0).Controls(2).Controls(1).Controls(0), ToolStrip)
            Assert.Equal("立即打印", toolbar.Items(toolbar.Items.Count - 1).Text)
        Finally
            Environment.CurrentDirectory = previous
            host.Dispose()
        End Try
    End Sub

    ' The print button added to the preview's toolbar clicks the viewer's own print button and leaves the
    ' preview open, both in a report from a file and in one built for a grid.
    <Fact>
    Public Sub AddedPrintButtonPrintsAndKeepsThePreview()
        Dim template As String = Path.Combine(NewFolder(), "page.rdlc")
        File.WriteAllText(template, "<Report xmlns=""http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition""><ReportSections><ReportSection><Body /><Page /></ReportSection></ReportSections></Report>")
        Dim parameters As New ReportParameterCollection
        parameters.Add(New ReportParameter("Caption", "月报", False))
        Dim shows As Action(Of ReportViewer)() = {
            Sub(v) OnAccountSet(Sub() LedgerReports.ShowReport(v, LedgerReports.ReportSource.physical, template, "SELECT 1", "DataSet1", New ReportParameter() {}, "page", True, False, New AppInfo.DisplayOptions)),
            Sub(v) LedgerReports.ConfigureReportViewer(New DataGridView, v, "Reports/月报.rdlc", New BindingSource, "DataSet1", parameters, True, False, LedgerReports.ReportSource.Url, False)}
        For Each show As Action(Of ReportViewer) In shows
            Dim host As New ReportForm4
            Try
                show(host.ReportViewer1)
                Dim toolbar As ToolStrip = CType(host.ReportViewer1.Controls(0).Controls(0).Controls(2).Controls(1).Controls(0), ToolStrip)
                Dim printed As Integer = 0
                AddHandler toolbar.Items(12).Click, Sub() printed += 1
                toolbar.Items(toolbar.Items.Count - 1).PerformClick()
                Assert.False(host.IsDisposed)
                Assert.Equal(1, printed)
            Finally
                host.Dispose()
            End Try
        Next
    End Sub

    ' A report file shown from disk keeps its own page size and gets the display's margins as elements.
    <Fact>
    Public Sub ReportFileKeepsItsPageSizeAndGetsTheMargins()
        Dim template As String = Path.Combine(NewFolder(), "page.rdlc")
        File.WriteAllText(template, "<Report xmlns=""http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition""><ReportSections><ReportSection><Body /><Width>6in</Width><Page><PageHeight>11in</PageHeight><LeftMargin>1in</LeftMargin></Page></ReportSection></ReportSections></Report>")
        Dim host As New ReportForm4
        Try
            Assert.Empty(OnAccountSet(Sub() LedgerReports.ShowReport(host.ReportViewer1, LedgerReports.ReportSource.physical, template, "SELECT 1", "DataSet1", New ReportParameter() {}, "page", False, False, New AppInfo.DisplayOptions)))
            Dim definition As New System.Xml.XmlDocument
            definition.LoadXml(host.ReportViewer1.LocalReport.Definition)
            Dim page As System.Xml.XmlNode = definition.GetElementsByTagName("Page")(0)
            Assert.Equal("11in", page("PageHeight").InnerText)
            Assert.Equal("0.24in", page("LeftMargin").InnerText)
            Assert.Equal(1, definition.GetElementsByTagName("LeftMargin").Count)
        Finally
            host.Dispose()
        End Try
    End Sub

    ' With the legend on, the title goes into the page header and the page keeps the margins just set; the
    ' body's width goes to the section's Width and to the Width of the footer's Textbox57.
    <Fact>
    Public Sub DisplaySettingsPutTheTitleInThePageHeaderAndKeepTheMargins()
        Dim item As String = "<Textbox><Top /><Paragraphs><A /><B /><C><Value /></C></Paragraphs></Textbox>"
        Dim template As New System.Xml.XmlDocument
        template.LoadXml("<Report xmlns=""http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition""><ReportSections><ReportSection><Body><ReportItems>" & String.Concat(Enumerable.Repeat(item, 9)) & "</ReportItems></Body><Width />" &
                         "<Page><LeftMargin /><RightMargin /><TopMargin /><BottomMargin /><PageWidth /><PageHeight /><PageHeader><ReportItems><Textbox><Value /></Textbox></ReportItems></PageHeader>" &
                         "<PageFooter><ReportItems><Textbox Name=""Textbox57""><Value>=Globals!PageNumber</Value><Width /></Textbox></ReportItems></PageFooter></Page></ReportSection></ReportSections></Report>")
        Dim result As System.Xml.XmlDocument = LedgerReports.UpdateReportSettings(template, New AppInfo.DisplayOptions With {.ScaleX = 2, .ShowLegend = True, .Title = "月报"})
        Dim page As System.Xml.XmlNode = result.GetElementsByTagName("Page")(0)
        Assert.Equal("2%", page("LeftMargin").InnerText)
        Assert.Equal("月报", page("PageHeader")("ReportItems")("Textbox")("Value").InnerText)
        Dim width As String = CStr(6.1407) & "%"
        Assert.Equal(width, page.ParentNode("Width").InnerText)
        Dim footer As System.Xml.XmlNode = page("PageFooter")("ReportItems")("Textbox")
        Assert.Equal("=Globals!PageNumber", footer("Value").InnerText)
        Assert.Equal(width, footer("Width").InnerText)
    End Sub

    ' ReportForm3, one workbook: a run that fails after the workbook file was opened (here once the period,
    ' already loaded, is set) leaves the file free again; the file was started anew, without an earlier
    ' workbook's bytes.
    <Fact>
    Public Sub SingleWorkbookExportReleasesTheFileWhenTheRunFails()
        Dim folder As String = NewFolder()
        Dim saved As Integer() = {BalanceCache.FiscalYear, BalanceCache.FiscalPeriod, BalanceCache.ScenarioId}
        Try
            OnAccountSet(
                Sub()
                    AppInfo.CurrentData.Patch = Path.Combine(folder, "set.hjz")
                    AppInfo.CurrentData.CompanyName = "公司甲"
                    BalanceCache.FiscalYear = Today.Year
                    BalanceCache.FiscalPeriod = Today.Month
                    BalanceCache.ScenarioId = Today.Month
                    Dim workbook As String = Path.Combine(folder, "公司甲" & Today.Year & ".xls")
                    File.WriteAllText(workbook, New String("x"c, 100000))
                    Using form As New ReportForm3()
                        form.Show()
                        form.ModeCombo.SelectedIndex = 1
                        form.RunButton.PerformClick()
                        Assert.Contains("导出excel出错", form.LogBox.Text)
                        File.Open(workbook, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Dispose()
                        Assert.DoesNotContain("x", File.ReadAllText(workbook))
                    End Using
                End Sub)
        Finally
            BalanceCache.FiscalYear = saved(0)
            BalanceCache.FiscalPeriod = saved(1)
            BalanceCache.ScenarioId = saved(2)
        End Try
    End Sub

End Class
