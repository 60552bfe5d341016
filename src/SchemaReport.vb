' Writes a schema report for one table to the output stream inherited from ReportGenerator. The
' report has a header, then columns, indexes and foreign keys sections built from the supplied
' DataTables, then a constraints section driven by three counts. Configure stores the table row,
' the tables, the connection and the counts, then calls Generate at once, so every input must be
' supplied before generation. All fixed text and all column names are read from
' ResourceStrings.ect, so the output layout is defined there. Generate flushes its writer at the
' end but never closes it.
Imports System.IO

Public NotInheritable Class SchemaReport
    Inherits ReportGenerator

    ''' <summary>
    ''' Supplies the table's name and its comment for the header.
    ''' </summary>
    Private _tableRow As DataRow
    Private _columnTable As DataTable
    ''' <summary>
    ''' Scanned once for every column row to decide the key mark. It must be non-Nothing whenever
    ''' the column table has rows, because it is used without a check.
    ''' </summary>
    Private _primaryKeyTable As DataTable
    Private _indexTable As DataTable
    Private _foreignKeyTable As DataTable

    Public Function GetTableRow() As DataRow
        Return _tableRow
    End Function

    Public Sub SetTableRow(ByVal value As DataRow)
        _tableRow = value
    End Sub

    Public Function GetColumnTable() As DataTable
        Return _columnTable
    End Function

    Public Sub SetColumnTable(ByVal value As DataTable)
        _columnTable = value
    End Sub

    Public Function GetPrimaryKeyTable() As DataTable
        Return _primaryKeyTable
    End Function

    Public Sub SetPrimaryKeyTable(ByVal value As DataTable)
        _primaryKeyTable = value
    End Sub

    Public Function GetIndexTable() As DataTable
        Return _indexTable
    End Function

    Public Sub SetIndexTable(ByVal value As DataTable)
        _indexTable = value
    End Sub

    Public Function GetForeignKeyTable() As DataTable
        Return _foreignKeyTable
    End Function

    Public Sub SetForeignKeyTable(ByVal value As DataTable)
        _foreignKeyTable = value
    End Sub

    Public Overrides Sub Generate()
        ' The same encoding is used for writing and for the BodyName printed in the header, so the
        ' declared encoding matches the bytes written.
        Dim writer As New StreamWriter(_outputStream, System.Text.Encoding.Default)
        Dim tableComment As String = String.Empty
        ' OrElse keeps CStr from running on DBNull. A null or zero-length comment is replaced by
        ' the shared fallback string, which also serves for missing null marks, defaults and
        ' descriptions.
        If GetTableRow()(ResourceStrings.ect(2145813655)) Is DBNull.Value OrElse CStr(GetTableRow()(ResourceStrings.ect(2145813655))).Length = 0 Then
            tableComment = ResourceStrings.ect(2145827361)
        Else
            tableComment = CStr(GetTableRow()(ResourceStrings.ect(2145813655)))
        End If
        ' The name column must not be DBNull, because CStr would throw. The name is also compared
        ' against foreign key tables below to decide how each table is written.
        Dim tableName As String = CStr(GetTableRow()(ResourceStrings.ect(2145871406)))

        writer.WriteLine(ResourceStrings.ect(2145824280))
        writer.WriteLine(ResourceStrings.ect(2145824277))
        writer.WriteLine(ResourceStrings.ect(2145824260) & System.Text.Encoding.Default.BodyName & ResourceStrings.ect(2145824383))
        writer.WriteLine(ResourceStrings.ect(2145824372) & tableName & ResourceStrings.ect(2145824667))
        writer.WriteLine(ResourceStrings.ect(2145824650))
        writer.WriteLine(ResourceStrings.ect(2145824719))
        writer.WriteLine(ResourceStrings.ect(2145824767))
        writer.WriteLine(ResourceStrings.ect(2145823882))
        writer.WriteLine(ResourceStrings.ect(2145823925))
        writer.WriteLine(ResourceStrings.ect(2145823945))
        writer.WriteLine(ResourceStrings.ect(2145823755))
        ' The header needs a connection, because GetConnection() is called without a check.
        writer.WriteLine(ResourceStrings.ect(2145823785) & GetConnection().SettingsVersion() & ResourceStrings.ect(2145823856))
        writer.WriteLine(ResourceStrings.ect(2145824159))
        writer.WriteLine(ResourceStrings.ect(2145824217))
        writer.WriteLine(ResourceStrings.ect(2145824199))
        writer.WriteLine(ResourceStrings.ect(2145824237))
        writer.WriteLine(ResourceStrings.ect(2145824022))
        writer.WriteLine(ResourceStrings.ect(2145824052) & tableName & ResourceStrings.ect(2145819636))
        writer.WriteLine(ResourceStrings.ect(2145824237))
        writer.WriteLine(ResourceStrings.ect(2145824068))
        writer.WriteLine(ResourceStrings.ect(2145824106))
        writer.WriteLine(ResourceStrings.ect(2145813670))
        writer.WriteLine(ResourceStrings.ect(2145821380))
        writer.WriteLine(ResourceStrings.ect(2145821424) & tableComment)
        writer.WriteLine(ResourceStrings.ect(2145821422))

        ' Columns
        If GetColumnTable() IsNot Nothing AndAlso GetColumnTable().Rows.Count > 0 Then
            ' Reached only when the column table exists and has rows; otherwise the whole section,
            ' headings included, is left out. The index and foreign key sections follow the same
            ' rule.
            writer.WriteLine(ResourceStrings.ect(2145819418))
            writer.WriteLine(ResourceStrings.ect(2145821211))
            writer.WriteLine(ResourceStrings.ect(2145821242))
            writer.WriteLine(ResourceStrings.ect(2145821298))
            writer.WriteLine(ResourceStrings.ect(2145813506))
            writer.WriteLine(ResourceStrings.ect(2145813546))
            writer.WriteLine(ResourceStrings.ect(2145819442))
            writer.WriteLine(ResourceStrings.ect(2145819484))
            writer.WriteLine(ResourceStrings.ect(2145813631))
            writer.WriteLine(ResourceStrings.ect(2145820779))
            For Each columnRow As DataRow In GetColumnTable().Rows
                ' The mark starts as the non-key value and switches to the key value when any
                ' primary key row names the same column; later matches set the same value again.
                Dim keyMark As String = ResourceStrings.ect(2145819515)
                Dim columnName As String = CStr(columnRow(ResourceStrings.ect(2145819508)))
                For Each keyRow As DataRow In GetPrimaryKeyTable().Rows
                    If columnName = CStr(keyRow(ResourceStrings.ect(2145819508))) Then
                        keyMark = ResourceStrings.ect(2145818778)
                    End If
                Next

                Dim dataType As String = String.Empty
                ' When the second column is DBNull, the type name is written alone. Otherwise the
                ' three listed names print bare, and any other name gets that value wrapped
                ' between two resource strings. For example, name T with value 50 becomes T, then
                ' the opening string, then 50, then the closing string.
                If columnRow(ResourceStrings.ect(2145813948)) Is DBNull.Value Then
                    dataType = CStr(columnRow(ResourceStrings.ect(2145813983)))
                Else
                    ' The type name is lower-cased before matching, so the listed case strings can
                    ' match only if they are themselves lower case.
                    Select Case CStr(columnRow(ResourceStrings.ect(2145813983))).ToLower()
                        Case ResourceStrings.ect(2145813967), ResourceStrings.ect(2145698374), ResourceStrings.ect(2145698038)
                            dataType = CStr(columnRow(ResourceStrings.ect(2145813983)))
                        Case Else
                            dataType = CStr(columnRow(ResourceStrings.ect(2145813983))) & ResourceStrings.ect(2145667047) & CStr(columnRow(ResourceStrings.ect(2145813948))) & ResourceStrings.ect(2145766860)
                    End Select
                End If

                Dim nullMark As String
                ' Select Case True takes the first true case. Both conditions give one mark, only
                ' the text condition gives a second, only the flag equal to 1 gives a third, and
                ' neither gives the fallback. And does not short-circuit, so both columns are
                ' always read, and CInt needs a non-null flag.
                Select Case True
                    Case CStr(columnRow(ResourceStrings.ect(2145818773))).ToLower() = ResourceStrings.ect(2145818811) And CInt(columnRow(ResourceStrings.ect(2145818801))) = 1
                        nullMark = ResourceStrings.ect(2145818791)
                    Case CStr(columnRow(ResourceStrings.ect(2145818773))).ToLower() = ResourceStrings.ect(2145818811)
                        nullMark = ResourceStrings.ect(2145818821)
                    Case CInt(columnRow(ResourceStrings.ect(2145818801))) = 1
                        nullMark = ResourceStrings.ect(2145818868)
                    Case Else
                        nullMark = ResourceStrings.ect(2145827361)
                End Select

                ' DBNull defaults and descriptions become the fallback string; any other value is
                ' converted with CStr after IIf picks it.
                Dim defaultValue As String = CStr(IIf(columnRow(ResourceStrings.ect(2145818649)) Is DBNull.Value, ResourceStrings.ect(2145827361), columnRow(ResourceStrings.ect(2145818649))))
                Dim description As String = CStr(IIf(columnRow(ResourceStrings.ect(2145813655)) Is DBNull.Value, ResourceStrings.ect(2145827361), columnRow(ResourceStrings.ect(2145813655))))

                writer.WriteLine(ResourceStrings.ect(2145821082))
                ' Each column becomes one block between row delimiters: the key mark and name,
                ' then type, null mark, default and description, in that order.
                writer.WriteLine(ResourceStrings.ect(2145822055) & keyMark & ResourceStrings.ect(2145818626) & columnName & ResourceStrings.ect(2145826910))
                writer.WriteLine(ResourceStrings.ect(2145826080) & dataType & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145813824) & nullMark & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145826080) & defaultValue & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145821172) & description & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145820779))
            Next
            writer.WriteLine(ResourceStrings.ect(2145820971))
            writer.WriteLine(ResourceStrings.ect(2145821016))
        End If

        ' Indexes
        If GetIndexTable() IsNot Nothing AndAlso GetIndexTable().Rows.Count > 0 Then
            writer.WriteLine(ResourceStrings.ect(2145818676))
            writer.WriteLine(ResourceStrings.ect(2145818688))
            writer.WriteLine(ResourceStrings.ect(2145818725))
            writer.WriteLine(ResourceStrings.ect(2145819095))
            writer.WriteLine(ResourceStrings.ect(2145818904))
            writer.WriteLine(ResourceStrings.ect(2145818937))
            writer.WriteLine(ResourceStrings.ect(2145818964))
            writer.WriteLine(ResourceStrings.ect(2145818978))
            writer.WriteLine(ResourceStrings.ect(2145820351))
            ' Each index row gives one block with its name, its column and two further fields; all
            ' four are read with CStr, so none may be DBNull.
            For Each indexRow As DataRow In GetIndexTable().Rows
                Dim indexName As String = CStr(indexRow(ResourceStrings.ect(2145820326)))
                Dim indexColumn As String = CStr(indexRow(ResourceStrings.ect(2145819508)))
                Dim indexSetting As String = CStr(indexRow(ResourceStrings.ect(2145820375)))
                Dim indexOption As String = CStr(indexRow(ResourceStrings.ect(2145820352)))
                writer.WriteLine(ResourceStrings.ect(2145820400))
                writer.WriteLine(ResourceStrings.ect(2145820186) & indexName & ResourceStrings.ect(2145826910))
                writer.WriteLine(ResourceStrings.ect(2145820242) & indexColumn & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145820229) & indexSetting & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145820229) & indexOption & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145820351))
            Next
            writer.WriteLine(ResourceStrings.ect(2145820269))
            writer.WriteLine(ResourceStrings.ect(2145820565))
        End If

        ' Foreign keys
        If GetForeignKeyTable() IsNot Nothing AndAlso GetForeignKeyTable().Rows.Count > 0 Then
            writer.WriteLine(ResourceStrings.ect(2145820607))
            writer.WriteLine(ResourceStrings.ect(2145821211))
            writer.WriteLine(ResourceStrings.ect(2145821242))
            writer.WriteLine(ResourceStrings.ect(2145821298))
            writer.WriteLine(ResourceStrings.ect(2145820619))
            writer.WriteLine(ResourceStrings.ect(2145820646))
            writer.WriteLine(ResourceStrings.ect(2145820779))
            writer.WriteLine(ResourceStrings.ect(2145821298))
            writer.WriteLine(ResourceStrings.ect(2145820477))
            writer.WriteLine(ResourceStrings.ect(2145820506))
            writer.WriteLine(ResourceStrings.ect(2145820477))
            writer.WriteLine(ResourceStrings.ect(2145820506))
            writer.WriteLine(ResourceStrings.ect(2145820779))
            ' Each foreign key row gives the referencing table and column and the referenced table
            ' and column, again read with CStr, so none may be DBNull.
            For Each foreignRow As DataRow In GetForeignKeyTable().Rows
                Dim foreignTable As String = CStr(foreignRow(ResourceStrings.ect(2145820481)))
                Dim foreignColumn As String = CStr(foreignRow(ResourceStrings.ect(2145820533)))
                Dim relatedTable As String = CStr(foreignRow(ResourceStrings.ect(2145819806)))
                Dim relatedColumn As String = CStr(foreignRow(ResourceStrings.ect(2145819778)))
                writer.WriteLine(ResourceStrings.ect(2145821082))
                ' A table equal to the reported one is written as plain text. Any other table is
                ' wrapped with FormatIdentifier between resource strings, and its raw name is
                ' written after the middle string.
                If foreignTable = tableName Then
                    writer.WriteLine(ResourceStrings.ect(2145826080) & foreignTable & ResourceStrings.ect(2145821159))
                Else
                    writer.WriteLine(ResourceStrings.ect(2145814473) & FormatIdentifier(foreignTable) & ResourceStrings.ect(2145824383) & foreignTable & ResourceStrings.ect(2145821124))
                End If
                writer.WriteLine(ResourceStrings.ect(2145826080) & foreignColumn & ResourceStrings.ect(2145821159))
                If relatedTable = tableName Then
                    writer.WriteLine(ResourceStrings.ect(2145826080) & relatedTable & ResourceStrings.ect(2145821159))
                Else
                    ' Unlike the referencing table, the referenced table passes through
                    ' FormatIdentifier with a resource prefix placed before its name.
                    writer.WriteLine(ResourceStrings.ect(2145814473) & FormatIdentifier(ResourceStrings.ect(2145819831) & relatedTable) & ResourceStrings.ect(2145824383) & relatedTable & ResourceStrings.ect(2145821124))
                End If
                writer.WriteLine(ResourceStrings.ect(2145826080) & relatedColumn & ResourceStrings.ect(2145821159))
                writer.WriteLine(ResourceStrings.ect(2145820779))
            Next
            writer.WriteLine(ResourceStrings.ect(2145820971))
            writer.WriteLine(ResourceStrings.ect(2145821016))
        End If

        ' Constraints
        writer.WriteLine(ResourceStrings.ect(2145822484))
        ' The constraints section is always written, even when all three counts are zero.
        writer.WriteLine(ResourceStrings.ect(2145821380))
        ' The counts come from Configure, not from the tables, so they decide the clauses on their
        ' own. A separator goes between clauses only when an earlier clause exists. With counts 1,
        ' 0 and 2, the output is the primary key clause, a separator written by the unique branch,
        ' then the unique clause. With 1, 1 and 0, it is the primary key clause, a separator, then
        ' the index clause.
        If GetPrimaryKeyCount() > 0 Then
            writer.WriteLine(ResourceStrings.ect(2145822511) & GetPrimaryKeyClause() & ResourceStrings.ect(2145822559))
            If GetIndexCount() > 0 Then
                writer.WriteLine(ResourceStrings.ect(2145822530))
            End If
        End If
        If GetIndexCount() > 0 Then
            writer.WriteLine(ResourceStrings.ect(2145822511) & GetIndexClause() & ResourceStrings.ect(2145822584))
        End If
        ' For the unique clause, the separator depends on either earlier count being non-zero,
        ' because either clause may be the one just written.
        If GetUniqueCount() > 0 Then
            If GetPrimaryKeyCount() > 0 OrElse GetIndexCount() > 0 Then
                writer.WriteLine(ResourceStrings.ect(2145822530))
            End If
            writer.WriteLine(ResourceStrings.ect(2145822511) & GetUniqueClause() & ResourceStrings.ect(2145819146))
        End If
        writer.WriteLine(ResourceStrings.ect(2145821888))
        writer.WriteLine(ResourceStrings.ect(2145821003))
        writer.WriteLine(ResourceStrings.ect(2145821044))
        ' The footer carries AppInfo.ErrorCaption between two resource strings.
        writer.WriteLine(ResourceStrings.ect(2145821030) & AppInfo.ErrorCaption & ResourceStrings.ect(2145822383))
        writer.WriteLine(ResourceStrings.ect(2145821016))
        writer.WriteLine(ResourceStrings.ect(2145821016))
        writer.WriteLine(ResourceStrings.ect(2145822242))
        writer.WriteLine(ResourceStrings.ect(2145822301))
        ' The writer is never closed here, so this flush is what moves the buffered text into the
        ' output stream; without it, text could stay in the buffer.
        writer.Flush()
    End Sub

    ''' <summary>
    ''' Generate reads everything through getters, so the setters, including SetConnection, must run
    ''' first; this method keeps that order and then generates.
    ''' </summary>
    Public Sub Configure(ByVal tableRow As DataRow, ByVal columnTable As DataTable, ByVal primaryKeyTable As DataTable, ByVal indexTable As DataTable, ByVal foreignKeyTable As DataTable _
                         , ByVal connection As ResourceInstaller, ByVal primaryKeyCount As Integer, ByVal indexCount As Integer, ByVal uniqueCount As Integer)
        SetTableRow(tableRow)
        SetColumnTable(columnTable)
        SetPrimaryKeyTable(primaryKeyTable)
        SetIndexTable(indexTable)
        SetForeignKeyTable(foreignKeyTable)
        SetConnection(connection)
        SetPrimaryKeyCount(primaryKeyCount)
        SetIndexCount(indexCount)
        SetUniqueCount(uniqueCount)
        Generate()
    End Sub

End Class
