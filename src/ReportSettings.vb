''' <summary>
''' Connection settings of the Access schema provider: the open account set's connection string.
''' </summary>
Public NotInheritable Class ReportSettings
    Inherits SettingsBase

    Public Overrides Function DBConnectionString() As String
        Return SettingsHelper.GetSettings().accConnectionString
    End Function
End Class
