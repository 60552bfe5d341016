''' <summary>
''' Holds a server's label, host, path and query as plain string fields and builds a connection
''' string from them by overriding DBConnectionString. The constructor sets LabelText from resource
''' text. DBConnectionString writes each value between a resource-text prefix and a shared
''' terminator, in a fixed order.
''' </summary>
Public NotInheritable Class ServerInfo
    Inherits SettingsBase

    Public Sub New()
        LabelText = ResourceStrings.ect(2145811282)
    End Sub

    Private _label As String
    Public Property Label() As String
        Get
            Return _label
        End Get
        Set(ByVal value As String)
            _label = value
        End Set
    End Property

    Private _host As String
    Public Property Host() As String
        Get
            Return _host
        End Get
        Set(ByVal value As String)
            _host = value
        End Set
    End Property

    Private _path As String
    Public Property Path() As String
        Get
            Return _path
        End Get
        Set(ByVal value As String)
            _path = value
        End Set
    End Property

    Private _query As String
    Public Property Query() As String
        Get
            Return _query
        End Get
        Set(ByVal value As String)
            _query = value
        End Set
    End Property

    Public Overrides Function DBConnectionString() As String
        ' The builder starts from a resource-text prefix, and entries follow in the order label,
        ' host, path, query.
        Dim sb As New System.Text.StringBuilder(ResourceStrings.ect(2145811278))
        ' A label that is Nothing or empty leaves its
        ' entry out entirely.
        If (Not String.IsNullOrEmpty(Label())) Then sb.Append(ResourceStrings.ect(2145811316) + Label() + ResourceStrings.ect(2145763727))
        ' Host, Path and Query are appended even when they are Nothing or empty, because
        ' concatenating Nothing adds no characters. Their prefixes and terminators therefore
        ' always appear.
        sb.Append(ResourceStrings.ect(2145811300) + Host() + ResourceStrings.ect(2145763727))
        sb.Append(ResourceStrings.ect(2145810571) + Path() + ResourceStrings.ect(2145763727))
        sb.Append(ResourceStrings.ect(2145810618) + Query() + ResourceStrings.ect(2145763727))

        Return sb.ToString()
    End Function

End Class
