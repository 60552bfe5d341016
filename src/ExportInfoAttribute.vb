''' <summary>
''' Marks a schema provider (a TableAdapterBase) with its display name and the key that
''' HandlerCatalog.FindHandler looks it up by.
''' </summary>
<AttributeUsage(AttributeTargets.Class, AllowMultiple:=True, Inherited:=True)>
Public NotInheritable Class ExportInfoAttribute
    Inherits Attribute

    Public ReadOnly Property DisplayName As String
    Public ReadOnly Property Key As String

    Public Sub New(ByVal displayName As String, ByVal key As String)
        Me.DisplayName = displayName
        Me.Key = key
    End Sub
End Class

''' <summary>Thrown when a catalog has no entry for the key asked for.</summary>
Public NotInheritable Class LookupException
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
