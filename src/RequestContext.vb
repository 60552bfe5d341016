''' <summary>
''' Holds one payload object together with a BinaryOperator and an ExpressionKind, all set at once
''' by the constructor.
''' </summary>
Friend NotInheritable Class RequestContext
    Public Target As BinaryOperator
    Public Descriptor As ExpressionKind
    Public Payload As Object
    Public Sub New(ByVal value As Object, ByVal op As BinaryOperator, ByVal kind As ExpressionKind)
        Me.Payload = value
        Me.Target = op
        Me.Descriptor = kind
    End Sub

End Class
