Partial Class BillingComponent
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Windows.Forms 类撰写设计器支持所必需的
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        '组件设计器需要此调用。
        InitializeComponent()

    End Sub

    'Component 重写 Dispose，用以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.components = New System.ComponentModel.Container()
        Me.TableAdapterManager1 = New TableAdapterManager()
        Me.CustomerAdapter = New AccountsTableAdapter9()
        Me.InvoiceAdapter = New AccountsTableAdapter6()
        Me.PaymentAdapter = New ItemTableAdapter()
        Me.BillingDataSet = New TempAccDataSet()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LineItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.BillingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.SetUseDataSetBackup(False)
        Me.TableAdapterManager1.SetTableAdapter02(Nothing)
        Me.TableAdapterManager1.SetTableAdapter01(Nothing)
        Me.TableAdapterManager1.SetTableAdapter04(Nothing)
        Me.TableAdapterManager1.SetTableAdapter03(Nothing)
        Me.TableAdapterManager1.SetTableAdapter06(Nothing)
        Me.TableAdapterManager1.SetTableAdapter05(Nothing)
        Me.TableAdapterManager1.SetTableAdapter07(Nothing)
        Me.TableAdapterManager1.SetTableAdapter08(Nothing)
        Me.TableAdapterManager1.SetTableAdapter09(Nothing)
        Me.TableAdapterManager1.SetTableAdapter10(Nothing)
        Me.TableAdapterManager1.SetTableAdapter11(Nothing)
        Me.TableAdapterManager1.SetTableAdapter39(Nothing)
        Me.TableAdapterManager1.SetTableAdapter12(Nothing)
        Me.TableAdapterManager1.SetTableAdapter13(Nothing)
        Me.TableAdapterManager1.SetTableAdapter37(Nothing)
        Me.TableAdapterManager1.SetTableAdapter14(Nothing)
        Me.TableAdapterManager1.SetTableAdapter15(Nothing)
        Me.TableAdapterManager1.SetTableAdapter17(Nothing)
        Me.TableAdapterManager1.SetTableAdapter18(Nothing)
        Me.TableAdapterManager1.SetTableAdapter19(Nothing)
        Me.TableAdapterManager1.SetTableAdapter16(Nothing)
        Me.TableAdapterManager1.SetTableAdapter20(Nothing)
        Me.TableAdapterManager1.SetTableAdapter36(Nothing)
        Me.TableAdapterManager1.SetTableAdapter21(Nothing)
        Me.TableAdapterManager1.SetTableAdapter23(Nothing)
        Me.TableAdapterManager1.SetTableAdapter24(Nothing)
        Me.TableAdapterManager1.SetTableAdapter22(Nothing)
        Me.TableAdapterManager1.SetTableAdapter25(Nothing)
        Me.TableAdapterManager1.SetTableAdapter28(Me.CustomerAdapter)
        Me.TableAdapterManager1.SetTableAdapter27(Me.InvoiceAdapter)
        Me.TableAdapterManager1.SetTableAdapter29(Nothing)
        Me.TableAdapterManager1.SetTableAdapter26(Me.PaymentAdapter)
        Me.TableAdapterManager1.SetTableAdapter30(Nothing)
        Me.TableAdapterManager1.SetUpdateOrder(TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.TableAdapterManager1.SetTableAdapter31(Nothing)
        Me.TableAdapterManager1.SetTableAdapter32(Nothing)
        Me.TableAdapterManager1.SetTableAdapter34(Nothing)
        Me.TableAdapterManager1.SetTableAdapter35(Nothing)
        Me.TableAdapterManager1.SetTableAdapter33(Nothing)
        '
        'CustomerAdapter
        '
        Me.CustomerAdapter.SetClearBeforeFill(True)
        '
        'InvoiceAdapter
        '
        Me.InvoiceAdapter.SetClearBeforeFill(True)
        '
        'PaymentAdapter
        '
        Me.PaymentAdapter.SetClearBeforeFill(True)
        '
        'BillingDataSet
        '
        Me.BillingDataSet.DataSetName = "ProfitAndLossDataSet"
        Me.BillingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = Me.BillingDataSet.GetTable26().TableName
        Me.InvoiceBindingSource.DataSource = Me.BillingDataSet
        '
        'LineItemBindingSource
        '
        Me.LineItemBindingSource.DataSource = Me.InvoiceBindingSource
        Me.LineItemBindingSource.DataMember = dj.REL_Zb_MX
        '
        'SummaryBindingSource
        '
        Me.SummaryBindingSource.DataSource = Me.LineItemBindingSource
        Me.SummaryBindingSource.DataMember = dj.REL_MX_Qs
        CType(Me.BillingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TableAdapterManager1 As TableAdapterManager
    Friend WithEvents InvoiceAdapter As AccountsTableAdapter6
    Friend WithEvents PaymentAdapter As ItemTableAdapter
    Friend WithEvents BillingDataSet As TempAccDataSet
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LineItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerAdapter As AccountsTableAdapter9
    Friend WithEvents SummaryBindingSource As System.Windows.Forms.BindingSource

End Class
