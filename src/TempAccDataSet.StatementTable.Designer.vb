Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public NotInheritable Class PayrollDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblReportDetail1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TempAccDataSet = New TempAccDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.ect(2145792171)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.ect(2145792194)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.ect(2145792018)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.ect(2145792002)
            attribute2.FixedValue = ResourceStrings.ect(2145485488)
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
    Public NotInheritable Class GLVchTemplateRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As GLVchTemplateRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As GLVchTemplateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As GLVchTemplateRow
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
    Public NotInheritable Class ReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblReportRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblReportRow
            Return Me._row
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
    Partial Public NotInheritable Class StatementDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherDetailDetail2Row)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _serialNoColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _accountNameColumn As Global.System.Data.DataColumn
        
        Private _accountCodeColumn As Global.System.Data.DataColumn
        
        Private _quantityColumn As Global.System.Data.DataColumn
        
        Private _debitColumn As Global.System.Data.DataColumn
        
        Private _creditColumn As Global.System.Data.DataColumn
        
        Private _rateColumn As Global.System.Data.DataColumn
        
        Private _currencyCodeColumn As Global.System.Data.DataColumn
        
        Private _weightColumn As Global.System.Data.DataColumn
        
        Private _dateTextColumn As Global.System.Data.DataColumn
        
        Private _timeTextColumn As Global.System.Data.DataColumn
        
        Private _dateColumn As Global.System.Data.DataColumn
        
        Private _referenceDateColumn As Global.System.Data.DataColumn
        
        Private _activeColumn As Global.System.Data.DataColumn
        
        Private _postedColumn As Global.System.Data.DataColumn
        
        Private _lockedColumn As Global.System.Data.DataColumn
        
        Private _printedColumn As Global.System.Data.DataColumn
        
        Private _taxableColumn As Global.System.Data.DataColumn
        
        Private _hiddenColumn As Global.System.Data.DataColumn
        
        Private _remarksColumn As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _costCenterColumn As Global.System.Data.DataColumn
        
        Private _projectColumn As Global.System.Data.DataColumn
        
        Private _branchColumn As Global.System.Data.DataColumn
        
        Private _departmentColumn As Global.System.Data.DataColumn
        
        Private _regionColumn As Global.System.Data.DataColumn
        
        Private _sectionColumn As Global.System.Data.DataColumn
        
        Private _groupColumn As Global.System.Data.DataColumn
        
        Private _categoryColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _labelColumn As Global.System.Data.DataColumn
        
        Private _sortOrderColumn As Global.System.Data.DataColumn
        
        Private _levelColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As RowChangeHandler2
        
        Private _rowChangedHandler As RowChangeHandler2
        
        Private _rowDeletingHandler As RowChangeHandler2
        
        Private _rowDeletedHandler As RowChangeHandler2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145492482)
            Me.BeginInit
            Me.BuildColumns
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
            Me.InitColumns
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetSerialNoColumn() As Global.System.Data.DataColumn
            Return Me._serialNoColumn
        End Function
        
        Public Function GetDescriptionColumn() As Global.System.Data.DataColumn
            Return Me._descriptionColumn
        End Function
        
        Public Function GetAccountNameColumn() As Global.System.Data.DataColumn
            Return Me._accountNameColumn
        End Function
        
        Public Function GetAccountCodeColumn() As Global.System.Data.DataColumn
            Return Me._accountCodeColumn
        End Function
        
        Public Function GetQuantityColumn() As Global.System.Data.DataColumn
            Return Me._quantityColumn
        End Function
        
        Public Function GetDebitColumn() As Global.System.Data.DataColumn
            Return Me._debitColumn
        End Function
        
        Public Function GetCreditColumn() As Global.System.Data.DataColumn
            Return Me._creditColumn
        End Function
        
        Public Function GetRateColumn() As Global.System.Data.DataColumn
            Return Me._rateColumn
        End Function
        
        Public Function GetCurrencyCodeColumn() As Global.System.Data.DataColumn
            Return Me._currencyCodeColumn
        End Function
        
        Public Function GetWeightColumn() As Global.System.Data.DataColumn
            Return Me._weightColumn
        End Function
        
        Public Function GetDateTextColumn() As Global.System.Data.DataColumn
            Return Me._dateTextColumn
        End Function
        
        Public Function GetTimeTextColumn() As Global.System.Data.DataColumn
            Return Me._timeTextColumn
        End Function
        
        Public Function GetDateColumn() As Global.System.Data.DataColumn
            Return Me._dateColumn
        End Function
        
        Public Function GetReferenceDateColumn() As Global.System.Data.DataColumn
            Return Me._referenceDateColumn
        End Function
        
        Public Function GetActiveColumn() As Global.System.Data.DataColumn
            Return Me._activeColumn
        End Function
        
        Public Function GetPostedColumn() As Global.System.Data.DataColumn
            Return Me._postedColumn
        End Function
        
        Public Function GetLockedColumn() As Global.System.Data.DataColumn
            Return Me._lockedColumn
        End Function
        
        Public Function GetPrintedColumn() As Global.System.Data.DataColumn
            Return Me._printedColumn
        End Function
        
        Public Function GetTaxableColumn() As Global.System.Data.DataColumn
            Return Me._taxableColumn
        End Function
        
        Public Function GetHiddenColumn() As Global.System.Data.DataColumn
            Return Me._hiddenColumn
        End Function
        
        Public Function GetRemarksColumn() As Global.System.Data.DataColumn
            Return Me._remarksColumn
        End Function
        
        Public Function GetNotesColumn() As Global.System.Data.DataColumn
            Return Me._notesColumn
        End Function
        
        Public Function GetCostCenterColumn() As Global.System.Data.DataColumn
            Return Me._costCenterColumn
        End Function
        
        Public Function GetProjectColumn() As Global.System.Data.DataColumn
            Return Me._projectColumn
        End Function
        
        Public Function GetBranchColumn() As Global.System.Data.DataColumn
            Return Me._branchColumn
        End Function
        
        Public Function GetDepartmentColumn() As Global.System.Data.DataColumn
            Return Me._departmentColumn
        End Function
        
        Public Function GetRegionColumn() As Global.System.Data.DataColumn
            Return Me._regionColumn
        End Function
        
        Public Function GetSectionColumn() As Global.System.Data.DataColumn
            Return Me._sectionColumn
        End Function
        
        Public Function GetGroupColumn() As Global.System.Data.DataColumn
            Return Me._groupColumn
        End Function
        
        Public Function GetCategoryColumn() As Global.System.Data.DataColumn
            Return Me._categoryColumn
        End Function
        
        Public Function GetCodeColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function GetLabelColumn() As Global.System.Data.DataColumn
            Return Me._labelColumn
        End Function
        
        Public Function GetSortOrderColumn() As Global.System.Data.DataColumn
            Return Me._sortOrderColumn
        End Function
        
        Public Function GetLevelColumn() As Global.System.Data.DataColumn
            Return Me._levelColumn
        End Function
        
        '''<summary>
        '''Gets the number of rows in this DataTable.
        '''</summary>
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As tblVoucherDetailDetail2Row
            Return CType(Me.Rows(index),tblVoucherDetailDetail2Row)
        End Function
        
        Public Sub AddRowChanging(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowChangingHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim combined As RowChangeHandler2 = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChanging(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowChangingHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim remaining As RowChangeHandler2 = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChanged(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowChangedHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim combined As RowChangeHandler2 = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChanged(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowChangedHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim remaining As RowChangeHandler2 = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeleting(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowDeletingHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim combined As RowChangeHandler2 = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowDeletingHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim remaining As RowChangeHandler2 = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeleted(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowDeletedHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim combined As RowChangeHandler2 = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeleted(ByVal handler As RowChangeHandler2)
            Dim current As RowChangeHandler2 = Me._rowDeletedHandler
            Dim previous As RowChangeHandler2
            Do
                previous = current
                Dim remaining As RowChangeHandler2 = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler2)
                current = Global.System.Threading.Interlocked.CompareExchange(Of RowChangeHandler2)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As tblVoucherDetailDetail2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddRow(ByVal parentRow As tblVoucherDetailRow, ByVal description As String, ByVal accountName As String, ByVal accountCode As String, ByVal quantity As Double, ByVal debit As Decimal, ByVal credit As Decimal, ByVal rate As Single, ByVal currencyCode As String, ByVal weight As Double, ByVal dateText As String, ByVal timeText As String, ByVal [date] As Date, ByVal referenceDate As String, ByVal active As Boolean, ByVal posted As Boolean, ByVal locked As Boolean, ByVal printed As Boolean, ByVal taxable As Boolean, ByVal hidden As Boolean, ByVal remarks As String, ByVal notes As String, ByVal costCenter As String, ByVal project As String, ByVal branch As String, ByVal department As String, ByVal region As String, ByVal section As String, ByVal group As String, ByVal category As String, ByVal code As String, ByVal label As String, ByVal sortOrder As Integer, ByVal level As Integer) As tblVoucherDetailDetail2Row
            Dim row0 As tblVoucherDetailDetail2Row = CType(Me.NewRow,tblVoucherDetailDetail2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, description, accountName, accountCode, quantity, debit, credit, rate, currencyCode, weight, dateText, timeText, [date], referenceDate, active, posted, locked, printed, taxable, hidden, remarks, notes, costCenter, project, branch, department, region, section, group, category, code, label, sortOrder, level}
            If (Not (parentRow) Is Nothing) Then
                columnValuesArray(1) = parentRow(0)
            End If
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As tblVoucherDetailDetail2Row
            Return CType(Me.Rows.Find(New Object() {id}),tblVoucherDetailDetail2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatementDataTable = CType(MyBase.Clone,StatementDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatementDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitColumns()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._serialNoColumn = MyBase.Columns(ResourceStrings.ect(2145908715))
            Me._descriptionColumn = MyBase.Columns(ResourceStrings.ect(2145774390))
            Me._accountNameColumn = MyBase.Columns(ResourceStrings.ect(2145774178))
            Me._accountCodeColumn = MyBase.Columns(ResourceStrings.ect(2145774493))
            Me._quantityColumn = MyBase.Columns(ResourceStrings.ect(2145774144))
            Me._debitColumn = MyBase.Columns(ResourceStrings.ect(2145774192))
            Me._creditColumn = MyBase.Columns(ResourceStrings.ect(2145760866))
            Me._rateColumn = MyBase.Columns(ResourceStrings.ect(2145774450))
            Me._currencyCodeColumn = MyBase.Columns(ResourceStrings.ect(2145908601))
            Me._weightColumn = MyBase.Columns(ResourceStrings.ect(2145774441))
            Me._dateTextColumn = MyBase.Columns(ResourceStrings.ect(2145661814))
            Me._timeTextColumn = MyBase.Columns(ResourceStrings.ect(2145661796))
            Me._dateColumn = MyBase.Columns(ResourceStrings.ect(2145651957))
            Me._referenceDateColumn = MyBase.Columns(ResourceStrings.ect(2145651739))
            Me._activeColumn = MyBase.Columns(ResourceStrings.ect(2145774558))
            Me._postedColumn = MyBase.Columns(ResourceStrings.ect(2145909445))
            Me._lockedColumn = MyBase.Columns(ResourceStrings.ect(2145774536))
            Me._printedColumn = MyBase.Columns(ResourceStrings.ect(2145909336))
            Me._taxableColumn = MyBase.Columns(ResourceStrings.ect(2145907373))
            Me._hiddenColumn = MyBase.Columns(ResourceStrings.ect(2145909657))
            Me._remarksColumn = MyBase.Columns(ResourceStrings.ect(2145908307))
            Me._notesColumn = MyBase.Columns(ResourceStrings.ect(2145661789))
            Me._costCenterColumn = MyBase.Columns(ResourceStrings.ect(2145907860))
            Me._projectColumn = MyBase.Columns(ResourceStrings.ect(2145907843))
            Me._branchColumn = MyBase.Columns(ResourceStrings.ect(2145907884))
            Me._departmentColumn = MyBase.Columns(ResourceStrings.ect(2145907913))
            Me._regionColumn = MyBase.Columns(ResourceStrings.ect(2145908336))
            Me._sectionColumn = MyBase.Columns(ResourceStrings.ect(2145773796))
            Me._groupColumn = MyBase.Columns(ResourceStrings.ect(2145908624))
            Me._categoryColumn = MyBase.Columns(ResourceStrings.ect(2145908660))
            Me._codeColumn = MyBase.Columns(ResourceStrings.ect(2145651725))
            Me._labelColumn = MyBase.Columns(ResourceStrings.ect(2145651774))
            Me._sortOrderColumn = MyBase.Columns(ResourceStrings.ect(2145651755))
            Me._levelColumn = MyBase.Columns(ResourceStrings.ect(2145651748))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub BuildColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._serialNoColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908715), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._serialNoColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774390), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me._accountNameColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774178), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountNameColumn)
            Me._accountCodeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774493), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountCodeColumn)
            Me._quantityColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774144), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quantityColumn)
            Me._debitColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774192), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._debitColumn)
            Me._creditColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145760866), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._creditColumn)
            Me._rateColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774450), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rateColumn)
            Me._currencyCodeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908601), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._currencyCodeColumn)
            Me._weightColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774441), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._weightColumn)
            Me._dateTextColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661814), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateTextColumn)
            Me._timeTextColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._timeTextColumn)
            Me._dateColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651957), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn)
            Me._referenceDateColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651739), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._referenceDateColumn)
            Me._activeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774558), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._activeColumn)
            Me._postedColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145909445), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._postedColumn)
            Me._lockedColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774536), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lockedColumn)
            Me._printedColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145909336), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._printedColumn)
            Me._taxableColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907373), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._taxableColumn)
            Me._hiddenColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145909657), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._hiddenColumn)
            Me._remarksColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908307), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._remarksColumn)
            Me._notesColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661789), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._costCenterColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._costCenterColumn)
            Me._projectColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907843), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._projectColumn)
            Me._branchColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907884), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._branchColumn)
            Me._departmentColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907913), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._departmentColumn)
            Me._regionColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908336), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._regionColumn)
            Me._sectionColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sectionColumn)
            Me._groupColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908624), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._groupColumn)
            Me._categoryColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908660), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._categoryColumn)
            Me._codeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651725), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._labelColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651774), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._labelColumn)
            Me._sortOrderColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651755), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sortOrderColumn)
            Me._levelColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145651748), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._levelColumn)
            ' Columns MasterDetailComponent gives new rows.
            MyBase.Columns.Add("单号", GetType(String))
            MyBase.Columns.Add("会计科目", GetType(String))
            MyBase.Columns.Add("核对", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._descriptionColumn.MaxLength = 60
            Me._accountNameColumn.MaxLength = 50
            Me._accountCodeColumn.MaxLength = 50
            Me._currencyCodeColumn.MaxLength = 4
            Me._dateTextColumn.MaxLength = 8
            Me._timeTextColumn.MaxLength = 8
            Me._referenceDateColumn.MaxLength = 10
            Me._remarksColumn.MaxLength = 50
            Me._notesColumn.MaxLength = 50
            Me._costCenterColumn.MaxLength = 50
            Me._projectColumn.MaxLength = 50
            Me._branchColumn.MaxLength = 50
            Me._departmentColumn.MaxLength = 50
            Me._regionColumn.MaxLength = 50
            Me._sectionColumn.MaxLength = 50
            Me._groupColumn.MaxLength = 20
            Me._categoryColumn.MaxLength = 20
            Me._codeColumn.MaxLength = 50
            Me._labelColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function CreateRow() As tblVoucherDetailDetail2Row
            Return CType(Me.NewRow,tblVoucherDetailDetail2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVoucherDetailDetail2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVoucherDetailDetail2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As RowChangeHandler2 = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowActionEventArgs(CType(e.Row,tblVoucherDetailDetail2Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As RowChangeHandler2 = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowActionEventArgs(CType(e.Row,tblVoucherDetailDetail2Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As RowChangeHandler2 = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowActionEventArgs(CType(e.Row,tblVoucherDetailDetail2Row), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As RowChangeHandler2 = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New RowActionEventArgs(CType(e.Row,tblVoucherDetailDetail2Row), e.Action))
                End If
            End If
        End Sub
        
    End Class
    
End Class
