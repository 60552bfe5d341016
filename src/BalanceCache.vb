''' <summary>
''' Caches ledger figures for one fiscal year, period and scenario in shared Hashtables and exposes
''' them to a FormulaEvaluator as ten registered functions. SetPeriod is the entry point: when the
''' key changes it reloads the account table first, then the per-account, summary, group-detail and
''' unit-rate tables, built from LedgerReports queries by BuildCellRecord, BuildGroupRecord and
''' UnitEntry rows. Nine functions read args(0) as one code or a numeric range, and most pick a
''' field by args(1). Most functions read the shared tables with no Nothing check, so SetPeriod must
''' run before any formula is evaluated.
''' </summary>
Friend NotInheritable Class BalanceCache
    ''' <summary>
    ''' Account records (StringJoiner.DataRecord) keyed by account code, replaced first by
    ''' SetPeriod. The loaders read IsLocked and Caption from it for every ledger row, and the
    ''' mode-0 paths of the prefix functions read IsDefault.
    ''' </summary>
    Public Shared AccountTable As Hashtable
    ''' <summary>
    ''' MetricsRecord per code from LoadCellIndex (the summary table). Only GetMarginOrLoss,
    ''' GetExposureOrAsk and GetGainOrSpread read it, and they return 0 while it is Nothing.
    ''' </summary>
    Public Shared CurrentCells As Hashtable
    ''' <summary>
    ''' MetricsRecord per code from LoadCellTable, plus one total record under the key
    ''' ResourceStrings.ect(2145876563). GetNetOrClose, GetOpen, GetGrossValue, GetBalance, GetHigh
    ''' and GetLow read it by exact key or by key prefix.
    ''' </summary>
    Public Shared PriorCells As Hashtable
    ''' <summary>
    ''' RowPainter.UnitEntry per code from LoadUnitTable; only GetUnitRate reads it.
    ''' </summary>
    Public Shared UnitCells As Hashtable
    ''' <summary>
    ''' Group records from LoadDetailCells, keyed by a code, the ect(2145772170) text and a second
    ''' column. Every record here has IsClosed True. The mode-0 paths of GetGrossValue, GetBalance,
    ''' GetHigh and GetLow scan it by prefix for IsDefault accounts.
    ''' </summary>
    Public Shared AllCells As Hashtable
    ''' <summary>
    ''' With FiscalPeriod and ScenarioId this forms the cache key. All three start at 0, are set in
    ''' this class only by SetPeriod, and are passed on as yearNo, monthNo and dayNo to the loaders.
    ''' </summary>
    Public Shared FiscalYear As Integer
    ''' <summary>
    ''' Stored from period.Month and passed as monthNo.
    ''' </summary>
    Public Shared FiscalPeriod As Integer
    ''' <summary>
    ''' Stored from period.Day and passed as dayNo.
    ''' </summary>
    Public Shared ScenarioId As Integer

    ''' <summary>
    ''' Builds a new DateParts from the three key fields on each call. Nothing is reloaded, and the
    ''' caller gets its own object rather than the shared fields.
    ''' </summary>
    Public Shared Function CurrentPeriod() As AppInfo.DateParts
        Dim period As New AppInfo.DateParts(FiscalYear, FiscalPeriod, ScenarioId)
        Return period
    End Function

    ''' <summary>
    ''' Reloads only when Year, Month or Day differs from the cached key. With the cache at 1, 3, 0,
    ''' a request for 1, 4, 0 differs in Month and reloads all five tables, while a repeat of 1, 3,
    ''' 0 does nothing. The fields start at 0, so a first call with Year, Month and Day all 0 counts
    ''' as unchanged and leaves every table Nothing.
    ''' </summary>
    Public Shared Sub SetPeriod(ByVal period As AppInfo.DateParts)
        Dim changed As Boolean
        ' period.Day is compared with and stored into ScenarioId. From there it flows on as the
        ' dayNo argument of each loader.
        changed = FiscalYear <> period.Year Or FiscalPeriod <> period.Month Or ScenarioId <> period.Day
        If changed Then
            FiscalYear = period.Year
            FiscalPeriod = period.Month
            ScenarioId = period.Day
            ' AccountTable is replaced first because LoadCellTable, LoadDetailCells and
            ' LoadCellIndex all receive it and look up each row's account in it. LoadUnitTable
            ' does not use it.
            AccountTable = LedgerReports.LoadAccountRecords()
            PriorCells = LoadCellTable(FiscalYear, FiscalPeriod, ScenarioId, False, AccountTable)
            ' Only option1 is True and includeAll is False. So LoadDetailCells appends only
            ' option1's field and clause fragments and takes its includeAll-False query branch.
            AllCells = LoadDetailCells(FiscalYear, FiscalPeriod, ScenarioId, AccountTable, True, False, False, False, False, False, False, False, False, False)
            ' CurrentCells comes from the summary table and has no extra total record, unlike
            ' PriorCells.
            CurrentCells = LoadCellIndex(FiscalYear, FiscalPeriod, ScenarioId, False, AccountTable)
            ' The unit table depends only on the year, period and day numbers; no account table is
            ' passed.
            UnitCells = LoadUnitTable(FiscalYear, FiscalPeriod, ScenarioId, False)
        End If
    End Sub

    ''' <summary>
    ''' Registers ten handlers under names taken from ResourceStrings.ect. Their minimum argument
    ''' counts are, in order, 3, 3, 3, 2, 1, 2, 2, 2, 2, 3, with Integer.MaxValue as the maximum. No
    ''' handler reads beyond args(1), so extra arguments are accepted and ignored.
    ''' </summary>
    Public Shared Sub RegisterFunctions(ByVal evaluator As FormulaEvaluator)
        evaluator.RegisterFunction(ResourceStrings.ect(2145812028), 3, Integer.MaxValue, New FunctionDelegate(AddressOf GetMarginOrLoss))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812010), 3, Integer.MaxValue, New FunctionDelegate(AddressOf GetExposureOrAsk))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812000), 3, Integer.MaxValue, New FunctionDelegate(AddressOf GetGainOrSpread))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812062), 2, Integer.MaxValue, New FunctionDelegate(AddressOf GetNetOrClose))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812055), 1, Integer.MaxValue, New FunctionDelegate(AddressOf GetOpen))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812044), 2, Integer.MaxValue, New FunctionDelegate(AddressOf GetGrossValue))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812090), 2, Integer.MaxValue, New FunctionDelegate(AddressOf GetBalance))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812080), 2, Integer.MaxValue, New FunctionDelegate(AddressOf GetHigh))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812078), 2, Integer.MaxValue, New FunctionDelegate(AddressOf GetLow))
        evaluator.RegisterFunction(ResourceStrings.ect(2145812068), 3, Integer.MaxValue, New FunctionDelegate(AddressOf GetUnitRate))
    End Sub

    ''' <summary>
    ''' Returns Loss when args(1) is 1 and Margin for any other value, reading CurrentCells. args(0)
    ''' is either one code or a range. A range sums the chosen field over every integer code from
    ''' first to last, and a code absent from CurrentCells adds 0.
    ''' </summary>
    Private Shared Function GetMarginOrLoss(ByVal args As List(Of Expression2)) As Object
        If CurrentCells Is Nothing Then
            ' A formula evaluated before the first loading SetPeriod gets 0 for any code.
            Return 0
        End If
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        ' The range branch is taken only when the ect(2145772170) text occurs after the first
        ' character (IndexOf > 0), so a code that begins with it is read as a single code. The
        ' text is then split on '-', and only parts(0) and parts(1) are used: "1-3-5" covers 1 to
        ' 3.
        If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
            Dim parts() As String
            parts = code.Split("-"c)
            Dim first As Int64
            Dim last As Int64
            ' Convert.ToInt32 throws on non-numeric or out-of-range text. Keys are rebuilt with
            ' CStr(i), so leading zeros are lost: "0101-0103" visits "101", "102" and "103" and
            ' never finds a key "0101". If first is greater than last, the loop runs zero times
            ' and the result is 0.
            first = Convert.ToInt32(parts(0))
            last = Convert.ToInt32(parts(1))
            Dim i As Int64
            For i = first To last
                Dim amount As Double
                amount = 0
                If CInt(args(1)) = 1 Then
                    If CurrentCells.ContainsKey(CStr(i)) Then
                        amount = Convert.ToDouble(CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Loss)
                    End If
                Else
                    If CurrentCells.ContainsKey(CStr(i)) Then
                        amount = Convert.ToDouble(CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Margin)
                    End If
                End If
                total = total + amount
            Next
            ' total is a Double local that starts at 0, so a range with no matching keys returns
            ' 0.0.
            Return total
        Else
            If CInt(args(1)) = 1 Then
                Return CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Loss
            Else
                Return CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Margin
            End If
        End If
    End Function

    ''' <summary>
    ''' Same shape as GetMarginOrLoss, reading Exposure when args(1) is 1 and Ask otherwise, with
    ''' DBNull counted as 0. Range "10-12" with Ask 5 at "10", no key "11" and Ask 7 at "12" returns
    ''' 12.
    ''' </summary>
    Private Shared Function GetExposureOrAsk(ByVal args As List(Of Expression2)) As Object
        If CurrentCells Is Nothing Then
            Return 0
        End If
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
            Dim parts() As String
            parts = code.Split("-"c)
            Dim first As Int64
            Dim last As Int64
            first = Convert.ToInt32(parts(0))
            last = Convert.ToInt32(parts(1))
            Dim i As Int64
            For i = first To last
                Dim amount As Double
                amount = 0
                If CInt(args(1)) = 1 Then
                    If CurrentCells.ContainsKey(CStr(i)) Then
                        ' IIf evaluates both value arguments before choosing, so the record is
                        ' fetched twice. The Object it returns is converted to Double when
                        ' assigned to amount.
                        amount = IIf(IsDBNull(CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Exposure), 0, CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Exposure)
                    End If
                Else
                    If CurrentCells.ContainsKey(CStr(i)) Then
                        amount = IIf(IsDBNull(CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Ask), 0, CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Ask)
                    End If
                End If
                total = total + amount
            Next
            Return total
        Else
            If CInt(args(1)) = 1 Then
                Return IIf(IsDBNull(CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Exposure), 0, CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Exposure)
            Else
                Return IIf(IsDBNull(CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Ask), 0, CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Ask)
            End If
        End If
    End Function

    ''' <summary>
    ''' Same as GetExposureOrAsk, with Gain for args(1) = 1 and Spread for any other value.
    ''' </summary>
    Private Shared Function GetGainOrSpread(ByVal args As List(Of Expression2)) As Object
        If CurrentCells Is Nothing Then
            Return 0
        End If
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
            Dim parts() As String
            parts = code.Split("-"c)
            Dim first As Int64
            Dim last As Int64
            first = Convert.ToInt32(parts(0))
            last = Convert.ToInt32(parts(1))
            Dim i As Int64
            For i = first To last
                Dim amount As Double
                amount = 0
                If CInt(args(1)) = 1 Then
                    If CurrentCells.ContainsKey(CStr(i)) Then
                        amount = IIf(IsDBNull(CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Gain), 0, CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Gain)
                    End If
                Else
                    If CurrentCells.ContainsKey(CStr(i)) Then
                        amount = IIf(IsDBNull(CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Spread), 0, CType(CurrentCells(CStr(i)), AppInfo.MetricsRecord).Spread)
                    End If
                End If
                total = total + amount
            Next
            Return total
        Else
            If CInt(args(1)) = 1 Then
                Return IIf(IsDBNull(CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Gain), 0, CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Gain)
            Else
                Return IIf(IsDBNull(CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Spread), 0, CType(CurrentCells(CStr(args(0))), AppInfo.MetricsRecord).Spread)
            End If
        End If
    End Function

    ''' <summary>
    ''' Reads PriorCells rather than CurrentCells: NetValue when args(1) is 99 and Close for any
    ''' other value, including 0 and 1. Nothing here checks whether PriorCells has been loaded.
    ''' </summary>
    Private Shared Function GetNetOrClose(ByVal args As List(Of Expression2)) As Object
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
            Dim parts() As String
            parts = code.Split("-"c)
            Dim first As Int64
            Dim last As Int64
            first = Convert.ToInt32(parts(0))
            last = Convert.ToInt32(parts(1))
            Dim i As Int64
            For i = first To last
                Dim amount As Double
                amount = 0
                If CInt(args(1)) = 99 Then
                    If PriorCells.ContainsKey(CStr(i)) Then
                        amount = IIf(IsDBNull(CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).NetValue), 0, CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).NetValue)
                    End If
                Else
                    If PriorCells.ContainsKey(CStr(i)) Then
                        amount = IIf(IsDBNull(CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Close), 0, CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Close)
                    End If
                End If
                total = total + amount
            Next
            Return total
        Else
            ' In this single-code branch, args(0) equal to the ect(2145876563) text reads the
            ' total record that LoadCellTable adds. Its NetValue and Close are the signed sums
            ' over the filtered rows.
            If CInt(args(1)) = 99 Then
                Return IIf(IsDBNull(CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).NetValue), 0, CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).NetValue)
            Else
                Return IIf(IsDBNull(CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Close), 0, CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Close)
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns Open from PriorCells for one code or sums it over a range. No selector is read,
    ''' matching its registered minimum of one argument. For "5-7" with Open 10 at "5" and -4 at
    ''' "7", the sum is 6; a negative Open comes from BuildCellRecord's sign rule.
    ''' </summary>
    Private Shared Function GetOpen(ByVal args As List(Of Expression2)) As Object
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
            Dim parts() As String
            parts = code.Split("-"c)
            Dim first As Int64
            Dim last As Int64
            first = Convert.ToInt32(parts(0))
            last = Convert.ToInt32(parts(1))
            Dim i As Int64
            For i = first To last
                If PriorCells.ContainsKey(CStr(i)) Then
                    total = total + IIf(IsDBNull(CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Open), 0, CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Open)
                End If
            Next
            Return total
        Else
            Return IIf(IsDBNull(CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Open), 0, CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Open)
        End If
    End Function

    ''' <summary>
    ''' args(1) picks one of three ways to get GrossValue. 99 reads each code's own PriorCells
    ''' record. 0 sums prefix-matched records and sends IsDefault accounts to AllCells. Any other
    ''' value sums prefix-matched PriorCells records only. Prefix sums keep only records with
    ''' IsClosed True, which in PriorCells is the account's IsLocked flag and in AllCells is every
    ''' record.
    ''' </summary>
    Private Shared Function GetGrossValue(ByVal args As List(Of Expression2)) As Object
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        ' Exact-key mode does no prefix scan, so child codes are excluded. For "10", with records
        ' at "10" and "101", only the record at "10" is read.
        If CInt(args(1)) = 99 Then
            If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                Dim parts() As String
                parts = code.Split("-"c)
                Dim first As Int64
                Dim last As Int64
                first = Convert.ToInt32(parts(0))
                last = Convert.ToInt32(parts(1))
                Dim i As Int64
                For i = first To last
                    If PriorCells.ContainsKey(CStr(i)) Then
                        total = total + IIf(IsDBNull(CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).GrossValue), 0, CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).GrossValue)
                    End If
                Next
                Return total
            Else
                Return IIf(IsDBNull(CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).GrossValue), 0, CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).GrossValue)
            End If
        Else
            If CInt(args(1)) = 0 Then
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    ' Each number's prefix scan is independent, so a key that starts with two
                    ' numbers of the range is added once per match. In range "1-10", with both "1"
                    ' and "10" present, key "10" is counted under prefix "1" and again under
                    ' prefix "10".
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        ' IsDefault accounts are summed from the group cells in AllCells, and the
                        ' others, and numbers with no account, from PriorCells.
                        If AccountTable.ContainsKey(CStr(i)) AndAlso CType(AccountTable(CStr(i)), StringJoiner.DataRecord).IsDefault Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            ' The query walks every AllCells entry, filters by string prefix and
                            ' IsClosed, and builds a Dictionary. Its keys cannot collide because
                            ' they come from a Hashtable. The full walk repeats for every number
                            ' in the range.
                            rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.GrossValue), 0, pair.Value.GrossValue)
                            Next
                        Else
                            ' For non-default accounts, the prefix scan runs only when the exact
                            ' code is itself in PriorCells. A code with only child keys, such as
                            ' "12" with just "1201", adds 0.
                            If PriorCells.ContainsKey(CStr(i)) Then
                                Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                                rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                                For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                    total = total + IIf(IsDBNull(pair.Value.GrossValue), 0, pair.Value.GrossValue)
                                Next
                            End If
                        End If
                    Next
                    Return total
                Else
                    ' The single-code path indexes AccountTable without ContainsKey, so the code
                    ' is expected to be an account there. The prefix match includes the code
                    ' itself: "1001" sums the closed records at "1001", "100101" and any other key
                    ' starting with "1001".
                    If CType(AccountTable(code), StringJoiner.DataRecord).IsDefault Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.GrossValue), 0, pair.Value.GrossValue)
                        Next
                    Else
                        If PriorCells.ContainsKey(code) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.GrossValue), 0, pair.Value.GrossValue)
                            Next
                        End If
                    End If
                    Return total
                End If
            Else
                ' Any selector other than 99 and 0 skips the IsDefault routing and always uses
                ' PriorCells prefix sums. These are still gated on the exact code being a key.
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        If PriorCells.ContainsKey(CStr(i)) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.GrossValue), 0, pair.Value.GrossValue)
                            Next
                        End If
                    Next
                    Return total
                Else
                    If PriorCells.ContainsKey(code) Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.GrossValue), 0, pair.Value.GrossValue)
                        Next
                    End If
                    Return total
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Same three selector modes as GetGrossValue, summing Balance instead. BuildCellRecord and
    ''' BuildGroupRecord assign only one of GrossValue or Balance per record, so for one record the
    ''' two functions read complementary halves.
    ''' </summary>
    Private Shared Function GetBalance(ByVal args As List(Of Expression2)) As Object
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        ' In mode 99 each record's Balance is read as stored, whatever its IsClosed flag.
        If CInt(args(1)) = 99 Then
            If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                Dim parts() As String
                parts = code.Split("-"c)
                Dim first As Int64
                Dim last As Int64
                first = Convert.ToInt32(parts(0))
                last = Convert.ToInt32(parts(1))
                Dim i As Int64
                For i = first To last
                    If PriorCells.ContainsKey(CStr(i)) Then
                        total = total + IIf(IsDBNull(CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Balance), 0, CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Balance)
                    End If
                Next
                Return total
            Else
                Return IIf(IsDBNull(CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Balance), 0, CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Balance)
            End If
        Else
            If CInt(args(1)) = 0 Then
                ' As in GetGrossValue's mode 0, IsDefault accounts are scanned in AllCells and the
                ' rest in PriorCells; only the summed field differs.
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        If AccountTable.ContainsKey(CStr(i)) AndAlso CType(AccountTable(CStr(i)), StringJoiner.DataRecord).IsDefault Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.Balance), 0, pair.Value.Balance)
                            Next
                        Else
                            If PriorCells.ContainsKey(CStr(i)) Then
                                Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                                rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                                For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                    total = total + IIf(IsDBNull(pair.Value.Balance), 0, pair.Value.Balance)
                                Next
                            End If
                        End If
                    Next
                    Return total
                Else
                    If CType(AccountTable(code), StringJoiner.DataRecord).IsDefault Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.Balance), 0, pair.Value.Balance)
                        Next
                    Else
                        If PriorCells.ContainsKey(code) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.Balance), 0, pair.Value.Balance)
                            Next
                        End If
                    End If
                    Return total
                End If
            Else
                ' Other selectors read only PriorCells, with the same exact-key gate before each
                ' prefix scan.
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        If PriorCells.ContainsKey(CStr(i)) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.Balance), 0, pair.Value.Balance)
                            Next
                        End If
                    Next
                    Return total
                Else
                    If PriorCells.ContainsKey(code) Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.Balance), 0, pair.Value.Balance)
                        Next
                    End If
                    Return total
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Same three selector modes as GetGrossValue, summing High. BuildCellRecord puts the opening
    ''' amount into exactly one of High or Low by a column test. BuildGroupRecord puts a positive
    ''' opening value into High and anything else, negated, into Low.
    ''' </summary>
    Private Shared Function GetHigh(ByVal args As List(Of Expression2)) As Object
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        If CInt(args(1)) = 99 Then
            If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                Dim parts() As String
                parts = code.Split("-"c)
                Dim first As Int64
                Dim last As Int64
                first = Convert.ToInt32(parts(0))
                last = Convert.ToInt32(parts(1))
                Dim i As Int64
                For i = first To last
                    If PriorCells.ContainsKey(CStr(i)) Then
                        total = total + IIf(IsDBNull(CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).High), 0, CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).High)
                    End If
                Next
                Return total
            Else
                ' The LoadCellTable total record sums High over the filtered rows with no sign
                ' change. This branch returns it when args(0) is the total key.
                Return IIf(IsDBNull(CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).High), 0, CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).High)
            End If
        Else
            If CInt(args(1)) = 0 Then
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        ' IsDefault routing as in GetGrossValue; AllCells group records carry High
                        ' only for a positive opening value.
                        If AccountTable.ContainsKey(CStr(i)) AndAlso CType(AccountTable(CStr(i)), StringJoiner.DataRecord).IsDefault Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.High), 0, pair.Value.High)
                            Next
                        Else
                            If PriorCells.ContainsKey(CStr(i)) Then
                                Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                                rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                                For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                    total = total + IIf(IsDBNull(pair.Value.High), 0, pair.Value.High)
                                Next
                            End If
                        End If
                    Next
                    Return total
                Else
                    If CType(AccountTable(code), StringJoiner.DataRecord).IsDefault Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.High), 0, pair.Value.High)
                        Next
                    Else
                        If PriorCells.ContainsKey(code) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.High), 0, pair.Value.High)
                            Next
                        End If
                    End If
                    Return total
                End If
            Else
                ' Other selectors read only PriorCells prefix sums, gated on the exact code.
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        If PriorCells.ContainsKey(CStr(i)) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.High), 0, pair.Value.High)
                            Next
                        End If
                    Next
                    Return total
                Else
                    If PriorCells.ContainsKey(code) Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.High), 0, pair.Value.High)
                        Next
                    End If
                    Return total
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Mirror of GetHigh for Low. In BuildGroupRecord an opening value of -40 stores Low 40 and
    ''' leaves High unassigned, so GetLow adds 40 for that record and GetHigh adds nothing. An
    ''' opening value of 0 goes to Low as 0.
    ''' </summary>
    Private Shared Function GetLow(ByVal args As List(Of Expression2)) As Object
        Dim total As Double
        Dim code As String
        code = CStr(args(0))
        If CInt(args(1)) = 99 Then
            If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                Dim parts() As String
                parts = code.Split("-"c)
                Dim first As Int64
                Dim last As Int64
                first = Convert.ToInt32(parts(0))
                last = Convert.ToInt32(parts(1))
                Dim i As Int64
                For i = first To last
                    If PriorCells.ContainsKey(CStr(i)) Then
                        total = total + IIf(IsDBNull(CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Low), 0, CType(PriorCells(CStr(i)), AppInfo.MetricsRecord).Low)
                    End If
                Next
                Return total
            Else
                Return IIf(IsDBNull(CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Low), 0, CType(PriorCells(CStr(args(0))), AppInfo.MetricsRecord).Low)
            End If
        Else
            If CInt(args(1)) = 0 Then
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        ' Same IsDefault routing as the other prefix functions, reading Low.
                        If AccountTable.ContainsKey(CStr(i)) AndAlso CType(AccountTable(CStr(i)), StringJoiner.DataRecord).IsDefault Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.Low), 0, pair.Value.Low)
                            Next
                        Else
                            If PriorCells.ContainsKey(CStr(i)) Then
                                Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                                rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                                For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                    total = total + IIf(IsDBNull(pair.Value.Low), 0, pair.Value.Low)
                                Next
                            End If
                        End If
                    Next
                    Return total
                Else
                    If CType(AccountTable(code), StringJoiner.DataRecord).IsDefault Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In AllCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.Low), 0, pair.Value.Low)
                        Next
                    Else
                        If PriorCells.ContainsKey(code) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.Low), 0, pair.Value.Low)
                            Next
                        End If
                    End If
                    Return total
                End If
            Else
                If code.IndexOf(ResourceStrings.ect(2145772170)) > 0 Then
                    Dim parts() As String
                    parts = code.Split("-"c)
                    Dim first As Int64
                    Dim last As Int64
                    first = Convert.ToInt32(parts(0))
                    last = Convert.ToInt32(parts(1))
                    Dim i As Int64
                    For i = first To last
                        Dim prefix As String = CStr(i)
                        If PriorCells.ContainsKey(CStr(i)) Then
                            Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                            rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(prefix) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                            For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                                total = total + IIf(IsDBNull(pair.Value.Low), 0, pair.Value.Low)
                            Next
                        End If
                    Next
                    Return total
                Else
                    If PriorCells.ContainsKey(code) Then
                        Dim rows As Dictionary(Of String, AppInfo.MetricsRecord)
                        rows = (From entry As DictionaryEntry In PriorCells Where CStr(entry.Key).StartsWith(code) And CType(entry.Value, AppInfo.MetricsRecord).IsClosed).ToDictionary(Function(item) CStr(item.Key), Function(item) CType(item.Value, AppInfo.MetricsRecord))
                        For Each pair As KeyValuePair(Of String, AppInfo.MetricsRecord) In rows
                            total = total + IIf(IsDBNull(pair.Value.Low), 0, pair.Value.Low)
                        Next
                    End If
                    Return total
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Looks up the exact code in UnitCells; there is no range handling. It returns bhc when
    ''' args(1) is 1 and bhb for any other value. LoadUnitTable stores both with Math.Abs, so values
    ''' as loaded are non-negative.
    ''' </summary>
    Private Shared Function GetUnitRate(ByVal args As List(Of Expression2)) As Object
        '对于汇率来说取最大日期的正在使用的汇率记录的现时汇率进作为该类型的汇率
        Dim code As String
        code = CStr(args(0))
        Dim unit As RowPainter.UnitEntry
        unit = CType(UnitCells(code), RowPainter.UnitEntry)
        ' The Hashtable indexer returns Nothing for an unknown code, and this turns that into 0.
        If unit Is Nothing Then
            Return 0
        End If
        If CInt(args(1)) = 1 Then
            Return unit.bhc
        Else
            Return unit.bhb
        End If
    End Function

    ''' <summary>
    ''' Builds PriorCells with one MetricsRecord per row of LedgerReports.BuildLedgerTable, keyed by
    ''' column ect(2145774178). It then adds one record that sums a filtered subset of rows, stored
    ''' under the key ect(2145876563). Hashtable.Add throws ArgumentException if two rows share a
    ''' key or a row key equals the total key.
    ''' </summary>
    Public Shared Function LoadCellTable(ByVal yearNo As Integer, ByVal monthNo As Integer, ByVal dayNo As Integer, ByVal flag As Boolean, ByVal accounts As Hashtable) As Hashtable
        Dim table As System.Data.DataTable
        table = LedgerReports.BuildLedgerTable(yearNo, monthNo, dayNo, flag)

        Dim cells As New Hashtable
        ' The early return leaves an empty table with no total record.
        If table.Rows.Count = 0 Then
            Return cells
        End If
        Dim row As DataRow
        For Each row In table.Rows
            Dim record As AppInfo.MetricsRecord
            record = BuildCellRecord(row, accounts)
            cells.Add(row(ResourceStrings.ect(2145774178)), record)
        Next
        ' The filter is set on a copy's DefaultView, and ToTable materialises only the rows
        ' passing RowFilter ect(2145812368). The per-row records already added are unaffected.
        Dim view = table.Copy.DefaultView
        view.RowFilter = ResourceStrings.ect(2145812368)
        Dim totalRecord = New AppInfo.MetricsRecord
        Dim filteredRow As DataRow
        For Each filteredRow In view.ToTable.Rows
            Dim part As AppInfo.MetricsRecord
            ' Each filtered row is rebuilt with BuildCellRecord, so its fields already carry that
            ' method's sign rules before they are summed.
            part = BuildCellRecord(filteredRow, accounts)
            ' Open, Close and NetValue are added when column ect(2145699461) equals the
            ' ect(2145773893) text and subtracted otherwise. Parts with Open 50 (matching) and
            ' Open 20 (not matching) total 30. The remaining fields are always added.
            If filteredRow(ResourceStrings.ect(2145699461)) = ResourceStrings.ect(2145773893) Then
                totalRecord.Open = totalRecord.Open + part.Open
                totalRecord.Close = totalRecord.Close + part.Close
                totalRecord.NetValue = totalRecord.NetValue + part.NetValue
            Else
                totalRecord.Open = totalRecord.Open - part.Open
                totalRecord.Close = totalRecord.Close - part.Close
                totalRecord.NetValue = totalRecord.NetValue - part.NetValue
            End If
            totalRecord.High = totalRecord.High + part.High
            totalRecord.Low = totalRecord.Low + part.Low
            totalRecord.AverageCost = totalRecord.AverageCost + part.AverageCost
            totalRecord.Bid = totalRecord.Bid + part.Bid
            totalRecord.Margin = totalRecord.Margin + part.Margin
            totalRecord.Ask = totalRecord.Ask + part.Ask
            totalRecord.Spread = totalRecord.Spread + part.Spread
            totalRecord.Exposure = totalRecord.Exposure + part.Exposure
            totalRecord.Gain = totalRecord.Gain + part.Gain
            totalRecord.GrossValue = totalRecord.GrossValue + part.GrossValue
            totalRecord.Balance = totalRecord.Balance + part.Balance
        Next
        ' The total is added after every row, so it is present whenever the table has at least one
        ' row, even if no row passes the filter.
        cells.Add(ResourceStrings.ect(2145876563), totalRecord)
        Return cells
    End Function

    ''' <summary>
    ''' Builds CurrentCells like the first loop of LoadCellTable, but from
    ''' LedgerReports.BuildLedgerSummaryTable and with no filtered total record. Empty input gives
    ''' an empty Hashtable, and a duplicate key makes Add throw.
    ''' </summary>
    Public Shared Function LoadCellIndex(ByVal yearNo As Integer, ByVal monthNo As Integer, ByVal dayNo As Integer, ByVal flag As Boolean, ByVal accounts As Hashtable) As Hashtable
        Dim table As System.Data.DataTable
        table = LedgerReports.BuildLedgerSummaryTable(yearNo, monthNo, dayNo, flag)
        Dim cells As New Hashtable
        If table.Rows.Count = 0 Then
            Return cells
        End If
        Dim row As DataRow
        For Each row In table.Rows
            Dim record As AppInfo.MetricsRecord
            record = BuildCellRecord(row, accounts)
            cells.Add(row(ResourceStrings.ect(2145774178)), record)
        Next
        Return cells
    End Function

    ''' <summary>
    ''' Turns one ledger row into a MetricsRecord. Each amount column is read with DBNull counted as
    ''' 0, and its sign or target field is chosen by comparing column ect(2145699461) or another
    ''' column with the ect(2145773893) text. IsClosed copies the IsLocked flag of the row's
    ''' account, which the prefix scans filter on.
    ''' </summary>
    Private Shared Function BuildCellRecord(ByVal row As DataRow, ByVal accounts As Hashtable) As AppInfo.MetricsRecord
        Dim record As New AppInfo.MetricsRecord
        record.Tag = CStr(row(ResourceStrings.ect(2145774178)))
        record.IsClosed = CType(accounts(record.Tag), StringJoiner.DataRecord).IsLocked

        ' Open keeps the sign of column ect(2145679444) when column ect(2145699461) equals column
        ' ect(2145679425); otherwise it is negated, so 80 becomes -80.
        If row(ResourceStrings.ect(2145699461)) = row(ResourceStrings.ect(2145679425)) Then
            record.Open = IIf(IsDBNull(row(ResourceStrings.ect(2145679444))), 0, row(ResourceStrings.ect(2145679444)))
        Else
            record.Open = IIf(IsDBNull(row(ResourceStrings.ect(2145679444))), 0, row(ResourceStrings.ect(2145679444))) * -1
        End If

        ' The same unsigned amount goes to High when column ect(2145679425) equals the
        ' ect(2145773893) text and to Low otherwise. Each record therefore assigns exactly one of
        ' the two.
        If row(ResourceStrings.ect(2145679425)) = ResourceStrings.ect(2145773893) Then
            record.High = IIf(IsDBNull(row(ResourceStrings.ect(2145679444))), 0, row(ResourceStrings.ect(2145679444)))
        Else
            record.Low = IIf(IsDBNull(row(ResourceStrings.ect(2145679444))), 0, row(ResourceStrings.ect(2145679444)))
        End If

        ' Close, AverageCost and Bid follow the same pattern as Open, High and Low, using columns
        ' ect(2145673571) and ect(2145673564).
        If row(ResourceStrings.ect(2145699461)) = row(ResourceStrings.ect(2145673571)) Then
            record.Close = IIf(IsDBNull(row(ResourceStrings.ect(2145673564))), 0, row(ResourceStrings.ect(2145673564)))
        Else
            record.Close = IIf(IsDBNull(row(ResourceStrings.ect(2145673564))), 0, row(ResourceStrings.ect(2145673564))) * -1
        End If

        If row(ResourceStrings.ect(2145673571)) = ResourceStrings.ect(2145773893) Then
            record.AverageCost = IIf(IsDBNull(row(ResourceStrings.ect(2145673564))), 0, row(ResourceStrings.ect(2145673564)))
        Else
            record.Bid = IIf(IsDBNull(row(ResourceStrings.ect(2145673564))), 0, row(ResourceStrings.ect(2145673564)))
        End If
        ' Ask and Spread are stored unsigned and feed Margin below.
        record.Ask = IIf(IsDBNull(row(ResourceStrings.ect(2145673550))), 0, row(ResourceStrings.ect(2145673550)))
        record.Spread = IIf(IsDBNull(row(ResourceStrings.ect(2145673596))), 0, row(ResourceStrings.ect(2145673596)))
        Dim margin, loss As Decimal
        ' Margin is Ask minus Spread when column ect(2145699461) equals the ect(2145773893) text,
        ' and Spread minus Ask otherwise, so Ask 300 and Spread 120 give 180 or -180. Loss is
        ' built the same way from columns ect(2145702684) and ect(2145702670).
        If row(ResourceStrings.ect(2145699461)) = ResourceStrings.ect(2145773893) Then
            margin = (IIf(IsDBNull(row(ResourceStrings.ect(2145673550))), 0, row(ResourceStrings.ect(2145673550))) - IIf(IsDBNull(row(ResourceStrings.ect(2145673596))), 0, row(ResourceStrings.ect(2145673596))))
            loss = (IIf(IsDBNull(row(ResourceStrings.ect(2145702684))), 0, row(ResourceStrings.ect(2145702684))) - IIf(IsDBNull(row(ResourceStrings.ect(2145702670))), 0, row(ResourceStrings.ect(2145702670))))
        Else
            margin = (IIf(IsDBNull(row(ResourceStrings.ect(2145673596))), 0, row(ResourceStrings.ect(2145673596))) - IIf(IsDBNull(row(ResourceStrings.ect(2145673550))), 0, row(ResourceStrings.ect(2145673550))))
            loss = (IIf(IsDBNull(row(ResourceStrings.ect(2145702670))), 0, row(ResourceStrings.ect(2145702670))) - IIf(IsDBNull(row(ResourceStrings.ect(2145702684))), 0, row(ResourceStrings.ect(2145702684))))
        End If
        record.Margin = margin
        record.Loss = loss
        ' Exposure and Gain store those two columns unsigned, while Loss above combines them with
        ' a sign.
        record.Exposure = IIf(IsDBNull(row(ResourceStrings.ect(2145702684))), 0, row(ResourceStrings.ect(2145702684)))
        record.Gain = IIf(IsDBNull(row(ResourceStrings.ect(2145702670))), 0, row(ResourceStrings.ect(2145702670)))

        ' NetValue takes its sign by comparing column ect(2145699461) with column ect(2145688002).
        ' The unsigned amount then goes to GrossValue or Balance by the text test below, never to
        ' both.
        If row(ResourceStrings.ect(2145699461)) = row(ResourceStrings.ect(2145688002)) Then
            record.NetValue = IIf(IsDBNull(row(ResourceStrings.ect(2145694176))), 0, row(ResourceStrings.ect(2145694176)))
        Else
            record.NetValue = IIf(IsDBNull(row(ResourceStrings.ect(2145694176))), 0, row(ResourceStrings.ect(2145694176))) * -1
        End If

        If row(ResourceStrings.ect(2145688002)) = ResourceStrings.ect(2145773893) Then
            record.GrossValue = IIf(IsDBNull(row(ResourceStrings.ect(2145694176))), 0, row(ResourceStrings.ect(2145694176)))
        Else
            record.Balance = IIf(IsDBNull(row(ResourceStrings.ect(2145694176))), 0, row(ResourceStrings.ect(2145694176)))
        End If

        Return record
    End Function

    ''' <summary>
    ''' Turns one LoadDetailCells row into a MetricsRecord whose Tag is the same composite key that
    ''' LoadDetailCells uses in its Hashtable. IsClosed is always True, so prefix scans over
    ''' AllCells never drop a group record. Signs come from the account's Caption, not from row
    ''' columns. Margin, Loss, Exposure and Gain are not assigned.
    ''' </summary>
    Private Shared Function BuildGroupRecord(ByVal row As DataRow, ByVal accounts As Hashtable) As AppInfo.MetricsRecord
        Dim record As New AppInfo.MetricsRecord
        record.Tag = CStr(row(ResourceStrings.ect(2145773845)) & ResourceStrings.ect(2145772170) & row(ResourceStrings.ect(2145907843)))
        record.IsClosed = True
        Dim caption As String
        ' Only the account's Caption is used, and it decides the sign of Open, Close and NetValue
        ' below.
        caption = CType(accounts(row(ResourceStrings.ect(2145773845))), StringJoiner.DataRecord).Caption
        Dim openValue, closeValue, netValue As Decimal
        openValue = IIf(IsDBNull(row(ResourceStrings.ect(2145812385))), 0, row(ResourceStrings.ect(2145812385)))
        closeValue = IIf(IsDBNull(row(ResourceStrings.ect(2145846636))), 0, row(ResourceStrings.ect(2145846636)))
        netValue = IIf(IsDBNull(row(ResourceStrings.ect(2145852141))), 0, row(ResourceStrings.ect(2145852141)))

        Dim askValue, spreadValue As Decimal
        askValue = IIf(IsDBNull(row(ResourceStrings.ect(2145852091))), 0, row(ResourceStrings.ect(2145852091)))
        spreadValue = IIf(IsDBNull(row(ResourceStrings.ect(2145852119))), 0, row(ResourceStrings.ect(2145852119)))
        ' When Caption equals the ect(2145773893) text, the three values keep their sign;
        ' otherwise all three are negated.
        If caption = ResourceStrings.ect(2145773893) Then
            record.Open = openValue
            record.Close = closeValue
            record.NetValue = netValue
        Else
            record.Open = openValue * -1
            record.Close = closeValue * -1
            record.NetValue = netValue * -1
        End If
        ' The High/Low, AverageCost/Bid and GrossValue/Balance splits use the raw values, not the
        ' Caption-adjusted ones. A positive value goes to the first field as is, and zero or
        ' negative goes to the second field negated, so closeValue -25 sets Bid 25 and closeValue
        ' 0 sets Bid 0.
        If openValue > 0 Then
            record.High = openValue
        Else
            record.Low = openValue * -1
        End If

        If closeValue > 0 Then
            record.AverageCost = closeValue
        Else
            record.Bid = closeValue * -1
        End If

        If netValue > 0 Then
            record.GrossValue = netValue
        Else
            record.Balance = netValue * -1
        End If
        ' Ask and Spread are copied unsigned, whatever the Caption.
        record.Ask = askValue
        record.Spread = spreadValue

        Return record

    End Function

    ''' <summary>
    ''' 获取所开账项单位的汇率（相对于人民币的汇率）
    ''' </summary>
    Public Shared Function LoadUnitTable(ByVal yearNo As Integer, ByVal monthNo As Integer, ByVal dayNo As Integer, ByVal flag As Boolean) As Hashtable
        ' Builds UnitCells from one SQL query assembled from ResourceStrings fragments and the
        ' year, month and day numbers. Each result row becomes a RowPainter.UnitEntry keyed by
        ' column ect(2145774605).
        Dim row As DataRow
        Dim unit As RowPainter.UnitEntry
        Dim units As Hashtable
        Dim unitFilter As String
        ' The integers are concatenated directly into the filter text. monthNo appears only in
        ' this unit filter, not in the rate filter.
        unitFilter = ResourceStrings.ect(2145812434) & yearNo & ResourceStrings.ect(2145811477) & monthNo & ResourceStrings.ect(2145811499) & dayNo & ResourceStrings.ect(2145811529)

        Dim rateFilter As String
        ' The two rate filters differ only in their closing fragment, chosen by whether yearNo
        ' equals AppInfo.CurrentData.StartYear.
        If yearNo = AppInfo.CurrentData.StartYear Then
            rateFilter = ResourceStrings.ect(2145811855) & yearNo & ResourceStrings.ect(2145809093) & dayNo & ResourceStrings.ect(2145808920)
        Else
            rateFilter = ResourceStrings.ect(2145811855) & yearNo & ResourceStrings.ect(2145809093) & dayNo & ResourceStrings.ect(2145811529)
        End If

        Dim sql As String
        sql = ResourceStrings.ect(2145809288) + unitFilter + ResourceStrings.ect(2145855820) + rateFilter + ResourceStrings.ect(2145809348)

        Dim table As System.Data.DataTable
        table = LedgerReports.QueryTable(sql)

        units = New Hashtable
        ' With no rows, the result is an empty Hashtable, and GetUnitRate then returns 0 for every
        ' code.
        If table.Rows.Count = 0 Then
            Return units
        End If
        For Each row In table.Rows
            unit = New RowPainter.UnitEntry
            unit.bgv = CStr(row(ResourceStrings.ect(2145774605)))
            ' Math.Abs makes both stored rates non-negative whatever sign the query returns.
            ' Hashtable.Add throws if two rows share the code.
            unit.bhb = Math.Abs(row(ResourceStrings.ect(2145809381)))
            unit.bhc = Math.Abs(row(ResourceStrings.ect(2145809168)))
            units.Add(row(ResourceStrings.ect(2145774605)), unit)
        Next
        Return units
    End Function

    ''' <summary>
    ''' Builds AllCells from one SQL query. Two field lists and two clause strings grow with each
    ''' option flag set, and the clauses are then normalised. The query embeds the previous year and
    ''' month, then yearNo and monthNo, then yearNo, monthNo and dayNo, each followed by clauseB.
    ''' Each row becomes a BuildGroupRecord record.
    ''' </summary>
    Public Shared Function LoadDetailCells(ByVal yearNo As Integer, ByVal monthNo As Integer, ByVal dayNo As Integer, ByVal accounts As Hashtable, ByVal option1 As Boolean, ByVal option2 As Boolean, ByVal option3 As Boolean, ByVal option4 As Boolean, ByVal option5 As Boolean, ByVal option6 As Boolean, ByVal option7 As Boolean, ByVal option8 As Boolean, ByVal option9 As Boolean, ByVal includeAll As Boolean) As Hashtable
        Dim row As DataRow
        Dim sql As String = String.Empty

        ' The four strings start from fixed fragments, and the option checks below only append to
        ' them.
        Dim fieldsA As String = ResourceStrings.ect(2145809154)
        Dim fieldsB As String = ResourceStrings.ect(2145853246)
        Dim clauseA As String = ResourceStrings.ect(2145853298)
        Dim clauseB As String = ResourceStrings.ect(2145853293)

        Dim extra As String = String.Empty
        ' option2's fragments are appended before option1's, so with both set the option2 text
        ' comes first. Most options add the same fragment to both field lists and to both clauses.
        If option2 Then
            fieldsA += ResourceStrings.ect(2145850024)
            fieldsB += ResourceStrings.ect(2145850024)
            clauseA += ResourceStrings.ect(2145850104)
            clauseB += ResourceStrings.ect(2145850104)
        End If

        If option1 Then
            fieldsA += ResourceStrings.ect(2145849867)
            fieldsB += ResourceStrings.ect(2145849867)
            clauseA += ResourceStrings.ect(2145849938)
            clauseB += ResourceStrings.ect(2145849938)
        End If
        If option3 Then
            fieldsA += ResourceStrings.ect(2145849952)
            fieldsB += ResourceStrings.ect(2145849952)
            clauseA += ResourceStrings.ect(2145850297)
            clauseB += ResourceStrings.ect(2145850297)
        End If
        ' option4 is the only flag that appends a different fragment to fieldsB than to fieldsA.
        If option4 Then
            fieldsA += ResourceStrings.ect(2145850317)
            fieldsB += ResourceStrings.ect(2145850120)
            clauseA += ResourceStrings.ect(2145850202)
            clauseB += ResourceStrings.ect(2145850202)
        End If
        If option5 Then
            fieldsA += ResourceStrings.ect(2145850216)
            fieldsB += ResourceStrings.ect(2145850216)
            clauseA += ResourceStrings.ect(2145849521)
            clauseB += ResourceStrings.ect(2145849521)
        End If
        If option6 Then
            fieldsA += ResourceStrings.ect(2145849541)
            fieldsB += ResourceStrings.ect(2145849541)
            clauseA += ResourceStrings.ect(2145849356)
            clauseB += ResourceStrings.ect(2145849356)
        End If
        If option7 Then
            fieldsA += ResourceStrings.ect(2145849436)
            fieldsB += ResourceStrings.ect(2145849436)
            clauseA += ResourceStrings.ect(2145849412)
            clauseB += ResourceStrings.ect(2145849412)
        End If
        If option8 Then
            fieldsA += ResourceStrings.ect(2145849750)
            fieldsB += ResourceStrings.ect(2145849750)
            clauseA += ResourceStrings.ect(2145849789)
            clauseB += ResourceStrings.ect(2145849789)
        End If
        ' option9 is the only flag that appends a different fragment to clauseB than to clauseA.
        If option9 Then
            fieldsA += ResourceStrings.ect(2145849805)
            fieldsB += ResourceStrings.ect(2145849805)
            clauseA += ResourceStrings.ect(2145849834)
            clauseB += ResourceStrings.ect(2145849693)
        End If

        ' If clauseA is shorter than 9 characters, it is replaced by the ect(2145849700) text.
        ' Otherwise, if its first 11 characters match ect(2145850941), its first 12 characters are
        ' dropped and the rest is wrapped between ect(2145850915) and ect(2145850963).
        If clauseA.Length < 9 Then
            clauseA = ResourceStrings.ect(2145849700)
        Else
            If clauseA.Substring(0, 11) = ResourceStrings.ect(2145850941) Then
                clauseA = ResourceStrings.ect(2145850915) & clauseA.Substring(12) & ResourceStrings.ect(2145850963)
            End If
        End If
        ' clauseB gets the same treatment with limits 7, 9 and 10 and its own replacement and
        ' opening texts.
        If clauseB.Length < 7 Then
            clauseB = ResourceStrings.ect(2145850952)
        Else
            If clauseB.Substring(0, 9) = ResourceStrings.ect(2145851363) Then
                clauseB = ResourceStrings.ect(2145851155) & clauseB.Substring(10) & ResourceStrings.ect(2145850963)
            End If
        End If

        ' Only the year is passed in; the previous year and month come from
        ' AppInfo.PreviousPeriod.
        Dim previous As New AppInfo.PreviousPeriod(yearNo)
        Dim previousYear As Integer = previous.Year
        Dim previousMonth As Integer = previous.Month

        ' The branches differ only in that the False branch inserts ect(2145690223) and (Not
        ' includeAll) after the current-period and current-day parts. In that branch Not
        ' includeAll is always True, so concatenation inserts the text "True".
        If includeAll Then
            sql = ResourceStrings.ect(2145760700) & fieldsA & ResourceStrings.ect(2145851149) & previousYear & ResourceStrings.ect(2145684823) & previousMonth & ResourceStrings.ect(2145766860) & clauseB & ResourceStrings.ect(2145850495) & yearNo & ResourceStrings.ect(2145681587) & monthNo & ResourceStrings.ect(2145766860) & clauseB & ResourceStrings.ect(2145839264) & yearNo & ResourceStrings.ect(2145688752) & monthNo & ResourceStrings.ect(2145688788) & dayNo & ResourceStrings.ect(2145766860) & clauseB & ResourceStrings.ect(2145841133) & clauseA & ResourceStrings.ect(2145840233) & fieldsB & extra
        Else
            sql = ResourceStrings.ect(2145760700) & fieldsA & ResourceStrings.ect(2145851149) & previousYear & ResourceStrings.ect(2145684823) & previousMonth & ResourceStrings.ect(2145766860) & clauseB & ResourceStrings.ect(2145850495) & yearNo & ResourceStrings.ect(2145681587) & monthNo & ResourceStrings.ect(2145690223) & (Not includeAll) & ResourceStrings.ect(2145766860) & clauseB & ResourceStrings.ect(2145839264) & yearNo & ResourceStrings.ect(2145688752) & monthNo & ResourceStrings.ect(2145688788) & dayNo & ResourceStrings.ect(2145690223) & (Not includeAll) & ResourceStrings.ect(2145766860) & clauseB & ResourceStrings.ect(2145841133) & clauseA & ResourceStrings.ect(2145840233) & fieldsB & extra
        End If
        Dim table As System.Data.DataTable
        ' LedgerReports.QueryTable runs the assembled text, so each option flag changes which
        ' columns and conditions the rows carry.
        table = LedgerReports.QueryTable(sql)

        Dim cells As New Hashtable
        Dim record As AppInfo.MetricsRecord
        For Each row In table.Rows
            ' Each row's key is rebuilt from the same two columns and separator that
            ' BuildGroupRecord uses for Tag, so keys and Tags match. A duplicate pair makes Add
            ' throw, and an empty result leaves the Hashtable empty.
            record = BuildGroupRecord(row, accounts)
            cells.Add(row(ResourceStrings.ect(2145773845)) & ResourceStrings.ect(2145772170) & row(ResourceStrings.ect(2145907843)), record)
        Next
        Dim result As Hashtable
        result = cells
        Return result
    End Function

End Class
