' Wraps the result of an OLE DB query in a record cursor. SQL text is filled through a data
' adapter into the single DataSet table named "Table", and a Long position indexes its rows. Move
' methods only change that position, and IsBeforeStart and IsPastEnd report when it has left the
' row range. Field getters and setters read or write the row at the position, or a detached new
' row while an add is pending. Find methods scan one column for a value, or for DBNull when the
' value is Nothing, and changes reach the database only when PushUpdates or CommitPending builds
' commands and calls Update.
Imports System.Data.OleDb

''' <summary>
''' Keeps one connection and one DataSet for its lifetime; every open replaces the adapter and the
''' "Table" table but reuses both of these.
''' </summary>
Public NotInheritable Class RecordCursor

    
#Region "结构和变量"
    
    ' OLE DB对象
    Private connection As OleDbConnection
    Private adapter As OleDbDataAdapter
    Private commandBuilder As OleDbCommandBuilder
    Private selectCommand As OleDbCommand
    Private insertCommand As OleDbCommand
    Private updateCommand As OleDbCommand
    Private deleteCommand As OleDbCommand
    Private records As DataSet
    Private table As DataTable
    Private workRow As DataRow
    Private selectedRow As DataRow

    ' 私有变量
    Private position As Long
    ''' <summary>
    ''' True between StartAdd and CommitPending; while set, SetField and SetFieldByIndex write to
    ''' workRow instead of the row at position.
    ''' </summary>
    Private adding As Boolean
    ''' <summary>
    ''' Set by LoadCurrentRow; CommitPending then deletes selectedRow and clears this flag.
    ''' </summary>
    Private rowSelected As Boolean
    ''' <summary>
    ''' Result of the last Find call; IsSearchPending returns its negation, and FindFirst and
    ''' FindLast loop on it to count matches.
    ''' </summary>
    Private found As Boolean  ' 全找/搜索 标记
    ''' <summary>
    ''' Last SQL text given to the constructor or an open method; ReopenTable fills again from it.
    ''' </summary>
    Private sqlText As String
    Private searchSteps As Long ' 搜索到的记录个数
    ''' <summary>
    ''' Cleared before each Fill and set only after Fill returns, so IsLoaded stays False after a
    ''' failed open.
    ''' </summary>
    Private loaded As Boolean = False ' 执行Sql语句是否成功标志
    
#End Region
    
#Region "构造函数"
    
    ' 构造函数一(无参数):初始化实例中的类成员
    Public Sub New()
        ' No table is created here, so methods that read Tables(0) fail until an open method runs.
        ' A construction error is rethrown as a plain Exception that carries only the original
        ' message.
        Try
            connection = New OleDbConnection()
            adapter = New OleDbDataAdapter()
            records = New DataSet()

            position = 0
            adding = False

            searchSteps = 0 ' 搜索到的记录个数

        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub
    
    '构造函数二(1个参数):用给定参数初始化实例中的类成员
    Public Sub New(ByVal connectionString As String)
        Try
            ' The connection string is stored but not opened, and the adapter has no select
            ' command until an open method supplies one.
            connection = New OleDbConnection(connectionString)
            adapter = New OleDbDataAdapter()
            records = New DataSet()

            position = 0
            adding = False

            searchSteps = 0 ' 搜索到的记录个数

        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub
    
    ' ----------------------------------------------------------------------
    '构造函数三(2个参数):用给定参数初始化实例中的类成员
    Public Sub New(ByVal connectionString As String, ByVal sql As String)
        Try
            Me.connection = New OleDbConnection(connectionString)
            Me.sqlText = sql
            loaded = False

            Me.adapter = New OleDbDataAdapter(sqlText, Me.connection)
            ' AddWithKey loads primary key information into the schema, which OleDbCommandBuilder
            ' needs to generate update and delete commands later.
            Me.adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Me.adapter.MissingMappingAction = MissingMappingAction.Passthrough

            Me.records = New DataSet()
            Me.table = New DataTable()
            ' The name "Table" matters because Fill below targets it, and the adapter's
            ' Update(DataSet) sends the source table with that default name.
            Me.table = Me.records.Tables.Add("Table")

            Me.adapter.Fill(Me.records, "Table")

            loaded = True

            ' An empty result gives position -1 so IsBeforeStart is True at once.
            If Me.records.Tables(0).Rows.Count = 0 Then
                Me.position = -1
            Else
                Me.position = 0
            End If

            Me.adding = False

            Me.searchSteps = 0 ' 搜索到的记录个数

        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub
    
#End Region

#Region "公共方法"
    
    
    ' 调用Finalize
    Public Sub ReleaseResources()
        ' Finalize is not overridden in this class, so this call disposes none of the OLE DB
        ' objects; CloseResources is the method that disposes them.
        Finalize()
    End Sub
    
    ' 外部接口方法，在实例已经创建之后设置其数据库连接字符串，并测试连接情况
    Public Function TestConnection(ByVal connectionString As String) As Boolean
        Try
            ' Setting ConnectionString requires the connection to be closed. The open and
            ' immediate close only prove the string works; the function returns True or throws,
            ' never False.
            Me.connection.ConnectionString = connectionString
            Me.connection.Open()
            Me.connection.Close()
            Return (True)
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Function
    
    ' 外部接口方法，在实例已经创建之后重新设置其SQL查询语句
    Public Function OpenTable(ByVal sql As String) As Boolean
        Try

            Me.sqlText = sql
            loaded = False
            ' A new adapter is made for each query so that later command building uses this select
            ' text.
            Me.adapter = New OleDbDataAdapter(Me.sqlText, Me.connection)
            Me.adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Me.adapter.MissingMappingAction = MissingMappingAction.Passthrough
            ' The old "Table" is removed first so Tables.Add does not fail on a duplicate name and
            ' no rows from the previous query remain.
            If Me.records.Tables.Contains("Table") Then
                Me.records.Tables.Remove("Table")
            End If
            Me.table = Me.records.Tables.Add("Table")
            Me.adapter.Fill(Me.records, "Table")
            loaded = True
            If Me.records.Tables(0).Rows.Count = 0 Then
                Me.position = -1
            Else
                Me.position = 0
            End If
            Me.adding = False
            Me.searchSteps = 0
            Return (True)
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Function
    
    ' 外部接口方法，在实例已经创建之后重新设置其SQL查询语句，局部更新数据
    Public Function OpenTableRange(ByVal sql As String, ByVal startRecord As Long, ByVal maxRecords As Long) As Boolean
        Try
            Me.sqlText = sql
            loaded = False
            Me.adapter = New OleDbDataAdapter(Me.sqlText, Me.connection)
            Me.adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Me.adapter.MissingMappingAction = MissingMappingAction.Passthrough
            If Me.records.Tables.Contains("Table") Then
                Me.records.Tables.Remove("Table")
            End If
            Me.table = Me.records.Tables.Add("Table")
            ' CInt throws an OverflowException for values outside Integer range. For example,
            ' startRecord 20 and maxRecords 10 keep rows 20 to 29 of the query result, which
            ' become positions 0 to 9 here.
            Me.adapter.Fill(Me.records, CInt(startRecord), CInt(maxRecords), "Table")
            loaded = True
            If Me.records.Tables(0).Rows.Count = 0 Then
                Me.position = -1
            Else
                Me.position = 0
            End If
            Me.adding = False
            Me.searchSteps = 0
            Return (True)
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Function

    Public Sub CloseResources()
        ' Disposal runs in order and stops at the first error, which is swallowed without a
        ' message.
        Try
            Me.table.Dispose()
            Me.records.Dispose()
            Me.adapter.Dispose()
            Me.connection.Dispose()
        Catch
        End Try
    End Sub
    
    '浏览记录集
    Public Sub ResetPosition()
        ' Sets 0 even for an empty table, where IsPastEnd then reports True.
        Me.position = 0
    End Sub
    
    Public Sub MoveToLast()
        Try
            ' An empty table gives -1, which IsBeforeStart reports.
            Me.position = Me.records.Tables(0).Rows.Count - 1
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub
    
    Public Sub MoveNext()
        ' There is no bounds check; callers test IsPastEnd or IsBeforeStart after moving.
        Me.position += 1
    End Sub
    
    Public Sub MovePrevious()
        Me.position -= 1
    End Sub
    
    Public Sub MoveBy(ByVal offset As Long)
        ' A negative offset moves backward.
        Me.position += offset
    End Sub
    
    '--------------------------------------------------------------------------------------------------
    '取当前记录
    Public Sub LoadCurrentRow()
        Try
            ' Besides caching the row, this marks it for deletion by the next CommitPending
            ' through rowSelected.
            Me.selectedRow = Me.records.Tables(0).Rows(CInt(Me.position))
            Me.rowSelected = True
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub
    
    '新增记录
    Public Sub StartAdd()
        Try
            ' NewRow returns a row with this table's schema that is not yet in Rows; it joins the
            ' table only in CommitPending.
            Me.workRow = Me.records.Tables(0).NewRow
            Me.adding = True

        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub
    
    '提交更新
    Public Sub PushUpdates()

        Try
            ' Commands are regenerated from the current adapter's select text on every call, and
            ' Update sends each added, changed or deleted row. Errors are shown in a message box
            ' and not passed to the caller.
            Me.commandBuilder = New OleDbCommandBuilder(Me.adapter)
            Me.adapter.UpdateCommand = Me.commandBuilder.GetUpdateCommand()
            Me.adapter.DeleteCommand = Me.commandBuilder.GetDeleteCommand()
            Me.adapter.InsertCommand = Me.commandBuilder.GetInsertCommand()
            Me.adapter.Update(Me.records)
        Catch e As Exception
            MsgBox("源:" & e.Source & vbCrLf & "说明:" & e.Message, MsgBoxStyle.Critical, "错误")
        End Try

    End Sub
    
    Public Sub CommitPending()
        '提交新增或删除后的数据
        Try
            ' Appends the row built since StartAdd and advances position by one.
            If Me.adding = True Then
                Me.records.Tables(0).Rows.Add(Me.workRow)
                Me.position += 1
                Me.adding = False
            End If
            ' Delete only marks the row as Deleted; the Update below sends the delete, and
            ' position steps back one.
            If Me.rowSelected = True Then
                Me.selectedRow.Delete()
                Me.position -= 1
                Me.rowSelected = False
            End If

            ' Same save sequence as PushUpdates, run after the pending add and delete have been
            ' applied to the table.
            Me.commandBuilder = New OleDbCommandBuilder(Me.adapter)
            Me.adapter.UpdateCommand = Me.commandBuilder.GetUpdateCommand()
            Me.adapter.DeleteCommand = Me.commandBuilder.GetDeleteCommand()
            Me.adapter.InsertCommand = Me.commandBuilder.GetInsertCommand()
            Me.adapter.Update(Me.records)
        Catch e As Exception
            MsgBox("源:" & e.Source & vbCrLf & "说明:" & e.Message, MsgBoxStyle.Critical, "错误")
        End Try
    End Sub
    
#End Region
    
#Region "扩展"
    
    '搜索
    '------------------------------------------------------------
    '从第一条记录向后搜索
    Public Sub FindFirst(ByVal fieldName As String, ByVal value As Object)
        Try
            ' Scans forward from row 0; with no match position ends at Rows.Count, so IsPastEnd is
            ' True.
            Me.found = False
            
            Me.position = 0
            While Me.found = False And Me.position < Me.records.Tables(0).Rows.Count
                ' Nothing means search for DBNull; otherwise DBNull cells are skipped so they
                ' never reach the comparison.
                If value Is Nothing Then
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.found = True
                    Else
                        Me.position += 1
                    End If
                Else
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.position += 1
                    ElseIf Me.records.Tables(0).Rows(CInt(Me.position))(fieldName) = value Then
                        Me.found = True
                    Else
                        Me.position += 1
                    End If
                End If
            End While
            Dim savedPosition As Long

            ' Counting trace: with matches at rows 2 and 5 of 7, the scan stops at 2. The loop
            ' sets searchSteps to 1 and FindNext reaches 5, then sets 2 and FindNext runs off the
            ' end with found False. searchSteps ends at 2, the total number of matches, and
            ' position returns to 2.
            If Me.found = True Then
                Me.searchSteps = 0
                savedPosition = Me.position
                While IsSearchPending() = False
                    Me.searchSteps += 1
                    FindNext(fieldName, value)
                End While
                Me.position = savedPosition
                Me.found = True
            Else
                Me.searchSteps = 0
            End If
        Catch e As Exception
            MsgBox("无法进行向后搜索" & e.Message, MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    '从最后一条记录向前搜索
    Public Sub FindLast(ByVal fieldName As String, ByVal value As Object)
        Try
            Me.found = False
            ' An empty table starts at -1, so the loop never runs and nothing is found.
            Me.position = Me.records.Tables(0).Rows.Count - 1
            While Me.found = False And Me.position > -1
                If value Is Nothing Then
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.found = True
                    Else
                        Me.position -= 1
                    End If
                Else
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.position -= 1
                    ElseIf Me.records.Tables(0).Rows(CInt(Me.position))(fieldName) = value Then
                        Me.found = True
                    Else
                        Me.position -= 1
                    End If
                End If
            End While
            Dim savedPosition As Long
            
            ' Counts matches as FindFirst does, walking backward with FindPrevious; with no match
            ' position stays at -1.
            If Me.found = True Then
                Me.searchSteps = 0
                savedPosition = Me.position
                While IsSearchPending() = False
                    Me.searchSteps += 1
                    FindPrevious(fieldName, value)
                End While
                Me.position = savedPosition
                Me.found = True
            Else
                Me.searchSteps = 0
            End If
        Catch e As Exception
            MsgBox("无法进行向前搜索" & e.Message, MsgBoxStyle.Critical, "错误")
        End Try
    End Sub
    
    '从当前行向前查找
    Public Sub FindPrevious(ByVal fieldName As String, ByVal value As Object)
        Try
            ' Steps off the current row first so a match there is not found again; the scan ends
            ' at -1 when nothing earlier matches.
            Me.position -= 1
            Me.found = False
            While Me.found = False And Me.position > -1
                If value Is Nothing Then
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.found = True
                    Else
                        Me.position -= 1
                    End If
                Else
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.position -= 1
                    ElseIf Me.records.Tables(0).Rows(CInt(Me.position))(fieldName) = value Then
                        Me.found = True
                    Else
                        Me.position -= 1
                    End If
                End If
            End While
        Catch e As Exception
            ' On an error found stays False, so a counting loop in FindLast ends.
            MsgBox("从当前行向前查找时发生错误" & e.Message, MsgBoxStyle.Critical, "错误")
        End Try
    End Sub
    
    '从当前行向后查找
    Public Sub FindNext(ByVal fieldName As String, ByVal value As Object)
        Try
            ' Steps past the current row first; the scan ends at Rows.Count when nothing later
            ' matches.
            Me.position += 1
            Me.found = False
            While Me.found = False And Me.position < Me.records.Tables(0).Rows.Count
                If value Is Nothing Then
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.found = True
                    Else
                        Me.position += 1
                    End If
                Else
                    If IsDBNull(Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)) Then
                        Me.position += 1
                    ElseIf Me.records.Tables(0).Rows(CInt(Me.position))(fieldName) = value Then
                        Me.found = True
                    Else
                        Me.position += 1
                    End If
                End If
            End While
        Catch e As Exception
            MsgBox("从当前行向后查找时发生错误" & e.Message, MsgBoxStyle.Critical, "错误")
        End Try
    End Sub
    
    '重新打开
    Public Function ReopenTable() As Boolean
        Try
            ' Repeats the OpenTable steps with the stored sqlText; unsaved edits in the old table
            ' are dropped with it.
            loaded = False
            Me.adapter = New OleDbDataAdapter(Me.sqlText, Me.connection)
            Me.adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Me.adapter.MissingMappingAction = MissingMappingAction.Passthrough
            If Me.records.Tables.Contains("Table") Then
                Me.records.Tables.Remove("Table")
            End If
            Me.table = Me.records.Tables.Add("Table")
            Me.adapter.Fill(Me.records, "Table")
            loaded = True
            If Me.records.Tables(0).Rows.Count = 0 Then
                Me.position = -1
            Else
                Me.position = 0
            End If
            Me.adding = False
            Me.searchSteps = 0
            Return (True)
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Function
    
    '动态打开
    Public Function OpenTableFromQuery(ByVal sql As String) As Boolean
        Try

            ' Same steps as OpenTable.
            Me.sqlText = sql
            loaded = False
            Me.adapter = New OleDbDataAdapter(Me.sqlText, Me.connection)
            Me.adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            Me.adapter.MissingMappingAction = MissingMappingAction.Passthrough
            If Me.records.Tables.Contains("Table") Then
                Me.records.Tables.Remove("Table")
            End If
            Me.table = Me.records.Tables.Add("Table")
            Me.adapter.Fill(Me.records, "Table")
            loaded = True
            If Me.records.Tables(0).Rows.Count = 0 Then
                Me.position = -1
            Else
                Me.position = 0
            End If
            Me.adding = False
            Me.searchSteps = 0
            Return (True)
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Function
    '--------------------------------------------------------------------------------
    '查找指针在记录集中的相对位置(全找搜索)

    '搜索是否已无匹配记录
    Public Function IsSearchPending() As Boolean

        ' True when the last Find call matched nothing.
        Return (Not (Me.found))
    End Function
    
    '获取搜索的记录
    Public Function GetPosition() As Object

        ' The Long is returned boxed; passing it back to SetPosition returns to the saved row.
        Return (Me.position)

    End Function
    
    '跳到搜索的记录
    Public Sub SetPosition(ByVal value As Object)
        ' Assignment converts the Object to Long at run time; a value that cannot convert throws
        ' InvalidCastException.
        Me.position = value

    End Sub
    
    '在第一条记录之前
    Public Function IsBeforeStart() As Boolean

        If Me.position < 0 Then
            Return (True)
        Else
            Return (False)
        End If
    End Function
    
    '在最后一条记录之后
    Public Function IsPastEnd() As Boolean

        ' With 3 rows, positions 3 and above are past the end.
        If Me.position > (Me.records.Tables(0).Rows.Count - 1) Then
            Return (True)
        Else
            Return (False)
        End If
    End Function
    '--------------------------------------------------------------------------------------------------
    '获取当前指针数据
    Public Function GetField(ByVal fieldName As String) As Object

        Dim result As Object


        Try
            ' Any failure, including an out-of-range position or unknown field, returns Nothing,
            ' while a null field returns DBNull.Value, so callers can tell the two apart.
            result = Me.records.Tables(0).Rows(CInt(Me.position))(fieldName)
        Catch
            result = Nothing
        End Try
        Return (result)
    End Function
    
    '赋值
    Public Sub SetField(ByVal fieldName As String, ByVal value As Object)
        Try
            ' While an add is pending, the write goes to the detached row, and the row at position
            ' is left untouched.
            If Me.adding = True Then
                Me.workRow(fieldName) = value
            Else
                Me.records.Tables(0).Rows(CInt(Me.position))(fieldName) = value
            End If
        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub

    '获取当前指针数据
    Public Function GetFieldByIndex(ByVal index As Integer) As Object

        Dim result As Object


        Try
            ' The index follows the column order of the query result, starting at 0.
            result = Me.records.Tables(0).Rows(CInt(Me.position))(index)
        Catch
            result = Nothing
        End Try
        Return (result)
    End Function
    
    '赋值
    Public Sub SetFieldByIndex(ByVal index As Integer, ByVal value As Object)
        Try
            If adding = True Then
                Me.workRow(index) = value
            Else
                Me.records.Tables(0).Rows(CInt(Me.position))(index) = value
            End If

        Catch e As Exception
            Throw (New Exception(e.Message))
        End Try
    End Sub
    
    Public Function GetSearchSteps() As Long

        ' Match count from the last FindFirst or FindLast; each open resets it to 0.
        Return (Me.searchSteps)
    End Function
    
    Public Function GetRowCount() As Long

        Return (Me.records.Tables(0).Rows.Count)
    End Function
    
    Public Function IsLoaded() As Boolean
        ' False after a constructor without SQL or after an open whose Fill threw.
        Return (loaded)
    End Function
    
    Public Function GetCurrentRow() As DataRow
        ' Throws IndexOutOfRangeException when position is outside the rows, unlike GetField,
        ' which returns Nothing.
        Return (Me.records.Tables(0).Rows(CInt(Me.position)))
    End Function
    
    Public Function GetRows() As DataRowCollection
        ' Returns the live collection, so changes made through it are sent by the next Update.
        Return (Me.records.Tables(0).Rows)
    End Function
    
    Public Function GetColumns() As DataColumnCollection
        Return (Me.records.Tables(0).Columns)
    End Function
    
    Public Function GetTable() As DataTable
        ' Each open replaces this table, so a reference kept from before points at the removed
        ' table.
        Return (Me.records.Tables(0))
    End Function
    
    '---------------------------------------------------------------------------------------------------   
#End Region
    
End Class
