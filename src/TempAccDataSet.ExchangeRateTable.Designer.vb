Partial Public Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ExchangeRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGLSLNavRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetParentIdColumn() As Global.System.Data.DataColumn
            Return Me._navTextColumnA
        End Function
        
        Public Function GetCodeColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function GetLevelColumn() As Global.System.Data.DataColumn
            Return Me._levelColumn
        End Function
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetOrderColumn() As Global.System.Data.DataColumn
            Return Me._navTextColumnE
        End Function
        
        Public Function GetFlagColumn() As Global.System.Data.DataColumn
            Return Me._flagColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As tblGLSLNavRow
            Return CType(Me.Rows(index),tblGLSLNavRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblGLSLNavRowChanging As GlslNavRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblGLSLNavRowChanged As GlslNavRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblGLSLNavRowDeleting As GlslNavRowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblGLSLNavRowDeleted As GlslNavRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblGLSLNavRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddRow(ByVal tblNavSlNo As Integer, ByVal tblNavType As String, ByVal tblNavGLID As Integer, ByVal tblNavSLID As String, ByVal tblNavHead As Integer, ByVal tblNavOpBal As Integer) As tblGLSLNavRow
            Dim rowtblGLSLNavRow As tblGLSLNavRow = CType(Me.NewRow,tblGLSLNavRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tblNavSlNo, tblNavType, tblNavGLID, tblNavSLID, tblNavHead, tblNavOpBal}
            rowtblGLSLNavRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblGLSLNavRow)
            Return rowtblGLSLNavRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal tblNavID As Integer) As tblGLSLNavRow
            Return CType(Me.Rows.Find(New Object() {tblNavID}),tblGLSLNavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ExchangeRateDataTable = CType(MyBase.Clone,ExchangeRateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExchangeRateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("tblNavID")
            Me._navTextColumnA = MyBase.Columns("tblNavSlNo")
            Me._codeColumn = MyBase.Columns("tblNavType")
            Me._levelColumn = MyBase.Columns("tblNavGLID")
            Me._nameColumn = MyBase.Columns("tblNavSLID")
            Me._navTextColumnE = MyBase.Columns("tblNavHead")
            Me._flagColumn = MyBase.Columns("tblNavOpBal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("tblNavID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._navTextColumnA = New Global.System.Data.DataColumn("tblNavSlNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._navTextColumnA)
            Me._codeColumn = New Global.System.Data.DataColumn("tblNavType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._levelColumn = New Global.System.Data.DataColumn("tblNavGLID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._levelColumn)
            Me._nameColumn = New Global.System.Data.DataColumn("tblNavSLID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._navTextColumnE = New Global.System.Data.DataColumn("tblNavHead", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._navTextColumnE)
            Me._flagColumn = New Global.System.Data.DataColumn("tblNavOpBal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._flagColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._codeColumn.MaxLength = 15
            Me._nameColumn.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewGlslNavRow() As tblGLSLNavRow
            Return CType(Me.NewRow,tblGLSLNavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGLSLNavRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGLSLNavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblGLSLNavRowChangedEvent) Is Nothing) Then
                RaiseEvent tblGLSLNavRowChanged(Me, New GLSLNavRowChangeEvent(CType(e.Row,tblGLSLNavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblGLSLNavRowChangingEvent) Is Nothing) Then
                RaiseEvent tblGLSLNavRowChanging(Me, New GLSLNavRowChangeEvent(CType(e.Row,tblGLSLNavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblGLSLNavRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblGLSLNavRowDeleted(Me, New GLSLNavRowChangeEvent(CType(e.Row,tblGLSLNavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblGLSLNavRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblGLSLNavRowDeleting(Me, New GLSLNavRowChangeEvent(CType(e.Row,tblGLSLNavRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblGLSLNavRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TempAccDataSet = New TempAccDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblGLSLNavDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class ProjectRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblProjectRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblProjectRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblProjectRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class GLRecurEntryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _recurEntryRow As GLRecurEntryRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As GLRecurEntryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._recurEntryRow = row
            Me._action = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class GridPropertiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _gridPropertiesRow As USysMFgridPropertiesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As USysMFgridPropertiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._gridPropertiesRow = row
            Me._action = action
        End Sub
        
        Public Function GetGridPropertiesRow() As USysMFgridPropertiesRow
            Return Me._gridPropertiesRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class VoucherDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherDetailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVoucherDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Function GetVoucherIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetSequenceColumn() As Global.System.Data.DataColumn
            Return Me._intColumn1
        End Function
        
        Public Function GetAccountCodeColumn() As Global.System.Data.DataColumn
            Return Me._accountCodeColumn
        End Function
        
        Public Function GetAccountNameColumn() As Global.System.Data.DataColumn
            Return Me._accountNameColumn
        End Function
        
        Public Function GetDebitColumn() As Global.System.Data.DataColumn
            Return Me._debitColumn
        End Function
        
        Public Function GetCreditColumn() As Global.System.Data.DataColumn
            Return Me._creditColumn
        End Function
        
        Public Function GetCurrencyColumn() As Global.System.Data.DataColumn
            Return Me._currencyColumn
        End Function
        
        Public Function GetRateColumn() As Global.System.Data.DataColumn
            Return Me._decimalColumn1
        End Function
        
        Public Function GetBaseAmountColumn() As Global.System.Data.DataColumn
            Return Me._baseAmountColumn
        End Function
        
        Public Function GetTaxCodeColumn() As Global.System.Data.DataColumn
            Return Me._doubleColumn2
        End Function
        
        Public Function GetTaxAmountColumn() As Global.System.Data.DataColumn
            Return Me._decimalColumn2
        End Function
        
        Public Function GetReferenceColumn() As Global.System.Data.DataColumn
            Return Me._decimalColumn3
        End Function
        
        Public Function GetNotesColumn() As Global.System.Data.DataColumn
            Return Me._notesColumn
        End Function
        
        Public Function GetCostCenterColumn() As Global.System.Data.DataColumn
            Return Me._costCenterColumn
        End Function
        
        Public Function GetProjectColumn() As Global.System.Data.DataColumn
            Return Me._dateColumn
        End Function
        
        Public Function GetDepartmentColumn() As Global.System.Data.DataColumn
            Return Me._departmentColumn
        End Function
        
        Public Function GetDateColumn() As Global.System.Data.DataColumn
            Return Me._boolColumn1
        End Function
        
        Public Function GetPostedColumn() As Global.System.Data.DataColumn
            Return Me._boolColumn2
        End Function
        
        Public Function GetReconciledColumn() As Global.System.Data.DataColumn
            Return Me._boolColumn3
        End Function
        
        Public Function GetClearedColumn() As Global.System.Data.DataColumn
            Return Me._boolColumn4
        End Function
        
        Public Function GetBatchColumn() As Global.System.Data.DataColumn
            Return Me._batchColumn
        End Function
        
        Public Function GetSourceColumn() As Global.System.Data.DataColumn
            Return Me._boolColumn6
        End Function
        
        Public Function GetUserColumn() As Global.System.Data.DataColumn
            Return Me._textColumn7
        End Function
        
        Public Function GetCreatedColumn() As Global.System.Data.DataColumn
            Return Me._createdColumn
        End Function
        
        Public Function GetModifiedColumn() As Global.System.Data.DataColumn
            Return Me._modifiedColumn
        End Function
        
        Public Function GetModifiedByColumn() As Global.System.Data.DataColumn
            Return Me._modifiedByColumn
        End Function
        
        Public Function GetExportedColumn() As Global.System.Data.DataColumn
            Return Me._exportedColumn
        End Function
        
        Public Function GetCommentColumn() As Global.System.Data.DataColumn
            Return Me._commentColumn
        End Function
        
        Public Function GetQuantityColumn() As Global.System.Data.DataColumn
            Return Me._quantityColumn
        End Function
        
        Public Function GetUnitColumn() As Global.System.Data.DataColumn
            Return Me._intColumn4
        End Function
        
        Public Function GetUnitPriceColumn() As Global.System.Data.DataColumn
            Return Me._intColumn5
        End Function
        
        Public Function GetTotalColumn() As Global.System.Data.DataColumn
            Return Me._textColumn14
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As tblVoucherDetailRow
            Return CType(Me.Rows(index),tblVoucherDetailRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVoucherDetailRowChanging As VoucherDetailRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVoucherDetailRowChanged As VoucherDetailRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVoucherDetailRowDeleting As VoucherDetailRowChangeEventHandler2
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblVoucherDetailRowDeleted As VoucherDetailRowChangeEventHandler2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblVoucherDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddRow( _
                    ByVal parenttblVoucherRowByFK_tblVoucherDetail_tblVoucher As tblVoucherRow,  _
                    ByVal tblVoucherNo As String,  _
                    ByVal tblVoucherType As Integer,  _
                    ByVal tblVoucherMode As String,  _
                    ByVal tblVoucherInvNo As String,  _
                    ByVal tblVoucherSupDocNo As Double,  _
                    ByVal tblVoucherAmt As Decimal,  _
                    ByVal tblVoucherDR As Integer,  _
                    ByVal tblVoucherCR As Double,  _
                    ByVal tblVoucherGLID As Decimal,  _
                    ByVal tblVoucherSLID As Decimal,  _
                    ByVal tblVoucherProjID As String,  _
                    ByVal tblVoucherTaxID As String,  _
                    ByVal tblVoucherExpDate As System.DateTime,  _
                    ByVal tblVoucherHead As String,  _
                    ByVal tblVoucherDetails As Boolean,  _
                    ByVal tblVoucherPayMode As Boolean,  _
                    ByVal tblVoucherPayDetAvl As Boolean,  _
                    ByVal tblVoucherStockAvl As Boolean,  _
                    ByVal tblVoucherProjWise As Boolean,  _
                    ByVal tblVoucherGSTAvl As Boolean,  _
                    ByVal tblVoucherTaxDelv As String,  _
                    ByVal tblVoucherNarration As String,  _
                    ByVal tblVoucherCurrency As String,  _
                    ByVal tblVoucherCurRate As String,  _
                    ByVal tblVoucherCurAmount As String,  _
                    ByVal tblVoucherMultiCur As String,  _
                    ByVal tblVoucherNS1 As String,  _
                    ByVal tblVoucherCurID As Integer,  _
                    ByVal tblVoucherNS3 As Integer,  _
                    ByVal tblVoucherRef As String) As tblVoucherDetailRow
            Dim rowtblVoucherDetailRow As tblVoucherDetailRow = CType(Me.NewRow,tblVoucherDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, tblVoucherNo, tblVoucherType, tblVoucherMode, tblVoucherInvNo, tblVoucherSupDocNo, tblVoucherAmt, tblVoucherDR, tblVoucherCR, tblVoucherGLID, tblVoucherSLID, tblVoucherProjID, tblVoucherTaxID, tblVoucherExpDate, tblVoucherHead, tblVoucherDetails, tblVoucherPayMode, tblVoucherPayDetAvl, tblVoucherStockAvl, tblVoucherProjWise, tblVoucherGSTAvl, tblVoucherTaxDelv, tblVoucherNarration, tblVoucherCurrency, tblVoucherCurRate, tblVoucherCurAmount, tblVoucherMultiCur, tblVoucherNS1, tblVoucherCurID, tblVoucherNS3, tblVoucherRef}
            If (Not (parenttblVoucherRowByFK_tblVoucherDetail_tblVoucher) Is Nothing) Then
                columnValuesArray(1) = parenttblVoucherRowByFK_tblVoucherDetail_tblVoucher(0)
            End If
            rowtblVoucherDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVoucherDetailRow)
            Return rowtblVoucherDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal tblVoucherID As Integer) As tblVoucherDetailRow
            Return CType(Me.Rows.Find(New Object() {tblVoucherID}),tblVoucherDetailRow)
        End Function
    End Class
    
End Class
