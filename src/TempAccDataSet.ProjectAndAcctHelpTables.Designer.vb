Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ProjectDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVoucherRow)
        
        Public Event tblVoucherRowChanged As VoucherRowChangeEventHandler
        
        Public Event tblVoucherRowChanging As VoucherRowChangeEventHandler
        
        Public Event tblVoucherRowDeleted As VoucherRowChangeEventHandler
        
        Public Event tblVoucherRowDeleting As VoucherRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddVoucherRow(ByVal row As tblVoucherRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddVoucherRow( _
                    ByVal voucherDate As Date,  _
                    ByVal typeId As Short,  _
                    ByVal voucherTypeRow As tblVoucherTypeRow,  _
                    ByVal reference As String,  _
                    ByVal code As String,  _
                    ByVal codeTwo As String,  _
                    ByVal codeThree As String,  _
                    ByVal descriptionOne As String,  _
                    ByVal descriptionTwo As String,  _
                    ByVal sequence As Short,  _
                    ByVal currency As String,  _
                    ByVal isPosted As Boolean,  _
                    ByVal isLocked As Boolean,  _
                    ByVal isCancelled As Boolean,  _
                    ByVal isAuto As Boolean,  _
                    ByVal isTransferred As Boolean,  _
                    ByVal noteOne As String,  _
                    ByVal noteTwo As String,  _
                    ByVal noteThree As String,  _
                    ByVal modifiedDate As Date,  _
                    ByVal isDeleted As Boolean,  _
                    ByVal longNote As String,  _
                    ByVal userName As String) As tblVoucherRow
            Dim rowtblVoucherRow As tblVoucherRow = CType(Me.NewRow,tblVoucherRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, voucherDate, typeId, Nothing, reference, code, codeTwo, codeThree, descriptionOne, descriptionTwo, sequence, currency, isPosted, isLocked, isCancelled, isAuto, isTransferred, noteOne, noteTwo, noteThree, modifiedDate, isDeleted, longNote, userName}
            If (Not (voucherTypeRow) Is Nothing) Then
                columnValuesArray(3) = voucherTypeRow(0)
            End If
            rowtblVoucherRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVoucherRow)
            Return rowtblVoucherRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal No As Integer) As tblVoucherRow
            Return CType(Me.Rows.Find(New Object() {No}),tblVoucherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectDataTable = CType(MyBase.Clone,ProjectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._voucherColumn01 = MyBase.Columns("No")
            Me._dateColumn = MyBase.Columns("GUID")
            Me._typeIdColumn = MyBase.Columns("Year")
            Me._numberColumn = MyBase.Columns("Month")
            Me._referenceColumn = MyBase.Columns("Day")
            Me._codeColumn = MyBase.Columns("A")
            Me._codeTwoColumn = MyBase.Columns("B")
            Me._codeThreeColumn = MyBase.Columns("C")
            Me._descriptionOneColumn = MyBase.Columns("D")
            Me._descriptionTwoColumn = MyBase.Columns("E")
            Me._sequenceColumn = MyBase.Columns("F")
            Me._currencyColumn = MyBase.Columns("G")
            Me._isPostedColumn = MyBase.Columns("H")
            Me._isLockedColumn = MyBase.Columns("I")
            Me._isCancelledColumn = MyBase.Columns("J")
            Me._isAutoColumn = MyBase.Columns("K")
            Me._isTransferredColumn = MyBase.Columns("L")
            Me._noteOneColumn = MyBase.Columns("M")
            Me._noteTwoColumn = MyBase.Columns("N")
            Me._noteThreeColumn = MyBase.Columns("O")
            Me._modifiedDateColumn = MyBase.Columns("P")
            Me._isDeletedColumn = MyBase.Columns("Q")
            Me._longNoteColumn = MyBase.Columns("R")
            Me._userNameColumn = MyBase.Columns("S")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._voucherColumn01 = New Global.System.Data.DataColumn("No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._voucherColumn01)
            Me._dateColumn = New Global.System.Data.DataColumn("GUID", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn)
            Me._typeIdColumn = New Global.System.Data.DataColumn("Year", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeIdColumn)
            Me._numberColumn = New Global.System.Data.DataColumn("Month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._numberColumn)
            Me._referenceColumn = New Global.System.Data.DataColumn("Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._referenceColumn)
            Me._codeColumn = New Global.System.Data.DataColumn("A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._codeTwoColumn = New Global.System.Data.DataColumn("B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeTwoColumn)
            Me._codeThreeColumn = New Global.System.Data.DataColumn("C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeThreeColumn)
            Me._descriptionOneColumn = New Global.System.Data.DataColumn("D", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionOneColumn)
            Me._descriptionTwoColumn = New Global.System.Data.DataColumn("E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionTwoColumn)
            Me._sequenceColumn = New Global.System.Data.DataColumn("F", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sequenceColumn)
            Me._currencyColumn = New Global.System.Data.DataColumn("G", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._currencyColumn)
            Me._isPostedColumn = New Global.System.Data.DataColumn("H", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isPostedColumn)
            Me._isLockedColumn = New Global.System.Data.DataColumn("I", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isLockedColumn)
            Me._isCancelledColumn = New Global.System.Data.DataColumn("J", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isCancelledColumn)
            Me._isAutoColumn = New Global.System.Data.DataColumn("K", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isAutoColumn)
            Me._isTransferredColumn = New Global.System.Data.DataColumn("L", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isTransferredColumn)
            Me._noteOneColumn = New Global.System.Data.DataColumn("M", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteOneColumn)
            Me._noteTwoColumn = New Global.System.Data.DataColumn("N", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteTwoColumn)
            Me._noteThreeColumn = New Global.System.Data.DataColumn("O", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteThreeColumn)
            Me._modifiedDateColumn = New Global.System.Data.DataColumn("P", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._modifiedDateColumn)
            Me._isDeletedColumn = New Global.System.Data.DataColumn("Q", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._isDeletedColumn)
            Me._longNoteColumn = New Global.System.Data.DataColumn("R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._longNoteColumn)
            Me._userNameColumn = New Global.System.Data.DataColumn("S", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._userNameColumn)
            ' Columns PostingComponent, BillingComponent and MasterDetailComponent write to a voucher header.
            MyBase.Columns.Add("期间", GetType(Integer))
            MyBase.Columns.Add("记录方式", GetType(String))
            MyBase.Columns.Add("借贷标志", GetType(Boolean))
            MyBase.Columns.Add("发生额", GetType(Boolean))
            MyBase.Columns.Add("原制单人", GetType(String))
            MyBase.Columns.Add("审核人", GetType(String))
            MyBase.Columns.Add("制单人", GetType(String))
            MyBase.Columns.Add(ResourceStrings.GetString(2145774356), GetType(String))
            MyBase.Columns.Add(dj.JJ_JZR, GetType(Date))
            MyBase.Columns.Add(dj.JJ_FPLX, GetType(Integer))
            MyBase.Columns.Add(dj.GYS_QSND, GetType(Integer))
            MyBase.Columns.Add(dj.JJ_ZY, GetType(String))
            MyBase.Columns.Add(dj.JJ_CWFYCB, GetType(Boolean))
            MyBase.Columns.Add(dj.JJ_CWKJ, GetType(Boolean))
            MyBase.Columns.Add(dj.JJ_SJB, GetType(Date))
            MyBase.Columns.Add(dj.JJ_XGB, GetType(Date))
            MyBase.Columns.Add(dj.JJ_JZB, GetType(Date))
            MyBase.Columns.Add(dj.JJ_FPH, GetType(String))
            MyBase.Columns.Add("日期", GetType(String))
            MyBase.Columns.Add("精度", GetType(Integer))
            MyBase.Columns.Add("月份", GetType(Integer))
            MyBase.Columns.Add("账户", GetType(String))
            MyBase.Columns.Add("经手人", GetType(String))
            MyBase.Columns.Add("PK", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._voucherColumn01}, true))
            Me._voucherColumn01.AutoIncrement = true
            Me._voucherColumn01.AutoIncrementSeed = -1
            Me._voucherColumn01.AutoIncrementStep = -1
            Me._voucherColumn01.AllowDBNull = false
            Me._voucherColumn01.Unique = true
            Me._dateColumn.DefaultValue = CType(_defaultDate,Object)
            Me._referenceColumn.MaxLength = 50
            Me._codeColumn.MaxLength = 20
            Me._codeTwoColumn.MaxLength = 20
            Me._codeThreeColumn.MaxLength = 20
            Me._descriptionOneColumn.MaxLength = 50
            Me._descriptionTwoColumn.MaxLength = 50
            Me._sequenceColumn.DefaultValue = CType(0,Short)
            Me._currencyColumn.MaxLength = 4
            Me._noteOneColumn.MaxLength = 20
            Me._noteTwoColumn.MaxLength = 20
            Me._noteThreeColumn.MaxLength = 20
            Me._longNoteColumn.MaxLength = 536870910
            Me._userNameColumn.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewVoucherRow() As tblVoucherRow
            Return CType(Me.NewRow,tblVoucherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVoucherRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVoucherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblVoucherRowChangedEvent) Is Nothing) Then
                RaiseEvent tblVoucherRowChanged(Me, New VoucherRowChangeEvent(CType(e.Row,tblVoucherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblVoucherRowChangingEvent) Is Nothing) Then
                RaiseEvent tblVoucherRowChanging(Me, New VoucherRowChangeEvent(CType(e.Row,tblVoucherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblVoucherRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblVoucherRowDeleted(Me, New VoucherRowChangeEvent(CType(e.Row,tblVoucherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblVoucherRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblVoucherRowDeleting(Me, New VoucherRowChangeEvent(CType(e.Row,tblVoucherRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveVoucherRow(ByVal row As tblVoucherRow)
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
            attribute2.FixedValue = "tblVoucherDataTable"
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
    Public NotInheritable Class UsersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _usersRow As USysUsersRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As USysUsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._usersRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetUsersRow() As USysUsersRow
            Return Me._usersRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class AccountBalanceDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _balanceDetailRow As tblACCBalanceDetailRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblACCBalanceDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._balanceDetailRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetBalanceDetailRow() As tblACCBalanceDetailRow
            Return Me._balanceDetailRow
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
    Partial Public NotInheritable Class AcctHelpDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAcctHelpRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAcctHelp"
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
        
        Public Function GetDescriptionColumn() As Global.System.Data.DataColumn
            Return Me._descriptionColumn
        End Function
        
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblAcctHelpRow
            Return CType(Me.Rows(index),tblAcctHelpRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblAcctHelpRowChanged As AcctHelpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblAcctHelpRowChanging As AcctHelpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblAcctHelpRowDeleted As AcctHelpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblAcctHelpRowDeleting As AcctHelpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAcctHelpRow(ByVal row As tblAcctHelpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAcctHelpRow(ByVal T1 As String, ByVal T2 As String) As tblAcctHelpRow
            Dim rowtblAcctHelpRow As tblAcctHelpRow = CType(Me.NewRow,tblAcctHelpRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, T1, T2}
            rowtblAcctHelpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAcctHelpRow)
            Return rowtblAcctHelpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal NO As Integer) As tblAcctHelpRow
            Return CType(Me.Rows.Find(New Object() {NO}),tblAcctHelpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcctHelpDataTable = CType(MyBase.Clone,AcctHelpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcctHelpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("No")
            Me._nameColumn = MyBase.Columns("T1")
            Me._descriptionColumn = MyBase.Columns("T2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn("T1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn("T2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._nameColumn.MaxLength = 50
            Me._descriptionColumn.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAcctHelpRow() As tblAcctHelpRow
            Return CType(Me.NewRow,tblAcctHelpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAcctHelpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAcctHelpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblAcctHelpRowChangedEvent) Is Nothing) Then
                RaiseEvent tblAcctHelpRowChanged(Me, New AcctHelpRowChangeEvent(CType(e.Row,tblAcctHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblAcctHelpRowChangingEvent) Is Nothing) Then
                RaiseEvent tblAcctHelpRowChanging(Me, New AcctHelpRowChangeEvent(CType(e.Row,tblAcctHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblAcctHelpRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblAcctHelpRowDeleted(Me, New AcctHelpRowChangeEvent(CType(e.Row,tblAcctHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblAcctHelpRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblAcctHelpRowDeleting(Me, New AcctHelpRowChangeEvent(CType(e.Row,tblAcctHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAcctHelpRow(ByVal row As tblAcctHelpRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
