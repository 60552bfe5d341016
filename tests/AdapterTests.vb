Imports System.IO
Imports garlatec

' The table adapters and TableAdapterManager, on an account set made by DataBaseInf.CreateAccountSet
' in a temporary file and opened through the program's connection string setting.
Public Class AdapterTests
    Inherits AccountSetTest

    ' A manager over the parent table (slot 01) and its child table (slot 02), holding one stored parent row.
    Private Function ManagerWithStoredRow(ByVal ds As TempAccDataSet) As TableAdapterManager
        Dim manager As New TableAdapterManager()
        manager.SetTableAdapter01(New SettingsTableAdapter())
        manager.SetTableAdapter02(New AccountsTableAdapter7())
        ds.GetTable01().Rows.Add(ds.GetTable01().NewRow())
        manager.GetTableAdapter01().UpdateRows(ds.GetTable01().Select())
        ds.Clear()
        manager.GetTableAdapter01().Fill11(ds.GetTable01())
        Return manager
    End Function

    <Fact>
    Public Sub UpdateAllInsertsParentBeforeChildAndDeletes()
        Dim ds As New TempAccDataSet()
        Dim manager As TableAdapterManager = ManagerWithStoredRow(ds)
        Dim storedId As Object = ds.GetTable01().Rows(0)(ds.GetTable01().GetRecurIdColumn())
        ds.GetTable01().Rows(0).Delete()
        Dim parent As DataRow = ds.GetTable01().NewRow()
        ds.GetTable01().Rows.Add(parent)
        Dim child As DataRow = ds.GetTable02().NewRow()
        child(ds.GetTable02().GetRecurIdColumn()) = parent(ds.GetTable01().GetRecurIdColumn())
        ds.GetTable02().Rows.Add(child)

        Assert.Equal(3, manager.UpdateAll(ds))

        Dim stored As New TempAccDataSet()
        manager.GetTableAdapter01().Fill11(stored.GetTable01())
        manager.GetTableAdapter02().FillAccounts(stored.GetTable02())
        Dim parentId As Object = stored.GetTable01().Rows(0)(stored.GetTable01().GetRecurIdColumn())
        Assert.Equal(1, stored.GetTable01().Rows.Count)
        Assert.NotEqual(storedId, parentId)
        Assert.Equal(parentId, stored.GetTable02().Rows(0)(stored.GetTable02().GetRecurIdColumn()))
        Assert.False(ds.HasChanges())
    End Sub

    <Fact>
    Public Sub UpdateAllRollsBackWhenARowFails()
        Dim ds As New TempAccDataSet()
        Dim manager As TableAdapterManager = ManagerWithStoredRow(ds)
        ds.GetTable01().Rows(0).Delete()
        Dim parent As DataRow = ds.GetTable01().NewRow()
        ds.GetTable01().Rows.Add(parent)
        ds.GetTable02().Rows.Add(ds.GetTable02().NewRow())
        LedgerReports.ExecuteNonQuery("DROP TABLE [" & ds.GetTable02().TableName & "]")

        Assert.ThrowsAny(Of Exception)(Sub() manager.UpdateAll(ds))

        Dim stored As New TempAccDataSet()
        manager.GetTableAdapter01().Fill11(stored.GetTable01())
        Assert.Equal(1, stored.GetTable01().Rows.Count)
        Assert.Equal(DataRowState.Added, parent.RowState)
    End Sub

    <Fact>
    Public Sub ReadableAdapterFillsAndUpdatesThroughItsSql()
        Dim adapter As New AccountsTableAdapter10()
        adapter.Insert("box", Nothing, True, Nothing)
        adapter.Insert("pack", Nothing, False, 6D)
        Dim ds As New TempAccDataSet()

        Assert.Equal(1, adapter.Fill(ds.GetTable10()))
        ds.GetTable10().Rows(0)("Description") = "crate"
        Assert.Equal(1, adapter.UpdateTable(ds.GetTable10()))

        Dim stored As TempAccDataSet.CashFlowDataTable = adapter.GetData()
        Assert.Equal("crate", stored.Rows(0)("Description"))
    End Sub

    <Fact>
    Public Sub FillFilteredKeepsOnlyTheCodeYearAndMonthAsked()
        Dim ds As New TempAccDataSet()
        Dim table As TempAccDataSet.BalanceDetailColumns = ds.GetTable06()
        For Each values As Object() In {New Object() {"1001", 2024, 3}, New Object() {"1001", 2024, 4}, New Object() {"1002", 2024, 3}}
            Dim row As DataRow = table.NewRow()
            row(table.GetColumn04()) = values(0)
            row(table.GetColumn02()) = values(1)
            row(table.GetColumn03()) = values(2)
            table.Rows.Add(row)
        Next
        Dim adapter As New AccountsTableAdapter12()
        adapter.UpdateRows(table.Select())

        Assert.Equal(1, adapter.FillFiltered(table, "1001", 2024, 3))
        Assert.Equal("1001", table.Rows(0)(table.GetColumn04()))
        Assert.Equal(3, CInt(table.Rows(0)(table.GetColumn03())))
    End Sub

    <Fact>
    Public Sub InformationAdapterFillsItsTable()
        Dim ds As New TempAccDataSet()
        LedgerReports.ExecuteNonQuery("INSERT INTO [" & ds.GetTable31().TableName & "] DEFAULT VALUES")
        Dim adapter As New DataTableAdapter()
        adapter.SetClearBeforeFill(False)
        ds.GetTable31().Rows.Add(ds.GetTable31().NewRow())

        Assert.Equal(2, adapter.Fill(ds.GetTable31()))
        Assert.Equal(3, ds.GetTable31().Rows.Count)
    End Sub

End Class
