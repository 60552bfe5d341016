Namespace Global.GoodAccounting

    ''' <summary>
    ''' A plug-in the program hosts: PluginScanner finds the classes implementing it in the DLLs of
    ''' the program's folder, MainForm4 lists each under its Name and calls PerformAction when chosen.
    ''' </summary>
    Public Interface IPlugin
        ReadOnly Property Name As String
        Sub PerformAction(ByVal context As PluginContext)
    End Interface

    ''' <summary>What the host hands a plug-in when it runs it.</summary>
    Public NotInheritable Class PluginContext
    End Class

End Namespace
