Imports System.Data.OleDb

''' <summary>
''' The shared part of the table adapters that read and write one TempAccDataSet table as a whole.
''' The select reads the table named by the DataSet table's TableName; the insert, update and delete
''' commands are built from the DataSet table's columns and primary key, with every value sent as a
''' parameter. The adapter, connection and commands are built lazily on first use.
''' </summary>
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.DataObjectAttribute(True)> _
Public MustInherit Class OleDbTableAdapter(Of TTable As {DataTable, New})
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As OleDbDataAdapter

    Private _connection As OleDbConnection

    Private _transaction As OleDbTransaction

    ' Every command this adapter made, the select at index 0; SetConnection/SetTransaction rebind them all.
    Private ReadOnly _commands As New List(Of OleDbCommand)()

    Private _clearBeforeFill As Boolean

    Protected Sub New()
        MyBase.New()
        Me.SetClearBeforeFill(True)
    End Sub

    Protected Friend Function EnsureAdapter() As OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function

    Friend Function GetConnection() As OleDbConnection
        If (Me._connection Is Nothing) Then
            Me._connection = New OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.accConnectionString
        End If
        Return Me._connection
    End Function

    Friend Sub SetConnection(ByVal value As OleDbConnection)
        Me._connection = value
        Me.EnsureAdapter()
        For Each command As OleDbCommand In Me._commands
            command.Connection = value
        Next
    End Sub

    Friend Sub SetTransaction(ByVal value As OleDbTransaction)
        Me._transaction = value
        Me.EnsureAdapter()
        For Each command As OleDbCommand In Me._commands
            command.Transaction = value
        Next
    End Sub

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    ''' <summary>The select that the plain fill runs; callers may replace its text before filling.</summary>
    Public Function GetSelectCommand() As OleDbCommand
        Return Me.EnsureAdapter().SelectCommand
    End Function

    Private Sub InitAdapter()
        Dim table As New TTable()
        Dim source As String = "[" & table.TableName & "]"
        Dim columns As DataColumn() = table.Columns.Cast(Of DataColumn)().Where(Function(c) Not c.AutoIncrement AndAlso c.Expression = "").ToArray()
        Dim keys As DataColumn() = table.PrimaryKey
        Me._adapter = New OleDbDataAdapter()
        Me._adapter.SelectCommand = Me.NewCommand("SELECT * FROM " & source, New DataColumn() {}, DataRowVersion.Current)
        Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO " & source & " (" & ColumnList(columns, ", ") & ") VALUES (" & String.Join(", ", columns.Select(Function(c) "?")) & ")", columns, DataRowVersion.Current)
        If (keys.Length > 0) Then
            Dim where As String = " WHERE " & Condition(keys.Select(Function(c) c.ColumnName).ToArray())
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE " & source & " SET " & ColumnList(columns, " = ?, ") & " = ?" & where, columns, DataRowVersion.Current)
            AddParameters(Me._adapter.UpdateCommand, keys, DataRowVersion.Original)
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM " & source & where, keys, DataRowVersion.Original)
        End If
    End Sub

    Private Function NewCommand(ByVal sql As String, ByVal columns As DataColumn(), ByVal version As DataRowVersion) As OleDbCommand
        Dim command As New OleDbCommand(sql, Me.GetConnection(), Me._transaction)
        AddParameters(command, columns, version)
        Me._commands.Add(command)
        Return command
    End Function

    Private Shared Function ColumnList(ByVal columns As DataColumn(), ByVal separator As String) As String
        Return String.Join(separator, columns.Select(Function(c) "[" & c.ColumnName & "]"))
    End Function

    Private Shared Sub AddParameters(ByVal command As OleDbCommand, ByVal columns As DataColumn(), ByVal version As DataRowVersion)
        For Each column As DataColumn In columns
            command.Parameters.Add(New OleDbParameter(column.ColumnName, ParameterType(column.DataType), 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), column.ColumnName, version, False, Nothing))
        Next
    End Sub

    Private Shared Function ParameterType(ByVal type As Type) As OleDbType
        Select Case Type.GetTypeCode(type)
            Case TypeCode.Int32 : Return OleDbType.[Integer]
            Case TypeCode.Int16, TypeCode.Byte : Return OleDbType.SmallInt
            Case TypeCode.Boolean : Return OleDbType.[Boolean]
            Case TypeCode.DateTime : Return OleDbType.[Date]
            Case TypeCode.Decimal : Return OleDbType.Currency
            Case TypeCode.Double : Return OleDbType.[Double]
            Case TypeCode.Single : Return OleDbType.[Single]
        End Select
        If (type Is GetType(Byte())) Then
            Return OleDbType.LongVarBinary
        End If
        Return OleDbType.VarWChar
    End Function

    ''' <summary>Fills the table through the select, clearing it first unless SetClearBeforeFill(False) was called.</summary>
    Protected Function FillRows(ByVal dataTable As TTable) As Integer
        Me.EnsureAdapter()
        If Me.GetClearBeforeFill() Then
            dataTable.Clear()
        End If
        Return Me._adapter.Fill(dataTable)
    End Function

    ''' <summary>Fills the table with its rows that meet the condition, whose ? marks take the values in order.</summary>
    Protected Function FillWhere(ByVal dataTable As TTable, ByVal condition As String, ByVal ParamArray values() As Object) As Integer
        Me.EnsureAdapter()
        Dim command As OleDbCommand = Me.NewCommand("SELECT * FROM [" & dataTable.TableName & "] WHERE " & condition, New DataColumn() {}, DataRowVersion.Current)
        For Each value As Object In values
            Dim parameterValue As Object = If(value, DBNull.Value)
            command.Parameters.Add(New OleDbParameter("?", ParameterType(parameterValue.GetType()), 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), Nothing, DataRowVersion.Current, False, parameterValue))
        Next
        Dim selectCommand As OleDbCommand = Me._adapter.SelectCommand
        Try
            Me._adapter.SelectCommand = command
            Return Me.FillRows(dataTable)
        Finally
            Me._adapter.SelectCommand = selectCommand
            Me._commands.Remove(command)
        End Try
    End Function

    ''' <summary>The condition "[a] = ? AND [b] = ?" on the named columns.</summary>
    Protected Shared Function Condition(ByVal ParamArray columnNames() As String) As String
        Return String.Join(" AND ", columnNames.Select(Function(c) "[" & c & "] = ?"))
    End Function

    ''' <summary>Sends the added, changed and deleted rows to the database and returns the number of rows affected.</summary>
    Public Function UpdateRows(ByVal dataRows() As DataRow) As Integer
        Return Me.EnsureAdapter().Update(dataRows)
    End Function

    ''' <summary>
    ''' After each inserted row, reads back the number the database gave its AutoIncrement key, on the
    ''' insert's own connection and transaction. The DataSet's relations carry the new key on to the
    ''' row's child rows, so children inserted after it point at the stored parent.
    ''' </summary>
    Private Sub Adapter_RowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs) Handles _adapter.RowUpdated
        Dim keys As DataColumn() = e.Row.Table.PrimaryKey
        If ((e.Status = UpdateStatus.Continue) AndAlso (e.StatementType = StatementType.Insert) _
                    AndAlso (keys.Length = 1) AndAlso keys(0).AutoIncrement) Then
            Dim command As New OleDbCommand("SELECT @@IDENTITY", e.Command.Connection, e.Command.Transaction)
            e.Row(keys(0)) = command.ExecuteScalar()
        End If
    End Sub

End Class
