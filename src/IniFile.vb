Imports System.IO
Imports System.Text

''' <summary>
''' Reads and writes a Windows-style INI file ([section] lines and key=value lines) in managed
''' code. Section and key names compare without regard to case; every write saves the file.
''' </summary>
Public NotInheritable Class IniFile
    Private ReadOnly _path As String

    Public Sub New(ByVal path As String)
        _path = path
    End Sub

    Private Function ReadLines() As List(Of String)
        If Not File.Exists(_path) Then Return New List(Of String)
        Return File.ReadAllLines(_path, Encoding.Default).ToList()
    End Function

    Private Shared Function SectionOf(ByVal line As String) As String
        Dim t As String = line.Trim()
        If t.StartsWith("[") AndAlso t.EndsWith("]") Then Return t.Substring(1, t.Length - 2).Trim()
        Return Nothing
    End Function

    ''' <summary>Index range (first key line, end) of a section, or Nothing when it is absent.</summary>
    Private Shared Function FindSection(ByVal lines As List(Of String), ByVal section As String) As Tuple(Of Integer, Integer)
        For i As Integer = 0 To lines.Count - 1
            Dim s As String = SectionOf(lines(i))
            If s IsNot Nothing AndAlso String.Equals(s, section, StringComparison.OrdinalIgnoreCase) Then
                Dim j As Integer = i + 1
                While j < lines.Count AndAlso SectionOf(lines(j)) Is Nothing
                    j += 1
                End While
                Return Tuple.Create(i + 1, j)
            End If
        Next
        Return Nothing
    End Function

    Private Shared Function KeyOf(ByVal line As String) As String
        Dim t As String = line.TrimStart()
        If t.Length = 0 OrElse t(0) = ";"c OrElse t(0) = "#"c Then Return Nothing
        Dim eq As Integer = t.IndexOf("="c)
        If eq < 0 Then Return Nothing
        Return t.Substring(0, eq).Trim()
    End Function

    Private Shared Function ValueOf(ByVal line As String) As String
        Return line.Substring(line.IndexOf("="c) + 1).Trim()
    End Function

    ''' <summary>The value of a key, or defaultValue when the file, section or key is missing.</summary>
    Public Function ReadValue(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        Dim lines As List(Of String) = ReadLines()
        Dim range As Tuple(Of Integer, Integer) = FindSection(lines, section)
        If range Is Nothing Then Return defaultValue
        For i As Integer = range.Item1 To range.Item2 - 1
            If String.Equals(KeyOf(lines(i)), key, StringComparison.OrdinalIgnoreCase) Then Return ValueOf(lines(i))
        Next
        Return defaultValue
    End Function

    ''' <summary>Sets a key, adding the section and key when they are missing.</summary>
    Public Sub WriteValue(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As List(Of String) = ReadLines()
        Dim range As Tuple(Of Integer, Integer) = FindSection(lines, section)
        Dim entry As String = key & "=" & value
        If range Is Nothing Then
            lines.Add("[" & section & "]")
            lines.Add(entry)
        Else
            Dim done As Boolean = False
            For i As Integer = range.Item1 To range.Item2 - 1
                If String.Equals(KeyOf(lines(i)), key, StringComparison.OrdinalIgnoreCase) Then
                    lines(i) = entry
                    done = True
                    Exit For
                End If
            Next
            If Not done Then lines.Insert(range.Item2, entry)
        End If
        File.WriteAllLines(_path, lines, Encoding.Default)
    End Sub

    ''' <summary>The keys and values of a section: row j holds key (column 0) and value (column 1).</summary>
    Public Function ReadSection(ByVal section As String) As String(,)
        Dim lines As List(Of String) = ReadLines()
        Dim range As Tuple(Of Integer, Integer) = FindSection(lines, section)
        Dim pairs As New List(Of String())
        If range IsNot Nothing Then
            For i As Integer = range.Item1 To range.Item2 - 1
                Dim k As String = KeyOf(lines(i))
                If k IsNot Nothing Then pairs.Add(New String() {k, ValueOf(lines(i))})
            Next
        End If
        Dim result(pairs.Count - 1, 1) As String
        For j As Integer = 0 To pairs.Count - 1
            result(j, 0) = pairs(j)(0)
            result(j, 1) = pairs(j)(1)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Removes one key of a section, or every key of it when key is empty (the section line stays).
    ''' </summary>
    Public Sub ClearSection(ByVal section As String, ByVal key As String)
        Dim lines As List(Of String) = ReadLines()
        Dim range As Tuple(Of Integer, Integer) = FindSection(lines, section)
        If range Is Nothing Then Return
        For i As Integer = range.Item2 - 1 To range.Item1 Step -1
            Dim k As String = KeyOf(lines(i))
            If k IsNot Nothing AndAlso (String.IsNullOrEmpty(key) OrElse String.Equals(k, key, StringComparison.OrdinalIgnoreCase)) Then lines.RemoveAt(i)
        Next
        File.WriteAllLines(_path, lines, Encoding.Default)
    End Sub
End Class
