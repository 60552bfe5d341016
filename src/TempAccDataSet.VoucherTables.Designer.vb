Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class VoucherDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherDetailRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _intColumn1 As Global.System.Data.DataColumn
        
        Private _accountCodeColumn As Global.System.Data.DataColumn
        
        Private _accountNameColumn As Global.System.Data.DataColumn
        
        Private _debitColumn As Global.System.Data.DataColumn
        
        Private _creditColumn As Global.System.Data.DataColumn
        
        Private _currencyColumn As Global.System.Data.DataColumn
        
        Private _decimalColumn1 As Global.System.Data.DataColumn
        
        Private _baseAmountColumn As Global.System.Data.DataColumn
        
        Private _doubleColumn2 As Global.System.Data.DataColumn
        
        Private _decimalColumn2 As Global.System.Data.DataColumn
        
        Private _decimalColumn3 As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _costCenterColumn As Global.System.Data.DataColumn
        
        Private _dateColumn As Global.System.Data.DataColumn
        
        Private _departmentColumn As Global.System.Data.DataColumn
        
        Private _boolColumn1 As Global.System.Data.DataColumn
        
        Private _boolColumn2 As Global.System.Data.DataColumn
        
        Private _boolColumn3 As Global.System.Data.DataColumn
        
        Private _boolColumn4 As Global.System.Data.DataColumn
        
        Private _batchColumn As Global.System.Data.DataColumn
        
        Private _boolColumn6 As Global.System.Data.DataColumn
        
        Private _textColumn7 As Global.System.Data.DataColumn
        
        Private _createdColumn As Global.System.Data.DataColumn
        
        Private _modifiedColumn As Global.System.Data.DataColumn
        
        Private _modifiedByColumn As Global.System.Data.DataColumn
        
        Private _exportedColumn As Global.System.Data.DataColumn
        
        Private _commentColumn As Global.System.Data.DataColumn
        
        Private _quantityColumn As Global.System.Data.DataColumn
        
        Private _intColumn4 As Global.System.Data.DataColumn
        
        Private _intColumn5 As Global.System.Data.DataColumn
        
        Private _textColumn14 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VoucherDetailDataTable = CType(MyBase.Clone,VoucherDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VoucherDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("id")
            Me._intColumn1 = MyBase.Columns("VoucherId")
            Me._accountCodeColumn = MyBase.Columns("itemname")
            Me._accountNameColumn = MyBase.Columns("qty")
            Me._debitColumn = MyBase.Columns("Total")
            Me._creditColumn = MyBase.Columns("cost")
            Me._currencyColumn = MyBase.Columns("price")
            Me._decimalColumn1 = MyBase.Columns("UnitDiscount")
            Me._baseAmountColumn = MyBase.Columns("entryDate")
            Me._doubleColumn2 = MyBase.Columns("discount")
            Me._decimalColumn2 = MyBase.Columns("RegDate")
            Me._decimalColumn3 = MyBase.Columns("regTime")
            Me._notesColumn = MyBase.Columns("serialnumber")
            Me._costCenterColumn = MyBase.Columns("serviceRemarks")
            Me._dateColumn = MyBase.Columns("expiryDate")
            Me._departmentColumn = MyBase.Columns("voucherCode")
            Me._boolColumn1 = MyBase.Columns("isService")
            Me._boolColumn2 = MyBase.Columns("isconsignment")
            Me._boolColumn3 = MyBase.Columns("costNo")
            Me._boolColumn4 = MyBase.Columns("tradeCost")
            Me._batchColumn = MyBase.Columns("batch")
            Me._boolColumn6 = MyBase.Columns("traceNo")
            Me._textColumn7 = MyBase.Columns("projectName")
            Me._createdColumn = MyBase.Columns("opName")
            Me._modifiedColumn = MyBase.Columns("staffName")
            Me._modifiedByColumn = MyBase.Columns("departmentName")
            Me._exportedColumn = MyBase.Columns("serialType")
            Me._commentColumn = MyBase.Columns("barCode")
            Me._quantityColumn = MyBase.Columns("storeName")
            Me._intColumn4 = MyBase.Columns("unitQty")
            Me._intColumn5 = MyBase.Columns("parentUnitQty")
            Me._textColumn14 = MyBase.Columns("replaced")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._intColumn1 = New Global.System.Data.DataColumn("VoucherId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._intColumn1)
            Me._accountCodeColumn = New Global.System.Data.DataColumn("itemname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountCodeColumn)
            Me._accountNameColumn = New Global.System.Data.DataColumn("qty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountNameColumn)
            Me._debitColumn = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._debitColumn)
            Me._creditColumn = New Global.System.Data.DataColumn("cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._creditColumn)
            Me._currencyColumn = New Global.System.Data.DataColumn("price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._currencyColumn)
            Me._decimalColumn1 = New Global.System.Data.DataColumn("UnitDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._decimalColumn1)
            Me._baseAmountColumn = New Global.System.Data.DataColumn("entryDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._baseAmountColumn)
            Me._doubleColumn2 = New Global.System.Data.DataColumn("discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._doubleColumn2)
            Me._decimalColumn2 = New Global.System.Data.DataColumn("RegDate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._decimalColumn2)
            Me._decimalColumn3 = New Global.System.Data.DataColumn("regTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._decimalColumn3)
            Me._notesColumn = New Global.System.Data.DataColumn("serialnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._costCenterColumn = New Global.System.Data.DataColumn("serviceRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._costCenterColumn)
            Me._dateColumn = New Global.System.Data.DataColumn("expiryDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn)
            Me._departmentColumn = New Global.System.Data.DataColumn("voucherCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._departmentColumn)
            Me._boolColumn1 = New Global.System.Data.DataColumn("isService", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumn1)
            Me._boolColumn2 = New Global.System.Data.DataColumn("isconsignment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumn2)
            Me._boolColumn3 = New Global.System.Data.DataColumn("costNo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumn3)
            Me._boolColumn4 = New Global.System.Data.DataColumn("tradeCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumn4)
            Me._batchColumn = New Global.System.Data.DataColumn("batch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._batchColumn)
            Me._boolColumn6 = New Global.System.Data.DataColumn("traceNo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumn6)
            Me._textColumn7 = New Global.System.Data.DataColumn("projectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn7)
            Me._createdColumn = New Global.System.Data.DataColumn("opName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._createdColumn)
            Me._modifiedColumn = New Global.System.Data.DataColumn("staffName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._modifiedColumn)
            Me._modifiedByColumn = New Global.System.Data.DataColumn("departmentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._modifiedByColumn)
            Me._exportedColumn = New Global.System.Data.DataColumn("serialType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._exportedColumn)
            Me._commentColumn = New Global.System.Data.DataColumn("barCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._commentColumn)
            Me._quantityColumn = New Global.System.Data.DataColumn("storeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._quantityColumn)
            Me._intColumn4 = New Global.System.Data.DataColumn("unitQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._intColumn4)
            Me._intColumn5 = New Global.System.Data.DataColumn("parentUnitQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._intColumn5)
            Me._textColumn14 = New Global.System.Data.DataColumn("replaced", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn14)
            ' Columns PostingComponent, BillingComponent and MasterDetailComponent write to a voucher line.
            MyBase.Columns.Add("摘要", GetType(String))
            MyBase.Columns.Add("账户", GetType(String))
            MyBase.Columns.Add("发生额_借", GetType(Decimal))
            MyBase.Columns.Add("发生额_贷", GetType(Decimal))
            MyBase.Columns.Add("余额", GetType(Decimal))
            MyBase.Columns.Add("记录方式", GetType(String))
            MyBase.Columns.Add("行号", GetType(Integer))
            MyBase.Columns.Add("数量", GetType(Decimal))
            MyBase.Columns.Add("外币金额", GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_BB, GetType(String))
            MyBase.Columns.Add(dj.JJ_HL, GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_DFJE, GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_FPHM_XZ, GetType(String))
            MyBase.Columns.Add(dj.JJ_KJKM, GetType(String))
            MyBase.Columns.Add(dj.JJ_BQJFJE, GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_BQDFJE, GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_JFJE, GetType(Decimal))
            MyBase.Columns.Add(dj.JJ_JFJE_DB, GetType(Decimal))
            MyBase.Columns.Add("单据类型", GetType(String))
            MyBase.Columns.Add("核对", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._accountCodeColumn.MaxLength = 60
            Me._debitColumn.MaxLength = 50
            Me._creditColumn.MaxLength = 50
            Me._notesColumn.MaxLength = 8
            Me._costCenterColumn.MaxLength = 8
            Me._departmentColumn.MaxLength = 10
            Me._textColumn7.MaxLength = 50
            Me._createdColumn.MaxLength = 50
            Me._modifiedColumn.MaxLength = 50
            Me._modifiedByColumn.MaxLength = 50
            Me._exportedColumn.MaxLength = 50
            Me._commentColumn.MaxLength = 50
            Me._quantityColumn.MaxLength = 50
            Me._textColumn14.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewVoucherDetailRow() As tblVoucherDetailRow
            Return CType(Me.NewRow,tblVoucherDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVoucherDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVoucherDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblVoucherDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent tblVoucherDetailRowChanged(Me, New VoucherDetailRowChangeEvent(CType(e.Row,tblVoucherDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblVoucherDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent tblVoucherDetailRowChanging(Me, New VoucherDetailRowChangeEvent(CType(e.Row,tblVoucherDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblVoucherDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblVoucherDetailRowDeleted(Me, New VoucherDetailRowChangeEvent(CType(e.Row,tblVoucherDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblVoucherDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblVoucherDetailRowDeleting(Me, New VoucherDetailRowChangeEvent(CType(e.Row,tblVoucherDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveVoucherDetailRow(ByVal row As tblVoucherDetailRow)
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
            attribute2.FixedValue = "tblVoucherDetailDataTable"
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
    Public NotInheritable Class VoucherDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _detailRow As tblVoucherDetailRow
        
        Private _detailAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblVoucherDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._detailRow = row
            Me._detailAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblVoucherDetailRow
            Get
                Return Me._detailRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._detailAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class VoucherTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherTypeRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _typeNameColumn As Global.System.Data.DataColumn
        
        Private _typeDescriptionColumn As Global.System.Data.DataColumn
        
        Public Event TypeRowChanging As VoucherTypeRowChangeEventHandler
        
        Public Event TypeRowChanged As VoucherTypeRowChangeEventHandler
        
        Public Event TypeRowDeleting As VoucherTypeRowChangeEventHandler
        
        Public Event TypeRowDeleted As VoucherTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVoucherType"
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
        
        Public ReadOnly Property TypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeNameColumn
            End Get
        End Property
        
        Public ReadOnly Property TypeDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeDescriptionColumn
            End Get
        End Property
        
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Function GetVoucherTypeRowAt(ByVal index As Integer) As tblVoucherTypeRow
            Return CType(Me.Rows(index),tblVoucherTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddVoucherTypeRow(ByVal row As tblVoucherTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddVoucherTypeRowFromValues(ByVal voucherType As String, ByVal entryType As String) As tblVoucherTypeRow
            Dim rowtblVoucherTypeRow As tblVoucherTypeRow = CType(Me.NewRow,tblVoucherTypeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, voucherType, entryType}
            rowtblVoucherTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVoucherTypeRow)
            Return rowtblVoucherTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindVoucherTypeRow(ByVal id As Integer) As tblVoucherTypeRow
            Return CType(Me.Rows.Find(New Object() {id}),tblVoucherTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VoucherTypeDataTable = CType(MyBase.Clone,VoucherTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VoucherTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("id")
            Me._typeNameColumn = MyBase.Columns("voucherType")
            Me._typeDescriptionColumn = MyBase.Columns("entryType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._typeNameColumn = New Global.System.Data.DataColumn("voucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeNameColumn)
            Me._typeDescriptionColumn = New Global.System.Data.DataColumn("entryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeDescriptionColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._typeNameColumn.MaxLength = 50
            Me._typeDescriptionColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewVoucherTypeRow() As tblVoucherTypeRow
            Return CType(Me.NewRow,tblVoucherTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVoucherTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVoucherTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TypeRowChangedEvent) Is Nothing) Then
                RaiseEvent TypeRowChanged(Me, New VoucherTypeRowChangeEvent(CType(e.Row,tblVoucherTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TypeRowChangingEvent) Is Nothing) Then
                RaiseEvent TypeRowChanging(Me, New VoucherTypeRowChangeEvent(CType(e.Row,tblVoucherTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TypeRowDeleted(Me, New VoucherTypeRowChangeEvent(CType(e.Row,tblVoucherTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TypeRowDeleting(Me, New VoucherTypeRowChangeEvent(CType(e.Row,tblVoucherTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveVoucherTypeRow(ByVal row As tblVoucherTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
