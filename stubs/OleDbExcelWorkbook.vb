' Part of the System.Data.OleDb stand-in: what the ACE provider does for an "Excel ..." connection.
' The workbook (or every workbook in the folder that Data Source names) is read with ExcelDataReader and
' each sheet becomes a table of an in-memory SQLite database, named as the sheet and also as "sheet$"
' (in a folder, files are read in name order and the first holding a sheet name gives that table).
' With HDR=YES the first row gives the column names (F1, F2, ... where empty); a column whose values are
' all numbers or all dates gets that type, any other column is text (as IMEX=1 reads mixed columns).
Imports System.Globalization
Imports System.IO
Imports ExcelDataReader
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module OleDbExcelWorkbook

        Friend Sub Load(database As SqliteConnection, path As String, headerRow As Boolean)
            If Directory.Exists(path) Then
                For Each file As String In Directory.GetFiles(path).OrderBy(Function(f) f, StringComparer.Ordinal)
                    Dim sheets As List(Of KeyValuePair(Of String, List(Of Object())))
                    Try
                        sheets = ReadWorkbook(file)
                    Catch ex As Exceptions.ExcelReaderException
                        Continue For ' not a workbook
                    End Try
                    For Each sheet In sheets
                        AddSheet(database, sheet.Key, sheet.Value, headerRow)
                    Next
                Next
            ElseIf File.Exists(path) Then
                For Each sheet In ReadWorkbook(path)
                    AddSheet(database, sheet.Key, sheet.Value, headerRow)
                Next
            Else
                Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
        End Sub

        Private Function ReadWorkbook(file As String) As List(Of KeyValuePair(Of String, List(Of Object())))
            Dim sheets As New List(Of KeyValuePair(Of String, List(Of Object())))
            Using stream As FileStream = IO.File.Open(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim rows As New List(Of Object())
                        While reader.Read()
                            Dim values(reader.FieldCount - 1) As Object
                            For i As Integer = 0 To reader.FieldCount - 1
                                values(i) = reader.GetValue(i)
                            Next
                            rows.Add(values)
                        End While
                        sheets.Add(New KeyValuePair(Of String, List(Of Object()))(reader.Name, rows))
                    Loop While reader.NextResult()
                End Using
            End Using
            Return sheets
        End Function

        Private Sub AddSheet(database As SqliteConnection, name As String, rows As List(Of Object()), headerRow As Boolean)
            ' In a folder, a sheet name met in an earlier workbook keeps that workbook's sheet.
            Using check As SqliteCommand = database.CreateCommand()
                check.CommandText = "SELECT count(*) FROM sqlite_master WHERE name = ? COLLATE NOCASE"
                check.Parameters.Add(New SqliteParameter() With {.Value = name})
                If CLng(check.ExecuteScalar()) > 0 Then Return
            End Using
            Dim width As Integer = 0
            For Each r In rows
                width = Math.Max(width, r.Length)
            Next
            Dim names As New List(Of String)
            For i As Integer = 0 To width - 1
                Dim n As String = ""
                If headerRow AndAlso rows.Count > 0 AndAlso i < rows(0).Length AndAlso rows(0)(i) IsNot Nothing Then n = Convert.ToString(rows(0)(i), CultureInfo.InvariantCulture).Trim()
                If n = "" OrElse names.Contains(n, StringComparer.OrdinalIgnoreCase) Then n = "F" & (i + 1)
                names.Add(n)
            Next
            Dim data As List(Of Object()) = If(headerRow AndAlso rows.Count > 0, rows.Skip(1).ToList(), rows)

            Dim types(width - 1) As String
            For i As Integer = 0 To width - 1
                Dim allNumbers As Boolean = True, allDates As Boolean = True
                For Each r In data
                    Dim v As Object = If(i < r.Length, r(i), Nothing)
                    If v Is Nothing Then Continue For
                    If Not TypeOf v Is Double Then allNumbers = False
                    If Not TypeOf v Is DateTime Then allDates = False
                Next
                types(i) = If(allNumbers, "DOUBLE", If(allDates, "DATETIME", "TEXT"))
            Next

            Dim columns As String = String.Join(", ", Enumerable.Range(0, width).Select(Function(i) "[" & names(i) & "] " & types(i)))
            Execute(database, "CREATE TABLE [" & name & "] (" & columns & ")")
            Execute(database, "CREATE VIEW [" & name & "$] AS SELECT * FROM [" & name & "]")
            Using tx As SqliteTransaction = database.BeginTransaction()
                Using insert As SqliteCommand = database.CreateCommand()
                    insert.CommandText = "INSERT INTO [" & name & "] VALUES (" & String.Join(", ", Enumerable.Repeat("?", width)) & ")"
                    insert.Transaction = tx
                    For i As Integer = 0 To width - 1
                        insert.Parameters.Add(New SqliteParameter())
                    Next
                    For Each r In data
                        For i As Integer = 0 To width - 1
                            Dim v As Object = If(i < r.Length, r(i), Nothing)
                            If v IsNot Nothing AndAlso types(i) = "TEXT" AndAlso Not TypeOf v Is String Then v = Convert.ToString(v, CultureInfo.InvariantCulture)
                            insert.Parameters(i).Value = OleDbSqlTranslator.ToSqliteValue(v)
                        Next
                        insert.ExecuteNonQuery()
                    Next
                End Using
                tx.Commit()
            End Using
        End Sub

        Private Sub Execute(database As SqliteConnection, sql As String)
            Using cmd As SqliteCommand = database.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Module

End Namespace
