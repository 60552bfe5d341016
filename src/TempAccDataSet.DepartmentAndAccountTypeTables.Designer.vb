Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DepartmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblUnitsRow)
        
        Private _firstHelper As UnitsHelper
        
        Private _rowChangedDelegate As UnitsHelper
        
        Private _rowDeletingDelegate As UnitsHelper
        
        Private _fourthHelper As UnitsHelper
        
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
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._labelColumn
        End Function
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me._valueColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblUnitsRow
            Return CType(Me.Rows(index),tblUnitsRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._firstHelper
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim combined As UnitsHelper = CType(Global.System.Delegate.Combine(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._firstHelper, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._firstHelper
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim remaining As UnitsHelper = CType(Global.System.Delegate.Remove(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._firstHelper, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._rowChangedDelegate
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim combined As UnitsHelper = CType(Global.System.Delegate.Combine(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._rowChangedDelegate
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim remaining As UnitsHelper = CType(Global.System.Delegate.Remove(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._rowDeletingDelegate
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim combined As UnitsHelper = CType(Global.System.Delegate.Combine(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._rowDeletingDelegate
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim remaining As UnitsHelper = CType(Global.System.Delegate.Remove(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._fourthHelper
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim combined As UnitsHelper = CType(Global.System.Delegate.Combine(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._fourthHelper, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As UnitsHelper)
            Dim current As UnitsHelper = Me._fourthHelper
            Dim previous As UnitsHelper
            Do
                previous = current
                Dim remaining As UnitsHelper = CType(Global.System.Delegate.Remove(previous, handler), UnitsHelper)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._fourthHelper, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddUnitsRow(ByVal row As tblUnitsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddUnitsRow(ByVal Units As String, ByVal ParentUnit As String) As tblUnitsRow
            Dim rowtblUnitsRow As tblUnitsRow = CType(Me.NewRow,tblUnitsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Units, ParentUnit}
            rowtblUnitsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblUnitsRow)
            Return rowtblUnitsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal UnitID As Integer) As tblUnitsRow
            Return CType(Me.Rows.Find(New Object() {UnitID}),tblUnitsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepartmentDataTable = CType(MyBase.Clone,DepartmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepartmentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._labelColumn = MyBase.Columns(ResourceStrings.ect(2145491451))
            Me._valueColumn = MyBase.Columns(ResourceStrings.ect(2145491434))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._labelColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145491451), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._labelColumn)
            Me._valueColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145491434), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._labelColumn.MaxLength = 50
            Me._valueColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewUnitsRow() As tblUnitsRow
            Return CType(Me.NewRow,tblUnitsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblUnitsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblUnitsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedDelegate) Is Nothing) Then
                Dim handler As UnitsHelper = Me._rowChangedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UnitsRowChangeEvent(CType(e.Row,tblUnitsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._firstHelper) Is Nothing) Then
                Dim handler As UnitsHelper = Me._firstHelper
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UnitsRowChangeEvent(CType(e.Row,tblUnitsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._fourthHelper) Is Nothing) Then
                Dim handler As UnitsHelper = Me._fourthHelper
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UnitsRowChangeEvent(CType(e.Row,tblUnitsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingDelegate) Is Nothing) Then
                Dim handler As UnitsHelper = Me._rowDeletingDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UnitsRowChangeEvent(CType(e.Row,tblUnitsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveUnitsRow(ByVal row As tblUnitsRow)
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
            attribute2.FixedValue = ResourceStrings.ect(2145491429)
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
    Public NotInheritable Class USysUserMenuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As USysUserMenuRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As USysUserMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As USysUserMenuRow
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
    Public NotInheritable Class VoucherForPrintRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblVoucherForPrintRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblVoucherForPrintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblVoucherForPrintRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class AccountTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccountTypeRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingDelegate As AccountTypeRowChangeEventHandler
        
        Private _rowChangedDelegate As AccountTypeRowChangeEventHandler
        
        Private _rowDeletingDelegate As AccountTypeRowChangeEventHandler
        
        Private _rowDeletedDelegate As AccountTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145854191)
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
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblAccountTypeRow
            Return CType(Me.Rows(index),tblAccountTypeRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowChangingDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowChangingDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowDeletingDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowDeletingDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As AccountTypeRowChangeEventHandler)
            Dim current As AccountTypeRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As AccountTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccountTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), AccountTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAccountTypeRow(ByVal row As tblAccountTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAccountTypeRow(ByVal TypeID As Short, ByVal TypeName As String) As tblAccountTypeRow
            Dim rowtblAccountTypeRow As tblAccountTypeRow = CType(Me.NewRow,tblAccountTypeRow)
            Dim columnValuesArray() As Object = New Object() {TypeID, TypeName}
            rowtblAccountTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAccountTypeRow)
            Return rowtblAccountTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal TypeID As Short) As tblAccountTypeRow
            Return CType(Me.Rows.Find(New Object() {TypeID}),tblAccountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountTypeDataTable = CType(MyBase.Clone,AccountTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._nameColumn = MyBase.Columns(ResourceStrings.ect(2145854154))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145854154), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._nameColumn.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAccountTypeRow() As tblAccountTypeRow
            Return CType(Me.NewRow,tblAccountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAccountTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAccountTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedDelegate) Is Nothing) Then
                Dim handler As AccountTypeRowChangeEventHandler = Me._rowChangedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountTypeRowChangeEvent(CType(e.Row,tblAccountTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingDelegate) Is Nothing) Then
                Dim handler As AccountTypeRowChangeEventHandler = Me._rowChangingDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountTypeRowChangeEvent(CType(e.Row,tblAccountTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedDelegate) Is Nothing) Then
                Dim handler As AccountTypeRowChangeEventHandler = Me._rowDeletedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountTypeRowChangeEvent(CType(e.Row,tblAccountTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingDelegate) Is Nothing) Then
                Dim handler As AccountTypeRowChangeEventHandler = Me._rowDeletingDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccountTypeRowChangeEvent(CType(e.Row,tblAccountTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAccountTypeRow(ByVal row As tblAccountTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
