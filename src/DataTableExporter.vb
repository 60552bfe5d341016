' Writes a text report about a DataTable to _outputStream, built from a fixed sequence of lines
' taken from ResourceStrings.ect lookups with a few values spliced in. Configure is the entry
' point: it stores the table, the connection and the object counts, then runs Generate, so all
' settings are in place before output starts. Generate writes a fixed preamble, then one block of
' four lines per table row, then a fixed closing section that includes WriteHeader's output and
' AppInfo.ErrorCaption.
Imports System.IO
Imports System.Text

Public NotInheritable Class DataTableExporter
    Inherits ReportGenerator

    Private _table As DataTable

    Public Function GetTable() As DataTable
        Return _table
    End Function

    Public Sub SetTable(ByVal table As DataTable)
        _table = table
    End Sub

    Public Overrides Sub Generate()
        ' Encoding.Default serves both as the writer's encoding and as the name written a few
        ' lines below, so the name in the output matches the encoding actually used.
        Dim writer As New StreamWriter(_outputStream, Encoding.Default)
        ' Read once and written in two places, so both show the same value.
        Dim version As String = GetConnection().SettingsVersion()
        writer.WriteLine(ResourceStrings.ect(2145824280))
        writer.WriteLine(ResourceStrings.ect(2145824277))
        writer.WriteLine(ResourceStrings.ect(2145824260) & Encoding.Default.BodyName & ResourceStrings.ect(2145824383))
        writer.WriteLine(ResourceStrings.ect(2145824372) & version & ResourceStrings.ect(2145821923))
        writer.WriteLine(ResourceStrings.ect(2145824650))
        writer.WriteLine(ResourceStrings.ect(2145824719))
        writer.WriteLine(ResourceStrings.ect(2145824767))
        Dim row As DataRow
        Dim name As String
        ' This extra line, which includes GetFileName(), is written only when _externalStream is
        ' True.
        If _externalStream Then
            writer.WriteLine(ResourceStrings.ect(2145824628) & GetFileName() & ResourceStrings.ect(2145823897))
        End If
        writer.WriteLine(ResourceStrings.ect(2145823882))
        writer.WriteLine(ResourceStrings.ect(2145823925))
        writer.WriteLine(ResourceStrings.ect(2145823945))
        writer.WriteLine(ResourceStrings.ect(2145823755))
        writer.WriteLine(ResourceStrings.ect(2145823785) & version & ResourceStrings.ect(2145823856))
        writer.WriteLine(ResourceStrings.ect(2145824159))
        writer.WriteLine(ResourceStrings.ect(2145824217))
        writer.WriteLine(ResourceStrings.ect(2145824199))
        writer.WriteLine(ResourceStrings.ect(2145824237))
        writer.WriteLine(ResourceStrings.ect(2145824022))
        writer.WriteLine(ResourceStrings.ect(2145821696))
        writer.WriteLine(ResourceStrings.ect(2145824237))
        writer.WriteLine(ResourceStrings.ect(2145824068))
        writer.WriteLine(ResourceStrings.ect(2145824106))
        writer.WriteLine(ResourceStrings.ect(2145821809))
        writer.WriteLine(ResourceStrings.ect(2145821211))
        writer.WriteLine(ResourceStrings.ect(2145822120))
        writer.WriteLine(ResourceStrings.ect(2145822200))
        writer.WriteLine(ResourceStrings.ect(2145821976))
        writer.WriteLine(ResourceStrings.ect(2145822013))
        writer.WriteLine(ResourceStrings.ect(2145820779))
        ' Each row must hold non-null values in the two looked-up columns; CStr on a DBNull value
        ' throws InvalidCastException and stops the report partway through.
        For Each row In GetTable().Rows
            name = CStr(row(ResourceStrings.ect(2145870942)))
            Dim caption As String = CStr(row(ResourceStrings.ect(2145822076)))
            writer.WriteLine(ResourceStrings.ect(2145821082))
            ' name appears twice on this line, once passed through FormatPair and once as is,
            ' together with _sectionTitle.
            writer.WriteLine(ResourceStrings.ect(2145822055) & _sectionTitle & ResourceStrings.ect(2145821148) & FormatPair(name, ResourceStrings.ect(2145883023)) & ResourceStrings.ect(2145824383) & name & ResourceStrings.ect(2145821124))
            writer.WriteLine(ResourceStrings.ect(2145821172) & caption & ResourceStrings.ect(2145821159))
            writer.WriteLine(ResourceStrings.ect(2145820779))
        Next
        writer.WriteLine(ResourceStrings.ect(2145820971))
        writer.WriteLine(ResourceStrings.ect(2145821016))
        WriteHeader(writer)
        writer.WriteLine(ResourceStrings.ect(2145821003))
        writer.WriteLine(ResourceStrings.ect(2145821044))
        writer.WriteLine(ResourceStrings.ect(2145821030) & AppInfo.ErrorCaption & ResourceStrings.ect(2145822383))
        writer.WriteLine(ResourceStrings.ect(2145821016))
        writer.WriteLine(ResourceStrings.ect(2145821016))
        writer.WriteLine(ResourceStrings.ect(2145822242))
        writer.WriteLine(ResourceStrings.ect(2145822301))
        ' Flush pushes buffered text to _outputStream; the writer is not closed, so the stream
        ' stays open for whoever supplied it.
        writer.Flush()
    End Sub

    Public Sub Configure(ByVal table As DataTable, ByVal connection As ResourceInstaller, ByVal primaryKeyCount As Integer, ByVal indexCount As Integer, ByVal uniqueCount As Integer, ByVal foreignKeyCount As Integer, ByVal extraCount As Integer, ByVal sequenceCount As Integer)
        SetTable(table)
        SetConnection(connection)
        SetPrimaryKeyCount(primaryKeyCount)
        SetIndexCount(indexCount)
        SetUniqueCount(uniqueCount)
        _foreignKeyCount = foreignKeyCount
        _extraCount = extraCount
        _sequenceCount = sequenceCount
        ' Generate is the last step, so every setting stored above is in place before any output
        ' is written.
        Generate()
    End Sub

End Class
