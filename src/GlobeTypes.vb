''' <summary>The main menu model held by GlobeDatas._MainMenu.</summary>
Public Class clsMenu
End Class

''' <summary>The function library held by GlobeDatas._Fun.</summary>
Public Class FunctionLib
End Class

''' <summary>The major information held by GlobeDatas._ClassMajorInfMation.</summary>
Public Class ClassMajorInfMation
End Class

''' <summary>One entry of GlobeDatas._ApplicationCache.</summary>
Public Class _ApplicationModel
End Class

''' <summary>A small window showing a busy text while work goes on (GlobeDatas._KeepCache).</summary>
Public Class BusyUI
    Inherits Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        ClientSize = New Size(300, 40)
    End Sub
End Class
