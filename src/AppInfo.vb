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

    Public NotInheritable Class CountRecord
        Public Identifier As String
        Public Year As Integer
        Public Month As Integer
        Public Day As Integer
        Public Hour As Integer
        Public Minute As Integer
        Public Second As Integer
        Public Sequence As Integer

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
            If 当年 = CurrentData.GetCurrentYear() Then
                ' January wraps to December of the previous year, so Month stays in 1 to 12 as
                ' long as the current month does.
                If CurrentData.GetCurrentMonth() = 1 Then
                    Year = 当年 - 1
                    Month = 12
                Else
                    Year = 当年
                    Month = CurrentData.GetCurrentMonth() - 1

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
        Private userName As String
        Private accountName As String
        Private periodName As String
        Private recordCount As Long
        Private lastSaved As Date
        Private statusText As String
        Public SourceUrl As String
        Private currentYear As Integer
        Private currentMonth As Integer
        Private currentDay As Integer
        Private nextId As Long
        Private lastExport As ExportRecord
        Private lastCount As CountRecord
        Private isLoaded As Boolean
        Private isModified As Boolean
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

End Module
