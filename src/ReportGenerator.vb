' Abstract base for report generators that write to a file stream: subclasses implement Generate,
' while this class holds the output location, a ResourceInstaller connection and counters that
' shape the header. OpenOutput either creates the file from the directory and file name or takes
' over a stream the caller passes in. Taking over a stream sets _externalStream, which both
' CloseStream and the Format* helpers check. WriteHeader writes resource-string lines through a
' caller's StreamWriter and picks blocks by the counters; each block's text comes from a clause
' getter that runs through FormatIdentifier. Set the location or stream, the connection and the
' counters before calling OpenOutput, the formatting helpers or WriteHeader.
Imports System.IO

Public MustInherit Class ReportGenerator

    ''' <summary>
    ''' Location of the file OpenOutput creates when no stream is supplied; the two are joined with
    ''' Path.Combine.
    ''' </summary>
    Private _fileName, _directory As String
    ''' <summary>
    ''' Supplies SettingsVersion to every Format* helper, so SetConnection must run before any
    ''' clause is built.
    ''' </summary>
    Private _connection As ResourceInstaller

    ''' <summary>
    ''' Counts kept behind accessors; WriteHeader reads the primary key and index counts through
    ''' their getters.
    ''' </summary>
    Private _primaryKeyCount, _indexCount, _uniqueCount As Integer
    ''' <summary>
    ''' Public counts that WriteHeader reads directly; a value above zero switches on the matching
    ''' block.
    ''' </summary>
    Public _foreignKeyCount, _extraCount, _sequenceCount As Integer
    Protected _outputStream As FileStream
    ''' <summary>
    ''' Becomes True when OpenOutput takes over a caller's stream. It stops CloseStream from closing
    ''' that stream and makes the Format* helpers add a leading resource string.
    ''' </summary>
    Public _externalStream As Boolean
    ''' <summary>
    ''' Holds a default resource string until OpenOutput swaps in another one when it takes over a
    ''' caller's stream.
    ''' </summary>
    Public _sectionTitle As String = ResourceStrings.GetString(2145765656)

    Public MustOverride Sub Generate()

    Public Function GetFileName() As String
        Return _fileName
    End Function

    Public Sub SetFileName(ByVal value As String)
        _fileName = value
    End Sub

    Public Function GetDirectory() As String
        Return _directory
    End Function

    Public Sub SetDirectory(ByVal value As String)
        _directory = value
    End Sub

    Public Function GetConnection() As ResourceInstaller
        Return _connection
    End Function

    Public Sub SetConnection(ByVal value As ResourceInstaller)
        _connection = value
    End Sub

    Public Function GetPrimaryKeyCount() As Integer
        Return _primaryKeyCount
    End Function

    Public Sub SetPrimaryKeyCount(ByVal value As Integer)
        _primaryKeyCount = value
    End Sub

    Public Function GetIndexCount() As Integer
        Return _indexCount
    End Function

    Public Sub SetIndexCount(ByVal value As Integer)
        _indexCount = value
    End Sub

    Public Function GetUniqueCount() As Integer
        Return _uniqueCount
    End Function

    Public Sub SetUniqueCount(ByVal value As Integer)
        _uniqueCount = value
    End Sub

    ''' <summary>
    ''' With no stream, creates the file at directory plus file name, or truncates it if it exists,
    ''' opened write-only and unshared until closed. With a stream, uses that stream as the output,
    ''' marks the output as external and changes _sectionTitle.
    ''' </summary>
    Public Sub OpenOutput(ByRef stream As System.IO.FileStream)
        If stream Is Nothing Then
            Dim filePath As String = Path.Combine(GetDirectory(), GetFileName())
            _outputStream = File.Open(filePath, FileMode.Create, FileAccess.Write, FileShare.None)
        Else
            _sectionTitle = ResourceStrings.GetString(2145822287)
            _externalStream = True
            _outputStream = stream
        End If
    End Sub

    ''' <summary>
    ''' Closes only a stream this class opened itself and leaves a supplied one to its owner.
    ''' OpenOutput must have run first, or _outputStream is Nothing.
    ''' </summary>
    Public Sub CloseStream()
        If Not _externalStream Then _outputStream.Close()
    End Sub

    ''' <summary>
    ''' Writes a fixed sequence: two opening lines, optional blocks chosen by the counters, then a
    ''' closing block. Each block line wraps a clause from the getters below between a shared
    ''' leading string and a block-specific trailing one.
    ''' </summary>
    Public Sub WriteHeader(ByRef writer As StreamWriter)
        writer.WriteLine(ResourceStrings.GetString(2145822484))
        writer.WriteLine(ResourceStrings.GetString(2145821380))

        If GetPrimaryKeyCount() > 0 Then
            writer.WriteLine(ResourceStrings.GetString(2145822511) & GetPrimaryKeyClause() & ResourceStrings.GetString(2145822559))
            ' The line placed between blocks is written here only when an index block follows the
            ' primary key block.
            If GetIndexCount() > 0 Then
                writer.WriteLine(ResourceStrings.GetString(2145822530))
            End If
        End If
        If GetIndexCount() > 0 Then
            writer.WriteLine(ResourceStrings.GetString(2145822511) & GetIndexClause() & ResourceStrings.GetString(2145822584))
        End If

        ' The foreign-key count switches on two clause lines, the foreign-key and column clauses,
        ' with the between-blocks line between them.
        If _foreignKeyCount > 0 Then
            writer.WriteLine(ResourceStrings.GetString(2145822511) & GetForeignKeyClause() & ResourceStrings.GetString(2145822574))
            writer.WriteLine(ResourceStrings.GetString(2145822530))
            writer.WriteLine(ResourceStrings.GetString(2145822511) & GetColumnClause() & ResourceStrings.GetString(2145821845))
        End If

        ' Switched on by _sequenceCount, but the clause it writes comes from GetIdentityClause.
        If _sequenceCount > 0 Then
            writer.WriteLine(ResourceStrings.GetString(2145822530))
            writer.WriteLine(ResourceStrings.GetString(2145822511) & GetIdentityClause() & ResourceStrings.GetString(2145821878))
        End If

        ' Written whatever the counts, so all-zero counts still give the opening lines, this line,
        ' the footer clause and the final line.
        writer.WriteLine(ResourceStrings.GetString(2145822530))
        writer.WriteLine(ResourceStrings.GetString(2145822511) & GetFooterClause() & ResourceStrings.GetString(2145821913))
        writer.WriteLine(ResourceStrings.GetString(2145821888))
    End Sub

    ''' <summary>
    ''' Joins the connection's SettingsVersion, a joining string, the name and a closing string,
    ''' then removes every occurrence of another resource string from that text. For an external
    ''' stream an extra prefix is added after the Replace, so the prefix itself is never stripped.
    ''' </summary>
    Public Function FormatIdentifier(ByVal name As String) As String
        If _externalStream Then
            Return ResourceStrings.GetString(2145821951) & (GetConnection().SettingsVersion() & ResourceStrings.GetString(2145749656) & name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Else
            Return (GetConnection().SettingsVersion() & ResourceStrings.GetString(2145749656) & name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        End If
    End Function

    ''' <summary>
    ''' Follows FormatIdentifier but puts prefix before name, with the same joining string between
    ''' each part.
    ''' </summary>
    Public Function FormatPair(ByVal name As String, ByVal prefix As String) As String
        If _externalStream Then
            Return ResourceStrings.GetString(2145821951) & (GetConnection().SettingsVersion() & ResourceStrings.GetString(2145749656) & prefix & ResourceStrings.GetString(2145749656) & name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Else
            Return (GetConnection().SettingsVersion() & ResourceStrings.GetString(2145749656) & prefix & ResourceStrings.GetString(2145749656) & name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        End If
    End Function

    ''' <summary>
    ''' Same pattern with three parts in the order prefix, middle, name.
    ''' </summary>
    Public Function FormatTriple(ByVal name As String, ByVal prefix As String, ByVal middle As String) As String
        If _externalStream Then
            Return ResourceStrings.GetString(2145821951) & (GetConnection().SettingsVersion() & ResourceStrings.GetString(2145749656) & prefix & ResourceStrings.GetString(2145749656) & middle & ResourceStrings.GetString(2145749656) & name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        Else
            Return (GetConnection().SettingsVersion() & ResourceStrings.GetString(2145749656) & prefix & ResourceStrings.GetString(2145749656) & middle & ResourceStrings.GetString(2145749656) & name & ResourceStrings.GetString(2145871433)).Replace(ResourceStrings.GetString(2145772313), String.Empty)
        End If
    End Function

    ''' <summary>
    ''' Each clause getter passes one fixed resource string to FormatIdentifier, so every clause
    ''' gets its version text, the stripping and the external-stream prefix.
    ''' </summary>
    Public Function GetPrimaryKeyClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145882530))
    End Function

    Public Function GetIndexClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145882591))
    End Function

    Public Function GetUniqueClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145882571))
    End Function

    Public Function GetForeignKeyClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145883023))
    End Function

    Public Function GetSequenceClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145882963))
    End Function

    Public Function GetColumnClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145882886))
    End Function

    Public Function GetIdentityClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145821943))
    End Function

    Public Function GetFooterClause() As String
        Return FormatIdentifier(ResourceStrings.GetString(2145882616))
    End Function

End Class
