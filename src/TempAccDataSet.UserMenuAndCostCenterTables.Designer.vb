Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class USysUserMenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of USysUserMenuRow)
        
        Public Sub AddRowChangedHandler(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowChanged
            Dim previous As USysUserMenuRowChangeEventHandler
            Do
                previous = current
                Dim combined As USysUserMenuRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowChanged, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowChanged
            Dim previous As USysUserMenuRowChangeEventHandler
            Do
                previous = current
                Dim remaining As USysUserMenuRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowChanged, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangingHandler(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowChanging
            Dim previous As USysUserMenuRowChangeEventHandler
            Do
                previous = current
                Dim combined As USysUserMenuRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowChanging, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowChanging
            Dim previous As USysUserMenuRowChangeEventHandler
            Do
                previous = current
                Dim remaining As USysUserMenuRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowChanging, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowDeleted
            Dim previous As USysUserMenuRowChangeEventHandler
            Do
                previous = current
                Dim combined As USysUserMenuRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowDeleted, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As USysUserMenuRowChangeEventHandler)
            Dim current As USysUserMenuRowChangeEventHandler = Me._rowDeleted
            Dim previous As USysUserMenuRowChangeEventHandler
            Do
                previous = current
                Dim remaining As USysUserMenuRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), USysUserMenuRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of USysUserMenuRowChangeEventHandler)(Me._rowDeleted, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddUSysUserMenuRow(ByVal row As USysUserMenuRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddUSysUserMenuRow(ByVal mnid As Integer, ByVal mnpid As Integer, ByVal IsActive As Boolean, ByVal MnName As String, ByVal MnRank As String) As USysUserMenuRow
            Dim rowUSysUserMenuRow As USysUserMenuRow = CType(Me.NewRow,USysUserMenuRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, mnid, mnpid, IsActive, MnName, MnRank}
            rowUSysUserMenuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUSysUserMenuRow)
            Return rowUSysUserMenuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As USysUserMenuRow
            Return CType(Me.Rows.Find(New Object() {id}),USysUserMenuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As USysUserMenuDataTable = CType(MyBase.Clone,USysUserMenuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New USysUserMenuDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._numberColumn = MyBase.Columns(ResourceStrings.ect(2145898824))
            Me._menuText = MyBase.Columns(ResourceStrings.ect(2145515804))
            Me._flagColumn = MyBase.Columns(ResourceStrings.ect(2145515785))
            Me._menuCommand = MyBase.Columns(ResourceStrings.ect(2145515835))
            Me._codeColumn = MyBase.Columns(ResourceStrings.ect(2145515829))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._numberColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145898824), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._numberColumn)
            Me._menuText = New Global.System.Data.DataColumn(ResourceStrings.ect(2145515804), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._menuText)
            Me._flagColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145515785), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._flagColumn)
            Me._menuCommand = New Global.System.Data.DataColumn(ResourceStrings.ect(2145515835), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._menuCommand)
            Me._codeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145515829), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._menuCommand.MaxLength = 50
            Me._codeColumn.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewUSysUserMenuRow() As USysUserMenuRow
            Return CType(Me.NewRow,USysUserMenuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New USysUserMenuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(USysUserMenuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Dim handler As USysUserMenuRowChangeEventHandler = Me._rowChanged
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New USysUserMenuRowChangeEvent(CType(e.Row,USysUserMenuRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Dim handler As USysUserMenuRowChangeEventHandler = Me._rowChanging
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New USysUserMenuRowChangeEvent(CType(e.Row,USysUserMenuRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Dim handler As USysUserMenuRowChangeEventHandler = Me._rowDeleted
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New USysUserMenuRowChangeEvent(CType(e.Row,USysUserMenuRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Dim handler As USysUserMenuRowChangeEventHandler = Me._rowDeleting
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New USysUserMenuRowChangeEvent(CType(e.Row,USysUserMenuRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveUSysUserMenuRow(ByVal row As USysUserMenuRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = ResourceStrings.ect(2145515810)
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
    Public NotInheritable Class RowActionEventArgs
        Inherits Global.System.EventArgs
        
        Private _detailRow As tblVoucherDetailDetail2Row
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblVoucherDetailDetail2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._detailRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As tblVoucherDetailDetail2Row
            Return Me._detailRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class UsysUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _usysUserRow As UsysUserRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As UsysUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._usysUserRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As UsysUserRow
            Return Me._usysUserRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class CostCenterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherForPrintRow)
        
        Private _rowChangedDelegate As TblVoucherForPrintRowChangeEventHandler
        
        Private _rowChangedHandler As TblVoucherForPrintRowChangeEventHandler
        
        Private _rowDeletedDelegate As TblVoucherForPrintRowChangeEventHandler
        
        Private _rowDeletedHandler As TblVoucherForPrintRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145482384)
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
            Me.InitVars
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me.IdColumn
        End Function
        
        Public Function GetTextColumn1() As Global.System.Data.DataColumn
            Return Me.TextColumn1
        End Function
        
        Public Function GetDateColumn() As Global.System.Data.DataColumn
            Return Me.DateColumn
        End Function
        
        Public Function GetTextColumn2() As Global.System.Data.DataColumn
            Return Me.TextColumn2
        End Function
        
        Public Function GetFlagColumn() As Global.System.Data.DataColumn
            Return Me.FlagColumn
        End Function
        
        Public Function GetTextColumn3() As Global.System.Data.DataColumn
            Return Me.TextColumn3
        End Function
        
        Public Function GetTextColumn4() As Global.System.Data.DataColumn
            Return Me.TextColumn4
        End Function
        
        Public Function GetTextColumn5() As Global.System.Data.DataColumn
            Return Me.TextColumn5
        End Function
        
        Public Function GetTextColumn6() As Global.System.Data.DataColumn
            Return Me.TextColumn6
        End Function
        
        Public Function GetTextColumn7() As Global.System.Data.DataColumn
            Return Me.TextColumn7
        End Function
        
        Public Function GetSmallNumberColumn() As Global.System.Data.DataColumn
            Return Me.SmallNumberColumn
        End Function
        
        Public Function GetTextColumn8() As Global.System.Data.DataColumn
            Return Me.TextColumn8
        End Function
        
        Public Function GetTextColumn9() As Global.System.Data.DataColumn
            Return Me.TextColumn9
        End Function
        
        Public Function GetTextColumn10() As Global.System.Data.DataColumn
            Return Me.TextColumn10
        End Function
        
        Public Function GetTextColumn11() As Global.System.Data.DataColumn
            Return Me.TextColumn11
        End Function
        
        Public Function GetAmountColumn1() As Global.System.Data.DataColumn
            Return Me.AmountColumn1
        End Function
        
        Public Function GetAmountColumn2() As Global.System.Data.DataColumn
            Return Me.AmountColumn2
        End Function
        
        Public Function GetAmountColumn3() As Global.System.Data.DataColumn
            Return Me.AmountColumn3
        End Function
        
        Public Function GetAmountColumn4() As Global.System.Data.DataColumn
            Return Me.AmountColumn4
        End Function
        
        Public Function GetAmountColumn5() As Global.System.Data.DataColumn
            Return Me.AmountColumn5
        End Function
        
        Public Function GetTextColumn12() As Global.System.Data.DataColumn
            Return Me.TextColumn12
        End Function
        
        Public Function GetTextColumn13() As Global.System.Data.DataColumn
            Return Me.TextColumn13
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblVoucherForPrintRow
            Return CType(Me.Rows(index),tblVoucherForPrintRow)
        End Function
        
        Public Sub AddRowChangedHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowChangedDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowChangedDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangingHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowDeletedDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowDeletedDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim combined As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As TblVoucherForPrintRowChangeEventHandler)
            Dim current As TblVoucherForPrintRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As TblVoucherForPrintRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TblVoucherForPrintRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TblVoucherForPrintRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TblVoucherForPrintRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddTblVoucherForPrintRow(ByVal row As tblVoucherForPrintRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddTblVoucherForPrintRow(ByVal text1 As String, ByVal dateValue As Date, ByVal text2 As String, ByVal flag As Boolean, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal smallNumber As Short, ByVal number1 As Double, ByVal text8 As String, ByVal text9 As String, ByVal text10 As String, ByVal amount1 As Double, ByVal amount2 As Double, ByVal amount3 As Double, ByVal amount4 As Double, ByVal amount5 As Double, ByVal text11 As String, ByVal text12 As String) As tblVoucherForPrintRow
            Dim rowtblVoucherForPrintRow As tblVoucherForPrintRow = CType(Me.NewRow,tblVoucherForPrintRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, text1, dateValue, text2, flag, text3, text4, text5, text6, text7, smallNumber, number1, text8, text9, text10, amount1, amount2, amount3, amount4, amount5, text11, text12}
            rowtblVoucherForPrintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVoucherForPrintRow)
            Return rowtblVoucherForPrintRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As tblVoucherForPrintRow
            Return CType(Me.Rows.Find(New Object() {id}),tblVoucherForPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CostCenterDataTable = CType(MyBase.Clone,CostCenterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CostCenterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.IdColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me.TextColumn1 = MyBase.Columns(ResourceStrings.ect(2145774356))
            Me.DateColumn = MyBase.Columns(ResourceStrings.ect(2145482425))
            Me.TextColumn2 = MyBase.Columns(ResourceStrings.ect(2145650586))
            Me.FlagColumn = MyBase.Columns(ResourceStrings.ect(2145482411))
            Me.TextColumn3 = MyBase.Columns(ResourceStrings.ect(2145774564))
            Me.TextColumn4 = MyBase.Columns(ResourceStrings.ect(2145774581))
            Me.TextColumn5 = MyBase.Columns(ResourceStrings.ect(2145774587))
            Me.TextColumn6 = MyBase.Columns(ResourceStrings.ect(2145650583))
            Me.TextColumn7 = MyBase.Columns(ResourceStrings.ect(2145650566))
            Me.SmallNumberColumn = MyBase.Columns(ResourceStrings.ect(2145661373))
            Me.TextColumn8 = MyBase.Columns(ResourceStrings.ect(2145482405))
            Me.TextColumn9 = MyBase.Columns(ResourceStrings.ect(2145650634))
            Me.TextColumn10 = MyBase.Columns(ResourceStrings.ect(2145650609))
            Me.TextColumn11 = MyBase.Columns(ResourceStrings.ect(2145482442))
            Me.AmountColumn1 = MyBase.Columns(ResourceStrings.ect(2145482439))
            Me.AmountColumn2 = MyBase.Columns(ResourceStrings.ect(2145482486))
            Me.AmountColumn3 = MyBase.Columns(ResourceStrings.ect(2145773722))
            Me.AmountColumn4 = MyBase.Columns(ResourceStrings.ect(2145482464))
            Me.AmountColumn5 = MyBase.Columns(ResourceStrings.ect(2145773748))
            Me.TextColumn12 = MyBase.Columns(ResourceStrings.ect(2145650297))
            Me.TextColumn13 = MyBase.Columns(ResourceStrings.ect(2145650592))
        End Sub
        
    End Class
    
End Class
