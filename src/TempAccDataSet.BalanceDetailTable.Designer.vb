Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class USysUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of USysUsersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._column02 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517553), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column02)
            Me._column03 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517540), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column03)
            Me._column04 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517328), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column04)
            Me._column05 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517327), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column05)
            Me._column06 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517369), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column06)
            Me._column07 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517364), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column07)
            Me._column08 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517350), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column08)
            Me._column09 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517405), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column09)
            Me._column10 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517385), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column10)
            Me._column11 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517435), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column11)
            Me._column12 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145517422), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column12)
            Me._column13 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145516691), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column13)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._column03.MaxLength = 8
            Me._column06.MaxLength = 16
            Me._column08.MaxLength = 16
            Me._column10.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewUsysUsersRow() As USysUsersRow
            Dim row As USysUsersRow = CType(Me.NewRow,USysUsersRow)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Dim row As Global.System.Data.DataRow = New USysUsersRow(builder)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Dim rowType As Global.System.Type = GetType(USysUsersRow)
            Return rowType
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As UsersRowChangeHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsersRowChangeEvent(CType(e.Row,USysUsersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As UsersRowChangeHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsersRowChangeEvent(CType(e.Row,USysUsersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As UsersRowChangeHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsersRowChangeEvent(CType(e.Row,USysUsersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As UsersRowChangeHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New UsersRowChangeEvent(CType(e.Row,USysUsersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveUsysUsersRow(ByVal row As USysUsersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim s1 As Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute
            Dim ds As TempAccDataSet = New TempAccDataSet
            any1 = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ResourceStrings.ect(2145792171)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            any2 = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = ResourceStrings.ect(2145792194)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            attribute1 = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = ResourceStrings.ect(2145792018)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            attribute2 = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = ResourceStrings.ect(2145792002)
            attribute2.FixedValue = ResourceStrings.ect(2145516685)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            dsSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                s1 = New Global.System.IO.MemoryStream
                s2 = New Global.System.IO.MemoryStream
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
                    If (s1 Is Nothing) Then
                    Else
                        s1.Close
                    End If
                    If (s2 Is Nothing) Then
                    Else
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
    Public NotInheritable Class VoucherDetailRowChangeEventArgs
        Inherits Global.System.EventArgs
        
        Private _voucherRow As tblVoucherDetailDetailRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblVoucherDetailDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._voucherRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetVoucherRow() As tblVoucherDetailDetailRow
            Return Me._voucherRow
        End Function
        
        Public Function GetRowAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class BalanceDetailColumns
        Inherits Global.System.Data.TypedTableBase(Of tblACCBalanceDetailRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _column02 As Global.System.Data.DataColumn
        
        Private _column03 As Global.System.Data.DataColumn
        
        Private _accountCode As Global.System.Data.DataColumn
        
        Private _column05 As Global.System.Data.DataColumn
        
        Private _column06 As Global.System.Data.DataColumn
        
        Private _column07 As Global.System.Data.DataColumn
        
        Private _column08 As Global.System.Data.DataColumn
        
        Private _column09 As Global.System.Data.DataColumn
        
        Private _column10 As Global.System.Data.DataColumn
        
        Private _column11 As Global.System.Data.DataColumn
        
        Private _column12 As Global.System.Data.DataColumn
        
        Private _column13 As Global.System.Data.DataColumn
        
        Private _column14 As Global.System.Data.DataColumn
        
        Private _column15 As Global.System.Data.DataColumn
        
        Private _amount1 As Global.System.Data.DataColumn
        
        Private _column17 As Global.System.Data.DataColumn
        
        Private _amount2 As Global.System.Data.DataColumn
        
        Private _column19 As Global.System.Data.DataColumn
        
        Private _amount3 As Global.System.Data.DataColumn
        
        Private _column21 As Global.System.Data.DataColumn
        
        Private _amount4 As Global.System.Data.DataColumn
        
        Private _column23 As Global.System.Data.DataColumn
        
        Private _amount5 As Global.System.Data.DataColumn
        
        Private _column25 As Global.System.Data.DataColumn
        
        Private _amount6 As Global.System.Data.DataColumn
        
        Private _amount7 As Global.System.Data.DataColumn
        
        Private _amount8 As Global.System.Data.DataColumn
        
        Private _amount9 As Global.System.Data.DataColumn
        
        Private _amount10 As Global.System.Data.DataColumn
        
        Private _amount11 As Global.System.Data.DataColumn
        
        Private _amount12 As Global.System.Data.DataColumn
        
        Private _column33 As Global.System.Data.DataColumn
        
        Private _column34 As Global.System.Data.DataColumn
        
        Private _column35 As Global.System.Data.DataColumn
        
        Private _category As Global.System.Data.DataColumn
        
        Private _column37 As Global.System.Data.DataColumn
        
        Private _column38 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145763383)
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
            Me.BindColumns
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetColumn02() As Global.System.Data.DataColumn
            Return Me._column02
        End Function
        
        Public Function GetColumn03() As Global.System.Data.DataColumn
            Return Me._column03
        End Function
        
        Public Function GetColumn04() As Global.System.Data.DataColumn
            Return Me._accountCode
        End Function
        
        Public Function GetColumn05() As Global.System.Data.DataColumn
            Return Me._column05
        End Function
        
        Public Function GetColumn06() As Global.System.Data.DataColumn
            Return Me._column06
        End Function
        
        Public Function GetColumn07() As Global.System.Data.DataColumn
            Return Me._column07
        End Function
        
        Public Function GetColumn08() As Global.System.Data.DataColumn
            Return Me._column08
        End Function
        
        Public Function GetColumn09() As Global.System.Data.DataColumn
            Return Me._column09
        End Function
        
        Public Function GetColumn10() As Global.System.Data.DataColumn
            Return Me._column10
        End Function
        
        Public Function GetColumn11() As Global.System.Data.DataColumn
            Return Me._column11
        End Function
        
        Public Function GetColumn12() As Global.System.Data.DataColumn
            Return Me._column12
        End Function
        
        Public Function GetColumn13() As Global.System.Data.DataColumn
            Return Me._column13
        End Function
        
        Public Function GetColumn14() As Global.System.Data.DataColumn
            Return Me._column14
        End Function
        
        Public Function GetColumn15() As Global.System.Data.DataColumn
            Return Me._column15
        End Function
        
        Public Function GetColumn16() As Global.System.Data.DataColumn
            Return Me._amount1
        End Function
        
        Public Function GetColumn17() As Global.System.Data.DataColumn
            Return Me._column17
        End Function
        
        Public Function GetColumn18() As Global.System.Data.DataColumn
            Return Me._amount2
        End Function
        
        Public Function GetColumn19() As Global.System.Data.DataColumn
            Return Me._column19
        End Function
        
        Public Function GetColumn20() As Global.System.Data.DataColumn
            Return Me._amount3
        End Function
        
        Public Function GetColumn21() As Global.System.Data.DataColumn
            Return Me._column21
        End Function
        
        Public Function GetColumn22() As Global.System.Data.DataColumn
            Return Me._amount4
        End Function
        
        Public Function GetColumn23() As Global.System.Data.DataColumn
            Return Me._column23
        End Function
        
        Public Function GetColumn24() As Global.System.Data.DataColumn
            Return Me._amount5
        End Function
        
        Public Function GetColumn25() As Global.System.Data.DataColumn
            Return Me._column25
        End Function
        
        Public Function GetColumn26() As Global.System.Data.DataColumn
            Return Me._amount6
        End Function
        
        Public Function GetColumn27() As Global.System.Data.DataColumn
            Return Me._amount7
        End Function
        
        Public Function GetColumn28() As Global.System.Data.DataColumn
            Return Me._amount8
        End Function
        
        Public Function GetColumn29() As Global.System.Data.DataColumn
            Return Me._amount9
        End Function
        
        Public Function GetColumn30() As Global.System.Data.DataColumn
            Return Me._amount10
        End Function
        
        Public Function GetColumn31() As Global.System.Data.DataColumn
            Return Me._amount11
        End Function
        
        Public Function GetColumn32() As Global.System.Data.DataColumn
            Return Me._amount12
        End Function
        
        Public Function GetColumn33() As Global.System.Data.DataColumn
            Return Me._column33
        End Function
        
        Public Function GetColumn34() As Global.System.Data.DataColumn
            Return Me._column34
        End Function
        
        Public Function GetColumn35() As Global.System.Data.DataColumn
            Return Me._column35
        End Function
        
        Public Function GetColumn36() As Global.System.Data.DataColumn
            Return Me._category
        End Function
        
        Public Function GetColumn37() As Global.System.Data.DataColumn
            Return Me._column37
        End Function
        
        Public Function GetColumn38() As Global.System.Data.DataColumn
            Return Me._column38
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblACCBalanceDetailRow
            Return CType(Me.Rows(index),tblACCBalanceDetailRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim combined As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As AccBalanceDetailRowChangeEventHandler)
            Dim current As AccBalanceDetailRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As AccBalanceDetailRowChangeEventHandler
            Do
                previous = current
                Dim remaining As AccBalanceDetailRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),AccBalanceDetailRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblACCBalanceDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddBalanceDetailRow(ByVal column02 As Short, ByVal column03 As Short, ByVal accountCode As String, ByVal column05 As String, ByVal column06 As Double, ByVal column07 As String, ByVal column08 As String, ByVal column09 As String, ByVal column10 As String, ByVal column11 As Double, ByVal column12 As Double, ByVal column13 As String, ByVal column14 As String, ByVal column15 As String, ByVal amount1 As Decimal, ByVal column17 As Double, ByVal amount2 As Decimal, ByVal column19 As Double, ByVal amount3 As Decimal, ByVal column21 As Double, ByVal amount4 As Decimal, ByVal column23 As Double, ByVal amount5 As Decimal, ByVal column25 As Double, ByVal amount6 As Decimal, ByVal amount7 As Decimal, ByVal amount8 As Decimal, ByVal amount9 As Decimal, ByVal amount10 As Decimal, ByVal amount11 As Decimal, ByVal amount12 As Decimal, ByVal column33 As String, ByVal column34 As Date, ByVal column35 As String, ByVal category As String, ByVal column37 As String, ByVal column38 As Date) As tblACCBalanceDetailRow
            Dim row As tblACCBalanceDetailRow = CType(Me.NewRow,tblACCBalanceDetailRow)
            Dim values() As Object = New Object() {Nothing, column02, column03, accountCode, column05, column06, column07, column08, column09, column10, column11, column12, column13, column14, column15, amount1, column17, amount2, column19, amount3, column21, amount4, column23, amount5, column25, amount6, amount7, amount8, amount9, amount10, amount11, amount12, column33, column34, column35, category, column37, column38}
            row.ItemArray = values
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal id As Integer) As tblACCBalanceDetailRow
            Dim row As tblACCBalanceDetailRow = CType(Me.Rows.Find(New Object() {id}),tblACCBalanceDetailRow)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BalanceDetailColumns = CType(MyBase.Clone,BalanceDetailColumns)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BalanceDetailColumns
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub BindColumns()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._column02 = MyBase.Columns(ResourceStrings.ect(2145702880))
            Me._column03 = MyBase.Columns(ResourceStrings.ect(2145656286))
            Me._accountCode = MyBase.Columns(ResourceStrings.ect(2145773845))
            Me._column05 = MyBase.Columns(ResourceStrings.ect(2145774493))
            Me._column06 = MyBase.Columns(ResourceStrings.ect(2145774144))
            Me._column07 = MyBase.Columns(ResourceStrings.ect(2145907860))
            Me._column08 = MyBase.Columns(ResourceStrings.ect(2145907843))
            Me._column09 = MyBase.Columns(ResourceStrings.ect(2145907884))
            Me._column10 = MyBase.Columns(ResourceStrings.ect(2145907913))
            Me._column11 = MyBase.Columns(ResourceStrings.ect(2145774441))
            Me._column12 = MyBase.Columns(ResourceStrings.ect(2145892021))
            Me._column13 = MyBase.Columns(ResourceStrings.ect(2145908601))
            Me._column14 = MyBase.Columns(ResourceStrings.ect(2145908336))
            Me._column15 = MyBase.Columns(ResourceStrings.ect(2145908307))
            Me._amount1 = MyBase.Columns(ResourceStrings.ect(2145673564))
            Me._column17 = MyBase.Columns(ResourceStrings.ect(2145890679))
            Me._amount2 = MyBase.Columns(ResourceStrings.ect(2145773722))
            Me._column19 = MyBase.Columns(ResourceStrings.ect(2145890659))
            Me._amount3 = MyBase.Columns(ResourceStrings.ect(2145773748))
            Me._column21 = MyBase.Columns(ResourceStrings.ect(2145890778))
            Me._amount4 = MyBase.Columns(ResourceStrings.ect(2145892788))
            Me._column23 = MyBase.Columns(ResourceStrings.ect(2145890810))
            Me._amount5 = MyBase.Columns(ResourceStrings.ect(2145892772))
            Me._column25 = MyBase.Columns(ResourceStrings.ect(2145892025))
            Me._amount6 = MyBase.Columns(ResourceStrings.ect(2145694176))
            Me._amount7 = MyBase.Columns(ResourceStrings.ect(2145763459))
            Me._amount8 = MyBase.Columns(ResourceStrings.ect(2145763507))
            Me._amount9 = MyBase.Columns(ResourceStrings.ect(2145763490))
            Me._amount10 = MyBase.Columns(ResourceStrings.ect(2145763538))
            Me._amount11 = MyBase.Columns(ResourceStrings.ect(2145763520))
            Me._amount12 = MyBase.Columns(ResourceStrings.ect(2145763575))
            Me._column33 = MyBase.Columns(ResourceStrings.ect(2145773796))
            Me._column34 = MyBase.Columns(ResourceStrings.ect(2145891999))
            Me._column35 = MyBase.Columns(ResourceStrings.ect(2145908624))
            Me._category = MyBase.Columns(ResourceStrings.ect(2145908660))
            Me._column37 = MyBase.Columns(ResourceStrings.ect(2145908236))
            Me._column38 = MyBase.Columns(ResourceStrings.ect(2145891977))
        End Sub
        
    End Class
    
End Class
