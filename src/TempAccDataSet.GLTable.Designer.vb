Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ChartOfAccountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblChartofAccountsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub BuildColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._column2 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145760166), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column2)
            Me._column3 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145699461), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column3)
            Me._column4 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774178), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column4)
            Me._column5 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145699010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column5)
            Me._column6 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861139), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column6)
            Me._column7 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145699069), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column7)
            Me._column8 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145856846), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column8)
            Me._column9 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698150), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column9)
            Me._column10 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861124), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698060), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861172), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698067), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me._column14 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861158), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column14)
            Me._column15 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861237), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column15)
            Me._column16 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861511), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column16)
            Me._column17 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145699467), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column17)
            Me._column18 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861555), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column18)
            Me._column19 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698092), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column19)
            Me._column20 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698140), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column20)
            Me._column21 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698114), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column21)
            Me._column22 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698284), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column22)
            Me._column23 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145861607), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column23)
            Me._column24 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145759883), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column24)
            Me._column25 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698884), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column25)
            Me._column26 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698110), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column26)
            Me._column27 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698857), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column27)
            Me._column28 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698853), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column28)
            Me._column29 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145853703), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column29)
            Me._column30 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774702), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column30)
            Me._column31 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763001), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column31)
            Me._column32 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698890), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column32)
            Me._column33 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145698933), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column33)
            MyBase.Columns.Add("ID", GetType(Integer))
            MyBase.Columns.Add("名称", GetType(String))
            MyBase.Columns.Add("basevno", GetType(Integer))
            MyBase.Columns.Add("basename", GetType(String))
            MyBase.Columns.Add("baseskm", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._column3.MaxLength = 1
            Me._column4.MaxLength = 24
            Me._column5.MaxLength = 40
            Me._column6.MaxLength = 8
            Me._column8.MaxLength = 3
            Me._column9.DefaultValue = false
            Me._column11.DefaultValue = false
            Me._column12.MaxLength = 10
            Me._column13.DefaultValue = false
            Me._column14.DefaultValue = false
            Me._column17.DefaultValue = false
            Me._column18.DefaultValue = false
            Me._column19.DefaultValue = false
            Me._column20.DefaultValue = false
            Me._column21.DefaultValue = false
            Me._column25.DefaultValue = false
            Me._column26.DefaultValue = false
            Me._column27.DefaultValue = false
            Me._column28.DefaultValue = false
            Me._column30.MaxLength = 255
            Me._column31.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewChartOfAccountsRow() As tblChartofAccountsRow
            Dim rowtblChartofAccountsRow As tblChartofAccountsRow = CType(Me.NewRow,tblChartofAccountsRow)
            Return rowtblChartofAccountsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblChartofAccountsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblChartofAccountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ChartOfAccountsRowChangeEvent(CType(e.Row,tblChartofAccountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ChartOfAccountsRowChangeEvent(CType(e.Row,tblChartofAccountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ChartOfAccountsRowChangeEvent(CType(e.Row,tblChartofAccountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ChartOfAccountsRowChangeEvent(CType(e.Row,tblChartofAccountsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveChartOfAccountsRow(ByVal row As tblChartofAccountsRow)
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
            attribute2.FixedValue = ResourceStrings.ect(2145509019)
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
    Public NotInheritable Class CurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As tblCurrencyRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As tblCurrencyRow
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
    Partial Public NotInheritable Class GLDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGLRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _titleColumn As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _groupColumn As Global.System.Data.DataColumn
        
        Private _currencyCodeColumn As Global.System.Data.DataColumn
        
        Private _sourceColumn As Global.System.Data.DataColumn
        
        Private _isActiveColumn As Global.System.Data.DataColumn
        
        Private _debitColumn As Global.System.Data.DataColumn
        
        Private _creditColumn As Global.System.Data.DataColumn
        
        Private _balanceColumn As Global.System.Data.DataColumn
        
        Private _openingBalanceColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As GLRowChangeEventHandler
        
        Private _rowChangedHandler As GLRowChangeEventHandler
        
        Private _rowDeletingHandler As GLRowChangeEventHandler
        
        Private _rowDeletedHandler As GLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145497936)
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
            Me.InitVars
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetCodeColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetTitleColumn() As Global.System.Data.DataColumn
            Return Me._titleColumn
        End Function
        
        Public Function GetNotesColumn() As Global.System.Data.DataColumn
            Return Me._notesColumn
        End Function
        
        Public Function GetGroupColumn() As Global.System.Data.DataColumn
            Return Me._groupColumn
        End Function
        
        Public Function GetCurrencyCodeColumn() As Global.System.Data.DataColumn
            Return Me._currencyCodeColumn
        End Function
        
        Public Function GetSourceColumn() As Global.System.Data.DataColumn
            Return Me._sourceColumn
        End Function
        
        Public Function GetIsActiveColumn() As Global.System.Data.DataColumn
            Return Me._isActiveColumn
        End Function
        
        Public Function GetDebitColumn() As Global.System.Data.DataColumn
            Return Me._debitColumn
        End Function
        
        Public Function GetCreditColumn() As Global.System.Data.DataColumn
            Return Me._creditColumn
        End Function
        
        Public Function GetBalanceColumn() As Global.System.Data.DataColumn
            Return Me._balanceColumn
        End Function
        
        Public Function GetOpeningBalanceColumn() As Global.System.Data.DataColumn
            Return Me._openingBalanceColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As tblGLRow
            Return CType(Me.Rows(index),tblGLRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As GLRowChangeEventHandler)
            Dim current As GLRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As GLRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblGLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddRowWithValues(ByVal SelectionStatus As Short, ByVal GLReference As String, ByVal GLDate As String, ByVal ICCode As String, ByVal GLDescription As String, ByVal Currency As String, ByVal Rate As String, ByVal IsContra As Boolean, ByVal GLAmtDr As Decimal, ByVal GLAmtCr As Decimal, ByVal FCAMtDr As Decimal, ByVal FCAMtCr As Decimal) As tblGLRow
            Dim rowtblGLRow As tblGLRow = CType(Me.NewRow,tblGLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SelectionStatus, GLReference, GLDate, ICCode, GLDescription, Currency, Rate, IsContra, GLAmtDr, GLAmtCr, FCAMtDr, FCAMtCr}
            rowtblGLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblGLRow)
            Return rowtblGLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal ID As Integer) As tblGLRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLDataTable = CType(MyBase.Clone,GLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._codeColumn = MyBase.Columns(ResourceStrings.ect(2145656286))
            Me._nameColumn = MyBase.Columns(ResourceStrings.ect(2145773845))
            Me._titleColumn = MyBase.Columns(ResourceStrings.ect(2145497932))
            Me._notesColumn = MyBase.Columns(ResourceStrings.ect(2145497980))
            Me._groupColumn = MyBase.Columns(ResourceStrings.ect(2145497966))
            Me._currencyCodeColumn = MyBase.Columns(ResourceStrings.ect(2145774174))
            Me._sourceColumn = MyBase.Columns(ResourceStrings.ect(2145773903))
            Me._isActiveColumn = MyBase.Columns(ResourceStrings.ect(2145513513))
            Me._debitColumn = MyBase.Columns(ResourceStrings.ect(2145673564))
            Me._creditColumn = MyBase.Columns(ResourceStrings.ect(2145773722))
            Me._balanceColumn = MyBase.Columns(ResourceStrings.ect(2145773748))
            Me._openingBalanceColumn = MyBase.Columns(ResourceStrings.ect(2145694176))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub BuildColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._codeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145656286), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773845), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._titleColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145497932), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._titleColumn)
            Me._notesColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145497980), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._groupColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145497966), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._groupColumn)
            Me._currencyCodeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774174), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._currencyCodeColumn)
            Me._sourceColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773903), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sourceColumn)
            Me._isActiveColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145513513), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isActiveColumn)
            Me._debitColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145673564), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._debitColumn)
            Me._creditColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773722), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._creditColumn)
            Me._balanceColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773748), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._balanceColumn)
            Me._openingBalanceColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145694176), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._openingBalanceColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._nameColumn.MaxLength = 50
            Me._titleColumn.MaxLength = 50
            Me._notesColumn.MaxLength = 255
            Me._groupColumn.MaxLength = 50
            Me._currencyCodeColumn.MaxLength = 3
            Me._sourceColumn.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewGLRow() As tblGLRow
            Return CType(Me.NewRow,tblGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New GLRecurRowChangeEvent2(CType(e.Row,tblGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New GLRecurRowChangeEvent2(CType(e.Row,tblGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New GLRecurRowChangeEvent2(CType(e.Row,tblGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New GLRecurRowChangeEvent2(CType(e.Row,tblGLRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
