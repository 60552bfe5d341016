' Stand-in for System.Data.OleDb.OleDbDataAdapter and its RowUpdated event arguments: the framework's
' DbDataAdapter over the stand-in OleDbCommand (so Fill and Update run on SQLite).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Delegate Sub OleDbRowUpdatedEventHandler(sender As Object, e As OleDbRowUpdatedEventArgs)

    Public NotInheritable Class OleDbRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows ReadOnly Property Command As OleDbCommand
            Get
                Return DirectCast(MyBase.Command, OleDbCommand)
            End Get
        End Property

    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Event RowUpdated As OleDbRowUpdatedEventHandler

        ' Raised before each row is sent; the command builder fills in missing commands here.
        Friend Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            Me.SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Function CreateRowUpdatedEvent(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping) As RowUpdatedEventArgs
            Return New OleDbRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Function CreateRowUpdatingEvent(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping) As RowUpdatingEventArgs
            Return New RowUpdatingEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdated(value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, DirectCast(value, OleDbRowUpdatedEventArgs))
        End Sub

        Protected Overrides Sub OnRowUpdating(value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub

    End Class

End Namespace
