' Reads database structure over an OLE DB connection and reshapes it into DataTables: table lists,
' column details, primary keys, foreign keys and indexes, plus ad-hoc query results. Open builds
' the single shared connection from the connection string of the adapter manager set in the
' constructor, and every reading method uses that connection, so Open must come first and Close
' last. Most reading methods wrap their work in Try and return Nothing on any failure, including a
' call before Open or after Close. Two methods return fixed three-row lists that need no
' connection.
Imports System
Imports System.Data
Imports Microsoft.VisualBasic
Imports System.Data.OleDb

<ExportInfo("MySql 4.0", "MySql4.0")>
Public NotInheritable Class db_MySql40Database
    Inherits TableAdapterBase
    ''' <summary>
    ''' Shared by every schema and query method; it is Nothing until Open runs and again after
    ''' Close.
    ''' </summary>
    Private conn As OleDbConnection
    Public Sub New()
        ' Open reads its connection string from this manager, so it must be set before any
        ' connection exists.
        SetAdapterManager(New ServerInfo())
    End Sub


    Public Overrides Sub Open()
        conn = New OleDbConnection(GetAdapterManager().DBConnectionString())
        conn.Open()
    End Sub

    Public Overrides Sub Close()
        ' Not inside Try: calling Close before Open, or twice, fails on the Nothing reference and
        ' the exception reaches the caller.
        conn.Close()
        ' Later schema calls then fail inside their own Try blocks and return Nothing.
        conn = Nothing


    End Sub

    Public Overrides Function GetTables() As DataTable
        Try

            ' The fourth restriction filters on table type, so only rows of type "table" come
            ' back; catalog, schema and name are left open.
            Dim TablesList As DataTable = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New [Object]() {Nothing, Nothing, Nothing, _
             "table"})

            Dim NewTable As New DataTable("tables")
            NewTable.Columns.Add("TABLE_NAME")
            NewTable.Columns.Add("description")
            Dim row As DataRow
            For Each schemarow As DataRow In TablesList.Rows
                row = NewTable.NewRow()
                ' The last character of each name is cut off, so a seven-character name keeps its
                ' first six. An empty name makes Substring throw, and the Catch returns Nothing
                ' for the whole list.
                row("TABLE_NAME") = CStr(schemarow("TABLE_NAME")).Substring(0, (CStr(schemarow("TABLE_NAME")).Length - 1))
                ' A missing description becomes an empty string, so callers never see DBNull in
                ' this column.
                If schemarow("DESCRIPTION") Is DBNull.Value Then
                    row("description") = String.Empty
                Else
                    row("description") = schemarow("DESCRIPTION")
                End If
                NewTable.Rows.Add(row)
            Next
            Return NewTable
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetViews() As DataTable
        Return Nothing
    End Function

    Public Overrides Function GetAll() As DataTable
        Return Nothing
    End Function

    Public Overrides Function GetByKey(ByVal table_name As String) As DataTable
        Try

            ' The third restriction is the primary-key table name, so this returns foreign keys
            ' that refer to table_name, as the provider's raw schema table.
            Return conn.GetOleDbSchemaTable(OleDbSchemaGuid.Foreign_Keys, New [Object]() {Nothing, Nothing, table_name, Nothing})
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetByName(ByVal view_name As String) As DataTable
        Return Nothing
    End Function

    Public Overrides Function GetByCode(ByVal table_name As String) As DataTable
        Try
            Dim tableinfo As DataTable = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Columns, New [Object]() {Nothing, Nothing, table_name, Nothing})
            Dim v As New DataView(tableinfo)
            ' Sorting by ORDINAL_POSITION makes the output follow the table's column order rather
            ' than the provider's row order.
            v.Sort = "ORDINAL_POSITION"
            Dim NewTable As New DataTable("column")
            NewTable.Columns.Add("COLUMN_NAME")
            NewTable.Columns.Add("TABLE_NAME")
            NewTable.Columns.Add("NUMERIC_PRECISION")
            NewTable.Columns.Add("NUMERIC_SCALE")
            NewTable.Columns.Add("IS_NULLABLE")
            NewTable.Columns.Add("CHARACTER_MAXIMUM_LENGTH")
            NewTable.Columns.Add("COLUMN_DEFAULT")
            NewTable.Columns.Add("DESCRIPTION")
            NewTable.Columns.Add("数据库类型编号")

            Dim row As DataRow
            For i As Integer = 0 To v.Count - 1
                Dim schemarow As DataRowView = v(i)
                row = NewTable.NewRow()
                row("COLUMN_NAME") = schemarow("COLUMN_NAME")
                row("TABLE_NAME") = schemarow("TABLE_NAME")
                row("NUMERIC_PRECISION") = schemarow("NUMERIC_PRECISION")
                row("NUMERIC_SCALE") = schemarow("NUMERIC_SCALE")
                ' Only the text "FALSE", in any letter case, becomes "False"; any other value becomes "True". A
                ' DBNull here makes CStr throw, so the whole call returns Nothing.
                row("IS_NULLABLE") = IIf(UCase(CStr(schemarow("IS_NULLABLE"))) = "FALSE", "False", "True")
                row("CHARACTER_MAXIMUM_LENGTH") = schemarow("CHARACTER_MAXIMUM_LENGTH")
                row("COLUMN_DEFAULT") = schemarow("COLUMN_DEFAULT")
                row("DESCRIPTION") = schemarow("DESCRIPTION")
                ' Every row gets the same fixed text here; nothing from the schema feeds this
                ' column.
                row("数据库类型编号") = "数据库类型"

                NewTable.Rows.Add(row)

            Next
            Return NewTable


        Catch
            Return Nothing
        End Try
    End Function
    Public Overrides Function GetByDate(ByVal table_name As String) As DataTable
        Try

            ' Restricts by catalog, schema and table name, the first three primary-key restriction
            ' positions.
            Dim TablePrimary_Keys As DataTable = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Primary_Keys, New [Object]() {Nothing, Nothing, table_name})
            Dim NewTable As New DataTable("primarykey")
            NewTable.Columns.Add("TABLE_NAME")
            NewTable.Columns.Add("NUMERIC_PRECISION")
            Dim row As DataRow
            For Each schemarow As DataRow In TablePrimary_Keys.Rows
                ' Only rows whose PRIMARY_KEY is exactly "primary", case-sensitive, are copied; a
                ' DBNull here makes CStr throw and the call returns Nothing.
                If CStr(schemarow("PRIMARY_KEY")) = "primary" Then
                    row = NewTable.NewRow()
                    row("TABLE_NAME") = schemarow("TABLE_NAME")
                    row("NUMERIC_PRECISION") = schemarow("NUMERIC_PRECISION")
                    NewTable.Rows.Add(row)
                End If
            Next
            Return NewTable

        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetByCategory(ByVal table_name As String) As DataTable
        Try

            ' table_name sits in the fifth slot, the table name for index rows; the third slot
            ' (index name) and fourth (index type) stay open.
            Return conn.GetOleDbSchemaTable(OleDbSchemaGuid.Indexes, New [Object]() {Nothing, Nothing, Nothing, Nothing, table_name})
        Catch
            Return Nothing
        End Try
    End Function

    Public Overrides Function GetRecent() As DataTable
        ' Three fixed rows with the same text in both columns; GetActive builds an identical set
        ' under different table and column names.
        Dim NewTable As New DataTable("database_data_type")
        NewTable.Columns.Add("数据库数据类型")
        NewTable.Columns.Add("数据库类型编号")
        Dim row As DataRow

        row = NewTable.NewRow()
        row(0) = "MySql 数据库类型 1"
        row(1) = "MySql 数据库类型 1"
        NewTable.Rows.Add(row)

        row = NewTable.NewRow()
        row(0) = "MySql 数据库类型 2"
        row(1) = "MySql 数据库类型 2"
        NewTable.Rows.Add(row)

        row = NewTable.NewRow()
        row(0) = "MySql 数据库类型 3"
        row(1) = "MySql 数据库类型 3"
        NewTable.Rows.Add(row)


        Return NewTable
    End Function

    Public Overrides Function GetActive() As DataTable
        Dim NewTable As New DataTable("data_type_list")
        NewTable.Columns.Add("数据类型")
        NewTable.Columns.Add("类型编号")
        Dim row As DataRow

        row = NewTable.NewRow()
        row(0) = "MySql 数据库类型 1"
        row(1) = "MySql 数据库类型 1"
        NewTable.Rows.Add(row)

        row = NewTable.NewRow()
        row(0) = "MySql 数据库类型 2"
        row(1) = "MySql 数据库类型 2"
        NewTable.Rows.Add(row)

        row = NewTable.NewRow()
        row(0) = "MySql 数据库类型 3"
        row(1) = "MySql 数据库类型 3"
        NewTable.Rows.Add(row)


        Return NewTable
    End Function

    ''' <summary>
    ''' When tablename is left empty, the returned table keeps whatever name
    ''' QueryRunner.GetDataTable gave it.
    ''' </summary>
    Public Overrides Function GetByRange(ByVal sql As String, Optional ByVal tablename As String = "") As DataTable
        Dim dt As New DataTable
        Try
            ' sql runs as plain command text on the shared connection, so Open must have been
            ' called; any failure yields Nothing.
            dt = QueryRunner.GetDataTable(conn, CommandType.Text, sql)
            If tablename <> String.Empty Then
                dt.TableName = tablename
            End If
            Return dt
        Catch
            Return Nothing
        End Try
    End Function


End Class
