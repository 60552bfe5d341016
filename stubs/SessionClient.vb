' Stand-in for the hash component behind HashUtilities.Execute. It does the hashing its callers ask
' for with the framework's own MD5: the 32-character hex digest, or its middle 16 characters.
' It holds the last command, mode, key, input, result and error, as the callers read them back.
Public Module SessionClient

    Public Enum Command2
        Hash
    End Enum

    Public Enum CommandMode
        Bits32
        Bits16
    End Enum

    Private command As Command2 = Command2.Hash
    Private mode As CommandMode = CommandMode.Bits32
    Private key As String
    Private input As String
    Private result As String

    ''' <summary>The last error; its Message is handed to the caller when a hash fails.</summary>
    Public kxp As New Exception(String.Empty)

    Public Sub cut(ByVal value As Command2)
        command = value
    End Sub

    Public Sub cut(ByVal value As CommandMode)
        mode = value
    End Sub

    Public Sub cut(ByVal value As String)
        key = value
    End Sub

    ''' <summary>True once a key has been given.</summary>
    Public ReadOnly Property kxq As Boolean
        Get
            Return key IsNot Nothing
        End Get
    End Property

    ''' <summary>The result of the last hash.</summary>
    Public Function cuu() As String
        Return result
    End Function

    ''' <summary>Sets the text that kxv hashes.</summary>
    Public Sub cuu(ByVal source As String)
        input = source
    End Sub

    Public Function kxv() As Boolean
        Return Hash(input)
    End Function

    Public Function kxs(ByVal source As String) As Boolean
        Return Hash(source)
    End Function

    Public Function kxx(ByVal source As String) As Boolean
        Return Hash(source)
    End Function

    Private Function Hash(ByVal source As String) As Boolean
        Try
            Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
                Dim digest As String = BitConverter.ToString(md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(source))).Replace("-", String.Empty)
                result = If(mode = CommandMode.Bits16, digest.Substring(8, 16), digest)
            End Using
            Return True
        Catch ex As Exception
            kxp = ex
            Return False
        End Try
    End Function

End Module
