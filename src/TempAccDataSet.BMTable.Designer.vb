Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class BalanceDetailColumns
        Inherits Global.System.Data.TypedTableBase(Of tblACCBalanceDetailRow)
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangingHandler As AccBalanceDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangedHandler As AccBalanceDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletingHandler As AccBalanceDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletedHandler As AccBalanceDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._column02 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145702880), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column02)
            Me._column03 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145656286), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column03)
            Me._accountCode = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773845), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountCode)
            Me._column05 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774493), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column05)
            Me._column06 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774144), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column06)
            Me._column07 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907860), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column07)
            Me._column08 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907843), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column08)
            Me._column09 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907884), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column09)
            Me._column10 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907913), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774441), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892021), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908601), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908336), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908307), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column15)
            Me._amount1 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145673564), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount1)
            Me._column17 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890679), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column17)
            Me._amount2 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773722), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount2)
            Me._column19 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890659), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column19)
            Me._amount3 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773748), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount3)
            Me._column21 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890778), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column21)
            Me._amount4 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892788), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount4)
            Me._column23 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890810), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column23)
            Me._amount5 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892772), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount5)
            Me._column25 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892025), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column25)
            Me._amount6 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145694176), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount6)
            Me._amount7 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763459), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount7)
            Me._amount8 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763507), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount8)
            Me._amount9 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763490), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount9)
            Me._amount10 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763538), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount10)
            Me._amount11 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763520), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount11)
            Me._amount12 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763575), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amount12)
            Me._column33 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column33)
            Me._column34 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145891999), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column34)
            Me._column35 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908624), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column35)
            Me._category = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908660), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._category)
            Me._column37 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145908236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column37)
            Me._column38 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145891977), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column38)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._accountCode.MaxLength = 50
            Me._column05.MaxLength = 3
            Me._column07.MaxLength = 50
            Me._column08.MaxLength = 50
            Me._column09.MaxLength = 50
            Me._column10.MaxLength = 50
            Me._column13.MaxLength = 10
            Me._column14.MaxLength = 50
            Me._column15.MaxLength = 50
            Me._column33.MaxLength = 50
            Me._column35.MaxLength = 20
            Me._category.MaxLength = 20
            Me._column37.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewBalanceDetailRow() As tblACCBalanceDetailRow
            Return CType(Me.NewRow,tblACCBalanceDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblACCBalanceDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblACCBalanceDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As AccBalanceDetailRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountBalanceDetailRowChangeEvent(CType(e.Row,tblACCBalanceDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As AccBalanceDetailRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountBalanceDetailRowChangeEvent(CType(e.Row,tblACCBalanceDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As AccBalanceDetailRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountBalanceDetailRowChangeEvent(CType(e.Row,tblACCBalanceDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As AccBalanceDetailRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountBalanceDetailRowChangeEvent(CType(e.Row,tblACCBalanceDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblACCBalanceDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim complexType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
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
            complexType.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.ect(2145792002)
            attribute2.FixedValue = ResourceStrings.ect(2145513542)
            complexType.Attributes.Add(attribute2)
            complexType.Particle = sequence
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
                                Return complexType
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
            Return complexType
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class VoucherRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _voucherRow As tblVoucherRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblVoucherRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._voucherRow = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As tblVoucherRow
            Get
                Return Me._voucherRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
    Partial Public NotInheritable Class BMDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBMRow)
        
        Private _recordId As Global.System.Data.DataColumn
        
        Private _recordCode As Global.System.Data.DataColumn
        
        Private _recordName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangingHandler As MasterRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangedHandler As MasterRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletingHandler As MasterRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletedHandler As MasterRecordRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145904377)
            Me.BeginInit
            Me.InitializeColumns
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
            Me.InitializeColumnReferences
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RecordIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me._recordId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RecordCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._recordCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RecordNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._recordName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property GetRow(ByVal index As Integer) As tblBMRow
            Get
                Return CType(Me.Rows(index),tblBMRow)
            End Get
        End Property
        
        Public Sub add_RowChanging(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowChangingHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim combined As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowChangingHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub remove_RowChanging(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowChangingHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim removed As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowChangingHandler, removed, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub add_RowChanged(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowChangedHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim combined As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowChangedHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub remove_RowChanged(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowChangedHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim removed As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowChangedHandler, removed, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub add_RowDeleting(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowDeletingHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim combined As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowDeletingHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub remove_RowDeleting(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowDeletingHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim removed As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowDeletingHandler, removed, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub add_RowDeleted(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowDeletedHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim combined As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowDeletedHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub remove_RowDeleted(ByVal handler As MasterRecordRowChangeEventHandler)
            Dim current As MasterRecordRowChangeEventHandler = Me._rowDeletedHandler
            Dim original As MasterRecordRowChangeEventHandler
            Do
                original = current
                Dim removed As MasterRecordRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler),MasterRecordRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of MasterRecordRowChangeEventHandler)(Me._rowDeletedHandler, removed, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As tblBMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddRow(ByVal code As String, ByVal name As String) As tblBMRow
            Dim newRow As tblBMRow = CType(Me.NewRow,tblBMRow)
            Dim values() As Object = New Object() {Nothing, code, name}
            newRow.ItemArray = values
            Me.Rows.Add(newRow)
            Return newRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As tblBMRow
            Return CType(Me.Rows.Find(New Object() {id}),tblBMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BMDataTable = CType(MyBase.Clone,BMDataTable)
            cln.InitializeColumnReferences
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitializeColumnReferences()
            Me._recordId = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._recordCode = MyBase.Columns(ResourceStrings.ect(2145906944))
            Me._recordName = MyBase.Columns(ResourceStrings.ect(2145650252))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._recordId = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recordId)
            Me._recordCode = New Global.System.Data.DataColumn(ResourceStrings.ect(2145906944), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recordCode)
            Me._recordName = New Global.System.Data.DataColumn(ResourceStrings.ect(2145650252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._recordName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._recordId}, true))
            Me._recordId.AutoIncrement = true
            Me._recordId.AutoIncrementSeed = -1
            Me._recordId.AutoIncrementStep = -1
            Me._recordId.AllowDBNull = false
            Me._recordId.Unique = true
            Me._recordCode.MaxLength = 10
            Me._recordName.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMasterRecordRow() As tblBMRow
            Return CType(Me.NewRow,tblBMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As MasterRecordRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New MasterRecordRowChangeEvent(CType(e.Row,tblBMRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As MasterRecordRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New MasterRecordRowChangeEvent(CType(e.Row,tblBMRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As MasterRecordRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New MasterRecordRowChangeEvent(CType(e.Row,tblBMRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As MasterRecordRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New MasterRecordRowChangeEvent(CType(e.Row,tblBMRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblBMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
