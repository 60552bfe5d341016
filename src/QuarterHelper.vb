''' <summary>
''' Quarter of a date, 1 to 4 (January–March is 1), as the month-year picker and the report
''' period menu use it.
''' </summary>
Public Module QuarterHelper

    Public Function GetQuarter(ByVal value As Date) As Integer
        Return (value.Month - 1) \ 3 + 1
    End Function

End Module
