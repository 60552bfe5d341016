' Hashes strings to uppercase hex, either locally with MD5 or through a fixed sequence of
' SessionClient calls. In Execute, SessionClient receives the hash command, bit mode and key in a
' set order, then the source, and the result comes back as cuu or kxp.Message.
Imports System.Text

Module HashUtilities
    ''' <summary>
    ''' MD5函数
    ''' </summary>
    ''' <param name="source">原始字符串</param>
    ''' <returns>MD5结果</returns>
    Public Function Md5Hex(ByVal source As String) As String
        Dim hasher As New System.Security.Cryptography.MD5CryptoServiceProvider
        Try
            Dim hex As String = Nothing
            Dim bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(source)
            Dim hash() As Byte = hasher.ComputeHash(bytes)
            ' BitConverter returns dash-separated pairs, e.g. "0A-BC", which becomes "0ABC", so
            ' the 16-byte hash yields 32 characters.
            hex = System.BitConverter.ToString(hash)
            hex = hex.Replace("-", Nothing)
            hex = hex.ToUpper
            Return hex
        Catch
            Return Nothing
        Finally
            hasher.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' 默认MD5函数(源字符串为空是显示为8位 0)
    ''' </summary>
    ''' <param name="source">原始字符串</param>
    ''' <param name="checkEmpty">空字符串开关</param>
    ''' <param name="fullLength">位数开关(true为32位，false为16位)</param>
    ''' <returns>MD5结果</returns>
    Public Function Execute(ByVal source As String, ByVal checkEmpty As Boolean,
                            ByVal fullLength As Boolean) As String
        ' Empty input returns without calling SessionClient, but a Nothing source throws here when
        ' checkEmpty is True.
        If checkEmpty AndAlso source.Length.Equals(0) Then Return "00000000"
        Dim key As String = "YOUR_KEY_HERE"
        If checkEmpty Then
            SessionClient.cut(SessionClient.Command2.Hash)
            If fullLength Then SessionClient.cut(SessionClient.CommandMode.Bits32) Else SessionClient.cut(SessionClient.CommandMode.Bits16)
            ' When kxq is True the key is never sent.
            If SessionClient.kxq Then
                If SessionClient.kxx(source) Then Return SessionClient.cuu Else Return SessionClient.kxp.Message
            Else : SessionClient.cut(key)
                If SessionClient.kxs(source) Then Return SessionClient.cuu Else Return SessionClient.kxp.Message
            End If
        Else : SessionClient.cut(SessionClient.Command2.Hash)
            ' "SQL" is returned before the key and bit mode are sent.
            If SessionClient.kxq Then Return "SQL"
            SessionClient.cut(key)
            If fullLength Then SessionClient.cut(SessionClient.CommandMode.Bits32) Else SessionClient.cut(SessionClient.CommandMode.Bits16)
            SessionClient.cuu(source)
            If SessionClient.kxv Then Return SessionClient.cuu Else Return SessionClient.kxp.Message
        End If
    End Function
End Module
