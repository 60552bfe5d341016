''' <summary>
''' Edits and saves the accounting precision settings. Load fills the settings table from the
''' database, and changes to the count controls set a flag. Save then either resets the controls to
''' the stored counts or runs a key remap, writes the selected level and counts into the first row,
''' and pushes the dataset to the database. Last, it publishes the new counts to AppInfo.CurrentData
''' and closes the form.
''' </summary>
Public Class ConfigurationForm
    ''' <summary>
    ''' True once any of the five count controls changes; SaveSettings checks it to decide whether
    ''' to validate or remap before saving.
    ''' </summary>
    Dim ylb_edita As Boolean

#Region "功能函数"

    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

#End Region

    Private Sub Me_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()

    End Sub

    ''' <summary>
    ''' The connection string is set before Fill, because Fill opens that connection to load the
    ''' settings table.
    ''' </summary>
    Private Sub 读取数据_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '设置数据库连接
        connectionAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        '读取数据
        connectionAdapter.Fill(settingsData.GetTable31())
    End Sub

    Private Sub Count_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthCount.ValueChanged, FourthCount.ValueChanged, ThirdCount.ValueChanged, SecondCount.ValueChanged, FirstCount.ValueChanged
        ' BaseCount and LevelSelector are not wired here, so changing only those never sets the
        ' flag.
        ylb_edita = True
    End Sub

    Private Sub SaveSettings()
        Try
            Dim drwORG As DataRow
            Dim i As Int32

            If ylb_edita = True Then
                ' If the check fails, the controls are reset to the stored counts and no remap
                ' runs, but the save below still goes ahead with the restored values.
                If LedgerReports.ExecuteScalar("d1") >= AppInfo.CurrentData.SavedCounts.MinimumValue AndAlso LevelSelector.Value < AppInfo.CurrentData.SavedCounts.Year Then
                    MsgBox("位数太多是没有意义的！最少是位数" & vbCrLf & "已设置为推荐值", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                    LevelSelector.Value = AppInfo.CurrentData.SavedCounts.Year
                    BaseCount.Value = AppInfo.CurrentData.SavedCounts.Month
                    FifthCount.Value = AppInfo.CurrentData.SavedCounts.Day
                    FourthCount.Value = AppInfo.CurrentData.SavedCounts.Hour
                    ThirdCount.Value = AppInfo.CurrentData.SavedCounts.Minute
                    SecondCount.Value = AppInfo.CurrentData.SavedCounts.Second
                    FirstCount.Value = AppInfo.CurrentData.SavedCounts.Sequence
                Else
                    Dim dataSetTool As New DataSetComponent
                    dataSetTool.ApplyConnectionStrings()
                    dataSetTool.RemapKeys(New String() {BaseCount.Value, FifthCount.Value, FourthCount.Value, ThirdCount.Value, SecondCount.Value, FirstCount.Value})
                    dataSetTool.ConnectAccounts()
                End If

            End If

            ' This assumes the table holds at least one row; an empty table throws, and the Catch
            ' shows the message.
            drwORG = settingsData.GetTable31().Rows(0)
            drwORG.Item("lg01") = LevelSelector.Value  '位数
            For i = 1 To Convert.ToInt32(LevelSelector.Value)
                ' The loop finds each control by name on the form, so with level 4 it writes
                ' columns lg01 to lg04 from the controls of the same names.
                drwORG.Item("lg0" & i) = CType(Controls("lg0" & i), System.Windows.Forms.NumericUpDown).Value  '精确度
            Next
            drwORG = Nothing

            ' Validate and EndEdit commit any pending edit in a bound control into the dataset;
            ' without them UpdateAll could miss the last change.
            Validate()
            settingsBindingSource.EndEdit()

            tableAdapter.UpdateAll(settingsData)   '保存数据

            '通知所有程序精确度已更改
            Dim cs_new As New CountRecord
            ' The level goes into Year and the counts from BaseCount to FirstCount go into Month
            ' to Sequence, the fields the check at the top reads back.
            With cs_new
                .Year = Convert.ToInt32(LevelSelector.Value)  '位数
                .Month = Convert.ToInt32(BaseCount.Value)
                .Day = Convert.ToInt32(FifthCount.Value)
                .Hour = Convert.ToInt32(FourthCount.Value)
                .Minute = Convert.ToInt32(ThirdCount.Value)
                .Second = Convert.ToInt32(SecondCount.Value)
                .Sequence = Convert.ToInt32(FirstCount.Value)
            End With
            With AppInfo.CurrentData
                .SavedCounts = cs_new
            End With

            MsgBox("核算精度已更改", MsgBoxStyle.Information, AppInfo.AppTitle)
            Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub

    ''' <summary>
    ''' 操作：核算精度（设置位数）改变时相应地禁用/启用小数点精度设置。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LevelSelector_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevelSelector.ValueChanged
        ' Level 3 disables the three lowest counts, and each higher level enables one more. Values
        ' outside 3 to 6 leave the enabled states as they were.
        Select Case LevelSelector.Value
            Case 3
                ThirdCount.Enabled = False
                SecondCount.Enabled = False
                FirstCount.Enabled = False
            Case 4
                ThirdCount.Enabled = True
                SecondCount.Enabled = False
                FirstCount.Enabled = False
            Case 5
                ThirdCount.Enabled = True
                SecondCount.Enabled = True
                FirstCount.Enabled = False
            Case 6
                ThirdCount.Enabled = True
                SecondCount.Enabled = True
                FirstCount.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' 操作：取消
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub closeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 操作：确定，保存核算精度设置。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub saveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles saveButton.Click
        Dim caption As String = saveButton.Text
        saveButton.Text = "更新中，请稍候"
        saveButton.Enabled = False
        SaveSettings()
        ' A successful save calls Close, and FormClosed disposes the form, so the button is
        ' restored only when the save failed.
        If Not IsDisposed Then
            saveButton.Text = caption
            saveButton.Enabled = True
        End If

    End Sub
End Class
