' Name holders the components (PostingComponent, BillingComponent, MasterDetailComponent)
' name column, relation and filter texts by. As with ResourceStrings, a name holds its own text (the
' column a component reads as dj.JJ_JZR is the column "JJ_JZR"), except where the component's own code
' shows which column or relation of TempAccDataSet it means. The DefaultValues hold the values the
' components give new rows where nothing else is set (none: empty text).

''' <summary>Voucher header columns (PostingComponent).</summary>
Friend NotInheritable Class 凭证_
    ' PostingComponent writes the date to column 1 and 7 to column 4 of the header row, the values
    ' ApplyColumnDefaults gives these two: they are columns 1 and 4 of table 26.
    Public Const [Date] As String = "GUID"
    Public Const 序时 As String = "Day"
End Class

''' <summary>Voucher line columns (PostingComponent).</summary>
Friend NotInheritable Class 账户_
    Public Const 原币 As String = "原币"
End Class

''' <summary>How a line is recorded (the 记录方式 column).</summary>
Friend NotInheritable Class 记录方式_
    Public Const 标准 As String = "标准"
End Class

''' <summary>Which side a summary line is on (the 借贷标志 column, PriceRecord.Remarks).</summary>
Friend NotInheritable Class 摘要行_
    Public Const 左借右贷 As String = "左借右贷"
End Class

''' <summary>Line columns of the bill tables (MasterDetailComponent).</summary>
Friend NotInheritable Class 项目明细字段
    Public Const 单号 As String = "单号"
End Class

''' <summary>Customer-account detail columns (MasterDetailComponent).</summary>
Friend NotInheritable Class 客户往来款明细字段
    Public Const 单号 As String = "单号"
    Public Const 摘要 As String = "摘要"
End Class

''' <summary>The column of the error grid that carries a row's error text (MasterDetailComponent).</summary>
Friend NotInheritable Class str
    Public Const fldController As String = "fldController"
End Class

''' <summary>Values MasterDetailComponent gives new rows.</summary>
Friend NotInheritable Class DefaultValues
    Public Const EntryType As String = ""
    Public Const DefaultAccount As String = ""
    Public Const KeyPrefix As String = ""
End Class

''' <summary>Column, relation and filter texts of the transfer voucher BillingComponent builds.</summary>
Friend NotInheritable Class dj
    Public Const JJ_JZR As String = "JJ_JZR"
    Public Const JJ_FPLX As String = "JJ_FPLX"
    Public Const JJ_BB As String = "JJ_BB"
    Public Const JJ_BB_MX As String = "JJ_BB_MX"
    Public Const JJ_HL As String = "JJ_HL"
    Public Const JJ_DFJE As String = "JJ_DFJE"
    Public Const JJ_JFJE As String = "JJ_JFJE"
    Public Const JJ_JFJE_DB As String = "JJ_JFJE_DB"
    Public Const JJ_BQJFJE As String = "JJ_BQJFJE"
    Public Const JJ_BQDFJE As String = "JJ_BQDFJE"
    Public Const JJ_KJKM As String = "JJ_KJKM"
    Public Const JJ_KJKM_QS As String = "JJ_KJKM_QS"
    Public Const JJ_KM As String = "JJ_KM"
    Public Const JJ_KMMC_DB As String = "JJ_KMMC_DB"
    Public Const JJ_JE As String = "JJ_JE"
    Public Const JJ_ZJE As String = "JJ_ZJE"
    Public Const JJ_SR As String = "JJ_SR"
    Public Const JJ_ZY As String = "JJ_ZY"
    Public Const JJ_FPH As String = "JJ_FPH"
    Public Const JJ_FPHM_XZ As String = "JJ_FPHM_XZ"
    Public Const JJ_CWFYCB As String = "JJ_CWFYCB"
    Public Const JJ_CWKJ As String = "JJ_CWKJ"
    Public Const JJ_SJB As String = "JJ_SJB"
    Public Const JJ_XGB As String = "JJ_XGB"
    Public Const JJ_JZB As String = "JJ_JZB"
    Public Const GYS_KJKM As String = "GYS_KJKM"
    Public Const GYS_QSND As String = "GYS_QSND"
    ' The header-to-line and line-to-detail relations of tables 26, 27 and 28 (BillingComponent's
    ' sources bind to them as the header of table 26 and its lines).
    Public Shared ReadOnly REL_Zb_MX As String = ResourceStrings.GetString(2145774275)
    Public Shared ReadOnly REL_MX_Qs As String = ResourceStrings.GetString(2145774305)
    ''' <summary>The default currency of a new line (none).</summary>
    Public Const BB_MR As String = ""
    ''' <summary>Filter_KJKM &amp; account &amp; Filter_End selects the rows of one account.</summary>
    Public Const Filter_KJKM As String = "[" & JJ_KJKM & "] = '"
    Public Const Filter_End As String = "'"
End Class
