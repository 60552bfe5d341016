' Writes an HTML report to the inherited output stream. The report lists a warehouse name and
' location for each row of a stored DataTable. Configure stores the table and settings, then calls
' Generate at once, so the output stream must already be set up by then.
Imports System.IO
Imports System.IO.Path
Imports System.Text
Imports System.Data.SqlClient
Imports garlatec.My.Resources
Imports System.Text.RegularExpressions.Regex
Imports System.Math

Public NotInheritable Class ReportWriter5
    Inherits ReportGenerator

    Private 排单 As DataTable
    Public Function Table() As DataTable
        Return 排单
    End Function

    Public Sub Table(ByVal 排单列表 As DataTable)
        Me.排单 = 排单列表
    End Sub

    Public Overrides Sub Generate()
        ' The writer uses the system default encoding, and the meta tag declares the same charset
        ' through BodyName so browsers decode the page consistently. The writer is flushed but
        ' never disposed, which leaves _outputStream open.
        Dim 文本写 As New System.IO.StreamWriter(_outputStream, Encoding.Default)
        Dim 公司信息 As String = GetConnection().SettingsVersion()

        文本写.WriteLine("<!DOCTYPE HTML PUBLIC ""-//IETF//DTD HTML 2.0//EN"">")
        文本写.WriteLine("<HTML>")
        文本写.WriteLine("<HEAD><meta http-equiv=Content-Type content=""text/html;charset=" & Encoding.Default.BodyName & """>")
        文本写.WriteLine("<TITLE>" & 公司信息 & "</TITLE>")
        文本写.WriteLine("</HEAD>")
        文本写.WriteLine("<BODY>")
        文本写.WriteLine("<CENTER>")

        ' The query-condition heading appears only when _externalStream is set.
        If _externalStream Then 文本写.WriteLine("<CENTER><FONT SIZE=2>查询条件<BR><B>" & GetFileName() & "</B></FONT></CENTER>")

        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine(公司信息)
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine("</TR>")

        ' Each row must have both columns. CStr throws on a DBNull value, so an empty cell stops
        ' the report.
        For Each 排单数据 As DataRow In Table().Rows
            Dim 库房名称 As String = CStr(排单数据("领料仓库名称"))
            Dim 库房仓位地址 As String = CStr(排单数据("领料仓位"))

            文本写.WriteLine("<TR>")
            文本写.WriteLine(_sectionTitle & FormatPair(库房名称, "") & """>" & 库房名称)
            文本写.WriteLine("<TD><B>" & 库房仓位地址 & "</B></TD>")
            文本写.WriteLine("</TR>")
        Next

        文本写.WriteLine("</TABLE>")
        文本写.WriteLine("<BR>")
        ' The footer is written only after the table has been closed.
        WriteHeader(文本写)
        文本写.WriteLine("")
        文本写.WriteLine("")
        文本写.WriteLine(" <B>" & AppInfo.AppTitle & "</B><BR>")
        文本写.WriteLine("<BR>")
        文本写.WriteLine("<BR>")
        文本写.WriteLine("</BODY>")
        文本写.WriteLine("</HTML>")

        文本写.Flush()
    End Sub

    Public Sub Configure(ByVal 排单列表 As DataTable, ByVal 筛选 As ResourceInstaller, ByVal 类型 As Integer, ByVal 年份 As Integer, ByVal 月份 As Integer, ByVal 仓库 As Integer, ByVal 仓位 As Integer)

        ' The table is stored first because Generate reads it through Table().
        Table(排单列表)
        SetConnection(筛选)
        SetPrimaryKeyCount(类型)
        SetIndexCount(年份)
        SetUniqueCount(月份)
        _foreignKeyCount = 仓库
        _extraCount = 仓位
        Call Me.Generate()
    End Sub

End Class
