' Partial form class that declares filter and width state, and disposes its component container
' before the base form's own cleanup.
Partial Public NotInheritable Class MainForm8
    Inherits System.Windows.Forms.Form

    Private _lookupPopup As New RecordGridControl()
    Private _currentFilter As String = String.Empty
    Private _designWidth As Integer = 1001
    Private _collapsedWidth As Integer = 784
    Private _isFiltered As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal e As Boolean)
        ' The components are released only when e is True, and the Finally makes the base Dispose
        ' run even if that release throws.
        Try
            If e AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(e)
        End Try
    End Sub

End Class
