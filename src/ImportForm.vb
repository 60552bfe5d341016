' Imports a month of order data from Excel sheets into the application. The user picks a file with
' an .excel extension, and the settlement date is checked against the starting year-month and
' today. The file name up to ".excel" becomes a prefix for sheet names. Both OLE DB adapters are
' pointed at the file's folder and filled into two dataset tables, which a MasterDetailComponent
' turns into month rows and saves. The tables are then cleared.
Imports System.IO.Path
Imports System.Data.SqlClient
Imports garlatec.My.Resources
Imports System.Text.RegularExpressions.Regex
Imports System.Math
Imports System.Data.OleDb

Public NotInheritable Class ImportForm

    Private Sub 订单明细_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 订单明细.Click
        Try
            Dim 上月 As Date = DatePicker.Value.Date()
            ' Both sides are strings built from the year plus a zero-padded month, so the <
            ' operator compares text: 2024-03 gives "202403", which is less than "202404". This
            ' ordering works because years have four digits.
            If 上月.Year & 上月.Month.ToString().PadLeft(2, "0"c) < (AppInfo.CurrentData.StartYear()) & AppInfo.CurrentData.StartMonth().ToString().PadLeft(2, "0"c) Then Throw New Exception("结算日期不能小于起账年月!")
            ' The current date is reset to Today on every click, before the check below uses it.
            AppInfo.CurrentData.CurrentDate = Today
            If DatePicker.Value > AppInfo.CurrentData.CurrentDate Then Throw New Exception("结算日期不能大于当前日期!")
            If FileIO.FileSystem.FileExists(FilePathBox.Text) = False Then Throw New Exception("没有找到用于排单的中间Access文件!")

            Dim 中间文件目录 As String = GetDirectoryName(FilePathBox.Text)
            Dim 中间文件 As String = GetFileName(FilePathBox.Text)
            ' For "abc.excel" the prefix is "abc". If ".excel" is missing, IndexOf returns -1 and
            ' Substring throws, which the Catch reports as a message.
            Dim 表格后缀 As String = 中间文件.Substring(0, 中间文件.IndexOf(".excel"))

            ' HDR=YES treats the first sheet row as column names. IMEX=1 reads columns with mixed
            ' types as text.
            Dim 连接字符串 As System.Data.OleDb.OleDbConnectionStringBuilder
            连接字符串 = New System.Data.OleDb.OleDbConnectionStringBuilder
            连接字符串.Provider = "Microsoft.ACE.OLEDB.12.0"
            连接字符串.DataSource = 中间文件目录
            连接字符串.Add("Extended Properties", "Excel 12.0 Xml; HDR=YES;IMEX=1")

            ' Both adapters must get the connection string before the Fill calls below, because
            ' they query the same source.
            Me.ItemsAdapter.GetConnection().ConnectionString = 连接字符串.ConnectionString
            Me.DetailsAdapter.GetConnection().ConnectionString = 连接字符串.ConnectionString
            Me.ItemsAdapter.GetSelectCommand().CommandText = "" & 表格后缀 & "" & 表格后缀 & "" & 表格后缀 & "" & 表格后缀 & "" & 表格后缀 & _
                                       "" & 表格后缀 & "" & 表格后缀 & "" & 表格后缀 & "" & 表格后缀 & "" & 表格后缀 & ""
            ' Joins the three prefixed sheets on the 单据号 column, so only rows present in all three
            ' are returned.
            Me.DetailsAdapter.GetSelectCommand().CommandText = "SELECT * FROM [ " & 表格后缀 & "存]" & _
                                       " INNER JOIN [ " & 表格后缀 & "现]" & _
                                       " On(    [ " & 表格后缀 & "现].[单据号]=[ " & 表格后缀 & "存].[单据号])" & _
                                       " INNER JOIN [ " & 表格后缀 & "摘]" & _
                                       " On(    [ " & 表格后缀 & "摘].[单据号]=[ " & 表格后缀 & "存].[单据号])" & _
                                       " ORDER BY [ " & 表格后缀 & "存].[入库日期], [ " & 表格后缀 & "现].[入库日期], [ " & 表格后缀 & "存].[代码], [ " & 表格后缀 & "现].小账"

            Me.ItemsAdapter.Fill29(Me.DataSet.GetTable26())
            Me.DetailsAdapter.Fill15(Me.DataSet.GetTable27())

            ' The component's calls run in a fixed order: column defaults first, then rows for the
            ' picked month from TablesBindingSource, then the save.
            Dim 排单 As New MasterDetailComponent
            排单.SetColumnDefaults()
            排单.AddMonthRows(Me.TablesBindingSource, DatePicker.Value)
            排单.SaveData()
            ' Clearing both tables after the save leaves the next import starting from empty
            ' tables.
            Me.DataSet.GetTable27().Clear()
            Me.DataSet.GetTable26().Clear()
            ' Only a visible main form is flagged, so it can refresh its data.
            If My.Forms.MainForm2.Visible Then My.Forms.MainForm2.NeedsRefresh = True
        Catch sx As Exception
            MsgBox(sx.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            If sx.Message = "结算日期不能大于当前日期!" Then
                If MsgBox("迟误的排单结账可能导致当前库存不正确,你可以:" & vbCrLf & vbCrLf &
                          "1.修改电脑日期; " & vbCrLf & vbCrLf &
                          "2.改正中间文件的最后一笔订单时间.", vbYesNo + vbInformation + vbDefaultButton1, AppInfo.AppTitle) = vbYes Then
                    My.Forms.DateRangeDialog.ShowDialog()
                End If
            End If
        End Try
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Close()
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        Dim 打开文本文件对话框 As OpenFileDialog = New OpenFileDialog
        With 打开文本文件对话框
            .Multiselect = False
            .CheckPathExists = True
            .Filter = "Excel文本文件|*.excel"
            ' FilePathBox changes only when the dialog returns OK. A cancel keeps the previous
            ' path.
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then FilePathBox.Text = .FileName
        End With
    End Sub
End Class
