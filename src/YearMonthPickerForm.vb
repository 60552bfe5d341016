' A dialog that picks a year and month within the ledger's start and current period, then passes
' them to MainForm and calls its zikk_del. Load sets the ranges and the defaults. Changing the
' year adjusts the month minimum, and OK writes both values to MainForm.ds_nf_up and ds_yf_up
' before calling zikk_del.
Option Strict Off
Option Explicit On

Public Class YearMonthPickerForm


    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 按用户选择删除记账本之前的指定年份所有的帐目
    ''' </summary>
    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' The form closes before zikk_del runs, so that call happens after the dialog is gone.
        Me.Close()
        MainForm.ds_nf_up = CLng(YearPicker.Value)
        MainForm.ds_yf_up = CLng(MonthPicker.Value)
        MainForm.zikk_del()


    End Sub


    Private Sub YearMonthPickerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        YearPicker.Minimum = AppInfo.CurrentData.StartYear
        '按最小年月处理
        If AppInfo.CurrentData.CurrentYear = AppInfo.CurrentData.StartYear Then
            MonthPicker.Minimum = AppInfo.CurrentData.StartMonth
        Else
            MonthPicker.Minimum = 1
        End If
        YearPicker.Maximum = AppInfo.CurrentData.CurrentYear
        YearPicker.Value = AppInfo.CurrentData.CurrentYear
        MonthPicker.Value = AppInfo.CurrentData.CurrentMonth

    End Sub

    Private Sub YearPicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearPicker.ValueChanged

        ' For example, with StartMonth 4 the months start at 4 only in the start year and at 1 in
        ' any later year.
        If YearPicker.Value = AppInfo.CurrentData.StartYear Then
            MonthPicker.Minimum = AppInfo.CurrentData.StartMonth
        Else
            MonthPicker.Minimum = 1
        End If
    End Sub
End Class
