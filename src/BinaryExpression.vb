' Evaluates a node with two operands. Comparison kinds return a Boolean taken from the sign of
' 值1.比较(值2). Every other kind converts both operand values to Double, with DBNull read as 0, and
' applies the arithmetic operator named by 上下文.Target. 执行优化 optimizes both children first, then
' folds the node into a constant when both are constants.
Imports System.Math

Friend NotInheritable Class BinaryExpression : Inherits Expression2

    Private 值1 As Expression2
    Private 值2 As Expression2

    Public Sub New(ByVal 计算器 As RequestContext, ByVal 值1 As Expression2, ByVal 值2 As Expression2)
        MyBase.New(计算器)
        Me.值1 = 值1 : Me.值2 = 值2
    End Sub

#Region "两个数相除等计算"
    Public Overrides Function 求值() As Object
        ' If the kind is a comparison but Target matches none of the comparison cases, control
        ' falls through to the numeric path below.
        Dim 正常 As Boolean = (上下文.Descriptor = ExpressionKind.比较)
        If 正常 Then
            Dim i As Integer = 值1.比较(值2)
            Select Case 上下文.Target
                Case BinaryOperator.大于 : Return i > 0
                Case BinaryOperator.小于 : Return i < 0
                Case BinaryOperator.大于等于 : Return i >= 0
                Case BinaryOperator.小于等于 : Return i <= 0
                Case BinaryOperator.恒等 : Return i = 0
                Case BinaryOperator.不恒等 : Return i <> 0
            End Select
        End If
        ' DBNull is read as 0, so DBNull plus 5 gives 5.
        Dim 数值1 As Double = CDbl(IIf(值1.求值() Is DBNull.Value, 0, 值1.求值()))
        Dim 数值2 As Double = CDbl(IIf(值2.求值() Is DBNull.Value, 0, 值2.求值()))

        Select Case 上下文.Target
            Case BinaryOperator.加法 : Return 数值1 + 数值2
            Case BinaryOperator.减法 : Return 数值1 - 数值2
            Case BinaryOperator.乘法 : Return 数值1 * 数值2
            Case BinaryOperator.除法 : Return 数值1 / 数值2
            ' Truncate drops the fraction, so 7 / 2 = 3.5 gives 3 and 5 / 2 = 2.5 gives 2.
            Case BinaryOperator.整除 : Return Truncate(数值1 / 数值2)
            ' Mod works on the Doubles, and CInt then rounds to even, so 7.5 Mod 2 = 1.5 becomes
            ' 2.
            Case BinaryOperator.取余 : Return CDbl(CInt(数值1 Mod 数值2))
            Case BinaryOperator.乘幂
                Dim x As Double = 数值1, y As Double = 数值2
                ' A zero exponent returns 1 for any base, 0 included. Exponents of 0.5 to 4 skip
                ' Pow.
                If y <> 0 Then
                    Select Case y
                        Case 0.5 : Return Sqrt(x)
                        Case 1 : Return x
                        Case 2 : Return x * x
                        Case 3 : Return x * x * x
                        Case 4 : Return x * x * x * x
                        Case Else : Return Pow(数值1, 数值2)
                    End Select
                Else
                    Return 1
                End If
            Case Else : Throw New ArgumentException(ResourceStrings.GetString(2145775288))
        End Select
    End Function

    Public Overrides Function 执行优化() As Expression2
        值1 = 值1.执行优化()
        值2 = 值2.执行优化()
        ' For example, 2 + 3 becomes a constant node holding 5.
        Return CType(If(值1.上下文.Descriptor = ExpressionKind.常量 AndAlso 值2.上下文.Descriptor = ExpressionKind.常量,
                   New Expression2(求值()), Me), Expression2)
    End Function
#End Region

End Class
