Imports System.IO

''' <summary>File helpers of the report export (ReportForm3) and the resource installer.</summary>
Public NotInheritable Class FileHelper

    ''' <summary>Creates the folder name under parent (and any missing parents) and returns its path.</summary>
    Public Shared Function CreateDirectory(ByVal name As String, ByVal parent As String) As String
        Dim path As String = System.IO.Path.Combine(parent, name)
        Directory.CreateDirectory(path)
        Return path
    End Function

    ''' <summary>
    ''' Writes the embedded resource of that name (the file name, with or without the assembly's
    ''' namespace prefix) into the folder under the same file name.
    ''' </summary>
    Public Shared Sub ExtractResource(ByVal name As String, ByVal folder As String)
        Dim asm As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
        Dim resource As String = asm.GetManifestResourceNames().FirstOrDefault(Function(n) n = name OrElse n.EndsWith("." & name, StringComparison.OrdinalIgnoreCase))
        If resource Is Nothing Then Throw New FileNotFoundException(name)
        Directory.CreateDirectory(folder)
        Using source As Stream = asm.GetManifestResourceStream(resource), target As New FileStream(System.IO.Path.Combine(folder, name), FileMode.Create)
            source.CopyTo(target)
        End Using
    End Sub

    ''' <summary>
    ''' True when the installer's data folder exists and holds every file the installer has set
    ''' (the checks before a report export run).
    ''' </summary>
    Public Shared Function IsValidDate(ByVal dataDirectory As String, ByVal installer As ResourceInstaller) As Boolean
        If String.IsNullOrEmpty(dataDirectory) OrElse Not Directory.Exists(dataDirectory) Then Return False
        For Each f As String In {installer.StartupFile(), installer.LicenseFile()}
            If String.IsNullOrEmpty(f) OrElse Not File.Exists(f) Then Return False
        Next
        Return True
    End Function

End Class
