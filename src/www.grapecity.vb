' Connects a typed BankAccount table to an OLE DB database and loads, saves, inserts, updates and
' deletes its rows. The data adapter, the shared connection and the one-element select-command
' array are each built lazily on first access, and every public method reaches them through their
' getters. Fill14 and GetData read through the select command, and the Update overloads send
' changed rows through the adapter's insert, update and delete commands. Delete, Insert and
' Update10 set those commands' parameters by position and run them directly. The RowUpdated
' handler reports row errors or passes each successful row to
' TempAccDataSet.FetchIdentityOnInsert.
Imports System.Data.OleDb

<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.DataObjectAttribute(True)> _
Public NotInheritable Class AccountTableAdapter7
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Declared WithEvents so that Adapter_RowUpdated is attached to whatever adapter instance is
    ''' assigned here. It stays Nothing until GetDataAdapter first runs InitAdapter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
    Private WithEvents _adapter As OleDbDataAdapter

    ''' <summary>
    ''' One connection shared by the adapter's insert, update and delete commands and by every
    ''' select command. SetConnection re-points all of them together.
    ''' </summary>
    Private _connection As OleDbConnection

    ''' <summary>
    ''' Kept only so SetTransaction can apply it to every command and RowUpdated can pass it on.
    ''' Nothing here begins, commits or rolls it back.
    ''' </summary>
    Private _transaction As OleDbTransaction

    ''' <summary>
    ''' Holds the select commands. Index 0 is the one that Fill14 and GetData install as the
    ''' adapter's SelectCommand.
    ''' </summary>
    Private _commandCollection() As OleDbCommand

    ''' <summary>
    ''' When True, Fill14 empties the target table before loading. When False, fetched rows are
    ''' added to whatever the table already holds.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' Defaults to clearing, so a plain Fill14 call replaces the table's contents rather than
        ' appending to them.
        Me.SetClearBeforeFill(True)
    End Sub

    ''' <summary>
    ''' Lazily builds the adapter and its three modifying commands, so every caller can assume a
    ''' fully configured adapter is returned.
    ''' </summary>
    Protected Friend Function GetDataAdapter() As OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function

    ''' <summary>
    ''' Creates the connection from application settings on first use. The connection is never
    ''' opened here.
    ''' </summary>
    Friend Function GetConnection() As OleDbConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function

    ''' <summary>
    ''' Assigning _connection before touching the adapter matters: GetDataAdapter may run
    ''' InitAdapter, which calls GetConnection, and with the field already set no default connection
    ''' is created from settings. Both the adapter and the command collection are built if needed,
    ''' so none of the commands keep the old connection.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As OleDbConnection)
        Me._connection = value
        If (Not (Me.GetDataAdapter().InsertCommand) Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter().DeleteCommand) Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter().UpdateCommand) Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        ' GetCommands also builds the select-command array on demand. Entries that are Nothing are
        ' skipped.
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                Me.GetCommands()(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub

    Friend Function GetTransaction() As OleDbTransaction
        Return Me._transaction
    End Function

    ''' <summary>
    ''' Applies the transaction to every select command first and then to the three modifying
    ''' commands. Passing Nothing detaches all of them. Under OLE DB, a command cannot execute on a
    ''' connection with a pending local transaction unless its Transaction property refers to that
    ''' transaction.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As OleDbTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' GetDataAdapter creates the adapter if needed, so this call also builds the delete,
        ' insert and update commands before they are assigned.
        If ((Not (Me.GetDataAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetDataAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetDataAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetDataAdapter().InsertCommand) Is Nothing)) Then
            Me.GetDataAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetDataAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetDataAdapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub

    Protected Function GetCommands() As OleDbCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New OleDbDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = ResourceStrings.ect(2145779550)
        tableMapping.DataSetTable = ResourceStrings.ect(2145904293)
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145774839), ResourceStrings.ect(2145774839))
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145907153), ResourceStrings.ect(2145907153))
        tableMapping.ColumnMappings.Add(ResourceStrings.ect(2145650218), ResourceStrings.ect(2145650218))
        Me._adapter.TableMappings.Add(tableMapping)
        ' Delete parameters by index: 0 is the original first column, 1 and 2 are the null flag
        ' and original value of the second column, and 3 and 4 are the same pair for the third
        ' column. Delete sets exactly these indexes.
        Me._adapter.DeleteCommand = New OleDbCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.ect(2145421353)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145469715), OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145774839), Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421817), OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145907153), Global.System.Data.DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421798), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145907153), Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421581), OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145650218), Global.System.Data.DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421610), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145650218), Global.System.Data.DataRowVersion.Original, False, Nothing))
        ' Insert binds only the current values of the second and third columns (indexes 0 and 1).
        ' The first column is not sent, so it is left for the database to supply.
        Me._adapter.InsertCommand = New OleDbCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = ResourceStrings.ect(2145421649)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145907153), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145907153), Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145650218), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145650218), Global.System.Data.DataRowVersion.Current, False, Nothing))
        ' Update parameters by index: 0 and 1 are the new values of the second and third columns,
        ' and 2 to 6 repeat the delete command's original-value layout shifted by two. Update10
        ' relies on this layout.
        Me._adapter.UpdateCommand = New OleDbCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.ect(2145422989)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145907153), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145907153), Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145650218), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145650218), Global.System.Data.DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145469715), OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145774839), Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421817), OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145907153), Global.System.Data.DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421798), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145907153), Global.System.Data.DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421581), OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145650218), Global.System.Data.DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.ect(2145421610), OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ect(2145650218), Global.System.Data.DataRowVersion.Original, False, Nothing))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub InitConnection()
        ' Only the connection string is set here; the connection opens later through Fill or the
        ' direct-execution methods.
        Me._connection = New OleDbConnection()
        Me._connection.ConnectionString = My.MySettings.Default.accConnectionString
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        ' A one-element array, so index 0 is the only valid select command.
        Me._commandCollection = New OleDbCommand(0) {}
        Me._commandCollection(0) = New OleDbCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = ResourceStrings.ect(2145422961)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Function Fill14(ByVal dataTable As TempAccDataSet.BankAccountDataTable) As Integer
        ' Swaps in the select command on every call, because the shared adapter has no
        ' SelectCommand until Fill14 or GetData sets one. The adapter's Fill opens and closes the
        ' connection itself if it was closed. It returns the number of rows added or refreshed,
        ' for example 3 for a three-row result.
        Me.GetDataAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.GetDataAdapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function GetData() As TempAccDataSet.BankAccountDataTable
        ' Always fills a fresh table, so the clear-before-fill setting has no effect here.
        Me.GetDataAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As TempAccDataSet.BankAccountDataTable = New TempAccDataSet.BankAccountDataTable()
        Me.GetDataAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Function Update7(ByVal dataTable As TempAccDataSet.BankAccountDataTable) As Integer
        ' For each row, the adapter picks the insert, update or delete command from the row's
        ' state, raising RowUpdated after each one. It returns the total number of rows affected.
        Return Me.GetDataAdapter().Update(dataTable)
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function Update11(ByVal dataSet As TempAccDataSet) As Integer
        ' Passes the dataset-side table name so that the table mapping set up in InitAdapter
        ' resolves the right table inside the dataset.
        Return Me.GetDataAdapter().Update(dataSet, ResourceStrings.ect(2145904293))
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Function Update8(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so that it goes through the same row-array
        ' update path as Update9.
        Return Me.GetDataAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function Update9(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' Only the given rows are sent, and each is handled according to its RowState. Unchanged
        ' rows issue no command.
        Return Me.GetDataAdapter().Update(dataRows)
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Function Delete(ByVal originalId As Integer, ByVal originalName As String, ByVal originalAccount As String) As Integer
        ' Fills the delete command's parameters in the order InitAdapter built them. A Nothing
        ' original value sets its flag to 1 and its value to DBNull, so that column's null test is
        ' used. For example, Delete(5, Nothing, "A1") sets parameters 0 to 4 to 5, 1, DBNull, 0,
        ' "A1".
        Me.GetDataAdapter().DeleteCommand.Parameters(0).Value = CType(originalId, Integer)
        If (originalName Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(2).Value = CType(originalName, String)
        End If
        If (originalAccount Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(3).Value = CType(1, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(3).Value = CType(0, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = CType(originalAccount, String)
        End If
        ' The prior state is captured before opening so the Finally block can restore it. A
        ' connection the caller opened, such as one carrying a transaction, is left open
        ' afterwards.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().DeleteCommand.Connection.State
        ' The test masks with Open rather than comparing for equality, so a state that includes
        ' the Open flag counts as open and is not reopened.
        If ((Me.GetDataAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().DeleteCommand.Connection.Open()
        End If
        Try
            ' Returns the number of rows the database reports as deleted. A result of 0 means no
            ' row still matched the original values.
            Dim returnValue As Integer = Me.GetDataAdapter().DeleteCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            ' The connection is closed only if it was Closed before this call, and this runs even
            ' when ExecuteNonQuery throws.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function Insert(ByVal name As String, ByVal account As String) As Integer
        ' A Nothing argument is sent as DBNull, so the column is stored as NULL rather than
        ' rejected.
        If (name Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(0).Value = CType(name, String)
        End If
        If (account Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(1).Value = CType(account, String)
        End If
        ' Uses the same open-if-needed and close-only-if-closed-before pattern as Delete, so a
        ' caller-opened connection stays open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().InsertCommand.Connection.State
        If ((Me.GetDataAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetDataAdapter().InsertCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function Update10(ByVal name As String, ByVal account As String, ByVal originalId As Integer, ByVal originalName As String, ByVal originalAccount As String) As Integer
        ' Parameters 0 and 1 carry the new values, and a Nothing value becomes DBNull. Parameters
        ' 2 to 6 carry the original values with null flags, as in Delete. For example,
        ' Update10("N", "B2", 7, "O", Nothing) sets indexes 0 to 6 to "N", "B2", 7, 0, "O", 1,
        ' DBNull.
        If (name Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(0).Value = CType(name, String)
        End If
        If (account Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(1).Value = CType(account, String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(2).Value = CType(originalId, Integer)
        If (originalName Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = CType(1, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = CType(0, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(4).Value = CType(originalName, String)
        End If
        If (originalAccount Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(5).Value = CType(1, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(5).Value = CType(0, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(6).Value = CType(originalAccount, String)
        End If
        ' Restores the prior connection state the same way as Delete and Insert. The return value
        ' is the number of rows changed, so 0 means no row matched the original values.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().UpdateCommand.Connection.State
        If ((Me.GetDataAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetDataAdapter().UpdateCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs once per row during the adapter's Update calls; the direct Delete, Insert and Update10
    ''' methods do not raise it. On error it shows the message with the application title but leaves
    ''' e.Status unchanged, so the adapter's usual error handling still follows. Otherwise the
    ''' current transaction and event data go to FetchIdentityOnInsert for every successful row,
    ''' since this handler does not itself check whether the statement was an insert.
    ''' </summary>
    Private Sub Adapter_RowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs) Handles _adapter.RowUpdated
        If e.Status = Global.System.Data.UpdateStatus.ErrorsOccurred Then
            MessageBox.Show(e.Errors.Message.ToString(), AppInfo.AppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            TempAccDataSet.FetchIdentityOnInsert(Me.GetTransaction(), e)
        End If
    End Sub

End Class
