Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class USysInformationRow
        Inherits Global.System.Data.DataRow
        
        Private _columns As USysInformationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._columns = CType(Me.Table,USysInformationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ArAccount() As String
            Get
                Try 
                    Return CType(Me(Me._columns.ThumbColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FARAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ThumbColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ApAccount() As String
            Get
                Try 
                    Return CType(Me(Me._columns.NameColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAPAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.NameColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FPurchaseAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.NavPaneCategoryColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPurchaseAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.NavPaneCategoryColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCostDiffAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FontNameColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCostDiffAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FontNameColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FPurchaseTaxAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.BackColorColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPurchaseTaxAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.BackColorColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSaleTaxAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.ForeColorColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSaleTaxAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ForeColorColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FEarnAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.GridlineColorColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FEarnAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.GridlineColorColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FExchAc() As String
            Get
                Try 
                    Return CType(Me(Me._columns.RowSourceTypeColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FExchAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.RowSourceTypeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PlAdjustmentAccount() As String
            Get
                Try 
                    Return CType(Me(Me._columns.RowSourceColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPLAdjAc.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.RowSourceColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTempStoreAcct() As String
            Get
                Try 
                    Return CType(Me(Me._columns.LinkChildFieldsColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTempStoreAcct.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.LinkChildFieldsColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTempStoreObj() As String
            Get
                Try 
                    Return CType(Me(Me._columns.LinkMasterFieldsColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTempStoreObj.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.LinkMasterFieldsColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDCAPLAcct() As String
            Get
                Try 
                    Return CType(Me(Me._columns.CaptionColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDCAPLAcct.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.CaptionColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDCAPLObj() As String
            Get
                Try 
                    Return CType(Me(Me._columns.StartingValueColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDCAPLObj.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.StartingValueColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.UseDefaultColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FClosed.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.UseDefaultColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FInitChanged() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FontUnderlineColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FInitChanged.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FontUnderlineColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FICInitChanged() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FontItalicColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FICInitChanged.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FontItalicColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FGroupVch() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.AllowZeroLengthColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FGroupVch.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.AllowZeroLengthColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCheckVch() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.ScrollBarsColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCheckVch.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ScrollBarsColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDeprDiffer() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.BorderStyleColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDeprDiffer.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.BorderStyleColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDeprMade() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.AttributesColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDeprMade.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.AttributesColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FUpgrade() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.BackTintColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FUpgrade.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.BackTintColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBankCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.ForeTintColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FBankCheck.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ForeTintColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBankStatement() As Date
            Get
                Try 
                    Return CType(Me(Me._columns.DateCreateColumn()),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FBankStatement.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.DateCreateColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FModifyVchNum() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.BackShadeColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FModifyVchNum.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.BackShadeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FAutoBalDC() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.ForeShadeColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAutoBalDC.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ForeShadeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSortBalViaVchNum() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.BackThemeColorIndexColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSortBalViaVchNum.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.BackThemeColorIndexColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FAttendCs() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.ForeThemeColorIndexColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAttendCs.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ForeThemeColorIndexColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me._columns.FilterColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCompanyID.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FilterColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FShowDailyTip() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.OptionValueColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FShowDailyTip.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.OptionValueColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSymmetry() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.TimeOutColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSymmetry.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.TimeOutColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FAddress() As String
            Get
                Try 
                    Return CType(Me(Me._columns.OrderByColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAddress.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.OrderByColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FPhone() As String
            Get
                Try 
                    Return CType(Me(Me._columns.CommandColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FPhone.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.CommandColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFAX() As String
            Get
                Try 
                    Return CType(Me(Me._columns.ValidationRuleColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FFAX.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ValidationRuleColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax() As String
            Get
                Try 
                    Return CType(Me(Me._columns.ValidationTextColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTax.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.ValidationTextColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBank() As String
            Get
                Try 
                    Return CType(Me(Me._columns.InputMaskColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FBank.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.InputMaskColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTaxRate() As Double
            Get
                Try 
                    Return CType(Me(Me._columns.FontSizeColumn()),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FTaxRate.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FontSizeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCheckAcctInVoucher() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.FontWeightColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCheckAcctInVoucher.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.FontWeightColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCheckAcctInPosting() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.AllowEditsColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FCheckAcctInPosting.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.AllowEditsColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FaddAfterSave() As Short
            Get
                Try 
                    Return CType(Me(Me._columns.DecimalPlacesColumn()),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FaddAfterSave.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.DecimalPlacesColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSaveVchBeforePrn() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.AllowDeletionsColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FSaveVchBeforePrn.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.AllowDeletionsColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AisNo() As Integer
            Get
                Try 
                    Return CType(Me(Me._columns.DefaultWidthColumn()),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FAisNo.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.DefaultWidthColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDBRevision() As Short
            Get
                Try 
                    Return CType(Me(Me._columns.TabIndexColumn()),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FDBRevision.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.TabIndexColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FConverseCal() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columns.VisibleColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error in field USysInformation.FConverseCal.Value can not be Null.", e)
                End Try
            End Get
            Set
                Me(Me._columns.VisibleColumn()) = value
            End Set
        End Property
        
    End Class
    
End Class
