''' <summary>
''' A unary node that applies plus or minus, chosen by the context's Target, to one operand
''' converted to Double. Simplify simplifies the operand first and, if the result is a constant,
''' replaces this node with a constant node built from Evaluate.
''' </summary>
Friend NotInheritable Class NegateExpression
    Inherits Expression2
    Private _value As Expression2
    Public Sub New(ByVal type As RequestContext, ByVal value1 As Expression2)
        MyBase.New(type)
        _value = value1
    End Sub

    Public Overrides Function Evaluate() As Object
        Select Case 上下文.Target
            Case BinaryOperator.Plus
                Return CDbl(_value)
            Case BinaryOperator.Minus
                Return (-CDbl(_value))
            Case Else
                ' Any Target other than Plus or Minus throws, and Simplify then throws too when it
                ' folds a constant operand.
                Throw New ArgumentException("Invalid unary operator.")

        End Select
    End Function

    Public Overrides Function Simplify() As Expression2
        _value = _value.Simplify()
        Return If(_value.上下文.Descriptor = ExpressionKind.常量, New Expression2(Evaluate()), Me)
    End Function
End Class
