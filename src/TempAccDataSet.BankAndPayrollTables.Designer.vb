Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class BankDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMsgsRow)
        
        Public Sub AddMessageRowDeletedHandler(ByVal handler As MessageRowChangeEventHandler)
            Me._messageRowDeleted = CType(Global.System.Delegate.Combine(Me._messageRowDeleted, handler), MessageRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveMessageRowDeletedHandler(ByVal handler As MessageRowChangeEventHandler)
            Me._messageRowDeleted = CType(Global.System.Delegate.Remove(Me._messageRowDeleted, handler), MessageRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddMessageRow(ByVal row As tblMsgsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMessageRow(ByVal rq As String, ByVal ke As String, ByVal mc As String, ByVal bz As Date, ByVal zt As String, ByVal Content As Boolean) As tblMsgsRow
            Dim rowtblMsgsRow As tblMsgsRow = CType(Me.NewRow,tblMsgsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, rq, ke, mc, bz, zt, Content}
            rowtblMsgsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMsgsRow)
            Return rowtblMsgsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As tblMsgsRow
            Return CType(Me.Rows.Find(New Object() {id}),tblMsgsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BankDataTable = CType(MyBase.Clone,BankDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BankDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.IdColumn = MyBase.Columns("id")
            Me.TextColumn = MyBase.Columns("rq")
            Me.LanguageColumn = MyBase.Columns("ke")
            Me.CodeColumn = MyBase.Columns("mc")
            Me.SeverityColumn = MyBase.Columns("bz")
            Me.CreatedColumn = MyBase.Columns("zt")
            Me.UpdatedColumn = MyBase.Columns("Content")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.IdColumn = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IdColumn)
            Me.TextColumn = New Global.System.Data.DataColumn("rq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.TextColumn)
            Me.LanguageColumn = New Global.System.Data.DataColumn("ke", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LanguageColumn)
            Me.CodeColumn = New Global.System.Data.DataColumn("mc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CodeColumn)
            Me.SeverityColumn = New Global.System.Data.DataColumn("bz", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.SeverityColumn)
            Me.CreatedColumn = New Global.System.Data.DataColumn("zt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CreatedColumn)
            Me.UpdatedColumn = New Global.System.Data.DataColumn("Content", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UpdatedColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.IdColumn}, true))
            Me.IdColumn.AutoIncrement = true
            Me.IdColumn.AutoIncrementSeed = -1
            Me.IdColumn.AutoIncrementStep = -1
            Me.IdColumn.AllowDBNull = false
            Me.IdColumn.Unique = true
            Me.TextColumn.MaxLength = 50
            Me.LanguageColumn.MaxLength = 250
            Me.CodeColumn.MaxLength = 536870910
            Me.CreatedColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMessageRow() As tblMsgsRow
            Return CType(Me.NewRow,tblMsgsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMsgsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMsgsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._messageRowChanged) Is Nothing) Then
                Me._messageRowChanged.Invoke(Me, New MessageRowChangeEvent(CType(e.Row,tblMsgsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._messageRowChanging) Is Nothing) Then
                Me._messageRowChanging.Invoke(Me, New MessageRowChangeEvent(CType(e.Row,tblMsgsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._messageRowDeleted) Is Nothing) Then
                Me._messageRowDeleted.Invoke(Me, New MessageRowChangeEvent(CType(e.Row,tblMsgsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._messageRowDeleting) Is Nothing) Then
                Me._messageRowDeleting.Invoke(Me, New MessageRowChangeEvent(CType(e.Row,tblMsgsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveMessageRow(ByVal row As tblMsgsRow)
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
            attribute2.FixedValue = "tblMsgsDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class PayrollDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblReportDetail1Row)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _reportIdColumn As Global.System.Data.DataColumn
        
        Private _pageNumberColumn As Global.System.Data.DataColumn
        
        Private _labelColumn As Global.System.Data.DataColumn
        
        Private _valueColumn As Global.System.Data.DataColumn
        
        Private _unitColumn As Global.System.Data.DataColumn
        
        Private _noteColumn As Global.System.Data.DataColumn
        
        Private _sourceColumn As Global.System.Data.DataColumn
        
        Private _formulaColumn As Global.System.Data.DataColumn
        
        Private _commentColumn As Global.System.Data.DataColumn
        
        Private _statusColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _kindColumn As Global.System.Data.DataColumn
        
        Private _reportDetailRowChanging As ReportDetailRowChangeEventHandler
        
        Private _reportDetailRowChanged As ReportDetailRowChangeEventHandler
        
        Private _reportDetailRowDeleting As ReportDetailRowChangeEventHandler
        
        Private _reportDetailRowDeleted As ReportDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblReportDetail1"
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
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetReportIdColumn() As Global.System.Data.DataColumn
            Return Me._reportIdColumn
        End Function
        
        Public Function GetPageNumberColumn() As Global.System.Data.DataColumn
            Return Me._pageNumberColumn
        End Function
        
        Public Function GetLabelColumn() As Global.System.Data.DataColumn
            Return Me._labelColumn
        End Function
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me._valueColumn
        End Function
        
        Public Function GetUnitColumn() As Global.System.Data.DataColumn
            Return Me._unitColumn
        End Function
        
        Public Function GetNoteColumn() As Global.System.Data.DataColumn
            Return Me._noteColumn
        End Function
        
        Public Function GetSourceColumn() As Global.System.Data.DataColumn
            Return Me._sourceColumn
        End Function
        
        Public Function GetFormulaColumn() As Global.System.Data.DataColumn
            Return Me._formulaColumn
        End Function
        
        Public Function GetCommentColumn() As Global.System.Data.DataColumn
            Return Me._commentColumn
        End Function
        
        Public Function GetStatusColumn() As Global.System.Data.DataColumn
            Return Me._statusColumn
        End Function
        
        Public Function GetCodeColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function GetTypeColumn() As Global.System.Data.DataColumn
            Return Me._typeColumn
        End Function
        
        Public Function GetKindColumn() As Global.System.Data.DataColumn
            Return Me._kindColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblReportDetail1Row
            Return CType(Me.Rows(index),tblReportDetail1Row)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowChanging = CType(Global.System.Delegate.Combine(Me._reportDetailRowChanging, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowChanging = CType(Global.System.Delegate.Remove(Me._reportDetailRowChanging, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowChanged = CType(Global.System.Delegate.Combine(Me._reportDetailRowChanged, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowChanged = CType(Global.System.Delegate.Remove(Me._reportDetailRowChanged, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowDeleting = CType(Global.System.Delegate.Combine(Me._reportDetailRowDeleting, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowDeleting = CType(Global.System.Delegate.Remove(Me._reportDetailRowDeleting, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowDeleted = CType(Global.System.Delegate.Combine(Me._reportDetailRowDeleted, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ReportDetailRowChangeEventHandler)
            Me._reportDetailRowDeleted = CType(Global.System.Delegate.Remove(Me._reportDetailRowDeleted, handler), ReportDetailRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddReportDetailRow(ByVal row As tblReportDetail1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddReportDetailRow(ByVal parenttblReportRowByFK_tblReportDetail1_tblReport As tblReportRow, ByVal Ordering As Integer, ByVal Key1 As String, ByVal Key2 As String, ByVal K1 As String, ByVal K2 As String, ByVal K3 As String, ByVal K4 As String, ByVal K5 As String, ByVal K6 As String, ByVal K7 As String, ByVal K8 As String, ByVal K9 As String) As tblReportDetail1Row
            Dim rowtblReportDetail1Row As tblReportDetail1Row = CType(Me.NewRow,tblReportDetail1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Ordering, Key1, Key2, K1, K2, K3, K4, K5, K6, K7, K8, K9}
            If (Not (parenttblReportRowByFK_tblReportDetail1_tblReport) Is Nothing) Then
                columnValuesArray(1) = parenttblReportRowByFK_tblReportDetail1_tblReport(0)
            End If
            rowtblReportDetail1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblReportDetail1Row)
            Return rowtblReportDetail1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As tblReportDetail1Row
            Return CType(Me.Rows.Find(New Object() {Id}),tblReportDetail1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PayrollDataTable = CType(MyBase.Clone,PayrollDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PayrollDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("Id")
            Me._reportIdColumn = MyBase.Columns("ReportId")
            Me._pageNumberColumn = MyBase.Columns("Ordering")
            Me._labelColumn = MyBase.Columns("Key1")
            Me._valueColumn = MyBase.Columns("Key2")
            Me._unitColumn = MyBase.Columns("K1")
            Me._noteColumn = MyBase.Columns("K2")
            Me._sourceColumn = MyBase.Columns("K3")
            Me._formulaColumn = MyBase.Columns("K4")
            Me._commentColumn = MyBase.Columns("K5")
            Me._statusColumn = MyBase.Columns("K6")
            Me._codeColumn = MyBase.Columns("K7")
            Me._typeColumn = MyBase.Columns("K8")
            Me._kindColumn = MyBase.Columns("K9")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._reportIdColumn = New Global.System.Data.DataColumn("ReportId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportIdColumn)
            Me._pageNumberColumn = New Global.System.Data.DataColumn("Ordering", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._pageNumberColumn)
            Me._labelColumn = New Global.System.Data.DataColumn("Key1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._labelColumn)
            Me._valueColumn = New Global.System.Data.DataColumn("Key2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
            Me._unitColumn = New Global.System.Data.DataColumn("K1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._unitColumn)
            Me._noteColumn = New Global.System.Data.DataColumn("K2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteColumn)
            Me._sourceColumn = New Global.System.Data.DataColumn("K3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sourceColumn)
            Me._formulaColumn = New Global.System.Data.DataColumn("K4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._formulaColumn)
            Me._commentColumn = New Global.System.Data.DataColumn("K5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._commentColumn)
            Me._statusColumn = New Global.System.Data.DataColumn("K6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statusColumn)
            Me._codeColumn = New Global.System.Data.DataColumn("K7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._typeColumn = New Global.System.Data.DataColumn("K8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._kindColumn = New Global.System.Data.DataColumn("K9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._kindColumn)
            ' Columns RecordImportComponent copies an entry into.
            MyBase.Columns.Add("user", GetType(String))
            MyBase.Columns.Add("bzcode", GetType(String))
            MyBase.Columns.Add("amtgr", GetType(Decimal))
            MyBase.Columns.Add("amtgb", GetType(Decimal))
            MyBase.Columns.Add("amtgu", GetType(Decimal))
            MyBase.Columns.Add("amtnb", GetType(Decimal))
            MyBase.Columns.Add("amtsb", GetType(Decimal))
            MyBase.Columns.Add("amtbb", GetType(Decimal))
            MyBase.Columns.Add("amtpb", GetType(Decimal))
            MyBase.Columns.Add("amtmb", GetType(Decimal))
            MyBase.Columns.Add("amtzb", GetType(Decimal))
            MyBase.Columns.Add("amt3b", GetType(Decimal))
            MyBase.Columns.Add("amtjb", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._labelColumn.MaxLength = 250
            Me._valueColumn.MaxLength = 250
            Me._unitColumn.MaxLength = 250
            Me._noteColumn.MaxLength = 250
            Me._sourceColumn.MaxLength = 250
            Me._formulaColumn.MaxLength = 250
            Me._commentColumn.MaxLength = 250
            Me._statusColumn.MaxLength = 250
            Me._codeColumn.MaxLength = 250
            Me._typeColumn.MaxLength = 50
            Me._kindColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewReportDetailRow() As tblReportDetail1Row
            Return CType(Me.NewRow,tblReportDetail1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblReportDetail1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblReportDetail1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._reportDetailRowChanged) Is Nothing) Then
                Me._reportDetailRowChanged.Invoke(Me, New ReportDetail1RowChangeEventArgs(CType(e.Row,tblReportDetail1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._reportDetailRowChanging) Is Nothing) Then
                Me._reportDetailRowChanging.Invoke(Me, New ReportDetail1RowChangeEventArgs(CType(e.Row,tblReportDetail1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._reportDetailRowDeleted) Is Nothing) Then
                Me._reportDetailRowDeleted.Invoke(Me, New ReportDetail1RowChangeEventArgs(CType(e.Row,tblReportDetail1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._reportDetailRowDeleting) Is Nothing) Then
                Me._reportDetailRowDeleting.Invoke(Me, New ReportDetail1RowChangeEventArgs(CType(e.Row,tblReportDetail1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveReportDetailRow(ByVal row As tblReportDetail1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
