''' <summary>
''' Lets the user choose a year and two month values bounded by the start year and month in
''' AppInfo.CurrentData, then runs two statements built from them through
''' LedgerReports.ExecuteNonQuery and closes. Load seeds limits and values, and the ValueChanged
''' handlers keep the month limits consistent.
''' </summary>
Public NotInheritable Class DateRangeDialog
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        ' The first statement joins end month, start month and year, and the second joins year,
        ' end month and start month; both run in this order before the dialog closes.
        Dim sql As String = "" & CStr(EndMonthPicker.Value) & "" & CStr(StartMonthPicker.Value) & "" & CStr(YearPicker.Value) & ""
        LedgerReports.ExecuteNonQuery(sql)
        sql = "" & CStr(YearPicker.Value) & "" & CStr(EndMonthPicker.Value) & "" & CStr(StartMonthPicker.Value) & ""
        LedgerReports.ExecuteNonQuery(sql)
        Close()
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Close()
    End Sub

    Private Sub DateRangeDialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub DateRangeDialog_Load(sender As Object, e As EventArgs) Handles Me.Load
        YearPicker.Minimum = CDec(AppInfo.CurrentData.StartYear)
        EndMonthPicker.Minimum = CDec(AppInfo.CurrentData.StartMonth)
        StartMonthPicker.Minimum = EndMonthPicker.Minimum
        YearPicker.Value = CDec(AppInfo.CurrentData.StartYear)
        StartMonthPicker.Value = CDec(AppInfo.CurrentData.StartMonth)
        EndMonthPicker.Value = CDec(AppInfo.CurrentData.StartMonth)
        EndMonthPicker.Maximum = StartMonthPicker.Value
    End Sub

    Private Sub YearPicker_ValueChanged(sender As Object, e As EventArgs) Handles YearPicker.ValueChanged
        ' With a start month of 4, the start year gives both month minimums 4 and any other year
        ' gives 1.
        If YearPicker.Value = CDec(AppInfo.CurrentData.StartYear) Then
            StartMonthPicker.Minimum = CDec(AppInfo.CurrentData.StartMonth)
        Else
            StartMonthPicker.Minimum = 1D
        End If
        If YearPicker.Value = CDec(AppInfo.CurrentData.StartYear) Then
            StartMonthPicker.Minimum = CDec(AppInfo.CurrentData.StartMonth)
            EndMonthPicker.Minimum = Math.Max(StartMonthPicker.Minimum, CDec(AppInfo.CurrentData.StartMonth))
        Else
            EndMonthPicker.Minimum = StartMonthPicker.Minimum
        End If
    End Sub

    Private Sub StartMonthPicker_ValueChanged(sender As Object, e As EventArgs) Handles StartMonthPicker.ValueChanged
        ' This keeps the end month from ever being set above the start month.
        EndMonthPicker.Maximum = StartMonthPicker.Value
    End Sub
End Class
