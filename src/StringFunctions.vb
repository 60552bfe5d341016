' Supplies string and conversion functions that FormulaEvaluator can call by name.
' RegisterFunctions binds each resource-string name to a shared handler together with one or two
' argument counts. Each handler receives the call's arguments as a list of Expression2, converts
' the ones it needs with CStr, CInt or CDbl, and returns a boxed result. Positions and lengths
' coming from formulas are 1-based and are shifted to the 0-based indexes that .NET string methods
' use.
Imports System.Text

Friend NotInheritable Class StringFunctions

#Region " 扩展函数 "

    ' 告诉 FormulaEvaluator 这个类中实现了哪些扩展函数
    Public Shared Sub RegisterFunctions(ByVal evaluator As FormulaEvaluator)
        ' 字符串函数
        evaluator.RegisterFunction(ResourceStrings.GetString(2145797119), 1, AddressOf FnChr)  ' 字串函数 
        evaluator.RegisterFunction(ResourceStrings.GetString(2145797098), 1, AddressOf FnVal)
        ' Where two counts are given, they match the optional argument the handler checks through
        ' args.Count. FnConcat's upper bound is Integer.MaxValue.
        evaluator.RegisterFunction(ResourceStrings.GetString(2145797089), 1, Integer.MaxValue, AddressOf FnConcat)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796887), 2, 3, AddressOf FnFind)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796866), 1, 2, AddressOf FnLeft)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796921), 1, AddressOf FnLen)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796919), 1, AddressOf FnLower)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796899), 3, AddressOf FnMid)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796953), 1, AddressOf FnProper)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796938), 4, AddressOf FnReplace)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796932), 2, AddressOf FnRept)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796979), 1, 2, AddressOf FnRight)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796975), 2, AddressOf FnSearch)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796248), 3, 4, AddressOf FnSubstitute)

        ' 类型转换
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796233), 1, AddressOf FnToText)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796225), 2, AddressOf FnFormatNumber) ' 把数字转化为字符串
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796284), 1, AddressOf FnTrim)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796267), 1, AddressOf FnUpper)
        evaluator.RegisterFunction(ResourceStrings.GetString(2145796263), 1, AddressOf FnValue)
    End Sub

#Region " 字符串函数 "
    ''' <summary>
    ''' Turns a numeric code into a one-character string with ChrW, so 65 gives "A".
    ''' </summary>
    Private Shared Function FnChr(ByVal args As List(Of Expression2)) As Object
        Return ChrW(CInt(args(0))).ToString
    End Function

    ''' <summary>
    ''' Formats the first argument as a Double using the second as a .NET format string under the
    ''' invariant culture, so 1234.5 with "0.00" gives "1234.50" on any machine locale.
    ''' </summary>
    Private Shared Function FnFormatNumber(ByVal args As List(Of Expression2)) As Object
        Return CDbl(args(0)).ToString(CStr(args(1)), Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' VB Val reads only the leading numeric part and yields 0 when there is none, so "12abc" gives
    ''' 12; FnValue below throws on such text instead.
    ''' </summary>
    Private Shared Function FnVal(ByVal args As List(Of Expression2)) As Object
        Dim text As String = CStr(args(0))
        Return Val(text)
    End Function

    ''' <summary>
    ''' Appends each argument's text in order.
    ''' </summary>
    Private Shared Function FnConcat(ByVal args As List(Of Expression2)) As Object
        Dim builder As New StringBuilder
        For Each item As Expression2 In args
            builder.Append(CStr(item))
        Next
        Return builder.ToString
    End Function

    Private Shared Function FnFind(ByVal args As List(Of Expression2)) As Object
        Return FindText(args, StringComparison.Ordinal)
    End Function

    ''' <summary>
    ''' Shared by FnFind (case-sensitive Ordinal) and FnSearch (OrdinalIgnoreCase). The optional
    ''' third argument is a 1-based start that is shifted to 0-based for IndexOf. A hit is shifted
    ''' back to 1-based, while a miss stays -1 rather than 0. Example: "b" in "abcb" from 3 gives
    ''' startIndex 2, IndexOf 3, result 4.
    ''' </summary>
    Private Shared Function FindText(ByVal args As List(Of Expression2), ByVal comparison As StringComparison) As Integer
        Dim position, startIndex, result As Integer
        Dim search As String = CStr(args(0))
        Dim text As String = CStr(args(1))
        startIndex = 0    ' 开始搜索位置
        If args.Count > 2 Then startIndex = CInt(args(2)) - 1
        position = text.IndexOf(search, startIndex, comparison)
        result = CInt(IIf(position > -1, position + 1, position))
        Return result
    End Function

    ''' <summary>
    ''' Returns the first length characters, or one when the count is omitted.
    ''' </summary>
    Private Shared Function FnLeft(ByVal args As List(Of Expression2)) As Object
        Dim length As Integer = 1
        If args.Count > 1 Then length = CInt(args(1))
        Return CStr(args(0)).Substring(0, length)
    End Function

    Private Shared Function FnLen(ByVal args As List(Of Expression2)) As Object
        Return CStr(args(0)).Length
    End Function

    Private Shared Function FnLower(ByVal args As List(Of Expression2)) As Object
        Return CStr(args(0)).ToLower
    End Function

    ''' <summary>
    ''' The start is 1-based: Mid("hello", 2, 3) calls Substring(1, 3) and gives "ell".
    ''' </summary>
    Private Shared Function FnMid(ByVal args As List(Of Expression2)) As Object
        Return CStr(args(0)).Substring(CInt(args(1)) - 1, CInt(args(2)))
    End Function

    ''' <summary>
    ''' Uppercases the first character and lowercases the rest with current-culture casing, so
    ''' "hELLO" gives "Hello".
    ''' </summary>
    Private Shared Function FnProper(ByVal args As List(Of Expression2)) As Object
        Dim text As String = CStr(args(0))
        Return text.Substring(0, 1).ToUpper + text.Substring(1).ToLower
    End Function

    ''' <summary>
    ''' Keeps the text before the 1-based start and puts the replacement in place of length
    ''' characters. TextHelpers.AppendFrom then gets the index just past the replaced span. Example:
    ''' "abcdef", 2, 3, "X" keeps "a", adds "X" and passes index 4.
    ''' </summary>
    Private Shared Function FnReplace(ByVal args As List(Of Expression2)) As Object
        Dim text As String = CStr(args(0))
        Dim start As Integer = CInt(args(1)) - 1
        Dim length As Integer = CInt(args(2))
        Dim replacement As String = CStr(args(3))
        Dim builder As New StringBuilder
        builder.Append(text, 0, start)
        builder.Append(replacement) : TextHelpers.AppendFrom(builder, text, start + length)
        Return builder.ToString
    End Function

    ''' <summary>
    ''' Appends the text count times, so Rept("ab", 3) gives "ababab"; a count of zero or less skips
    ''' the loop and returns an empty string.
    ''' </summary>
    Private Shared Function FnRept(ByVal args As List(Of Expression2)) As Object
        Dim builder As New StringBuilder
        Dim text As String = CStr(args(0))
        For i As Integer = 0 To CInt(args(1)) - 1
            builder.Append(text)
        Next
        Return builder.ToString
    End Function

    ''' <summary>
    ''' Takes the last length characters, one by default: Right("hello", 2) is Substring(3), "lo".
    ''' </summary>
    Private Shared Function FnRight(ByVal args As List(Of Expression2)) As Object
        Dim length As Integer = 1
        If args.Count > 1 Then length = CInt(args(1))
        Dim text As String = CStr(args(0))
        Return text.Substring(text.Length - length)
    End Function

    Private Shared Function FnSearch(ByVal args As List(Of Expression2)) As Object
        Return FindText(args, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' With three arguments every occurrence is replaced. A fourth argument limits the change to
    ''' the nth occurrence, and values below 1 raise an exception.
    ''' </summary>
    Private Shared Function FnSubstitute(ByVal args As List(Of Expression2)) As Object
        Dim text As String = CStr(args(0))
        Dim oldValue As String = CStr(args(1))
        Dim newValue As String = CStr(args(2))
        If args.Count = 3 Then Return text.Replace(oldValue, newValue)

        Dim occurrence As Integer = CInt(args(3))
        If occurrence < 1 Then Throw New Exception(ResourceStrings.GetString(2145796307))
        ' Each pass looks for the next match one character after the last one and counts down
        ' until the wanted occurrence is reached or no match remains. Example: "a-b-c", "-", "+",
        ' 2 finds index 1 and then 3, giving "a-b+c". With too few matches the text comes back
        ' unchanged.
        Dim index As Integer = text.IndexOf(oldValue)
        Do While index > -1 AndAlso occurrence > 1
            index = text.IndexOf(oldValue, index + 1)
            occurrence -= 1
        Loop
        Return If(index > -1, text.Substring(0, index) + newValue + text.Substring(index + oldValue.Length), text)
    End Function

#End Region

#Region " 类型转换"
    Private Shared Function FnToText(ByVal args As List(Of Expression2)) As Object
        Return CStr(args(0))
    End Function

    ''' <summary>
    ''' Removes leading and trailing whitespace only.
    ''' </summary>
    Private Shared Function FnTrim(ByVal args As List(Of Expression2)) As Object
        Return CStr(args(0)).Trim
    End Function

    Private Shared Function FnUpper(ByVal args As List(Of Expression2)) As Object
        Return CStr(args(0)).ToUpper
    End Function

    ''' <summary>
    ''' Parses with NumberStyles.Any under the invariant culture, so signs, group separators and
    ''' exponents are accepted and "." is the decimal point; text that doesn't parse raises
    ''' FormatException, unlike FnVal.
    ''' </summary>
    Private Shared Function FnValue(ByVal args As List(Of Expression2)) As Object
        Return Double.Parse(CStr(args(0)), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture)
    End Function

#End Region

#End Region

End Class
