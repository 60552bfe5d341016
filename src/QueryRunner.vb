Imports System.Data.OleDb

''' <summary>Runs a query on an open connection and returns its rows (used by the schema providers).</summary>
Friend NotInheritable Class QueryRunner
    Private Sub New()
    End Sub

    Public Shared Function GetDataTable(ByVal connection As OleDbConnection, ByVal commandType As CommandType, ByVal commandText As String) As DataTable
        Using command As New OleDbCommand(commandText, connection)
            command.CommandType = commandType
            Using adapter As New OleDbDataAdapter(command)
                Dim table As New DataTable()
                adapter.Fill(table)
                Return table
            End Using
        End Using
    End Function
End Class
