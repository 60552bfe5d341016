' Finds plugin types in a directory: ScanDirectory loads each matching file as an assembly through
' loadPlugin, and addPlugin appends each type implementing IPlugin to one shared list.
Imports System.IO
Imports System.Reflection
Imports GoodAccounting

Public NotInheritable Class PluginScanner
    Dim pluginList As ArrayList
    Sub New()
        pluginList = New ArrayList
    End Sub
    ''' <summary>
    ''' The same list is cleared and returned on every call, so an earlier result is emptied by the
    ''' next scan.
    ''' </summary>
    Function ScanDirectory(ByVal path As String) As ArrayList
        pluginList.Clear()

        ' The search pattern comes from ResourceStrings.
        Dim files() As String = IO.Directory.GetFiles(path, ResourceStrings.ect(2145810639))
        For Each file As String In files
            loadPlugin(file)
        Next
        Return pluginList
    End Function

    Private Sub loadPlugin(ByVal filename As String)
        ' Any exception drops the rest of this file without notice, and the scan moves on to the
        ' next file.
        Try
            Dim fi As FileInfo = New FileInfo(filename)
            filename = IO.Path.GetFileNameWithoutExtension(fi.Name)
            ' Loads by assembly name, not by file path.
            Dim ass As Assembly = AppDomain.CurrentDomain.Load(filename)
            Dim types As Type() = ass.GetTypes()
            Dim k As Integer = 0
            Do While k < types.Length
                Dim currenttype As Type = types(k)
                Dim interfaces As Type() = currenttype.GetInterfaces()
                Dim j As Integer = 0
                Do While j < interfaces.Length
                    Dim iface As Object = interfaces(j)
                    Dim ifname As Object = GetType(IPlugin)
                    ' A type is added only when one of its interfaces is the IPlugin type object
                    ' itself.
                    If (iface Is ifname) Then
                        addPlugin(currenttype)
                    End If
                    j += 1
                Loop
                k += 1
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Private Sub addPlugin(ByVal typeData As Type)
        pluginList.Add(typeData)
    End Sub
End Class
