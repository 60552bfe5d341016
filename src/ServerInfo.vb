Public NotInheritable Class ServerInfo
    Inherits SettingsBase

    Public Sub New()
        LabelText = ResourceStrings.ect(2145811282)
    End Sub

    Private _label As String
    Public Function Label() As String
        Return _label
    End Function
    Public Sub Label(ByVal value As String)
        _label = value
    End Sub

    Private _host As String
    Public Function Host() As String
        Return _host
    End Function
    Public Sub Host(ByVal value As String)
        _host = value
    End Sub

    Private _path As String
    Public Function Path() As String
        Return _path
    End Function
    Public Sub Path(ByVal value As String)
        _path = value
    End Sub

    Private _query As String
    Public Function Query() As String
        Return _query
    End Function
    Public Sub Query(ByVal value As String)
        _query = value
    End Sub

    ''' <summary>
    ''' Builds the text description with entries in a fixed order: label, host, path, query.
    ''' </summary>
    Public Overrides Function DBConnectionString() As String
        Dim sb As New System.Text.StringBuilder(ResourceStrings.ect(2145811278))
        ' A label that is Nothing or empty leaves its
        ' entry out entirely.
        If (Not String.IsNullOrEmpty(Label())) Then sb.Append(ResourceStrings.ect(2145811316) + Label() + ResourceStrings.ect(2145763727))
        ' Host, path and query are always written, and an unset value is concatenated as empty
        ' text.
        sb.Append(ResourceStrings.ect(2145811300) + Host() + ResourceStrings.ect(2145763727))
        sb.Append(ResourceStrings.ect(2145810571) + Path() + ResourceStrings.ect(2145763727))
        sb.Append(ResourceStrings.ect(2145810618) + Query() + ResourceStrings.ect(2145763727))

        Return sb.ToString()
    End Function

End Class
