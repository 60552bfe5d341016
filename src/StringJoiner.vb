''' <summary>
''' The account record (DataRecord) that LedgerReports.LoadAccountRecords keys by code, and the joined
''' text of the account-code structure.
''' </summary>
Public NotInheritable Class StringJoiner

    ''' <summary>One account: its code, names, flags and level.</summary>
    Public NotInheritable Class DataRecord
        Public Code As String
        Public Label As String
        Public Caption As String
        Public Tag As String
        Public Owner As String
        Public Note As String
        Public Memo As String
        Public Reference As String
        Public Description As String
        Public Key As String
        Public Prefix As String
        Public Subtitle As String
        Public Suffix As String
        Public Line1 As String
        Public Line2 As String
        Public Line3 As String
        Public Line4 As String
        Public Line7 As String
        Public Amount As Decimal
        Public Level As Integer
        Public Rank As Integer
        Public IsEnabled As Boolean
        Public IsVisible As Boolean
        Public IsDefault As Boolean
        Public IsLocked As Boolean
        Public IsActive As Boolean
        Public IsApproved As Boolean
        Public IsArchived As Boolean
        Public IsChanged As Boolean
        Public IsClosed As Boolean
        Public IsDeleted As Boolean
        Public IsExported As Boolean
        Public IsFlagged As Boolean
        Public IsHidden As Boolean
        Public IsLinked As Boolean
        Public IsPosted As Boolean
        Public IsPrinted As Boolean
        Public IsReviewed As Boolean
        Public IsSelected As Boolean
    End Class

    ''' <summary>
    ''' The digits of each level of the account-code structure, each followed by "-": 4-2-2-2 gives
    ''' "4-2-2-2-".
    ''' </summary>
    Public Shared Function JoinRecords() As String
        Dim counts As AppInfo.CountRecord = AppInfo.CurrentData.SavedCounts
        Dim sb As New System.Text.StringBuilder
        For n As Integer = 1 To counts.Year
            sb.Append(counts.SegmentLength(n)).Append("-"c)
        Next
        Return sb.ToString()
    End Function

End Class
