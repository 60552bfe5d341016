<System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
    "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class AccountsTableAdapter10
    Inherits System.ComponentModel.Component
    
    Private WithEvents _adapter As System.Data.OleDb.OleDbDataAdapter
    
    Private _connection As System.Data.OleDb.OleDbConnection
    
    Private _transaction As System.Data.OleDb.OleDbTransaction
    
    Private _commandCollection() As System.Data.OleDb.OleDbCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function EnsureAdapter() As System.Data.OleDb.OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As System.Data.OleDb.OleDbConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As System.Data.OleDb.OleDbConnection)
        Me._connection = value
        If (Not (Me.EnsureAdapter.InsertCommand) Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter.DeleteCommand) Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter.UpdateCommand) Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                CType(Me.GetCommands(i),System.Data.OleDb.OleDbCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As System.Data.OleDb.OleDbTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal value As System.Data.OleDb.OleDbTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.EnsureAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter.DeleteCommand) Is Nothing)) Then
            Me.EnsureAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter.InsertCommand) Is Nothing)) Then
            Me.EnsureAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter.UpdateCommand) Is Nothing)) Then
            Me.EnsureAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    Protected Function GetCommands() As System.Data.OleDb.OleDbCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New System.Data.OleDb.OleDbDataAdapter()
        Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "单位"
        tableMapping.DataSetTable = "单位"
        tableMapping.ColumnMappings.Add("ID", "ID")
        tableMapping.ColumnMappings.Add("Description", "Description")
        tableMapping.ColumnMappings.Add("UpperLevelUnit", "UpperLevelUnit")
        tableMapping.ColumnMappings.Add("IsMainUnits", "IsMainUnits")
        tableMapping.ColumnMappings.Add("Ratio", "Ratio")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM `单位` WHERE ((`ID` = ?) AND ((? = 1 AND `Description` IS NULL) OR (`Des"& _ 
            "cription` = ?)) AND ((? = 1 AND `UpperLevelUnit` IS NULL) OR (`UpperLevelUnit` ="& _ 
            " ?)) AND ((? = 1 AND `IsMainUnits` IS NULL) OR (`IsMainUnits` = ?)) AND ((? = 1 "& _ 
            "AND `Ratio` IS NULL) OR (`Ratio` = ?)))"
        Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_Description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_UpperLevelUnit", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UpperLevelUnit", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UpperLevelUnit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UpperLevelUnit", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_IsMainUnits", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IsMainUnits", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IsMainUnits", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IsMainUnits", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_Ratio", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ratio", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ratio", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ratio", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO `单位` (`Description`, `UpperLevelUnit`, `IsMainUnits`, `Ratio`) VALUES "& _ 
            "(?, ?, ?, ?)"
        Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("UpperLevelUnit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UpperLevelUnit", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsMainUnits", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IsMainUnits", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Ratio", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ratio", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE `单位` SET `Description` = ?, `UpperLevelUnit` = ?, `IsMainUnits` = ?, `Ratio` "& _ 
            "= ? WHERE ((`ID` = ?) AND ((? = 1 AND `Description` IS NULL) OR (`Description` = "& _ 
            "?)) AND ((? = 1 AND `UpperLevelUnit` IS NULL) OR (`UpperLevelUnit` = ?)) AND ((?"& _ 
            " = 1 AND `IsMainUnits` IS NULL) OR (`IsMainUnits` = ?)) AND ((? = 1 AND `Ratio` "& _ 
            "IS NULL) OR (`Ratio` = ?)))"
        Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("UpperLevelUnit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UpperLevelUnit", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsMainUnits", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IsMainUnits", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Ratio", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ratio", System.Data.DataRowVersion.Current, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_Description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_UpperLevelUnit", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UpperLevelUnit", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_UpperLevelUnit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "UpperLevelUnit", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_IsMainUnits", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IsMainUnits", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IsMainUnits", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IsMainUnits", System.Data.DataRowVersion.Original, false, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("IsNull_Ratio", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ratio", System.Data.DataRowVersion.Original, true, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ratio", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ratio", System.Data.DataRowVersion.Original, false, Nothing))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = My.MySettings.Default.accConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.OleDb.OleDbCommand(0) {}
        Me._commandCollection(0) = New System.Data.OleDb.OleDbCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT `ID`, `Description`, `UpperLevelUnit`, `IsMainUnits`, `Ratio` FROM `单位` WHE"& _ 
            "RE ((`IsMainUnits` = 1) OR (Description = ""<按个数>""))"
        Me._commandCollection(0).CommandType = System.Data.CommandType.Text
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Fill(ByVal dataTable As TempAccDataSet.CashFlowDataTable) As Integer
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.EnsureAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function GetData() As TempAccDataSet.CashFlowDataTable
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As TempAccDataSet.CashFlowDataTable = New TempAccDataSet.CashFlowDataTable()
        Me.EnsureAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As TempAccDataSet.CashFlowDataTable) As Integer
        Return Me.EnsureAdapter.Update(dataTable)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As TempAccDataSet) As Integer
        Return Me.EnsureAdapter.Update(dataSet, "单位")
    End Function
    
    <System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Function UpdateRow(ByVal dataRow As System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(New System.Data.DataRow() {dataRow})
    End Function
    
    <System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRows(ByVal dataRows() As System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(dataRows)
    End Function
    
    <System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function DeleteRow(ByVal Original_ID As Integer, ByVal Original_Description As String, ByVal Original_UpperLevelUnit As String, ByVal Original_IsMainUnits As Boolean, ByVal Original_Ratio As Global.System.Nullable(Of Decimal)) As Integer
        Me.EnsureAdapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
        If (Original_Description Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = CType(Original_Description,String)
        End If
        If (Original_UpperLevelUnit Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = CType(Original_UpperLevelUnit,String)
        End If
        Me.EnsureAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
        Me.EnsureAdapter.DeleteCommand.Parameters(6).Value = CType(Original_IsMainUnits,Boolean)
        If (Original_Ratio.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = CType(Original_Ratio.Value,Decimal)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureAdapter.DeleteCommand.Connection.State
        If ((Me.EnsureAdapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Insert(ByVal Description As String, ByVal UpperLevelUnit As String, ByVal IsMainUnits As Boolean, ByVal Ratio As Global.System.Nullable(Of Decimal)) As Integer
        If (Description Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(0).Value = CType(Description,String)
        End If
        If (UpperLevelUnit Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = CType(UpperLevelUnit,String)
        End If
        Me.EnsureAdapter.InsertCommand.Parameters(2).Value = CType(IsMainUnits,Boolean)
        If (Ratio.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = CType(Ratio.Value,Decimal)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureAdapter.InsertCommand.Connection.State
        If ((Me.EnsureAdapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRecord(ByVal Description As String, ByVal UpperLevelUnit As String, ByVal IsMainUnits As Boolean, ByVal Ratio As Global.System.Nullable(Of Decimal), ByVal Original_ID As Integer, ByVal Original_Description As String, ByVal Original_UpperLevelUnit As String, ByVal Original_IsMainUnits As Boolean, ByVal Original_Ratio As Global.System.Nullable(Of Decimal)) As Integer
        If (Description Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = CType(Description,String)
        End If
        If (UpperLevelUnit Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = CType(UpperLevelUnit,String)
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = CType(IsMainUnits,Boolean)
        If (Ratio.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = CType(Ratio.Value,Decimal)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = CType(Original_ID,Integer)
        If (Original_Description Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = CType(Original_Description,String)
        End If
        If (Original_UpperLevelUnit Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = CType(Original_UpperLevelUnit,String)
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
        Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = CType(Original_IsMainUnits,Boolean)
        If (Original_Ratio.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = CType(Original_Ratio.Value,Decimal)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureAdapter.UpdateCommand.Connection.State
        If ((Me.EnsureAdapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
End Class
