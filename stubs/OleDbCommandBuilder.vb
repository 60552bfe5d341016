' Stand-in for System.Data.OleDb.OleDbCommandBuilder: the framework's DbCommandBuilder, writing
' [bracketed] names and positional ? parameters, as OLE DB does.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
        End Sub

        Public Sub New(adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter As OleDbDataAdapter
            Get
                Return DirectCast(MyBase.DataAdapter, OleDbDataAdapter)
            End Get
            Set(value As OleDbDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        Public Shadows Function GetInsertCommand() As OleDbCommand
            Return DirectCast(MyBase.GetInsertCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return DirectCast(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As OleDbCommand
            Return DirectCast(MyBase.GetDeleteCommand(), OleDbCommand)
        End Function

        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, datarow As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal.ToString()
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim oleDbAdapter As OleDbDataAdapter = DirectCast(adapter, OleDbDataAdapter)
            If adapter Is MyBase.DataAdapter Then
                RemoveHandler oleDbAdapter.RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler oleDbAdapter.RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(sender As Object, e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

    End Class

End Namespace
