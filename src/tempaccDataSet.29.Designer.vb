Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class USysInformationRow
        Inherits Global.System.Data.DataRow
        
        Private _columns As USysInformationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ArAccount() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FARAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FARAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FARAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ApAccount() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FAPAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAPAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FAPAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FPurchaseAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FPurchaseAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPurchaseAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FPurchaseAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCostDiffAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FCostDiffAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCostDiffAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FCostDiffAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FPurchaseTaxAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FPurchaseTaxAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPurchaseTaxAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FPurchaseTaxAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSaleTaxAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FSaleTaxAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSaleTaxAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FSaleTaxAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FEarnAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FEarnAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FEarnAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FEarnAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FExchAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FExchAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FExchAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FExchAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PlAdjustmentAccount() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FPLAdjAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPLAdjAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FPLAdjAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTempStoreAcct() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FTempStoreAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTempStoreAcct.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FTempStoreAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTempStoreObj() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FTempStoreObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTempStoreObj.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FTempStoreObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDCAPLAcct() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FDCAPLAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDCAPLAcct.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FDCAPLAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDCAPLObj() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FDCAPLObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDCAPLObj.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FDCAPLObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FClosed.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FInitChanged() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FInitChangedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FInitChanged.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FInitChangedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FICInitChanged() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FICInitChangedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FICInitChanged.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FICInitChangedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FGroupVch() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FGroupVchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FGroupVch.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FGroupVchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCheckVch() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FCheckVchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCheckVch.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FCheckVchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDeprDiffer() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FDeprDifferColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDeprDiffer.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FDeprDifferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDeprMade() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FDeprMadeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDeprMade.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FDeprMadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FUpgrade() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FUpgradeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FUpgrade.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FUpgradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBankCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FBankCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FBankCheck.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FBankCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBankStatement() As Date
            Get
                Try 
                    Return CType(Me(Me._columns.FBankStatementColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FBankStatement.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FBankStatementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FModifyVchNum() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FModifyVchNumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FModifyVchNum.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FModifyVchNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FAutoBalDC() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FAutoBalDCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAutoBalDC.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FAutoBalDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSortBalViaVchNum() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FSortBalViaVchNumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSortBalViaVchNum.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FSortBalViaVchNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FAttendCs() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FAttendCsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAttendCs.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FAttendCsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCompanyID.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FShowDailyTip() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FShowDailyTipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FShowDailyTip.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FShowDailyTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSymmetry() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FSymmetryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSymmetry.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FSymmetryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FAddress() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAddress.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FPhone() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPhone.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFAX() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FFAX.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTax.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBank() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FBankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FBank.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTaxRate() As Double
            Get
                Try 
                    Return CType(Me(Me._columns.FTaxRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTaxRate.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCheckAcctInVoucher() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FCheckAcctInVoucherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCheckAcctInVoucher.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FCheckAcctInVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCheckAcctInPosting() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FCheckAcctInPostingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCheckAcctInPosting.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FCheckAcctInPostingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FaddAfterSave() As Short
            Get
                Try 
                    Return CType(Me(Me._columns.FaddAfterSaveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FaddAfterSave.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FaddAfterSaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSaveVchBeforePrn() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FSaveVchBeforePrnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSaveVchBeforePrn.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FSaveVchBeforePrnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me._columns.FAisNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAisNo.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FAisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDBRevision() As Short
            Get
                Try 
                    Return CType(Me(Me._columns.FDBRevisionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDBRevision.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FDBRevisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FConverseCal() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FConverseCalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FConverseCal.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FConverseCalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
