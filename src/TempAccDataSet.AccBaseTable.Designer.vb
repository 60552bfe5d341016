Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''The account table t_acc_base (会计科目, RecordsForm2): nuber is its key, new rows count down from -1.
    '''</summary>
    Public Class AccBaseDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "t_acc_base"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            Dim nuber As Global.System.Data.DataColumn = MyBase.Columns.Add("nuber", GetType(Integer))
            MyBase.Columns.Add("basekm", GetType(String))
            MyBase.Columns.Add("basename", GetType(String))
            MyBase.Columns.Add("basenumtm", GetType(String))
            MyBase.Columns.Add("basemadta", GetType(String))
            MyBase.Columns.Add("basemtype", GetType(String))
            MyBase.Columns.Add("basevcllx", GetType(Date))
            MyBase.Columns.Add("basevcllb", GetType(String))
            MyBase.Columns.Add("baseskm", GetType(Double))
            MyBase.Columns.Add("baseldfm", GetType(String))
            MyBase.Columns.Add("basehsfb", GetType(Integer))
            MyBase.Columns.Add("basecxhsfb", GetType(Integer))
            MyBase.Columns.Add("dwbmc", GetType(String))
            MyBase.Columns.Add("basevpjhzs", GetType(String))
            MyBase.Columns.Add("basevgtp", GetType(Boolean))
            MyBase.Columns.Add("acc_tb_rule", GetType(Date))
            MyBase.Columns.Add("basezsyye", GetType(String))
            MyBase.Columns.Add("basequtf", GetType(String))
            MyBase.Columns.Add("baseqtc", GetType(String))
            MyBase.Columns.Add("baseqshs", GetType(String))
            MyBase.Columns.Add("baseisshow", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {nuber}, true))
            nuber.AutoIncrement = true
            nuber.AutoIncrementSeed = -1
            nuber.AutoIncrementStep = -1
            nuber.AllowDBNull = false
        End Sub
    End Class
End Class
