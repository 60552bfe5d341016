''' <summary>
''' Registers boolean logic functions with a FormulaEvaluator, each under a name from
''' ResourceStrings.ect, with one or two count values, and bound to a shared handler that takes a
''' list of Expression2 arguments. The And and Or handlers fold their arguments into one Boolean, If
''' chooses between two branches, and Not, True and False return a negated or fixed value.
''' </summary>
Friend NotInheritable Class ValidationRules
    Public Shared Sub RegisterRules(ByVal e As FormulaEvaluator)
        e.RegisterFunction(ResourceStrings.ect(2145806665), 1, Int32.MaxValue, AddressOf AndFunction)
        e.RegisterFunction(ResourceStrings.ect(2145806663), 1, Int32.MaxValue, AddressOf OrFunction)
        e.RegisterFunction(ResourceStrings.ect(2145806716), 1, AddressOf NotFunction)
        e.RegisterFunction(ResourceStrings.ect(2145806698), 3, AddressOf IfFunction)
        e.RegisterFunction(ResourceStrings.ect(2145806691), 0, AddressOf TrueFunction)

        e.RegisterFunction(ResourceStrings.ect(2145808030), 0, AddressOf FalseFunction)
    End Sub

    Private Shared Function AndFunction(ByVal e As List(Of Expression2)) As Object
        Dim result As Boolean = True
        For Each item As Expression2 In e
            ' AndAlso stops calling CBool once result is False, so a False first argument leaves
            ' the rest unconverted; an empty list yields True.
            result = result AndAlso CBool(item)
        Next
        Return result
    End Function

    Private Shared Function FalseFunction(ByVal e As List(Of Expression2)) As Object
        Dim result As Boolean = False
        Return result
    End Function

    Private Shared Function IfFunction(ByVal e As List(Of Expression2)) As Object
        ' A Nothing condition selects the third argument, and only the chosen branch is evaluated
        ' through 求值.
        If e(0) Is Nothing Then
            Return e(2).求值()
        ElseIf CBool(e(0)) Then
            Return e(1).求值()
        Else
            Return e(2).求值()
        End If
    End Function

    Private Shared Function NotFunction(ByVal e As List(Of Expression2)) As Object
        Dim result As Boolean = Not CBool(e(0))
        Return result
    End Function

    Private Shared Function OrFunction(ByVal e As List(Of Expression2)) As Object
        Dim result As Boolean = False
        For Each item As Expression2 In e
            ' OrElse stops calling CBool after the first True; an empty list yields False.
            result = result OrElse CBool(item)
        Next
        Return result
    End Function

    Private Shared Function TrueFunction(ByVal e As List(Of Expression2)) As Object
        Dim result As Boolean = True
        Return result
    End Function
End Class
