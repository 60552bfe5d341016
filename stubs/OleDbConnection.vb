' Stand-in for System.Data.OleDb.OleDbConnection (Mono has no OleDb and there is no Access engine here).
' The connection string's Data Source names the database file, which SQLite (Mono.Data.Sqlite) opens; the
' provider's other keys (Provider, Jet OLEDB:Database Password, ...) are not needed by SQLite. A workbook
' opened through the ACE provider with "Excel ..." Extended Properties is read into an in-memory SQLite
' database, one table per sheet (OleDbExcelWorkbook.vb).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If State <> ConnectionState.Closed Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                _connectionString = If(value, "")
            End Set
        End Property

        Private Function Setting(key As String) As String
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = _connectionString
            Dim v As Object = Nothing
            If b.TryGetValue(key, v) Then Return CStr(v)
            Return ""
        End Function

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Setting("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return If(_inner Is Nothing, "", _inner.ServerVersion)
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _inner IsNot Nothing AndAlso _inner.State = ConnectionState.Open Then Return ConnectionState.Open
                Return ConnectionState.Closed
            End Get
        End Property

        ' The SQLite connection the commands run on.
        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already Open (state=Open).")
            Dim path As String = DataSource
            If path = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            OleDbSqlTranslator.RegisterFunctions()
            If _inner IsNot Nothing Then _inner.Dispose()
            Dim extended As String = Setting("Extended Properties")
            If extended.IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0 Then
                _inner = New SqliteConnection("Data Source=:memory:")
                _inner.Open()
                OleDbExcelWorkbook.Load(_inner, path, Not Regex.IsMatch(extended, "HDR\s*=\s*NO", RegexOptions.IgnoreCase))
                Return
            End If
            ' Like Jet, opening a file that is not there fails; SQLite alone would make an empty one.
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            _inner = New SqliteConnection("Data Source=" & path & ";Version=3")
            _inner.Open()
        End Sub

        Public Overrides Sub Close()
            If _inner IsNot Nothing Then _inner.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _inner IsNot Nothing Then
                _inner.Dispose()
                _inner = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return DirectCast(BeginDbTransaction(IsolationLevel.Unspecified), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection.")
            Return New OleDbTransaction(Me, _inner.BeginTransaction())
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        ' The OLE DB schema rowsets the program asks for, read from SQLite's own catalogue.
        ' restrictions follow OLE DB: Tables {catalog, schema, table, type}, Columns {catalog, schema, table, column},
        ' Primary_Keys {catalog, schema, table}, Foreign_Keys {pk catalog, pk schema, pk table, fk catalog, fk schema, fk table},
        ' Indexes {catalog, schema, index, type, table}, Views {catalog, schema, table}, Procedures {catalog, schema, name, type}.
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("GetOleDbSchemaTable requires an open and available Connection.")
            Dim r = Function(i As Integer) As String
                        If restrictions Is Nothing OrElse i >= restrictions.Length OrElse restrictions(i) Is Nothing OrElse TypeOf restrictions(i) Is DBNull Then Return Nothing
                        Return CStr(restrictions(i))
                    End Function
            Dim result As New DataTable()
            If schema = OleDbSchemaGuid.Tables OrElse schema = OleDbSchemaGuid.Views Then
                Dim views As Boolean = schema = OleDbSchemaGuid.Views
                AddColumns(result, "TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", If(views, "VIEW_DEFINITION", "TABLE_TYPE"), "DESCRIPTION")
                For Each m As DataRow In Query("SELECT name, type, sql FROM sqlite_master WHERE type IN ('table', 'view') ORDER BY name").Rows
                    Dim name As String = CStr(m("name"))
                    Dim type As String = If(CStr(m("type")) = "view", "VIEW", If(name.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase), "SYSTEM TABLE", "TABLE"))
                    If views AndAlso type <> "VIEW" Then Continue For
                    If Not Matches(name, r(2)) OrElse (Not views AndAlso Not Matches(type, r(3))) Then Continue For
                    result.Rows.Add(DBNull.Value, DBNull.Value, name, If(views, m("sql"), type), DBNull.Value)
                Next
            ElseIf schema = OleDbSchemaGuid.Procedures Then
                ' SQLite keeps no stored procedures.
                AddColumns(result, "PROCEDURE_CATALOG", "PROCEDURE_SCHEMA", "PROCEDURE_NAME", "PROCEDURE_TYPE", "PROCEDURE_DEFINITION", "DESCRIPTION")
            ElseIf schema = OleDbSchemaGuid.Columns Then
                AddColumns(result, "TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "COLUMN_NAME")
                result.Columns.Add("ORDINAL_POSITION", GetType(Long))
                result.Columns.Add("COLUMN_HASDEFAULT", GetType(Boolean))
                result.Columns.Add("COLUMN_DEFAULT", GetType(String))
                result.Columns.Add("IS_NULLABLE", GetType(Boolean))
                result.Columns.Add("DATA_TYPE", GetType(Integer))
                result.Columns.Add("CHARACTER_MAXIMUM_LENGTH", GetType(Long))
                result.Columns.Add("NUMERIC_PRECISION", GetType(Integer))
                result.Columns.Add("NUMERIC_SCALE", GetType(Short))
                result.Columns.Add("DESCRIPTION", GetType(String))
                For Each t As String In TableNames(r(2))
                    For Each c As DataRow In Query("PRAGMA table_info(" & Quote(t) & ")").Rows
                        If Not Matches(CStr(c("name")), r(3)) Then Continue For
                        Dim declared As String = If(TypeOf c("type") Is DBNull, "", CStr(c("type")))
                        Dim oleType As Integer = OleDbTypeOf(declared)
                        Dim size As Match = Regex.Match(declared, "\(\s*(\d+)(?:\s*,\s*(\d+))?\s*\)")
                        Dim length As Object = DBNull.Value, precision As Object = DBNull.Value, scale As Object = DBNull.Value
                        If oleType = OleDbType.WChar Then
                            length = If(size.Success, CLng(size.Groups(1).Value), 0L)
                        ElseIf size.Success Then
                            precision = CInt(size.Groups(1).Value)
                            scale = If(size.Groups(2).Success, CShort(size.Groups(2).Value), 0S)
                        End If
                        result.Rows.Add(DBNull.Value, DBNull.Value, t, c("name"), CLng(c("cid")) + 1, Not TypeOf c("dflt_value") Is DBNull, c("dflt_value"),
                                        CLng(c("notnull")) = 0 AndAlso CLng(c("pk")) = 0, oleType, length, precision, scale, DBNull.Value)
                    Next
                Next
            ElseIf schema = OleDbSchemaGuid.Primary_Keys Then
                AddColumns(result, "TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "COLUMN_NAME")
                result.Columns.Add("ORDINAL", GetType(Long))
                result.Columns.Add("PK_NAME", GetType(String))
                For Each t As String In TableNames(r(2))
                    For Each c As DataRow In Query("PRAGMA table_info(" & Quote(t) & ")").Select("pk > 0", "pk")
                        result.Rows.Add(DBNull.Value, DBNull.Value, t, c("name"), CLng(c("pk")), "PrimaryKey")
                    Next
                Next
            ElseIf schema = OleDbSchemaGuid.Foreign_Keys Then
                AddColumns(result, "PK_TABLE_CATALOG", "PK_TABLE_SCHEMA", "PK_TABLE_NAME", "PK_COLUMN_NAME", "FK_TABLE_CATALOG", "FK_TABLE_SCHEMA", "FK_TABLE_NAME", "FK_COLUMN_NAME")
                result.Columns.Add("ORDINAL", GetType(Long))
                AddColumns(result, "UPDATE_RULE", "DELETE_RULE", "PK_NAME", "FK_NAME")
                For Each t As String In TableNames(r(5))
                    For Each k As DataRow In Query("PRAGMA foreign_key_list(" & Quote(t) & ")").Rows
                        If Not Matches(CStr(k("table")), r(2)) Then Continue For
                        Dim pkColumn As Object = k("to")
                        If TypeOf pkColumn Is DBNull Then
                            Dim keys() As DataRow = Query("PRAGMA table_info(" & Quote(CStr(k("table"))) & ")").Select("pk = " & (CLng(k("seq")) + 1))
                            If keys.Length > 0 Then pkColumn = keys(0)("name")
                        End If
                        result.Rows.Add(DBNull.Value, DBNull.Value, k("table"), pkColumn, DBNull.Value, DBNull.Value, t, k("from"), CLng(k("seq")) + 1,
                                        k("on_update"), k("on_delete"), "PrimaryKey", t & "_" & k("table") & "_" & k("id"))
                    Next
                Next
            ElseIf schema = OleDbSchemaGuid.Indexes Then
                AddColumns(result, "TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "INDEX_NAME")
                result.Columns.Add("PRIMARY_KEY", GetType(Boolean))
                result.Columns.Add("UNIQUE", GetType(Boolean))
                result.Columns.Add("ORDINAL_POSITION", GetType(Long))
                result.Columns.Add("COLUMN_NAME", GetType(String))
                For Each t As String In TableNames(r(4))
                    For Each ix As DataRow In Query("PRAGMA index_list(" & Quote(t) & ")").Rows
                        If Not Matches(CStr(ix("name")), r(2)) Then Continue For
                        For Each c As DataRow In Query("PRAGMA index_info(" & Quote(CStr(ix("name"))) & ")").Rows
                            result.Rows.Add(DBNull.Value, DBNull.Value, t, ix("name"), CStr(ix("origin")) = "pk", CLng(ix("unique")) <> 0, CLng(c("seqno")) + 1, c("name"))
                        Next
                    Next
                Next
            Else
                Throw New ArgumentException("The schema rowset " & schema.ToString() & " is not supported.")
            End If
            Return result
        End Function

        Private Shared Sub AddColumns(table As DataTable, ParamArray names() As String)
            For Each n As String In names
                table.Columns.Add(n, GetType(String))
            Next
        End Sub

        Private Shared Function Matches(value As String, restriction As String) As Boolean
            Return restriction Is Nothing OrElse String.Equals(value, restriction, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function Quote(name As String) As String
            Return "'" & name.Replace("'", "''") & "'"
        End Function

        Private Function TableNames(restriction As String) As List(Of String)
            Dim names As New List(Of String)
            For Each m As DataRow In Query("SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name").Rows
                If Matches(CStr(m("name")), restriction) Then names.Add(CStr(m("name")))
            Next
            Return names
        End Function

        Private Function Query(sql As String) As DataTable
            Dim table As New DataTable()
            Using cmd As SqliteCommand = _inner.CreateCommand()
                cmd.CommandText = sql
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
            Return table
        End Function

        ' The OLE DB type code for a column's declared SQLite type.
        Private Shared Function OleDbTypeOf(declared As String) As Integer
            Dim d As String = declared.ToUpperInvariant()
            If d.Contains("SMALLINT") Then Return OleDbType.SmallInt
            If d.Contains("TINYINT") OrElse d.Contains("BYTE") Then Return 17
            If d.Contains("INT") OrElse d.Contains("COUNTER") OrElse d.Contains("AUTOINCREMENT") Then Return OleDbType.Integer
            If d.Contains("REAL") OrElse d.Contains("SINGLE") Then Return OleDbType.Single
            If d.Contains("DOUBLE") OrElse d.Contains("FLOAT") Then Return OleDbType.Double
            If d.Contains("CURRENCY") OrElse d.Contains("MONEY") Then Return OleDbType.Currency
            If d.Contains("DATE") OrElse d.Contains("TIME") Then Return OleDbType.Date
            If d.Contains("BIT") OrElse d.Contains("BOOL") OrElse d.Contains("YESNO") Then Return OleDbType.Boolean
            If d.Contains("DECIMAL") OrElse d.Contains("NUMERIC") Then Return 131
            If d.Contains("GUID") Then Return 72
            If d.Contains("BLOB") OrElse d.Contains("BINARY") OrElse d.Contains("IMAGE") OrElse d.Contains("OLE") Then Return 128
            ' Jet reports every text column, memo included, as WChar.
            Return OleDbType.WChar
        End Function

    End Class

End Namespace
