Option Strict Off
Option Explicit On

<Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
 Global.System.ComponentModel.ToolboxItem(True)>  _
Partial Public NotInheritable Class TableAdapterManager
    Inherits Global.System.ComponentModel.Component
    
    Private _updateOrder As UpdateOrderOption
    Private _tableAdapter01 As SettingsTableAdapter
    Private _tableAdapter02 As AccountsTableAdapter7
    Private _tableAdapter03 As LinksTableAdapter
    Private _tableAdapter04 As AccountTableAdapter10
    Private _tableAdapter05 As AccountsTableAdapter14
    Private _tableAdapter06 As AccountsTableAdapter12
    Private _tableAdapter07 As RecordTableAdapter2
    Private _tableAdapter08 As AccountsTableAdapter2
    Private _tableAdapter09 As AccountsTableAdapter5
    Private _tableAdapter10 As AccountsTableAdapter10
    Private _tableAdapter11 As AccountTableAdapter14
    Private _tableAdapter12 As AccountTableAdapter
    Private _tableAdapter13 As AccountsTableAdapter3
    Private _tableAdapter14 As AccountTableAdapter6
    Private _tableAdapter15 As AccountTableAdapter12
    Private _tableAdapter16 As AccountTableAdapter4
    Private _tableAdapter17 As AccountsTableAdapter13
    Private _tableAdapter18 As TableAdapter
    Private _tableAdapter19 As RecordTableAdapter3
    Private _tableAdapter20 As AccountTableAdapter9
    Private _tableAdapter21 As AccountTableAdapter7
    Private _tableAdapter22 As AccountsTableAdapter
    Private _tableAdapter23 As AccountsTableAdapter11
    Private _tableAdapter24 As AccountTableAdapter15
    Private _tableAdapter25 As AccountTableAdapter2
    Private _tableAdapter26 As ItemTableAdapter
    Private _tableAdapter27 As AccountsTableAdapter6
    Private _tableAdapter28 As AccountsTableAdapter9
    Private _tableAdapter29 As AccountTableAdapter13
    Private _tableAdapter30 As RecordTableAdapter
    Private _tableAdapter31 As DataTableAdapter
    Private _tableAdapter32 As PageTableAdapter
    Private _tableAdapter33 As AccountTableAdapter11
    Private _tableAdapter34 As AccountTableAdapter8
    Private _tableAdapter35 As AccountTableAdapter5
    Private _tableAdapter36 As AccountTableAdapter3
    Private _tableAdapter37 As AccountsTableAdapter8
    Private _tableAdapter38 As AccountsTableAdapter4
    Private _tableAdapter39 As RecordsTableAdapter
    Private _tableAdapter40 As RecordTableAdapter4
    Private _tableAdapter41 As AccountsTableAdapter15
    Private _backupDataSetBeforeUpdate As Boolean
    Private _connection As Global.System.Data.IDbConnection
    
    Public Function GetUpdateOrder() As UpdateOrderOption
        Dim result As UpdateOrderOption = Me._updateOrder
        Return result
    End Function
    
    Public Sub SetUpdateOrder(ByVal value As UpdateOrderOption)
        Me._updateOrder = value
    End Sub
    
    Public Function GetTableAdapter01() As SettingsTableAdapter
        Dim result As SettingsTableAdapter = Me._tableAdapter01
        Return result
    End Function
    
    Public Sub SetTableAdapter01(ByVal value As SettingsTableAdapter)
        Me._tableAdapter01 = value
    End Sub
    
    Public Function GetTableAdapter02() As AccountsTableAdapter7
        Dim result As AccountsTableAdapter7 = Me._tableAdapter02
        Return result
    End Function
    
    Public Sub SetTableAdapter02(ByVal value As AccountsTableAdapter7)
        Me._tableAdapter02 = value
    End Sub
    
    Public Function GetTableAdapter03() As LinksTableAdapter
        Dim result As LinksTableAdapter = Me._tableAdapter03
        Return result
    End Function
    
    Public Sub SetTableAdapter03(ByVal value As LinksTableAdapter)
        Me._tableAdapter03 = value
    End Sub
    
    Public Function GetTableAdapter04() As AccountTableAdapter10
        Dim result As AccountTableAdapter10 = Me._tableAdapter04
        Return result
    End Function
    
    Public Sub SetTableAdapter04(ByVal value As AccountTableAdapter10)
        Me._tableAdapter04 = value
    End Sub
    
    Public Function GetTableAdapter05() As AccountsTableAdapter14
        Dim result As AccountsTableAdapter14 = Me._tableAdapter05
        Return result
    End Function
    
    Public Sub SetTableAdapter05(ByVal value As AccountsTableAdapter14)
        Me._tableAdapter05 = value
    End Sub
    
    Public Function GetTableAdapter06() As AccountsTableAdapter12
        Dim result As AccountsTableAdapter12 = Me._tableAdapter06
        Return result
    End Function
    
    Public Sub SetTableAdapter06(ByVal value As AccountsTableAdapter12)
        Me._tableAdapter06 = value
    End Sub
    
    Public Function GetTableAdapter07() As RecordTableAdapter2
        Dim result As RecordTableAdapter2 = Me._tableAdapter07
        Return result
    End Function
    
    Public Sub SetTableAdapter07(ByVal value As RecordTableAdapter2)
        Me._tableAdapter07 = value
    End Sub
    
    Public Function GetTableAdapter08() As AccountsTableAdapter2
        Dim result As AccountsTableAdapter2 = Me._tableAdapter08
        Return result
    End Function
    
    Public Sub SetTableAdapter08(ByVal value As AccountsTableAdapter2)
        Me._tableAdapter08 = value
    End Sub
    
    Public Function GetTableAdapter09() As AccountsTableAdapter5
        Dim result As AccountsTableAdapter5 = Me._tableAdapter09
        Return result
    End Function
    
    Public Sub SetTableAdapter09(ByVal value As AccountsTableAdapter5)
        Me._tableAdapter09 = value
    End Sub
    
    Public Function GetTableAdapter10() As AccountsTableAdapter10
        Dim result As AccountsTableAdapter10 = Me._tableAdapter10
        Return result
    End Function
    
    Public Sub SetTableAdapter10(ByVal value As AccountsTableAdapter10)
        Me._tableAdapter10 = value
    End Sub
    
    Public Function GetTableAdapter11() As AccountTableAdapter14
        Dim result As AccountTableAdapter14 = Me._tableAdapter11
        Return result
    End Function
    
    Public Sub SetTableAdapter11(ByVal value As AccountTableAdapter14)
        Me._tableAdapter11 = value
    End Sub
    
    Public Function GetTableAdapter12() As AccountTableAdapter
        Dim result As AccountTableAdapter = Me._tableAdapter12
        Return result
    End Function
    
    Public Sub SetTableAdapter12(ByVal value As AccountTableAdapter)
        Me._tableAdapter12 = value
    End Sub
    
    Public Function GetTableAdapter13() As AccountsTableAdapter3
        Dim result As AccountsTableAdapter3 = Me._tableAdapter13
        Return result
    End Function
    
    Public Sub SetTableAdapter13(ByVal value As AccountsTableAdapter3)
        Me._tableAdapter13 = value
    End Sub
    
    Public Function GetTableAdapter14() As AccountTableAdapter6
        Dim result As AccountTableAdapter6 = Me._tableAdapter14
        Return result
    End Function
    
    Public Sub SetTableAdapter14(ByVal value As AccountTableAdapter6)
        Me._tableAdapter14 = value
    End Sub
    
    Public Function GetTableAdapter15() As AccountTableAdapter12
        Dim result As AccountTableAdapter12 = Me._tableAdapter15
        Return result
    End Function
    
    Public Sub SetTableAdapter15(ByVal value As AccountTableAdapter12)
        Me._tableAdapter15 = value
    End Sub
    
    Public Function GetTableAdapter16() As AccountTableAdapter4
        Dim result As AccountTableAdapter4 = Me._tableAdapter16
        Return result
    End Function
    
    Public Sub SetTableAdapter16(ByVal value As AccountTableAdapter4)
        Me._tableAdapter16 = value
    End Sub
    
    Public Function GetTableAdapter17() As AccountsTableAdapter13
        Dim result As AccountsTableAdapter13 = Me._tableAdapter17
        Return result
    End Function
    
    Public Sub SetTableAdapter17(ByVal value As AccountsTableAdapter13)
        Me._tableAdapter17 = value
    End Sub
    
    Public Function GetTableAdapter18() As TableAdapter
        Dim result As TableAdapter = Me._tableAdapter18
        Return result
    End Function
    
    Public Sub SetTableAdapter18(ByVal value As TableAdapter)
        Me._tableAdapter18 = value
    End Sub
    
    Public Function GetTableAdapter19() As RecordTableAdapter3
        Dim result As RecordTableAdapter3 = Me._tableAdapter19
        Return result
    End Function
    
    Public Sub SetTableAdapter19(ByVal value As RecordTableAdapter3)
        Me._tableAdapter19 = value
    End Sub
    
    Public Function GetTableAdapter20() As AccountTableAdapter9
        Dim result As AccountTableAdapter9 = Me._tableAdapter20
        Return result
    End Function
    
    Public Sub SetTableAdapter20(ByVal value As AccountTableAdapter9)
        Me._tableAdapter20 = value
    End Sub
    
    Public Function GetTableAdapter21() As AccountTableAdapter7
        Dim result As AccountTableAdapter7 = Me._tableAdapter21
        Return result
    End Function
    
    Public Sub SetTableAdapter21(ByVal value As AccountTableAdapter7)
        Me._tableAdapter21 = value
    End Sub
    
    Public Function GetTableAdapter22() As AccountsTableAdapter
        Dim result As AccountsTableAdapter = Me._tableAdapter22
        Return result
    End Function
    
    Public Sub SetTableAdapter22(ByVal value As AccountsTableAdapter)
        Me._tableAdapter22 = value
    End Sub
    
    Public Function GetTableAdapter23() As AccountsTableAdapter11
        Dim result As AccountsTableAdapter11 = Me._tableAdapter23
        Return result
    End Function
    
    Public Sub SetTableAdapter23(ByVal value As AccountsTableAdapter11)
        Me._tableAdapter23 = value
    End Sub
    
    Public Function GetTableAdapter24() As AccountTableAdapter15
        Dim result As AccountTableAdapter15 = Me._tableAdapter24
        Return result
    End Function
    
    Public Sub SetTableAdapter24(ByVal value As AccountTableAdapter15)
        Me._tableAdapter24 = value
    End Sub
    
    Public Function GetTableAdapter25() As AccountTableAdapter2
        Dim result As AccountTableAdapter2 = Me._tableAdapter25
        Return result
    End Function
    
    Public Sub SetTableAdapter25(ByVal value As AccountTableAdapter2)
        Me._tableAdapter25 = value
    End Sub
    
    Public Function GetTableAdapter26() As ItemTableAdapter
        Dim result As ItemTableAdapter = Me._tableAdapter26
        Return result
    End Function
    
    Public Sub SetTableAdapter26(ByVal value As ItemTableAdapter)
        Me._tableAdapter26 = value
    End Sub
    
    Public Function GetTableAdapter27() As AccountsTableAdapter6
        Dim result As AccountsTableAdapter6 = Me._tableAdapter27
        Return result
    End Function
    
    Public Sub SetTableAdapter27(ByVal value As AccountsTableAdapter6)
        Me._tableAdapter27 = value
    End Sub
    
    Public Function GetTableAdapter28() As AccountsTableAdapter9
        Dim result As AccountsTableAdapter9 = Me._tableAdapter28
        Return result
    End Function
    
    Public Sub SetTableAdapter28(ByVal value As AccountsTableAdapter9)
        Me._tableAdapter28 = value
    End Sub
    
    Public Function GetTableAdapter29() As AccountTableAdapter13
        Dim result As AccountTableAdapter13 = Me._tableAdapter29
        Return result
    End Function
    
    Public Sub SetTableAdapter29(ByVal value As AccountTableAdapter13)
        Me._tableAdapter29 = value
    End Sub
    
    Public Function GetTableAdapter30() As RecordTableAdapter
        Dim result As RecordTableAdapter = Me._tableAdapter30
        Return result
    End Function
    
    Public Sub SetTableAdapter30(ByVal value As RecordTableAdapter)
        Me._tableAdapter30 = value
    End Sub
    
    Public Function GetTableAdapter31() As DataTableAdapter
        Dim result As DataTableAdapter = Me._tableAdapter31
        Return result
    End Function
    
    Public Sub SetTableAdapter31(ByVal value As DataTableAdapter)
        Me._tableAdapter31 = value
    End Sub
    
    Public Function GetTableAdapter32() As PageTableAdapter
        Dim result As PageTableAdapter = Me._tableAdapter32
        Return result
    End Function
    
    Public Sub SetTableAdapter32(ByVal value As PageTableAdapter)
        Me._tableAdapter32 = value
    End Sub
    
    Public Function GetTableAdapter33() As AccountTableAdapter11
        Dim result As AccountTableAdapter11 = Me._tableAdapter33
        Return result
    End Function
    
    Public Sub SetTableAdapter33(ByVal value As AccountTableAdapter11)
        Me._tableAdapter33 = value
    End Sub
    
    Public Function GetTableAdapter34() As AccountTableAdapter8
        Dim result As AccountTableAdapter8 = Me._tableAdapter34
        Return result
    End Function
    
    Public Sub SetTableAdapter34(ByVal value As AccountTableAdapter8)
        Me._tableAdapter34 = value
    End Sub
    
    Public Function GetTableAdapter35() As AccountTableAdapter5
        Dim result As AccountTableAdapter5 = Me._tableAdapter35
        Return result
    End Function
    
    Public Sub SetTableAdapter35(ByVal value As AccountTableAdapter5)
        Me._tableAdapter35 = value
    End Sub
    
    Public Function GetTableAdapter36() As AccountTableAdapter3
        Dim result As AccountTableAdapter3 = Me._tableAdapter36
        Return result
    End Function
    
    Public Sub SetTableAdapter36(ByVal value As AccountTableAdapter3)
        Me._tableAdapter36 = value
    End Sub
    
    Public Function GetTableAdapter37() As AccountsTableAdapter8
        Dim result As AccountsTableAdapter8 = Me._tableAdapter37
        Return result
    End Function
    
    Public Sub SetTableAdapter37(ByVal value As AccountsTableAdapter8)
        Me._tableAdapter37 = value
    End Sub
    
    Public Function GetTableAdapter38() As AccountsTableAdapter4
        Dim result As AccountsTableAdapter4 = Me._tableAdapter38
        Return result
    End Function
    
    Public Sub SetTableAdapter38(ByVal value As AccountsTableAdapter4)
        Me._tableAdapter38 = value
    End Sub
    
    Public Function GetTableAdapter39() As RecordsTableAdapter
        Dim result As RecordsTableAdapter = Me._tableAdapter39
        Return result
    End Function
    
    Public Sub SetTableAdapter39(ByVal value As RecordsTableAdapter)
        Me._tableAdapter39 = value
    End Sub
    
    Public Function GetTableAdapter40() As RecordTableAdapter4
        Dim result As RecordTableAdapter4 = Me._tableAdapter40
        Return result
    End Function
    
    Public Sub SetTableAdapter40(ByVal value As RecordTableAdapter4)
        Me._tableAdapter40 = value
    End Sub
    
    Public Function GetTableAdapter41() As AccountsTableAdapter15
        Dim result As AccountsTableAdapter15 = Me._tableAdapter41
        Return result
    End Function
    
    Public Sub SetTableAdapter41(ByVal value As AccountsTableAdapter15)
        Me._tableAdapter41 = value
    End Sub
    
    Public Function GetUseDataSetBackup() As Boolean
        Dim result As Boolean = Me._backupDataSetBeforeUpdate
        Return result
    End Function
    
    Public Sub SetUseDataSetBackup(ByVal value As Boolean)
        Me._backupDataSetBeforeUpdate = value
    End Sub
    
    Public Function GetActiveConnection() As Global.System.Data.IDbConnection
        If (Not (Me._connection) Is Nothing) Then
            Return Me._connection
        End If
        If ((Not (Me._tableAdapter01) Is Nothing) AndAlso (Not (Me._tableAdapter01.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter01.GetConnection()
        End If
        If ((Not (Me._tableAdapter02) Is Nothing) AndAlso (Not (Me._tableAdapter02.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter02.GetConnection()
        End If
        If ((Not (Me._tableAdapter03) Is Nothing) AndAlso (Not (Me._tableAdapter03.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter03.GetConnection()
        End If
        If ((Not (Me._tableAdapter04) Is Nothing) AndAlso (Not (Me._tableAdapter04.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter04.GetConnection()
        End If
        If ((Not (Me._tableAdapter05) Is Nothing) AndAlso (Not (Me._tableAdapter05.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter05.GetConnection()
        End If
        If ((Not (Me._tableAdapter06) Is Nothing) AndAlso (Not (Me._tableAdapter06.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter06.GetConnection()
        End If
        If ((Not (Me._tableAdapter07) Is Nothing) AndAlso (Not (Me._tableAdapter07.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter07.GetConnection()
        End If
        If ((Not (Me._tableAdapter08) Is Nothing) AndAlso (Not (Me._tableAdapter08.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter08.GetConnection()
        End If
        If ((Not (Me._tableAdapter09) Is Nothing) AndAlso (Not (Me._tableAdapter09.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter09.GetConnection()
        End If
        If ((Not (Me._tableAdapter10) Is Nothing) AndAlso (Not (Me._tableAdapter10.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter10.GetConnection()
        End If
        If ((Not (Me._tableAdapter11) Is Nothing) AndAlso (Not (Me._tableAdapter11.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter11.GetConnection()
        End If
        If ((Not (Me._tableAdapter12) Is Nothing) AndAlso (Not (Me._tableAdapter12.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter12.GetConnection()
        End If
        If ((Not (Me._tableAdapter13) Is Nothing) AndAlso (Not (Me._tableAdapter13.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter13.GetConnection()
        End If
        If ((Not (Me._tableAdapter14) Is Nothing) AndAlso (Not (Me._tableAdapter14.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter14.GetConnection()
        End If
        If ((Not (Me._tableAdapter15) Is Nothing) AndAlso (Not (Me._tableAdapter15.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter15.GetConnection()
        End If
        If ((Not (Me._tableAdapter16) Is Nothing) AndAlso (Not (Me._tableAdapter16.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter16.GetConnection()
        End If
        If ((Not (Me._tableAdapter17) Is Nothing) AndAlso (Not (Me._tableAdapter17.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter17.GetConnection()
        End If
        If ((Not (Me._tableAdapter18) Is Nothing) AndAlso (Not (Me._tableAdapter18.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter18.GetConnection()
        End If
        If ((Not (Me._tableAdapter19) Is Nothing) AndAlso (Not (Me._tableAdapter19.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter19.GetConnection()
        End If
        If ((Not (Me._tableAdapter20) Is Nothing) AndAlso (Not (Me._tableAdapter20.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter20.GetConnection()
        End If
        If ((Not (Me._tableAdapter21) Is Nothing) AndAlso (Not (Me._tableAdapter21.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter21.GetConnection()
        End If
        If ((Not (Me._tableAdapter22) Is Nothing) AndAlso (Not (Me._tableAdapter22.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter22.GetConnection()
        End If
        If ((Not (Me._tableAdapter23) Is Nothing) AndAlso (Not (Me._tableAdapter23.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter23.GetConnection()
        End If
        If ((Not (Me._tableAdapter24) Is Nothing) AndAlso (Not (Me._tableAdapter24.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter24.GetConnection()
        End If
        If ((Not (Me._tableAdapter25) Is Nothing) AndAlso (Not (Me._tableAdapter25.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter25.GetConnection()
        End If
        If ((Not (Me._tableAdapter26) Is Nothing) AndAlso (Not (Me._tableAdapter26.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter26.GetConnection()
        End If
        If ((Not (Me._tableAdapter27) Is Nothing) AndAlso (Not (Me._tableAdapter27.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter27.GetConnection()
        End If
        If ((Not (Me._tableAdapter28) Is Nothing) AndAlso (Not (Me._tableAdapter28.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter28.GetConnection()
        End If
        If ((Not (Me._tableAdapter29) Is Nothing) AndAlso (Not (Me._tableAdapter29.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter29.GetConnection()
        End If
        If ((Not (Me._tableAdapter30) Is Nothing) AndAlso (Not (Me._tableAdapter30.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter30.GetConnection()
        End If
        If ((Not (Me._tableAdapter31) Is Nothing) AndAlso (Not (Me._tableAdapter31.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter31.GetConnection()
        End If
        If ((Not (Me._tableAdapter32) Is Nothing) AndAlso (Not (Me._tableAdapter32.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter32.GetConnection()
        End If
        If ((Not (Me._tableAdapter33) Is Nothing) AndAlso (Not (Me._tableAdapter33.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter33.GetConnection()
        End If
        If ((Not (Me._tableAdapter34) Is Nothing) AndAlso (Not (Me._tableAdapter34.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter34.GetConnection()
        End If
        If ((Not (Me._tableAdapter35) Is Nothing) AndAlso (Not (Me._tableAdapter35.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter35.GetConnection()
        End If
        If ((Not (Me._tableAdapter36) Is Nothing) AndAlso (Not (Me._tableAdapter36.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter36.GetConnection()
        End If
        If ((Not (Me._tableAdapter37) Is Nothing) AndAlso (Not (Me._tableAdapter37.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter37.GetConnection()
        End If
        If ((Not (Me._tableAdapter38) Is Nothing) AndAlso (Not (Me._tableAdapter38.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter38.GetConnection()
        End If
        If ((Not (Me._tableAdapter39) Is Nothing) AndAlso (Not (Me._tableAdapter39.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter39.GetConnection()
        End If
        If ((Not (Me._tableAdapter40) Is Nothing) AndAlso (Not (Me._tableAdapter40.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter40.GetConnection()
        End If
        If ((Not (Me._tableAdapter41) Is Nothing) AndAlso (Not (Me._tableAdapter41.GetConnection()) Is Nothing)) Then
            Return Me._tableAdapter41.GetConnection()
        End If
        Return Nothing
    End Function
    
    Public Sub SetCustomConnection(ByVal value As Global.System.Data.IDbConnection)
        Me._connection = value
    End Sub
    
    Public Function CountAdapters() As Integer
        Dim count As Integer = 0
        If (Not (Me._tableAdapter01) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter02) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter03) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter04) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter05) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter06) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter07) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter08) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter09) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter10) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter11) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter12) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter13) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter14) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter15) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter16) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter17) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter18) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter19) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter20) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter21) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter22) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter23) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter24) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter25) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter26) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter27) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter28) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter29) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter30) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter31) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter32) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter33) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter34) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter35) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter36) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter37) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter38) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter39) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter40) Is Nothing) Then
            count = (count + 1)
        End If
        If (Not (Me._tableAdapter41) Is Nothing) Then
            count = (count + 1)
        End If
        Return count
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function UpdateUpdatedRows(ByVal dataSet As TempAccDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        Dim updatedRows() As Global.System.Data.DataRow = Nothing
        If (Not (Me._tableAdapter30) Is Nothing) Then
            updatedRows = dataSet.GetTable30().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter30.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter26) Is Nothing) Then
            updatedRows = dataSet.GetTable26().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter26.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter01) Is Nothing) Then
            updatedRows = dataSet.GetTable01().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter01.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter03) Is Nothing) Then
            updatedRows = dataSet.GetTable03().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter03.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter27) Is Nothing) Then
            updatedRows = dataSet.GetTable27().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter27.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter22) Is Nothing) Then
            updatedRows = dataSet.GetTable22().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter22.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter23) Is Nothing) Then
            updatedRows = dataSet.GetTable23().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter23.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter24) Is Nothing) Then
            updatedRows = dataSet.GetTable24().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter24.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter25) Is Nothing) Then
            updatedRows = dataSet.GetTable25().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter25.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter28) Is Nothing) Then
            updatedRows = dataSet.GetTable28().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter28.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter29) Is Nothing) Then
            updatedRows = dataSet.GetTable29().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter29.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter31) Is Nothing) Then
            updatedRows = dataSet.GetTable31().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter31.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter33) Is Nothing) Then
            updatedRows = dataSet.GetTable33().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter33.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter34) Is Nothing) Then
            updatedRows = dataSet.GetTable34().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter34.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter35) Is Nothing) Then
            updatedRows = dataSet.GetTable35().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter35.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter36) Is Nothing) Then
            updatedRows = dataSet.GetTable36().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter36.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter37) Is Nothing) Then
            updatedRows = dataSet.GetTable37().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter37.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter38) Is Nothing) Then
            updatedRows = dataSet.GetTable38().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter38.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter32) Is Nothing) Then
            updatedRows = dataSet.GetTable32().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter32.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter21) Is Nothing) Then
            updatedRows = dataSet.GetTable21().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter21.Update9(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter20) Is Nothing) Then
            updatedRows = dataSet.GetTable20().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter20.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter19) Is Nothing) Then
            updatedRows = dataSet.GetTable19().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter19.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter02) Is Nothing) Then
            updatedRows = dataSet.GetTable02().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter02.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter04) Is Nothing) Then
            updatedRows = dataSet.GetTable04().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter04.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter05) Is Nothing) Then
            updatedRows = dataSet.GetTable05().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter05.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter06) Is Nothing) Then
            updatedRows = dataSet.GetTable06().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter06.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter07) Is Nothing) Then
            updatedRows = dataSet.GetTable07().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter07.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter08) Is Nothing) Then
            updatedRows = dataSet.GetTable08().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter08.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter09) Is Nothing) Then
            updatedRows = dataSet.GetTable09().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter09.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter39) Is Nothing) Then
            updatedRows = dataSet.GetTable39().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter39.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter10) Is Nothing) Then
            updatedRows = dataSet.GetTable10().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter10.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter12) Is Nothing) Then
            updatedRows = dataSet.GetTable12().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter12.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter13) Is Nothing) Then
            updatedRows = dataSet.GetTable13().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter13.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter14) Is Nothing) Then
            updatedRows = dataSet.GetTable14().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter14.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter15) Is Nothing) Then
            updatedRows = dataSet.GetTable15().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter15.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter16) Is Nothing) Then
            updatedRows = dataSet.GetTable16().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter16.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter17) Is Nothing) Then
            updatedRows = dataSet.GetTable17().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter17.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter18) Is Nothing) Then
            updatedRows = dataSet.GetTable18().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter18.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter11) Is Nothing) Then
            updatedRows = dataSet.GetTable11().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter11.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter40) Is Nothing) Then
            updatedRows = dataSet.GetTable40().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter40.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        If (Not (Me._tableAdapter41) Is Nothing) Then
            updatedRows = dataSet.GetTable41().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
            If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                result = (result + Me._tableAdapter41.UpdateRows(updatedRows))
                allChangedRows.AddRange(updatedRows)
            End If
        End If
        Return result
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function UpdateInsertedRows(ByVal dataSet As TempAccDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        Dim addedRows() As Global.System.Data.DataRow = Nothing
        If (Not (Me._tableAdapter30) Is Nothing) Then
            addedRows = dataSet.GetTable30().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter30.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter26) Is Nothing) Then
            addedRows = dataSet.GetTable26().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter26.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter01) Is Nothing) Then
            addedRows = dataSet.GetTable01().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter01.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter03) Is Nothing) Then
            addedRows = dataSet.GetTable03().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter03.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter27) Is Nothing) Then
            addedRows = dataSet.GetTable27().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter27.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter22) Is Nothing) Then
            addedRows = dataSet.GetTable22().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter22.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter23) Is Nothing) Then
            addedRows = dataSet.GetTable23().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter23.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter24) Is Nothing) Then
            addedRows = dataSet.GetTable24().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter24.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter25) Is Nothing) Then
            addedRows = dataSet.GetTable25().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter25.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter28) Is Nothing) Then
            addedRows = dataSet.GetTable28().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter28.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter29) Is Nothing) Then
            addedRows = dataSet.GetTable29().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter29.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter31) Is Nothing) Then
            addedRows = dataSet.GetTable31().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter31.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter33) Is Nothing) Then
            addedRows = dataSet.GetTable33().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter33.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter34) Is Nothing) Then
            addedRows = dataSet.GetTable34().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter34.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter35) Is Nothing) Then
            addedRows = dataSet.GetTable35().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter35.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter36) Is Nothing) Then
            addedRows = dataSet.GetTable36().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter36.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter37) Is Nothing) Then
            addedRows = dataSet.GetTable37().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter37.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter38) Is Nothing) Then
            addedRows = dataSet.GetTable38().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter38.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter32) Is Nothing) Then
            addedRows = dataSet.GetTable32().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter32.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter21) Is Nothing) Then
            addedRows = dataSet.GetTable21().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter21.Update9(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter20) Is Nothing) Then
            addedRows = dataSet.GetTable20().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter20.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter19) Is Nothing) Then
            addedRows = dataSet.GetTable19().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter19.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter02) Is Nothing) Then
            addedRows = dataSet.GetTable02().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter02.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter04) Is Nothing) Then
            addedRows = dataSet.GetTable04().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter04.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter05) Is Nothing) Then
            addedRows = dataSet.GetTable05().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter05.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter06) Is Nothing) Then
            addedRows = dataSet.GetTable06().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter06.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter07) Is Nothing) Then
            addedRows = dataSet.GetTable07().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter07.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter08) Is Nothing) Then
            addedRows = dataSet.GetTable08().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter08.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter09) Is Nothing) Then
            addedRows = dataSet.GetTable09().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter09.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter39) Is Nothing) Then
            addedRows = dataSet.GetTable39().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter39.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter10) Is Nothing) Then
            addedRows = dataSet.GetTable10().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter10.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter12) Is Nothing) Then
            addedRows = dataSet.GetTable12().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter12.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter13) Is Nothing) Then
            addedRows = dataSet.GetTable13().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter13.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter14) Is Nothing) Then
            addedRows = dataSet.GetTable14().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter14.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter15) Is Nothing) Then
            addedRows = dataSet.GetTable15().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter15.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter16) Is Nothing) Then
            addedRows = dataSet.GetTable16().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter16.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter17) Is Nothing) Then
            addedRows = dataSet.GetTable17().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter17.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter18) Is Nothing) Then
            addedRows = dataSet.GetTable18().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter18.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter11) Is Nothing) Then
            addedRows = dataSet.GetTable11().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter11.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter40) Is Nothing) Then
            addedRows = dataSet.GetTable40().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter40.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        If (Not (Me._tableAdapter41) Is Nothing) Then
            addedRows = dataSet.GetTable41().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                result = (result + Me._tableAdapter41.UpdateRows(addedRows))
                allAddedRows.AddRange(addedRows)
            End If
        End If
        Return result
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function UpdateDeletedRows(ByVal dataSet As TempAccDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        Dim deletedRows() As Global.System.Data.DataRow = Nothing
        If (Not (Me._tableAdapter41) Is Nothing) Then
            deletedRows = dataSet.GetTable41().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter41.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter40) Is Nothing) Then
            deletedRows = dataSet.GetTable40().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter40.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter11) Is Nothing) Then
            deletedRows = dataSet.GetTable11().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter11.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter18) Is Nothing) Then
            deletedRows = dataSet.GetTable18().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter18.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter17) Is Nothing) Then
            deletedRows = dataSet.GetTable17().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter17.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter16) Is Nothing) Then
            deletedRows = dataSet.GetTable16().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter16.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter15) Is Nothing) Then
            deletedRows = dataSet.GetTable15().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter15.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter14) Is Nothing) Then
            deletedRows = dataSet.GetTable14().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter14.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter13) Is Nothing) Then
            deletedRows = dataSet.GetTable13().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter13.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter12) Is Nothing) Then
            deletedRows = dataSet.GetTable12().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter12.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter10) Is Nothing) Then
            deletedRows = dataSet.GetTable10().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter10.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter39) Is Nothing) Then
            deletedRows = dataSet.GetTable39().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter39.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter09) Is Nothing) Then
            deletedRows = dataSet.GetTable09().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter09.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter08) Is Nothing) Then
            deletedRows = dataSet.GetTable08().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter08.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter07) Is Nothing) Then
            deletedRows = dataSet.GetTable07().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter07.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter06) Is Nothing) Then
            deletedRows = dataSet.GetTable06().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter06.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter05) Is Nothing) Then
            deletedRows = dataSet.GetTable05().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter05.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter04) Is Nothing) Then
            deletedRows = dataSet.GetTable04().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter04.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter02) Is Nothing) Then
            deletedRows = dataSet.GetTable02().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter02.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter19) Is Nothing) Then
            deletedRows = dataSet.GetTable19().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter19.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter20) Is Nothing) Then
            deletedRows = dataSet.GetTable20().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter20.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter21) Is Nothing) Then
            deletedRows = dataSet.GetTable21().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter21.Update9(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter32) Is Nothing) Then
            deletedRows = dataSet.GetTable32().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter32.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter38) Is Nothing) Then
            deletedRows = dataSet.GetTable38().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter38.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter37) Is Nothing) Then
            deletedRows = dataSet.GetTable37().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter37.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter36) Is Nothing) Then
            deletedRows = dataSet.GetTable36().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter36.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter35) Is Nothing) Then
            deletedRows = dataSet.GetTable35().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter35.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter34) Is Nothing) Then
            deletedRows = dataSet.GetTable34().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter34.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter33) Is Nothing) Then
            deletedRows = dataSet.GetTable33().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter33.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter31) Is Nothing) Then
            deletedRows = dataSet.GetTable31().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter31.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter29) Is Nothing) Then
            deletedRows = dataSet.GetTable29().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter29.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter28) Is Nothing) Then
            deletedRows = dataSet.GetTable28().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter28.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter25) Is Nothing) Then
            deletedRows = dataSet.GetTable25().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter25.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter24) Is Nothing) Then
            deletedRows = dataSet.GetTable24().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter24.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter23) Is Nothing) Then
            deletedRows = dataSet.GetTable23().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter23.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter22) Is Nothing) Then
            deletedRows = dataSet.GetTable22().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter22.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter27) Is Nothing) Then
            deletedRows = dataSet.GetTable27().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter27.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter03) Is Nothing) Then
            deletedRows = dataSet.GetTable03().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter03.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter01) Is Nothing) Then
            deletedRows = dataSet.GetTable01().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter01.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter26) Is Nothing) Then
            deletedRows = dataSet.GetTable26().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter26.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        If (Not (Me._tableAdapter30) Is Nothing) Then
            deletedRows = dataSet.GetTable30().Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                result = (result + Me._tableAdapter30.UpdateRows(deletedRows))
                allChangedRows.AddRange(deletedRows)
            End If
        End If
        Return result
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function GetRealUpdatedRows(ByVal rows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
        If ((rows Is Nothing) OrElse (rows.Length < 1)) Then
            Return rows
        End If
        If ((allAddedRows Is Nothing) OrElse (allAddedRows.Count < 1)) Then
            Return rows
        End If
        Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
        Dim i As Integer = 0
        Do While (i < rows.Length)
            Dim row As Global.System.Data.DataRow = rows(i)
            If (allAddedRows.Contains(row) = False) Then
                realUpdatedRows.Add(row)
            End If
            i = (i + 1)
        Loop
        Return realUpdatedRows.ToArray
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overloads Function UpdateAll(ByVal dataSet As TempAccDataSet) As Integer
        If (dataSet Is Nothing) Then
            Throw New Global.System.ArgumentNullException("dataSet")
        End If
        If (dataSet.HasChanges = False) Then
            Return 0
        End If
        If ((Not (Me._tableAdapter01) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter01.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter02) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter02.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter03) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter03.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter04) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter04.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter05) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter05.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter06) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter06.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter07) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter07.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter08) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter08.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter09) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter09.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter10) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter10.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter11) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter11.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter12) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter12.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter13) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter13.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter14) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter14.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter15) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter15.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter16) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter16.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter17) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter17.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter18) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter18.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter19) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter19.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter20) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter20.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter21) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter21.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter22) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter22.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter23) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter23.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter24) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter24.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter25) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter25.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter26) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter26.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter27) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter27.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter28) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter28.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter29) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter29.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter30) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter30.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter31) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter31.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter32) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter32.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter33) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter33.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter34) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter34.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter35) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter35.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter36) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter36.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter37) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter37.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter38) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter38.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter39) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter39.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter40) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter40.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        If ((Not (Me._tableAdapter41) Is Nothing) AndAlso (Me.ConnectionMatches(CType(Me._tableAdapter41.GetConnection(), Global.System.Data.IDbConnection)) = False)) Then
            Throw New Global.System.ArgumentException("All the IDataAdapters in the IDataAdapterSet must use the same IDBConnection as the UpdateContext.")
        End If
        Dim workConnection As Global.System.Data.IDbConnection = Me.GetActiveConnection()
        If (workConnection Is Nothing) Then
            Throw New Global.System.ApplicationException("Update requires a non-null IDbConnection.")
        End If
        Dim workConnOpened As Boolean = False
        If ((workConnection.State And Global.System.Data.ConnectionState.Broken) = Global.System.Data.ConnectionState.Broken) Then
            workConnection.Close()
        End If
        If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
            workConnection.Open()
            workConnOpened = True
        End If
        Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
        If (workTransaction Is Nothing) Then
            Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support a transaction " & _
                    "or the connection is in a state that cannot be used to start a transaction.")
        End If
        Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
        Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
        Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
        Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
        Dim result As Integer = 0
        Dim backupDataSet As Global.System.Data.DataSet = Nothing
        If Me.GetUseDataSetBackup() Then
            backupDataSet = New Global.System.Data.DataSet()
            backupDataSet.Merge(dataSet)
        End If
        Try 
            '---- Prepare for update -----------
            '
            If (Not (Me._tableAdapter01) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter01, Me._tableAdapter01.GetConnection())
                Me._tableAdapter01.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter01.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter01.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter01.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter01.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter02) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter02, Me._tableAdapter02.GetConnection())
                Me._tableAdapter02.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter02.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter02.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter02.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter02.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter03) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter03, Me._tableAdapter03.GetConnection())
                Me._tableAdapter03.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter03.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter03.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter03.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter03.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter04) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter04, Me._tableAdapter04.GetConnection())
                Me._tableAdapter04.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter04.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter04.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter04.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter04.GetDataAdapter())
                End If
            End If
            If (Not (Me._tableAdapter05) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter05, Me._tableAdapter05.GetConnection())
                Me._tableAdapter05.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter05.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter05.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter05.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter05.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter06) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter06, Me._tableAdapter06.GetConnection())
                Me._tableAdapter06.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter06.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter06.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter06.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter06.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter07) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter07, Me._tableAdapter07.GetConnection())
                Me._tableAdapter07.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter07.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter07.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter07.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter07.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter08) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter08, Me._tableAdapter08.GetConnection())
                Me._tableAdapter08.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter08.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter08.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter08.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter08.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter09) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter09, Me._tableAdapter09.GetConnection())
                Me._tableAdapter09.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter09.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter09.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter09.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter09.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter10) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter10, Me._tableAdapter10.GetConnection())
                Me._tableAdapter10.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter10.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter10.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter10.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter10.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter11) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter11, Me._tableAdapter11.GetConnection())
                Me._tableAdapter11.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter11.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter11.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter11.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter11.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter12) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter12, Me._tableAdapter12.GetConnection())
                Me._tableAdapter12.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter12.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter12.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter12.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter12.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter13) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter13, Me._tableAdapter13.GetConnection())
                Me._tableAdapter13.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter13.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter13.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter13.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter13.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter14) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter14, Me._tableAdapter14.GetConnection())
                Me._tableAdapter14.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter14.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter14.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter14.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter14.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter15) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter15, Me._tableAdapter15.GetConnection())
                Me._tableAdapter15.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter15.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter15.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter15.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter15.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter16) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter16, Me._tableAdapter16.GetConnection())
                Me._tableAdapter16.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter16.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter16.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter16.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter16.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter17) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter17, Me._tableAdapter17.GetConnection())
                Me._tableAdapter17.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter17.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter17.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter17.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter17.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter18) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter18, Me._tableAdapter18.GetConnection())
                Me._tableAdapter18.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter18.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter18.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter18.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter18.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter19) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter19, Me._tableAdapter19.GetConnection())
                Me._tableAdapter19.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter19.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter19.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter19.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter19.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter20) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter20, Me._tableAdapter20.GetConnection())
                Me._tableAdapter20.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter20.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter20.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter20.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter20.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter21) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter21, Me._tableAdapter21.GetConnection())
                Me._tableAdapter21.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter21.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter21.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter21.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter21.GetDataAdapter())
                End If
            End If
            If (Not (Me._tableAdapter22) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter22, Me._tableAdapter22.GetConnection())
                Me._tableAdapter22.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter22.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter22.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter22.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter22.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter23) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter23, Me._tableAdapter23.GetConnection())
                Me._tableAdapter23.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter23.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter23.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter23.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter23.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter24) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter24, Me._tableAdapter24.GetConnection())
                Me._tableAdapter24.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter24.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter24.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter24.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter24.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter25) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter25, Me._tableAdapter25.GetConnection())
                Me._tableAdapter25.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter25.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter25.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter25.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter25.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter26) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter26, Me._tableAdapter26.GetConnection())
                Me._tableAdapter26.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter26.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter26.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter26.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter26.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter27) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter27, Me._tableAdapter27.GetConnection())
                Me._tableAdapter27.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter27.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter27.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter27.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter27.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter28) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter28, Me._tableAdapter28.GetConnection())
                Me._tableAdapter28.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter28.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter28.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter28.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter28.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter29) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter29, Me._tableAdapter29.GetConnection())
                Me._tableAdapter29.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter29.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter29.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter29.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter29.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter30) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter30, Me._tableAdapter30.GetConnection())
                Me._tableAdapter30.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter30.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter30.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter30.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter30.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter31) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter31, Me._tableAdapter31.GetConnection())
                Me._tableAdapter31.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter31.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter31.GetDataAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter31.GetDataAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter31.GetDataAdapter())
                End If
            End If
            If (Not (Me._tableAdapter32) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter32, Me._tableAdapter32.GetConnection())
                Me._tableAdapter32.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter32.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter32.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter32.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter32.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter33) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter33, Me._tableAdapter33.GetConnection())
                Me._tableAdapter33.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter33.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter33.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter33.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter33.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter34) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter34, Me._tableAdapter34.GetConnection())
                Me._tableAdapter34.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter34.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter34.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter34.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter34.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter35) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter35, Me._tableAdapter35.GetConnection())
                Me._tableAdapter35.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter35.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter35.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter35.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter35.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter36) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter36, Me._tableAdapter36.GetConnection())
                Me._tableAdapter36.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter36.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter36.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter36.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter36.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter37) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter37, Me._tableAdapter37.GetConnection())
                Me._tableAdapter37.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter37.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter37.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter37.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter37.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter38) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter38, Me._tableAdapter38.GetConnection())
                Me._tableAdapter38.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter38.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter38.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter38.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter38.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter39) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter39, Me._tableAdapter39.GetConnection())
                Me._tableAdapter39.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter39.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter39.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter39.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter39.EnsureAdapter())
                End If
            End If
            If (Not (Me._tableAdapter40) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter40, Me._tableAdapter40.GetConnection())
                Me._tableAdapter40.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter40.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter40.GetAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter40.GetAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter40.GetAdapter())
                End If
            End If
            If (Not (Me._tableAdapter41) Is Nothing) Then
                revertConnections.Add(Me._tableAdapter41, Me._tableAdapter41.GetConnection())
                Me._tableAdapter41.SetConnection(CType(workConnection, Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter41.SetTransaction(CType(workTransaction, Global.System.Data.OleDb.OleDbTransaction))
                If Me._tableAdapter41.EnsureAdapter().AcceptChangesDuringUpdate Then
                    Me._tableAdapter41.EnsureAdapter().AcceptChangesDuringUpdate = False
                    adaptersWithAcceptChangesDuringUpdate.Add(Me._tableAdapter41.EnsureAdapter())
                End If
            End If
            '
            '---- Perform updates -----------
            '
            If (Me.GetUpdateOrder() = UpdateOrderOption.UpdateInsertDelete) Then
                result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
            Else
                result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
            End If
            result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
            '
            '---- Commit updates -----------
            '
            workTransaction.Commit()
            If (0 < allAddedRows.Count) Then
                Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                allAddedRows.CopyTo(rows)
                Dim i As Integer = 0
                Do While (i < rows.Length)
                    Dim row As Global.System.Data.DataRow = rows(i)
                    row.AcceptChanges()
                    i = (i + 1)
                Loop
            End If
            If (0 < allChangedRows.Count) Then
                Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                allChangedRows.CopyTo(rows)
                Dim i As Integer = 0
                Do While (i < rows.Length)
                    Dim row As Global.System.Data.DataRow = rows(i)
                    row.AcceptChanges()
                    i = (i + 1)
                Loop
            End If
        Catch ex As Global.System.Exception
            workTransaction.Rollback()
            '---- Restore the dataset -----------
            If Me.GetUseDataSetBackup() Then
                dataSet.Clear()
                dataSet.Merge(backupDataSet)
            Else
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges()
                        row.SetAdded()
                        i = (i + 1)
                    Loop
                End If
            End If
            Throw ex
        Finally
            If workConnOpened Then
                workConnection.Close()
            End If
            If (Not (Me._tableAdapter01) Is Nothing) Then
                Me._tableAdapter01.SetConnection(CType(revertConnections(Me._tableAdapter01), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter01.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter02) Is Nothing) Then
                Me._tableAdapter02.SetConnection(CType(revertConnections(Me._tableAdapter02), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter02.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter03) Is Nothing) Then
                Me._tableAdapter03.SetConnection(CType(revertConnections(Me._tableAdapter03), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter03.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter04) Is Nothing) Then
                Me._tableAdapter04.SetConnection(CType(revertConnections(Me._tableAdapter04), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter04.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter05) Is Nothing) Then
                Me._tableAdapter05.SetConnection(CType(revertConnections(Me._tableAdapter05), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter05.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter06) Is Nothing) Then
                Me._tableAdapter06.SetConnection(CType(revertConnections(Me._tableAdapter06), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter06.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter07) Is Nothing) Then
                Me._tableAdapter07.SetConnection(CType(revertConnections(Me._tableAdapter07), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter07.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter08) Is Nothing) Then
                Me._tableAdapter08.SetConnection(CType(revertConnections(Me._tableAdapter08), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter08.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter09) Is Nothing) Then
                Me._tableAdapter09.SetConnection(CType(revertConnections(Me._tableAdapter09), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter09.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter10) Is Nothing) Then
                Me._tableAdapter10.SetConnection(CType(revertConnections(Me._tableAdapter10), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter10.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter11) Is Nothing) Then
                Me._tableAdapter11.SetConnection(CType(revertConnections(Me._tableAdapter11), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter11.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter12) Is Nothing) Then
                Me._tableAdapter12.SetConnection(CType(revertConnections(Me._tableAdapter12), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter12.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter13) Is Nothing) Then
                Me._tableAdapter13.SetConnection(CType(revertConnections(Me._tableAdapter13), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter13.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter14) Is Nothing) Then
                Me._tableAdapter14.SetConnection(CType(revertConnections(Me._tableAdapter14), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter14.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter15) Is Nothing) Then
                Me._tableAdapter15.SetConnection(CType(revertConnections(Me._tableAdapter15), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter15.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter16) Is Nothing) Then
                Me._tableAdapter16.SetConnection(CType(revertConnections(Me._tableAdapter16), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter16.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter17) Is Nothing) Then
                Me._tableAdapter17.SetConnection(CType(revertConnections(Me._tableAdapter17), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter17.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter18) Is Nothing) Then
                Me._tableAdapter18.SetConnection(CType(revertConnections(Me._tableAdapter18), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter18.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter19) Is Nothing) Then
                Me._tableAdapter19.SetConnection(CType(revertConnections(Me._tableAdapter19), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter19.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter20) Is Nothing) Then
                Me._tableAdapter20.SetConnection(CType(revertConnections(Me._tableAdapter20), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter20.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter21) Is Nothing) Then
                Me._tableAdapter21.SetConnection(CType(revertConnections(Me._tableAdapter21), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter21.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter22) Is Nothing) Then
                Me._tableAdapter22.SetConnection(CType(revertConnections(Me._tableAdapter22), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter22.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter23) Is Nothing) Then
                Me._tableAdapter23.SetConnection(CType(revertConnections(Me._tableAdapter23), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter23.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter24) Is Nothing) Then
                Me._tableAdapter24.SetConnection(CType(revertConnections(Me._tableAdapter24), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter24.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter25) Is Nothing) Then
                Me._tableAdapter25.SetConnection(CType(revertConnections(Me._tableAdapter25), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter25.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter26) Is Nothing) Then
                Me._tableAdapter26.SetConnection(CType(revertConnections(Me._tableAdapter26), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter26.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter27) Is Nothing) Then
                Me._tableAdapter27.SetConnection(CType(revertConnections(Me._tableAdapter27), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter27.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter28) Is Nothing) Then
                Me._tableAdapter28.SetConnection(CType(revertConnections(Me._tableAdapter28), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter28.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter29) Is Nothing) Then
                Me._tableAdapter29.SetConnection(CType(revertConnections(Me._tableAdapter29), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter29.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter30) Is Nothing) Then
                Me._tableAdapter30.SetConnection(CType(revertConnections(Me._tableAdapter30), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter30.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter31) Is Nothing) Then
                Me._tableAdapter31.SetConnection(CType(revertConnections(Me._tableAdapter31), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter31.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter32) Is Nothing) Then
                Me._tableAdapter32.SetConnection(CType(revertConnections(Me._tableAdapter32), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter32.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter33) Is Nothing) Then
                Me._tableAdapter33.SetConnection(CType(revertConnections(Me._tableAdapter33), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter33.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter34) Is Nothing) Then
                Me._tableAdapter34.SetConnection(CType(revertConnections(Me._tableAdapter34), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter34.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter35) Is Nothing) Then
                Me._tableAdapter35.SetConnection(CType(revertConnections(Me._tableAdapter35), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter35.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter36) Is Nothing) Then
                Me._tableAdapter36.SetConnection(CType(revertConnections(Me._tableAdapter36), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter36.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter37) Is Nothing) Then
                Me._tableAdapter37.SetConnection(CType(revertConnections(Me._tableAdapter37), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter37.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter38) Is Nothing) Then
                Me._tableAdapter38.SetConnection(CType(revertConnections(Me._tableAdapter38), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter38.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter39) Is Nothing) Then
                Me._tableAdapter39.SetConnection(CType(revertConnections(Me._tableAdapter39), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter39.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter40) Is Nothing) Then
                Me._tableAdapter40.SetConnection(CType(revertConnections(Me._tableAdapter40), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter40.SetTransaction(Nothing)
            End If
            If (Not (Me._tableAdapter41) Is Nothing) Then
                Me._tableAdapter41.SetConnection(CType(revertConnections(Me._tableAdapter41), Global.System.Data.OleDb.OleDbConnection))
                Me._tableAdapter41.SetTransaction(Nothing)
            End If
            If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                Dim i As Integer = 0
                Do While (i < adapters.Length)
                    Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                    adapter.AcceptChangesDuringUpdate = True
                    i = (i + 1)
                Loop
            End If
        End Try
        Return result
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Sub SortRowsByRelation(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
        Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New RowRelationComparer(relation, childFirst))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Function ConnectionMatches(ByVal connection As Global.System.Data.IDbConnection) As Boolean
        If (Not (Me._connection) Is Nothing) Then
            Return True
        End If
        If ((Me.GetActiveConnection() Is Nothing) OrElse (connection Is Nothing)) Then
            Return True
        End If
        If String.Equals(Me.GetActiveConnection().ConnectionString, connection.ConnectionString, Global.System.StringComparison.Ordinal) Then
            Return True
        End If
        Return False
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Partial Private NotInheritable Class RowRelationComparer
        Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
        
        Private _relation As Global.System.Data.DataRelation
        
        Private _childFirst As Integer
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            MyBase.New
            Me._relation = relation
            If childFirst Then
                Me._childFirst = -1
            Else
                Me._childFirst = 1
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Compare(ByVal x As Global.System.Data.DataRow, ByVal y As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
            If Object.ReferenceEquals(x, y) Then
                Return 0
            End If
            If (x Is Nothing) Then
                Return -1
            End If
            If (y Is Nothing) Then
                Return 1
            End If
            Dim distance1 As Integer = 0
            Dim root1 As Global.System.Data.DataRow = Me.GetRoot(x, distance1)
            Dim distance2 As Integer = 0
            Dim root2 As Global.System.Data.DataRow = Me.GetRoot(y, distance2)
            If Object.ReferenceEquals(root1, root2) Then
                Return (Me._childFirst * distance1.CompareTo(distance2))
            End If
            If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
                Return -1
            End If
            Return 1
        End Function
    End Class
End Class
