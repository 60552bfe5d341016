Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Module LedgerReports

    ''' <summary>
    ''' 根据数据创建一个可用于显示在单元格的hashtable
    ''' </summary>
    Public Function BuildGroupedSummary(ByVal e As BindingSource) As Hashtable
        Dim lh As Hashtable = LoadAccountRecords()
        Dim t As String = String.Empty
        Dim res As New Hashtable
        Dim c1 As AppInfo.AmountRecord = Nothing
        Dim ht As New SortedDictionary(Of String, AppInfo.AmountRecord)
        Dim o As BindingSource = New BindingSource()
        o = e

        For i As Integer = 0 To o.Count - 1
            Dim drv As DataRowView = o(i)
            Dim rows() As DataRow = drv.Row.GetChildRows(ResourceStrings.ect(2145774275))
            c1 = New AppInfo.AmountRecord With {.Label = drv(ResourceStrings.ect(2145761087))}
            Dim s As String = String.Empty
            If rows.Count > 1 Then
                Dim sum As Decimal = rows.Select(Function(dd) As Object
                                                     Return IIf(IsDBNull(dd(ResourceStrings.ect(2145773722))), 0, dd(ResourceStrings.ect(2145773722))) - IIf(IsDBNull(dd(ResourceStrings.ect(2145773748))), 0, dd(ResourceStrings.ect(2145773748)))
                                                 End Function).Sum(Function(x) CDec(x))
                If sum <> 0 Then
                    s = ResourceStrings.ect(2145761067)
                End If
            Else
                s = ResourceStrings.ect(2145761116)
            End If
            Dim sumjine As Decimal = 0
            For j As Integer = 0 To rows.Count - 1
                Dim r As DataRow = rows(j)
                Dim c As AppInfo.AmountRecord = CheckRecord(r, True, lh)
                sumjine += c.Opening
                If Not String.IsNullOrEmpty(c.Comment) Then
                    If String.IsNullOrEmpty(s) Then
                        s &= ResourceStrings.ect(2145761145) & j + 1 & ResourceStrings.ect(2145761142) & c.Comment
                    Else
                        s &= ResourceStrings.ect(2145761125) & j + 1 & ResourceStrings.ect(2145761142) & c.Comment
                    End If
                End If
            Next
            If sumjine <> 0 Then
                If String.IsNullOrEmpty(s) Then
                    s &= ResourceStrings.ect(2145760406)
                Else
                    s &= ResourceStrings.ect(2145760495)
                End If
            End If
            c1.Comment = s
            If Not String.IsNullOrEmpty(c1.Comment) Then
                res.Add(c1.Label, c1)
                ht.Add(c1.Label, c1)
            End If
        Next
        Dim s1 As String = String.Empty
        For Each s As String In ht.Keys
            s1 &= ResourceStrings.ect(2145773768) & s & ResourceStrings.ect(2145760376)
            t &= ResourceStrings.ect(2145760369) & FormatCode(s, True) & ResourceStrings.ect(2145760364) & CType(res(s), AppInfo.AmountRecord).Comment
        Next
        res.Add(ResourceStrings.ect(2145760357), New AppInfo.AmountRecord With {.Label = ResourceStrings.ect(2145760663), .Comment = t})
        If Not String.IsNullOrEmpty(s1) Then
            res.Add(ResourceStrings.ect(2145760653), New AppInfo.AmountRecord With {.Label = ResourceStrings.ect(2145760653), .Comment = s1.Substring(0, s1.Length - 1)})
        End If
        Return res
    End Function

    Public Function UpdateDataSet(ByVal e As DataSet, ByVal t As String) As Long
        Try
            If Not e.HasChanges Then Return 0

            Using c1 As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Using da As New OleDbDataAdapter(t, c1)
                    Dim cb As New OleDbCommandBuilder(da)
                    da.UpdateCommand = cb.GetUpdateCommand
                    da.DeleteCommand = cb.GetDeleteCommand
                    da.InsertCommand = cb.GetInsertCommand
                    Dim res As Integer = da.Update(e.Tables(0))
                    Return res
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' 从datatable创建数据
    ''' </summary>
    Public Function FillTable(ByVal dt As DataTable, ByVal t As String) As DataTable
        Try
            Using connection As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim command As OleDbCommand = connection.CreateCommand
                command.CommandText = t
                Dim adapter As New OleDbDataAdapter(command)
                adapter.Fill(dt)
                Return dt
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return Nothing
        End Try
    End Function

    Public Function QueryTable(ByVal t As String) As DataTable
        Try
            Using connection As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim command As OleDbCommand = connection.CreateCommand
                command.CommandText = t
                Dim adapter As New OleDbDataAdapter(command)
                Dim dt As New DataTable
                adapter.Fill(dt)
                Return dt
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return Nothing
        End Try
    End Function

    Public Function ExecuteNonQuery(ByVal t As String) As Long
        Using connection As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
            Dim command As New OleDbCommand(t, connection)
            command.Connection.Open()
            Dim res = command.ExecuteNonQuery()
            Return res
        End Using
    End Function

    Public Function ExecuteNonQueryWithConnection(ByVal connectionString As String, ByVal t As String) As Long
        Using connection As New OleDbConnection(connectionString)
            Dim command As New OleDbCommand(t, connection)
            command.Connection.Open()
            Dim res = command.ExecuteNonQuery()
            Return res
        End Using
    End Function

    Public Function ExecuteScalar(ByVal t As String) As Object
        Try
            Using connection As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim command As New OleDbCommand(t, connection)
                command.Connection.Open()
                Dim res = command.ExecuteScalar()
                Return res
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' 返回指定的字段
    ''' </summary>
    Public Function GetScalarValue(ByVal coloumnName As String, ByVal tabName As String, ByVal pkValue As String) As Object
        Try
            Using connection As New OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim command As New OleDbCommand
                connection.Open()
                If pkValue = String.Empty Then
                    command.CommandText = ResourceStrings.ect(2145760700) & coloumnName & ResourceStrings.ect(2145760686) & tabName
                Else
                    command.CommandText = ResourceStrings.ect(2145760700) & coloumnName & ResourceStrings.ect(2145760686) & tabName & ResourceStrings.ect(2145760731) & pkValue
                End If
                command.Connection = connection
                Dim val As Object = command.ExecuteScalar
                Return val
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 把编码转成显示用的序号文本，DateConvertToNum为真时在前面加上日期
    ''' </summary>
    Public Function FormatCode(ByVal e As String, ByVal DateConvertToNum As Boolean) As String
        Try
            If String.IsNullOrEmpty(e) Then Return String.Empty
            Dim tm As String = String.Empty, no As String = String.Empty
            tm = e.Substring(1, 4) & ResourceStrings.ect(2145773616) & e.Substring(5, 2) & ResourceStrings.ect(2145760725)
            Select Case e.Substring(0, 1).ToLower
                Case ResourceStrings.ect(2145760704)
                    no = ResourceStrings.ect(2145760760) & Convert.ToInt16(e.Substring(e.Length - 3))
                Case Else
                    no = ResourceStrings.ect(2145760759) & Convert.ToInt16(e.Substring(e.Length - 3))
            End Select
            If DateConvertToNum Then Return tm & no Else Return no
        Catch ex As Exception
            Return ResourceStrings.ect(2145760738)
        End Try
    End Function

    Public Sub SaveValue(ByVal t As String, ByVal z As String, ByVal s As Object)
        Select Case s.GetType
            Case Type.GetType(ResourceStrings.ect(2145760543)), Type.GetType(ResourceStrings.ect(2145760512)), Type.GetType(ResourceStrings.ect(2145760564)), Type.GetType(ResourceStrings.ect(2145760600)), Type.GetType(ResourceStrings.ect(2145760591))
                ExecuteNonQuery(ResourceStrings.ect(2145760626) & t & ResourceStrings.ect(2145760620) & t & ResourceStrings.ect(2145749656) & z & ResourceStrings.ect(2145749648) & s & ResourceStrings.ect(2145763727))
            Case Type.GetType(ResourceStrings.ect(2145749646))
                ExecuteNonQuery(ResourceStrings.ect(2145760626) & t & ResourceStrings.ect(2145760620) & t & ResourceStrings.ect(2145749656) & z & ResourceStrings.ect(2145749680) & s & ResourceStrings.ect(2145749679))
            Case Else
                ExecuteNonQuery(ResourceStrings.ect(2145760626) & t & ResourceStrings.ect(2145760620) & t & ResourceStrings.ect(2145749656) & z & ResourceStrings.ect(2145749668) & s & ResourceStrings.ect(2145768063))
        End Select
    End Sub

    ''' <summary>
    ''' 查询结果写入dataset
    ''' </summary>
    Public Function QueryDataSet(ByVal sql As String, ByVal tName As String) As DataSet
        Try
            Using c As New OleDb.OleDbConnection(SettingsHelper.GetSettings().accConnectionString)
                Dim da As New OleDbDataAdapter(sql, c)
                Dim ds As New DataSet
                ds.Tables.Add(tName)
                da.Fill(ds, tName)
                Return ds
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' 点击标题的时候，冻结指定列
    ''' </summary>
    Public Sub FreezeColumnOnHeaderClick(ByVal dg As DataGridView, ByVal e As MouseEventArgs)
        Dim ht As DataGridView.HitTestInfo = dg.HitTest(e.X, e.Y)
        '如果点中了列头，则冻结该列
        Select Case ht.Type
            Case DataGridViewHitTestType.ColumnHeader
                For Each column As DataGridViewColumn In dg.Columns
                    If column.Index = ht.ColumnIndex Then
                        '冻结此列及左边所有列
                        column.Frozen = True
                    Else
                        column.Frozen = False
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' 粘贴
    ''' </summary>
    Public Sub PasteFromClipboard(ByVal dg As DataGridView)
        Try
            Dim clipboardText As String = Clipboard.GetText
            Dim rowTexts As String() = clipboardText.Replace(vbCrLf, vbLf).Split(Chr(10))
            Dim iCurrentRow As Integer = dg.CurrentCell.RowIndex
            Dim iCurrentColumn As Integer = dg.CurrentCell.ColumnIndex
            For Each row As String In rowTexts
                If row.Length > 0 Then
                    '如果行与实际显示的行数不符，则额外添加行数
                    If iCurrentRow <= dg.RowCount - 2 Then
                    Else
                        '添加行后才能获取到新增加行，不知道为什么效率很低，貌似重新绘制所以慢
                        CType(dg.DataSource, BindingSource).AddNew()
                    End If

                    '将剪贴板中的每行文本分解为标题文本数组
                    Dim rowTextItems As String() = row.Split(Chr(9))
                    '将文本单元格填入表格
                    For iStartColumn As Integer = 0 To rowTextItems.GetLength(0) - 1
                        '列数不够，退出循环
                        If iCurrentColumn + iStartColumn < dg.ColumnCount Then
                            With dg.Item(iCurrentColumn + iStartColumn, iCurrentRow)
                                '如果单元格不是只读
                                If .ReadOnly = False Then
                                    '将剪贴板文本转为指定类型值存入单元格，考虑到视图有可能缩小，粘贴了隐藏列，下面的语句改为赋初始值
                                    '必须去掉逗号，否则某些情况下无法转成单精度
                                    .Value = Convert.ChangeType(rowTextItems(iStartColumn).Replace(ResourceStrings.ect(2145749715), String.Empty).Replace(ResourceStrings.ect(2145749707), String.Empty), .ValueType)
                                    '用背景色标注粘贴过的单元格
                                    .Style.BackColor = Color.Yellow
                                End If
                            End With
                        Else
                            Exit For
                        End If
                    Next
                    CType(dg.DataSource, BindingSource).EndEdit()
                    iCurrentRow += 1
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, AppInfo.AppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' 粘贴，只改写与剪贴板内容不同的单元格
    ''' </summary>
    Public Sub PasteClipboardIfChanged(ByVal dg As DataGridView)
        Dim errCount As Integer = 0
        Try
            Dim txt As String = Clipboard.GetText()
            Dim rows As String() = txt.Replace(vbCrLf, vbLf).Split(Chr(10))
            Dim icurrent As Integer = dg.CurrentCell.RowIndex
            Dim index = dg.CurrentCell.ColumnIndex
            For Each row As String In rows
                If icurrent >= dg.RowCount OrElse row.Length <= 0 Then Exit For
                Dim cells As String() = row.Split(Chr(9))
                For i As Integer = 0 To cells.GetLength(0) - 1
                    If index + i < dg.ColumnCount Then
                        With dg.Item(index + i, icurrent)
                            If Not .ReadOnly Then
                                .Value = IIf(.Value Is Nothing, String.Empty, .Value)
                                If .Value.ToString <> cells(i) Then
                                    .Value = Convert.ChangeType(cells(i), .ValueType)
                                    '用背景色标注粘贴过的单元格
                                    .Style.BackColor = Color.Yellow
                                End If
                            Else
                                errCount += 1
                            End If
                        End With
                    Else
                        Exit For
                    End If
                Next
                dg.EndEdit()
                icurrent += 1
            Next
            If errCount > 0 Then MessageBox.Show(String.Format(ResourceStrings.ect(2145749699), errCount))
        Catch ex As System.FormatException
            MessageBox.Show(ResourceStrings.ect(2145749512))
        End Try
    End Sub

    ''' <summary>
    ''' 求和
    ''' </summary>
    Public Function SumColumn(ByVal dgv As DataGridView, ByVal columnIndex As Integer) As Decimal
        Dim sum As Decimal = 0.0
        For Each item As DataGridViewRow In dgv.Rows
            If IsDBNull(item.Cells(columnIndex).Value) Then
                sum += 0
            Else
                sum += CDec(item.Cells(columnIndex).Value)
            End If
        Next
        Return Math.Round(sum, 2)
    End Function


    Public Function SumColumnByName(ByVal dgv As DataGridView, ByVal fieldName As String) As Decimal
        Dim sum As Decimal = 0.0
        For Each item As DataGridViewRow In dgv.Rows
            If IsDBNull(item.Cells(fieldName).Value) Then
                sum += 0
            Else
                sum += CDec(item.Cells(fieldName).Value)
            End If

        Next
        Return Math.Round(sum, 2)
    End Function


    Public Function SumRowsColumn(ByVal rows() As DataRow, ByVal columnIndex As Integer) As Decimal
        Dim sum As Decimal = 0.0
        For j As Int64 = 0 To rows.Length - 1
            Dim item As DataRow = rows(j)
            If IsDBNull(item(columnIndex)) Then
                sum += 0
            Else
                sum += CDec(item(columnIndex))
            End If
        Next
        Return Math.Round(sum, 2)
    End Function

    Public Function SumRowsColumnByName(ByVal rows() As DataRow, ByVal fieldName As String) As Decimal
        Dim sum As Decimal = 0.0
        For j As Int64 = 0 To rows.Length - 1
            Dim item As DataRow = rows(j)
            If IsDBNull(item(fieldName)) Then
                sum += 0
            Else
                sum += CDec(item(fieldName))
            End If
        Next
        Return Math.Round(sum, 2)
    End Function

End Module
