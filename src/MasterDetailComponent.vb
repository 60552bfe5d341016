''' <summary>
''' Loads, copies and saves one master-detail set of accounting records: header rows (table 26) each
''' own line rows (27), and each line owns rows in two child tables (28 and 38). The four
''' BindingSources are chained header → line → detail and line → charge, so each child source shows
''' only the rows under its parent's current row. ConfigureCommands points every adapter at the
''' configured connection, aims their SELECTs at a table named by the caller, and fills the dataset.
''' AddMonthRows appends copies of another source's records for a given month. SaveData checks the
''' data and writes all four tables through HeaderAdapter.
''' </summary>
Public NotInheritable Class MasterDetailComponent
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Owns the BindingSources created with it, so disposing it in Dispose releases them too.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Last key returned by RowPainter.NextNumber in AddMonthRows; within one call only the first
    ''' header row uses it.
    ''' </summary>
    Private newKey As String

    <DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Chaining first runs InitializeComponent, so the component is fully built before it joins
        ' the container; a Nothing container leaves it unregistered.
        MyClass.New()
        If (Not (container) Is Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit Dispose (disposing True); the Finally
            ' still runs base disposal if that throws.
            If (disposing AndAlso (Not (Me.components) Is Nothing)) Then
                Me.components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HeaderAdapter = New TableAdapterManager()
        Me.ItemAdapter = New AccountsTableAdapter9()
        Me.LineAdapter = New AccountsTableAdapter6()
        Me.NoteAdapter = New ItemTableAdapter()
        Me.Dataset = New TempAccDataSet()
        Me.HeaderSource = New BindingSource(Me.components)
        Me.LineSource = New BindingSource(Me.components)
        Me.DetailSource = New BindingSource(Me.components)
        Me.ChargeAdapter = New AccountsTableAdapter4()
        Me.ChargeSource = New BindingSource(Me.components)
        CType(Me.Dataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargeSource, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'HeaderAdapter
        '
        Me.HeaderAdapter.SetUseDataSetBackup(False)
        Me.HeaderAdapter.SetTableAdapter02(Nothing)
        Me.HeaderAdapter.SetTableAdapter01(Nothing)
        Me.HeaderAdapter.SetTableAdapter04(Nothing)
        Me.HeaderAdapter.SetTableAdapter03(Nothing)
        Me.HeaderAdapter.SetTableAdapter06(Nothing)
        Me.HeaderAdapter.SetTableAdapter05(Nothing)
        Me.HeaderAdapter.SetTableAdapter07(Nothing)
        Me.HeaderAdapter.SetTableAdapter08(Nothing)
        Me.HeaderAdapter.SetTableAdapter09(Nothing)
        Me.HeaderAdapter.SetTableAdapter10(Nothing)
        Me.HeaderAdapter.SetTableAdapter11(Nothing)
        Me.HeaderAdapter.SetTableAdapter39(Nothing)
        Me.HeaderAdapter.SetTableAdapter12(Nothing)
        Me.HeaderAdapter.SetTableAdapter13(Nothing)
        Me.HeaderAdapter.SetTableAdapter37(Nothing)
        Me.HeaderAdapter.SetTableAdapter14(Nothing)
        Me.HeaderAdapter.SetTableAdapter15(Nothing)
        Me.HeaderAdapter.SetTableAdapter17(Nothing)
        Me.HeaderAdapter.SetTableAdapter18(Nothing)
        Me.HeaderAdapter.SetTableAdapter19(Nothing)
        Me.HeaderAdapter.SetTableAdapter16(Nothing)
        Me.HeaderAdapter.SetTableAdapter20(Nothing)
        Me.HeaderAdapter.SetTableAdapter36(Nothing)
        Me.HeaderAdapter.SetTableAdapter21(Nothing)
        Me.HeaderAdapter.SetTableAdapter23(Nothing)
        Me.HeaderAdapter.SetTableAdapter24(Nothing)
        Me.HeaderAdapter.SetTableAdapter22(Nothing)
        Me.HeaderAdapter.SetTableAdapter25(Nothing)
        Me.HeaderAdapter.SetTableAdapter38(Me.ChargeAdapter)
        Me.HeaderAdapter.SetTableAdapter28(Me.ItemAdapter)
        Me.HeaderAdapter.SetTableAdapter27(Me.LineAdapter)
        Me.HeaderAdapter.SetTableAdapter29(Nothing)
        Me.HeaderAdapter.SetTableAdapter26(Me.NoteAdapter)
        Me.HeaderAdapter.SetTableAdapter30(Nothing)
        Me.HeaderAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.HeaderAdapter.SetTableAdapter31(Nothing)
        Me.HeaderAdapter.SetTableAdapter32(Nothing)
        Me.HeaderAdapter.SetTableAdapter34(Nothing)
        Me.HeaderAdapter.SetTableAdapter35(Nothing)
        Me.HeaderAdapter.SetTableAdapter33(Nothing)
        '
        'ItemAdapter
        '
        Me.ItemAdapter.SetClearBeforeFill(True)
        '
        'LineAdapter
        '
        Me.LineAdapter.SetClearBeforeFill(True)
        '
        'NoteAdapter
        '
        Me.NoteAdapter.SetClearBeforeFill(True)
        '
        'Dataset
        '
        Me.Dataset.DataSetName = "好记账ds"
        Me.Dataset.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        '
        'HeaderSource
        '
        Me.HeaderSource.DataMember = Me.Dataset.GetTable26().TableName
        Me.HeaderSource.DataSource = Me.Dataset
        '
        'LineSource
        '
        Me.LineSource.AllowNew = True
        Me.LineSource.DataSource = Me.HeaderSource
        Me.LineSource.DataMember = ResourceStrings.GetString(2145774275)
        '
        'DetailSource
        '
        Me.DetailSource.AllowNew = True
        Me.DetailSource.DataSource = Me.LineSource
        Me.DetailSource.DataMember = ResourceStrings.GetString(2145774305)
        '
        'ChargeAdapter
        '
        Me.ChargeAdapter.SetClearBeforeFill(True)
        '
        'ChargeSource
        '
        Me.ChargeSource.AllowNew = True
        Me.ChargeSource.DataSource = Me.LineSource
        Me.ChargeSource.DataMember = ResourceStrings.GetString(2145760848)
        CType(Me.Dataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargeSource, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Holds the four adapters in its slots 26, 27, 28 and 38, with every other slot empty;
    ''' UpdateAll writes their tables as inserts, then updates, then deletes.
    ''' </summary>
    Friend WithEvents HeaderAdapter As TableAdapterManager

    Friend WithEvents LineAdapter As AccountsTableAdapter6

    Friend WithEvents NoteAdapter As ItemTableAdapter

    Friend WithEvents Dataset As TempAccDataSet

    ''' <summary>
    ''' HeaderSource lists table 26; LineSource follows it through a named relation, and
    ''' DetailSource and ChargeSource both follow LineSource's current row.
    ''' </summary>
    Friend WithEvents HeaderSource As BindingSource

    Friend WithEvents LineSource As BindingSource

    Friend WithEvents ItemAdapter As AccountsTableAdapter9

    Friend WithEvents DetailSource As BindingSource

    Friend WithEvents ChargeAdapter As AccountsTableAdapter4

    Friend WithEvents ChargeSource As BindingSource

    ''' <summary>
    ''' Defaults apply only to rows created after this call, such as those added by AddMonthRows;
    ''' the 日期 default is fixed as text when the call runs. A missing column name makes Columns(...)
    ''' return Nothing and throws NullReferenceException.
    ''' </summary>
    Public Sub SetColumnDefaults()
        Me.Dataset.GetTable26().Columns("日期").DefaultValue = Now.ToShortDateString()
        Me.Dataset.GetTable26().Columns("精度").DefaultValue = 6

        Me.Dataset.GetTable27().Columns("单据类型").DefaultValue = DefaultValues.EntryType
        Me.Dataset.GetTable27().Columns("核对").DefaultValue = 0

        Me.Dataset.GetTable28().Columns("单号").DefaultValue = String.Empty
        Me.Dataset.GetTable28().Columns("会计科目").DefaultValue = DefaultValues.EntryType
        Me.Dataset.GetTable28().Columns("核对").DefaultValue = 0

        Me.Dataset.GetTable38().Columns("单号").DefaultValue = String.Empty
        Me.Dataset.GetTable38().Columns("会计科目").DefaultValue = DefaultValues.EntryType
        Me.Dataset.GetTable38().Columns("核对").DefaultValue = 0
    End Sub

    ''' <summary>
    ''' Every item in sourceBindingSource.List must be a DataRowView, and its table must carry
    ''' relations with the same names as this dataset's, because children are read through those
    ''' names.
    ''' </summary>
    Public Sub AddMonthRows(ByVal sourceBindingSource As BindingSource, ByVal EffectiveDate As DateTime)
        Dim headerRowView As DataRowView
        Dim rowView As DataRowView
        Dim lineRow As DataRow
        Dim lineRowView As DataRowView
        Dim detailRow As DataRow
        Dim detailRowView As DataRowView
        Dim chargeRow As DataRow
        Dim chargeRowView As DataRowView
        Dim i1 As Integer
        Dim i2 As Integer
        Dim i3 As Integer
        Dim hasKey As Boolean
        Dim PK As String = String.Empty
        ' Each AddNew here also moves Position to the new row (Mono's BindingSource.AddNew leaves it
        ' where it was), so Current is the row just added.
        For Each headerRowView In sourceBindingSource.List
            Me.HeaderSource.Position = Me.HeaderSource.IndexOf(Me.HeaderSource.AddNew())

            '获取当月日期
            Dim Days As Integer = DateTime.DaysInMonth(EffectiveDate.Year, EffectiveDate.Month)
            Dim LastDayOfMonth As New DateTime(EffectiveDate.Year, EffectiveDate.Month, Days)
            rowView = CType(Me.HeaderSource.Current, DataRowView)
            rowView("月份") = EffectiveDate.Month
            rowView("精度") = 6
            rowView("日期") = EffectiveDate.ToShortDateString
            rowView("账户") = DefaultValues.DefaultAccount
            rowView("经手人") = AppInfo.CurrentData.UserName

            '主外键关系
            Me.newKey = RowPainter.NextNumber("PK", Me.Dataset.GetTable26().TableName, DefaultValues.KeyPrefix & EffectiveDate.Year & EffectiveDate.Month.ToString.PadLeft(2, "0"c), DefaultValues.KeyPrefix & EffectiveDate.Year & EffectiveDate.Month.ToString.PadLeft(2, "0"c) & "01")
            ' hasKey starts False on each call, so the first header takes newKey and each later
            ' one is built by GenerateKey from the previous row's key, giving a chain of keys
            ' within one call.
            If hasKey Then
                rowView("PK") = RowPainter.GenerateKey(PK)
            Else
                rowView("PK") = Me.newKey
                hasKey = True
            End If
            ' Kept so the next header row can derive its key from this one.
            PK = CStr(rowView("PK"))
            ' The header is committed before any line row is added under it through LineSource.
            Me.HeaderSource.EndEdit()
            For Each lineRow In headerRowView.Row.GetChildRows(ResourceStrings.GetString(2145774275))

                Me.LineSource.Position = Me.LineSource.IndexOf(Me.LineSource.AddNew())
                lineRowView = CType(Me.LineSource.CurrencyManager.Current, DataRowView)

                ' Values are copied by column index, so the source and target line tables need the
                ' same column order; unique columns keep the new row's own values.
                For i1 = 0 To lineRowView.DataView.Table.Columns.Count - 1
                    If lineRowView.DataView.Table.Columns.Item(i1).Unique = False Then
                        Select Case lineRowView.DataView.Table.Columns.Item(i1).ColumnName
                            ' An empty Case leaves that column as the new row's default.
                            Case 项目明细字段.单号
                            Case Else
                                lineRowView.Item(i1) = lineRow.Item(i1)
                        End Select
                    End If
                Next
                Me.LineSource.EndEdit()

                ' Each copied detail row is added under the line just created, since DetailSource
                ' follows LineSource's current row.
                For Each detailRow In lineRow.GetChildRows(ResourceStrings.GetString(2145774305))

                    Me.DetailSource.Position = Me.DetailSource.IndexOf(Me.DetailSource.AddNew())
                    detailRowView = CType(Me.DetailSource.CurrencyManager.Current, DataRowView)

                    For i2 = 0 To detailRowView.DataView.Table.Columns.Count - 1
                        If detailRowView.DataView.Table.Columns.Item(i2).Unique = False Then
                            Select Case detailRowView.DataView.Table.Columns.Item(i2).ColumnName
                                ' Both 单号 and 摘要 keep the new row's defaults; the charge copy
                                ' below skips the same two columns.
                                Case 客户往来款明细字段.单号, 客户往来款明细字段.摘要
                                Case Else
                                    detailRowView.Item(i2) = detailRow.Item(i2)
                            End Select
                        End If
                    Next
                Next
                ' Commits the last detail row added for this line.
                Me.DetailSource.EndEdit()

                For Each chargeRow In lineRow.GetChildRows(ResourceStrings.GetString(2145760848))

                    Me.ChargeSource.Position = Me.ChargeSource.IndexOf(Me.ChargeSource.AddNew())
                    chargeRowView = CType(Me.ChargeSource.CurrencyManager.Current, DataRowView)

                    For i3 = 0 To chargeRowView.DataView.Table.Columns.Count - 1
                        If chargeRowView.DataView.Table.Columns.Item(i3).Unique = False Then
                            Select Case chargeRowView.DataView.Table.Columns.Item(i3).ColumnName
                                Case 客户往来款明细字段.单号, 客户往来款明细字段.摘要
                                Case Else
                                    chargeRowView.Item(i3) = chargeRow.Item(i3)
                            End Select
                        End If
                    Next
                Next
                Me.ChargeSource.EndEdit()
            Next
        Next
    End Sub

    Public Sub SaveData()
        Try
            ' Pending edits in all four sources are committed so both the summary and UpdateAll
            ' see them.
            Me.HeaderSource.EndEdit()
            Me.LineSource.EndEdit()
            Me.DetailSource.EndEdit()
            Me.ChargeSource.EndEdit()

            Dim strError As String
            Dim htControls As Hashtable = LedgerReports.BuildGroupedSummary(Me.HeaderSource)
            ' A non-empty Comment on the "结算方式编码" entry marks a problem; if the entry is missing,
            ' .Comment throws and the Catch below reports it.
            strError = CType(htControls.Item("结算方式编码"), AppInfo.AmountRecord).Comment

            Dim strhead As String = String.Empty
            Dim strmessage As String

            If (Not String.IsNullOrEmpty(strError)) Then

                strhead = "第{" & CType(htControls.Item("单号"), AppInfo.AmountRecord).Comment & "}单中出现下列问题:" & vbNewLine

                ' The reported count is the hashtable size minus 2, so 5 entries report 3 errors.
                strmessage = "此供应单的结算方式设置不正确,无科目可用." & htControls.Count - 2 & "个错误:" & vbNewLine
                ' Text past 120 characters is cut from the box and replaced by a note.
                If strError.Length > 120 Then
                    MsgBox(strmessage & strError.Substring(0, 120) & vbNewLine & "...信息太长,重复'保存base64'查看.", MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                Else
                    MsgBox(strmessage & strError, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
                End If
            End If
            ' Problems found above only warn; the save still goes ahead whenever any header row
            ' exists, and an empty list writes nothing.
            If Me.HeaderSource.Count <= 0 Then
                MsgBox("还没有供应单存盘,请输入新账单,检查后点击'保存'按钮进行存盘!", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                ' All five connections are reset from settings so UpdateAll writes to the same
                ' database ConfigureCommands read from.
                Me.NoteAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                Me.LineAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                Me.ItemAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                Me.ChargeAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                Me.HeaderAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                Me.HeaderAdapter.UpdateAll(Me.Dataset)
                MsgBox("此供应单有{" & Me.HeaderSource.Count & "}项项目,已保存存入数据库!", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
            ' Grid errors are marked only after the save attempt and its message.
            If Not String.IsNullOrEmpty(strError) Then
                ShowRowErrors(strhead, htControls)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub

    ''' <summary>
    ''' ds is split on ';' and its second field names the table, so an input without a ';' throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Sub ConfigureCommands(ByVal ds As String)

        Me.NoteAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.LineAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.ItemAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.ChargeAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
        Me.HeaderAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString

        Dim strs() As String = ds.Split(CType(";", Char))
        ' Doubling ']' keeps the name valid inside [...], so a]b becomes [a]]b]; the three child
        ' tables are that name plus fixed suffixes.
        Dim tableName As String = strs(1).Replace("]", "]]")
        Dim strHeaderCommandText As String = "SELECT ID, 单号, 日期, 账户, 经手人, 精度, 应收合计, 实收合计, 抵扣, 优惠, 本次欠款, 欠款, 操作员, 最后操作日期, PK, 币别, 汇率, 币别2 FROM [" & tableName & "]"

        Me.NoteAdapter.GetSelectCommand().CommandText = strHeaderCommandText
        Me.LineAdapter.GetSelectCommand().CommandText = "SELECT ID, Header_ID, PK, 日期, 单据类型, 摘要, 科目编码, 科目, 成本中心, 项目, 雇员, 币别, 汇率, 外币金额, 借方金额, 贷方金额, 备注, 核对,业务类型 FROM [" & tableName & "_账单_应开员工报表]"
        Me.ItemAdapter.GetSelectCommand().CommandText = "SELECT ID, Header_ID, PK, 日期, 科目编码, 科目, 摘要, 单号, 单位, 借方金额, 贷方金额, 币别, 汇率, 外币金额, 备注, 核对,业务类型 FROM [" & tableName & "_账单_客户往来款报表]"
        Me.ChargeAdapter.GetSelectCommand().CommandText = "SELECT ID,Header_ID,PK,单位,科目编码,会计科目,摘要,单号,借方金额,贷方金额,日期,币别,汇率,外币金额,备注,核对,业务类型 FROM [" & tableName & "_自由账客户往来款]"

        ' Headers load first, then lines and both child tables; each adapter clears its table
        ' before filling, so a second call replaces rather than appends.
        Me.NoteAdapter.Fill29(Me.Dataset.GetTable26())
        Me.LineAdapter.Fill15(Me.Dataset.GetTable27())
        Me.ItemAdapter.Fill18(Me.Dataset.GetTable28())
        Me.ChargeAdapter.FillTable(Me.Dataset.GetTable38())

    End Sub

    ''' <summary>
    ''' Opens the grid form maximized inside MainForm7 if it is hidden, then labels it and sets each
    ''' row's error from the hashtable entry keyed by that row's PK cell.
    ''' </summary>
    Public Sub ShowRowErrors(ByVal hashHead As String, ByVal connami As Hashtable)
        Dim CurrentRow As DataGridViewRow
        Dim strErrorText As String = "第{" & hashHead & "}客户往来款有错误:" & vbNewLine

        If Not My.Forms.DataGridForm.Visible Then
            LedgerReports.ShowChildForm(My.Forms.DataGridForm, My.Forms.MainForm7, FormWindowState.Maximized)
        End If
        My.Forms.DataGridForm.ErrorTitle = hashHead
        My.Forms.DataGridForm.Text = strErrorText
        My.Forms.DataGridForm.HasErrors = True

        For Each CurrentRow In My.Forms.DataGridForm.GridView.Rows
            ' A row whose PK has no entry makes CType return Nothing, and .Comment then throws;
            ' when called from SaveData, that is caught there.
            CurrentRow.Cells(str.fldController).ErrorText = CType(connami.Item(CurrentRow.Cells("PK").Value), AppInfo.AmountRecord).Comment
        Next
    End Sub

End Class

''' <summary>
''' Plain tree node with public fields; Children is not created here, so it stays Nothing until a
''' caller assigns a list.
''' </summary>
Public NotInheritable Class HierarchyNode
    Public Level As Integer
    Public Code As String
    Public Name As String
    Public Description As String
    Public Reference As String
    Public Children As List(Of HierarchyNode)
End Class
