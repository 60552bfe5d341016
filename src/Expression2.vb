''' <summary>
''' Base node of a parsed formula. A node made from a value is a constant; the subclasses
''' (BinaryExpression, NegateExpression, FunctionCallNode, NameNode) evaluate themselves.
''' Evaluation is overridden as 求值 or Evaluate and simplification as 执行优化, Simplify or
''' EvaluateChange; each base member hands on to whichever of its names the node's own class
''' overrides, so a call under any name reaches the override.
''' </summary>
Friend Class Expression2

    Private ReadOnly _context As RequestContext

    Public Sub New()
        Me.New(New RequestContext(Nothing, BinaryOperator.加法, ExpressionKind.函数))
    End Sub

    Public Sub New(ByVal context As RequestContext)
        _context = context
    End Sub

    ''' <summary>A constant node holding value.</summary>
    Public Sub New(ByVal value As Object)
        Me.New(New RequestContext(value, BinaryOperator.加法, ExpressionKind.常量))
    End Sub

    Public ReadOnly Property 上下文() As RequestContext
        Get
            Return _context
        End Get
    End Property

    ''' <summary>True when the node's own class (not Expression2) declares the member name.</summary>
    Private Function HasOwn(ByVal name As String) As Boolean
        Return Me.GetType().GetMethod(name, Type.EmptyTypes).DeclaringType IsNot GetType(Expression2)
    End Function

    Public Overridable Function 求值() As Object
        If HasOwn(NameOf(Evaluate)) Then Return Evaluate()
        Return _context.Payload
    End Function

    Public Overridable Function Evaluate() As Object
        If HasOwn(NameOf(求值)) Then Return 求值()
        Return _context.Payload
    End Function

    Public Overridable Function 执行优化() As Expression2
        If HasOwn(NameOf(Simplify)) Then Return Simplify()
        If HasOwn(NameOf(EvaluateChange)) Then Return EvaluateChange()
        Return Me
    End Function

    Public Overridable Function Simplify() As Expression2
        If HasOwn(NameOf(执行优化)) Then Return 执行优化()
        If HasOwn(NameOf(EvaluateChange)) Then Return EvaluateChange()
        Return Me
    End Function

    Public Overridable Function EvaluateChange() As Expression2
        If HasOwn(NameOf(执行优化)) Then Return 执行优化()
        If HasOwn(NameOf(Simplify)) Then Return Simplify()
        Return Me
    End Function

    ''' <summary>
    ''' Compares the two values: as numbers when both are numeric, otherwise as text (ordinal).
    ''' DBNull and Nothing count as 0 against a number.
    ''' </summary>
    Public Function 比较(ByVal other As Expression2) As Integer
        Dim a As Object = 求值()
        Dim b As Object = other.求值()
        If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDbl(a).CompareTo(CDbl(b))
        If (IsNumeric(a) OrElse IsNumeric(b)) AndAlso (IsBlank(a) OrElse IsBlank(b)) Then
            Return If(IsBlank(a), 0.0, CDbl(a)).CompareTo(If(IsBlank(b), 0.0, CDbl(b)))
        End If
        Return String.CompareOrdinal(If(IsBlank(a), "", CStr(a)), If(IsBlank(b), "", CStr(b)))
    End Function

    Private Shared Function IsBlank(ByVal o As Object) As Boolean
        Return o Is Nothing OrElse o Is DBNull.Value
    End Function

    Public Shared Narrowing Operator CType(ByVal e As Expression2) As String
        Return CStr(e.求值())
    End Operator

    Public Shared Narrowing Operator CType(ByVal e As Expression2) As Integer
        Return CInt(e.求值())
    End Operator

    Public Shared Narrowing Operator CType(ByVal e As Expression2) As Double
        Return CDbl(e.求值())
    End Operator

    Public Shared Narrowing Operator CType(ByVal e As Expression2) As Boolean
        Return CBool(e.求值())
    End Operator

End Class

Friend Enum ExpressionKind
    常量
    比较
    算术
    一元
    函数
    名称
End Enum

Friend Enum BinaryOperator
    加法
    减法
    乘法
    除法
    整除
    取余
    乘幂
    大于
    小于
    大于等于
    小于等于
    恒等
    不恒等
    Plus
    Minus
End Enum

''' <summary>A formula function: what FunctionCallNode calls with its operand nodes.</summary>
Friend Delegate Function FunctionDelegate(ByVal args As List(Of Expression2)) As Object

''' <summary>A registered function: its name, the argument counts it accepts and its body.</summary>
Friend NotInheritable Class [Function]
    Public ReadOnly Name As String
    Public ReadOnly MinArgs As Integer
    Public ReadOnly MaxArgs As Integer
    Public ReadOnly ExecuteFunction As FunctionDelegate

    Public Sub New(ByVal name As String, ByVal minArgs As Integer, ByVal maxArgs As Integer, ByVal fn As FunctionDelegate)
        Me.Name = name
        Me.MinArgs = minArgs
        Me.MaxArgs = maxArgs
        ExecuteFunction = fn
    End Sub
End Class

''' <summary>
''' A name in a formula (a cell such as A1 or a range such as A1:B2), resolved through the
''' evaluator's NameLookup each time it is evaluated. A range resolves to several values, so the
''' node enumerates them; a single value enumerates as itself.
''' </summary>
Friend NotInheritable Class NameNode
    Inherits Expression2
    Implements IEnumerable

    Private ReadOnly _mapping As PropertyMapping
    Private ReadOnly _evaluator As FormulaEvaluator

    Public Sub New(ByVal name As String, ByVal evaluator As FormulaEvaluator)
        MyBase.New(New RequestContext(name, BinaryOperator.加法, ExpressionKind.名称))
        _mapping = New PropertyMapping(name, Nothing)
        _evaluator = evaluator
    End Sub

    Public Overrides Function 求值() As Object
        Dim value As Object = _evaluator.LookupName(_mapping.GetName())
        ' A range evaluated as one value gives its first item.
        If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is String Then
            For Each item As Object In DirectCast(value, IEnumerable)
                Return item
            Next
            Return Nothing
        End If
        Return value
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Dim value As Object = _evaluator.LookupName(_mapping.GetName())
        If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is String Then
            Return DirectCast(value, IEnumerable).GetEnumerator()
        End If
        Return New Object() {value}.GetEnumerator()
    End Function
End Class

''' <summary>
''' Accumulates the values of function arguments (items of list/range arguments one by one) for
''' the counting and statistics functions. Blank means Nothing or a zero-length string; with
''' includeBlanks a blank counts and weighs as 0, otherwise it is skipped. Text that is not a
''' number counts but takes no part in the sums.
''' </summary>
Friend NotInheritable Class Aggregator
    Private ReadOnly includeBlanks As Boolean
    Private count As Integer
    Private textCount As Integer
    Private numbers As New List(Of Double)

    Public Sub New(ByVal includeBlanks As Boolean)
        Me.includeBlanks = includeBlanks
    End Sub

    Public Sub 计算(ByVal item As Expression2)
        If TypeOf item Is IEnumerable Then
            For Each value As Object In DirectCast(item, IEnumerable)
                Add(value)
            Next
        Else
            Add(item.求值())
        End If
    End Sub

    Private Sub Add(ByVal value As Object)
        Dim blank As Boolean = value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value).Length = 0)
        If blank Then
            If Not includeBlanks Then Return
            count += 1
            numbers.Add(0)
            Return
        End If
        count += 1
        If TypeOf value Is String AndAlso Not IsNumeric(value) Then
            textCount += 1
        ElseIf IsNumeric(value) Then
            numbers.Add(CDbl(value))
        End If
    End Sub

    Public Function 计算() As Double
        Return count
    End Function

    Public Function 文本结果() As Double
        Return textCount
    End Function

    Public Function 求和() As Double
        Return numbers.Sum()
    End Function

    Public Function 平均值() As Double
        Return If(numbers.Count = 0, 0, numbers.Average())
    End Function

    Public Function 最大值() As Double
        Return If(numbers.Count = 0, 0, numbers.Max())
    End Function

    Public Function 最小值() As Double
        Return If(numbers.Count = 0, 0, numbers.Min())
    End Function

    ''' <summary>Sample variance (divides by n - 1); 0 for fewer than two numbers.</summary>
    Public Function 方差() As Double
        If numbers.Count < 2 Then Return 0
        Dim mean As Double = numbers.Average()
        Return numbers.Sum(Function(x) (x - mean) * (x - mean)) / (numbers.Count - 1)
    End Function

    Public Function 标准差() As Double
        Return Math.Sqrt(方差())
    End Function
End Class

Friend NotInheritable Class TextHelpers
    Private Sub New()
    End Sub

    ''' <summary>Appends text from index start to its end; nothing when start is past the end.</summary>
    Public Shared Sub AppendFrom(ByVal sb As System.Text.StringBuilder, ByVal text As String, ByVal start As Integer)
        If start < text.Length Then sb.Append(text, start, text.Length - start)
    End Sub
End Class
