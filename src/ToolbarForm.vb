''' <summary>
''' Shared tool window holding one confirm button; the open report window (RecordsForm3) enables
''' it and hooks its click while it is open.
''' </summary>
Public NotInheritable Class ToolbarForm

    Public Function GetConfirmedButton() As Button
        Return ConfirmedButton
    End Function
End Class
