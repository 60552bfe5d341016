''' <summary>
''' Gives callers the application's shared default My.MySettings instance.
''' </summary>
<Global.Microsoft.VisualBasic.HideModuleName()> _
<Global.System.Diagnostics.DebuggerNonUserCode()> _
Friend Module SettingsHelper

    Friend Function GetSettings() As My.MySettings
        Return My.MySettings.Default
    End Function

End Module
