Option Strict Off
Option Explicit On

Partial Public Class TempAccDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class GLPnLDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLPnLRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Sub AddGLPnLRow(ByVal row As GLPnLRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Function AddGLPnLRow(ByVal GL_ID As Short, ByVal GL_Name As String, ByVal Acc_Code As Integer, ByVal GL_Type As String, ByVal PnLType As String, ByVal ID As Boolean, ByVal CF_Amt As Decimal, ByVal Bgt_Amt As Decimal) As GLPnLRow
            Dim rowGLPnLRow As GLPnLRow = CType(Me.NewRow, GLPnLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, GL_ID, GL_Name, Acc_Code, GL_Type, PnLType, ID, CF_Amt, Bgt_Amt}
            rowGLPnLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGLPnLRow)
            Return rowGLPnLRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function FindById(ByVal ID As Integer) As GLPnLRow
            Return CType(Me.Rows.Find(New Object() {ID}), GLPnLRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLPnLDataTable = CType(MyBase.Clone, GLPnLDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLPnLDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Sub InitVars()
            Me._idColumn = Me.Columns(ResourceStrings.ect(2145774839))
            Me._accountColumn = Me.Columns(ResourceStrings.ect(2145656286))
            Me._amountColumn = Me.Columns(ResourceStrings.ect(2145772162))
            Me._balanceColumn = Me.Columns(ResourceStrings.ect(2145663567))
            Me._categoryColumn = Me.Columns(ResourceStrings.ect(2145663608))
            Me._descriptionColumn = Me.Columns(ResourceStrings.ect(2145774174))
            Me._activeColumn = Me.Columns(ResourceStrings.ect(2145513513))
            Me._amountColumn2 = Me.Columns(ResourceStrings.ect(2145497273))
            Me._remarksColumn = Me.Columns(ResourceStrings.ect(2145497268))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._accountColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145656286), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountColumn)
            Me._amountColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145772162), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountColumn)
            Me._balanceColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145663567), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._balanceColumn)
            Me._categoryColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145663608), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._categoryColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774174), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me._activeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145513513), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._activeColumn)
            Me._amountColumn2 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145497273), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountColumn2)
            Me._remarksColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145497268), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._remarksColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, True))
            Me._idColumn.AutoIncrement = True
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = False
            Me._idColumn.Unique = True
            Me._amountColumn.MaxLength = 15
            Me._categoryColumn.MaxLength = 20
            Me._descriptionColumn.MaxLength = 3
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function NewGLPnLRow() As GLPnLRow
            Return CType(Me.NewRow, GLPnLRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLPnLRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLPnLRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._changedHandler) Is Nothing) Then
                Dim handler As GLPnLRowChangeEventHandler = Me._changedHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New GLPnLRowChangeEvent(CType(e.Row, GLPnLRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._changingHandler) Is Nothing) Then
                Dim handler As GLPnLRowChangeEventHandler = Me._changingHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New GLPnLRowChangeEvent(CType(e.Row, GLPnLRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._deletedHandler) Is Nothing) Then
                Dim handler As GLPnLRowChangeEventHandler = Me._deletedHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New GLPnLRowChangeEvent(CType(e.Row, GLPnLRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._deletingHandler) Is Nothing) Then
                Dim handler As GLPnLRowChangeEventHandler = Me._deletingHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New GLPnLRowChangeEvent(CType(e.Row, GLPnLRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub RemoveGLPnLRow(ByVal row As GLPnLRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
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
            attribute2.FixedValue = "tblGLPnLDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class BankAccountDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblProjectRow)

        Private _idColumn As Global.System.Data.DataColumn

        Private _nameColumn As Global.System.Data.DataColumn

        Private _descriptionColumn As Global.System.Data.DataColumn

        Private _rowChangingHandler As ProjectRowChangeEventHandler

        Private _rowChangedHandler As ProjectRowChangeEventHandler

        Private _rowDeletingHandler As ProjectRowChangeEventHandler

        Private _rowDeletedHandler As ProjectRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblProject"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function

        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function

        Public Function GetDescriptionColumn() As Global.System.Data.DataColumn
            Return Me._descriptionColumn
        End Function

        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function

        Public Function GetProjectRow(ByVal index As Integer) As tblProjectRow
            Return CType(Me.Rows(index), tblProjectRow)
        End Function

        Public Sub AddRowChangingHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim combined As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub

        Public Sub RemoveRowChangingHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub

        Public Sub AddRowChangedHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim combined As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub

        Public Sub RemoveRowChangedHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub

        Public Sub AddRowDeletingHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim combined As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub

        Public Sub RemoveRowDeletingHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub

        Public Sub AddRowDeletedHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim combined As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub

        Public Sub RemoveRowDeletedHandler(ByVal handler As ProjectRowChangeEventHandler)
            Dim current As ProjectRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ProjectRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ProjectRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ProjectRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ProjectRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Sub AddProjectRow(ByVal row As tblProjectRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overloads Function AddProjectRow(ByVal Project As String, ByVal ProjectCode As String) As tblProjectRow
            Dim rowtblProjectRow As tblProjectRow = CType(Me.NewRow, tblProjectRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Project, ProjectCode}
            rowtblProjectRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblProjectRow)
            Return rowtblProjectRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function FindById(ByVal ID As Integer) As tblProjectRow
            Return CType(Me.Rows.Find(New Object() {ID}), tblProjectRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BankAccountDataTable = CType(MyBase.Clone, BankAccountDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BankAccountDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._nameColumn = MyBase.Columns(ResourceStrings.ect(2145907153))
            Me._descriptionColumn = MyBase.Columns(ResourceStrings.ect(2145650218))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145907153), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145650218), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, True))
            Me._idColumn.AutoIncrement = True
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = False
            Me._idColumn.Unique = True
            Me._nameColumn.MaxLength = 50
            Me._descriptionColumn.MaxLength = 20
            MyBase.Columns.Add("科目ID", GetType(String))
            MyBase.Columns.Add("科目", GetType(String))
            MyBase.Columns.Add("大类", GetType(Integer))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Function NewProjectRow() As tblProjectRow
            Return CType(Me.NewRow, tblProjectRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProjectRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProjectRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ProjectRowChangeEventHandler = Me._rowChangedHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New ProjectRowChangeEvent(CType(e.Row, tblProjectRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ProjectRowChangeEventHandler = Me._rowChangingHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New ProjectRowChangeEvent(CType(e.Row, tblProjectRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ProjectRowChangeEventHandler = Me._rowDeletedHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New ProjectRowChangeEvent(CType(e.Row, tblProjectRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ProjectRowChangeEventHandler = Me._rowDeletingHandler
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New ProjectRowChangeEvent(CType(e.Row, tblProjectRow), e.Action))
                End If
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub RemoveProjectRow(ByVal row As tblProjectRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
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
            attribute2.FixedValue = "tblProjectDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class ChildRecurDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLRecurEntryRow)

        Private _recurColumn1 As Global.System.Data.DataColumn

        Private _recurColumn2 As Global.System.Data.DataColumn

        Private _recurColumn3 As Global.System.Data.DataColumn

        Private _recurColumn4 As Global.System.Data.DataColumn

        Private _recurColumn5 As Global.System.Data.DataColumn

        Private _recurColumn6 As Global.System.Data.DataColumn

        Private _recurColumn7 As Global.System.Data.DataColumn

        Private _recurColumn8 As Global.System.Data.DataColumn

        Private _recurColumn9 As Global.System.Data.DataColumn

        Private _recurColumn10 As Global.System.Data.DataColumn

        Private _recurColumn11 As Global.System.Data.DataColumn

        Private _recurColumn12 As Global.System.Data.DataColumn

        Private _recurColumn13 As Global.System.Data.DataColumn

        Private _recurColumn14 As Global.System.Data.DataColumn

        Private _recurColumn15 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "GLRecurEntry"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

    End Class

End Class
