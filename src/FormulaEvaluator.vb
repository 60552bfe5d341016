Imports System.Globalization

''' <summary>
''' Parses formula text into Expression2 nodes and evaluates it. Numbers, quoted strings,
''' operators (^; unary + -; * /; \; Mod; + -; comparisons), parentheses, function calls
''' name(arg, ...) of the registered functions, and names (cells such as A1, ranges such as
''' A1:B2) that the caller's NameLookup resolves. A leading "=" is allowed. Malformed text throws
''' a FormatException.
''' </summary>
Friend NotInheritable Class FormulaEvaluator

    Private ReadOnly functions As New Dictionary(Of String, [Function])(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly parsed As WeakCache

    ''' <summary>Resolves a name (cell or range) met in a formula to its value(s).</summary>
    Public NameLookup As Func(Of String, Object)

    Public Sub New()
        parsed = New WeakCache(Me)
        FunctionLibrary.RegisterFunctions(Me)
        StringFunctions.RegisterFunctions(Me)
        ValidationRules.RegisterRules(Me)
        BalanceCache.RegisterFunctions(Me)
    End Sub

    ''' <summary>Registers (or replaces) a function taking exactly argCount arguments.</summary>
    Public Sub RegisterFunction(ByVal name As String, ByVal argCount As Integer, ByVal fn As FunctionDelegate)
        RegisterFunction(name, argCount, argCount, fn)
    End Sub

    ''' <summary>Registers (or replaces) a function; a name registered again takes the new one.</summary>
    Public Sub RegisterFunction(ByVal name As String, ByVal minArgs As Integer, ByVal maxArgs As Integer, ByVal fn As FunctionDelegate)
        functions(name) = New [Function](name, minArgs, maxArgs, fn)
    End Sub

    Public Function Evaluate(ByVal formula As String) As Object
        Return parsed(formula).求值()
    End Function

    Friend Function LookupName(ByVal name As String) As Object
        If NameLookup Is Nothing Then Throw New FormatException("Unknown name: " & name)
        Return NameLookup(name)
    End Function

#Region "Parser"
    Private text As String
    Private pos As Integer

    ''' <summary>Parses formula text into its node tree.</summary>
    Public Function Parse(ByVal formula As String) As Expression2
        If formula Is Nothing Then Throw New FormatException("Empty formula.")
        text = formula.Trim()
        pos = 0
        If text.StartsWith("=") Then pos = 1
        SkipSpaces()
        If pos >= text.Length Then Throw New FormatException("Empty formula.")
        Dim result As Expression2 = ParseComparison()
        SkipSpaces()
        If pos < text.Length Then Throw SyntaxError()
        Return result
    End Function

    Private Function SyntaxError() As FormatException
        Return New FormatException(String.Format("Formula syntax error at position {0}: {1}", pos + 1, text))
    End Function

    Private Sub SkipSpaces()
        While pos < text.Length AndAlso Char.IsWhiteSpace(text(pos))
            pos += 1
        End While
    End Sub

    ''' <summary>Consumes op when the text continues with it (Mod only as a whole word).</summary>
    Private Function Accept(ByVal op As String) As Boolean
        SkipSpaces()
        If String.Compare(text, pos, op, 0, op.Length, StringComparison.OrdinalIgnoreCase) <> 0 OrElse pos + op.Length > text.Length Then Return False
        If Char.IsLetter(op(0)) AndAlso pos + op.Length < text.Length AndAlso IsNameChar(text(pos + op.Length)) Then Return False
        pos += op.Length
        Return True
    End Function

    Private Shared Function Node(ByVal op As BinaryOperator, ByVal kind As ExpressionKind, ByVal left As Expression2, ByVal right As Expression2) As Expression2
        Return New BinaryExpression(New RequestContext(Nothing, op, kind), left, right)
    End Function

    Private Function ParseComparison() As Expression2
        Dim left As Expression2 = ParseAdditive()
        Do
            Dim op As BinaryOperator
            If Accept(">=") Then
                op = BinaryOperator.大于等于
            ElseIf Accept("<=") Then
                op = BinaryOperator.小于等于
            ElseIf Accept("<>") Then
                op = BinaryOperator.不恒等
            ElseIf Accept(">") Then
                op = BinaryOperator.大于
            ElseIf Accept("<") Then
                op = BinaryOperator.小于
            ElseIf Accept("=") Then
                op = BinaryOperator.恒等
            Else
                Return left
            End If
            left = Node(op, ExpressionKind.比较, left, ParseAdditive())
        Loop
    End Function

    Private Function ParseAdditive() As Expression2
        Dim left As Expression2 = ParseModulo()
        Do
            If Accept("+") Then
                left = Node(BinaryOperator.加法, ExpressionKind.算术, left, ParseModulo())
            ElseIf Accept("-") Then
                left = Node(BinaryOperator.减法, ExpressionKind.算术, left, ParseModulo())
            Else
                Return left
            End If
        Loop
    End Function

    Private Function ParseModulo() As Expression2
        Dim left As Expression2 = ParseIntegerDivision()
        While Accept("Mod")
            left = Node(BinaryOperator.取余, ExpressionKind.算术, left, ParseIntegerDivision())
        End While
        Return left
    End Function

    Private Function ParseIntegerDivision() As Expression2
        Dim left As Expression2 = ParseMultiplicative()
        While Accept("\")
            left = Node(BinaryOperator.整除, ExpressionKind.算术, left, ParseMultiplicative())
        End While
        Return left
    End Function

    Private Function ParseMultiplicative() As Expression2
        Dim left As Expression2 = ParseUnary()
        Do
            If Accept("*") Then
                left = Node(BinaryOperator.乘法, ExpressionKind.算术, left, ParseUnary())
            ElseIf Accept("/") Then
                left = Node(BinaryOperator.除法, ExpressionKind.算术, left, ParseUnary())
            Else
                Return left
            End If
        Loop
    End Function

    ''' <summary>Unary signs bind looser than ^, so -2^2 is -4.</summary>
    Private Function ParseUnary() As Expression2
        If Accept("-") Then
            Return New NegateExpression(New RequestContext(Nothing, BinaryOperator.Minus, ExpressionKind.一元), ParseUnary())
        ElseIf Accept("+") Then
            Return New NegateExpression(New RequestContext(Nothing, BinaryOperator.Plus, ExpressionKind.一元), ParseUnary())
        End If
        Return ParsePower()
    End Function

    Private Function ParsePower() As Expression2
        Dim left As Expression2 = ParsePrimary()
        While Accept("^")
            Dim right As Expression2
            If Accept("-") Then
                right = New NegateExpression(New RequestContext(Nothing, BinaryOperator.Minus, ExpressionKind.一元), ParsePrimary())
            Else
                Accept("+")
                right = ParsePrimary()
            End If
            left = Node(BinaryOperator.乘幂, ExpressionKind.算术, left, right)
        End While
        Return left
    End Function

    Private Shared Function IsNameChar(ByVal c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "."c OrElse c = ":"c OrElse c = "$"c
    End Function

    Private Function ParsePrimary() As Expression2
        SkipSpaces()
        If pos >= text.Length Then Throw SyntaxError()
        Dim c As Char = text(pos)
        If Accept("(") Then
            Dim inner As Expression2 = ParseComparison()
            If Not Accept(")") Then Throw SyntaxError()
            Return inner
        End If
        If c = """"c Then Return New Expression2(ReadString())
        If Not IsNameChar(c) Then Throw SyntaxError()
        Dim start As Integer = pos
        While pos < text.Length AndAlso IsNameChar(text(pos))
            pos += 1
        End While
        Dim word As String = text.Substring(start, pos - start)
        ' A word followed by "(" is a call; registered names may be all digits.
        If Accept("(") Then Return ParseCall(word)
        Dim number As Double
        If Char.IsDigit(c) OrElse c = "."c Then
            If Double.TryParse(word, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return New Expression2(number)
            ' Exponent with a sign, e.g. 1E-3.
            If (word.EndsWith("E") OrElse word.EndsWith("e")) AndAlso pos < text.Length AndAlso (text(pos) = "-"c OrElse text(pos) = "+"c) Then
                pos += 1
                While pos < text.Length AndAlso Char.IsDigit(text(pos))
                    pos += 1
                End While
                If Double.TryParse(text.Substring(start, pos - start), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return New Expression2(number)
            End If
            If Char.IsDigit(c) AndAlso Not word.Contains(":") Then pos = start : Throw SyntaxError()
        End If
        Return New NameNode(word, Me)
    End Function

    Private Function ReadString() As String
        Dim sb As New System.Text.StringBuilder()
        pos += 1
        Do
            If pos >= text.Length Then Throw SyntaxError()
            If text(pos) = """"c Then
                If pos + 1 < text.Length AndAlso text(pos + 1) = """"c Then
                    sb.Append(""""c)
                    pos += 2
                Else
                    pos += 1
                    Return sb.ToString()
                End If
            Else
                sb.Append(text(pos))
                pos += 1
            End If
        Loop
    End Function

    Private Function ParseCall(ByVal name As String) As Expression2
        Dim fn As [Function] = Nothing
        If Not functions.TryGetValue(name, fn) Then Throw New FormatException("Unknown function: " & name)
        Dim args As New List(Of Expression2)
        If Not Accept(")") Then
            Do
                args.Add(ParseComparison())
            Loop While Accept(",")
            If Not Accept(")") Then Throw SyntaxError()
        End If
        If args.Count < fn.MinArgs OrElse args.Count > fn.MaxArgs Then
            Throw New FormatException(String.Format("Function {0} takes {1} to {2} arguments, not {3}.", name, fn.MinArgs, fn.MaxArgs, args.Count))
        End If
        Return New FunctionCallNode(fn, args)
    End Function
#End Region

End Class
