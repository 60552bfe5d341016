Module AppInfo

    ''' <summary>
    ''' Must be assigned before any PreviousPeriod is constructed, because its constructor reads the
    ''' current year and month from here and would throw a NullReferenceException on Nothing.
    ''' </summary>
    Public CurrentData As ProgramConfig
    Public AppTitle As String = ResourceStrings.GetString(2145659848)
    Public AppVersion As String = My.Application.Info.Version.ToString()
    Public AppProduct As String = ResourceStrings.GetString(2145792847)
    Public BaseYear As Long = 2020
    ''' <summary>Caption of the program's error message boxes.</summary>
    Public ErrorCaption As String = AppTitle
    ''' <summary>The program's name in the links of the notes page (HelpBrowserForm).</summary>
    Public app_id As String = My.Application.Info.AssemblyName

    Public NotInheritable Class PriceRecord
        Public Code As String
        Public Name As String
        Public Sector As String
        Public Currency As String
        Public OpenPrice As Decimal
        Public ClosePrice As Decimal
        Public HighPrice As Decimal
        Public LowPrice As Decimal
        Public Turnover As Decimal
        Public Remarks As String
        Public Total As Decimal

    End Class

    Public NotInheritable Class AmountRecord
        Public Label As String
        Public Opening As Decimal
        Public Closing As Decimal
        Public Change As Decimal
        Public Comment As String

    End Class

    ''' <summary>
    ''' The account-code structure: Year holds the number of levels, Month, Day, Hour, Minute, Second
    ''' and Sequence the digits of levels 1 to 6. MinimumValue is the number of accounts from which
    ''' fewer levels may no longer be chosen (ConfigurationForm, SetupWizardForm).
    ''' </summary>
    Public NotInheritable Class CountRecord
        Public Identifier As String
        Public Year As Integer
        Public Month As Integer
        Public Day As Integer
        Public Hour As Integer
        Public Minute As Integer
        Public Second As Integer
        Public Sequence As Integer
        Public MinimumValue As Long = 1

        ''' <summary>Digits of level n (1 to 6); 0 for any other level.</summary>
        Public Function SegmentLength(ByVal n As Integer) As Integer
            Select Case n
                Case 1 : Return Month
                Case 2 : Return Day
                Case 3 : Return Hour
                Case 4 : Return Minute
                Case 5 : Return Second
                Case 6 : Return Sequence
            End Select
            Return 0
        End Function

        ''' <summary>
        ''' Code length of each level: index n holds the digits of levels 1 to n (index 0 holds 0).
        ''' Levels past the last one (Year) hold 0, so no code has that length.
        ''' </summary>
        Public Function LengthOfLevel() As Integer()
            Dim a(7) As Integer
            For n As Integer = 1 To Math.Min(Year, 6)
                a(n) = a(n - 1) + SegmentLength(n)
            Next
            Return a
        End Function

        ''' <summary>Level of a code by its length; a length that is no level's gives 0.</summary>
        Public Function LevelOfLength() As Hashtable
            Dim h As New Hashtable
            Dim a() As Integer = LengthOfLevel()
            For n As Integer = 1 To Math.Min(Year, 6)
                h(a(n)) = n
            Next
            Return h
        End Function

    End Class

    Public NotInheritable Class MetricsRecord
        Public Open As Decimal
        Public High As Decimal
        Public Low As Decimal
        Public Close As Decimal
        Public AverageCost As Decimal
        Public Bid As Decimal
        Public Ask As Decimal
        Public Spread As Decimal
        Public Margin As Decimal
        Public Exposure As Decimal
        Public Gain As Decimal
        Public Loss As Decimal
        Public NetValue As Decimal
        Public GrossValue As Decimal
        Public Balance As Decimal
        Public IsClosed As Boolean
        Public Tag As String

    End Class

    '获取上一月份的年月帐目，常见结构
    Public NotInheritable Class PreviousPeriod
        Public Year As Integer
        Public Month As Integer
        Public Sub New(ByVal 当年 As Integer)
            If 当年 = CurrentData.CurrentYear Then
                ' January wraps to December of the previous year, so Month stays in 1 to 12 as
                ' long as the current month does.
                If CurrentData.CurrentMonth = 1 Then
                    Year = 当年 - 1
                    Month = 12
                Else
                    Year = 当年
                    Month = CurrentData.CurrentMonth - 1

                End If
            Else
                Year = 当年 - 1
                Month = 12
            End If

        End Sub

    End Class

    '用到了最基本的数据类型，太常见，因此包装成类型
    Public NotInheritable Class DateParts
        Public Year As Integer
        Public Month As Integer
        Public Day As Integer
        Public Sub New(ByVal 年 As Integer, ByVal 月 As Integer, ByVal 日 As Integer)
            Year = 年
            Month = 月
            Day = 日

        End Sub

    End Class

    '当前期第一月的上一月帐目，结构较常见，故定义一个类型
    Public NotInheritable Class YearMonth
        Public Year As Integer
        Public Month As Integer
        Public Sub New(ByVal 当年 As Integer, ByVal 当月 As Integer)
            If 当月 = 1 Then
                Year = 当年 - 1
                Month = 12
            Else
                Year = 当年
                Month = 当月 - 1
            End If

        End Sub

    End Class

    Public NotInheritable Class DisplayOptions
        Public ScaleX As Single
        Public ScaleY As Single
        Public OffsetX As Single
        Public OffsetY As Single
        Public Width As Single
        Public Height As Single
        Public Opacity As Single
        Public Spacing As Single
        ''' <summary>
        ''' The grid is shown and the legend hidden by default. Every numeric option starts at zero,
        ''' so callers must set the sizes and scales.
        ''' </summary>
        Public ShowGrid As Boolean = True
        Public ShowLegend As Boolean = False
        Public Title As String = String.Empty

    End Class

    Public NotInheritable Class ExportRecord
        Public Id As Long
        Public Name As String
        Public Path As String
        Public Format As String
        Public StartDate As Date
        Public EndDate As Date
        Public Author As String
        Public Description As String
        Public IsEnabled As Boolean
        Public Size As Long
        Public Hash As String
        Public Count As Long
        Public IsLocked As Boolean

    End Class

    Partial Public NotInheritable Class ProgramConfig
        Private dataFile As String
        Private dataFolder As String
        Private backupFolder As String
        Public Property UserName As String
        Public Property AccountName As String
        Private periodName As String
        Private recordCount As Long
        Private lastSaved As Date
        Private statusText As String
        Public SourceUrl As String
        Public Property CurrentYear As Integer
        Public Property CurrentMonth As Integer
        Private currentDay As Integer
        Private nextId As Long
        Private lastExport As ExportRecord
        Private lastCount As CountRecord
        Private isLoaded As Boolean
        Public Property IsModified As Boolean
        Public AutoBackup As Boolean
        Public Precision As Integer
        Public Language As String
        Public Theme As String
        Public Culture As String
        Public Region As String
        Public InstallDate As Date
        Public ContactEmail As String
        Public SupportUrl As String
        Public Signature As String
        ''' <summary>
        ''' EntriesByKey and Entries start as Nothing until something assigns them.
        ''' </summary>
        Public EntriesByKey As Dictionary(Of String, HierarchyNode)
        Public Entries As List(Of HierarchyNode)
        Public Verbose As Boolean
        Public Display As DisplayOptions
        Public Threads As Integer
        Public Enabled As Boolean
        Public Tolerance As Decimal
        Public Revision As Integer
        Public Owner As String
        Public Location As String
        Public Environment As String
        Public Endpoint As String
        Public ServiceLabel As String
        Public Channel As String
        Public Edition As String
        Public Platform As String
        Public Build As String

    End Class

    ''' <summary>
    ''' Licence state of the running program. It starts restricted and not activated; only the
    ''' licence checks (WmiEventMonitor) change it.
    ''' </summary>
    Public NotInheritable Class LicenseState
        Public Restricted As Boolean = True
        Public IsActivated As Boolean = False
    End Class

    ''' <summary>
    ''' The open ledger (account set): its file, company, user, periods, code structure and licence
    ''' fields. A new instance stands for no open ledger: the start and current period are this
    ''' month and the code structure is 4-2-2-2 until the ledger's own values are set.
    ''' </summary>
    Partial Public NotInheritable Class ProgramConfig
        Private ReadOnly license As New LicenseState

        Public Sub New()
            CurrentYear = Today.Year
            CurrentMonth = Today.Month
            StartYear = CurrentYear
            StartMonth = CurrentMonth
            currentDay = 31
            lastCount = New CountRecord With {.Year = 4, .Month = 4, .Day = 2, .Hour = 2, .Minute = 2}
            Display = New DisplayOptions
        End Sub

        ''' <summary>Path of the ledger's database file.</summary>
        Public Property Patch As String
            Get
                Return dataFile
            End Get
            Set(value As String)
                dataFile = value
            End Set
        End Property

        Public Function HasOpenLedger() As Boolean
            Return Not String.IsNullOrEmpty(dataFile)
        End Function

        Public Property BaseJhjMutiUser As ExportRecord
            Get
                Return lastExport
            End Get
            Set(value As ExportRecord)
                lastExport = value
            End Set
        End Property

        ''' <summary>The account-code structure (see CountRecord).</summary>
        Public Property SavedCounts As CountRecord
            Get
                Return lastCount
            End Get
            Set(value As CountRecord)
                lastCount = value
            End Set
        End Property

        ''' <summary>Day of the month on which a period is closed (31 closes on the month's last day).</summary>
        Public Property ClosingDay As Integer
            Get
                Return currentDay
            End Get
            Set(value As Integer)
                currentDay = value
            End Set
        End Property

        ''' <summary>Year and month in which the ledger starts.</summary>
        Public Property StartYear As Integer
        Public Property StartMonth As Integer

        ''' <summary>First day of the current period.</summary>
        Public Function GetPeriodStart() As Date
            Return New Date(CurrentYear, CurrentMonth, 1)
        End Function

        ''' <summary>Last day of the current period.</summary>
        Public Function GetPeriodEnd() As Date
            Return GetPeriodStart().AddMonths(1).AddDays(-1)
        End Function

        Public CompanyName As String
        Public Code As String
        Public LedgerAlias As String
        Public UserId As Object
        Public 主账薄密码 As String
        Public CurrentDate As Date
        Public ClosingDate As Date
        Public IsCanUse As Boolean
        Public CanImport As Boolean
        Public IsCreated As Boolean
        Public IsNewUser As Boolean
        Public ServiceDate As Date
        Public GroupedSummary As Hashtable
        Public Mode As Integer
        Public StandardType As Integer
        Public ClosedReference As String
        Public DebitPrefix As String
        Public CodePrefix As String
        Public LedgerAccount As String
        Public CashAccount As String
        Public AccountField As String
        Public BalanceField As String
        Public TaxRateText As String
        Public 科目代码H As String
        Public bkmxsubshow As String = "0"
        Public zituvc As Integer
        Public yinhvc As Integer

        ' Licence fields: filled only from the licence data; nothing here passes a check.
        Public CanUpgrade As Boolean
        Public NumberOfUser As Long
        Public JHJUserCount As Long
        Public LimitationDate As Date
        Public JHJLimitationDate As Date
        Public EntNo As String
        Public LicenseKey As String
        Public ExpiryDate As Date

        Public Function GetLicense() As LicenseState
            Return license
        End Function

    End Class

End Module
