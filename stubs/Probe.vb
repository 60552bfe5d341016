' Stand-in for the licence key / dongle probe that the program asks at start and on device events.
' No key or dongle can be had on this machine, so the probe always refuses: EasyMode answers 0
' (beginner mode stays in force) and Detect answers 0 (no key present, the restricted state stays).
Public Module Probe

    Public Function EasyMode() As Integer
        Return 0
    End Function

    Public Function Detect() As Integer
        Return 0
    End Function

End Module
