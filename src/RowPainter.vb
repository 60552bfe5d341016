Imports System.Data.OleDb
Imports System.Text

''' <summary>
''' Shared lookup tables of the entry forms (accounts/currencies, units, names, lookups) and the
''' small helpers that number new records and paint or format grid text.
''' </summary>
Public NotInheritable Class RowPainter

    ''' <summary>A currency and its rates (LedgerReports.LoadRateEntries).</summary>
    Public NotInheritable Class AccountInfo
        Public bho As String
        Public bhp As String
        Public Category As String
        Public BaseAmount As Decimal = 1
        Public bhs As Decimal = 1
        Public bht As Decimal = 1
    End Class

    ''' <summary>A lookup entry (LedgerReports.LoadLookupEntries).</summary>
    Public NotInheritable Class LookupEntry
        Public bia As Boolean
        Public bhz As Boolean
        Public bhv As String
        Public bhw As String
    End Class

    ''' <summary>A name entry (LedgerReports.LoadNameEntries).</summary>
    Public NotInheritable Class NameEntry
        Public bhk As Boolean
        Public bhj As Boolean
        Public bhf As String
        Public bhg As String
    End Class

    ''' <summary>A unit with its two rates and closing value (LedgerReports.LoadUnitEntries, BalanceCache).</summary>
    Public NotInheritable Class UnitEntry
        Public bha As Boolean
        Public bgz As Boolean
        Public bgv As String
        Public bgw As String
        Public bhb As Decimal
        Public bhc As Decimal
        Public 期末值 As Object
    End Class

    Public Shared Accounts As Hashtable
    Public Shared CacheTable As Hashtable
    Public Shared LookupEntries As Hashtable
    Public Shared NameEntries As Hashtable
    Public Shared UnitEntries As Hashtable
    ''' <summary>The lookup window of the open entry form, if any.</summary>
    Public Shared LookupWindow As Object
    ''' <summary>Separator between month and year in a period text given to Convert.ToDateTime.</summary>
    Public Shared ReadOnly 年月分隔符 As String = "/"
    ''' <summary>Cell style of the summed columns in a grid's totals row (SummaryPanel): right-aligned amounts.</summary>
    Public Shared ReadOnly TotalsCellStyle As New DataGridViewCellStyle With {.Format = "N2", .Alignment = DataGridViewContentAlignment.MiddleRight}

    ''' <summary>
    ''' The next number in a numbered column: one more than the highest value of field in table
    ''' that starts with prefix, or one more than seed when there is none ("2024030"+"07" gives
    ''' "202403008").
    ''' </summary>
    Public Shared Function NextNumber(ByVal field As String, ByVal table As String, ByVal prefix As String, ByVal seed As String) As String
        Dim last As Object
        Using cn As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
            cn.Open()
            Using cmd As New OleDbCommand("SELECT MAX([" & field & "]) FROM [" & table & "] WHERE [" & field & "] LIKE ?", cn)
                cmd.Parameters.AddWithValue("prefix", prefix & "%")
                last = cmd.ExecuteScalar()
            End Using
        End Using
        If last Is Nothing OrElse IsDBNull(last) OrElse String.Compare(CStr(last), seed, StringComparison.Ordinal) < 0 Then last = seed
        Return GenerateKey(CStr(last))
    End Function

    ''' <summary>
    ''' The key after a key: its trailing digits plus one, keeping their width ("A0109" gives
    ''' "A0110", "A99" gives "A100"); a key without trailing digits gets "1" appended.
    ''' </summary>
    Public Shared Function GenerateKey(ByVal key As String) As String
        If key Is Nothing Then key = String.Empty
        Dim i As Integer = key.Length
        While i > 0 AndAlso Char.IsDigit(key(i - 1))
            i -= 1
        End While
        If i = key.Length Then Return key & "1"
        Dim digits As String = key.Substring(i)
        Dim n As Decimal = Decimal.Parse(digits, Globalization.CultureInfo.InvariantCulture) + 1
        Return key.Substring(0, i) & n.ToString(Globalization.CultureInfo.InvariantCulture).PadLeft(digits.Length, "0"c)
    End Function

    ''' <summary>A period code with its SQL quotes taken off ("'20150300'" gives "20150300").</summary>
    Public Shared Function AdjustCode(ByVal code As String) As String
        Return code.Trim("'"c)
    End Function

    ''' <summary>The text without line breaks.</summary>
    Public Shared Function RemoveLineBreaks(ByVal text As Object) As String
        Return CStr(text & String.Empty).Replace(vbCr, String.Empty).Replace(vbLf, String.Empty)
    End Function

    ''' <summary>
    ''' The kind of an account for entry checks: empty when the code is no account, the first
    ''' check text when it still has sub-accounts (only the lowest level takes entries), the second
    ''' when it is disabled, else its caption.
    ''' </summary>
    Public Shared Function GetCategory(ByVal code As String) As String
        Dim records As Hashtable = If(CacheTable, LedgerReports.LoadAccountRecords())
        If records Is Nothing OrElse String.IsNullOrEmpty(code) OrElse Not records.ContainsKey(code) Then Return String.Empty
        For Each other As String In records.Keys
            If other.Length > code.Length AndAlso other.StartsWith(code, StringComparison.Ordinal) Then Return ResourceStrings.GetString(2145760006)
        Next
        Dim record As StringJoiner.DataRecord = CType(records(code), StringJoiner.DataRecord)
        If Not record.IsEnabled Then Return ResourceStrings.GetString(2145760053)
        Return record.Caption & String.Empty
    End Function

    ''' <summary>A number with thousands separators and two decimals; other text gives the failure marker.</summary>
    Public Shared Function FormatAmount(ByVal text As String) As String
        Dim d As Decimal
        If Not Decimal.TryParse(text, d) Then Return ResourceStrings.ect(2145773093)
        Return d.ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' An amount in Chinese capital numerals (123.45 gives 壹佰贰拾叁元肆角伍分); other text gives
    ''' the failure marker.
    ''' </summary>
    Public Shared Function ToChineseCapitalAmount(ByVal text As String) As String
        Dim d As Decimal
        If Not Decimal.TryParse(text, d) Then Return ResourceStrings.ect(2145773093)
        Const digits As String = "零壹贰叁肆伍陆柒捌玖"
        Const units As String = "分角元拾佰仟万拾佰仟亿拾佰仟"
        Dim sb As New StringBuilder
        If d < 0 Then sb.Append("负") : d = -d
        Dim cents As String = Math.Round(d * 100D, 0).ToString("0")
        If cents.Length > units.Length Then Return ResourceStrings.ect(2145773093)
        If cents = "0" Then Return "零元整"
        Dim zero As Boolean = False
        For i As Integer = 0 To cents.Length - 1
            Dim pos As Integer = cents.Length - 1 - i
            Dim n As Integer = AscW(cents(i)) - 48
            Dim u As Char = units(pos)
            If n = 0 Then
                zero = True
                If u = "元"c OrElse u = "万"c OrElse u = "亿"c Then sb.Append(u) : zero = False
            Else
                If zero Then sb.Append("零"c) : zero = False
                sb.Append(digits(n)).Append(u)
            End If
        Next
        If cents.EndsWith("0") Then sb.Append("整"c)
        Return sb.ToString()
    End Function

    ''' <summary>Numbers the columns: each header shows its position before its text.</summary>
    Public Shared Sub 显示列序号(ByVal grid As DataGridView)
        For Each column As DataGridViewColumn In grid.Columns
            column.HeaderText = (column.Index + 1).ToString() & ". " & column.HeaderText
        Next
    End Sub

    ''' <summary>Makes the row headers wide enough for the row numbers painted by 显示行序号.</summary>
    Public Shared Sub 显示行序号(ByVal grid As DataGridView, Optional ByVal fitWidth As Boolean = True)
        If fitWidth Then grid.RowHeadersWidth = Math.Max(grid.RowHeadersWidth, TextRenderer.MeasureText((grid.RowCount + 1).ToString(), grid.Font).Width + 20)
    End Sub

    ''' <summary>Paints the row number (from 1) into the row header (RowPostPaint handler).</summary>
    Public Shared Sub 显示行序号(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        Dim bounds As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, grid.RowHeadersWidth, e.RowBounds.Height)
        TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), grid.RowHeadersDefaultCellStyle.Font, bounds, grid.RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)
    End Sub

End Class
