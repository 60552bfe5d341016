' Writes one run's report files into an output folder and then starts an external tool on the log.
' The files are a text log, an XML file of source entries and a small empty-report XML file. Every
' file name starts with baseName, which is built once in the constructor from the
' ResourceInstaller. The log must go OpenLogWriter, then WriteLogLine, then CloseLog, and the XML
' file must go OpenXmlWriter, then WriteSourceEntry or nested elements, then CloseXmlWriter. The
' project file is placed beside the open ledger's database file (AppInfo.CurrentData.Patch), not
' in the output folder, and RunViewerProcess deletes it before starting the tool.
Imports System.IO
Imports System.Text
Imports System.Xml

Public NotInheritable Class ReportWriter3

    Private outputFolder As String = Nothing
    Private sourceFile As String = Nothing
    Private toolPath As String = Nothing
    ''' <summary>
    ''' Read only by OpenLogWriter, where it picks the mode text at the end of the command line in
    ''' the log; call SetIsFinal before OpenLogWriter for it to take effect.
    ''' </summary>
    Private isFinal As Boolean = False
    Private config As ResourceInstaller
    Private baseName As String
    ''' <summary>
    ''' Both writers stay Nothing until their Open method runs; the write and close methods use them
    ''' without a check, so calling those first raises a NullReferenceException.
    ''' </summary>
    Private logWriter As StreamWriter = Nothing
    Private xmlWriter As XmlTextWriter

    Public Sub New(ByVal folder As String, ByVal sourcePath As String, ByVal tool As String, ByVal resourceConfig As ResourceInstaller)
        SetOutputFolder(folder)
        SetSourceFile(sourcePath)
        SetToolPath(tool)
        SetConfig(resourceConfig)
        ' baseName is fixed here, so a later SetConfig changes no file names. It joins
        ' SettingsVersion with one resource string removed, then SequenceNumber (3 becomes "3"),
        ' then a fixed suffix.
        baseName = GetConfig().SettingsVersion.Replace(ResourceStrings.GetString(2145772313), String.Empty) & CStr(GetConfig().SequenceNumber) & ResourceStrings.GetString(2145817966)
    End Sub

    Public Function GetOutputFolder() As String
        Return outputFolder
    End Function

    ''' <summary>
    ''' Paths are combined on each call, so a new folder set before the Open methods moves the log,
    ''' XML and empty-report files.
    ''' </summary>
    Public Sub SetOutputFolder(ByVal value As String)
        outputFolder = value
    End Sub

    Public Function GetToolPath() As String
        Return toolPath
    End Function

    Public Sub SetToolPath(ByVal value As String)
        toolPath = value
    End Sub

    Public Function GetSourceFile() As String
        Return sourceFile
    End Function

    Public Sub SetSourceFile(ByVal value As String)
        sourceFile = value
    End Sub

    Public Function GetIsFinal() As Boolean
        Return isFinal
    End Function

    Public Sub SetIsFinal(ByVal value As Boolean)
        isFinal = value
    End Sub

    Public Function GetConfig() As ResourceInstaller
        Return config
    End Function

    Public Sub SetConfig(ByVal value As ResourceInstaller)
        config = value
    End Sub

    Private Function GetLogFileName() As String
        Return baseName & ResourceStrings.GetString(2145807001)
    End Function

    Private Function GetXmlFileName() As String
        Return baseName & ResourceStrings.GetString(2145806996)
    End Function

    Private Function GetEmptyFileName() As String
        Return baseName & ResourceStrings.GetString(2145806979)
    End Function

    Private Function GetExtraFileName() As String
        Return baseName & ResourceStrings.GetString(2145807038)
    End Function

    Private Function GetProjectFileName() As String
        Return baseName & ResourceStrings.GetString(2145807029)
    End Function

    Private Function GetLogFilePath() As String
        Return Path.Combine(outputFolder, GetLogFileName())
    End Function

    Private Function GetXmlFilePath() As String
        Return Path.Combine(outputFolder, GetXmlFileName())
    End Function

    Private Function GetEmptyFilePath() As String
        Return Path.Combine(outputFolder, GetEmptyFileName())
    End Function

    Public Function GetProjectFilePath() As String
        ' This path depends on an open ledger; with Patch unset, Path.GetDirectoryName gives
        ' Nothing and Path.Combine throws.
        Return Path.Combine(Path.GetDirectoryName(AppInfo.CurrentData.Patch), GetProjectFileName())
    End Function

    Public Sub OpenLogWriter()
        ' FileMode.Create truncates any earlier log with the same name, and the text is written in
        ' the system's default encoding.
        logWriter = New StreamWriter(File.Open(GetLogFilePath(), FileMode.Create), Encoding.Default)
        Dim mode As String
        If isFinal Then
            mode = ResourceStrings.GetString(2145807008)
        Else
            mode = ResourceStrings.GetString(2145807089)
        End If
        logWriter.WriteLine(ResourceStrings.GetString(2145806854))
        logWriter.WriteLine(ResourceStrings.GetString(2145806902))
        logWriter.WriteLine(ResourceStrings.GetString(2145806939) & GetConfig().SettingsVersion)
        logWriter.WriteLine(ResourceStrings.GetString(2145806932))
        ' The project path is rebuilt inline here the same way as in GetProjectFilePath.
        logWriter.WriteLine(ResourceStrings.GetString(2145806965) & Path.Combine(Path.GetDirectoryName(AppInfo.CurrentData.Patch), GetProjectFileName()))
        logWriter.WriteLine(ResourceStrings.GetString(2145807262) & GetXmlFileName())
        logWriter.WriteLine(ResourceStrings.GetString(2145807235))
        logWriter.WriteLine(ResourceStrings.GetString(2145807277) & Path.GetFileName(GetSourceFile()))
        logWriter.WriteLine(ResourceStrings.GetString(2145807318))
        logWriter.WriteLine(ResourceStrings.GetString(2145807348) & GetExtraFileName())
        logWriter.WriteLine(ResourceStrings.GetString(2145807134))
        logWriter.WriteLine(ResourceStrings.GetString(2145807109) & GetEmptyFileName())
        logWriter.WriteLine(ResourceStrings.GetString(2145807147))
        logWriter.WriteLine(String.Empty)
        logWriter.WriteLine(ResourceStrings.GetString(2145807177))
        ' A single line joins baseName, the XML file name and the empty-report file name with
        ' separator strings, then appends the mode chosen above.
        logWriter.WriteLine(ResourceStrings.GetString(2145807225) & baseName & ResourceStrings.GetString(2145807214) & GetXmlFileName() & ResourceStrings.GetString(2145807214) & GetEmptyFileName() & ResourceStrings.GetString(2145807204) & mode)
        logWriter.WriteLine(String.Empty)
        logWriter.WriteLine(ResourceStrings.GetString(2145806487))
    End Sub

    Public Sub WriteLogLine(ByVal line As String)
        logWriter.WriteLine(line)
    End Sub

    Public Sub CloseLog()
        logWriter.WriteLine(String.Empty)
        logWriter.WriteLine(ResourceStrings.GetString(2145806465))
        ' Close flushes and releases the file, so any WriteLogLine after this fails on the closed
        ' writer.
        logWriter.Close()
    End Sub

    Public Sub OpenXmlWriter()
        xmlWriter = New XmlTextWriter(GetXmlFilePath(), Encoding.Default)
        xmlWriter.WriteComment(ResourceStrings.GetString(2145806519))
        ' This opens the root element, and the WriteEndElement in CloseXmlWriter ends it.
        xmlWriter.WriteStartElement(ResourceStrings.GetString(2145806361))
    End Sub

    Public Sub WriteXmlRootStart()
        ' Each call opens one more element with the root's name and needs its own EndXmlElement.
        ' Otherwise CloseXmlWriter's single end call closes this element instead of the root.
        xmlWriter.WriteStartElement(ResourceStrings.GetString(2145806361))
    End Sub

    ''' <summary>
    ''' Each entry is written as a self-contained group: two wrapper elements hold item elements
    ''' that each carry a name and a value attribute. For example, entryName "A$B" is written as
    ''' "A.B", a full entryFile path keeps only its file name, and an index of -1 leaves out the
    ''' third item.
    ''' </summary>
    Public Sub WriteSourceEntry(ByVal entryName As String, ByVal entryFile As String, ByVal index As Integer)
        xmlWriter.WriteStartElement(ResourceStrings.GetString(2145806358))
        xmlWriter.WriteStartElement(ResourceStrings.GetString(2145806351))
        xmlWriter.WriteAttributeString(ResourceStrings.GetString(2145806392), ResourceStrings.GetString(2145806391))
        xmlWriter.WriteStartElement(ResourceStrings.GetString(2145806426))
        xmlWriter.WriteAttributeString(ResourceStrings.GetString(2145806422), ResourceStrings.GetString(2145771844))
        xmlWriter.WriteAttributeString(ResourceStrings.GetString(2145698014), entryName.Replace("$"c, "."c))
        xmlWriter.WriteEndElement()
        xmlWriter.WriteStartElement(ResourceStrings.GetString(2145806426))
        xmlWriter.WriteAttributeString(ResourceStrings.GetString(2145806422), ResourceStrings.GetString(2145806413))
        xmlWriter.WriteAttributeString(ResourceStrings.GetString(2145698014), Path.GetFileName(entryFile))
        xmlWriter.WriteEndElement()
        If index >= 0 Then
            xmlWriter.WriteStartElement(ResourceStrings.GetString(2145806426))
            xmlWriter.WriteAttributeString(ResourceStrings.GetString(2145806422), ResourceStrings.GetString(2145806457))
            xmlWriter.WriteAttributeString(ResourceStrings.GetString(2145698014), index.ToString())
            xmlWriter.WriteEndElement()
        End If
        ' Closing both wrappers here returns the writer to the depth it had before the call, so
        ' entries can follow one another.
        xmlWriter.WriteEndElement()
        xmlWriter.WriteEndElement()
    End Sub

    Public Sub EndXmlElement()
        xmlWriter.WriteEndElement()
    End Sub

    Public Sub CloseXmlWriter()
        xmlWriter.WriteEndElement()
        xmlWriter.Close()
    End Sub

    Public Sub WriteEmptyReport()
        ' This uses its own local writer, independent of xmlWriter, so it can run before, after or
        ' between the other XML calls.
        Dim writer As New XmlTextWriter(GetEmptyFilePath(), Encoding.Default)
        writer.WriteStartElement(ResourceStrings.GetString(2145806447))
        writer.WriteStartElement(ResourceStrings.GetString(2145806746))
        writer.WriteComment(ResourceStrings.GetString(2145806737))
        writer.WriteEndElement()
        writer.WriteEndElement()
        writer.Close()
    End Sub

    Public Sub RunViewerProcess()
        Dim viewer As New Process()
        Try
            Dim startInfo As ProcessStartInfo
            Try
                ' Failures while deleting the project file are swallowed, so a missing ledger path
                ' or a locked file does not stop the tool from starting.
                Dim projectFile As String = GetProjectFilePath()
                If File.Exists(projectFile) Then
                    File.Delete(projectFile)
                End If
            Catch ex As Exception
            End Try
            startInfo = New ProcessStartInfo()
            startInfo.FileName = toolPath
            ' The full path keeps the argument valid whatever the working directory is, and the
            ' same string is placed on both sides of it.
            startInfo.Arguments = ResourceStrings.GetString(2145775503) & Path.GetFullPath(GetLogFilePath()) & ResourceStrings.GetString(2145775503)
            startInfo.ErrorDialog = False
            ' The working directory is the folder of the running executable, not the output
            ' folder.
            startInfo.WorkingDirectory = Path.GetDirectoryName(Process.GetCurrentProcess().MainModule.FileName)
            startInfo.WindowStyle = ProcessWindowStyle.Hidden
            viewer.StartInfo = startInfo
            ' A failed start is caught here and shown in a message box; the caller goes on, since the
            ' report files are already written.
            Try
                viewer.Start()
            Catch ex As Exception
                MsgBox(String.Format(ResourceStrings.GetString(2145806774), toolPath), MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            End Try
        Finally
            ' The process is started without waiting for it. Close only releases this Process
            ' component's resources, on success or failure, and does not end the started tool.
            viewer.Close()
        End Try
    End Sub

End Class
