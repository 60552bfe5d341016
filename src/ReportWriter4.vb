''' <summary>
''' Writes one report as Word-flavoured HTML (Mso classes, Office and VML namespaces) to the
''' inherited _outputStream. The report has a version line, a title, the customer name, an
''' identifier line, a nine-column item table, the base class's WriteHeader output and a department
''' footer. The Generate overload with parameters stores the customer name, item table, three
''' counters and connection, then calls the parameterless Generate. That Generate reads back only
''' the customer name, the item table and the connection. The other tables are held through their
''' accessor pairs.
''' </summary>
Public NotInheritable Class ReportWriter4
    Inherits ReportGenerator
    Private _customerName As String
    Private _headerRow As DataRow
    ''' <summary>
    ''' Each row must carry the columns 款号, 编号, 货名, 数量, 单价, 折扣, 实价, 金额, 单位 and 成本, because the
    ''' DataRow indexer throws ArgumentException for a missing column.
    ''' </summary>
    Private _itemTable As DataTable
    Private _detailTable As DataTable
    Private _summaryTable As DataTable
    Private _totalTable As DataTable

    Public Function GetHeaderRow() As DataRow
        Return _headerRow
    End Function

    Public Sub SetHeaderRow(ByVal value As DataRow)
        _headerRow = value
    End Sub
    Public Function GetItemTable() As DataTable
        Return _itemTable
    End Function

    Public Sub SetItemTable(ByVal value As DataTable)
        _itemTable = value
    End Sub
    Public Function GetDetailTable() As DataTable
        Return _detailTable
    End Function

    Public Sub SetDetailTable(ByVal value As DataTable)
        _detailTable = value
    End Sub
    Public Function GetSummaryTable() As DataTable
        Return _summaryTable
    End Function

    Public Sub SetSummaryTable(ByVal value As DataTable)
        _summaryTable = value
    End Sub
    Public Function GetTotalTable() As DataTable
        Return _totalTable
    End Function

    Public Sub SetTotalTable(ByVal value As DataTable)
        _totalTable = value
    End Sub
    ' Only the markup characters are replaced; other text, Chinese included, is written as is.
    Private Shared Function HtmlText(ByVal value As Object) As String
        ' Appending "" turns Nothing into an empty string. "&" is replaced first so the entities
        ' added afterwards are not escaped again. For example, "a<b" becomes "a&lt;b" and not
        ' "a&amp;lt;b".
        Return (value & "").Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;").Replace("""", "&quot;")
    End Function
    Public Overrides Sub Generate()
        ' Encoding.Default is the system ANSI code page, and the meta tag below declares the same
        ' encoding's BodyName so readers decode the bytes correctly. The writer is only flushed
        ' and never disposed, which leaves the caller's stream open.
        Dim _sw As New IO.StreamWriter(CType(_outputStream, IO.Stream), System.Text.Encoding.Default)
        Dim _dr As DataRow
        Dim _title As String = "球杆折损、拆子、黏合报废单"

        _sw.WriteLine("<html xmlns:v=""urn:schemas-microsoft-com:vml"" xmlns:o=""urn:schemas-microsoft-com:office:office"" xmlns=""http://www.w3.org/TR/REC-html40"">")
        _sw.WriteLine("<head>")
        _sw.WriteLine("	<meta http-equiv=Content-Type content=""text/html; charset=" & System.Text.Encoding.Default.BodyName & """>")
        _sw.WriteLine("	<title>" & _title & "</title>")
        _sw.WriteLine("	<style>")
        _sw.WriteLine(" p.MsoNormal, li.MsoNormal, div.MsoNormal {margin-top:0cm;margin-right:0cm;margin-bottom:10.0pt;margin-left:0cm;font-size:12.0pt;font-family:宋体;}")
        _sw.WriteLine(".Table {mso-style-name:Table;mso-padding-alt:0cm 5.4pt 0cm 5.4pt;font-size:10.0pt;font-family:宋体;}")
        _sw.WriteLine("	</style>")
        ' When the inherited _externalStream flag is set, a stylesheet link to the name from
        ' GetFileName is added after the inline styles.
        If _externalStream Then
            _sw.WriteLine("	<link rel=stylesheet type=""text/css"" href=""" & GetFileName() & """>")
        End If
        _sw.WriteLine("</head>")
        _sw.WriteLine("<body lang=ZH-CN link=blue vlink=purple style='tab-interval:27.0pt;text-justify-trim:punctuation'>")
        _sw.WriteLine("<div class=Section1>")
        _sw.WriteLine("<p class=MsoNormal align=right style='text-align:right'>")
        _sw.WriteLine("<span style='font-size:10.0pt'>" & GetConnection().SettingsVersion() & "</span></p>")
        _sw.WriteLine("<p class=MsoNormal style='line-height:12.0pt;mso-line-height-rule:exactly'>")
        _sw.WriteLine("<span style='font-size:10.0pt;mso-ascii-font-family:""Times New Roman"";")
        _sw.WriteLine("mso-hansi-font-family:""Times New Roman""'>&nbsp;</span></p>")
        _sw.WriteLine("")
        _sw.WriteLine("<p class=MsoNormal align=center style='text-align:center'><b><span")
        _sw.WriteLine("style='font-size:20.0pt;font-family:宋体'>" & _title & "</span></b></p>")
        _sw.WriteLine("")
        _sw.WriteLine("<table class=Table border=1 cellspacing=0 cellpadding=0 width=""100%""")
        _sw.WriteLine(" style='border-collapse:collapse;border:none;mso-border-alt:solid black .5pt;")
        _sw.WriteLine(" mso-yfti-tbllook:480;mso-padding-alt:0cm 5.4pt 0cm 5.4pt'>")
        _sw.WriteLine(" <tr>")
        ' colspan=9 spans the nine header columns. The customer name is escaped here, while the
        ' title above is a fixed literal.
        _sw.WriteLine("  <td width=""100%"" colspan=9 valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & HtmlText(_customerName))
        _sw.WriteLine("</p></td>")
        _sw.WriteLine(" </tr>")
        _sw.WriteLine(" <tr>")
        ' The identifier line joins three connection values with hyphens, for example 12-3-1.
        ' SetConnection must therefore have run before Generate.
        _sw.WriteLine("  <td width=""100%"" colspan=9 valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & GetConnection().SequenceNumber & "-" & GetConnection().Generation & "-" & GetConnection().Attempts & "&nbsp;")
        _sw.WriteLine("</p></td>")
        _sw.WriteLine("</tr>")
        _sw.WriteLine(" <tr style='mso-yfti-irow:2'>")
        _sw.WriteLine("  <td width=""15%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'>")
        _sw.WriteLine("  <p class=MsoNormal>类型</p>")
        _sw.WriteLine("  </td>")
        _sw.WriteLine("  <td width=""15%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'>")
        _sw.WriteLine("  <p class=MsoNormal>型号</p>")
        _sw.WriteLine("  </td><td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>数量</p></td><td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>单价</p></td>")
        _sw.WriteLine("  <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>折扣(%)</p></td><td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>实价</p></td>")
        _sw.WriteLine("  <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>金额</p>")
        _sw.WriteLine("  </td>")
        _sw.WriteLine("  <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>单位</p></td><td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>成本</p></td>")
        _sw.WriteLine(" </tr>")
        ' With no item table or zero rows, the table closes straight after the header row.
        If GetItemTable() IsNot Nothing AndAlso GetItemTable().Rows.Count > 0 Then
            For Each _dr In GetItemTable().Rows
                ' Every row's type cell shows the same inherited _sectionTitle, written without
                ' escaping.
                Dim _type As String = _sectionTitle
                ' Assigning a row value to String relies on implicit conversion, so these two
                ' columns need convertible, non-null values.
                Dim _model As String = _dr("款号")
                Dim _code As String = _dr("编号")
                _sw.WriteLine("<tr>")
                ' The model text carries a hover tooltip built by FormatPair from the code and a
                ' space, escaped for use inside the attribute.
                _sw.WriteLine("   <td width=""15%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal><b>" & _type & "</b><span title=""" & HtmlText(FormatPair(_code, " ")) & """>" & HtmlText(_model) & "</span></p></td>")
                _sw.WriteLine("   <td width=""15%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & HtmlText(_dr("货名")) & "</p></td>")
                ' "{0:0.00}" gives numbers two decimals, so 3 becomes "3.00" and 1.236 becomes
                ' "1.24". The numeric columns below use the same format.
                _sw.WriteLine("   <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & String.Format("{0:0.00}", _dr("数量")) & "</p></td>")
                _sw.WriteLine("   <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & String.Format("{0:0.00}", _dr("单价")) & "</p></td>")
                _sw.WriteLine("   <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & String.Format("{0:0.00}", _dr("折扣")) & "</p></td>")
                _sw.WriteLine("   <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & String.Format("{0:0.00}", _dr("实价")) & "</p></td>")
                _sw.WriteLine("   <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & String.Format("{0:0.00}", _dr("金额")) & "</p></td>")
                _sw.WriteLine("   <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & HtmlText(_dr("单位")) & "</p></td>")
                _sw.WriteLine("   <td width=""10%"" valign=top style='border:solid black 1.0pt;padding:0cm 5.4pt 0cm 5.4pt'><p class=MsoNormal>" & String.Format("{0:0.00}", _dr("成本")) & "</p></td>")
                _sw.WriteLine(" </tr>")
            Next
        End If
        _sw.WriteLine("</table>")
        _sw.WriteLine("<p class=MsoNormal>&nbsp;</p>")
        ' The base class's WriteHeader output is placed under the item table, separated by an
        ' empty paragraph.
        WriteHeader(_sw)
        _sw.WriteLine("<p class=MsoNormal align=right style='text-align:right'>")
        _sw.WriteLine("<span style='font-size:10.0pt'>部门:</span>")
        ' The department label is followed by the application title from AppInfo.
        _sw.WriteLine("<span style='font-size:10.0pt'>" & AppInfo.AppTitle & "</span></p>")
        _sw.WriteLine("<p class=MsoNormal>&nbsp;</p>")
        _sw.WriteLine("<p class=MsoNormal>&nbsp;</p>")
        _sw.WriteLine("</div>")
        _sw.WriteLine("</body>")
        _sw.WriteLine("</html>")
        ' Flush pushes the buffered text into _outputStream, because the writer itself is never
        ' closed.
        _sw.Flush()
    End Sub

    ''' <summary>
    ''' walletType becomes the connection that Generate reads. billID, actionDetailID and customerID
    ''' go into the inherited _foreignKeyCount, _extraCount and _sequenceCount before generation
    ''' starts.
    ''' </summary>
    Public Overloads Sub Generate(ByVal dt As DataTable, ByVal customerName As String, _
                              ByVal walletType As ResourceInstaller, ByVal billID As Integer, _
                              ByVal actionDetailID As Integer, ByVal customerID As Integer)
        _customerName = customerName
        SetItemTable(dt)
        _foreignKeyCount = billID
        _extraCount = actionDetailID
        _sequenceCount = customerID
        ' SetConnection has to come before Generate(), because the header and identifier lines
        ' call GetConnection.
        SetConnection(walletType)
        Generate()
    End Sub
End Class
