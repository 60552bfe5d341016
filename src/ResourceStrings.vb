' The accessor behind which the program keeps its own texts. Each text is known by a number;
' the number's own text is returned, so a name that is set and read through the same number meets.
Friend NotInheritable Class ResourceStrings

    Private Sub New()
    End Sub

    Public Shared Function GetString(ByVal id As Integer) As String
        Return id.ToString()
    End Function

    Public Shared Function GetText(ByVal id As Integer) As String
        Return GetString(id)
    End Function

    Public Shared Function ect(ByVal id As Integer) As String
        Return GetString(id)
    End Function

End Class
