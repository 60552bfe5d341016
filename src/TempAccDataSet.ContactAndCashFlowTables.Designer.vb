Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class StatementDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherDetailDetail2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblVoucherDetailDetail2Row)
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
            attribute2.FixedValue = "tblVoucherDetailDetail2DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMember("Item")>  _
    Public NotInheritable Class ContactDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsysUserRow)
        
        Private _userIdColumn As Global.System.Data.DataColumn
        
        Private _userNameColumn As Global.System.Data.DataColumn
        
        Private _fullNameColumn As Global.System.Data.DataColumn
        
        Private _levelColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As UsysUserRowChangeEventHandler
        
        Private _rowChangedHandler As UsysUserRowChangeEventHandler
        
        Private _rowDeletingHandler As UsysUserRowChangeEventHandler
        
        Private _rowDeletedHandler As UsysUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UsysUser"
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
        
        Public Function UserIdColumn() As Global.System.Data.DataColumn
            Return Me._userIdColumn
        End Function
        
        Public Function UserNameColumn() As Global.System.Data.DataColumn
            Return Me._userNameColumn
        End Function
        
        Public Function FullNameColumn() As Global.System.Data.DataColumn
            Return Me._fullNameColumn
        End Function
        
        Public Function LevelColumn() As Global.System.Data.DataColumn
            Return Me._levelColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As UsysUserRow
            Return CType(Me.Rows(index),UsysUserRow)
        End Function
        
        Public Sub AddRowChanging(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim combined As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChanging(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim remaining As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChanged(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim combined As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChanged(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim remaining As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeleting(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim combined As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim remaining As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeleted(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim combined As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeleted(ByVal value As UsysUserRowChangeEventHandler)
            Dim current As UsysUserRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As UsysUserRowChangeEventHandler
            Do
                previous = current
                Dim remaining As UsysUserRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),UsysUserRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of UsysUserRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As UsysUserRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddUserRow(ByVal userName As String, ByVal fullName As String, ByVal level As Integer) As UsysUserRow
            Dim rowUsysUserRow As UsysUserRow = CType(Me.NewRow,UsysUserRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, userName, fullName, level}
            rowUsysUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsysUserRow)
            Return rowUsysUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByUserId(ByVal userId As Integer) As UsysUserRow
            Return CType(Me.Rows.Find(New Object() {userId}),UsysUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempAccDataSet.ContactDataTable = CType(MyBase.Clone,TempAccDataSet.ContactDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempAccDataSet.ContactDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._userIdColumn = MyBase.Columns("columnID")
            Me._userNameColumn = MyBase.Columns("columnName")
            Me._fullNameColumn = MyBase.Columns("columnPassword")
            Me._levelColumn = MyBase.Columns("columnUserLevel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._userIdColumn = New Global.System.Data.DataColumn("columnID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._userIdColumn)
            Me._userNameColumn = New Global.System.Data.DataColumn("columnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._userNameColumn)
            Me._fullNameColumn = New Global.System.Data.DataColumn("columnPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._fullNameColumn)
            Me._levelColumn = New Global.System.Data.DataColumn("columnUserLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._levelColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._userIdColumn}, true))
            Me._userIdColumn.AutoIncrement = true
            Me._userIdColumn.AutoIncrementSeed = -1
            Me._userIdColumn.AutoIncrementStep = -1
            Me._userIdColumn.AllowDBNull = false
            Me._userIdColumn.Unique = true
            Me._userNameColumn.MaxLength = 15
            Me._fullNameColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewUsysUserRow() As UsysUserRow
            Return CType(Me.NewRow,UsysUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsysUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsysUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As UsysUserRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsysUserRowChangeEvent(CType(e.Row,UsysUserRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As UsysUserRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsysUserRowChangeEvent(CType(e.Row,UsysUserRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As UsysUserRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsysUserRowChangeEvent(CType(e.Row,UsysUserRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As UsysUserRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsysUserRowChangeEvent(CType(e.Row,UsysUserRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As UsysUserRow)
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
            attribute2.FixedValue = "UsysUserDataTable"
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
    Public NotInheritable Class ACCBalanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _balanceRow As tblACCBalanceRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblACCBalanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._balanceRow = row
            Me._action = action
        End Sub
        
        Public Function Row() As tblACCBalanceRow
            Return Me._balanceRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class VoucherTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _voucherTypeRow As tblVoucherTypeRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblVoucherTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._voucherTypeRow = row
            Me._action = action
        End Sub
        
        Public Function Row() As tblVoucherTypeRow
            Return Me._voucherTypeRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMember("Item")>  _
    Partial Public NotInheritable Class CashFlowDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCashFlowRow)
        
        Private _firstColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _activeColumn As Global.System.Data.DataColumn
        
        Private _amountColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As CashFlowRowChangeEventHandler
        
        Private _rowChangedHandler As CashFlowRowChangeEventHandler
        
        Private _rowDeletingHandler As CashFlowRowChangeEventHandler
        
        Private _rowDeletedHandler As CashFlowRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCashFlow"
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
        
        Public Function FirstColumn() As Global.System.Data.DataColumn
            Return Me._firstColumn
        End Function
        
        Public Function SecondColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function ThirdColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function FourthColumn() As Global.System.Data.DataColumn
            Return Me._activeColumn
        End Function
        
        Public Function FifthColumn() As Global.System.Data.DataColumn
            Return Me._amountColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblCashFlowRow
            Return CType(Me.Rows(index),tblCashFlowRow)
        End Function
        
        Public Sub AddRowChanging(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim combined As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChanging(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChanged(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim combined As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChanged(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeleting(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim combined As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeleted(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim combined As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeleted(ByVal value As CashFlowRowChangeEventHandler)
            Dim current As CashFlowRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As CashFlowRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CashFlowRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),CashFlowRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CashFlowRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblCashFlowRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddCashFlowRow(ByVal code As String, ByVal name As String, ByVal active As Boolean, ByVal amount As Decimal) As tblCashFlowRow
            Dim rowtblCashFlowRow As tblCashFlowRow = CType(Me.NewRow,tblCashFlowRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, code, name, active, amount}
            rowtblCashFlowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCashFlowRow)
            Return rowtblCashFlowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByKey(ByVal key As Integer) As tblCashFlowRow
            Return CType(Me.Rows.Find(New Object() {key}),tblCashFlowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempAccDataSet.CashFlowDataTable = CType(MyBase.Clone,TempAccDataSet.CashFlowDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempAccDataSet.CashFlowDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._firstColumn = MyBase.Columns("columnCFID")
            Me._codeColumn = MyBase.Columns("columnCFRef")
            Me._nameColumn = MyBase.Columns("columnCFName")
            Me._activeColumn = MyBase.Columns("columnCDFlag")
            Me._amountColumn = MyBase.Columns("columnAmount")
        End Sub
        
    End Class
    
End Class
