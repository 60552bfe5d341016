' Stand-in for System.Data.OleDb.OleDbConnectionStringBuilder: the Provider and Data Source keys
' over the framework's connection-string builder.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Property Provider As String
            Get
                Return GetValue("Provider")
            End Get
            Set(value As String)
                Me("Provider") = value
            End Set
        End Property

        Public Property DataSource As String
            Get
                Return GetValue("Data Source")
            End Get
            Set(value As String)
                Me("Data Source") = value
            End Set
        End Property

        Private Function GetValue(key As String) As String
            Dim v As Object = Nothing
            If TryGetValue(key, v) Then Return CStr(v)
            Return ""
        End Function

    End Class

End Namespace
