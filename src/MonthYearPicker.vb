' Provides a composite year-and-period picker where the period is a month (1–12) or a quarter
' (1–4), chosen by the label text given to the constructor. The year range runs from StartYear to
' CurrentYear in AppInfo.CurrentData. In the start year, the lower bound of the period picker is
' raised so that periods before the start month cannot be chosen. A change to either picker raises
' DateChanged, but the year handler first recomputes the period bounds. Text builds and parses the
' value as year, separator, period number and label.
#Region "Namespaces"
Imports System.ComponentModel
#End Region
#Region "Class MonthYearPicker"
''' ==========================================================================
''' <summary>
''' 月份
''' </summary>
''' <remarks></remarks>
''' ==========================================================================
Public NotInheritable Class MonthYearPicker

#Region "Constructor"
    ''' <summary>构造函数</summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' 初始化窗体控件
        InitializeComponent()
    End Sub
    ''' <summary>构造函数</summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal columnName As String)
        ' 初始化窗体控件
        InitializeComponent()
        ' The label doubles as the mode switch: "月" selects month mode and any other text selects
        ' quarter mode, and Year_ValueChanged tests the same text later.
        Me.MonthLabel.Text = columnName
        Me.YearPicker.Minimum = CDec(AppInfo.CurrentData.StartYear)
        Me.YearPicker.Maximum = CDec(AppInfo.CurrentData.CurrentYear)
        If columnName = "月" Then
            MonthPicker.Maximum = 12
            ' Compares CurrentYear with StartYear rather than the picker value; e.g. StartYear
            ' 2020, StartMonth 7 and CurrentYear 2020 allow months 7–12.
            If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear Then
                MonthPicker.Minimum = CDec(AppInfo.CurrentData.StartMonth)
            Else
                MonthPicker.Minimum = 1
            End If
        Else
            ' In quarter mode no minimum is set here; it is only adjusted once YearPicker raises
            ' ValueChanged.
            MonthPicker.Maximum = 4
        End If
    End Sub

#End Region

#Region "Property"
    ''' <summary>
    ''' 日期更新事件委托
    ''' </summary>
    Public Delegate Sub DateChangedHandler(ByVal sender As Object, ByVal e As EventArgs)

    ''' ========================================================================
    ''' <summary>
    ''' 月份更新事件
    ''' </summary>
    ''' <remarks></remarks>
    ''' ========================================================================
    Public Event DateChanged As DateChangedHandler

    ''' <summary>时间</summary>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Always), Bindable(True), Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)> _
    Public Overrides Property Text() As String
        Get
            ' Built from the numeric values, e.g. year 2021, period 3 and label 月 give 2021, the
            ' separator text, 3 and 月 joined together.
            Return YearPicker.Value & YearSeparatorLabel.Text & MonthPicker.Value & MonthLabel.Text
        End Get
        Set(ByVal value As String)
            ' Assumes the year fills the first four characters and the period starts at index 5,
            ' which means a one-character separator; Val reads the leading digits, so a trailing
            ' label such as 月 is ignored.
            YearPicker.Value = CDec(value.Substring(0, 4))
            MonthPicker.Value = CDec(Val(value.Substring(5)))
        End Set
    End Property

#End Region

#Region "Events"
    ''' <summary>
    ''' 年份更新事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Year_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearPicker.ValueChanged
        ' Bounds are recomputed on every year change, so moving into or out of the start year
        ' adjusts the earliest selectable period.
        If MonthLabel.Text = "月" Then
            MonthPicker.Maximum = 12
            If YearPicker.Value = AppInfo.CurrentData.StartYear Then
                MonthPicker.Minimum = AppInfo.CurrentData.StartMonth
            Else
                MonthPicker.Minimum = 1
            End If
            MonthPicker.Maximum = 12
        Else
            If YearPicker.Value = AppInfo.CurrentData.StartYear Then
                ' In quarter mode, the start month is turned into a date in the selected year, and
                ' QuarterHelper maps that date to the quarter used as the minimum.
                Dim DateFinis As DateTime = CDate(YearPicker.Value & ResourceStrings.GetString(2145768153) & AppInfo.CurrentData.StartMonth & ResourceStrings.GetString(2145704542))
                MonthPicker.Minimum = QuarterHelper.GetQuarter(DateFinis)
            Else
                MonthPicker.Minimum = 1
            End If
            MonthPicker.Maximum = 4
        End If
        ' Raised after the bounds are updated, so handlers see the new limits.
        RaiseEvent DateChanged(sender, e)
    End Sub
    ''' <summary>
    ''' 月份更新事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Month_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthPicker.ValueChanged
        ' Month changes only forward the event, because the bounds depend on the year alone.
        RaiseEvent DateChanged(sender, e)
    End Sub

#End Region
End Class
#End Region
