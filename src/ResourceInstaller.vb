' Keeps a version string, a data directory and fourteen file paths, filled either by unpacking
' bundled resources into a folder under the system temp path or by reading them from an INI file.
' EnsureFiles creates the data directory, extracts each resource only when it is not already on
' disk, and records its full path through the matching setter. LoadSettings may then replace those
' paths with ones listed in an INI file, but only for paths that exist. SaveSettings writes the
' current values back under the same sections and keys, so a save followed by a load finds them
' again. Apart from the file system, the only state these methods touch is the private fields
' behind the same-named Function and Sub pairs.
Imports System.IO

Public NotInheritable Class ResourceInstaller
    Public SequenceNumber As Int32
    Public Generation As Int32
    Public Attempts As Int32
    Public Priority As Int32
    Public Timeout As Int32
    Public IsEnabled As Boolean
    Private _dataDirectory As String  '用户数据目录
    ''' <summary>
    ''' Only LoadSettings sets this, from the INI file, and SaveSettings writes it back; EnsureFiles
    ''' never sets it, so it stays Nothing until a load or a direct call to its setter.
    ''' </summary>
    Private _settingsVersion As String
    ''' <summary>
    ''' Each path field from here on holds a full file path; EnsureFiles points it under the work
    ''' directory and LoadSettings may later replace it with a path from the INI file.
    ''' </summary>
    Private _startupFile As String
    Private _defaultsFile As String
    Private _cacheFile As String
    Private _indexFile As String
    Private _templateFile As String
    Private _themeFile As String
    Private _mapFile As String
    Private _scriptFile As String
    Private _readmeFile As String
    Private _licenseFile As String
    Private _helpFile As String
    Private _iconFile As String
    Private _localeFile As String
    Private _manifestFile As String

    ''' <summary>
    ''' Each field is exposed as an overload pair of the same name: the no-argument Function reads
    ''' it and the one-argument Sub writes it. EnsureFiles and LoadSettings write through the Sub
    ''' forms and SaveSettings reads through the Function forms.
    ''' </summary>
    Public Function DataDirectory() As String
        Return _dataDirectory
    End Function

    Public Sub DataDirectory(ByVal e As String)
        _dataDirectory = e
    End Sub

    Public Function SettingsVersion() As String
        Return _settingsVersion
    End Function

    Public Sub SettingsVersion(ByVal e As String)
        _settingsVersion = e
    End Sub

    Public Function StartupFile() As String
        Return _startupFile
    End Function

    Public Sub StartupFile(ByVal e As String)
        _startupFile = e
    End Sub

    Public Function DefaultsFile() As String
        Return _defaultsFile
    End Function

    Public Sub DefaultsFile(ByVal e As String)
        _defaultsFile = e
    End Sub

    Public Function CacheFile() As String
        Return _cacheFile
    End Function

    Public Sub CacheFile(ByVal e As String)
        _cacheFile = e
    End Sub

    Public Function IndexFile() As String
        Return _indexFile
    End Function

    Public Sub IndexFile(ByVal e As String)
        _indexFile = e
    End Sub

    Public Function TemplateFile() As String
        Return _templateFile
    End Function

    Public Sub TemplateFile(ByVal e As String)
        _templateFile = e
    End Sub

    Public Function ThemeFile() As String
        Return _themeFile
    End Function

    Public Sub ThemeFile(ByVal e As String)
        _themeFile = e
    End Sub

    Public Function MapFile() As String
        Return _mapFile
    End Function

    Public Sub MapFile(ByVal e As String)
        _mapFile = e
    End Sub

    Public Function ScriptFile() As String
        Return _scriptFile
    End Function

    Public Sub ScriptFile(ByVal e As String)
        _scriptFile = e
    End Sub

    Public Function ReadmeFile() As String
        Return _readmeFile
    End Function

    Public Sub ReadmeFile(ByVal e As String)
        _readmeFile = e
    End Sub

    Public Function LicenseFile() As String
        Return _licenseFile
    End Function

    Public Sub LicenseFile(ByVal e As String)
        _licenseFile = e
    End Sub

    Public Function HelpFile() As String
        Return _helpFile
    End Function

    Public Sub HelpFile(ByVal e As String)
        _helpFile = e
    End Sub

    Public Function IconFile() As String
        Return _iconFile
    End Function

    Public Sub IconFile(ByVal e As String)
        _iconFile = e
    End Sub

    Public Function LocaleFile() As String
        Return _localeFile
    End Function

    Public Sub LocaleFile(ByVal e As String)
        _localeFile = e
    End Sub

    Public Function ManifestFile() As String
        Return _manifestFile
    End Function

    Public Sub ManifestFile(ByVal e As String)
        _manifestFile = e
    End Sub

    ''' <summary>
    ''' For each file, one resource string is used twice: once as the resource to extract and once
    ''' as the file name under the work directory, so the existence check, the extraction target and
    ''' the recorded path all agree. A file already on disk is never replaced, so a copy left by an
    ''' earlier run stays in use. Each setter runs whether or not the file was just extracted.
    ''' </summary>
    Public Sub EnsureFiles()
        ' The data directory lies inside the work directory, so CreateDirectory also creates the
        ' work directory before any extraction writes into it. It does nothing when the folder
        ' already exists. Its folder name uses the same resource string as the INI section that
        ' holds the version.
        DataDirectory(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765790)))
        Directory.CreateDirectory(DataDirectory())

        ' Every block below follows the same pattern of check, extract if missing, then record. If
        ' an extraction throws partway, the fields set by earlier blocks keep their new paths and
        ' the later ones keep their old values.
        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765771))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765771), GetWorkDirectory())
        End If
        LicenseFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765771)))

        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765818))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765818), GetWorkDirectory())
        End If
        HelpFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765818)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765812))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765812), GetWorkDirectory())
        End If
        IconFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765812)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765854))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765854), GetWorkDirectory())
        End If
        LocaleFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765854)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765830))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765830), GetWorkDirectory())
        End If
        ManifestFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765830)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765865))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765865), GetWorkDirectory())
        End If
        StartupFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765865)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765656))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765656), GetWorkDirectory())
        End If
        TemplateFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765656)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765641))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765641), GetWorkDirectory())
        End If
        ThemeFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765641)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765692))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765692), GetWorkDirectory())
        End If
        MapFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765692)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765676))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765676), GetWorkDirectory())
        End If
        ReadmeFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765676)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765712))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765712), GetWorkDirectory())
        End If
        ScriptFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765712)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765703))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765703), GetWorkDirectory())
        End If
        IndexFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765703)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765739))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145765739), GetWorkDirectory())
        End If
        DefaultsFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145765739)))


        If Not File.Exists(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145767067))) Then
            FileHelper.ExtractResource(ResourceStrings.GetString(2145767067), GetWorkDirectory())
        End If
        CacheFile(Path.Combine(GetWorkDirectory(), ResourceStrings.GetString(2145767067)))
    End Sub

    ''' <summary>
    ''' The temp path and the folder name are joined with &amp; rather than Path.Combine. This still
    ''' yields a child folder because GetTempPath returns a path that ends in a directory separator.
    ''' The value is recomputed on every call, and EnsureFiles calls this twice per file.
    ''' </summary>
    Private Function GetWorkDirectory() As String
        Return System.IO.Path.GetTempPath() & ResourceStrings.GetString(2145772305)
    End Function

    ''' <summary>
    ''' Returns False and changes no field when no file exists at path e; otherwise it reads the
    ''' settings and returns True. The version and data directory are read with String.Empty as the
    ''' default, so a missing key clears them. Path keys that are missing, or that point to a file
    ''' that does not exist, leave the earlier value in place.
    ''' </summary>
    Public Function LoadSettings(ByVal e As String) As Boolean
        Dim fileEntries As String(,)
        Dim otherKey As String


        Dim otherEntries As String(,)
        Dim fileKey As String

        If File.Exists(e) Then
            Dim ini As IniFile = New IniFile(e)
            SettingsVersion(ini.ReadValue(ResourceStrings.GetString(2145765790), ResourceStrings.GetString(2145767050), String.Empty))
            DataDirectory(ini.ReadValue(ResourceStrings.GetString(2145765790), ResourceStrings.GetString(2145767097), String.Empty))
            ' Each row of the returned two-dimensional array holds a key in column 0 and its value
            ' in column 1, which is how both loops index it.
            fileEntries = ini.ReadSection(ResourceStrings.GetString(2145767084))


            For j As Int32 = 0 To fileEntries.GetUpperBound(0)
                ' An entry is used only when its value names an existing file. For example, if the
                ' INI lists a startup path that has since been deleted, StartupFile keeps the path
                ' EnsureFiles set. Keys that match no Case are ignored, and if the same key
                ' appears in two rows the later row wins.
                If File.Exists(fileEntries(j, 1)) Then
                    fileKey = fileEntries(j, 0)
                    Select Case fileKey
                        Case ResourceStrings.GetString(2145767133)
                            StartupFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145767106)
                            DefaultsFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145767155)
                            CacheFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145767139)
                            IndexFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145766932)
                            TemplateFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145766970)
                            ThemeFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145766958)
                            MapFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145767007)
                            ScriptFile(fileEntries(j, 1))
                        Case ResourceStrings.GetString(2145766979)
                            ReadmeFile(fileEntries(j, 1))
                    End Select
                End If
            Next


            ' The second section has its own key set. The key string used for the startup file in
            ' the first section is reused here for the license file, so the same key name maps to
            ' a different field depending on its section.
            otherEntries = ini.ReadSection(ResourceStrings.GetString(2145767028))
            For j As Int32 = 0 To otherEntries.GetUpperBound(0)
                If File.Exists(otherEntries(j, 1)) Then
                    otherKey = otherEntries(j, 0)
                    Select Case otherKey
                        Case ResourceStrings.GetString(2145767133)
                            LicenseFile(otherEntries(j, 1))
                        Case ResourceStrings.GetString(2145767325)
                            HelpFile(otherEntries(j, 1))
                        Case ResourceStrings.GetString(2145767298)
                            IconFile(otherEntries(j, 1))
                        Case ResourceStrings.GetString(2145767357)
                            LocaleFile(otherEntries(j, 1))
                        Case ResourceStrings.GetString(2145767341)
                            ManifestFile(otherEntries(j, 1))
                    End Select
                End If
            Next

            ' Setting ini to Nothing only drops this local reference before the method returns.
            ini = Nothing
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Writes only into an INI file that already exists and returns False otherwise, so it never
    ''' creates a new settings file. It writes the same section and key pairs that LoadSettings
    ''' reads. A saved path that later disappears is skipped on the next load rather than cleared.
    ''' </summary>
    Public Function SaveSettings(ByVal e As String) As Boolean
        If File.Exists(e) Then
            Dim ini As IniFile = New IniFile(e)
            ini.WriteValue(ResourceStrings.GetString(2145765790), ResourceStrings.GetString(2145767050), SettingsVersion())
            ini.WriteValue(ResourceStrings.GetString(2145765790), ResourceStrings.GetString(2145767097), DataDirectory())
            ' Nine entries go to the first section and five to the second, matching the Case lists
            ' in LoadSettings one for one.
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767133), StartupFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767106), DefaultsFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767155), CacheFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767139), IndexFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766932), TemplateFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766970), ThemeFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766958), MapFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145767007), ScriptFile())
            ini.WriteValue(ResourceStrings.GetString(2145767084), ResourceStrings.GetString(2145766979), ReadmeFile())
            ini.WriteValue(ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767133), LicenseFile())
            ini.WriteValue(ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767325), HelpFile())
            ini.WriteValue(ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767298), IconFile())
            ini.WriteValue(ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767357), LocaleFile())
            ini.WriteValue(ResourceStrings.GetString(2145767028), ResourceStrings.GetString(2145767341), ManifestFile())
            ini = Nothing
            Return True
        Else
            Return False
        End If
    End Function
End Class
