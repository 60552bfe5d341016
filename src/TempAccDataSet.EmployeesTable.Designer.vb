Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class BMDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function BuildBMTableSchema(ByVal dataSet As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim ms As Global.System.IO.MemoryStream
            Dim s As Global.System.IO.MemoryStream
            Dim type As New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As New TempAccDataSet()
            Dim any1 As New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblBudgetaryAccountsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If dataSet.Contains(dsSchema.TargetNamespace) Then
                ms = New Global.System.IO.MemoryStream()
                s = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(ms)
                    Dim schemas As Global.System.Collections.IEnumerator = dataSet.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s.SetLength(0)
                        schema.Write(s)
                        If (ms.Length = s.Length) Then
                            ms.Position = 0
                            s.Position = 0
                            
                            Do While ((ms.Position <> ms.Length)  _
                                        AndAlso (ms.ReadByte = s.ReadByte))
                                
                                
                            Loop
                            If (ms.Position = ms.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (ms) Is Nothing) Then
                        ms.Close
                    End If
                    If (Not (s) Is Nothing) Then
                        s.Close
                    End If
                End Try
            End If
            dataSet.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class ChartOfAccountsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _chartOfAccountsRow As tblChartofAccountsRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblChartofAccountsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._chartOfAccountsRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetChartOfAccountsRow() As tblChartofAccountsRow
            Return Me._chartOfAccountsRow
        End Function
        
        Public Function GetRowAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMember("Item")>  _
    Public NotInheritable Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEmployeesRow)
        
        Private _employeeIdColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _addressColumn As Global.System.Data.DataColumn
        
        Private _startDateColumn As Global.System.Data.DataColumn
        
        Private _endDateColumn As Global.System.Data.DataColumn
        
        Private _departmentColumn As Global.System.Data.DataColumn
        
        Private _statusColumn As Global.System.Data.DataColumn
        
        Private _photoColumn As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _ageColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _changingHandler As EmployeeRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _changedHandler As EmployeeRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _deletingHandler As EmployeeRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _deletedHandler As EmployeeRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEmployees"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        Public Function EmployeeIdColumn() As Global.System.Data.DataColumn
            Return Me._employeeIdColumn
        End Function
        
        Public Function NameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function CodeColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function AddressColumn() As Global.System.Data.DataColumn
            Return Me._addressColumn
        End Function
        
        Public Function StartDateColumn() As Global.System.Data.DataColumn
            Return Me._startDateColumn
        End Function
        
        Public Function EndDateColumn() As Global.System.Data.DataColumn
            Return Me._endDateColumn
        End Function
        
        Public Function DepartmentColumn() As Global.System.Data.DataColumn
            Return Me._departmentColumn
        End Function
        
        Public Function StatusColumn() As Global.System.Data.DataColumn
            Return Me._statusColumn
        End Function
        
        Public Function PhotoColumn() As Global.System.Data.DataColumn
            Return Me._photoColumn
        End Function
        
        Public Function NotesColumn() As Global.System.Data.DataColumn
            Return Me._notesColumn
        End Function
        
        Public Function AgeColumn() As Global.System.Data.DataColumn
            Return Me._ageColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetEmployeeRow(ByVal index As Integer) As tblEmployeesRow
            Return CType(Me.Rows(index),tblEmployeesRow)
        End Function
        
        Public Sub AddEmployeeRowChangingHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._changingHandler = CType(Global.System.Delegate.Combine(Me._changingHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        Public Sub RemoveEmployeeRowChangingHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._changingHandler = CType(Global.System.Delegate.Remove(Me._changingHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        Public Sub AddEmployeeRowChangedHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._changedHandler = CType(Global.System.Delegate.Combine(Me._changedHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        Public Sub RemoveEmployeeRowChangedHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._changedHandler = CType(Global.System.Delegate.Remove(Me._changedHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        Public Sub AddEmployeeRowDeletingHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._deletingHandler = CType(Global.System.Delegate.Combine(Me._deletingHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        Public Sub RemoveEmployeeRowDeletingHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._deletingHandler = CType(Global.System.Delegate.Remove(Me._deletingHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        Public Sub AddEmployeeRowDeletedHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._deletedHandler = CType(Global.System.Delegate.Combine(Me._deletedHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        Public Sub RemoveEmployeeRowDeletedHandler(ByVal handler As EmployeeRowChangeHandler)
            Me._deletedHandler = CType(Global.System.Delegate.Remove(Me._deletedHandler, handler),EmployeeRowChangeHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddEmployeeRow(ByVal row As tblEmployeesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddEmployeeRowFromValues(ByVal EmployeeName As String, ByVal TaxCode As String, ByVal Position As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal Phone As String, ByVal Email As String, ByVal Image() As Byte, ByVal Comments As String, ByVal UserID As Integer) As tblEmployeesRow
            Dim rowtblEmployeesRow As tblEmployeesRow = CType(Me.NewRow,tblEmployeesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EmployeeName, TaxCode, Position, FromDate, ToDate, Phone, Email, Image, Comments, UserID}
            rowtblEmployeesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEmployeesRow)
            Return rowtblEmployeesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindEmployeeRow(ByVal EmployeeID As Integer) As tblEmployeesRow
            Return CType(Me.Rows.Find(New Object() {EmployeeID}),tblEmployeesRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeesDataTable = CType(MyBase.Clone,EmployeesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeesDataTable()
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._employeeIdColumn = MyBase.Columns("EmployeeID")
            Me._nameColumn = MyBase.Columns("EmployeeName")
            Me._codeColumn = MyBase.Columns("TaxCode")
            Me._addressColumn = MyBase.Columns("Position")
            Me._startDateColumn = MyBase.Columns("FromDate")
            Me._endDateColumn = MyBase.Columns("ToDate")
            Me._departmentColumn = MyBase.Columns("Phone")
            Me._statusColumn = MyBase.Columns("Email")
            Me._photoColumn = MyBase.Columns("Image")
            Me._notesColumn = MyBase.Columns("Comments")
            Me._ageColumn = MyBase.Columns("UserID")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._employeeIdColumn = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._employeeIdColumn)
            Me._nameColumn = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._codeColumn = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._addressColumn = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._addressColumn)
            Me._startDateColumn = New Global.System.Data.DataColumn("FromDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._startDateColumn)
            Me._endDateColumn = New Global.System.Data.DataColumn("ToDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._endDateColumn)
            Me._departmentColumn = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._departmentColumn)
            Me._statusColumn = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statusColumn)
            Me._photoColumn = New Global.System.Data.DataColumn("Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._photoColumn)
            Me._notesColumn = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._ageColumn = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ageColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._employeeIdColumn}, true))
            Me._employeeIdColumn.AutoIncrement = true
            Me._employeeIdColumn.AutoIncrementSeed = -1
            Me._employeeIdColumn.AutoIncrementStep = -1
            Me._employeeIdColumn.AllowDBNull = false
            Me._employeeIdColumn.Unique = true
            Me._nameColumn.MaxLength = 50
            Me._codeColumn.MaxLength = 40
            Me._addressColumn.MaxLength = 60
            Me._departmentColumn.MaxLength = 48
            Me._statusColumn.MaxLength = 8
            Me._notesColumn.MaxLength = 536870910
            MyBase.Columns.Add("ID", GetType(Integer))
            MyBase.Columns.Add("客户编号", GetType(String))
            MyBase.Columns.Add("客户名称", GetType(String))
            MyBase.Columns.Add("客户简拼", GetType(String))
            MyBase.Columns.Add("分类", GetType(String))
            MyBase.Columns.Add("联系人", GetType(String))
            MyBase.Columns.Add("手机号码", GetType(String))
            MyBase.Columns.Add("长途电话", GetType(String))
            MyBase.Columns.Add("QQ号码", GetType(String))
            MyBase.Columns.Add("邮箱", GetType(String))
            MyBase.Columns.Add("地址", GetType(String))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewEmployeeRow() As tblEmployeesRow
            Return CType(Me.NewRow,tblEmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEmployeesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._changedHandler) Is Nothing) Then
                Me._changedHandler.Invoke(Me, New EmployeeRowChangeEventArgs(CType(e.Row,tblEmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._changingHandler) Is Nothing) Then
                Me._changingHandler.Invoke(Me, New EmployeeRowChangeEventArgs(CType(e.Row,tblEmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._deletedHandler) Is Nothing) Then
                Me._deletedHandler.Invoke(Me, New EmployeeRowChangeEventArgs(CType(e.Row,tblEmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._deletingHandler) Is Nothing) Then
                Me._deletingHandler.Invoke(Me, New EmployeeRowChangeEventArgs(CType(e.Row,tblEmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmployeeRow(ByVal row As tblEmployeesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function BuildEmployeesTableSchema(ByVal dataSet As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim ms As Global.System.IO.MemoryStream
            Dim s As Global.System.IO.MemoryStream
            Dim type As New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As New TempAccDataSet()
            Dim any1 As New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblEmployeesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If dataSet.Contains(dsSchema.TargetNamespace) Then
                ms = New Global.System.IO.MemoryStream()
                s = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(ms)
                    Dim schemas As Global.System.Collections.IEnumerator = dataSet.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s.SetLength(0)
                        schema.Write(s)
                        If (ms.Length = s.Length) Then
                            ms.Position = 0
                            s.Position = 0
                            
                            Do While ((ms.Position <> ms.Length)  _
                                        AndAlso (ms.ReadByte = s.ReadByte))
                                
                                
                            Loop
                            If (ms.Position = ms.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (ms) Is Nothing) Then
                        ms.Close
                    End If
                    If (Not (s) Is Nothing) Then
                        s.Close
                    End If
                End Try
            End If
            dataSet.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Reflection.DefaultMember("Item"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class GLPnLDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLPnLRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _accountColumn As Global.System.Data.DataColumn
        
        Private _amountColumn As Global.System.Data.DataColumn
        
        Private _balanceColumn As Global.System.Data.DataColumn
        
        Private _categoryColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _activeColumn As Global.System.Data.DataColumn
        
        Private _amountColumn2 As Global.System.Data.DataColumn
        
        Private _remarksColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _changingHandler As GLPnLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _changedHandler As GLPnLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _deletingHandler As GLPnLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _deletedHandler As GLPnLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGLPnL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        Public Function PeriodColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function AccountColumn() As Global.System.Data.DataColumn
            Return Me._accountColumn
        End Function
        
        Public Function AmountColumn() As Global.System.Data.DataColumn
            Return Me._amountColumn
        End Function
        
        Public Function BalanceColumn() As Global.System.Data.DataColumn
            Return Me._balanceColumn
        End Function
        
        Public Function CategoryColumn() As Global.System.Data.DataColumn
            Return Me._categoryColumn
        End Function
        
        Public Function DescriptionColumn() As Global.System.Data.DataColumn
            Return Me._descriptionColumn
        End Function
        
        Public Function SequenceColumn() As Global.System.Data.DataColumn
            Return Me._activeColumn
        End Function
        
        Public Function TotalColumn() As Global.System.Data.DataColumn
            Return Me._amountColumn2
        End Function
        
        Public Function RemarksColumn() As Global.System.Data.DataColumn
            Return Me._remarksColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetGLPnLRow(ByVal index As Integer) As GLPnLRow
            Return CType(Me.Rows(index),GLPnLRow)
        End Function
        
        Public Sub AddGLPnLRowChangingHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._changingHandler = CType(Global.System.Delegate.Combine(Me._changingHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveGLPnLRowChangingHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._changingHandler = CType(Global.System.Delegate.Remove(Me._changingHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
        Public Sub AddGLPnLRowChangedHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._changedHandler = CType(Global.System.Delegate.Combine(Me._changedHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveGLPnLRowChangedHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._changedHandler = CType(Global.System.Delegate.Remove(Me._changedHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
        Public Sub AddGLPnLRowDeletingHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._deletingHandler = CType(Global.System.Delegate.Combine(Me._deletingHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveGLPnLRowDeletingHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._deletingHandler = CType(Global.System.Delegate.Remove(Me._deletingHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
        Public Sub AddGLPnLRowDeletedHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._deletedHandler = CType(Global.System.Delegate.Combine(Me._deletedHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveGLPnLRowDeletedHandler(ByVal handler As GLPnLRowChangeEventHandler)
            Me._deletedHandler = CType(Global.System.Delegate.Remove(Me._deletedHandler, handler),GLPnLRowChangeEventHandler)
        End Sub
        
    End Class
    
End Class
