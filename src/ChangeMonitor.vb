' Tracks whether input controls on a form have moved away from a recorded value and reports each
' transition through the Changed event. As an extender provider it gives controls three designer
' properties. Each one is stored in a per-control MonitoredControl entry, which
' MonitoredControlList creates the first time any Get or Set method names that control. An entry
' reads a named property by reflection, keeps the hash of its value as a baseline, and subscribes
' to a named change event. Each firing compares hashes and raises ValueChanged only when the
' changed state flips; the list forwards it and this class re-raises it as Changed, with itself as
' sender.
Imports System.ComponentModel

<ProvideProperty("MonitorForChanges", GetType(Control))> _
<ProvideProperty("ValueNameToMonitor", GetType(Control))> _
<ProvideProperty("ChangeEventToMonitor", GetType(Control))> _
Partial Public NotInheritable Class ChangeMonitor
    Inherits Component
    Implements IExtenderProvider

    Private components As IContainer

    ''' <summary>
    ''' WithEvents lets controlList_ValueChanged receive every entry's ValueChanged, which the list
    ''' forwards from each MonitoredControl it creates.
    ''' </summary>
    Private WithEvents controlList As New MonitoredControlList

    Public Event Changed As EventHandler(Of ControlStateEventArgs)

    <DebuggerNonUserCode()> _
    Public Sub New(ByVal container As IContainer)
        ' Chains to the parameterless constructor first, then registers with the container so that
        ' disposing the container also disposes this component.
        MyClass.New()
        container.Add(Me)
    End Sub

    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only on an explicit Dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub

    Private Sub controlList_ValueChanged(ByVal sender As Object, _
                                        ByVal e As ControlStateEventArgs) Handles controlList.ValueChanged

        ' The original sender, a private MonitoredControl entry, is replaced by Me, so handlers
        ' only ever see the ChangeMonitor.
        RaiseEvent Changed(Me, e)

    End Sub

#Region "IExtenderProvider"

    ''' <summary>
    ''' Call this method to reset the change state 
    ''' of the controls being monitored. 
    ''' </summary>
    Public Sub ResetAll()
        Dim controlProp As MonitoredControl

        For Each controlProp In controlList
            ' Setting HasChanged to False also takes each control's current value as its new
            ' baseline; the reset itself raises no Changed event.
            controlProp.HasChanged = False
        Next

    End Sub

    ''' <summary>
    ''' Maps TextBox, CheckBox and ComboBox to their usual change event names; any other type yields
    ''' String.Empty.
    ''' </summary>
    Private Function GetDefaultChangeEvent(ByVal control As Control) As String
        If TypeOf control Is TextBox Then
            Return "TextChanged"
        ElseIf TypeOf control Is CheckBox Then
            Return "CheckedChanged"
        ElseIf TypeOf control Is ComboBox Then
            Return "SelectedIndexChanged"
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Call this method to retrieve a list of changed controls. 
    ''' </summary>
    Public Function GetMonitoredControls() As List(Of Control)
        Dim controlProp As MonitoredControl
        Dim changedControls As New List(Of Control)

        For Each controlProp In controlList
            ' Only entries currently flagged as changed are returned, in the order their controls
            ' were first registered, whether or not they are still being monitored.
            If controlProp.HasChanged Then
                changedControls.Add(controlProp.Control)
            End If
        Next

        Return changedControls
    End Function

    <Category("Change Monitoring")> _
    Public Function GetMonitorForChanges(ByVal control As Control) As Boolean
        ' FindByControl creates a non-monitoring entry on first use, so even a Get call registers
        ' the control.
        Return controlList.FindByControl(control).MonitorForChanges
    End Function

    <Category("Change Monitoring")> _
    Public Sub SetMonitorForChanges(ByVal control As Control, _
                                    ByVal value As Boolean)

        controlList.FindByControl(control).MonitorForChanges = value

    End Sub


    <Category("Change Monitoring")> _
    Public Function GetChangeEventToMonitor(ByVal control As Control) As String

        Return controlList.FindByControl(control).ChangeEventToMonitor

    End Function

    <Category("Change Monitoring")> _
    Public Sub SetChangeEventToMonitor(ByVal control As Control, _
                                       ByVal value As String)

        ' GetEvent finds only public events with this exact name; Nothing compares equal to
        ' String.Empty here, so both skip validation and clear the event, leaving no handler
        ' attached.
        If value <> String.Empty AndAlso _
            control.GetType().GetEvent(value) Is Nothing Then

            Throw New ArgumentException(value & " is not a valid event for " & control.GetType().ToString())
        End If

        ' Reached only after validation, so a rejected name neither creates an entry nor disturbs
        ' an existing handler.
        controlList.FindByControl(control).ChangeEventToMonitor = value


    End Sub


    <Category("Change Monitoring")> _
    Public Function GetValueNameToMonitor(ByVal control As Control) As String

        Return controlList.FindByControl(control).ValueNameToMonitor

    End Function

    <Category("Change Monitoring")> _
    Public Sub SetValueNameToMonitor(ByVal control As Control, _
                                     ByVal value As String)

        ' Same check for a public property; with Nothing or String.Empty no value is read, and
        ' GetValueHash returns 0 for this control.
        If value <> String.Empty AndAlso _
            control.GetType().GetProperty(value) Is Nothing Then

            Throw New ArgumentException(value & " is not a valid property for " & control.GetType().ToString())
        End If

        ' Re-baselines to the control's current value of the new property but leaves the changed
        ' flag as it was.
        controlList.FindByControl(control).ValueNameToMonitor = value

    End Sub

    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements IExtenderProvider.CanExtend
        ' Form derives from Control, so it must be tested first to be excluded; every other
        ' Control can be extended.
        If TypeOf extendee Is Form Then
            Return False
        ElseIf TypeOf extendee Is Control Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

    Partial Private NotInheritable Class MonitoredControl

        Private _control As Control
        Private _monitorForChanges As Boolean
        Private _changeEventToMonitor As String
        Private _valueNameToMonitor As String
        Private _originalValueHash As Integer
        Private _hasChanged As Boolean
        Private _handlerAttached As Boolean
        Private _changeEventHandler As [Delegate]

        Public Event ValueChanged As EventHandler(Of ControlStateEventArgs)

        Public Sub New(ByVal control As Control, _
                       ByVal monitor As Boolean)

            _control = control
            ' Defaults for common input controls, including DateTimePicker; any other type starts
            ' with no event and no property, so it reports nothing until both are set.
            If TypeOf control Is TextBox Then
                _changeEventToMonitor = "TextChanged"
                _valueNameToMonitor = "Text"
            ElseIf TypeOf control Is CheckBox Then
                _changeEventToMonitor = "CheckedChanged"
                _valueNameToMonitor = "Checked"
            ElseIf TypeOf control Is ComboBox Then
                _changeEventToMonitor = "SelectedIndexChanged"
                _valueNameToMonitor = "SelectedIndex"
            ElseIf TypeOf control Is DateTimePicker Then
                _changeEventToMonitor = "ValueChanged"
                _valueNameToMonitor = "Value"
            Else
                _changeEventToMonitor = String.Empty
                _valueNameToMonitor = String.Empty
            End If

            ' The baseline is taken before MonitorForChanges attaches the handler, so no event can
            ' be compared against an unset baseline.
            _originalValueHash = GetValueHash()
            MonitorForChanges = monitor

        End Sub

        Public ReadOnly Property Control As Control
            Get
                Return _control
            End Get
        End Property

        ''' <summary>
        ''' While True, the change event is handled and each value change compares the value with
        ''' the baseline.
        ''' </summary>
        Public Property MonitorForChanges As Boolean
            Get
                Return _monitorForChanges
            End Get
            Set(ByVal value As Boolean)
                _monitorForChanges = value
                ' AttachHandler detaches first and reattaches only while monitoring is on, so
                ' setting False unsubscribes and repeating True never subscribes twice.
                AttachHandler()
            End Set
        End Property

        Public Property ChangeEventToMonitor As String
            Get
                Return _changeEventToMonitor
            End Get
            Set(ByVal value As String)
                ' Must detach before the name changes, because DetachHandler looks up the event by
                ' the current name; detaching afterwards would try to remove the handler from the
                ' new event.
                DetachHandler()
                _changeEventToMonitor = value
                AttachHandler()
            End Set
        End Property

        ''' <summary>
        ''' Setting the property name takes the control's current value as the new baseline.
        ''' </summary>
        Public Property ValueNameToMonitor As String
            Get
                Return _valueNameToMonitor
            End Get
            Set(ByVal value As String)
                _valueNameToMonitor = value
                _originalValueHash = GetValueHash()
            End Set
        End Property

        ''' <summary>
        ''' Setting False takes the control's current value as the new baseline.
        ''' </summary>
        Public Property HasChanged As Boolean
            Get
                Return _hasChanged
            End Get
            Set(ByVal value As Boolean)
                _hasChanged = value
                ' Setting True keeps the old baseline, so the next value change may flip the flag
                ' straight back to False and raise ValueChanged.
                If Not value Then _originalValueHash = GetValueHash()
            End Set
        End Property

        Private Function GetValueHash() As Integer
            ' Returns 0 when no property is named or its value is Nothing; because only hash codes
            ' are compared, two distinct values with equal hashes read as unchanged.
            If String.IsNullOrEmpty(_valueNameToMonitor) Then Return 0
            Dim value As Object = _control.GetType().GetProperty(_valueNameToMonitor).GetValue(_control, Nothing)
            If value Is Nothing Then Return 0
            ' For a CheckBox, Checked False hashes to 0 and True to 1. Checking a box with a False
            ' baseline gives 1 ≠ 0 and reports changed; unchecking gives 0 = 0 and reports
            ' unchanged again.
            Return value.GetHashCode()
        End Function

        Private Sub AttachHandler()
            DetachHandler()
            If Not _monitorForChanges OrElse String.IsNullOrEmpty(_changeEventToMonitor) Then Return
            Dim info As Reflection.EventInfo = _control.GetType().GetEvent(_changeEventToMonitor)
            ' The delegate is built for the event's own handler type so it can be added by
            ' reflection; GetMethod without binding flags finds only public methods, which is why
            ' OnValueChanged is Public.
            _changeEventHandler = [Delegate].CreateDelegate(info.EventHandlerType, Me, GetType(MonitoredControl).GetMethod(NameOf(OnValueChanged)))
            info.AddEventHandler(_control, _changeEventHandler)
            ' Recorded so DetachHandler removes only a handler that was actually added.
            _handlerAttached = True
        End Sub

        Private Sub DetachHandler()
            If Not _handlerAttached Then Return
            _control.GetType().GetEvent(_changeEventToMonitor).RemoveEventHandler(_control, _changeEventHandler)
            _handlerAttached = False
        End Sub

        ' Raises ValueChanged when the control's value moves away from, or back to, the baseline.
        Public Sub OnValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim changed As Boolean = GetValueHash() <> _originalValueHash
            ' Raises only on transitions, not on every event: typing two characters into an
            ' unchanged TextBox raises once, with changed True.
            If changed <> _hasChanged Then
                _hasChanged = changed
                RaiseEvent ValueChanged(Me, New ControlStateEventArgs(_control, changed))
            End If
        End Sub

    End Class ' MonitoredControl


    Partial Private NotInheritable Class MonitoredControlList
        Inherits List(Of MonitoredControl)

        Public Event ValueChanged As EventHandler(Of ControlStateEventArgs)

        ''' <summary>
        ''' The entry for the control; one is made, not yet monitoring, the first time a control is
        ''' named.
        ''' </summary>
        Public Function FindByControl(ByVal control As Control) As MonitoredControl
            ' Lookup is by reference identity, so each control has at most one entry.
            Dim entry As MonitoredControl = Me.Find(Function(m) m.Control Is control)
            If entry Is Nothing Then
                entry = New MonitoredControl(control, False)
                ' Each new entry's ValueChanged is forwarded with the entry as sender, which feeds
                ' controlList_ValueChanged in the outer class.
                AddHandler entry.ValueChanged, Sub(sender, e) RaiseEvent ValueChanged(sender, e)
                Me.Add(entry)
            End If
            Return entry
        End Function

    End Class 'MonitoredControlList

End Class
