Option Strict Off
Option Explicit On

Partial Public Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DepreciationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDepreciationRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _shortCodeColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _groupColumn As Global.System.Data.DataColumn
        
        Private _statusColumn As Global.System.Data.DataColumn
        
        Private _dateAcquiredColumn As Global.System.Data.DataColumn
        
        Private _costColumn As Global.System.Data.DataColumn
        
        Private _salvageValueColumn As Global.System.Data.DataColumn
        
        Private _lifeYearsColumn As Global.System.Data.DataColumn
        
        Private _accumulatedColumn As Global.System.Data.DataColumn
        
        Private _rateColumn As Global.System.Data.DataColumn
        
        Private _activeColumn As Global.System.Data.DataColumn
        
        Private _dateDisposedColumn As Global.System.Data.DataColumn
        
        Private _remarksColumn As Global.System.Data.DataColumn
        
        Private _periodColumn As Global.System.Data.DataColumn
        
        Private _openingColumn As Global.System.Data.DataColumn
        
        Private _chargeColumn As Global.System.Data.DataColumn
        
        Private _closingColumn As Global.System.Data.DataColumn
        
        Private _accountColumn As Global.System.Data.DataColumn
        
        Private _createdByColumn As Global.System.Data.DataColumn
        
        Private _rowChanging As DepreciationRowChangeEventHandler
        
        Private _rowChanged As DepreciationRowChangeEventHandler
        
        Private _rowDeleting As DepreciationRowChangeEventHandler
        
        Private _rowDeleted As DepreciationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDepreciation"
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
        
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._nameColumn
            End Get
        End Property
        
        Public ReadOnly Property ShortCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._shortCodeColumn
            End Get
        End Property
        
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeColumn
            End Get
        End Property
        
        Public ReadOnly Property GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me._groupColumn
            End Get
        End Property
        
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statusColumn
            End Get
        End Property
        
        Public ReadOnly Property DateAcquiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dateAcquiredColumn
            End Get
        End Property
        
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me._costColumn
            End Get
        End Property
        
        Public ReadOnly Property SalvageValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me._salvageValueColumn
            End Get
        End Property
        
        Public ReadOnly Property LifeYearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._lifeYearsColumn
            End Get
        End Property
        
        Public ReadOnly Property AccumulatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._accumulatedColumn
            End Get
        End Property
        
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me._rateColumn
            End Get
        End Property
        
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._activeColumn
            End Get
        End Property
        
        Public ReadOnly Property DateDisposedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dateDisposedColumn
            End Get
        End Property
        
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me._remarksColumn
            End Get
        End Property
        
        Public ReadOnly Property PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me._periodColumn
            End Get
        End Property
        
        Public ReadOnly Property OpeningColumn() As Global.System.Data.DataColumn
            Get
                Return Me._openingColumn
            End Get
        End Property
        
        Public ReadOnly Property ChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._chargeColumn
            End Get
        End Property
        
        Public ReadOnly Property ClosingColumn() As Global.System.Data.DataColumn
            Get
                Return Me._closingColumn
            End Get
        End Property
        
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me._accountColumn
            End Get
        End Property
        
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me._createdByColumn
            End Get
        End Property
        
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property RowAt(ByVal index As Integer) As tblDepreciationRow
            Get
                Return CType(Me.Rows(index),tblDepreciationRow)
            End Get
        End Property
        
        Public Sub AddRowChanging(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowChanging
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim combined As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Combine(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowChanging, combined, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub RemoveRowChanging(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowChanging
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim remaining As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Remove(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowChanging, remaining, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub AddRowChanged(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowChanged
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim combined As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Combine(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowChanged, combined, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub RemoveRowChanged(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowChanged
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim remaining As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Remove(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowChanged, remaining, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub AddRowDeleting(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowDeleting
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim combined As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Combine(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowDeleting, combined, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowDeleting
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim remaining As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Remove(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowDeleting, remaining, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub AddRowDeleted(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowDeleted
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim combined As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Combine(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowDeleted, combined, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub RemoveRowDeleted(ByVal handler As DepreciationRowChangeEventHandler)
            Dim current As DepreciationRowChangeEventHandler = Me._rowDeleted
            Dim comparand As DepreciationRowChangeEventHandler
            Do
                comparand = current
                Dim remaining As DepreciationRowChangeEventHandler = CType(Global.System.Delegate.Remove(comparand, handler),DepreciationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of DepreciationRowChangeEventHandler)(Me._rowDeleted, remaining, comparand)
            Loop While current IsNot comparand
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As tblDepreciationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddRow(ByVal Number As String, ByVal Item As String, ByVal Department1 As String, ByVal Department2 As String, ByVal Person As String, ByVal [Date] As Date, ByVal Duration As Double, ByVal Ownershipvalue As Double, ByVal Salvagevalue As Integer, ByVal Calculateflag As Double, ByVal Multiplier As Decimal, ByVal Price As Boolean, ByVal IsFromTransactionRec As Date, ByVal HasDefaultValue As String, ByVal Subtype As String, ByVal depNum As Double, ByVal SubjectCode As Double, ByVal SubjectName As Double, ByVal StartDate As String, ByVal EndDate As String) As tblDepreciationRow
            Dim rowtblDepreciationRow As tblDepreciationRow = CType(Me.NewRow,tblDepreciationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Number, Item, Department1, Department2, Person, [Date], Duration, Ownershipvalue, Salvagevalue, Calculateflag, Multiplier, Price, IsFromTransactionRec, HasDefaultValue, Subtype, depNum, SubjectCode, SubjectName, StartDate, EndDate}
            rowtblDepreciationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDepreciationRow)
            Return rowtblDepreciationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal ID As Integer) As tblDepreciationRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblDepreciationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepreciationDataTable = CType(MyBase.Clone,DepreciationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepreciationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("ID")
            Me._nameColumn = MyBase.Columns("Number")
            Me._shortCodeColumn = MyBase.Columns("Item")
            Me._typeColumn = MyBase.Columns("Department1")
            Me._groupColumn = MyBase.Columns("Department2")
            Me._statusColumn = MyBase.Columns("Person")
            Me._dateAcquiredColumn = MyBase.Columns("Date")
            Me._costColumn = MyBase.Columns("Duration")
            Me._salvageValueColumn = MyBase.Columns("Ownershipvalue")
            Me._lifeYearsColumn = MyBase.Columns("Salvagevalue")
            Me._accumulatedColumn = MyBase.Columns("Calculateflag")
            Me._rateColumn = MyBase.Columns("Multiplier")
            Me._activeColumn = MyBase.Columns("Price")
            Me._dateDisposedColumn = MyBase.Columns("IsFromTransactionRec")
            Me._remarksColumn = MyBase.Columns("HasDefaultValue")
            Me._periodColumn = MyBase.Columns("Subtype")
            Me._openingColumn = MyBase.Columns("depNum")
            Me._chargeColumn = MyBase.Columns("SubjectCode")
            Me._closingColumn = MyBase.Columns("SubjectName")
            Me._accountColumn = MyBase.Columns("StartDate")
            Me._createdByColumn = MyBase.Columns("EndDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn("Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._shortCodeColumn = New Global.System.Data.DataColumn("Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._shortCodeColumn)
            Me._typeColumn = New Global.System.Data.DataColumn("Department1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._groupColumn = New Global.System.Data.DataColumn("Department2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._groupColumn)
            Me._statusColumn = New Global.System.Data.DataColumn("Person", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statusColumn)
            Me._dateAcquiredColumn = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateAcquiredColumn)
            Me._costColumn = New Global.System.Data.DataColumn("Duration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._costColumn)
            Me._salvageValueColumn = New Global.System.Data.DataColumn("Ownershipvalue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._salvageValueColumn)
            Me._lifeYearsColumn = New Global.System.Data.DataColumn("Salvagevalue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._lifeYearsColumn)
            Me._accumulatedColumn = New Global.System.Data.DataColumn("Calculateflag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accumulatedColumn)
            Me._rateColumn = New Global.System.Data.DataColumn("Multiplier", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rateColumn)
            Me._activeColumn = New Global.System.Data.DataColumn("Price", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._activeColumn)
            Me._dateDisposedColumn = New Global.System.Data.DataColumn("IsFromTransactionRec", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateDisposedColumn)
            Me._remarksColumn = New Global.System.Data.DataColumn("HasDefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._remarksColumn)
            Me._periodColumn = New Global.System.Data.DataColumn("Subtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._periodColumn)
            Me._openingColumn = New Global.System.Data.DataColumn("depNum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._openingColumn)
            Me._chargeColumn = New Global.System.Data.DataColumn("SubjectCode", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._chargeColumn)
            Me._closingColumn = New Global.System.Data.DataColumn("SubjectName", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._closingColumn)
            Me._accountColumn = New Global.System.Data.DataColumn("StartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountColumn)
            Me._createdByColumn = New Global.System.Data.DataColumn("EndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._createdByColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._nameColumn.MaxLength = 50
            Me._shortCodeColumn.MaxLength = 10
            Me._typeColumn.MaxLength = 50
            Me._groupColumn.MaxLength = 50
            Me._statusColumn.MaxLength = 20
            Me._remarksColumn.MaxLength = 255
            Me._periodColumn.MaxLength = 7
            Me._accountColumn.MaxLength = 50
            Me._createdByColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function CreateRow() As tblDepreciationRow
            Return CType(Me.NewRow,tblDepreciationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDepreciationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDepreciationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Dim handler As DepreciationRowChangeEventHandler = Me._rowChanged
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DepreciationRowChangeEvent(CType(e.Row,tblDepreciationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Dim handler As DepreciationRowChangeEventHandler = Me._rowChanging
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DepreciationRowChangeEvent(CType(e.Row,tblDepreciationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Dim handler As DepreciationRowChangeEventHandler = Me._rowDeleted
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DepreciationRowChangeEvent(CType(e.Row,tblDepreciationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Dim handler As DepreciationRowChangeEventHandler = Me._rowDeleting
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DepreciationRowChangeEvent(CType(e.Row,tblDepreciationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblDepreciationRow)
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
            attribute2.FixedValue = "tblDepreciationDataTable"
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
    Public Class FunctionRowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _row As tblFunctionRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblFunctionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public ReadOnly Property Row() As tblFunctionRow
            Get
                Return Me._row
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class GLQtyBalRowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _row As tblGLQtyBalRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblGLQtyBalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public ReadOnly Property Row() As tblGLQtyBalRow
            Get
                Return Me._row
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BankDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMsgsRow)
        
        Private IdColumn As Global.System.Data.DataColumn
        
        Private TextColumn As Global.System.Data.DataColumn
        
        Private LanguageColumn As Global.System.Data.DataColumn
        
        Private CodeColumn As Global.System.Data.DataColumn
        
        Private SeverityColumn As Global.System.Data.DataColumn
        
        Private CreatedColumn As Global.System.Data.DataColumn
        
        Private UpdatedColumn As Global.System.Data.DataColumn
        
        Private _messageRowChanging As MessageRowChangeEventHandler
        
        Private _messageRowChanged As MessageRowChangeEventHandler
        
        Private _messageRowDeleting As MessageRowChangeEventHandler
        
        Private _messageRowDeleted As MessageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMsgs"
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
        
        Public ReadOnly Property IdColumn2() As Global.System.Data.DataColumn
            Get
                Return Me.IdColumn
            End Get
        End Property
        
        Public ReadOnly Property TextColumn2() As Global.System.Data.DataColumn
            Get
                Return Me.TextColumn
            End Get
        End Property
        
        Public ReadOnly Property LanguageColumn2() As Global.System.Data.DataColumn
            Get
                Return Me.LanguageColumn
            End Get
        End Property
        
        Public ReadOnly Property CodeColumn2() As Global.System.Data.DataColumn
            Get
                Return Me.CodeColumn
            End Get
        End Property
        
        Public ReadOnly Property SeverityColumn2() As Global.System.Data.DataColumn
            Get
                Return Me.SeverityColumn
            End Get
        End Property
        
        Public ReadOnly Property CreatedColumn2() As Global.System.Data.DataColumn
            Get
                Return Me.CreatedColumn
            End Get
        End Property
        
        Public ReadOnly Property UpdatedColumn2() As Global.System.Data.DataColumn
            Get
                Return Me.UpdatedColumn
            End Get
        End Property
        
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property RowAt(ByVal index As Integer) As tblMsgsRow
            Get
                Return CType(Me.Rows(index),tblMsgsRow)
            End Get
        End Property
        
        Public Sub AddRowChanging(ByVal handler As MessageRowChangeEventHandler)
            Dim current As MessageRowChangeEventHandler = Me._messageRowChanging
            Dim comparand As MessageRowChangeEventHandler
            Do
                comparand = current
                Dim combined As MessageRowChangeEventHandler = CType(Global.System.Delegate.Combine(comparand, handler),MessageRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MessageRowChangeEventHandler)(Me._messageRowChanging, combined, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub RemoveRowChanging(ByVal handler As MessageRowChangeEventHandler)
            Dim current As MessageRowChangeEventHandler = Me._messageRowChanging
            Dim comparand As MessageRowChangeEventHandler
            Do
                comparand = current
                Dim remaining As MessageRowChangeEventHandler = CType(Global.System.Delegate.Remove(comparand, handler),MessageRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MessageRowChangeEventHandler)(Me._messageRowChanging, remaining, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub AddRowChanged(ByVal handler As MessageRowChangeEventHandler)
            Dim current As MessageRowChangeEventHandler = Me._messageRowChanged
            Dim comparand As MessageRowChangeEventHandler
            Do
                comparand = current
                Dim combined As MessageRowChangeEventHandler = CType(Global.System.Delegate.Combine(comparand, handler),MessageRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MessageRowChangeEventHandler)(Me._messageRowChanged, combined, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub RemoveRowChanged(ByVal handler As MessageRowChangeEventHandler)
            Dim current As MessageRowChangeEventHandler = Me._messageRowChanged
            Dim comparand As MessageRowChangeEventHandler
            Do
                comparand = current
                Dim remaining As MessageRowChangeEventHandler = CType(Global.System.Delegate.Remove(comparand, handler),MessageRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MessageRowChangeEventHandler)(Me._messageRowChanged, remaining, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub AddRowDeleting(ByVal handler As MessageRowChangeEventHandler)
            Dim current As MessageRowChangeEventHandler = Me._messageRowDeleting
            Dim comparand As MessageRowChangeEventHandler
            Do
                comparand = current
                Dim combined As MessageRowChangeEventHandler = CType(Global.System.Delegate.Combine(comparand, handler),MessageRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MessageRowChangeEventHandler)(Me._messageRowDeleting, combined, comparand)
            Loop While current IsNot comparand
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal handler As MessageRowChangeEventHandler)
            Dim current As MessageRowChangeEventHandler = Me._messageRowDeleting
            Dim comparand As MessageRowChangeEventHandler
            Do
                comparand = current
                Dim remaining As MessageRowChangeEventHandler = CType(Global.System.Delegate.Remove(comparand, handler),MessageRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MessageRowChangeEventHandler)(Me._messageRowDeleting, remaining, comparand)
            Loop While current IsNot comparand
        End Sub
        
    End Class
    
End Class
