#Region "Class FunctionCallNode"
''' ========================================================================
''' <summary>
'''   取值类
''' </summary>
''' <remarks></remarks>
''' ========================================================================
Friend NotInheritable Class FunctionCallNode
    Inherits Expression2

#Region "Members"
    ''' <summary>
    ''' Function whose ExecuteFunction delegate Evaluate invokes; it stays Nothing when the
    ''' parameterless constructor is used.
    ''' </summary>
    Private _function As [Function]
    ''' <summary>
    ''' Argument expressions handed to the delegate as one list; the list object is shared with the
    ''' caller, so EvaluateChange's in-place replacements are visible there too.
    ''' </summary>
    Private _operands As List(Of Expression2)
#End Region
#Region " Constructors "
    ''' <summary>
    ''' 构造方法
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub New()
    End Sub
#End Region
#Region "Methods"
    ''' <summary>
    ''' 构造方法
    ''' </summary>
    ''' <param name="comp"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal comp As [Function], ByVal opds As List(Of Expression2))
        _function = comp
        _operands = opds
    End Sub

    ''' <summary>
    ''' 计算函数值
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Evaluate() As Object
        ' Operands are passed as expression nodes, not values, so the delegate decides how and
        ' whether to evaluate each one.
        Return _function.ExecuteFunction.Invoke(_operands)
    End Function

    ''' <summary>
    ''' 化简表达式
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function EvaluateChange() As Expression2
        ' Starts true, so a call whose operand list is Nothing or empty counts as constant and is
        ' folded.
        Dim constEd As Boolean = True
        If _operands IsNot Nothing Then
            For idx As Int32 = 0 To _operands.Count - 1
                ' Each operand is simplified first and written back, so a call that is not folded
                ' still keeps its simplified arguments.
                Dim operand As Expression2 = _operands(idx).EvaluateChange()
                _operands(idx) = operand
                If operand.上下文.Descriptor <> ExpressionKind.常量 Then
                    constEd = False
                End If
            Next
        End If
        ' When every operand is constant, the call runs now and is replaced by a constant node
        ' holding its result; otherwise this node is returned.
        Return If(constEd, New Expression2(Evaluate()), Me)
    End Function
#End Region
End Class
#End Region
