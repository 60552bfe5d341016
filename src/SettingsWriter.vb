Imports System.IO
Imports System.Text

''' <summary>
''' Writes the export run's settings to the output stream as INI text, with the sections and keys
''' ResourceInstaller.SaveSettings uses, so LoadSettings can read the file back.
''' </summary>
Public NotInheritable Class SettingsWriter
    Inherits ReportGenerator

    Public Overrides Sub Generate()
        Dim c As ResourceInstaller = GetConnection()
        Dim entries As String(,) = { _
            {ResourceStrings.GetString(2145765790), ResourceStrings.GetString(2145767050), c.SettingsVersion()}, _
            {ResourceStrings.GetString(2145765790), ResourceStrings.GetString(2145767097), c.DataDirectory()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767133), c.StartupFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767106), c.DefaultsFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767155), c.CacheFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767139), c.IndexFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766932), c.TemplateFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766970), c.ThemeFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766958), c.MapFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767007), c.ScriptFile()}, _
            {ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766979), c.ReadmeFile()}, _
            {ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767133), c.LicenseFile()}, _
            {ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767325), c.HelpFile()}, _
            {ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767298), c.IconFile()}, _
            {ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767357), c.LocaleFile()}, _
            {ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767341), c.ManifestFile()}}
        ' The writer is flushed, not closed, so CloseStream decides about the stream.
        Dim sw As New StreamWriter(_outputStream, Encoding.Default)
        Dim section As String = Nothing
        For i As Integer = 0 To entries.GetUpperBound(0)
            If entries(i, 0) <> section Then
                section = entries(i, 0)
                sw.WriteLine("[" & section & "]")
            End If
            sw.WriteLine(entries(i, 1) & "=" & entries(i, 2))
        Next
        sw.Flush()
    End Sub

    Public Sub WriteSettings(ByVal connection As ResourceInstaller)
        SetConnection(connection)
        Generate()
    End Sub

End Class
