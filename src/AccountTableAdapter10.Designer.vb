<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class AccountTableAdapter10
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents da收费记录 As Global.System.Data.OleDb.OleDbDataAdapter
    
    Private _收费记录das As Global.System.Data.OleDb.OleDbConnection
    
    Private _收费记录tranx As Global.System.Data.OleDb.OleDbTransaction
    
    Private _收费记录cmds() As Global.System.Data.OleDb.OleDbCommand
    
    Private _收费记录autoClear As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetDataAdapter() As Global.System.Data.OleDb.OleDbDataAdapter
        If (Me.da收费记录 Is Nothing) Then
            Me.收费记录DataAdapter()
        End If
        Return Me.da收费记录
    End Function
    
    Friend Function GetConnection() As Global.System.Data.OleDb.OleDbConnection
        If (Me._收费记录das Is Nothing) Then
            Me.收费记录Connection()
        End If
        Return Me._收费记录das
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.OleDb.OleDbConnection)
        Me._收费记录das = value
        If (Not (Me.GetDataAdapter.InsertCommand) Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                CType(Me.GetCommands()(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As Global.System.Data.OleDb.OleDbTransaction
        Return Me._收费记录tranx
    End Function
    
    Friend Sub SetTransaction(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
        Me._收费记录tranx = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands()(i).Transaction = Me._收费记录tranx
            i = (i + 1)
        Loop
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing)) Then
            Me.GetDataAdapter.DeleteCommand.Transaction = Me._收费记录tranx
        End If
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.InsertCommand) Is Nothing)) Then
            Me.GetDataAdapter.InsertCommand.Transaction = Me._收费记录tranx
        End If
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing)) Then
            Me.GetDataAdapter.UpdateCommand.Transaction = Me._收费记录tranx
        End If
    End Sub
    
    Protected Function GetCommands() As Global.System.Data.OleDb.OleDbCommand()
        If (Me._收费记录cmds Is Nothing) Then
            Me.收费记录Command()
        End If
        Return Me._收费记录cmds
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._收费记录autoClear
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._收费记录autoClear = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub 收费记录DataAdapter()
        Me.da收费记录 = New Global.System.Data.OleDb.OleDbDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "收费记录"
        tableMapping.DataSetTable = "收费记录"
        tableMapping.ColumnMappings.Add("编号", "编号")
        tableMapping.ColumnMappings.Add("单号", "单号")
        tableMapping.ColumnMappings.Add("拼音码", "拼音码")
        tableMapping.ColumnMappings.Add("品名", "品名")
        tableMapping.ColumnMappings.Add("代码", "代码")
        tableMapping.ColumnMappings.Add("其它", "其它")
        tableMapping.ColumnMappings.Add("日期", "日期")
        tableMapping.ColumnMappings.Add("单位", "单位")
        tableMapping.ColumnMappings.Add("仓库库", "仓库库")
        tableMapping.ColumnMappings.Add("数量", "数量")
        tableMapping.ColumnMappings.Add("单价", "单价")
        tableMapping.ColumnMappings.Add("单文本6", "单文本6")
        tableMapping.ColumnMappings.Add("副数量", "副数量")
        tableMapping.ColumnMappings.Add("副单价", "副单价")
        tableMapping.ColumnMappings.Add("副单文本6", "副单文本6")
        tableMapping.ColumnMappings.Add("相关单号", "相关单号")
        tableMapping.ColumnMappings.Add("业务员", "业务员")
        tableMapping.ColumnMappings.Add("摘要", "摘要")
        tableMapping.ColumnMappings.Add("附注", "附注")
        tableMapping.ColumnMappings.Add("供应商", "供应商")
        tableMapping.ColumnMappings.Add("修改时间", "修改时间")
        Me.da收费记录.TableMappings.Add(tableMapping)
        Me.da收费记录.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me.da收费记录.DeleteCommand.Connection = Me.GetConnection
        Me.da收费记录.DeleteCommand.CommandText = "DELETE FROM [收费记录] WHERE (([编号] = ?) AND ((? = 1 AND [单号] IS NULL) OR ([单号]"& _ 
            " = ?)) AND ((? = 1 AND [拼音码] IS NULL) OR ([拼音码] = ?)) AND ((? = 1 AND [品名] "& _ 
            "IS NULL) OR ([品名] = ?)) AND ((? = 1 AND [代码] IS NULL) OR ([代码] = ?)) AND (("& _ 
            "? = 1 AND [其它] IS NULL) OR ([其它] = ?)) AND ((? = 1 AND [日期] IS NULL) OR ([日"& _ 
            "期] = ?)) AND ((? = 1 AND [单位] IS NULL) OR ([单位] = ?)) AND ((? = 1 AND [仓库库"& _ 
            "] IS NULL) OR ([仓库库] = ?)) AND ((? = 1 AND [数量] IS NULL) OR ([数量] = ?)) AN"& _ 
            "D ((? = 1 AND [单价] IS NULL) OR ([单价] = ?)) AND ((? = 1 AND [单文本6] IS NULL)"& _ 
            " OR ([单文本6] = ?)) AND ((? = 1 AND [副数量] IS NULL) OR ([副数量] = ?)) AND ((?"& _ 
            " = 1 AND [副单价] IS NULL) OR ([副单价] = ?)) AND ((? = 1 AND [副单文本6] IS NULL"& _ 
            ") OR ([副单文本6] = ?)) "& _ 
            "AND ((? = 1 AND [相关单号] IS NULL) OR ([相关单号] = ?)) AND ((? = 1 AND [业务员]"& _ 
            " IS NULL) OR ([业务员] = ?)) AND ((? = 1 AND [摘要] IS NULL) OR ([摘要] = ?)) AND"& _ 
            " ((? = 1 AND [附注] IS NULL) OR ([附注] = ?)) AND ((? = 1 AND [供应商] IS NULL) O"& _ 
            "R ([供应商] = ?)) AND ((? = 1 AND [修改时间] IS NULL) OR ([修改时间] = ?)))"
        Me.da收费记录.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_编号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "编号", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单号", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单号1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单号", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_拼音码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "拼音码", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_拼音码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "拼音码", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_品名", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "品名", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_品名", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "品名", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_代码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代码", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_代码", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代码", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_其它", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "其它", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_其它", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "其它", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_日期", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "日期", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_日期", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "日期", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_单位", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单位", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单位", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单位", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_仓库库", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "仓库库", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_仓库库", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "仓库库", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_数量", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "数量", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "数量", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_单价", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单价", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单价", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_单文本6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单文本6", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单文本6", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单文本6", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_副数量", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副数量", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_副数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副数量", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_副单价", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单价", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_副单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单价", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_副单文本6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单文本6", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_副单文本6", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单文本6", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_相关单号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "相关单号", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_相关单号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "相关单号", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_业务员", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "业务员", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_业务员", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "业务员", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_摘要", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "摘要", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_摘要", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "摘要", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_附注", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "附注", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_附注", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "附注", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_供应商", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "供应商", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_供应商", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "供应商", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_修改时间", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "修改时间", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_修改时间", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "修改时间", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me.da收费记录.InsertCommand.Connection = Me.GetConnection
        Me.da收费记录.InsertCommand.CommandText = "INSERT INTO [收费记录] ([单号], [拼音码], [品名], [代码], [其它], [日期], [单位], [仓"& _ 
            "库库], [数量], [单价], [单文本6], [副数量], [副单价], [副单文本6], [相"& _ 
            "关单号], [业务员], [摘要], [附注], [供应商], [修改时间]) VALUES (?, ?, ?, ?, ?, ?, "& _ 
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.da收费记录.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单号", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("拼音码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "拼音码", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品名", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "品名", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("代码", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代码", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("其它", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "其它", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("日期", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "日期", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单位", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单位", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仓库库", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "仓库库", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "数量", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单价", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单文本6", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单文本6", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("副数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副数量", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("副单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单价", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("副单文本6", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单文本6", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("相关单号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "相关单号", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("业务员", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "业务员", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("摘要", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "摘要", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("附注", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "附注", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("供应商", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "供应商", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("修改时间", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "修改时间", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
        Me.da收费记录.UpdateCommand.Connection = Me.GetConnection
        Me.da收费记录.UpdateCommand.CommandText = "UPDATE [收费记录] SET [单号] = ?, [拼音码] = ?, [品名] = ?, [代码] = ?, [其它] = ?"& _ 
            ", [日期] = ?, [单位] = ?, [仓库库] = ?, [数量] = ?, [单价] = ?, [单文本6] = ?, [副"& _ 
            "数量] = ?, [副单价] = ?, [副单文本6] = ?, [相关单号] = ?, [业务员]"& _ 
            " = ?, [摘要] = ?, [附注] = ?, [供应商] = ?, [修改时间] = ? WHERE (([编号] = ?) AN"& _ 
            "D ((? = 1 AND [单号] IS NULL) OR ([单号] = ?)) AND ((? = 1 AND [拼音码] IS NULL) "& _ 
            "OR ([拼音码] = ?)) AND ((? = 1 AND [品名] IS NULL) OR ([品名] = ?)) AND ((? = 1 A"& _ 
            "ND [代码] IS NULL) OR ([代码] = ?)) AND ((? = 1 AND [其它] IS NULL) OR ([其它] = ?"& _ 
            ")) AND ((? = 1 AND [日期] IS NULL) OR ([日期] = ?)) AND ((? = 1 AND [单位] IS NULL"& _ 
            ") OR ([单位] = ?)) AND ((? = 1 AND [仓库库] IS NULL) OR ([仓库库] = ?)) AND ((? = "& _ 
            "1 AND [数量] IS NULL) OR ([数量] = ?)) AND ((? = 1 AND [单价] IS NULL) OR ([单价]"& _ 
            " = ?)) AND ((? = 1 AND [单文本6] IS NULL) OR ([单文本6] = ?)) AND ((? = 1 AND [副"& _ 
            "数量] IS NULL) OR ([副数量] = ?)) AND ((? = 1 AND [副单价] IS NULL) OR ([副单价] ="& _ 
            " ?)) AND ((? = 1 AND [副单文本6] IS NULL) OR ([副单文本6] = ?)) AND ((? = 1 AND ["& _ 
            "相关单号] IS NULL) OR ([相"& _ 
            "关单号] = ?)) AND ((? = 1 AND [业务员] IS NULL) OR ([业务员] = ?)) AND ((? = 1 AN"& _ 
            "D [摘要] IS NULL) OR ([摘要] = ?)) AND ((? = 1 AND [附注] IS NULL) OR ([附注] = ?)"& _ 
            ") AND ((? = 1 AND [供应商] IS NULL) OR ([供应商] = ?)) AND ((? = 1 AND [修改时间]"& _ 
            " IS NULL) OR ([修改时间] = ?)))"
        Me.da收费记录.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单号", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("拼音码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "拼音码", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("品名", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "品名", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("代码", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代码", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("其它", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "其它", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("日期", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "日期", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单位", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单位", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("仓库库", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "仓库库", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "数量", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单价", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("单文本6", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单文本6", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("副数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副数量", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("副单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单价", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("副单文本6", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单文本6", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("相关单号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "相关单号", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("业务员", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "业务员", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("摘要", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "摘要", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("附注", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "附注", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("供应商", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "供应商", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("修改时间", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "修改时间", Global.System.Data.DataRowVersion.Current, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_编号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "编号", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单号", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单号1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单号", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_拼音码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "拼音码", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_拼音码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "拼音码", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_品名", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "品名", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_品名", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "品名", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_代码", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代码", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_代码", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代码", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_其它", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "其它", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_其它", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "其它", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_日期", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "日期", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_日期", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "日期", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_单位", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单位", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单位", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单位", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_仓库库", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "仓库库", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_仓库库", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "仓库库", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_数量", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "数量", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "数量", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_单价", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单价", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单价", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_单文本6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单文本6", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_单文本6", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "单文本6", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_副数量", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副数量", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_副数量", Global.System.Data.OleDb.OleDbType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副数量", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_副单价", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单价", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_副单价", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单价", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_副单文本6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单文本6", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_副单文本6", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "副单文本6", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_相关单号", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "相关单号", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_相关单号", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "相关单号", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_业务员", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "业务员", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_业务员", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "业务员", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_摘要", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "摘要", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_摘要", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "摘要", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_附注", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "附注", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_附注", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "附注", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_供应商", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "供应商", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_供应商", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "供应商", Global.System.Data.DataRowVersion.Original, false, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IsNull_修改时间", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "修改时间", Global.System.Data.DataRowVersion.Original, true, Nothing))
        Me.da收费记录.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_修改时间", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "修改时间", Global.System.Data.DataRowVersion.Original, false, Nothing))
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub 收费记录Connection()
        Me._收费记录das = New Global.System.Data.OleDb.OleDbConnection()
        Me._收费记录das.ConnectionString = My.MySettings.Default.accConnectionString
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub 收费记录Command()
        Me._收费记录cmds = New Global.System.Data.OleDb.OleDbCommand(0) {}
        Me._收费记录cmds(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._收费记录cmds(0).Connection = Me.GetConnection
        Me._收费记录cmds(0).CommandText = "SELECT 编号, 单号, 拼音码, 品名, ISNULL(代码, '') AS 代码, 其它, ISNULL(日期, CONVERT"& _ 
            "(VARCHAR(19), Getdate(), 120)) AS 日期, 单位, 仓库库, 数量, 单价, 单文本6, 副数量, 副单价"& _ 
            ", 副单文本6, 相关单号, ISNULL(业务员, '') AS 业务员, ISNULL(摘要, '') AS 摘要, ISN"& _ 
            "ULL(附注, '') AS 附注, 供应商, 修改时间 FROM 收费记录"
        Me._收费记录cmds(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overloads Function Fill19(ByVal 收费记录dat As TempAccDataSet.GLVchTemplateDetailDataTable) As Integer
        Me.GetDataAdapter.SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill = true) Then
            收费记录dat.Clear
        End If
        Dim returnValue As Integer = Me.GetDataAdapter.Fill(收费记录dat)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function 获取数据() As TempAccDataSet.GLVchTemplateDetailDataTable
        Me.GetDataAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As TempAccDataSet.GLVchTemplateDetailDataTable = New TempAccDataSet.GLVchTemplateDetailDataTable()
        Me.GetDataAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overloads Function 更新(ByVal dataTable As TempAccDataSet.GLVchTemplateDetailDataTable) As Integer
        Return Me.GetDataAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal dataSet As TempAccDataSet) As Integer
        Return Me.GetDataAdapter.Update(dataSet, "收费记录")
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function Delete(ByVal 原编号 As Integer, ByVal Original_单号 As Global.System.Nullable(Of Integer), ByVal Original_拼音码 As Global.System.Nullable(Of Integer), ByVal Original_品名 As String, ByVal Original_代码 As String, ByVal Original_其它 As Global.System.Nullable(Of Integer), ByVal Original_日期 As String, ByVal Original_单位 As String, ByVal Original_仓库库 As String, ByVal Original_数量 As Global.System.Nullable(Of Double), ByVal Original_单价 As Global.System.Nullable(Of Decimal), ByVal Original_单文本6 As Global.System.Nullable(Of Double), ByVal Original_副数量 As Global.System.Nullable(Of Double), ByVal Original_副单价 As Global.System.Nullable(Of Decimal), ByVal Original_副单文本6 As Global.System.Nullable(Of Decimal), ByVal Original_相关单号 As String, ByVal Original_业务员 As String, ByVal Original_摘要 As String, ByVal Original_附注 As String, ByVal Original_供应商 As String, ByVal Original_修改时间 As Global.System.Nullable(Of Date)) As Integer
        Me.GetDataAdapter.DeleteCommand.Parameters(0).Value = CType(原编号,Integer)
        If (Original_单号.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(2).Value = CType(Original_单号.Value,Integer)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_拼音码.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(4).Value = CType(Original_拼音码.Value,Integer)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_品名 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(6).Value = CType(Original_品名,String)
        End If
        If (Original_代码 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(8).Value = CType(Original_代码,String)
        End If
        If (Original_其它.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(10).Value = CType(Original_其它.Value,Integer)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_日期 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(12).Value = CType(Original_日期,String)
        End If
        If (Original_单位 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(14).Value = CType(Original_单位,String)
        End If
        If (Original_仓库库 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(16).Value = CType(Original_仓库库,String)
        End If
        If (Original_数量.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(18).Value = CType(Original_数量.Value,Double)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (Original_单价.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(20).Value = CType(Original_单价.Value,Decimal)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (Original_单文本6.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(22).Value = CType(Original_单文本6.Value,Double)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (Original_副数量.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(24).Value = CType(Original_副数量.Value,Double)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (Original_副单价.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(26).Value = CType(Original_副单价.Value,Decimal)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (Original_副单文本6.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(28).Value = CType(Original_副单文本6.Value,Decimal)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
        End If
        If (Original_相关单号 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(30).Value = CType(Original_相关单号,String)
        End If
        If (Original_业务员 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(32).Value = CType(Original_业务员,String)
        End If
        If (Original_摘要 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(34).Value = CType(Original_摘要,String)
        End If
        If (Original_附注 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(36).Value = CType(Original_附注,String)
        End If
        If (Original_供应商 Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(38).Value = CType(Original_供应商,String)
        End If
        If (Original_修改时间.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(40).Value = CType(Original_修改时间.Value,Date)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.DeleteCommand.Connection.State
        If ((Me.GetDataAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overloads Function Insert(ByVal 单号 As Global.System.Nullable(Of Integer), ByVal 拼音码 As Global.System.Nullable(Of Integer), ByVal 品名 As String, ByVal 代码 As String, ByVal 其它 As Global.System.Nullable(Of Integer), ByVal 日期 As String, ByVal 单位 As String, ByVal 仓库库 As String, ByVal 数量 As Global.System.Nullable(Of Double), ByVal 单价 As Global.System.Nullable(Of Decimal), ByVal 单文本6 As Global.System.Nullable(Of Double), ByVal 副数量 As Global.System.Nullable(Of Double), ByVal 副单价 As Global.System.Nullable(Of Decimal), ByVal 副单文本6 As Global.System.Nullable(Of Decimal), ByVal 相关单号 As String, ByVal 业务员 As String, ByVal 摘要 As String, ByVal 附注 As String, ByVal 供应商 As String, ByVal 修改时间 As Global.System.Nullable(Of Date)) As Integer
        If (单号.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(0).Value = CType(单号.Value,Integer)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (拼音码.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(1).Value = CType(拼音码.Value,Integer)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (品名 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(2).Value = CType(品名,String)
        End If
        If (代码 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(3).Value = CType(代码,String)
        End If
        If (其它.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(4).Value = CType(其它.Value,Integer)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (日期 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(5).Value = CType(日期,String)
        End If
        If (单位 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(6).Value = CType(单位,String)
        End If
        If (仓库库 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(7).Value = CType(仓库库,String)
        End If
        If (数量.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(8).Value = CType(数量.Value,Double)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (单价.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(9).Value = CType(单价.Value,Decimal)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (单文本6.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(10).Value = CType(单文本6.Value,Double)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (副数量.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(11).Value = CType(副数量.Value,Double)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (副单价.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(12).Value = CType(副单价.Value,Decimal)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (副单文本6.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(13).Value = CType(副单文本6.Value,Decimal)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (相关单号 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(14).Value = CType(相关单号,String)
        End If
        If (业务员 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(15).Value = CType(业务员,String)
        End If
        If (摘要 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(16).Value = CType(摘要,String)
        End If
        If (附注 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(17).Value = CType(附注,String)
        End If
        If (供应商 Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(18).Value = CType(供应商,String)
        End If
        If (修改时间.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(19).Value = CType(修改时间.Value,Date)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.InsertCommand.Connection.State
        If ((Me.GetDataAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overloads Function 更新数据(ByVal 单号 As Global.System.Nullable(Of Integer), ByVal 拼音码 As Global.System.Nullable(Of Integer), ByVal 品名 As String, ByVal 代码 As String, ByVal 其它 As Global.System.Nullable(Of Integer), ByVal 日期 As String, ByVal 单位 As String, ByVal 仓库库 As String, ByVal 数量 As Global.System.Nullable(Of Double), ByVal 单价 As Global.System.Nullable(Of Decimal), ByVal 单文本6 As Global.System.Nullable(Of Double), ByVal 副数量 As Global.System.Nullable(Of Double), ByVal 副单价 As Global.System.Nullable(Of Decimal), ByVal 副单文本6 As Global.System.Nullable(Of Decimal), ByVal 相关单号 As String, ByVal 业务员 As String, ByVal 摘要 As String, ByVal 附注 As String, ByVal 供应商 As String, ByVal 修改时间 As Global.System.Nullable(Of Date), ByVal 原编号 As Integer, ByVal Original_单号 As Global.System.Nullable(Of Integer), ByVal Original_拼音码 As Global.System.Nullable(Of Integer), ByVal Original_品名 As String, ByVal Original_代码 As String, ByVal Original_其它 As Global.System.Nullable(Of Integer), ByVal Original_日期 As String, ByVal Original_单位 As String, ByVal Original_仓库库 As String, ByVal Original_数量 As Global.System.Nullable(Of Double), ByVal Original_单价 As Global.System.Nullable(Of Decimal), ByVal Original_单文本6 As Global.System.Nullable(Of Double), ByVal Original_副数量 As Global.System.Nullable(Of Double), ByVal Original_副单价 As Global.System.Nullable(Of Decimal), ByVal Original_副单文本6 As Global.System.Nullable(Of Decimal), ByVal Original_相关单号 As String, ByVal Original_业务员 As String, ByVal Original_摘要 As String, ByVal Original_附注 As String, ByVal Original_供应商 As String, ByVal Original_修改时间 As Global.System.Nullable(Of Date)) As Integer
        If (单号.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(0).Value = CType(单号.Value,Integer)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (拼音码.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(1).Value = CType(拼音码.Value,Integer)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (品名 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(2).Value = CType(品名,String)
        End If
        If (代码 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(3).Value = CType(代码,String)
        End If
        If (其它.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(4).Value = CType(其它.Value,Integer)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (日期 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = CType(日期,String)
        End If
        If (单位 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(6).Value = CType(单位,String)
        End If
        If (仓库库 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(7).Value = CType(仓库库,String)
        End If
        If (数量.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(8).Value = CType(数量.Value,Double)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (单价.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(9).Value = CType(单价.Value,Decimal)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (单文本6.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(10).Value = CType(单文本6.Value,Double)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (副数量.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(11).Value = CType(副数量.Value,Double)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (副单价.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(12).Value = CType(副单价.Value,Decimal)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (副单文本6.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(13).Value = CType(副单文本6.Value,Decimal)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (相关单号 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(14).Value = CType(相关单号,String)
        End If
        If (业务员 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(15).Value = CType(业务员,String)
        End If
        If (摘要 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(16).Value = CType(摘要,String)
        End If
        If (附注 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(17).Value = CType(附注,String)
        End If
        If (供应商 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(18).Value = CType(供应商,String)
        End If
        If (修改时间.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(19).Value = CType(修改时间.Value,Date)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter.UpdateCommand.Parameters(20).Value = CType(原编号,Integer)
        If (Original_单号.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(22).Value = CType(Original_单号.Value,Integer)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (Original_拼音码.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(24).Value = CType(Original_拼音码.Value,Integer)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (Original_品名 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(26).Value = CType(Original_品名,String)
        End If
        If (Original_代码 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(28).Value = CType(Original_代码,String)
        End If
        If (Original_其它.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(30).Value = CType(Original_其它.Value,Integer)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        End If
        If (Original_日期 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(32).Value = CType(Original_日期,String)
        End If
        If (Original_单位 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(34).Value = CType(Original_单位,String)
        End If
        If (Original_仓库库 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(36).Value = CType(Original_仓库库,String)
        End If
        If (Original_数量.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(38).Value = CType(Original_数量.Value,Double)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
        End If
        If (Original_单价.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(40).Value = CType(Original_单价.Value,Decimal)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (Original_单文本6.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(42).Value = CType(Original_单文本6.Value,Double)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
        End If
        If (Original_副数量.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(44).Value = CType(Original_副数量.Value,Double)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        End If
        If (Original_副单价.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(46).Value = CType(Original_副单价.Value,Decimal)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
        End If
        If (Original_副单文本6.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(48).Value = CType(Original_副单文本6.Value,Decimal)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
        End If
        If (Original_相关单号 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(50).Value = CType(Original_相关单号,String)
        End If
        If (Original_业务员 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(52).Value = CType(Original_业务员,String)
        End If
        If (Original_摘要 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(54).Value = CType(Original_摘要,String)
        End If
        If (Original_附注 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(56).Value = CType(Original_附注,String)
        End If
        If (Original_供应商 Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(58).Value = CType(Original_供应商,String)
        End If
        If (Original_修改时间.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(60).Value = CType(Original_修改时间.Value,Date)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.UpdateCommand.Connection.State
        If ((Me.GetDataAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    Private Sub da收费记录RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles da收费记录.RowUpdated
        If (e.Status = Global.System.Data.UpdateStatus.ErrorsOccurred) Then
            Global.System.Windows.Forms.MessageBox.Show(e.Errors.Message.ToString, AppInfo.AppTitle, Global.System.Windows.Forms.MessageBoxButtons.OK, Global.System.Windows.Forms.MessageBoxIcon.Hand)
        Else
            TempAccDataSet.FetchIdentityOnInsert(Me.GetTransaction, e)
        End If
    End Sub
End Class
