Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ReportDetail2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblReportDetail2Row)
        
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
            Me.InitializeColumns
        End Sub
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetIntColumnOne() As Global.System.Data.DataColumn
            Return Me._intColumnOne
        End Function
        
        Public Function GetIntColumnTwo() As Global.System.Data.DataColumn
            Return Me._intColumnTwo
        End Function
        
        Public Function GetTextColumnOne() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn4
        End Function
        
        Public Function GetTextColumnTwo() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn5
        End Function
        
        Public Function GetTextColumnThree() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn6
        End Function
        
        Public Function GetTextColumnFour() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn7
        End Function
        
        Public Function GetTextColumnFive() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn8
        End Function
        
        Public Function GetTextColumnSix() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn9
        End Function
        
        Public Function GetTextColumnSeven() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn10
        End Function
        
        Public Function GetTextColumnEight() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn11
        End Function
        
        Public Function GetTextColumnNine() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn12
        End Function
        
        Public Function GetShortTextColumnOne() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn13
        End Function
        
        Public Function GetShortTextColumnTwo() As Global.System.Data.DataColumn
            Return Me._reportDetailColumn14
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As tblReportDetail2Row
            Return CType(Me.Rows(index),tblReportDetail2Row)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ReportDetail2RowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),ReportDetail2RowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblReportDetail2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddReportDetail2Row(ByVal parenttblReportRowByFK_tblReportDetail2_tblReport As tblReportRow, ByVal transno As Integer, ByVal temp2 As String, ByVal temp3 As String, ByVal temp4 As String, ByVal temp5 As String, ByVal temp6 As String, ByVal temp7 As String, ByVal temp8 As String, ByVal temp9 As String, ByVal temp10 As String, ByVal temp11 As String, ByVal [CDate] As String) As tblReportDetail2Row
            Dim rowtblReportDetail2Row As tblReportDetail2Row = CType(Me.NewRow,tblReportDetail2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, transno, temp2, temp3, temp4, temp5, temp6, temp7, temp8, temp9, temp10, temp11, [CDate]}
            If (Not (parenttblReportRowByFK_tblReportDetail2_tblReport) Is Nothing) Then
                columnValuesArray(1) = parenttblReportRowByFK_tblReportDetail2_tblReport(0)
            End If
            rowtblReportDetail2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblReportDetail2Row)
            Return rowtblReportDetail2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByRowId(ByVal AutoID As Integer) As tblReportDetail2Row
            Return CType(Me.Rows.Find(New Object() {AutoID}),tblReportDetail2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportDetail2DataTable = CType(MyBase.Clone,ReportDetail2DataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportDetail2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._idColumn = MyBase.Columns("AutoID")
            Me._intColumnOne = MyBase.Columns("ivoice")
            Me._intColumnTwo = MyBase.Columns("transno")
            Me._reportDetailColumn4 = MyBase.Columns("temp2")
            Me._reportDetailColumn5 = MyBase.Columns("temp3")
            Me._reportDetailColumn6 = MyBase.Columns("temp4")
            Me._reportDetailColumn7 = MyBase.Columns("temp5")
            Me._reportDetailColumn8 = MyBase.Columns("temp6")
            Me._reportDetailColumn9 = MyBase.Columns("temp7")
            Me._reportDetailColumn10 = MyBase.Columns("temp8")
            Me._reportDetailColumn11 = MyBase.Columns("temp9")
            Me._reportDetailColumn12 = MyBase.Columns("temp10")
            Me._reportDetailColumn13 = MyBase.Columns("temp11")
            Me._reportDetailColumn14 = MyBase.Columns("CDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub BuildColumns()
            Me._idColumn = New Global.System.Data.DataColumn("AutoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._intColumnOne = New Global.System.Data.DataColumn("ivoice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._intColumnOne)
            Me._intColumnTwo = New Global.System.Data.DataColumn("transno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._intColumnTwo)
            Me._reportDetailColumn4 = New Global.System.Data.DataColumn("temp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn4)
            Me._reportDetailColumn5 = New Global.System.Data.DataColumn("temp3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn5)
            Me._reportDetailColumn6 = New Global.System.Data.DataColumn("temp4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn6)
            Me._reportDetailColumn7 = New Global.System.Data.DataColumn("temp5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn7)
            Me._reportDetailColumn8 = New Global.System.Data.DataColumn("temp6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn8)
            Me._reportDetailColumn9 = New Global.System.Data.DataColumn("temp7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn9)
            Me._reportDetailColumn10 = New Global.System.Data.DataColumn("temp8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn10)
            Me._reportDetailColumn11 = New Global.System.Data.DataColumn("temp9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn11)
            Me._reportDetailColumn12 = New Global.System.Data.DataColumn("temp10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn12)
            Me._reportDetailColumn13 = New Global.System.Data.DataColumn("temp11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn13)
            Me._reportDetailColumn14 = New Global.System.Data.DataColumn("CDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._reportDetailColumn14)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._reportDetailColumn4.MaxLength = 250
            Me._reportDetailColumn5.MaxLength = 250
            Me._reportDetailColumn6.MaxLength = 250
            Me._reportDetailColumn7.MaxLength = 250
            Me._reportDetailColumn8.MaxLength = 250
            Me._reportDetailColumn9.MaxLength = 250
            Me._reportDetailColumn10.MaxLength = 250
            Me._reportDetailColumn11.MaxLength = 250
            Me._reportDetailColumn12.MaxLength = 250
            Me._reportDetailColumn13.MaxLength = 50
            Me._reportDetailColumn14.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewReportDetail2Row() As tblReportDetail2Row
            Return CType(Me.NewRow,tblReportDetail2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblReportDetail2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblReportDetail2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ReportDetail2RowChangeEvent(CType(e.Row,tblReportDetail2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ReportDetail2RowChangeEvent(CType(e.Row,tblReportDetail2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ReportDetail2RowChangeEvent(CType(e.Row,tblReportDetail2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ReportDetail2RowChangeEvent(CType(e.Row,tblReportDetail2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As tblReportDetail2Row)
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
            attribute2.FixedValue = "tblReportDetail2DataTable"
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
    Partial Public NotInheritable Class USysUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of USysUsersRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _column02 As Global.System.Data.DataColumn
        
        Private _column03 As Global.System.Data.DataColumn
        
        Private _column04 As Global.System.Data.DataColumn
        
        Private _column05 As Global.System.Data.DataColumn
        
        Private _column06 As Global.System.Data.DataColumn
        
        Private _column07 As Global.System.Data.DataColumn
        
        Private _column08 As Global.System.Data.DataColumn
        
        Private _column09 As Global.System.Data.DataColumn
        
        Private _column10 As Global.System.Data.DataColumn
        
        Private _column11 As Global.System.Data.DataColumn
        
        Private _column12 As Global.System.Data.DataColumn
        
        Private _column13 As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As UsersRowChangeHandler
        
        Private _rowChangedHandler As UsersRowChangeHandler
        
        Private _rowDeletingHandler As UsersRowChangeHandler
        
        Private _rowDeletedHandler As UsersRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "USysUsers"
            Me.BeginInit
            Me.InitColumns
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
            Me.InitializeColumns
        End Sub
        
        Public Function GetUserIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetUserColumnTwo() As Global.System.Data.DataColumn
            Return Me._column02
        End Function
        
        Public Function GetUserColumnThree() As Global.System.Data.DataColumn
            Return Me._column03
        End Function
        
        Public Function GetUserColumnFour() As Global.System.Data.DataColumn
            Return Me._column04
        End Function
        
        Public Function GetUserColumnFive() As Global.System.Data.DataColumn
            Return Me._column05
        End Function
        
        Public Function GetUserColumnSix() As Global.System.Data.DataColumn
            Return Me._column06
        End Function
        
        Public Function GetUserColumnSeven() As Global.System.Data.DataColumn
            Return Me._column07
        End Function
        
        Public Function GetUserColumnEight() As Global.System.Data.DataColumn
            Return Me._column08
        End Function
        
        Public Function GetUserColumnNine() As Global.System.Data.DataColumn
            Return Me._column09
        End Function
        
        Public Function GetUserColumnTen() As Global.System.Data.DataColumn
            Return Me._column10
        End Function
        
        Public Function GetUserColumnEleven() As Global.System.Data.DataColumn
            Return Me._column11
        End Function
        
        Public Function GetUserColumnTwelve() As Global.System.Data.DataColumn
            Return Me._column12
        End Function
        
        Public Function GetUserColumnThirteen() As Global.System.Data.DataColumn
            Return Me._column13
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As USysUsersRow
            Return CType(Me.Rows(index),USysUsersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),UsersRowChangeHandler)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),UsersRowChangeHandler)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),UsersRowChangeHandler)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),UsersRowChangeHandler)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),UsersRowChangeHandler)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),UsersRowChangeHandler)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),UsersRowChangeHandler)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As UsersRowChangeHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),UsersRowChangeHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As USysUsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddUsersRow(ByVal ColName As Short, ByVal Replicable As String, ByVal CollatingOrder As Short, ByVal DataUpdatable As Byte(), ByVal Attributes1 As String, ByVal Attributes2 As Byte(), ByVal Attributes3 As String, ByVal ColPrecision As Short, ByVal ColScale As String, ByVal ColLength As Boolean, ByVal ColValidationRule As Boolean, ByVal ColValidationText As Boolean) As USysUsersRow
            Dim rowUSysUsersRow As USysUsersRow = CType(Me.NewRow,USysUsersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ColName, Replicable, CollatingOrder, DataUpdatable, Attributes1, Attributes2, Attributes3, ColPrecision, ColScale, ColLength, ColValidationRule, ColValidationText}
            rowUSysUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUSysUsersRow)
            Return rowUSysUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByUserId(ByVal userId As Integer) As USysUsersRow
            Return CType(Me.Rows.Find(New Object() {userId}),USysUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As USysUsersDataTable = CType(MyBase.Clone,USysUsersDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New USysUsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._idColumn = MyBase.Columns("AutoID")
            Me._column02 = MyBase.Columns("ColName")
            Me._column03 = MyBase.Columns("Replicable")
            Me._column04 = MyBase.Columns("CollatingOrder")
            Me._column05 = MyBase.Columns("DataUpdatable")
            Me._column06 = MyBase.Columns("Attributes1")
            Me._column07 = MyBase.Columns("Attributes2")
            Me._column08 = MyBase.Columns("Attributes3")
            Me._column09 = MyBase.Columns("ColPrecision")
            Me._column10 = MyBase.Columns("ColScale")
            Me._column11 = MyBase.Columns("ColLength")
            Me._column12 = MyBase.Columns("ColValidationRule")
            Me._column13 = MyBase.Columns("ColValidationText")
        End Sub
        
    End Class
    
End Class
