Imports System.ComponentModel
Imports System.Management
Imports System.Threading

Public NotInheritable Class MessageEventArgs
    Inherits EventArgs
    Public Message As String
    Public Sub New(text As String)
        Message = text
    End Sub
End Class

''' <summary>
''' Component that, once constructed, subscribes to a WMI event query and reacts to each event on
''' the thread captured at construction, switching the license between restricted and unrestricted
''' and updating the main form's title to match.
''' </summary>
Public NotInheritable Class WmiEventWatcher
    Inherits Component
    Private WithEvents watcher As ManagementEventWatcher
    Private context As SynchronizationContext
    Private components As IContainer

    Public Sub New()
        InitializeComponent()
        ' Events arrive on a WMI worker thread, so this context is captured before Start to
        ' marshal work back to the thread that constructs the component.
        context = New WindowsFormsSynchronizationContext
        Start()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            ' Stopping the subscription before releasing components prevents further EventArrived
            ' callbacks from posting after disposal.
            watcher.Stop()
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub Start()
        Dim q As WqlEventQuery = New WqlEventQuery(ResourceStrings.GetString(2145767378))
        watcher = New ManagementEventWatcher(q)
        watcher.Start()
    End Sub

    Private Sub watcher_EventArrived(sender As Object, e As EventArrivedEventArgs) Handles watcher.EventArrived
        Dim mo As ManagementBaseObject = e.NewEvent
        Dim target As ManagementBaseObject = CType(mo(ResourceStrings.GetString(2145767209)), ManagementBaseObject)
        ' The whole event object is posted, so OnDeviceEvent switches on the event's own class
        ' name.
        context.Post(Sub(state) OnDeviceEvent(CType(state, ManagementBaseObject)), mo)
    End Sub

    Private Sub OnDeviceEvent(obj As ManagementBaseObject)
        Select Case obj.ClassPath.ClassName
            Case ResourceStrings.GetString(2145767250)
                ' `And` does not short-circuit, so Probe.Detect runs even when the license is
                ' already restricted; the Restricted check keeps repeated events from reapplying
                ' the change.
                If Probe.Detect() = 0 And Not AppInfo.CurrentData.GetLicense().Restricted Then
                    AppInfo.CurrentData.GetLicense().Restricted = True
                    AppInfo.CurrentData.ExpiryDate = CDate(ResourceStrings.GetString(2145766558))
                    My.Forms.MainForm7.Text = AppInfo.AppTitle & AppInfo.AppVersion & ResourceStrings.GetString(2145766541)
                End If
            Case ResourceStrings.GetString(2145767292)
                ' The reverse transition restores the expiry from the second "|"-separated field
                ' of the processed license key, with the time dropped by .Date; for "a|b|c" field
                ' (1) is "b", and fewer than two fields throws.
                If Probe.Detect() <> 0 And AppInfo.CurrentData.GetLicense().Restricted Then
                    AppInfo.CurrentData.GetLicense().Restricted = False
                    AppInfo.CurrentData.ExpiryDate = Convert.ToDateTime(HashUtilities.Execute(AppInfo.CurrentData.LicenseKey, False, True).Split(New Char() {"|"c})(1)).Date
                    My.Forms.MainForm7.Text = AppInfo.AppTitle & AppInfo.AppVersion
                End If
        End Select
    End Sub

    Private Function GetDiskList(ByVal type As String) As String
        ' The type text is rewritten by a Replace before being spliced between the fixed query
        ' parts.
        Dim query As String = ResourceStrings.GetString(2145766578) & type.Replace(ResourceStrings.GetString(2145766595), ResourceStrings.GetString(2145766651)) & ResourceStrings.GetString(2145766640)
        Dim winQuery As ObjectQuery = New ObjectQuery(query)
        Dim winSearcher As ManagementObjectSearcher = New ManagementObjectSearcher(winQuery)
        Dim searchCollection As ManagementObjectCollection = winSearcher.Get()
        Dim vList As List(Of String) = New List(Of String)
        ' Runs one secondary query per matching object, keyed by its identifier, and collects one
        ' property from every related result.
        For Each obj As ManagementObject In searchCollection
            Dim Id As String = obj(ResourceStrings.GetString(2145766464)).ToString()
            Dim logicWinQuery As ObjectQuery = New ObjectQuery(ResourceStrings.GetString(2145766463) & Id & ResourceStrings.GetString(2145766515))
            Dim logicWinSearcher As ManagementObjectSearcher = New ManagementObjectSearcher(logicWinQuery)
            For Each i As ManagementObject In logicWinSearcher.Get()
                vList.Add(i(ResourceStrings.GetString(2145771844)).ToString())
            Next
        Next
        ' With no matches the list is empty and the joined result is an empty string.
        Dim result As String = String.Join(ResourceStrings.GetString(2145766840), vList.ToArray())
        Return result
    End Function
End Class
