Imports System.IO
Imports garlatec

' The list forms whose binding sources name the tables their Load fills (账套管理, 会计科目, 雜項支出), shown on an
' account set made by DataBaseInf.CreateAccountSet in a temporary file.
Public Class BoundFormsTests
    Inherits AccountSetTest

    <Fact>
    Public Sub AccountSetFormListsTemplatesSortedById()
        Dim form As New MainForm6()
        Answering(Sub() form.Show())
        Assert.Same(form.DataSet.GetTable11(), CType(form.LookupBindingSource.List, DataView).Table)
        Assert.Equal("ID", form.LookupBindingSource.Sort)
    End Sub

    <Fact>
    Public Sub AccountSubjectsFormBindsItsFilledTables()
        Dim form As New RecordsForm2()
        Answering(Sub() form.Show())
        Assert.Same(form.t_acc_base.GetTable41(), CType(form.a_acc_baseBindingSource.List, DataView).Table)
        Assert.Same(form.t_acc_base.GetTable11(), CType(form.Dvsource.List, DataView).Table)
        Assert.Equal("basevno", form.Dvsource.Sort)
    End Sub

    ' 科目设置: accounts entered in the grid, 辅助账类 and 横向辅助核算 picked from their lists (the set's own 无), are
    ' saved by 保存 and listed again when the form is reopened; 保存 writes a cell still being edited; a row with an
    ' empty required field is marked and stops the save; a middle account deleted by 删除 is gone after 保存.
    <Fact>
    Public Sub AccountSubjectsFormSavesCompleteAccountsAndMarksIncompleteOnes()
        Dim form As New RecordsForm2()
        Answering(Sub() form.Show())
        Dim grid As DataGridView = form.fenvelix_tawitems_acc_subject
        Dim edit = Function(cell As DataGridViewCell) As Control
                       grid.CurrentCell = cell
                       grid.BeginEdit(True)
                       Return grid.EditingControl
                   End Function
        ' A pick from the list: the item is selected and SelectionChangeCommitted raised, as the list does.
        Dim pick = Sub(cell As DataGridViewCell)
                       Dim combo As ComboBox = CType(edit(cell), ComboBox)
                       combo.SelectedValue = 0
                       GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(combo, {EventArgs.Empty})
                   End Sub
        For Each account As String() In {({"1001", "现金", "2", "A1"}), ({"1002", "银行存款", "1", "A2"}), ({"1003", "备用金", "1", ""})}
            form.BindingNavigatorAddNewItem.PerformClick()
            Dim row As DataGridViewRow = grid.Rows(grid.Rows.Count - 1)
            row.Cells("IDColumn").Value = account(0)
            row.Cells("fchColumn1").Value = account(1)
            row.Cells("basetypeColumn").Value = account(2)
            row.Cells("basenoColumn1").Value = account(3)
            pick(row.Cells("basehsfb"))
            pick(row.Cells("basemnoColumn1"))
            If account(0) = "1002" Then
                Assert.Equal({"保存成功"}, Answering(Sub() form.BindingNavigatorSaveItem.PerformClick()))
                edit(grid.Rows(0).Cells("fchColumn1")).Text = "库存现金"
                Assert.Equal({"保存成功"}, Answering(Sub() form.BindingNavigatorSaveItem.PerformClick()))
            End If
        Next
        Assert.Equal({"有数据没有填写完整，请检查!"}, Answering(Sub() form.BindingNavigatorSaveItem.PerformClick()))
        Assert.Equal({"", "", "数据不正确"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.ErrorText))
        ' Completed, 1003 is saved; then the middle account is deleted (a cell of it selected, 删除, 保存).
        grid.Rows(2).Cells("basenoColumn1").Value = "A3"
        Assert.Equal({"保存成功"}, Answering(Sub() form.BindingNavigatorSaveItem.PerformClick()))
        grid.CurrentCell = grid.Rows(1).Cells("fchColumn1")
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal({"保存成功"}, Answering(Sub() form.BindingNavigatorSaveItem.PerformClick()))
        form.Close()

        Dim saved As DataTable = LedgerReports.QueryTable("SELECT basekm, basemadta, baseskm, basehsfb, basecxhsfb FROM t_acc_base ORDER BY basekm")
        Assert.Equal({"1001|库存现金|2|0|0", "1003|备用金|1|0|0"}, saved.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)))
        Dim again As New RecordsForm2()
        Answering(Sub() again.Show())
        Assert.Equal({"1001", "1003"}, again.fenvelix_tawitems_acc_subject.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("IDColumn").Value)))
    End Sub

    <Fact>
    Public Sub SundryExpenseFormShowsVouchersWithTheirLines()
        Dim form As New RecordsForm5()
        Answering(Sub() form.Show())
        Assert.Same(form.DataSet.GetTable03(), CType(form.MasterBindingSource.List, DataView).Table)
        Assert.Equal("VOUHNO", form.MasterBindingSource.Sort)
        Assert.Equal(ResourceStrings.GetString(2145661888), form.DetailBindingSource.DataMember)
    End Sub

    ' 报表 (RecordsForm3): 按报表时间筛选 on a quarter report sets that quarter's year and months as the period.
    <Fact>
    Public Sub ReportsFormFiltersAQuarterReportByItsQuarter()
        AppInfo.CurrentData.StartYear = 2013
        AppInfo.CurrentData.CurrentYear = 2024
        AppInfo.CurrentData.CurrentMonth = 5
        Dim saved As Integer() = {BalanceCache.FiscalYear, BalanceCache.FiscalPeriod, BalanceCache.ScenarioId}
        Dim form As New RecordsForm3()
        Dim report As DataRow = form.DataSet.GetTable22().NewRow()
        report("报表类型") = 2
        form.DataSet.GetTable22().Rows.Add(report)
        GetType(RecordsForm3).GetMethod("CreatePeriodPicker", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {2})
        form.FilterButton.Text = "查看全部"
        Try
            Answering(Sub() form.FilterButton.PerformClick())
            Assert.Equal({2024, 4, 6}, {BalanceCache.FiscalYear, BalanceCache.FiscalPeriod, BalanceCache.ScenarioId})
        Finally
            BalanceCache.FiscalYear = saved(0)
            BalanceCache.FiscalPeriod = saved(1)
            BalanceCache.ScenarioId = saved(2)
        End Try
    End Sub

    ' 报表 (RecordsForm3): 保存 writes a detail row still being edited in the grid.
    <Fact>
    Public Sub ReportsFormSavesADetailRowStillBeingEdited()
        Dim form As New RecordsForm3()
        form.RecordBindingSource.AddNew()
        form.RecordBindingSource.EndEdit()
        Dim detail As DataRowView = CType(form.DetailBindingSource.AddNew(), DataRowView)
        detail("Ordering") = 1
        Answering(Sub() form.SaveButton.PerformClick())
        Assert.Equal(1, form.DataSet.GetTable23().Rows.Count)
    End Sub
End Class
