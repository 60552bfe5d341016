''' <summary>
''' Declares a sealed, friend-only class with no members.
''' </summary>
Friend NotInheritable Class EmptyUserControl

End Class
