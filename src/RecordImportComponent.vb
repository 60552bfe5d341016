' Copies one user's account rows and their entries from the tally tables into a new typed dataset
' and saves them through a table adapter manager. ImportRecords first adds a copy of each account
' row from tally through LookupSource and saves. It then queries tally1 for each saved account
' row, ordered by date5, adds each entry through HistorySource, which is chained to LookupSource,
' and saves again. Before each save the connection strings from SettingsHelper are reapplied, and
' any error is shown in a message box instead of being thrown.
Option Strict Off
Option Explicit On

Public Class RecordImportComponent
    Inherits ComponentModel.Component

#Region "新增代码"
    ''' <summary>
    ''' User name that filters both queries; it is set by New(user), or taken from
    ''' AppInfo.CurrentData.UserName when ImportRecords finds it empty or Nothing.
    ''' </summary>
    Private userscase As String
    Public Sub New(ByVal user As String)
        InitializeComponent()
        userscase = user
    End Sub
#End Region

#Region " Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's parameterless constructor, and so InitializeComponent,
        ' before the component is added to the container.
        MyClass.New()

        'Windows.Forms 类撰写设计器支持所必需的
        If Container IsNot Nothing Then
            Container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component 重写了 Dispose()，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets base disposal run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Component 设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Component 设计器所必需的
    '可以使用 Component 设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LookupAdapter = New AccountsTableAdapter
        Me.HistoryAdapter = New AccountsTableAdapter11
        Me.ReportData = New TempAccDataSet
        Me.LookupSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistorySource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecordAdapter = New TableAdapterManager
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistorySource, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'LookupAdapter
        '
        Me.LookupAdapter.SetClearBeforeFill(True)
        '
        'HistoryAdapter
        '
        Me.HistoryAdapter.SetClearBeforeFill(True)
        '
        'ReportData
        '
        Me.ReportData.DataSetName = "TempAccDataSet"
        Me.ReportData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LookupSource
        '
        Me.LookupSource.DataMember = Me.ReportData.GetTable22().TableName
        Me.LookupSource.DataSource = Me.ReportData
        '
        'HistorySource
        '
        Me.HistorySource.DataSource = Me.LookupSource
        Me.HistorySource.DataMember = ResourceStrings.GetString(2145888764)
        '
        'RecordAdapter
        '
        Me.RecordAdapter.SetUseDataSetBackup(False)
        Me.RecordAdapter.SetTableAdapter02(Nothing)
        Me.RecordAdapter.SetTableAdapter01(Nothing)
        Me.RecordAdapter.SetTableAdapter04(Nothing)
        Me.RecordAdapter.SetTableAdapter03(Nothing)
        Me.RecordAdapter.SetTableAdapter06(Nothing)
        Me.RecordAdapter.SetTableAdapter05(Nothing)
        Me.RecordAdapter.SetTableAdapter07(Nothing)
        Me.RecordAdapter.SetTableAdapter08(Nothing)
        Me.RecordAdapter.SetTableAdapter09(Nothing)
        Me.RecordAdapter.SetTableAdapter10(Nothing)
        Me.RecordAdapter.SetTableAdapter11(Nothing)
        Me.RecordAdapter.SetTableAdapter39(Nothing)
        Me.RecordAdapter.SetTableAdapter12(Nothing)
        Me.RecordAdapter.SetTableAdapter13(Nothing)
        Me.RecordAdapter.SetTableAdapter37(Nothing)
        Me.RecordAdapter.SetTableAdapter14(Nothing)
        Me.RecordAdapter.SetTableAdapter15(Nothing)
        Me.RecordAdapter.SetTableAdapter17(Nothing)
        Me.RecordAdapter.SetTableAdapter18(Nothing)
        Me.RecordAdapter.SetTableAdapter19(Nothing)
        Me.RecordAdapter.SetTableAdapter16(Nothing)
        Me.RecordAdapter.SetTableAdapter20(Nothing)
        Me.RecordAdapter.SetTableAdapter36(Nothing)
        Me.RecordAdapter.SetTableAdapter21(Nothing)
        Me.RecordAdapter.SetTableAdapter23(Me.HistoryAdapter)
        Me.RecordAdapter.SetTableAdapter24(Nothing)
        Me.RecordAdapter.SetTableAdapter22(Me.LookupAdapter)
        Me.RecordAdapter.SetTableAdapter25(Nothing)
        Me.RecordAdapter.SetTableAdapter28(Nothing)
        Me.RecordAdapter.SetTableAdapter27(Nothing)
        Me.RecordAdapter.SetTableAdapter29(Nothing)
        Me.RecordAdapter.SetTableAdapter26(Nothing)
        Me.RecordAdapter.SetTableAdapter30(Nothing)
        Me.RecordAdapter.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.RecordAdapter.SetTableAdapter31(Nothing)
        Me.RecordAdapter.SetTableAdapter32(Nothing)
        Me.RecordAdapter.SetTableAdapter34(Nothing)
        Me.RecordAdapter.SetTableAdapter35(Nothing)
        Me.RecordAdapter.SetTableAdapter33(Nothing)
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorySource, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents LookupAdapter As AccountsTableAdapter
    Friend WithEvents HistoryAdapter As AccountsTableAdapter11
    Friend WithEvents ReportData As TempAccDataSet
    Friend WithEvents LookupSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistorySource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Only table adapters 22 and 23 are assigned to RecordAdapter, so UpdateAll saves only those
    ''' two tables, doing inserts before updates before deletes.
    ''' </summary>
    Friend WithEvents RecordAdapter As TableAdapterManager

#End Region
    ''' <summary>
    ''' 按用户选择,将此用户的帐户及其所有帐目复制为新记录并保存
    ''' </summary>
    Public Sub ImportRecords()
        Try
            If String.IsNullOrEmpty(userscase) Then Me.userscase = AppInfo.CurrentData.UserName
            Dim sql_sel_maintot1 As String
            Dim dt_maintot1 As DataTable
            Dim dr_maintot1 As DataRow
            Dim drv_maintot1 As DataRowView
            Dim j As Short = 0

            ' Single quotes in the name are doubled so that it stays inside the SQL string
            ' literal.
            sql_sel_maintot1 = "select * from tally where username=" & "'" & Replace(Me.userscase, "'", "''") & "'"
            dt_maintot1 = LedgerReports.QueryTable(sql_sel_maintot1)

            For Each dr_maintot1 In dt_maintot1.Rows
                ' Each AddNew and EndEdit pair commits one copied account row to ReportData. AddNew also
                ' moves Position to the new row (Mono's BindingSource.AddNew leaves it where it was).
                LookupSource.Position = LookupSource.IndexOf(LookupSource.AddNew())
                drv_maintot1 = LookupSource.Current
                drv_maintot1.Item("user") = dr_maintot1.Item("user")
                drv_maintot1.Item("passwd") = dr_maintot1.Item("passwd")
                LookupSource.EndEdit()
            Next
            LookupAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            HistoryAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            RecordAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
            ' The first save writes only the copied account rows, because no entry rows exist yet.
            RecordAdapter.UpdateAll(ReportData)


            Dim dt_maintot2 As DataTable
            Dim dr_maintot2, dr_maintot3 As DataRow
            Dim drv As DataRowView


            ' j walks dt_maintot1.Rows in step with the rows of table 22. The user value in the
            ' query therefore comes from the source row at the same index, which matches because
            ' each account row was added in source order.
            For Each dr_maintot2 In ReportData.GetTable22().Rows

                ' The user value is appended without quotes, unlike username.
                sql_sel_maintot1 = "select * from tally1 where username=" & "'" & Replace(Me.userscase, "'", "''") & "' and user=" & dt_maintot1.Rows(j).Item("user") & " order by date5"
                dt_maintot2 = LedgerReports.QueryTable(sql_sel_maintot1)
                For Each dr_maintot3 In dt_maintot2.Rows
                    ' HistorySource follows the table-23 relation of LookupSource's current row, so
                    ' new entries attach to whichever account row is current.
                    HistorySource.Position = HistorySource.IndexOf(HistorySource.AddNew())
                    drv = HistorySource.Current
                    ' user comes from the copied account row, not from the source entry.
                    drv.Item("user") = dr_maintot2.Item("user")
                    drv.Item("bzcode") = dr_maintot3.Item("bzcode")
                    drv.Item("amtgr") = dr_maintot3.Item("amtgr")
                    drv.Item("amtgb") = dr_maintot3.Item("amtgb")
                    drv.Item("amtgu") = dr_maintot3.Item("amtgu")
                    drv.Item("amtnb") = dr_maintot3.Item("amtnb")
                    drv.Item("amtsb") = dr_maintot3.Item("amtsb")
                    drv.Item("amtbb") = dr_maintot3.Item("amtbb")
                    drv.Item("amtpb") = dr_maintot3.Item("amtpb")
                    drv.Item("amtmb") = dr_maintot3.Item("amtmb")
                    drv.Item("amtzb") = dr_maintot3.Item("amtzb")
                    drv.Item("amt3b") = dr_maintot3.Item("amt3b")
                    drv.Item("amtjb") = dr_maintot3.Item("amtjb")

                    HistorySource.EndEdit()
                Next
                j += 1S
            Next
            ' With no copied entries the second save is skipped and only a message is
            ' shown.
            If ReportData.GetTable23().Rows.Count < 1 Then
                MsgBox("没有可导入的帐目。", MsgBoxStyle.Information, AppInfo.AppTitle)
            Else
                ' The connection strings are set again before the second save, the same way as
                ' before the first.
                LookupAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                HistoryAdapter.GetConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                RecordAdapter.GetActiveConnection().ConnectionString = SettingsHelper.GetSettings().accConnectionString
                RecordAdapter.UpdateAll(ReportData)
                MsgBox("帐目导入完成。", MsgBoxStyle.Information, AppInfo.AppTitle)
            End If
        Catch ex As Exception
            ' The first UpdateAll is not undone here, so account rows it saved remain even if a
            ' later step fails.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try
    End Sub
End Class
