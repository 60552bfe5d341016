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
        Assert.Same(form.t_acc_base.GetTable37(), CType(form.a_acc_baseBindingSource.List, DataView).Table)
        Assert.Same(form.t_acc_base.GetTable11(), CType(form.Dvsource.List, DataView).Table)
        Assert.Equal("basevno", form.Dvsource.Sort)
    End Sub

    <Fact>
    Public Sub SundryExpenseFormShowsVouchersWithTheirLines()
        Dim form As New RecordsForm5()
        Answering(Sub() form.Show())
        Assert.Same(form.DataSet.GetTable03(), CType(form.MasterBindingSource.List, DataView).Table)
        Assert.Equal("VOUHNO", form.MasterBindingSource.Sort)
        Assert.Equal(ResourceStrings.GetString(2145661888), form.DetailBindingSource.DataMember)
    End Sub
End Class
