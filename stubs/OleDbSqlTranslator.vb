' Part of the System.Data.OleDb stand-in: turns the Access (Jet) SQL the program writes into SQLite SQL.
' Only where the two differ: "..." string literals, #date# literals, DELETE * FROM, SELECT TOP n, @@IDENTITY, and the
' Access functions Year()/Month() (registered as SQLite functions below). [bracket] and `backtick` names,
' ? parameters, IIf(), True/False are understood by SQLite as they are.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module OleDbSqlTranslator

        ' The text form dates are stored in and compared against.
        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Private ReadOnly TopPattern As New Regex("\bSELECT\s+(DISTINCT\s+)?TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
        Private ReadOnly EndPattern As New Regex("\b(UNION|EXCEPT|INTERSECT)\b", RegexOptions.IgnoreCase)

        Friend Function Translate(sql As String) As String
            If String.IsNullOrEmpty(sql) Then Return sql
            ' Literals and quoted names are set aside, so that only the statement's own words are changed.
            Dim kept As New List(Of String)
            Dim masked As New StringBuilder
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim closer As Char = ChrW(0)
                Select Case c
                    Case "'"c, """"c, "`"c : closer = c
                    Case "["c : closer = "]"c
                End Select
                If closer = ChrW(0) Then
                    masked.Append(c)
                    i += 1
                    Continue While
                End If
                Dim j As Integer = i + 1
                Dim body As New StringBuilder
                While j < sql.Length
                    If sql(j) = closer Then
                        If (closer = "'"c OrElse closer = """"c) AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = closer Then
                            body.Append(closer)
                            j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    body.Append(sql(j))
                    j += 1
                End While
                Select Case c
                    Case "'"c, """"c : kept.Add("'" & body.ToString().Replace("'", "''") & "'")
                    Case Else : kept.Add(c & body.ToString() & closer)
                End Select
                masked.Append(ChrW(1)).Append(kept.Count - 1).Append(ChrW(2))
                i = j + 1
            End While

            Dim text As String = masked.ToString()
            text = Regex.Replace(text, "#([^#\r\n]+)#", AddressOf DateLiteral)
            text = Regex.Replace(text, "\bDELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            text = Regex.Replace(text, "@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
            text = ReplaceTop(text)

            Return Regex.Replace(text, ChrW(1) & "(\d+)" & ChrW(2), Function(m) kept(Integer.Parse(m.Groups(1).Value)))
        End Function

        Private Function DateLiteral(m As Match) As String
            Dim d As DateTime
            If DateTime.TryParse(m.Groups(1).Value.Trim(), CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, d) Then
                Return "'" & d.ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
            End If
            Return m.Value
        End Function

        ' SELECT TOP n ... becomes SELECT * FROM (SELECT ... LIMIT n), which also holds inside a UNION and a subquery.
        Private Function ReplaceTop(text As String) As String
            Dim m As Match = TopPattern.Match(text)
            While m.Success
                Dim bodyStart As Integer = m.Index + m.Length
                Dim depth As Integer = 0
                Dim k As Integer = bodyStart
                While k < text.Length
                    Dim c As Char = text(k)
                    If c = "("c Then
                        depth += 1
                    ElseIf c = ")"c Then
                        If depth = 0 Then Exit While
                        depth -= 1
                    ElseIf c = ";"c AndAlso depth = 0 Then
                        Exit While
                    ElseIf depth = 0 AndAlso (c = "U"c OrElse c = "u"c OrElse c = "E"c OrElse c = "e"c OrElse c = "I"c OrElse c = "i"c) Then
                        Dim e As Match = EndPattern.Match(text, k)
                        If e.Success AndAlso e.Index = k AndAlso (k = 0 OrElse Not Char.IsLetterOrDigit(text(k - 1))) Then Exit While
                    End If
                    k += 1
                End While
                Dim body As String = text.Substring(bodyStart, k - bodyStart).TrimEnd()
                Dim replacement As String = "SELECT * FROM (SELECT " & m.Groups(1).Value & body & " LIMIT " & m.Groups(2).Value & ") "
                text = text.Substring(0, m.Index) & replacement & text.Substring(k)
                m = TopPattern.Match(text, m.Index + 1)
            End While
            Return text
        End Function

        ' A parameter value as SQLite stores it: dates in the text form the #date# literals use.
        Friend Function ToSqliteValue(value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToString(DateFormat, CultureInfo.InvariantCulture)
            Return value
        End Function

        Friend Function ToDate(value As Object) As DateTime?
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime)
            Dim d As DateTime
            If DateTime.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return Nothing
        End Function

        Private _registered As Boolean

        Friend Sub RegisterFunctions()
            If _registered Then Return
            SqliteFunction.RegisterFunction(GetType(OleDbYearFunction))
            SqliteFunction.RegisterFunction(GetType(OleDbMonthFunction))
            _registered = True
        End Sub

    End Module

    ' Access Year(date).
    <SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public NotInheritable Class OleDbYearFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As DateTime? = OleDbSqlTranslator.ToDate(args(0))
            If d.HasValue Then Return d.Value.Year
            Return DBNull.Value
        End Function
    End Class

    ' Access Month(date).
    <SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public NotInheritable Class OleDbMonthFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As DateTime? = OleDbSqlTranslator.ToDate(args(0))
            If d.HasValue Then Return d.Value.Month
            Return DBNull.Value
        End Function
    End Class

End Namespace
