Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesign"& _ 
    "er, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public NotInheritable Class DataTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
    
    Private _connection As Global.System.Data.OleDb.OleDbConnection
    
    Private _transaction As Global.System.Data.OleDb.OleDbTransaction
    
    Private _commands() As Global.System.Data.OleDb.OleDbCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetDataAdapter() As Global.System.Data.OleDb.OleDbDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.ConfigureAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As Global.System.Data.OleDb.OleDbConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.OleDb.OleDbConnection)
        Me._connection = value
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
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                CType(Me.GetCommands(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As Global.System.Data.OleDb.OleDbTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing)) Then
            Me.GetDataAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.InsertCommand) Is Nothing)) Then
            Me.GetDataAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing)) Then
            Me.GetDataAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    Protected Function GetCommands() As Global.System.Data.OleDb.OleDbCommand()
        If (Me._commands Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commands
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    Private Function GetAdapterBacking() As Global.System.Data.OleDb.OleDbDataAdapter
        Return Me._adapter
    End Function
    
    Private Sub SetAdapterBacking(ByVal value As Global.System.Data.OleDb.OleDbDataAdapter)
        Me._adapter = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.OleDb.OleDbConnection()
        Me._connection.ConnectionString = My.MySettings.Default.accConnectionString
    End Sub
    
    '''<summary>The one select, at index 0, reads the whole table that the DataSet table names.</summary>
    Private Sub InitCommandCollection()
        Me._commands = New Global.System.Data.OleDb.OleDbCommand(0) {}
        Me._commands(0) = New Global.System.Data.OleDb.OleDbCommand()
        Me._commands(0).Connection = Me.GetConnection
        Me._commands(0).CommandText = "SELECT * FROM [" & New TempAccDataSet.USysInformationDataTable().TableName & "]"
        Me._commands(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill(ByVal dataTable As TempAccDataSet.USysInformationDataTable) As Integer
        Me.GetDataAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Return Me.GetDataAdapter.Fill(dataTable)
    End Function
    
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter.Update(dataRows)
    End Function
End Class
