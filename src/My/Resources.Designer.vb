Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  The strings of My.Resources; the images of the same resources are read through ImageResources.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Friend ReadOnly Property Report_Html_Head() As String
            Get
                Return ImageResources.ResourceManager.GetString("Report_Html_Head", ImageResources.Culture)
            End Get
        End Property

        Friend ReadOnly Property Report_Html_Rear() As String
            Get
                Return ImageResources.ResourceManager.GetString("Report_Html_Rear", ImageResources.Culture)
            End Get
        End Property
    End Module
End Namespace
