Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class GLRecurDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLRecurRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145658002)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLRecurDataTable = CType(MyBase.Clone,GLRecurDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLRecurDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLRecurRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLRecurRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._columnNameCache) Is Nothing) Then
                Dim handler As ColumnCache = Me._columnNameCache
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLRecurRowChangeEvent(CType(e.Row,GLRecurRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._columnIdCache) Is Nothing) Then
                Dim handler As ColumnCache = Me._columnIdCache
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLRecurRowChangeEvent(CType(e.Row,GLRecurRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._columnDateCache) Is Nothing) Then
                Dim handler As ColumnCache = Me._columnDateCache
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLRecurRowChangeEvent(CType(e.Row,GLRecurRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._columnAmountCache) Is Nothing) Then
                Dim handler As ColumnCache = Me._columnAmountCache
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLRecurRowChangeEvent(CType(e.Row,GLRecurRow), e.Action))
                End If
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class GLVchTemplateDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLVchTemplateDetailRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _seqColumn As Global.System.Data.DataColumn
        
        Private _templateIdColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _accountColumn As Global.System.Data.DataColumn
        
        Private _referenceColumn As Global.System.Data.DataColumn
        
        Private _noteColumn As Global.System.Data.DataColumn
        
        Private _currencyColumn As Global.System.Data.DataColumn
        
        Private _rateColumn As Global.System.Data.DataColumn
        
        Private _amountColumn As Global.System.Data.DataColumn
        
        Private _debitColumn As Global.System.Data.DataColumn
        
        Private _creditColumn As Global.System.Data.DataColumn
        
        Private _balanceColumn As Global.System.Data.DataColumn
        
        Private _totalColumn As Global.System.Data.DataColumn
        
        Private _typeCodeColumn As Global.System.Data.DataColumn
        
        Private _costCenterColumn As Global.System.Data.DataColumn
        
        Private _dimension1Column As Global.System.Data.DataColumn
        
        Private _dimension2Column As Global.System.Data.DataColumn
        
        Private _dimension3Column As Global.System.Data.DataColumn
        
        Private _dateColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As GLVchTemplateDetailRowChangeEventHandler
        
        Private _rowChangedHandler As GLVchTemplateDetailRowChangeEventHandler
        
        Private _rowDeletingHandler As GLVchTemplateDetailRowChangeEventHandler
        
        Private _rowDeletedHandler As GLVchTemplateDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145782275)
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
        
        Public Function GetSeqColumn() As Global.System.Data.DataColumn
            Return Me._seqColumn
        End Function
        
        Public Function GetTemplateIdColumn() As Global.System.Data.DataColumn
            Return Me._templateIdColumn
        End Function
        
        Public Function GetDescriptionColumn() As Global.System.Data.DataColumn
            Return Me._descriptionColumn
        End Function
        
        Public Function GetCodeColumn() As Global.System.Data.DataColumn
            Return Me._codeColumn
        End Function
        
        Public Function GetAccountColumn() As Global.System.Data.DataColumn
            Return Me._accountColumn
        End Function
        
        Public Function GetReferenceColumn() As Global.System.Data.DataColumn
            Return Me._referenceColumn
        End Function
        
        Public Function GetNoteColumn() As Global.System.Data.DataColumn
            Return Me._noteColumn
        End Function
        
        Public Function GetCurrencyColumn() As Global.System.Data.DataColumn
            Return Me._currencyColumn
        End Function
        
        Public Function GetRateColumn() As Global.System.Data.DataColumn
            Return Me._rateColumn
        End Function
        
        Public Function GetAmountColumn() As Global.System.Data.DataColumn
            Return Me._amountColumn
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
        
        Public Function GetTotalColumn() As Global.System.Data.DataColumn
            Return Me._totalColumn
        End Function
        
        Public Function GetTypeCodeColumn() As Global.System.Data.DataColumn
            Return Me._typeCodeColumn
        End Function
        
        Public Function GetCostCenterColumn() As Global.System.Data.DataColumn
            Return Me._costCenterColumn
        End Function
        
        Public Function GetDimension1Column() As Global.System.Data.DataColumn
            Return Me._dimension1Column
        End Function
        
        Public Function GetDimension2Column() As Global.System.Data.DataColumn
            Return Me._dimension2Column
        End Function
        
        Public Function GetDimension3Column() As Global.System.Data.DataColumn
            Return Me._dimension3Column
        End Function
        
        Public Function GetDateColumn() As Global.System.Data.DataColumn
            Return Me._dateColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As GLVchTemplateDetailRow
            Return CType(Me.Rows(index),GLVchTemplateDetailRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As GLVchTemplateDetailRowChangeEventHandler)
            Dim current As GLVchTemplateDetailRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As GLVchTemplateDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As GLVchTemplateDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),GLVchTemplateDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of GLVchTemplateDetailRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As GLVchTemplateDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddRow(ByVal parentTemplateRow As GLVchTemplateRow, ByVal templateId As Integer, ByVal description As String, ByVal code As String, ByVal account As Integer, ByVal reference As String, ByVal note As String, ByVal currency As String, ByVal rate As Double, ByVal amount As Decimal, ByVal debit As Double, ByVal credit As Double, ByVal balance As Decimal, ByVal total As Decimal, ByVal typeCode As String, ByVal costCenter As String, ByVal dimension1 As String, ByVal dimension2 As String, ByVal dimension3 As String, ByVal entryDate As Date) As GLVchTemplateDetailRow
            Dim rowGLVchTemplateDetailRow As GLVchTemplateDetailRow = CType(Me.NewRow,GLVchTemplateDetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, templateId, description, code, account, reference, note, currency, rate, amount, debit, credit, balance, total, typeCode, costCenter, dimension1, dimension2, dimension3, entryDate}
            If (Not (parentTemplateRow) Is Nothing) Then
                columnValuesArray(1) = parentTemplateRow(0)
            End If
            rowGLVchTemplateDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGLVchTemplateDetailRow)
            Return rowGLVchTemplateDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As GLVchTemplateDetailRow
            Return CType(Me.Rows.Find(New Object() {id}),GLVchTemplateDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLVchTemplateDetailDataTable = CType(MyBase.Clone,GLVchTemplateDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLVchTemplateDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._seqColumn = MyBase.Columns(ResourceStrings.ect(2145661745))
            Me._templateIdColumn = MyBase.Columns(ResourceStrings.ect(2145661728))
            Me._descriptionColumn = MyBase.Columns(ResourceStrings.ect(2145773859))
            Me._codeColumn = MyBase.Columns(ResourceStrings.ect(2145772162))
            Me._accountColumn = MyBase.Columns(ResourceStrings.ect(2145663567))
            Me._referenceColumn = MyBase.Columns(ResourceStrings.ect(2145663608))
            Me._noteColumn = MyBase.Columns(ResourceStrings.ect(2145661789))
            Me._currencyColumn = MyBase.Columns(ResourceStrings.ect(2145774174))
            Me._rateColumn = MyBase.Columns(ResourceStrings.ect(2145774144))
            Me._amountColumn = MyBase.Columns(ResourceStrings.ect(2145774192))
            Me._debitColumn = MyBase.Columns(ResourceStrings.ect(2145774450))
            Me._creditColumn = MyBase.Columns(ResourceStrings.ect(2145774441))
            Me._balanceColumn = MyBase.Columns(ResourceStrings.ect(2145773722))
            Me._totalColumn = MyBase.Columns(ResourceStrings.ect(2145773748))
            Me._typeCodeColumn = MyBase.Columns(ResourceStrings.ect(2145661814))
            Me._costCenterColumn = MyBase.Columns(ResourceStrings.ect(2145661796))
            Me._dimension1Column = MyBase.Columns(ResourceStrings.ect(2145759545))
            Me._dimension2Column = MyBase.Columns(ResourceStrings.ect(2145759560))
            Me._dimension3Column = MyBase.Columns(ResourceStrings.ect(2145759591))
            Me._dateColumn = MyBase.Columns(ResourceStrings.ect(2145661098))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._seqColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661745), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._seqColumn)
            Me._templateIdColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661728), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._templateIdColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773859), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me._codeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145772162), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._accountColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145663567), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountColumn)
            Me._referenceColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145663608), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._referenceColumn)
            Me._noteColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661789), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteColumn)
            Me._currencyColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774174), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._currencyColumn)
            Me._rateColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774144), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rateColumn)
            Me._amountColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774192), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountColumn)
            Me._debitColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774450), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._debitColumn)
            Me._creditColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774441), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._creditColumn)
            Me._balanceColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773722), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._balanceColumn)
            Me._totalColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773748), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._totalColumn)
            Me._typeCodeColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661814), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeCodeColumn)
            Me._costCenterColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._costCenterColumn)
            Me._dimension1Column = New Global.System.Data.DataColumn(ResourceStrings.ect(2145759545), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dimension1Column)
            Me._dimension2Column = New Global.System.Data.DataColumn(ResourceStrings.ect(2145759560), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dimension2Column)
            Me._dimension3Column = New Global.System.Data.DataColumn(ResourceStrings.ect(2145759591), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dimension3Column)
            Me._dateColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145661098), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._descriptionColumn.MaxLength = 60
            Me._codeColumn.MaxLength = 15
            Me._referenceColumn.MaxLength = 20
            Me._noteColumn.MaxLength = 20
            Me._currencyColumn.MaxLength = 3
            Me._typeCodeColumn.MaxLength = 8
            Me._costCenterColumn.MaxLength = 20
            Me._dimension1Column.MaxLength = 20
            Me._dimension2Column.MaxLength = 20
            Me._dimension3Column.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewDetailRow() As GLVchTemplateDetailRow
            Return CType(Me.NewRow,GLVchTemplateDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLVchTemplateDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLVchTemplateDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As GLVchTemplateDetailRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLVchTemplateDetailRowChangeEvent(CType(e.Row,GLVchTemplateDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As GLVchTemplateDetailRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLVchTemplateDetailRowChangeEvent(CType(e.Row,GLVchTemplateDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As GLVchTemplateDetailRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLVchTemplateDetailRowChangeEvent(CType(e.Row,GLVchTemplateDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As GLVchTemplateDetailRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New GLVchTemplateDetailRowChangeEvent(CType(e.Row,GLVchTemplateDetailRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As GLVchTemplateDetailRow)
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
            attribute2.FixedValue = ResourceStrings.ect(2145782313)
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
    Partial Public NotInheritable Class ReportDetail2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblReportDetail2Row)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _intColumnOne As Global.System.Data.DataColumn
        
        Private _intColumnTwo As Global.System.Data.DataColumn
        
        Private _reportDetailColumn4 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn5 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn6 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn7 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn8 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn9 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn10 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn11 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn12 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn13 As Global.System.Data.DataColumn
        
        Private _reportDetailColumn14 As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ReportDetail2RowChangeEventHandler
        
        Private _rowChangedHandler As ReportDetail2RowChangeEventHandler
        
        Private _rowDeletingHandler As ReportDetail2RowChangeEventHandler
        
        Private _rowDeletedHandler As ReportDetail2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145486385)
            Me.BeginInit
            Me.BuildColumns
            Me.EndInit
        End Sub
        
    End Class
    
End Class
