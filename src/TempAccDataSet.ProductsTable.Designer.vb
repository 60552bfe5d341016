Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AccountTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccountTypeRow)
        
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
            attribute2.FixedValue = "tblAccountTypeDataTable"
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
    Public NotInheritable Class ProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblproductsRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _firstTextColumn As Global.System.Data.DataColumn
        
        Private _secondTextColumn As Global.System.Data.DataColumn
        
        Private _thirdTextColumn As Global.System.Data.DataColumn
        
        Private _fourthTextColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangingHandlers As ProductsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangedHandlers As ProductsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletingHandlers As ProductsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletedHandlers As ProductsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblproducts"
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
        
        Public ReadOnly Property FirstTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._firstTextColumn
            End Get
        End Property
        
        Public ReadOnly Property SecondTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._secondTextColumn
            End Get
        End Property
        
        Public ReadOnly Property ThirdTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._thirdTextColumn
            End Get
        End Property
        
        Public ReadOnly Property FourthTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._fourthTextColumn
            End Get
        End Property
        
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Function GetRowAt(ByVal index As Integer) As tblproductsRow
            Return CType(Me.Rows(index),tblproductsRow)
        End Function
        
        Public Sub AddProductsRowChangingHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowChangingHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowChangingHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveProductsRowChangingHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowChangingHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowChangingHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddProductsRowChangedHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowChangedHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowChangedHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveProductsRowChangedHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowChangedHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowChangedHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddProductsRowDeletingHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowDeletingHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowDeletingHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveProductsRowDeletingHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowDeletingHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowDeletingHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddProductsRowDeletedHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowDeletedHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowDeletedHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveProductsRowDeletedHandler(ByVal handler As ProductsRowChangeEventHandler)
            Dim current As ProductsRowChangeEventHandler = Me._rowDeletedHandlers
            Dim previous As ProductsRowChangeEventHandler
            Do
                previous = current
                Dim updated As ProductsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ProductsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProductsRowChangeEventHandler)(Me._rowDeletedHandlers, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddProductsRow(ByVal row As tblproductsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddProductsRow(ByVal productname As String, ByVal description As String, ByVal accountname As String, ByVal accountparent As String) As tblproductsRow
            Dim rowtblproductsRow As tblproductsRow = CType(Me.NewRow,tblproductsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, productname, description, accountname, accountparent}
            rowtblproductsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblproductsRow)
            Return rowtblproductsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As tblproductsRow
            Return CType(Me.Rows.Find(New Object() {id}),tblproductsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductsDataTable = CType(MyBase.Clone,ProductsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("id")
            Me._firstTextColumn = MyBase.Columns("productname")
            Me._secondTextColumn = MyBase.Columns("description")
            Me._thirdTextColumn = MyBase.Columns("accountname")
            Me._fourthTextColumn = MyBase.Columns("accountparent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._firstTextColumn = New Global.System.Data.DataColumn("productname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._firstTextColumn)
            Me._secondTextColumn = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._secondTextColumn)
            Me._thirdTextColumn = New Global.System.Data.DataColumn("accountname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._thirdTextColumn)
            Me._fourthTextColumn = New Global.System.Data.DataColumn("accountparent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._fourthTextColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tblproductsPK1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._firstTextColumn.MaxLength = 50
            Me._secondTextColumn.MaxLength = 50
            Me._thirdTextColumn.MaxLength = 50
            Me._fourthTextColumn.MaxLength = 50
            MyBase.Columns.Add("科目码", GetType(String))
            MyBase.Columns.Add("科目名称", GetType(String))
            MyBase.Columns.Add("科目码及名称", GetType(String))
            MyBase.Columns.Add("fzhs", GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewProductsRow() As tblproductsRow
            Return CType(Me.NewRow,tblproductsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblproductsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblproductsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandlers) Is Nothing) Then
                Dim handler As ProductsRowChangeEventHandler = Me._rowChangedHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProductsRowChangeEvent(CType(e.Row,tblproductsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandlers) Is Nothing) Then
                Dim handler As ProductsRowChangeEventHandler = Me._rowChangingHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProductsRowChangeEvent(CType(e.Row,tblproductsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandlers) Is Nothing) Then
                Dim handler As ProductsRowChangeEventHandler = Me._rowDeletedHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProductsRowChangeEvent(CType(e.Row,tblproductsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandlers) Is Nothing) Then
                Dim handler As ProductsRowChangeEventHandler = Me._rowDeletingHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProductsRowChangeEvent(CType(e.Row,tblproductsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveProductsRow(ByVal row As tblproductsRow)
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
            attribute2.FixedValue = "tblproductsDataTable"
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
    Public NotInheritable Class BLOBRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblBLOBRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblBLOBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public ReadOnly Property Row() As tblBLOBRow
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
    Partial Public NotInheritable Class CurrencyDataTable2
        Inherits Global.System.Data.TypedTableBase(Of tblCurrencyRow)
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _currencyRowChanging As CurrencyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _currencyRowChanged As CurrencyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _currencyRowDeleting As CurrencyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _currencyRowDeleted As CurrencyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCurrency"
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
                Return Me.CurrencyId
            End Get
        End Property
        
        Public ReadOnly Property FirstTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.CurrencyCode
            End Get
        End Property
        
        Public ReadOnly Property SecondTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.CurrencyName
            End Get
        End Property
        
        Public ReadOnly Property ThirdTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Symbol
            End Get
        End Property
        
        Public ReadOnly Property FirstAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.BuyRate
            End Get
        End Property
        
        Public ReadOnly Property SecondAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.SellRate
            End Get
        End Property
        
        Public ReadOnly Property ThirdAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Factor
            End Get
        End Property
        
        Public ReadOnly Property CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.DecimalPlaces
            End Get
        End Property
        
        Public ReadOnly Property LastTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Remarks
            End Get
        End Property
        
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Function GetRowAt(ByVal index As Integer) As tblCurrencyRow
            Return CType(Me.Rows(index),tblCurrencyRow)
        End Function
        
        Public Sub AddCurrencyRowChangingHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowChanging
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowChanging, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveCurrencyRowChangingHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowChanging
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowChanging, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddCurrencyRowChangedHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowChanged
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowChanged, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveCurrencyRowChangedHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowChanged
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowChanged, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddCurrencyRowDeletingHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowDeleting
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowDeleting, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveCurrencyRowDeletingHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowDeleting
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowDeleting, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddCurrencyRowDeletedHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowDeleted
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowDeleted, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveCurrencyRowDeletedHandler(ByVal handler As CurrencyRowChangeEventHandler)
            Dim current As CurrencyRowChangeEventHandler = Me._currencyRowDeleted
            Dim previous As CurrencyRowChangeEventHandler
            Do
                previous = current
                Dim updated As CurrencyRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CurrencyRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CurrencyRowChangeEventHandler)(Me._currencyRowDeleted, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddCurrencyRow(ByVal row As tblCurrencyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddCurrencyRow(ByVal currencyname As String, ByVal currencysymbol As String, ByVal currencyvalueinpound As String, ByVal currencyvalueinusd As Double, ByVal currencyvalueineuro As Double, ByVal currencyform As Double, ByVal accountname As Integer, ByVal accountparent As String) As tblCurrencyRow
            Dim rowtblCurrencyRow As tblCurrencyRow = CType(Me.NewRow,tblCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, currencyname, currencysymbol, currencyvalueinpound, currencyvalueinusd, currencyvalueineuro, currencyform, accountname, accountparent}
            rowtblCurrencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCurrencyRow)
            Return rowtblCurrencyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As tblCurrencyRow
            Return CType(Me.Rows.Find(New Object() {id}),tblCurrencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CurrencyDataTable2 = CType(MyBase.Clone,CurrencyDataTable2)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CurrencyDataTable2()
        End Function
        
    End Class
    
End Class
