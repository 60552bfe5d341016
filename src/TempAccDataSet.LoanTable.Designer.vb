Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ChildRecurDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLRecurEntryRow)
        
        Private _rowChangingHandler As GLRecurEntryRowChangeEventHandler
        
        Private _rowChangedHandler As GLRecurEntryRowChangeEventHandler
        
        Private _rowDeletingHandler As GLRecurEntryRowChangeEventHandler
        
        Private _rowDeletedHandler As GLRecurEntryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempAccDataSet.ChildRecurDataTable = CType(MyBase.Clone,TempAccDataSet.ChildRecurDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChildRecurDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLRecurEntryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLRecurEntryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New GLRecurEntryRowChangeEvent(CType(e.Row,GLRecurEntryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New GLRecurEntryRowChangeEvent(CType(e.Row,GLRecurEntryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New GLRecurEntryRowChangeEvent(CType(e.Row,GLRecurEntryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New GLRecurEntryRowChangeEvent(CType(e.Row,GLRecurEntryRow), e.Action))
            End If
        End Sub
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class GLVchTemplateDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As GLVchTemplateDetailRow
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As GLVchTemplateDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
        
        Public Function GetRow() As GLVchTemplateDetailRow
            Return Me._eventRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._eventAction
        End Function
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class ReportDetail2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _eventRow As tblReportDetail2Row
        
        Private _eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblReportDetail2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._eventRow = row
            Me._eventAction = action
        End Sub
        
        Public Function GetRow() As tblReportDetail2Row
            Return Me._eventRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._eventAction
        End Function
        
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class LoanDataTable
        Inherits Global.System.Data.TypedTableBase(Of USysMFgridPropertiesRow)
        
        Private _autoIdColumn As Global.System.Data.DataColumn
        
        Private _firstTextColumn As Global.System.Data.DataColumn
        
        Private _secondTextColumn As Global.System.Data.DataColumn
        
        Private _numberColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As USysMFgridPropertiesRowChangeEventHandler
        
        Private _rowChangedHandler As USysMFgridPropertiesRowChangeEventHandler
        
        Private _rowDeletingHandler As USysMFgridPropertiesRowChangeEventHandler
        
        Private _rowDeletedHandler As USysMFgridPropertiesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "USysMFgridProperties"
            Me.BeginInit
            Me.CreateColumns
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
            Me.BindColumns
        End Sub
        
        Public Function GetAutoIdColumn() As Global.System.Data.DataColumn
            Return Me._autoIdColumn
        End Function
        
        Public Function GetFirstTextColumn() As Global.System.Data.DataColumn
            Return Me._firstTextColumn
        End Function
        
        Public Function GetSecondTextColumn() As Global.System.Data.DataColumn
            Return Me._secondTextColumn
        End Function
        
        Public Function GetNumberColumn() As Global.System.Data.DataColumn
            Return Me._numberColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As USysMFgridPropertiesRow
            Return CType(Me.Rows(index),USysMFgridPropertiesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As USysMFgridPropertiesRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),USysMFgridPropertiesRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As USysMFgridPropertiesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddNewRow(ByVal fieldName As String, ByVal belongtable As String, ByVal state As Integer) As USysMFgridPropertiesRow
            Dim rowUSysMFgridPropertiesRow As USysMFgridPropertiesRow = CType(Me.NewRow,USysMFgridPropertiesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fieldName, belongtable, state}
            rowUSysMFgridPropertiesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUSysMFgridPropertiesRow)
            Return rowUSysMFgridPropertiesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As USysMFgridPropertiesRow
            Return CType(Me.Rows.Find(New Object() {id}),USysMFgridPropertiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempAccDataSet.LoanDataTable = CType(MyBase.Clone,TempAccDataSet.LoanDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LoanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub BindColumns()
            Me._autoIdColumn = MyBase.Columns("id")
            Me._firstTextColumn = MyBase.Columns("fieldName")
            Me._secondTextColumn = MyBase.Columns("belongtable")
            Me._numberColumn = MyBase.Columns("state")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub CreateColumns()
            Me._autoIdColumn = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._autoIdColumn)
            Me._firstTextColumn = New Global.System.Data.DataColumn("fieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._firstTextColumn)
            Me._secondTextColumn = New Global.System.Data.DataColumn("belongtable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._secondTextColumn)
            Me._numberColumn = New Global.System.Data.DataColumn("state", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._numberColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._autoIdColumn}, true))
            Me._autoIdColumn.AutoIncrement = true
            Me._autoIdColumn.AutoIncrementSeed = -1
            Me._autoIdColumn.AutoIncrementStep = -1
            Me._autoIdColumn.AllowDBNull = false
            Me._autoIdColumn.Unique = true
            Me._firstTextColumn.MaxLength = 50
            Me._secondTextColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewUSysMFgridPropertiesRow() As USysMFgridPropertiesRow
            Return CType(Me.NewRow,USysMFgridPropertiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New USysMFgridPropertiesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(USysMFgridPropertiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New GridPropertiesRowChangeEvent(CType(e.Row,USysMFgridPropertiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New GridPropertiesRowChangeEvent(CType(e.Row,USysMFgridPropertiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New GridPropertiesRowChangeEvent(CType(e.Row,USysMFgridPropertiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New GridPropertiesRowChangeEvent(CType(e.Row,USysMFgridPropertiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As USysMFgridPropertiesRow)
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
            attribute2.FixedValue = "USysMFgridPropertiesDataTable"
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
    Partial Public NotInheritable Class ProjectDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherRow)
        
        Private _voucherColumn01 As Global.System.Data.DataColumn
        
        Private _dateColumn As Global.System.Data.DataColumn
        
        Private _typeIdColumn As Global.System.Data.DataColumn
        
        Private _numberColumn As Global.System.Data.DataColumn
        
        Private _referenceColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _codeTwoColumn As Global.System.Data.DataColumn
        
        Private _codeThreeColumn As Global.System.Data.DataColumn
        
        Private _descriptionOneColumn As Global.System.Data.DataColumn
        
        Private _descriptionTwoColumn As Global.System.Data.DataColumn
        
        Private _sequenceColumn As Global.System.Data.DataColumn
        
        Private _currencyColumn As Global.System.Data.DataColumn
        
        Private _isPostedColumn As Global.System.Data.DataColumn
        
        Private _isLockedColumn As Global.System.Data.DataColumn
        
        Private _isCancelledColumn As Global.System.Data.DataColumn
        
        Private _isAutoColumn As Global.System.Data.DataColumn
        
        Private _isTransferredColumn As Global.System.Data.DataColumn
        
        Private _noteOneColumn As Global.System.Data.DataColumn
        
        Private _noteTwoColumn As Global.System.Data.DataColumn
        
        Private _noteThreeColumn As Global.System.Data.DataColumn
        
        Private _modifiedDateColumn As Global.System.Data.DataColumn
        
        Private _isDeletedColumn As Global.System.Data.DataColumn
        
        Private _longNoteColumn As Global.System.Data.DataColumn
        
        Private _userNameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As VoucherRowChangeEventHandler
        
        Private _rowChangedHandler As VoucherRowChangeEventHandler
        
        Private _rowDeletingHandler As VoucherRowChangeEventHandler
        
        Private _rowDeletedHandler As VoucherRowChangeEventHandler
        
        Private Shared _defaultDate As Global.System.DateTime = If(IsDate(ResourceStrings.ect(2145492663)), Global.System.DateTime.Parse(ResourceStrings.ect(2145492663)), Nothing)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVoucher"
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
        
        Public Function GetVoucherColumn01() As Global.System.Data.DataColumn
            Return Me._voucherColumn01
        End Function
        
        Public Function GetVoucherColumn02() As Global.System.Data.DataColumn
            Return Me._dateColumn
        End Function
        
        Public Function GetVoucherColumn03() As Global.System.Data.DataColumn
            Return Me._typeIdColumn
        End Function
        
        Public Function GetVoucherColumn04() As Global.System.Data.DataColumn
            Return Me._numberColumn
        End Function
        
        Public Function GetVoucherColumn05() As Global.System.Data.DataColumn
            Return Me._referenceColumn
        End Function
        
        Public Function GetVoucherColumn06() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function GetVoucherColumn07() As Global.System.Data.DataColumn
            Return Me._codeTwoColumn
        End Function
        
        Public Function GetVoucherColumn08() As Global.System.Data.DataColumn
            Return Me._codeThreeColumn
        End Function
        
        Public Function GetVoucherColumn09() As Global.System.Data.DataColumn
            Return Me._descriptionOneColumn
        End Function
        
        Public Function GetVoucherColumn10() As Global.System.Data.DataColumn
            Return Me._descriptionTwoColumn
        End Function
        
        Public Function GetVoucherColumn11() As Global.System.Data.DataColumn
            Return Me._sequenceColumn
        End Function
        
        Public Function GetVoucherColumn12() As Global.System.Data.DataColumn
            Return Me._currencyColumn
        End Function
        
        Public Function GetVoucherColumn13() As Global.System.Data.DataColumn
            Return Me._isPostedColumn
        End Function
        
        Public Function GetVoucherColumn14() As Global.System.Data.DataColumn
            Return Me._isLockedColumn
        End Function
        
        Public Function GetVoucherColumn15() As Global.System.Data.DataColumn
            Return Me._isCancelledColumn
        End Function
        
        Public Function GetVoucherColumn16() As Global.System.Data.DataColumn
            Return Me._isAutoColumn
        End Function
        
        Public Function GetVoucherColumn17() As Global.System.Data.DataColumn
            Return Me._isTransferredColumn
        End Function
        
        Public Function GetVoucherColumn18() As Global.System.Data.DataColumn
            Return Me._noteOneColumn
        End Function
        
        Public Function GetVoucherColumn19() As Global.System.Data.DataColumn
            Return Me._noteTwoColumn
        End Function
        
        Public Function GetVoucherColumn20() As Global.System.Data.DataColumn
            Return Me._noteThreeColumn
        End Function
        
        Public Function GetVoucherColumn21() As Global.System.Data.DataColumn
            Return Me._modifiedDateColumn
        End Function
        
        Public Function GetVoucherColumn22() As Global.System.Data.DataColumn
            Return Me._isDeletedColumn
        End Function
        
        Public Function GetVoucherColumn23() As Global.System.Data.DataColumn
            Return Me._longNoteColumn
        End Function
        
        Public Function GetVoucherColumn24() As Global.System.Data.DataColumn
            Return Me._userNameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblVoucherRow
            Return CType(Me.Rows(index),tblVoucherRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As VoucherRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),VoucherRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As VoucherRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),VoucherRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As VoucherRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),VoucherRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As VoucherRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),VoucherRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As VoucherRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),VoucherRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As VoucherRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),VoucherRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As VoucherRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),VoucherRowChangeEventHandler)
        End Sub
        
    End Class
    
End Class
