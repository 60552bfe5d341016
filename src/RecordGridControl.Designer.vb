<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordGridControl
    Inherits System.Windows.Forms.UserControl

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

    ''' <summary> 
    ''' Требуется переменная конструктора.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Фраза As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemDataSet As TempAccDataSet
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemTableAdapter As AccountsTableAdapter10
    Friend WithEvents TableAdapterManager As Global.garlatec.TableAdapterManager
    Friend WithEvents RecordGrid As System.Windows.Forms.DataGridView
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ItemDataSet = New TempAccDataSet()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemTableAdapter = New AccountsTableAdapter10()
        Me.TableAdapterManager = New Global.garlatec.TableAdapterManager()
        Me.RecordGrid = New System.Windows.Forms.DataGridView()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ReferenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Фраза = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ItemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ItemDataSet
        '
        Me.ItemDataSet.DataSetName = "DataSet11"
        Me.ItemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "ДвижПоСчету"
        Me.ItemBindingSource.DataSource = Me.ItemDataSet
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.SetClearBeforeFill(True)
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.SetUseDataSetBackup(False)
        Me.TableAdapterManager.SetTableAdapter02(Nothing)
        Me.TableAdapterManager.SetTableAdapter01(Nothing)
        Me.TableAdapterManager.SetTableAdapter04(Nothing)
        Me.TableAdapterManager.SetTableAdapter03(Nothing)
        Me.TableAdapterManager.SetTableAdapter06(Nothing)
        Me.TableAdapterManager.SetTableAdapter05(Nothing)
        Me.TableAdapterManager.SetTableAdapter07(Nothing)
        Me.TableAdapterManager.SetTableAdapter08(Nothing)
        Me.TableAdapterManager.SetTableAdapter09(Nothing)
        Me.TableAdapterManager.SetTableAdapter10(Me.ItemTableAdapter)
        Me.TableAdapterManager.SetTableAdapter11(Nothing)
        Me.TableAdapterManager.SetTableAdapter39(Nothing)
        Me.TableAdapterManager.SetTableAdapter12(Nothing)
        Me.TableAdapterManager.SetTableAdapter13(Nothing)
        Me.TableAdapterManager.SetTableAdapter14(Nothing)
        Me.TableAdapterManager.SetTableAdapter15(Nothing)
        Me.TableAdapterManager.SetTableAdapter17(Nothing)
        Me.TableAdapterManager.SetTableAdapter18(Nothing)
        Me.TableAdapterManager.SetTableAdapter19(Nothing)
        Me.TableAdapterManager.SetTableAdapter16(Nothing)
        Me.TableAdapterManager.SetTableAdapter20(Nothing)
        Me.TableAdapterManager.SetTableAdapter36(Nothing)
        Me.TableAdapterManager.SetTableAdapter21(Nothing)
        Me.TableAdapterManager.SetTableAdapter23(Nothing)
        Me.TableAdapterManager.SetTableAdapter24(Nothing)
        Me.TableAdapterManager.SetTableAdapter22(Nothing)
        Me.TableAdapterManager.SetTableAdapter25(Nothing)
        Me.TableAdapterManager.SetTableAdapter28(Nothing)
        Me.TableAdapterManager.SetTableAdapter27(Nothing)
        Me.TableAdapterManager.SetTableAdapter29(Nothing)
        Me.TableAdapterManager.SetTableAdapter26(Nothing)
        Me.TableAdapterManager.SetTableAdapter30(Nothing)
        Me.TableAdapterManager.SetUpdateOrder(Global.garlatec.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete)
        Me.TableAdapterManager.SetTableAdapter31(Nothing)
        Me.TableAdapterManager.SetTableAdapter32(Nothing)
        Me.TableAdapterManager.SetTableAdapter34(Nothing)
        Me.TableAdapterManager.SetTableAdapter35(Nothing)
        Me.TableAdapterManager.SetTableAdapter33(Nothing)
        '
        'RecordGrid
        '
        Me.RecordGrid.AllowUserToAddRows = False
        Me.RecordGrid.AutoGenerateColumns = False
        Me.RecordGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecordGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecordGrid.ColumnHeadersVisible = False
        Me.RecordGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameColumn, Me.CheckColumn, Me.ReferenceColumn, Me.StatusColumn})
        Me.RecordGrid.DataSource = Me.ItemBindingSource
        Me.RecordGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordGrid.Location = New System.Drawing.Point(0, 0)
        Me.RecordGrid.Name = "ДГВ_ДвижПоСчету"
        Me.RecordGrid.ReadOnly = True
        Me.RecordGrid.RowHeadersVisible = False
        Me.RecordGrid.RowTemplate.Height = 17
        Me.RecordGrid.Size = New System.Drawing.Size(202, 201)
        Me.RecordGrid.TabIndex = 1
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "КодВалСчёта_Наим"
        Me.NameColumn.HeaderText = "КодВалСчёта_Наим"
        Me.NameColumn.Name = "КодВал_Наим_2"
        Me.NameColumn.ReadOnly = True
        Me.NameColumn.Width = 180
        '
        'CheckColumn
        '
        Me.CheckColumn.DataPropertyName = "Ном_ЛСИД"
        Me.CheckColumn.HeaderText = "Ном_ЛСИД"
        Me.CheckColumn.Name = "Ном_ЛСИД"
        Me.CheckColumn.ReadOnly = True
        Me.CheckColumn.Visible = False
        '
        'ReferenceColumn
        '
        Me.ReferenceColumn.DataPropertyName = "Дата"
        Me.ReferenceColumn.HeaderText = "Дата"
        Me.ReferenceColumn.Name = "Дата2"
        Me.ReferenceColumn.ReadOnly = True
        Me.ReferenceColumn.Visible = False
        '
        'StatusColumn
        '
        Me.StatusColumn.DataPropertyName = "НомерПП"
        Me.StatusColumn.HeaderText = "НомерПП"
        Me.StatusColumn.Name = "ПП"
        Me.StatusColumn.ReadOnly = True
        Me.StatusColumn.Visible = False
        '
        'KeyColumn
        '
        Me.KeyColumn.DataPropertyName = "Key"
        Me.KeyColumn.HeaderText = "Key"
        Me.KeyColumn.Name = "KeyColumn"
        Me.KeyColumn.Visible = False
        Me.KeyColumn.Width = 80
        '
        'Фраза
        '
        Me.Фраза.DataPropertyName = "ФРАЗА"
        Me.Фраза.HeaderText = "Фраза"
        Me.Фраза.Name = "Фраза"
        Me.Фраза.Visible = False
        Me.Фраза.Width = 250
        '
        'RecordGridControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.RecordGrid)
        Me.Name = "РасчЧ"
        Me.Size = New System.Drawing.Size(202, 201)
        CType(Me.ItemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
