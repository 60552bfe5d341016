Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AccBalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblACCBalanceRow)
        
        Private BalanceId As Global.System.Data.DataColumn
        
        Private Year As Global.System.Data.DataColumn
        
        Private Month As Global.System.Data.DataColumn
        
        Private AccountCode As Global.System.Data.DataColumn
        
        Private Level As Global.System.Data.DataColumn
        
        Private AccountName As Global.System.Data.DataColumn
        
        Private Description As Global.System.Data.DataColumn
        
        Private IsActive As Global.System.Data.DataColumn
        
        Private OpeningDebit As Global.System.Data.DataColumn
        
        Private OpeningCredit As Global.System.Data.DataColumn
        
        Private PeriodDebit As Global.System.Data.DataColumn
        
        Private PeriodCredit As Global.System.Data.DataColumn
        
        Private ClosingDebit As Global.System.Data.DataColumn
        
        Private ClosingCredit As Global.System.Data.DataColumn
        
        Private YtdDebit As Global.System.Data.DataColumn
        
        Private YtdCredit As Global.System.Data.DataColumn
        
        Private Variance As Global.System.Data.DataColumn
        
        Private Budget As Global.System.Data.DataColumn
        
        Private Forecast As Global.System.Data.DataColumn
        
        Private Ratio As Global.System.Data.DataColumn
        
        Private Remarks As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangingDelegate As AccBalanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangedDelegate As AccBalanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletingDelegate As AccBalanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletedDelegate As AccBalanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.BalanceId = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me.Year = MyBase.Columns(ResourceStrings.ect(2145702880))
            Me.Month = MyBase.Columns(ResourceStrings.ect(2145656286))
            Me.AccountCode = MyBase.Columns(ResourceStrings.ect(2145773845))
            Me.Level = MyBase.Columns(ResourceStrings.ect(2145663567))
            Me.AccountName = MyBase.Columns(ResourceStrings.ect(2145663608))
            Me.Description = MyBase.Columns(ResourceStrings.ect(2145774174))
            Me.IsActive = MyBase.Columns(ResourceStrings.ect(2145513513))
            Me.OpeningDebit = MyBase.Columns(ResourceStrings.ect(2145892021))
            Me.OpeningCredit = MyBase.Columns(ResourceStrings.ect(2145673564))
            Me.PeriodDebit = MyBase.Columns(ResourceStrings.ect(2145890679))
            Me.PeriodCredit = MyBase.Columns(ResourceStrings.ect(2145773722))
            Me.ClosingDebit = MyBase.Columns(ResourceStrings.ect(2145890659))
            Me.ClosingCredit = MyBase.Columns(ResourceStrings.ect(2145773748))
            Me.YtdDebit = MyBase.Columns(ResourceStrings.ect(2145890778))
            Me.YtdCredit = MyBase.Columns(ResourceStrings.ect(2145892788))
            Me.Variance = MyBase.Columns(ResourceStrings.ect(2145890810))
            Me.Budget = MyBase.Columns(ResourceStrings.ect(2145892772))
            Me.Forecast = MyBase.Columns(ResourceStrings.ect(2145892025))
            Me.Ratio = MyBase.Columns(ResourceStrings.ect(2145694176))
            Me.Remarks = MyBase.Columns(ResourceStrings.ect(2145763001))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.BalanceId = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774839), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.BalanceId)
            Me.Year = New Global.System.Data.DataColumn(ResourceStrings.ect(2145702880), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Year)
            Me.Month = New Global.System.Data.DataColumn(ResourceStrings.ect(2145656286), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Month)
            Me.AccountCode = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773845), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.AccountCode)
            Me.Level = New Global.System.Data.DataColumn(ResourceStrings.ect(2145663567), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Level)
            Me.AccountName = New Global.System.Data.DataColumn(ResourceStrings.ect(2145663608), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.AccountName)
            Me.Description = New Global.System.Data.DataColumn(ResourceStrings.ect(2145774174), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Description)
            Me.IsActive = New Global.System.Data.DataColumn(ResourceStrings.ect(2145513513), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IsActive)
            Me.OpeningDebit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892021), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OpeningDebit)
            Me.OpeningCredit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145673564), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OpeningCredit)
            Me.PeriodDebit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890679), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PeriodDebit)
            Me.PeriodCredit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773722), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PeriodCredit)
            Me.ClosingDebit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890659), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ClosingDebit)
            Me.ClosingCredit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145773748), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ClosingCredit)
            Me.YtdDebit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890778), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.YtdDebit)
            Me.YtdCredit = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892788), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.YtdCredit)
            Me.Variance = New Global.System.Data.DataColumn(ResourceStrings.ect(2145890810), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Variance)
            Me.Budget = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892772), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Budget)
            Me.Forecast = New Global.System.Data.DataColumn(ResourceStrings.ect(2145892025), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Forecast)
            Me.Ratio = New Global.System.Data.DataColumn(ResourceStrings.ect(2145694176), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Ratio)
            Me.Remarks = New Global.System.Data.DataColumn(ResourceStrings.ect(2145763001), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Remarks)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.ect(2145792133), New Global.System.Data.DataColumn() {Me.BalanceId}, true))
            Me.BalanceId.AutoIncrement = true
            Me.BalanceId.AutoIncrementSeed = -1
            Me.BalanceId.AutoIncrementStep = -1
            Me.BalanceId.AllowDBNull = false
            Me.BalanceId.Unique = true
            Me.AccountCode.MaxLength = 50
            Me.AccountName.MaxLength = 20
            Me.Description.MaxLength = 3
            Me.Remarks.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAccBalanceRow() As tblACCBalanceRow
            Return CType(Me.NewRow,tblACCBalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblACCBalanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblACCBalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblACCBalanceRowChangedEvent) Is Nothing) Then
                Me.tblACCBalanceRowChangedEvent.Invoke(Me, New ACCBalanceRowChangeEvent(CType(e.Row,tblACCBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblACCBalanceRowChangingEvent) Is Nothing) Then
                Me.tblACCBalanceRowChangingEvent.Invoke(Me, New ACCBalanceRowChangeEvent(CType(e.Row,tblACCBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblACCBalanceRowDeletedEvent) Is Nothing) Then
                Me.tblACCBalanceRowDeletedEvent.Invoke(Me, New ACCBalanceRowChangeEvent(CType(e.Row,tblACCBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblACCBalanceRowDeletingEvent) Is Nothing) Then
                Me.tblACCBalanceRowDeletingEvent.Invoke(Me, New ACCBalanceRowChangeEvent(CType(e.Row,tblACCBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAccBalanceRow(ByVal row As tblACCBalanceRow)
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
            attribute2.FixedValue = ResourceStrings.ect(2145513509)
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
    Public NotInheritable Class AccountTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _accountTypeRow As tblAccountTypeRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblAccountTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._accountTypeRow = row
            Me._action = action
        End Sub
        
        Public Function AccountTypeRow() As tblAccountTypeRow
            Return Me._accountTypeRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public NotInheritable Class ProductsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _productsRow As tblproductsRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As tblproductsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._productsRow = row
            Me._action = action
        End Sub
        
        Public Function ProductsRow() As tblproductsRow
            Return Me._productsRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ChartOfAccountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblChartofAccountsRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _column2 As Global.System.Data.DataColumn
        
        Private _column3 As Global.System.Data.DataColumn
        
        Private _column4 As Global.System.Data.DataColumn
        
        Private _column5 As Global.System.Data.DataColumn
        
        Private _column6 As Global.System.Data.DataColumn
        
        Private _column7 As Global.System.Data.DataColumn
        
        Private _column8 As Global.System.Data.DataColumn
        
        Private _column9 As Global.System.Data.DataColumn
        
        Private _column10 As Global.System.Data.DataColumn
        
        Private _column11 As Global.System.Data.DataColumn
        
        Private _column12 As Global.System.Data.DataColumn
        
        Private _column13 As Global.System.Data.DataColumn
        
        Private _column14 As Global.System.Data.DataColumn
        
        Private _column15 As Global.System.Data.DataColumn
        
        Private _column16 As Global.System.Data.DataColumn
        
        Private _column17 As Global.System.Data.DataColumn
        
        Private _column18 As Global.System.Data.DataColumn
        
        Private _column19 As Global.System.Data.DataColumn
        
        Private _column20 As Global.System.Data.DataColumn
        
        Private _column21 As Global.System.Data.DataColumn
        
        Private _column22 As Global.System.Data.DataColumn
        
        Private _column23 As Global.System.Data.DataColumn
        
        Private _column24 As Global.System.Data.DataColumn
        
        Private _column25 As Global.System.Data.DataColumn
        
        Private _column26 As Global.System.Data.DataColumn
        
        Private _column27 As Global.System.Data.DataColumn
        
        Private _column28 As Global.System.Data.DataColumn
        
        Private _column29 As Global.System.Data.DataColumn
        
        Private _column30 As Global.System.Data.DataColumn
        
        Private _column31 As Global.System.Data.DataColumn
        
        Private _column32 As Global.System.Data.DataColumn
        
        Private _column33 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangingHandler As ChartOfAccountsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChangedHandler As ChartOfAccountsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletingHandler As ChartOfAccountsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeletedHandler As ChartOfAccountsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.ect(2145867797)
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
        
        Public Function GetColumn2() As Global.System.Data.DataColumn
            Return Me._column2
        End Function
        
        Public Function GetColumn3() As Global.System.Data.DataColumn
            Return Me._column3
        End Function
        
        Public Function GetColumn4() As Global.System.Data.DataColumn
            Return Me._column4
        End Function
        
        Public Function GetColumn5() As Global.System.Data.DataColumn
            Return Me._column5
        End Function
        
        Public Function GetColumn6() As Global.System.Data.DataColumn
            Return Me._column6
        End Function
        
        Public Function GetColumn7() As Global.System.Data.DataColumn
            Return Me._column7
        End Function
        
        Public Function GetColumn8() As Global.System.Data.DataColumn
            Return Me._column8
        End Function
        
        Public Function GetColumn9() As Global.System.Data.DataColumn
            Return Me._column9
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
            Return Me._column16
        End Function
        
        Public Function GetColumn17() As Global.System.Data.DataColumn
            Return Me._column17
        End Function
        
        Public Function GetColumn18() As Global.System.Data.DataColumn
            Return Me._column18
        End Function
        
        Public Function GetColumn19() As Global.System.Data.DataColumn
            Return Me._column19
        End Function
        
        Public Function GetColumn20() As Global.System.Data.DataColumn
            Return Me._column20
        End Function
        
        Public Function GetColumn21() As Global.System.Data.DataColumn
            Return Me._column21
        End Function
        
        Public Function GetColumn22() As Global.System.Data.DataColumn
            Return Me._column22
        End Function
        
        Public Function GetColumn23() As Global.System.Data.DataColumn
            Return Me._column23
        End Function
        
        Public Function GetColumn24() As Global.System.Data.DataColumn
            Return Me._column24
        End Function
        
        Public Function GetColumn25() As Global.System.Data.DataColumn
            Return Me._column25
        End Function
        
        Public Function GetColumn26() As Global.System.Data.DataColumn
            Return Me._column26
        End Function
        
        Public Function GetColumn27() As Global.System.Data.DataColumn
            Return Me._column27
        End Function
        
        Public Function GetColumn28() As Global.System.Data.DataColumn
            Return Me._column28
        End Function
        
        Public Function GetColumn29() As Global.System.Data.DataColumn
            Return Me._column29
        End Function
        
        Public Function GetColumn30() As Global.System.Data.DataColumn
            Return Me._column30
        End Function
        
        Public Function GetColumn31() As Global.System.Data.DataColumn
            Return Me._column31
        End Function
        
        Public Function GetColumn32() As Global.System.Data.DataColumn
            Return Me._column32
        End Function
        
        Public Function GetColumn33() As Global.System.Data.DataColumn
            Return Me._column33
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As tblChartofAccountsRow
            Return CType(Me.Rows(index),tblChartofAccountsRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim combined As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim combined As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim combined As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim combined As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ChartOfAccountsRowChangeEventHandler)
            Dim current As ChartOfAccountsRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ChartOfAccountsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ChartOfAccountsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ChartOfAccountsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ChartOfAccountsRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub AddRow(ByVal row As tblChartofAccountsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddRow( _
                    ByVal column2 As Integer,  _
                    ByVal column3 As String,  _
                    ByVal column4 As String,  _
                    ByVal column5 As String,  _
                    ByVal column6 As String,  _
                    ByVal column7 As Short,  _
                    ByVal column8 As String,  _
                    ByVal column9 As Boolean,  _
                    ByVal column10 As Integer,  _
                    ByVal column11 As Boolean,  _
                    ByVal column12 As String,  _
                    ByVal column13 As Boolean,  _
                    ByVal column14 As Boolean,  _
                    ByVal column15 As Boolean,  _
                    ByVal column16 As Boolean,  _
                    ByVal column17 As Boolean,  _
                    ByVal column18 As Boolean,  _
                    ByVal column19 As Boolean,  _
                    ByVal column20 As Boolean,  _
                    ByVal column21 As Boolean,  _
                    ByVal column22 As Boolean,  _
                    ByVal column23 As Boolean,  _
                    ByVal column24 As Short,  _
                    ByVal column25 As Boolean,  _
                    ByVal column26 As Boolean,  _
                    ByVal column27 As Boolean,  _
                    ByVal column28 As Boolean,  _
                    ByVal column29 As Boolean,  _
                    ByVal column30 As String,  _
                    ByVal column31 As String,  _
                    ByVal column32 As Boolean,  _
                    ByVal column33 As Boolean) As tblChartofAccountsRow
            Dim rowtblChartofAccountsRow As tblChartofAccountsRow = CType(Me.NewRow,tblChartofAccountsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, column2, column3, column4, column5, column6, column7, column8, column9, column10, column11, column12, column13, column14, column15, column16, column17, column18, column19, column20, column21, column22, column23, column24, column25, column26, column27, column28, column29, column30, column31, column32, column33}
            rowtblChartofAccountsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblChartofAccountsRow)
            Return rowtblChartofAccountsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal ID As Integer) As tblChartofAccountsRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblChartofAccountsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChartOfAccountsDataTable = CType(MyBase.Clone,ChartOfAccountsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChartOfAccountsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.ect(2145774839))
            Me._column2 = MyBase.Columns(ResourceStrings.ect(2145760166))
            Me._column3 = MyBase.Columns(ResourceStrings.ect(2145699461))
            Me._column4 = MyBase.Columns(ResourceStrings.ect(2145774178))
            Me._column5 = MyBase.Columns(ResourceStrings.ect(2145699010))
            Me._column6 = MyBase.Columns(ResourceStrings.ect(2145861139))
            Me._column7 = MyBase.Columns(ResourceStrings.ect(2145699069))
            Me._column8 = MyBase.Columns(ResourceStrings.ect(2145856846))
            Me._column9 = MyBase.Columns(ResourceStrings.ect(2145698150))
            Me._column10 = MyBase.Columns(ResourceStrings.ect(2145861124))
            Me._column11 = MyBase.Columns(ResourceStrings.ect(2145698060))
            Me._column12 = MyBase.Columns(ResourceStrings.ect(2145861172))
            Me._column13 = MyBase.Columns(ResourceStrings.ect(2145698067))
            Me._column14 = MyBase.Columns(ResourceStrings.ect(2145861158))
            Me._column15 = MyBase.Columns(ResourceStrings.ect(2145861237))
            Me._column16 = MyBase.Columns(ResourceStrings.ect(2145861511))
            Me._column17 = MyBase.Columns(ResourceStrings.ect(2145699467))
            Me._column18 = MyBase.Columns(ResourceStrings.ect(2145861555))
            Me._column19 = MyBase.Columns(ResourceStrings.ect(2145698092))
            Me._column20 = MyBase.Columns(ResourceStrings.ect(2145698140))
            Me._column21 = MyBase.Columns(ResourceStrings.ect(2145698114))
            Me._column22 = MyBase.Columns(ResourceStrings.ect(2145698284))
            Me._column23 = MyBase.Columns(ResourceStrings.ect(2145861607))
            Me._column24 = MyBase.Columns(ResourceStrings.ect(2145759883))
            Me._column25 = MyBase.Columns(ResourceStrings.ect(2145698884))
            Me._column26 = MyBase.Columns(ResourceStrings.ect(2145698110))
            Me._column27 = MyBase.Columns(ResourceStrings.ect(2145698857))
            Me._column28 = MyBase.Columns(ResourceStrings.ect(2145698853))
            Me._column29 = MyBase.Columns(ResourceStrings.ect(2145853703))
            Me._column30 = MyBase.Columns(ResourceStrings.ect(2145774702))
            Me._column31 = MyBase.Columns(ResourceStrings.ect(2145763001))
            Me._column32 = MyBase.Columns(ResourceStrings.ect(2145698890))
            Me._column33 = MyBase.Columns(ResourceStrings.ect(2145698933))
        End Sub
        
    End Class
    
End Class
