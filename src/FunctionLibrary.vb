''' <summary>
''' 集合类操作
''' </summary>
Friend NotInheritable Class FunctionLibrary
    ''' <summary>
    ''' Each function is registered under a name taken from ResourceStrings by numeric id, so the
    ''' name a formula uses is set by the resource table, not by the identifiers here.
    ''' </summary>
    Public Shared Sub RegisterFunctions(e As FormulaEvaluator)
        ' Range 1 to Integer.MaxValue lets these functions take one or more arguments with no
        ' practical upper limit.
        e.RegisterFunction(ResourceStrings.GetString(2145796850), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 计数))
        e.RegisterFunction(ResourceStrings.GetString(2145796844), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空计数))
        e.RegisterFunction(ResourceStrings.GetString(2145796639), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 文本计数))
        e.RegisterFunction(ResourceStrings.GetString(2145796619), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空文本计数))
        e.RegisterFunction(ResourceStrings.GetString(2145796612), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 空值计数))
        ' Unlike the others, 条件计数 is registered with a single argument count of 2, because its
        ' body reads e(0) and e(1) directly.
        e.RegisterFunction(ResourceStrings.GetString(2145796661), 2, New FunctionDelegate(AddressOf 条件计数))
        e.RegisterFunction(ResourceStrings.GetString(2145796647), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 求和))
        e.RegisterFunction(ResourceStrings.GetString(2145796701), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空求和))
        e.RegisterFunction(ResourceStrings.GetString(2145796680), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 平均值))
        e.RegisterFunction(ResourceStrings.GetString(2145796678), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空平均值))
        e.RegisterFunction(ResourceStrings.GetString(2145796733), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 最大值))
        e.RegisterFunction(ResourceStrings.GetString(2145796713), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空最大值))
        e.RegisterFunction(ResourceStrings.GetString(2145797018), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 最小值))
        e.RegisterFunction(ResourceStrings.GetString(2145797015), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空最小值))
        e.RegisterFunction(ResourceStrings.GetString(2145796993), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 标准差))
        e.RegisterFunction(ResourceStrings.GetString(2145797055), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空标准差))
        e.RegisterFunction(ResourceStrings.GetString(2145797034), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 方差))
        e.RegisterFunction(ResourceStrings.GetString(2145797025), 1, Integer.MaxValue, New FunctionDelegate(AddressOf 非空方差))
    End Sub

#Region "计数"
    ''' <summary>
    ''' The plain counting variants share the 计数 overload below: True builds the Aggregator for the
    ''' plain form, False for the 非空 form, and the text variants read 文本结果 instead of 计算.
    ''' </summary>
    Private Shared Function 计数(e As List(Of Expression2)) As Object
        Return 计数(e, True).计算()
    End Function

    Private Shared Function 非空计数(e As List(Of Expression2)) As Object
        Return 计数(e, False).计算()
    End Function

    Private Shared Function 文本计数(e As List(Of Expression2)) As Object
        Return 计数(e, True).文本结果()
    End Function

    Private Shared Function 非空文本计数(e As List(Of Expression2)) As Object
        Return 计数(e, False).文本结果()
    End Function

    ''' <summary>
    ''' Counts empties without using Aggregator. An enumerable argument contributes one check per
    ''' item, while any other argument is evaluated once. For example, items "", Nothing and "a"
    ''' give 2. The count is returned as a Double.
    ''' </summary>
    Private Shared Function 空值计数(e As List(Of Expression2)) As Object
        Dim result As Double = 0
        For Each n As Expression2 In e
            If TypeOf n Is IEnumerable Then
                For Each s As Object In DirectCast(n, IEnumerable)
                    If 是空(s) Then
                        result += 1
                    End If
                Next
            Else
                If 是空(n.求值()) Then
                    result += 1
                End If
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' A fresh FormulaEvaluator is built on every call, not the one the function is registered
    ''' with. If the first argument is not enumerable, the result is 0.
    ''' </summary>
    Private Shared Function 条件计数(e As List(Of Expression2)) As Object
        Dim 计算器 As New FormulaEvaluator()
        Dim result As Double = 0
        If TypeOf e(0) Is IEnumerable Then
            ' The second argument is evaluated once, before the loop, and its text is reused for
            ' every item.
            Dim 列 As String = CStr(e(1).求值())
            For Each n As Object In DirectCast(e(0), IEnumerable)
                If Not 是空(n) Then
                    ' Each non-empty item and the second argument fill the resource format string,
                    ' and the resulting text is evaluated as a separate formula.
                    Dim s As String = String.Format(ResourceStrings.GetString(2145778335), n, 列)
                    ' CBool throws if that formula's result cannot convert to Boolean, which
                    ' aborts the whole count.
                    Dim a As Boolean = CBool(计算器.Evaluate(s))
                    If a Then
                        result += 1
                    End If
                End If
            Next
        End If
        Return result
    End Function

    ''' <summary>
    ''' Feeds every argument expression, in order, into one Aggregator and returns it before any
    ''' result is read. Callers then ask it for exactly one statistic.
    ''' </summary>
    Private Shared Function 计数(e As List(Of Expression2), 包含空值 As Boolean) As Aggregator
        Dim result As New Aggregator(包含空值)
        For Each s As Expression2 In e
            result.计算(s)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Only Nothing and the zero-length string count as empty, so whitespace strings and zero are
    ''' counted as values.
    ''' </summary>
    Private Shared Function 是空(o As Object) As Boolean
        Return o Is Nothing OrElse
         (TypeOf o Is String AndAlso CStr(o).Length = 0)
    End Function
#End Region

#Region "求和"
    ''' <summary>
    ''' The sums follow the same True/False split as the counts, reading 求和 from the shared
    ''' Aggregator.
    ''' </summary>
    Private Shared Function 求和(e As List(Of Expression2)) As Object
        Return 计数(e, True).求和()
    End Function

    Private Shared Function 非空求和(e As List(Of Expression2)) As Object
        Return 计数(e, False).求和()
    End Function
#End Region

#Region "平均"
    ''' <summary>
    ''' The averages follow the same True/False split, reading 平均值.
    ''' </summary>
    Private Shared Function 平均值(e As List(Of Expression2)) As Object
        Return 计数(e, True).平均值()
    End Function

    Private Shared Function 非空平均值(e As List(Of Expression2)) As Object
        Return 计数(e, False).平均值()
    End Function
#End Region

    ''' <summary>
    ''' Maximum and minimum use the same pattern, reading 最大值 or 最小值.
    ''' </summary>
    Private Shared Function 最大值(e As List(Of Expression2)) As Object
        Return 计数(e, True).最大值()
    End Function

    Private Shared Function 非空最大值(e As List(Of Expression2)) As Object
        Return 计数(e, False).最大值()
    End Function

    Private Shared Function 最小值(e As List(Of Expression2)) As Object
        Return 计数(e, True).最小值()
    End Function

    Private Shared Function 非空最小值(e As List(Of Expression2)) As Object
        Return 计数(e, False).最小值()
    End Function

    ''' <summary>
    ''' Standard deviation and variance reuse it, reading 标准差 or 方差; True is passed for the plain
    ''' form and False for the 非空 form.
    ''' </summary>
    Private Shared Function 标准差(e As List(Of Expression2)) As Object
        Return 计数(e, True).标准差()
    End Function

    Private Shared Function 非空标准差(e As List(Of Expression2)) As Object
        Return 计数(e, False).标准差()
    End Function

    Private Shared Function 方差(e As List(Of Expression2)) As Object
        Return 计数(e, True).方差()
    End Function

    Private Shared Function 非空方差(e As List(Of Expression2)) As Object
        Return 计数(e, False).方差()
    End Function
End Class
