Option Strict On
Option Explicit On

Imports System.Data.Common
Imports System.Data.OleDb

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class ItemTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
    
    Private _connection As Global.System.Data.OleDb.OleDbConnection
    
    Private _transaction As Global.System.Data.OleDb.OleDbTransaction
    
    Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function EnsureAdapter() As OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As OleDbConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As OleDbConnection)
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
                Me.GetCommands(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As OleDbTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal value As OleDbTransaction)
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
    
    Protected Function GetCommands() As OleDbCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New OleDbDataAdapter()
        Dim tableMapping As DataTableMapping = New DataTableMapping()
        tableMapping.SourceTable = ResourceStrings.GetString(2145779550)
        tableMapping.DataSetTable = ResourceStrings.GetString(2145774290)
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774839), ResourceStrings.GetString(2145774839))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774130), ResourceStrings.GetString(2145774130))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774471), ResourceStrings.GetString(2145774471))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774124), ResourceStrings.GetString(2145774124))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774356), ResourceStrings.GetString(2145774356))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774564), ResourceStrings.GetString(2145774564))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774581), ResourceStrings.GetString(2145774581))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774587), ResourceStrings.GetString(2145774587))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145650583), ResourceStrings.GetString(2145650583))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145650566), ResourceStrings.GetString(2145650566))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145661373), ResourceStrings.GetString(2145661373))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774519), ResourceStrings.GetString(2145774519))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774558), ResourceStrings.GetString(2145774558))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145909445), ResourceStrings.GetString(2145909445))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145774536), ResourceStrings.GetString(2145774536))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145909336), ResourceStrings.GetString(2145909336))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145909657), ResourceStrings.GetString(2145909657))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145759545), ResourceStrings.GetString(2145759545))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145759560), ResourceStrings.GetString(2145759560))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145759591), ResourceStrings.GetString(2145759591))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145661098), ResourceStrings.GetString(2145661098))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145658373), ResourceStrings.GetString(2145658373))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145658616), ResourceStrings.GetString(2145658616))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(2145763001), ResourceStrings.GetString(2145763001))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New OleDbCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.GetString(2145416667)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145469715), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774839), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405509), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774130), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405550), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774130), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405841), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774471), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405880), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774471), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405857), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774124), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405898), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774124), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145418581), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774356), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145418616), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774356), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415907), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774564), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415690), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774564), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415731), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774581), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415717), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774581), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415757), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774587), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415798), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774587), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416089), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650583), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416067), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650583), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416107), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650566), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416157), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650566), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145462892), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661373), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145463189), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661373), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405949), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774519), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405926), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774519), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423924), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774558), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423961), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774558), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423936), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909445), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423978), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909445), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424274), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774536), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424260), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774536), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424300), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909336), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424330), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909336), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424130), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909657), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424176), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909657), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472956), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759545), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472929), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759545), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472968), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759560), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145473021), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759560), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472996), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759591), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472777), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759591), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472816), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661098), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472857), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661098), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405705), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658373), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405744), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658373), DataRowVersion.Original, False, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145445641), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145763001), DataRowVersion.Original, True, Nothing))
        Me._adapter.DeleteCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145445683), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145763001), DataRowVersion.Original, False, Nothing))
        Me._adapter.InsertCommand = New OleDbCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = ResourceStrings.GetString(2145405785)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774130), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774130), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774471), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774471), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774124), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774124), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774356), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774356), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774564), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774564), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774581), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774581), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774587), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774587), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145650583), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650583), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145650566), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650566), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145661373), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661373), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774519), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774519), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774558), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774558), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145909445), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909445), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774536), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774536), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145909336), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909336), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145909657), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909657), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145759545), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759545), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145759560), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759560), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145759591), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759591), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145661098), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661098), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145658373), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658373), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145658616), OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658616), DataRowVersion.Current, False, Nothing))
        Me._adapter.InsertCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145763001), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145763001), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand = New OleDbCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.GetString(2145405036)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774130), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774130), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774471), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774471), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774124), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774124), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774356), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774356), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774564), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774564), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774581), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774581), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774587), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774587), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145650583), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650583), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145650566), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650566), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145661373), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661373), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774519), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774519), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774558), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774558), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145909445), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909445), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774536), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774536), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145909336), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909336), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145909657), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909657), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145759545), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759545), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145759560), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759560), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145759591), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759591), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145661098), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661098), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145658373), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658373), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145658616), OleDbType.LongVarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658616), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145763001), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145763001), DataRowVersion.Current, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145469715), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774839), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405509), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774130), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405550), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774130), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405841), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774471), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405880), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774471), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405857), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774124), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405898), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774124), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145418581), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774356), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145418616), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774356), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415907), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774564), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415690), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774564), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415731), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774581), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415717), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774581), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415757), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774587), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145415798), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774587), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416089), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650583), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416067), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650583), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416107), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650566), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145416157), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145650566), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145462892), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661373), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145463189), OleDbType.SmallInt, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661373), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405949), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774519), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405926), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774519), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423924), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774558), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423961), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774558), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423936), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909445), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145423978), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909445), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424274), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774536), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424260), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774536), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424300), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909336), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424330), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909336), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424130), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909657), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145424176), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145909657), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472956), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759545), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472929), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759545), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472968), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759560), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145473021), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759560), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472996), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759591), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472777), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145759591), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472816), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661098), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145472857), OleDbType.[Date], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145661098), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405705), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658373), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145405744), OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145658373), DataRowVersion.Original, False, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145445641), OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145763001), DataRowVersion.Original, True, Nothing))
        Me._adapter.UpdateCommand.Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145445683), OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145763001), DataRowVersion.Original, False, Nothing))
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New OleDbConnection()
        Me._connection.ConnectionString = My.MySettings.Default.accConnectionString
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New OleDbCommand(1) {}
        Me._commandCollection(0) = New OleDbCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = ResourceStrings.GetString(2145406856)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New OleDbCommand()
        Me._commandCollection(1).Connection = Me.GetConnection()
        Me._commandCollection(1).CommandText = ResourceStrings.GetString(2145406107)
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1).Parameters.Add(New OleDbParameter(ResourceStrings.GetString(2145774356), OleDbType.WChar, 50, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.GetString(2145774356), DataRowVersion.Current, False, Nothing))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Fill29(ByVal dataTable As TempAccDataSet.ProjectDataTable) As Integer
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.EnsureAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function GetData() As TempAccDataSet.ProjectDataTable
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As TempAccDataSet.ProjectDataTable = New TempAccDataSet.ProjectDataTable()
        Me.EnsureAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Function FillByKey(ByVal dataTable As TempAccDataSet.ProjectDataTable, ByVal key As String) As Integer
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(1)
        If (key Is Nothing) Then
            Me.EnsureAdapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.SelectCommand.Parameters(0).Value = key
        End If
        If (Me.GetClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.EnsureAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Function GetDataByKey(ByVal key As String) As TempAccDataSet.ProjectDataTable
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(1)
        If (key Is Nothing) Then
            Me.EnsureAdapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.SelectCommand.Parameters(0).Value = key
        End If
        Dim dataTable As TempAccDataSet.ProjectDataTable = New TempAccDataSet.ProjectDataTable()
        Me.EnsureAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Function UpdateTable(ByVal dataTable As TempAccDataSet.ProjectDataTable) As Integer
        Return Me.EnsureAdapter.Update(dataTable)
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateDataSet(ByVal dataSet As TempAccDataSet) As Integer
        Return Me.EnsureAdapter.Update(dataSet, ResourceStrings.GetString(2145774290))
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As DataRow) As Integer
        Return Me.EnsureAdapter.Update(New DataRow() {dataRow})
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Function UpdateRows(ByVal dataRows() As DataRow) As Integer
        Return Me.EnsureAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Function DeleteRecord(ByVal Original_Id As Integer, ByVal Original_dateValue As Date, ByVal Original_shortValue As Global.System.Nullable(Of Short), ByVal Original_intValue As Global.System.Nullable(Of Integer), ByVal Original_text1 As String, ByVal Original_text2 As String, ByVal Original_text3 As String, ByVal Original_text4 As String, ByVal Original_text5 As String, ByVal Original_text6 As String, ByVal Original_shortValue2 As Global.System.Nullable(Of Short), ByVal Original_text7 As String, ByVal Original_flag1 As Boolean, ByVal Original_flag2 As Boolean, ByVal Original_flag3 As Boolean, ByVal Original_flag4 As Boolean, ByVal Original_flag5 As Boolean, ByVal Original_text8 As String, ByVal Original_text9 As String, ByVal Original_text10 As String, ByVal Original_dateValue2 As Global.System.Nullable(Of Date), ByVal Original_flag6 As Boolean, ByVal Original_text11 As String) As Integer
        Me.EnsureAdapter.DeleteCommand.Parameters(0).Value = Original_Id
        Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = 0
        Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = Original_dateValue
        If (Original_shortValue.HasValue = True) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = Original_shortValue.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_intValue.HasValue = True) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(5).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(6).Value = Original_intValue.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(5).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_text1 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = Original_text1
        End If
        If (Original_text2 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(9).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(9).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(10).Value = Original_text2
        End If
        If (Original_text3 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(11).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(11).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(12).Value = Original_text3
        End If
        If (Original_text4 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(13).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(13).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(14).Value = Original_text4
        End If
        If (Original_text5 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(15).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(15).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(16).Value = Original_text5
        End If
        If (Original_text6 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(17).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(17).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(18).Value = Original_text6
        End If
        If (Original_shortValue2.HasValue = True) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(19).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(20).Value = Original_shortValue2.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(19).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (Original_text7 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(21).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(21).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(22).Value = Original_text7
        End If
        Me.EnsureAdapter.DeleteCommand.Parameters(23).Value = 0
        Me.EnsureAdapter.DeleteCommand.Parameters(24).Value = Original_flag1
        Me.EnsureAdapter.DeleteCommand.Parameters(25).Value = 0
        Me.EnsureAdapter.DeleteCommand.Parameters(26).Value = Original_flag2
        Me.EnsureAdapter.DeleteCommand.Parameters(27).Value = 0
        Me.EnsureAdapter.DeleteCommand.Parameters(28).Value = Original_flag3
        Me.EnsureAdapter.DeleteCommand.Parameters(29).Value = 0
        Me.EnsureAdapter.DeleteCommand.Parameters(30).Value = Original_flag4
        Me.EnsureAdapter.DeleteCommand.Parameters(31).Value = 0
        Me.EnsureAdapter.DeleteCommand.Parameters(32).Value = Original_flag5
        If (Original_text8 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(33).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(33).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(34).Value = Original_text8
        End If
        If (Original_text9 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(35).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(35).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(36).Value = Original_text9
        End If
        If (Original_text10 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(37).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(37).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(38).Value = Original_text10
        End If
        If (Original_dateValue2.HasValue = True) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(39).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(40).Value = Original_dateValue2.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(39).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter.DeleteCommand.Parameters(41).Value = 0
        Me.EnsureAdapter.DeleteCommand.Parameters(42).Value = Original_flag6
        If (Original_text11 Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(43).Value = 1
            Me.EnsureAdapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(43).Value = 0
            Me.EnsureAdapter.DeleteCommand.Parameters(44).Value = Original_text11
        End If
        Dim previousConnectionState As ConnectionState = Me.EnsureAdapter.DeleteCommand.Connection.State
        If ((Me.EnsureAdapter.DeleteCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
            Me.EnsureAdapter.DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.EnsureAdapter.DeleteCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = ConnectionState.Closed) Then
                Me.EnsureAdapter.DeleteCommand.Connection.Close()
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function InsertRecord(ByVal dateValue As Date, ByVal shortValue As Global.System.Nullable(Of Short), ByVal intValue As Global.System.Nullable(Of Integer), ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal shortValue2 As Global.System.Nullable(Of Short), ByVal text7 As String, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByVal flag3 As Boolean, ByVal flag4 As Boolean, ByVal flag5 As Boolean, ByVal text8 As String, ByVal text9 As String, ByVal text10 As String, ByVal dateValue2 As Global.System.Nullable(Of Date), ByVal flag6 As Boolean, ByVal memo As String, ByVal text11 As String) As Integer
        Me.EnsureAdapter.InsertCommand.Parameters(0).Value = dateValue
        If (shortValue.HasValue = True) Then
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = shortValue.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (intValue.HasValue = True) Then
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = intValue.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (text1 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = text1
        End If
        If (text2 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(4).Value = text2
        End If
        If (text3 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(5).Value = text3
        End If
        If (text4 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(6).Value = text4
        End If
        If (text5 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(7).Value = text5
        End If
        If (text6 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(8).Value = text6
        End If
        If (shortValue2.HasValue = True) Then
            Me.EnsureAdapter.InsertCommand.Parameters(9).Value = shortValue2.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (text7 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(10).Value = text7
        End If
        Me.EnsureAdapter.InsertCommand.Parameters(11).Value = flag1
        Me.EnsureAdapter.InsertCommand.Parameters(12).Value = flag2
        Me.EnsureAdapter.InsertCommand.Parameters(13).Value = flag3
        Me.EnsureAdapter.InsertCommand.Parameters(14).Value = flag4
        Me.EnsureAdapter.InsertCommand.Parameters(15).Value = flag5
        If (text8 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(16).Value = text8
        End If
        If (text9 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(17).Value = text9
        End If
        If (text10 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(18).Value = text10
        End If
        If (dateValue2.HasValue = True) Then
            Me.EnsureAdapter.InsertCommand.Parameters(19).Value = dateValue2.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter.InsertCommand.Parameters(20).Value = flag6
        If (memo Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(21).Value = memo
        End If
        If (text11 Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(22).Value = text11
        End If
        Dim previousConnectionState As ConnectionState = Me.EnsureAdapter.InsertCommand.Connection.State
        If ((Me.EnsureAdapter.InsertCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
            Me.EnsureAdapter.InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.EnsureAdapter.InsertCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = ConnectionState.Closed) Then
                Me.EnsureAdapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRecord(ByVal dateValue As Date, ByVal shortValue As Global.System.Nullable(Of Short), ByVal intValue As Global.System.Nullable(Of Integer), ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal shortValue2 As Global.System.Nullable(Of Short), ByVal text7 As String, ByVal flag1 As Boolean, ByVal flag2 As Boolean, ByVal flag3 As Boolean, ByVal flag4 As Boolean, ByVal flag5 As Boolean, ByVal text8 As String, ByVal text9 As String, ByVal text10 As String, ByVal dateValue2 As Global.System.Nullable(Of Date), ByVal flag6 As Boolean, ByVal memo As String, ByVal text11 As String, ByVal Original_Id As Integer, ByVal Original_dateValue As Date, ByVal Original_shortValue As Global.System.Nullable(Of Short), ByVal Original_intValue As Global.System.Nullable(Of Integer), ByVal Original_text1 As String, ByVal Original_text2 As String, ByVal Original_text3 As String, ByVal Original_text4 As String, ByVal Original_text5 As String, ByVal Original_text6 As String, ByVal Original_shortValue2 As Global.System.Nullable(Of Short), ByVal Original_text7 As String, ByVal Original_flag1 As Boolean, ByVal Original_flag2 As Boolean, ByVal Original_flag3 As Boolean, ByVal Original_flag4 As Boolean, ByVal Original_flag5 As Boolean, ByVal Original_text8 As String, ByVal Original_text9 As String, ByVal Original_text10 As String, ByVal Original_dateValue2 As Global.System.Nullable(Of Date), ByVal Original_flag6 As Boolean, ByVal Original_text11 As String) As Integer
        Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = dateValue
        If (shortValue.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = shortValue.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (intValue.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = intValue.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (text1 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = text1
        End If
        If (text2 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = text2
        End If
        If (text3 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = text3
        End If
        If (text4 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = text4
        End If
        If (text5 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = text5
        End If
        If (text6 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = text6
        End If
        If (shortValue2.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = shortValue2.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (text7 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = text7
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = flag1
        Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = flag2
        Me.EnsureAdapter.UpdateCommand.Parameters(13).Value = flag3
        Me.EnsureAdapter.UpdateCommand.Parameters(14).Value = flag4
        Me.EnsureAdapter.UpdateCommand.Parameters(15).Value = flag5
        If (text8 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(16).Value = text8
        End If
        If (text9 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(17).Value = text9
        End If
        If (text10 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(18).Value = text10
        End If
        If (dateValue2.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(19).Value = dateValue2.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(20).Value = flag6
        If (memo Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(21).Value = memo
        End If
        If (text11 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(22).Value = text11
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(23).Value = Original_Id
        Me.EnsureAdapter.UpdateCommand.Parameters(24).Value = 0
        Me.EnsureAdapter.UpdateCommand.Parameters(25).Value = Original_dateValue
        If (Original_shortValue.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(26).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(27).Value = Original_shortValue.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(26).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        End If
        If (Original_intValue.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(28).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(29).Value = Original_intValue.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(28).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        End If
        If (Original_text1 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(30).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(30).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(31).Value = Original_text1
        End If
        If (Original_text2 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(32).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(32).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(33).Value = Original_text2
        End If
        If (Original_text3 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(34).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(34).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(35).Value = Original_text3
        End If
        If (Original_text4 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(36).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(36).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(37).Value = Original_text4
        End If
        If (Original_text5 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(38).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(38).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(39).Value = Original_text5
        End If
        If (Original_text6 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(40).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(40).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(41).Value = Original_text6
        End If
        If (Original_shortValue2.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(42).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(43).Value = Original_shortValue2.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(42).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
        End If
        If (Original_text7 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(44).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(44).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(45).Value = Original_text7
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(46).Value = 0
        Me.EnsureAdapter.UpdateCommand.Parameters(47).Value = Original_flag1
        Me.EnsureAdapter.UpdateCommand.Parameters(48).Value = 0
        Me.EnsureAdapter.UpdateCommand.Parameters(49).Value = Original_flag2
        Me.EnsureAdapter.UpdateCommand.Parameters(50).Value = 0
        Me.EnsureAdapter.UpdateCommand.Parameters(51).Value = Original_flag3
        Me.EnsureAdapter.UpdateCommand.Parameters(52).Value = 0
        Me.EnsureAdapter.UpdateCommand.Parameters(53).Value = Original_flag4
        Me.EnsureAdapter.UpdateCommand.Parameters(54).Value = 0
        Me.EnsureAdapter.UpdateCommand.Parameters(55).Value = Original_flag5
        If (Original_text8 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(56).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(56).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(57).Value = Original_text8
        End If
        If (Original_text9 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(58).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(58).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(59).Value = Original_text9
        End If
        If (Original_text10 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(60).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(60).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(61).Value = Original_text10
        End If
        If (Original_dateValue2.HasValue = True) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(62).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(63).Value = Original_dateValue2.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(62).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(64).Value = 0
        Me.EnsureAdapter.UpdateCommand.Parameters(65).Value = Original_flag6
        If (Original_text11 Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(66).Value = 1
            Me.EnsureAdapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(66).Value = 0
            Me.EnsureAdapter.UpdateCommand.Parameters(67).Value = Original_text11
        End If
        Dim previousConnectionState As ConnectionState = Me.EnsureAdapter.UpdateCommand.Connection.State
        If ((Me.EnsureAdapter.UpdateCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
            Me.EnsureAdapter.UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.EnsureAdapter.UpdateCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = ConnectionState.Closed) Then
                Me.EnsureAdapter.UpdateCommand.Connection.Close()
            End If
        End Try
    End Function
    
    Private Sub OnAdapterRowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs) Handles _adapter.RowUpdated
        If (e.Status = UpdateStatus.ErrorsOccurred) Then
            MessageBox.Show(e.Errors.Message.ToString(), AppInfo.AppTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            TempAccDataSet.FetchIdentityOnInsert(Me.GetTransaction(), e)
        End If
    End Sub
    
    Public Function GetSelectCommand() As OleDbCommand
        Return Me.GetCommands(0)
    End Function
    
    Public Sub SetSelectCommand(ByVal value As OleDbCommand)
        Me.GetCommands(0) = value
    End Sub
    
End Class
