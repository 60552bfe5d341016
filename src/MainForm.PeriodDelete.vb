Imports System.Data.OleDb

Partial Public NotInheritable Class MainForm

    ''' <summary>Year and month chosen in YearMonthPickerForm; zikk_del deletes the entries before them.</summary>
    Public Shared ds_nf_up As Long
    Public Shared ds_yf_up As Long

    ''' <summary>
    ''' 删除记账本中所选年月之前的所有帐目: the vouchers dated before ds_nf_up/ds_yf_up and their lines.
    ''' </summary>
    Public Shared Sub zikk_del()
        Dim period As Long = ds_nf_up * 100 + ds_yf_up
        Using connection As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
            connection.Open()
            For Each sql As String In New String() {
                "DELETE FROM [tblVoucherDetail] WHERE [VoucherId] IN (SELECT [No] FROM [tblVoucher] WHERE [Year] * 100 + [Month] < ?)",
                "DELETE FROM [tblVoucher] WHERE [Year] * 100 + [Month] < ?"}
                Using command As New OleDbCommand(sql, connection)
                    command.Parameters.AddWithValue("period", period)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

End Class
