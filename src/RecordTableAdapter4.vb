' Typed OleDb table adapter for AttachmentDataTable in TempAccDataSet. It reads rows through one
' stored select command and writes them back through an OleDbDataAdapter whose insert, update and
' delete commands are built once. The same three write commands can also be run directly with
' explicit values. The connection, adapter and command array are each created lazily on first
' access, and InitAdapter and InitCommandCollection both obtain their connection through
' GetConnection, so they use whichever connection is current when they are created. SetConnection
' and SetTransaction push a new connection or transaction onto the commands, so they take effect
' only for fills and writes started after the call.
Option Strict Off
Option Explicit On

<System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesig"& _ 
    "ner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
Public NotInheritable Class RecordTableAdapter4
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' Created on the first GetAdapter call and holds the table mapping and the insert, update and
    ''' delete commands; its SelectCommand is assigned only by Fill17 and SelectData.
    ''' </summary>
    Private WithEvents m_adapter As System.Data.OleDb.OleDbDataAdapter
    
    ''' <summary>
    ''' Shared by every command. It is created from the application settings on the first
    ''' GetConnection call, unless SetConnection supplied one before that.
    ''' </summary>
    Private m_connection As System.Data.OleDb.OleDbConnection
    
    ''' <summary>
    ''' Holds the last value passed to SetTransaction; here it is only copied onto commands, and it
    ''' is never committed or rolled back.
    ''' </summary>
    Private m_transaction As System.Data.OleDb.OleDbTransaction
    
    ''' <summary>
    ''' One-element array whose only command is the select query used by Fill17 and SelectData.
    ''' </summary>
    Private m_commandCollection() As System.Data.OleDb.OleDbCommand
    
    ''' <summary>
    ''' When true, Fill17 empties the target table before loading; the constructor sets it to true.
    ''' </summary>
    Private m_clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    ''' <summary>
    ''' Builds the adapter on first use, so every later caller shares the same adapter and the
    ''' commands it owns.
    ''' </summary>
    Protected Friend Function GetAdapter() As System.Data.OleDb.OleDbDataAdapter
        If (Me.m_adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me.m_adapter
    End Function
    
    ''' <summary>
    ''' Returns the current connection, creating one from the settings connection string only when
    ''' none has been set yet.
    ''' </summary>
    Friend Function GetConnection() As System.Data.OleDb.OleDbConnection
        If (Me.m_connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me.m_connection
    End Function
    
    ''' <summary>
    ''' Replaces the connection and points the write commands and the select command at it. The
    ''' field is assigned before GetAdapter runs, so if the adapter does not exist yet, InitAdapter
    ''' picks up the new connection through GetConnection.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As System.Data.OleDb.OleDbConnection)
        Me.m_connection = value
        If (Not (Me.GetAdapter().InsertCommand) Is Nothing) Then
            Me.GetAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().DeleteCommand) Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().UpdateCommand) Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Connection = value
        End If
        ' GetCommands may create the command array at this point, and it also reads the connection
        ' that was just assigned.
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                CType(Me.GetCommands()(i),System.Data.OleDb.OleDbCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As System.Data.OleDb.OleDbTransaction
        Return Me.m_transaction
    End Function
    
    ''' <summary>
    ''' Copies the transaction onto the select command and onto the delete, insert and update
    ''' commands; passing Nothing detaches them. It never changes connections, so the transaction
    ''' has to belong to the connection the commands already use.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As System.Data.OleDb.OleDbTransaction)
        Me.m_transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            ' Calling GetCommands here creates the select command if it is missing, so that
            ' command joins the transaction as well.
            Me.GetCommands()(i).Transaction = Me.m_transaction
            i = (i + 1)
        Loop
        ' By this point GetAdapter has created the adapter if needed, and InitAdapter always sets
        ' all three write commands.
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetAdapter().DeleteCommand.Transaction = Me.m_transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().InsertCommand) Is Nothing)) Then
            Me.GetAdapter().InsertCommand.Transaction = Me.m_transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetAdapter().UpdateCommand.Transaction = Me.m_transaction
        End If
    End Sub
    
    ''' <summary>
    ''' Creates the command array on first access; callers index it directly, and index 0 is its
    ''' only slot.
    ''' </summary>
    Protected Function GetCommands() As System.Data.OleDb.OleDbCommand()
        If (Me.m_commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me.m_commandCollection
    End Function
    
    ''' <summary>
    ''' Only Fill17 reads this value; SelectData always fills a new table, so the setting does not
    ''' affect it.
    ''' </summary>
    Public Function GetClearBeforeFill() As Boolean
        Return Me.m_clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me.m_clearBeforeFill = value
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitAdapter()
        ' The mapping tells the adapter which dataset table and columns the source result belongs
        ' to, so Fill and Update can match rows to the typed table.
        Me.m_adapter = New System.Data.OleDb.OleDbDataAdapter()
        Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
        ' Table names, column names, parameter names and SQL text are all read from
        ' ResourceStrings by numeric key, and a repeated key gives the same string, so each of the
        ' five column mappings maps a name to itself.
        tableMapping.SourceTable = ResourceStrings.ect(2145779550)
        tableMapping.DataSetTable = ResourceStrings.ect(2145507930)
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145774839), ResourceStrings.ect(2145774839))
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145897242), ResourceStrings.ect(2145897242))
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145897359), ResourceStrings.ect(2145897359))
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145897239), ResourceStrings.ect(2145897239))
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145897384), ResourceStrings.ect(2145897384))
        Me.m_adapter.TableMappings.Add(tableMapping)
        ' The delete command has seven parameters bound to Original row values: the key first,
        ' then a flag and value pair for each of three nullable columns. During Update the flag
        ' parameters use source-column null mapping, so the adapter sets each flag to 1 when the
        ' original value is null and 0 otherwise, the same values DeleteRecord sets by hand.
        Me.m_adapter.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.m_adapter.DeleteCommand.Connection = Me.GetConnection()
        Me.m_adapter.DeleteCommand.CommandText = ResourceStrings.ect(2145451529)
        Me.m_adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
        ' Constructor arguments in order are name, type, size, direction, precision, scale, source
        ' column, row version, null mapping flag and value; a size of 0 lets the provider infer
        ' the size.
        Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145469715), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145774839), System.Data.DataRowVersion.Original, false, Nothing))
        Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451937), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897242), System.Data.DataRowVersion.Original, true, Nothing))
        Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451989), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897242), System.Data.DataRowVersion.Original, false, Nothing))
        Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145452031), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897359), System.Data.DataRowVersion.Original, true, Nothing))
        Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145452006), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897359), System.Data.DataRowVersion.Original, false, Nothing))
        Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451791), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897239), System.Data.DataRowVersion.Original, true, Nothing))
        Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451829), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897239), System.Data.DataRowVersion.Original, false, Nothing))
        ' The insert command takes the four non-key mapped columns in mapping order from Current
        ' row values; the key column used by delete is not sent on insert.
        Me.m_adapter.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.m_adapter.InsertCommand.Connection = Me.GetConnection()
        Me.m_adapter.InsertCommand.CommandText = ResourceStrings.ect(2145451857)
        Me.m_adapter.InsertCommand.CommandType = System.Data.CommandType.Text
        Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897242), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897242), System.Data.DataRowVersion.Current, false, Nothing))
        Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897359), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897359), System.Data.DataRowVersion.Current, false, Nothing))
        Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897239), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897239), System.Data.DataRowVersion.Current, false, Nothing))
        ' This LongVarBinary parameter carries the byte array passed as Custom to InsertRecord.
        Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897384), System.Data.OleDb.OleDbType.LongVarBinary, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897384), System.Data.DataRowVersion.Current, false, Nothing))
        ' The update command has eleven parameters. The four new values come from Current versions
        ' at indexes 0 to 3, and the same seven Original key and flag/value parameters as delete
        ' follow at indexes 4 to 10, so UpdateRecord's original-value indexes are four higher than
        ' DeleteRecord's.
        Me.m_adapter.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.m_adapter.UpdateCommand.Connection = Me.GetConnection()
        Me.m_adapter.UpdateCommand.CommandText = ResourceStrings.ect(2145451177)
        Me.m_adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897242), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897242), System.Data.DataRowVersion.Current, false, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897359), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897359), System.Data.DataRowVersion.Current, false, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897239), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897239), System.Data.DataRowVersion.Current, false, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145897384), System.Data.OleDb.OleDbType.LongVarBinary, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897384), System.Data.DataRowVersion.Current, false, Nothing))
        ' From here on the parameters use Original versions, the values the row held when it was
        ' loaded or last accepted.
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145469715), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145774839), System.Data.DataRowVersion.Original, false, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451937), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897242), System.Data.DataRowVersion.Original, true, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451989), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897242), System.Data.DataRowVersion.Original, false, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145452031), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897359), System.Data.DataRowVersion.Original, true, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145452006), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897359), System.Data.DataRowVersion.Original, false, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451791), System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897239), System.Data.DataRowVersion.Original, true, Nothing))
        Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter(ResourceStrings.ect(2145451829), System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ect(2145897239), System.Data.DataRowVersion.Original, false, Nothing))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitConnection()
        ' The connection is only configured here and is not opened; each command path opens it
        ' when needed.
        Me.m_connection = New System.Data.OleDb.OleDbConnection()
        ' The application setting is read only when the connection is created; a connection
        ' supplied later through SetConnection does not change it.
        Me.m_connection.ConnectionString = My.MySettings.Default.accConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitCommandCollection()
        ' New OleDbCommand(0) {} creates an array with a single element at index 0.
        Me.m_commandCollection = New System.Data.OleDb.OleDbCommand(0) {}
        Me.m_commandCollection(0) = New System.Data.OleDb.OleDbCommand()
        Me.m_commandCollection(0).Connection = Me.GetConnection()
        ' This select command becomes the adapter's SelectCommand when Fill17 or SelectData runs.
        Me.m_commandCollection(0).CommandText = ResourceStrings.ect(2145451418)
        Me.m_commandCollection(0).CommandType = System.Data.CommandType.Text
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill17(ByVal dataTable As TempAccDataSet.AttachmentDataTable) As Integer
        ' The adapter has no select command until this assignment, so both fill paths set it
        ' before calling Fill. Fill opens a closed connection itself and closes it again
        ' afterwards.
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            ' Because existing rows are removed first, the returned count normally equals the
            ' number of rows in the table afterwards.
            dataTable.Clear
        End If
        ' Returns the number of rows added or refreshed. When clearing is off and the table
        ' defines a primary key, incoming rows with an existing key refresh that row instead of
        ' adding a duplicate.
        Dim returnValue As Integer = Me.GetAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function SelectData() As TempAccDataSet.AttachmentDataTable
        ' The table is new, so ClearBeforeFill does not apply, and the row count returned by Fill
        ' is discarded.
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As TempAccDataSet.AttachmentDataTable = New TempAccDataSet.AttachmentDataTable()
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateTable(ByVal dataTable As TempAccDataSet.AttachmentDataTable) As Integer
        ' Update sends each added, modified or deleted row through the matching command built in
        ' InitAdapter, binds values by source column and row version, and returns the total number
        ' of rows affected.
        Return Me.GetAdapter().Update(dataTable)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal dataSet As TempAccDataSet) As Integer
        ' The table name comes from the same resource key as the mapping's DataSetTable in
        ' InitAdapter, so Update finds the table through that mapping.
        Return Me.GetAdapter().Update(dataSet, ResourceStrings.ect(2145507930))
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As System.Data.DataRow) As Integer
        ' Wraps the single row in an array so it goes through the same Update path; a row with no
        ' pending change returns 0.
        Return Me.GetAdapter().Update(New System.Data.DataRow() {dataRow})
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As System.Data.DataRow) As Integer
        ' Rows are sent in array order, and unchanged rows are skipped.
        Return Me.GetAdapter().Update(dataRows)
    End Function
    
    ''' <summary>
    ''' Deletes a record directly from explicit original values, without a DataTable. Each nullable
    ''' original becomes a flag and value pair: Original_项目ID = Nothing sets parameter 1 to 1 and
    ''' parameter 2 to DBNull, while Original_项目ID = 5 sets them to 0 and 5. The strings follow the
    ''' same rule for Nothing, but an empty string counts as a value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function DeleteRecord(ByVal Original_id As Integer, ByVal Original_项目ID As System.Nullable(Of Integer), ByVal Original_类型 As String, ByVal Original_格式 As String) As Integer
        Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_id,Integer)
        If (Original_项目ID.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(Original_项目ID.Value,Integer)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = System.DBNull.Value
        End If
        If (Original_类型 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = System.DBNull.Value
        Else
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(Original_类型,String)
        End If
        If (Original_格式 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = System.DBNull.Value
        Else
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = CType(Original_格式,String)
        End If
        ' The state is captured before opening so the Finally block can restore it: a connection
        ' the caller left open stays open, and one that was Closed is closed again even if
        ' ExecuteNonQuery throws.
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter().DeleteCommand.Connection.State
        ' Tests the Open bit of the flags enum, so any state without that bit causes Open to be
        ' called; a state other than Closed is not closed again afterwards.
        If ((Me.GetAdapter().DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            ' Returns the affected-row count reported by the provider, which is 0 when nothing was
            ' deleted.
            Dim returnValue As Integer = Me.GetAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    ''' <summary>
    ''' Inserts one record from explicit values and maps each Nothing argument to DBNull; parameter
    ''' indexes follow the insert parameter order set in InitAdapter. An empty Custom array is sent
    ''' as a value, not as DBNull.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function InsertRecord(ByVal 项目ID As System.Nullable(Of Integer), ByVal 类型 As String, ByVal 格式 As String, ByVal Custom() As Byte) As Integer
        If (项目ID.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(项目ID.Value,Integer)
        Else
            Me.GetAdapter().InsertCommand.Parameters(0).Value = System.DBNull.Value
        End If
        If (类型 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(1).Value = System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(1).Value = CType(类型,String)
        End If
        If (格式 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(2).Value = System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(2).Value = CType(格式,String)
        End If
        If (Custom Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(3).Value = System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(3).Value = CType(Custom,Byte())
        End If
        ' Uses the same open-if-needed, close-only-if-it-was-closed handling as DeleteRecord.
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter().InsertCommand.Connection.State
        If ((Me.GetAdapter().InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    ''' <summary>
    ''' Parameters 0 to 3 take the new values, with Nothing mapped to DBNull, and parameters 4 to 10
    ''' take the originals as the same flag and value pairs that DeleteRecord uses. The binary
    ''' column gets a new value but is not among the original-value parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateRecord(ByVal 项目ID As System.Nullable(Of Integer), ByVal 类型 As String, ByVal 格式 As String, ByVal Custom() As Byte, ByVal Original_id As Integer, ByVal Original_项目ID As System.Nullable(Of Integer), ByVal Original_类型 As String, ByVal Original_格式 As String) As Integer
        If (项目ID.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(项目ID.Value,Integer)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = System.DBNull.Value
        End If
        If (类型 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(类型,String)
        End If
        If (格式 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(格式,String)
        End If
        If (Custom Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(Custom,Byte())
        End If
        ' The original key goes to index 4, directly after the four new values.
        Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(Original_id,Integer)
        If (Original_项目ID.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(Original_项目ID.Value,Integer)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = System.DBNull.Value
        End If
        If (Original_类型 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = CType(Original_类型,String)
        End If
        If (Original_格式 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = CType(Original_格式,String)
        End If
        ' Same connection handling as DeleteRecord and InsertRecord.
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter().UpdateCommand.Connection.State
        If ((Me.GetAdapter().UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
End Class
