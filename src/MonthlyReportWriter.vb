' Writes a text report to the base class's output stream in the default system encoding, taking
' nearly all literal text from ResourceStrings by numeric id. Callers use Initialize, which stores
' the current row, main table, connection and several counts, derives a year-month period text
' from the connection, and then runs Generate. Generate writes a preamble containing the record's
' name and year. When the main table has rows, it then writes one block per row, paired by index
' with a row of a separately queried table. It ends with WriteHeader output and a closing section.
#Region "Namespaces"
Imports System.IO
Imports System.Text
#End Region
''' ========================================================================
''' <summary>
'''   科目余额表结果集组合
''' </summary>
''' <remarks></remarks>
''' ========================================================================
Public NotInheritable Class MonthlyReportWriter
    Inherits ReportGenerator

#Region "Properties"
    ''' <summary>
    ''' Row whose year and name columns feed the preamble; it must be set before Generate runs.
    ''' </summary>
    Private _currentRow As DataRow
    ''' <summary>
    ''' Each row produces one block in the data section, and its row count also drives indexing into
    ''' the queried table.
    ''' </summary>
    Private _mainTable As DataTable
    Private _lookupTable As DataTable
    Private _headerTable As DataTable
    Private _footerTable As DataTable

    ''' <summary>
    ''' Year-month text built by Initialize, e.g. 2023 and 5 give "2023年5月"; it is Nothing until
    ''' Initialize runs.
    ''' </summary>
    Private _periodText As String

    ''' <summary>
    ''' Plain accessors with no validation; each setter simply replaces the stored reference.
    ''' </summary>
    Public Function GetCurrentRow() As DataRow
        Return _currentRow
    End Function

    Public Sub SetCurrentRow(ByVal value As DataRow)
        _currentRow = value
    End Sub

    Public Function GetMainTable() As DataTable
        Return _mainTable
    End Function

    Public Sub SetMainTable(ByVal value As DataTable)
        _mainTable = value
    End Sub

    Public Function GetLookupTable() As DataTable
        Return _lookupTable
    End Function

    Public Sub SetLookupTable(ByVal value As DataTable)
        _lookupTable = value
    End Sub

    Public Function GetHeaderTable() As DataTable
        Return _headerTable
    End Function

    Public Sub SetHeaderTable(ByVal value As DataTable)
        _headerTable = value
    End Sub

    Public Function GetFooterTable() As DataTable
        Return _footerTable
    End Function

    Public Sub SetFooterTable(ByVal value As DataTable)
        _footerTable = value
    End Sub
#End Region

#Region "Methods"
    ''' <summary>
    ''' 生成科目余额表文件
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Generate()
        ' The final Flush pushes buffered text into _outputStream; the writer is never closed, so
        ' the stream stays open.
        Dim writer As New StreamWriter(_outputStream, Encoding.Default)
        Dim rowCount As Int64
        Dim row, sjkjRow As DataRow
        Dim Rec_Year As String = String.Empty
        Dim Rec_Name As String
        Dim newTable As DataTable
        Dim subKm As String
        ' A DBNull or zero-length year column falls back to a default resource string; otherwise
        ' the column value is used as is.
        If GetCurrentRow()(ResourceStrings.GetString(2145822076)) Is DBNull.Value OrElse CStr(GetCurrentRow()(ResourceStrings.GetString(2145822076))).Length = 0 Then
            Rec_Year = ResourceStrings.GetString(2145827361)
        Else
            Rec_Year = GetCurrentRow()(ResourceStrings.GetString(2145822076))
        End If
        ' The name column is assigned to a String without a DBNull check, so it is expected to
        ' hold a value; the name appears twice in the preamble.
        Rec_Name = GetCurrentRow()(ResourceStrings.GetString(2145870942))
        ' The filter joins two resource strings around the literal 3; the rows of the table this
        ' query returns are later paired with main-table rows by position.
        Dim SWhere As String = ResourceStrings.GetString(2145871290) & 3 & ResourceStrings.GetString(2145660731)
        newTable = LedgerReports.QueryTable(SWhere)
        writer.WriteLine(ResourceStrings.GetString(2145824280))
        writer.WriteLine(ResourceStrings.GetString(2145824277))
        writer.WriteLine(ResourceStrings.GetString(2145824260) & Encoding.Default.BodyName & ResourceStrings.GetString(2145824383))
        writer.WriteLine(ResourceStrings.GetString(2145824372) & Rec_Name & ResourceStrings.GetString(2145824667))
        writer.WriteLine(ResourceStrings.GetString(2145824650))
        writer.WriteLine(ResourceStrings.GetString(2145824719))
        writer.WriteLine(ResourceStrings.GetString(2145824767))
        ' The file-name line is written only when output goes to an external stream.
        If _externalStream Then
            writer.WriteLine(ResourceStrings.GetString(2145824628) & GetFileName() & ResourceStrings.GetString(2145823897))
        End If
        writer.WriteLine(ResourceStrings.GetString(2145823882))
        writer.WriteLine(ResourceStrings.GetString(2145823925))
        writer.WriteLine(ResourceStrings.GetString(2145823945))
        writer.WriteLine(ResourceStrings.GetString(2145823755))
        ' Embeds the connection's SettingsVersion in the preamble.
        writer.WriteLine(ResourceStrings.GetString(2145823785) & GetConnection().SettingsVersion() & ResourceStrings.GetString(2145823856))
        writer.WriteLine(ResourceStrings.GetString(2145824159))
        writer.WriteLine(ResourceStrings.GetString(2145824217))
        writer.WriteLine(ResourceStrings.GetString(2145824199))
        writer.WriteLine(ResourceStrings.GetString(2145824237))
        writer.WriteLine(ResourceStrings.GetString(2145824022))
        writer.WriteLine(ResourceStrings.GetString(2145824052) & Rec_Name & ResourceStrings.GetString(2145824075))
        writer.WriteLine(ResourceStrings.GetString(2145824237))
        writer.WriteLine(ResourceStrings.GetString(2145824068))
        writer.WriteLine(ResourceStrings.GetString(2145824106))
        writer.WriteLine(ResourceStrings.GetString(2145827410))

        writer.WriteLine(ResourceStrings.GetString(2145821380))
        writer.WriteLine(ResourceStrings.GetString(2145821424) & Rec_Year)
        writer.WriteLine(ResourceStrings.GetString(2145821422))
        ' The whole data section, including its opening lines, is skipped when the main table is
        ' Nothing or empty; the header and closing output are still written.
        If GetMainTable() IsNot Nothing AndAlso GetMainTable().Rows.Count > 0 Then
            writer.WriteLine(ResourceStrings.GetString(2145821319))
            writer.WriteLine(ResourceStrings.GetString(2145821380))
            writer.WriteLine(ResourceStrings.GetString(2145821424) & _periodText)
            writer.WriteLine(ResourceStrings.GetString(2145821422))
            writer.WriteLine(ResourceStrings.GetString(2145821211))
            writer.WriteLine(ResourceStrings.GetString(2145821242))
            writer.WriteLine(ResourceStrings.GetString(2145821298))
            writer.WriteLine(ResourceStrings.GetString(2145826894))
            writer.WriteLine(ResourceStrings.GetString(2145827811))
            writer.WriteLine(ResourceStrings.GetString(2145826915))
            writer.WriteLine(ResourceStrings.GetString(2145827236))
            writer.WriteLine(ResourceStrings.GetString(2145820779))
            ' Starts at index 0, so every row of the main table is written.
            For rowCount = 0 To GetMainTable().Rows.Count - 1
                ' Rows are matched by index, so the queried table needs at least as many rows as
                ' the main table, or Rows(i) throws.
                row = GetMainTable().Rows(CInt(rowCount))
                sjkjRow = newTable.Rows(CInt(rowCount))
                ' _sectionTitle comes from the base class and is used only in the titled branch
                ' below.
                Dim sectionTitle As String = _sectionTitle
                Dim sjkjValue As String = row(ResourceStrings.GetString(2145777028))
                writer.WriteLine(ResourceStrings.GetString(2145821082))
                ' DBNull becomes an empty string, so the string tests below run on a String rather
                ' than a null value.
                subKm = IIf(IsDBNull(sjkjRow(ResourceStrings.GetString(2145772192))), String.Empty, sjkjRow(ResourceStrings.GetString(2145772192)))
                ' The titled form needs the value to start with one resource string and contain
                ' another after position 0; IndexOf > 0 excludes a match at the very start.
                If subKm.StartsWith(ResourceStrings.GetString(2145884157)) AndAlso subKm.IndexOf(ResourceStrings.GetString(2145667047)) > 0 Then
                    writer.WriteLine(ResourceStrings.GetString(2145822055) & sectionTitle & ResourceStrings.GetString(2145826829) & sjkjValue & ResourceStrings.GetString(2145821159))
                Else
                    writer.WriteLine(ResourceStrings.GetString(2145827301) & sjkjValue & ResourceStrings.GetString(2145826910))
                End If
                ' Three main-table columns follow, each on its own line and all closed by the same
                ' resource string.
                writer.WriteLine(ResourceStrings.GetString(2145821172) & row(ResourceStrings.GetString(2145777115)) & ResourceStrings.GetString(2145821159))
                writer.WriteLine(ResourceStrings.GetString(2145820947) & row(ResourceStrings.GetString(2145772192)) & ResourceStrings.GetString(2145821159))
                writer.WriteLine(ResourceStrings.GetString(2145820947) & row(ResourceStrings.GetString(2145772245)) & ResourceStrings.GetString(2145821159))
                writer.WriteLine(ResourceStrings.GetString(2145820779))
            Next
            writer.WriteLine(ResourceStrings.GetString(2145820971))
            writer.WriteLine(ResourceStrings.GetString(2145821016))
        End If

        ' The base class's WriteHeader output comes after the data section and before the closing
        ' lines.
        WriteHeader(writer)

        writer.WriteLine(ResourceStrings.GetString(2145821003))
        writer.WriteLine(ResourceStrings.GetString(2145821044))
        ' The closing section includes AppInfo.AppTitle.
        writer.WriteLine(ResourceStrings.GetString(2145821030) & AppInfo.AppTitle & ResourceStrings.GetString(2145822383))
        writer.WriteLine(ResourceStrings.GetString(2145821016))
        writer.WriteLine(ResourceStrings.GetString(2145821016))
        writer.WriteLine(ResourceStrings.GetString(2145822242))
        writer.WriteLine(ResourceStrings.GetString(2145822301))
        writer.Flush()
    End Sub
    ''' <summary>
    ''' 报表初始化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Initialize(ByVal currentRow As DataRow, ByVal mainTable As DataTable, ByVal connection As ResourceInstaller, ByVal primaryKeyCount As Int32, ByVal indexCount As Int32, ByVal uniqueCount As Int32, ByVal foreignKeyCount As Int32, ByVal extraCount As Int32, ByVal sequenceCount As Int32)
        ' Stores every value that Generate and the base class read; they are all in place before
        ' Generate is called at the end.
        SetCurrentRow(currentRow)
        SetMainTable(mainTable)
        SetConnection(connection)
        SetPrimaryKeyCount(primaryKeyCount)
        SetIndexCount(indexCount)
        SetUniqueCount(uniqueCount)
        _foreignKeyCount = foreignKeyCount
        _extraCount = extraCount
        _sequenceCount = sequenceCount
        ' Builds the last day of the month, with SequenceNumber as the year and Attempts as the
        ' month, e.g. 2024 and 2 give 29 February 2024; the DateTime constructor and DaysInMonth
        ' throw if either value is out of range.
        Dim DateFinis As New DateTime(GetConnection().SequenceNumber, GetConnection().Attempts, DateTime.DaysInMonth(GetConnection().SequenceNumber, GetConnection().Attempts))
        _periodText = GetConnection().SequenceNumber & "年" & GetConnection().Attempts & "月"
        ' Generate runs as part of initialization, so one Initialize call writes the whole report.
        Generate()
    End Sub
#End Region

End Class
