' Writes a report as JSON text to the inherited output stream. Configure stores the row, the
' details table, the connection and the counts, builds a year-month title, and then calls
' Generate. Generate writes a header, an info block and an acc_map list. When the details table
' has rows, it also writes a section with one entry per row. It finishes with the inherited
' WriteHeader output and a footer that carries the app title.
Imports System.IO

Public NotInheritable Class ReportWriter2
    Inherits ReportGenerator

    ''' <summary>
    ''' Generate reads acc_name and save_name from this row, so it must be set before Generate runs.
    ''' </summary>
    Private d_info As DataRow
    ''' <summary>
    ''' If this is Nothing or has no rows, Generate skips the second acc_map key and the whole
    ''' details section.
    ''' </summary>
    Private d_note As DataTable
    Private d_account As DataTable
    Private d_count As DataTable
    Private d_repay As DataTable
    ''' <summary>
    ''' Set only by Configure, and written as the second acc_map key.
    ''' </summary>
    Private d_title As String

    Public Function Row() As DataRow
        Return Me.d_info
    End Function

    Public Sub SetRow(value As DataRow)
        Me.d_info = value
    End Sub

    Public Function GetDetails() As DataTable
        Return Me.d_note
    End Function

    Public Sub SetDetails(value As DataTable)
        Me.d_note = value
    End Sub

    Public Function GetOptions() As DataTable
        Return Me.d_account
    End Function

    Public Sub SetOptions(value As DataTable)
        Me.d_account = value
    End Sub

    Public Function GetExtras() As DataTable
        Return Me.d_count
    End Function

    Public Sub SetExtras(value As DataTable)
        Me.d_count = value
    End Sub

    Public Function GetSummary() As DataTable
        Return Me.d_repay
    End Function

    Public Sub SetSummary(value As DataTable)
        Me.d_repay = value
    End Sub

    Public Overrides Sub Generate()

        ' The text is encoded with the system default encoding, and its BodyName is written into
        ' the header so a reader can decode it.
        Dim sr As StreamWriter = New StreamWriter(Me._outputStream, System.Text.Encoding.Default)
        Dim acc_name As String = String.Empty
        ' OrElse stops CStr from running on DBNull; both DBNull and "" become "无".
        If Row()("acc_name") Is DBNull.Value OrElse CStr(Row()("acc_name")).Length = 0 Then
            acc_name = "无"
        Else
            acc_name = CStr(Row()("acc_name"))
        End If
        ' save_name has no DBNull check, and CStr of DBNull throws InvalidCastException.
        Dim save_name As String = CStr(Row()("save_name"))
        ' The first row of this result supplies acc_rid for every detail row. That row must exist
        ' whenever the details table has rows, or Rows(0) throws.
        Dim __query As String = "SELECT '" & 1 & "' As acc_name,SELECT_GROUP_ACCOUNT_CURRENCY_RATIO()"
        Dim __table As DataTable = LedgerReports.QueryTable(__query)

        sr.WriteLine("{")
        sr.WriteLine("""header"": {")
        sr.WriteLine("""encoding"":""" + System.Text.Encoding.Default.BodyName + """,")
        sr.WriteLine("""title"":""" + save_name + """")
        sr.WriteLine("},")

        sr.WriteLine("""body"": {")
        sr.WriteLine("""info"":{")
        ' This line ends with a comma because acc_list always follows it.
        If Me._externalStream Then
            sr.WriteLine("""sub_acc"":""相对账套：" + GetFileName() + """,")
        End If

        sr.WriteLine("""acc_list"":[")
        sr.WriteLine("""账簿收支"",")
        sr.WriteLine("""账簿明细""")
        sr.WriteLine("],")
        sr.WriteLine("""version"":""" + GetConnection().SettingsVersion + """")
        sr.WriteLine("},")
        sr.WriteLine("""acc_label"":{")
        sr.WriteLine("""speaker"":"" """)
        sr.WriteLine("},")
        sr.WriteLine("""acc_title"":{")
        sr.WriteLine("""speaker"":""" + save_name + """")
        sr.WriteLine("},")
        sr.WriteLine("""acc_desc"":{""text"":"" ""},")
        sr.WriteLine("""acc_key"":"" "",")
        sr.WriteLine("""acc_map"":[")
        sr.WriteLine("{")
        sr.WriteLine("""key"":""" + acc_name + """")
        sr.WriteLine("}")

        ' When there are detail rows, the title from Configure is added as a second key, and a
        ' sections array opens with a column-name entry c0 to c4.
        If Not GetDetails() Is Nothing AndAlso GetDetails().Rows.Count > 0 Then

            sr.WriteLine(",")
            sr.WriteLine("{")
            sr.WriteLine("""key"":""" + d_title + """")
            sr.WriteLine("}")
            sr.WriteLine("]},")
            sr.WriteLine("""sections"": [")
            sr.WriteLine("{")
            sr.WriteLine("""name"": ""账簿明细"",")
            sr.WriteLine("""data"": [")
            sr.WriteLine("{")
            sr.WriteLine("""c0"": ""类型"",""c1"": ""时间"",""c2"": ""人"",""c3"": ""事"",""c4"": ""物""")
            sr.WriteLine("},")

            ' Every row is written. A table of 5 rows gives 5 entries, and a table of 1 row
            ' gives one.
            For i As Long = 0 To GetDetails().Rows.Count - 1 Step 1

                Dim remark_row As DataRow = GetDetails().Rows(i)
                ' The single row of __table is read for every detail row.
                Dim remark_account As DataRow = __table.Rows(0)
                Dim objt As String = Me._sectionTitle
                ' A DBNull fid becomes an empty string.
                Dim flag As String = CStr(IIf(IsDBNull(remark_row("fid")), String.Empty, remark_row("fid")))
                sr.WriteLine("{")

                Dim acc_rid As String = CStr(IIf(IsDBNull(remark_account("acc_rid")), String.Empty, remark_account("acc_rid")))
                Dim objz As String = CStr(IIf(IsDBNull(remark_row("cdate")), String.Empty, remark_row("cdate")))
                ' The label is chosen here. For example, "12978_a" passes this test, while
                ' "12978a" does not because IndexOf returns -1, so that row writes only its fid.
                If acc_rid.StartsWith("12978") AndAlso acc_rid.IndexOf("_") > 0 Then

                    ' Or evaluates all three operands. A full label with the formatted cdate is
                    ' written unless both row ids equal "19700101" and the connection is enabled.
                    If remark_row("acc_rid") <> "19700101" Or remark_row("acc_sid") <> "19700101" Or Not GetConnection().IsEnabled Then
                        sr.WriteLine("""c0"": """ + objt + " - " + FormatTriple(objz, "yyyy", " =>") + " - " + flag + """,")
                    Else
                        sr.WriteLine("""c0"": """ + objt + " - " + flag + """,")
                    End If
                Else
                    sr.WriteLine("""c0"": """ + flag + """,")
                End If

                sr.WriteLine("""c1"": """ & remark_row("cdate") & """,")
                sr.WriteLine("""c2"": """ & remark_row("acc_rid") & """,")
                sr.WriteLine("""c3"": """ & remark_row("acc_sid") & """")

                ' Every entry ends with a comma, and the trailing "{}" written after the loop
                ' gives the last comma a following element.
                sr.WriteLine("},")
            Next

            sr.WriteLine("{}]")
            sr.WriteLine("}")
        End If

        ' WriteHeader is inherited and writes through the same writer before the closing bracket.
        WriteHeader(sr)
        sr.WriteLine("]")
        sr.WriteLine("""footer"": {")
        sr.WriteLine("""app"":""" + AppInfo.AppTitle + """")
        sr.WriteLine("}")
        sr.WriteLine("}")
        sr.WriteLine(",""breaker"":"" """)
        sr.WriteLine("}")
        ' Flushing pushes all buffered text into _outputStream, since the writer is not closed in
        ' this method.
        sr.Flush()
    End Sub

    ''' <summary>
    ''' The setters run before Generate because Generate reads the row, the details and the
    ''' connection, so each call writes one complete report.
    ''' </summary>
    Public Sub Configure(ByVal row As DataRow, ByVal details As DataTable, ByVal connection As ResourceInstaller, ByVal primaryKeyCount As Integer, ByVal indexCount As Integer, ByVal uniqueCount As Integer, ByVal foreignKeyCount As Integer, ByVal extraCount As Integer, ByVal sequenceCount As Integer)
        SetRow(row)
        SetDetails(details)
        SetConnection(connection)
        SetPrimaryKeyCount(primaryKeyCount)
        SetIndexCount(indexCount)
        SetUniqueCount(uniqueCount)
        _foreignKeyCount = foreignKeyCount
        _extraCount = extraCount
        _sequenceCount = sequenceCount
        ' SequenceNumber is used as the year and Attempts as the month, so a month outside 1 to 12
        ' makes DaysInMonth throw before Generate runs.
        Dim lastDay As DateTime = New DateTime(GetConnection().SequenceNumber, GetConnection().Attempts, DateTime.DaysInMonth(GetConnection().SequenceNumber, GetConnection().Attempts))
        ' For example, year 2023 and month 4 give "2023年4月".
        d_title = GetConnection().SequenceNumber & "年" & GetConnection().Attempts & "月"
        Generate()
    End Sub

End Class
