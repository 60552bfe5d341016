Imports System.IO
Imports System.Text
Imports System.Data.OleDb

Partial Module LedgerReports

    ''' <summary>
    ''' Text typed into a search box as a literal inside a filter's LIKE pattern: brackets and
    ''' wildcards are bracketed and quotes doubled, so the text is matched as typed.
    ''' </summary>
    Public Function LikeText(ByVal text As String) As String
        Return RegularExpressions.Regex.Replace(text, "[\[\]*%]", "[$0]").Replace("'", "''")
    End Function

    ' First GB2312 code of each pinyin initial; the level-1 characters are ordered by their reading.
    Private ReadOnly InitialCodes As Integer() = {45217, 45253, 45761, 46318, 46826, 47010, 47297, 47614, 48119, 49062, 49324, 49896, 50371, 50614, 50622, 50906, 51387, 51446, 52218, 52698, 52980, 53689, 54481, 55290}
    Private Const InitialLetters As String = "ABCDEFGHJKLMNOPQRSTWXYZ"

    ''' <summary>
    ''' The search code of a text: each Chinese character becomes the initial letter of its reading,
    ''' other characters stay as they are ("科目A1" gives "KMA1"). Used both for the search columns
    ''' and for the text typed into a filter box, so the two match.
    ''' </summary>
    Public Function ToSearchCode(ByVal text As String) As String
        If String.IsNullOrEmpty(text) Then Return String.Empty
        Dim gb As Encoding = Encoding.GetEncoding(936)
        Dim sb As New StringBuilder(text.Length)
        For Each c As Char In text
            If AscW(c) < 128 Then
                sb.Append(c)
                Continue For
            End If
            Dim b() As Byte = gb.GetBytes(c.ToString())
            Dim letter As Char = c
            If b.Length = 2 Then
                Dim code As Integer = b(0) * 256 + b(1)
                For i As Integer = 0 To InitialLetters.Length - 1
                    If code >= InitialCodes(i) AndAlso code < InitialCodes(i + 1) Then
                        letter = InitialLetters(i)
                        Exit For
                    End If
                Next
            End If
            sb.Append(letter)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Closing date of the current period for a closing day: that day of the current month, or
    ''' the month's last day when the month is shorter (31 always gives the last day).
    ''' </summary>
    Public Function GetLimitDate(ByVal closingDay As Integer) As Date
        Dim y As Integer = AppInfo.CurrentData.CurrentYear
        Dim m As Integer = AppInfo.CurrentData.CurrentMonth
        Return New Date(y, m, Math.Max(1, Math.Min(closingDay, Date.DaysInMonth(y, m))))
    End Function

    ''' <summary>
    ''' Part n of the text the program adds to its check values (RunUpgradeSteps, SetupWizardForm,
    ''' ReportExportForm): the program's name followed by n.
    ''' </summary>
    Public Function GetKeyPart(ByVal n As Integer) As String
        Return My.Application.Info.AssemblyName & n.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Writes the bytes to the file, replacing it.</summary>
    Public Sub SaveBytesToFile(ByVal data As Byte(), ByVal path As String)
        File.WriteAllBytes(path, data)
    End Sub

    ''' <summary>
    ''' A command on an opened connection to the workbook at path; extendedProperties are the
    ''' connection's Extended Properties (e.g. the Excel version and header option).
    ''' </summary>
    Public Function OpenWorkbookCommand(ByVal path As String, ByVal extendedProperties As String) As OleDbCommand
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & ";Extended Properties='" & extendedProperties & "'")
        cn.Open()
        Return cn.CreateCommand()
    End Function

    ''' <summary>Path of a file the ResourceInstaller extracts into its work folder.</summary>
    Public Function GetExtractedFilePath(ByVal fileName As String) As String
        Return System.IO.Path.Combine(System.IO.Path.GetTempPath() & ResourceStrings.GetString(2145772305), fileName)
    End Function

End Module
