' Stand-in for the System.Management (WMI) members that WmiEventMonitor and SystemInfoForm call.
' There is no WMI on this machine: a watcher starts and stops but no device event ever arrives,
' and a query finds no instances, so the callers' loops add nothing. No value is invented.
Namespace Global.System.Management

    Public Class ObjectQuery
        Public ReadOnly QueryString As String

        Public Sub New(ByVal query As String)
            QueryString = query
        End Sub
    End Class

    Public Class WqlEventQuery
        Inherits ObjectQuery

        Public Sub New(ByVal query As String)
            MyBase.New(query)
        End Sub
    End Class

    Public Class ManagementPath
        Public Property ClassName As String
    End Class

    Public Class ManagementBaseObject
        Private ReadOnly values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property ClassPath As New ManagementPath()

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                values.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Public ReadOnly Query As ObjectQuery

        Public Sub New(ByVal query As String)
            Me.New(New ObjectQuery(query))
        End Sub

        Public Sub New(ByVal query As ObjectQuery)
            Me.Query = query
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection()
        End Function
    End Class

    Public Class EventArrivedEventArgs
        Inherits EventArgs

        Public ReadOnly Property NewEvent As ManagementBaseObject
    End Class

    Public Delegate Sub EventArrivedEventHandler(ByVal sender As Object, ByVal e As EventArrivedEventArgs)

    Public Class ManagementEventWatcher
        Public ReadOnly Query As WqlEventQuery
        Private started As Boolean

        Public Event EventArrived As EventArrivedEventHandler

        Public Sub New(ByVal query As WqlEventQuery)
            Me.Query = query
        End Sub

        Public Sub Start()
            started = True
        End Sub

        Public Sub [Stop]()
            started = False
        End Sub
    End Class

End Namespace
