' Loads several lookup tables from query results into Hashtables, each keyed by one column per
' row, and reformats segmented number strings. Each Load function runs one query through
' QueryTable, copies every row into a new entry object and adds it under its key. Any exception,
' including a duplicate or null key from Hashtable.Add, is shown in a message box, and the
' function then returns Nothing rather than a partly filled table. ReformatSegments walks a number
' string segment by segment, using the segment lengths and count in
' AppInfo.CurrentData.SavedCounts, and re-pads each segment to a target width.
Imports System.Runtime.InteropServices

Partial Module LedgerReports

    ''' <summary>
    ''' Callers must check for Nothing, which is returned on any failure; an empty result set still
    ''' yields an empty Hashtable, because the loop simply does not run.
    ''' </summary>
    Function LoadAccountRecords() As Hashtable
        Dim Ht As New Hashtable
        Try
            Dim dd_DB As DataTable = QueryTable(ResourceStrings.ect(2145699364))
            For Each ddr_db As DataRow In dd_DB.Rows
                Dim 表 As New StringJoiner.DataRecord
                With 表
                    ' These two flags are set to True for every row, whatever the data holds.
                    .IsEnabled = True
                    .IsVisible = True
                    .Code = ddr_db(ResourceStrings.ect(2145774178))
                    ' Concatenating with String.Empty turns a DBNull column into an empty string;
                    ' the bare assignments around it have no such guard.
                    .Tag = ddr_db(ResourceStrings.ect(2145774702)) & String.Empty
                    .IsDeleted = ddr_db(ResourceStrings.ect(2145698060))
                    .IsReviewed = ddr_db(ResourceStrings.ect(2145698110))
                    .IsDefault = ddr_db(ResourceStrings.ect(2145698092))
                    .IsPosted = ddr_db(ResourceStrings.ect(2145698140))
                    .IsClosed = ddr_db(ResourceStrings.ect(2145698114))
                    .IsActive = ddr_db(ResourceStrings.ect(2145698150))
                    .IsHidden = ddr_db(ResourceStrings.ect(2145699467))
                    .Caption = ddr_db(ResourceStrings.ect(2145699461))
                    .Label = ddr_db(ResourceStrings.ect(2145699010))
                    .Rank = ddr_db(ResourceStrings.ect(2145699069))
                    .Memo = ddr_db(ResourceStrings.ect(2145699052)) & String.Empty
                    .Reference = ddr_db(ResourceStrings.ect(2145698835)) & String.Empty
                    .Description = ddr_db(ResourceStrings.ect(2145698820)) & String.Empty
                    ' IIf evaluates both branches, which does no harm here because both only read
                    ' the same column; a null Level or Amount becomes 0.
                    .Level = IIf(IsDBNull(ddr_db(ResourceStrings.ect(2145759883))), 0, ddr_db(ResourceStrings.ect(2145759883)))
                    .Amount = IIf(IsDBNull(ddr_db(ResourceStrings.ect(2145774839))), 0, ddr_db(ResourceStrings.ect(2145774839)))
                    .IsLocked = ddr_db(ResourceStrings.ect(2145698284))
                    .IsPrinted = ddr_db(ResourceStrings.ect(2145698067))
                    .IsExported = ddr_db(ResourceStrings.ect(2145698857))
                    .IsArchived = ddr_db(ResourceStrings.ect(2145698853))
                    .IsApproved = ddr_db(ResourceStrings.ect(2145698890))
                    .IsFlagged = ddr_db(ResourceStrings.ect(2145698884))
                    .IsLinked = ddr_db(ResourceStrings.ect(2145698933))
                End With
                ' Hashtable.Add throws on a repeated Code, and that ends the whole load through
                ' the Catch below.
                Ht.Add(表.Code, 表)
            Next
            LoadAccountRecords = Ht
        Catch eee As Exception
            MsgBox(eee.Message, vbExclamation, AppInfo.AppTitle) : Return Nothing
        End Try
    End Function

    Function LoadLookupEntries() As Hashtable
        Dim Ht As New Hashtable
        Try
            Dim dd_DB As DataTable = QueryTable(ResourceStrings.ect(2145699225))
            ' The count check only skips the loop; with no rows, the empty Hashtable is still
            ' returned.
            If dd_DB.Rows.Count > 0 Then
                For Each ddr_db As DataRow In dd_DB.Rows
                    Dim 表 As New RowPainter.LookupEntry
                    With 表
                        .bia = True
                        .bhz = True
                        .bhv = ddr_db(ResourceStrings.ect(2145699242))
                        .bhw = ddr_db(ResourceStrings.ect(2145699288))
                    End With
                    Ht.Add(表.bhv, 表)
                Next
            End If
            LoadLookupEntries = Ht
        Catch eee As Exception
            MsgBox(eee.Message, vbExclamation, AppInfo.AppTitle) : Return Nothing
        End Try
    End Function

    Function LoadNameEntries() As Hashtable
        Dim Ht As New Hashtable
        Try
            Dim dd_DB As DataTable = QueryTable(ResourceStrings.ect(2145699278))
            If dd_DB.Rows.Count > 0 Then
                For Each ddr_db As DataRow In dd_DB.Rows
                    Dim 表 As New RowPainter.NameEntry
                    With 表
                        .bhk = True
                        .bhj = True
                        ' Null columns become empty strings, so only one row with a null key
                        ' column can be added; a second such row makes Add throw on the duplicate
                        ' empty key.
                        .bhf = IIf(IsDBNull(ddr_db(ResourceStrings.ect(2145699099))), String.Empty, ddr_db(ResourceStrings.ect(2145699099)))
                        .bhg = IIf(IsDBNull(ddr_db(ResourceStrings.ect(2145699080))), String.Empty, ddr_db(ResourceStrings.ect(2145699080)))
                    End With
                    Ht.Add(表.bhf, 表)
                Next
            End If
            LoadNameEntries = Ht
        Catch eee As Exception
            MsgBox(eee.Message, vbExclamation, AppInfo.AppTitle) : Return Nothing
        End Try
    End Function

    Function LoadUnitEntries() As Hashtable
        Dim Ht As New Hashtable
        Try
            Dim dd_DB As DataTable = QueryTable(ResourceStrings.ect(2145699135))
            If dd_DB.Rows.Count > 0 Then
                For Each ddr_db As DataRow In dd_DB.Rows
                    Dim 表 As New RowPainter.UnitEntry
                    With 表
                        .bha = True
                        .bgz = True
                        .bgv = ddr_db(ResourceStrings.ect(2145774605))
                        .bgw = ddr_db(ResourceStrings.ect(2145774730))
                    End With
                    Ht.Add(表.bgv, 表)
                Next
            End If
            LoadUnitEntries = Ht
        Catch eee As Exception
            MsgBox(eee.Message, vbExclamation, AppInfo.AppTitle) : Return Nothing
        End Try
    End Function

    Function LoadRateEntries() As Hashtable
        Dim Ht As New Hashtable
        Try
            Dim dd_DB As DataTable = QueryTable(ResourceStrings.ect(2145699144))
            If dd_DB.Rows.Count > 0 Then
                For Each ddr_db As DataRow In dd_DB.Rows
                    Dim 表 As New RowPainter.AccountInfo
                    With 表
                        .bho = ddr_db(ResourceStrings.ect(2145699173))
                        .bhp = ddr_db(ResourceStrings.ect(2145704598))
                        .Category = ddr_db(ResourceStrings.ect(2145704579))
                        ' Unlike the zero defaults in LoadAccountRecords, missing BaseAmount, bhs
                        ' and bht values default to 1.
                        .BaseAmount = IIf(IsDBNull(ddr_db(ResourceStrings.ect(2145704639))), 1, ddr_db(ResourceStrings.ect(2145704639)))
                        .bhs = IIf(IsDBNull(ddr_db(ResourceStrings.ect(2145704617))), 1, ddr_db(ResourceStrings.ect(2145704617)))
                        .bht = IIf(IsDBNull(ddr_db(ResourceStrings.ect(2145704664))), 1, ddr_db(ResourceStrings.ect(2145704664)))
                    End With
                    Ht.Add(表.bho, 表)
                Next
            End If
            LoadRateEntries = Ht
        Catch eee As Exception
            MsgBox(eee.Message, vbExclamation, AppInfo.AppTitle) : Return Nothing
        End Try
    End Function

    Function ReformatSegments(ByVal 单号码 As String, ByVal Ex总位数() As String) As String
        ' Ex位数 holds the exclusive end position of the current segment: it starts at the first
        ' segment length and grows by each following length. SegmentLength is read from index 1,
        ' while Ex总位数 is read from index 0, so the width for segment n is Ex总位数(n - 1).
        Dim Ex位数 As Integer = AppInfo.CurrentData.SavedCounts.SegmentLength(1)
        Dim Ex取位 As Integer = 1, 新单号码 As String = String.Empty
        Dim 临时截取 As String
        ' Each pass takes the segment ending at Ex位数 and parses it with Convert.ToInt16, which
        ' drops leading zeros and throws on non-digits or on values above 32767. It then left-pads
        ' the result with zeros to the target width; a wider value is not cut. For example, with
        ' lengths 2 and 3, Year 2, widths "3" and "4" and input "05007", "05" becomes "005" and
        ' "007" becomes "0007", giving "0050007". Characters after the last whole segment are
        ' dropped, and input shorter than the first segment yields an empty string.
        Do While Ex位数 <= 单号码.Length AndAlso Ex取位 <= AppInfo.CurrentData.SavedCounts.Year
            临时截取 = System.Convert.ToInt16(单号码.Substring(Ex位数 - AppInfo.CurrentData.SavedCounts.SegmentLength(Ex取位), AppInfo.CurrentData.SavedCounts.SegmentLength(Ex取位))).ToString()
            新单号码 &= 临时截取.PadLeft(CInt(Ex总位数(Ex取位 - 1)), "0"c)
            Ex取位 += 1
            Ex位数 = Ex位数 + AppInfo.CurrentData.SavedCounts.SegmentLength(Ex取位)
        Loop
        ReformatSegments = 新单号码
    End Function
End Module
