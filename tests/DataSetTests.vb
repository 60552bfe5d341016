Imports garlatec

Public Class DataSetTests

    ' The DataSet is built as the forms build it; a voucher (table 26) and one of its detail lines (table 27) are joined
    ' by the voucher-detail relation, and deleting the voucher cascades to its lines.
    <Fact>
    Public Sub VoucherDetailFollowsItsVoucher()
        Dim ds As New TempAccDataSet()
        Dim vouchers = ds.GetTable26()
        Dim details = ds.GetTable27()
        Dim voucher As DataRow = vouchers.NewRow()
        vouchers.Rows.Add(voucher)
        Dim detail As DataRow = details.NewRow()
        detail(details.GetSequenceColumn()) = voucher(vouchers.GetVoucherColumn01())
        details.Rows.Add(detail)

        Dim relation As DataRelation = vouchers.ChildRelations(0)
        Assert.Same(details, relation.ChildTable)
        Assert.Same(voucher, detail.GetParentRow(relation))
        Assert.Same(detail, voucher.GetChildRows(relation).Single())
        voucher.Delete()
        Assert.Equal(DataRowState.Detached, detail.RowState)
    End Sub

    ' A handler added to the balance table's changed event is called with the added row.
    <Fact>
    Public Sub RowChangeReachesHandler()
        Dim ds As New TempAccDataSet()
        Dim balances = ds.GetTable05()
        Dim seen As New List(Of DataRow)
        AddHandler balances.tblACCBalanceRowChanged, Sub(sender, e) seen.Add(e.Row())
        Dim row As DataRow = balances.NewRow()
        balances.Rows.Add(row)
        Assert.Same(row, seen.Single())
    End Sub

End Class
