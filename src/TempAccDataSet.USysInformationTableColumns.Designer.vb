Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ReportTable
        Inherits Global.System.Data.TypedTableBase(Of tblReportRow)
        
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
            attribute2.FixedValue = "tblReportDataTable"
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
    Partial Public NotInheritable Class USysInformationDataTable
        Inherits Global.System.Data.TypedTableBase(Of USysInformationRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnObjectId As Global.System.Data.DataColumn
        
        Private columnOwnerID As Global.System.Data.DataColumn
        
        Private columnObjectName As Global.System.Data.DataColumn
        
        Private columnObjectType As Global.System.Data.DataColumn
        
        Private columnLv As Global.System.Data.DataColumn
        
        Private columnAccessLevel As Global.System.Data.DataColumn
        
        Private columnFlags As Global.System.Data.DataColumn
        
        Private columnUserTag As Global.System.Data.DataColumn
        
        Private columnExrcAccessLvl As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnXData As Global.System.Data.DataColumn
        
        Private columnColParts As Global.System.Data.DataColumn
        
        Private columnColWidths As Global.System.Data.DataColumn
        
        Private columnGuid As Global.System.Data.DataColumn
        
        Private columnOrientation As Global.System.Data.DataColumn
        
        Private columnOrder As Global.System.Data.DataColumn
        
        Private columnTop As Global.System.Data.DataColumn
        
        Private columnLeft As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnOwner As Global.System.Data.DataColumn
        
        Private columnLvProps As Global.System.Data.DataColumn
        
        Private columnIcon As Global.System.Data.DataColumn
        
        Private columnLvModule As Global.System.Data.DataColumn
        
        Private columnLvExtra As Global.System.Data.DataColumn
        
        Private columnThumb As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnNavPaneCategory As Global.System.Data.DataColumn
        
        Private columnFontName As Global.System.Data.DataColumn
        
        Private columnBackColor As Global.System.Data.DataColumn
        
        Private columnForeColor As Global.System.Data.DataColumn
        
        Private columnGridlineColor As Global.System.Data.DataColumn
        
        Private columnRowSourceType As Global.System.Data.DataColumn
        
        Private columnRowSource As Global.System.Data.DataColumn
        
        Private columnLinkChildFields As Global.System.Data.DataColumn
        
        Private columnLinkMasterFields As Global.System.Data.DataColumn
        
        Private columnCaption As Global.System.Data.DataColumn
        
        Private columnStartingValue As Global.System.Data.DataColumn
        
        Private columnUseDefault As Global.System.Data.DataColumn
        
        Private columnFontUnderline As Global.System.Data.DataColumn
        
        Private columnFontItalic As Global.System.Data.DataColumn
        
        Private columnAllowZeroLength As Global.System.Data.DataColumn
        
        Private columnScrollBars As Global.System.Data.DataColumn
        
        Private columnBorderStyle As Global.System.Data.DataColumn
        
        Private columnAttributes As Global.System.Data.DataColumn
        
        Private columnBackTint As Global.System.Data.DataColumn
        
        Private columnForeTint As Global.System.Data.DataColumn
        
        Private columnDateCreate As Global.System.Data.DataColumn
        
        Private columnBackShade As Global.System.Data.DataColumn
        
        Private columnForeShade As Global.System.Data.DataColumn
        
        Private columnBackThemeColorIndex As Global.System.Data.DataColumn
        
        Private columnForeThemeColorIndex As Global.System.Data.DataColumn
        
        Private columnFilter As Global.System.Data.DataColumn
        
        Private columnOptionValue As Global.System.Data.DataColumn
        
        Private columnTimeOut As Global.System.Data.DataColumn
        
        Private columnOrderBy As Global.System.Data.DataColumn
        
        Private columnCommand As Global.System.Data.DataColumn
        
        Private columnValidationRule As Global.System.Data.DataColumn
        
        Private columnValidationText As Global.System.Data.DataColumn
        
        Private columnInputMask As Global.System.Data.DataColumn
        
        Private columnFontSize As Global.System.Data.DataColumn
        
        Private columnFontWeight As Global.System.Data.DataColumn
        
        Private columnAllowEdits As Global.System.Data.DataColumn
        
        Private columnDecimalPlaces As Global.System.Data.DataColumn
        
        Private columnAllowDeletions As Global.System.Data.DataColumn
        
        Private columnDefaultWidth As Global.System.Data.DataColumn
        
        Private columnTabIndex As Global.System.Data.DataColumn
        
        Private columnVisible As Global.System.Data.DataColumn
        
        Private columnDateModify As Global.System.Data.DataColumn
        
        Private columnEnabled As Global.System.Data.DataColumn
        
        Private columnSortOrder As Global.System.Data.DataColumn
        
        Private columnLocked As Global.System.Data.DataColumn
        
        Private columnTimerInterval As Global.System.Data.DataColumn
        
        Private columnAllowAdditions As Global.System.Data.DataColumn
        
        Private columnDataEntry As Global.System.Data.DataColumn
        
        Private columnAutoResize As Global.System.Data.DataColumn
        
        Private columnLineSpacing As Global.System.Data.DataColumn
        
        Private columnCanGrow As Global.System.Data.DataColumn
        
        Private columnFormat As Global.System.Data.DataColumn
        
        Private columnTag As Global.System.Data.DataColumn
        
        Private columnAfterUpdateMacro As Global.System.Data.DataColumn
        
        Private columnBeforeUpdateMacro As Global.System.Data.DataColumn
        
        Private columnOnClickMacro As Global.System.Data.DataColumn
        
        Private columnOnDblClickMacro As Global.System.Data.DataColumn
        
        Private columnLeftMargin As Global.System.Data.DataColumn
        
        Private columnTopMargin As Global.System.Data.DataColumn
        
        Private columnRightMargin As Global.System.Data.DataColumn
        
        Private columnBottomMargin As Global.System.Data.DataColumn
        
        Private columnLeftPadding As Global.System.Data.DataColumn
        
        Private columnTopPadding As Global.System.Data.DataColumn
        
        Private columnRightPadding As Global.System.Data.DataColumn
        
        Private columnBottomPadding As Global.System.Data.DataColumn
        
        Private columnTextAlign As Global.System.Data.DataColumn
        
        Private columnCanShrink As Global.System.Data.DataColumn
        
        Private columnBorderWidth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChanged As RowChangeHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowChanging As RowChangeHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeleted As RowChangeHandler
        
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _rowDeleting As RowChangeHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "USysInformation"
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
            Me.InitVars
        End Sub
        
        Public Function IdColumn() As Global.System.Data.DataColumn
            Return Me.columnId
        End Function
        
        Public Function ObjectIdColumn() As Global.System.Data.DataColumn
            Return Me.columnObjectId
        End Function
        
        Public Function OwnerIDColumn() As Global.System.Data.DataColumn
            Return Me.columnOwnerID
        End Function
        
        Public Function ObjectNameColumn() As Global.System.Data.DataColumn
            Return Me.columnObjectName
        End Function
        
        Public Function ObjectTypeColumn() As Global.System.Data.DataColumn
            Return Me.columnObjectType
        End Function
        
        Public Function LvColumn() As Global.System.Data.DataColumn
            Return Me.columnLv
        End Function
        
        Public Function AccessLevelColumn() As Global.System.Data.DataColumn
            Return Me.columnAccessLevel
        End Function
        
        Public Function FlagsColumn() As Global.System.Data.DataColumn
            Return Me.columnFlags
        End Function
        
        Public Function UserTagColumn() As Global.System.Data.DataColumn
            Return Me.columnUserTag
        End Function
        
        Public Function ExrcAccessLvlColumn() As Global.System.Data.DataColumn
            Return Me.columnExrcAccessLvl
        End Function
        
        Public Function VersionColumn() As Global.System.Data.DataColumn
            Return Me.columnVersion
        End Function
        
        Public Function XDataColumn() As Global.System.Data.DataColumn
            Return Me.columnXData
        End Function
        
        Public Function ColPartsColumn() As Global.System.Data.DataColumn
            Return Me.columnColParts
        End Function
        
        Public Function ColWidthsColumn() As Global.System.Data.DataColumn
            Return Me.columnColWidths
        End Function
        
        Public Function GuidColumn() As Global.System.Data.DataColumn
            Return Me.columnGuid
        End Function
        
        Public Function OrientationColumn() As Global.System.Data.DataColumn
            Return Me.columnOrientation
        End Function
        
        Public Function OrderColumn() As Global.System.Data.DataColumn
            Return Me.columnOrder
        End Function
        
        Public Function TopColumn() As Global.System.Data.DataColumn
            Return Me.columnTop
        End Function
        
        Public Function LeftColumn() As Global.System.Data.DataColumn
            Return Me.columnLeft
        End Function
        
        Public Function WidthColumn() As Global.System.Data.DataColumn
            Return Me.columnWidth
        End Function
        
        Public Function HeightColumn() As Global.System.Data.DataColumn
            Return Me.columnHeight
        End Function
        
        Public Function OwnerColumn() As Global.System.Data.DataColumn
            Return Me.columnOwner
        End Function
        
        Public Function LvPropsColumn() As Global.System.Data.DataColumn
            Return Me.columnLvProps
        End Function
        
        Public Function IconColumn() As Global.System.Data.DataColumn
            Return Me.columnIcon
        End Function
        
        Public Function LvModuleColumn() As Global.System.Data.DataColumn
            Return Me.columnLvModule
        End Function
        
        Public Function LvExtraColumn() As Global.System.Data.DataColumn
            Return Me.columnLvExtra
        End Function
        
        Public Function ThumbColumn() As Global.System.Data.DataColumn
            Return Me.columnThumb
        End Function
        
        Public Function NameColumn() As Global.System.Data.DataColumn
            Return Me.columnName
        End Function
        
        Public Function NavPaneCategoryColumn() As Global.System.Data.DataColumn
            Return Me.columnNavPaneCategory
        End Function
        
        Public Function FontNameColumn() As Global.System.Data.DataColumn
            Return Me.columnFontName
        End Function
        
        Public Function BackColorColumn() As Global.System.Data.DataColumn
            Return Me.columnBackColor
        End Function
        
        Public Function ForeColorColumn() As Global.System.Data.DataColumn
            Return Me.columnForeColor
        End Function
        
        Public Function GridlineColorColumn() As Global.System.Data.DataColumn
            Return Me.columnGridlineColor
        End Function
        
        Public Function RowSourceTypeColumn() As Global.System.Data.DataColumn
            Return Me.columnRowSourceType
        End Function
        
        Public Function RowSourceColumn() As Global.System.Data.DataColumn
            Return Me.columnRowSource
        End Function
        
        Public Function LinkChildFieldsColumn() As Global.System.Data.DataColumn
            Return Me.columnLinkChildFields
        End Function
        
        Public Function LinkMasterFieldsColumn() As Global.System.Data.DataColumn
            Return Me.columnLinkMasterFields
        End Function
        
        Public Function CaptionColumn() As Global.System.Data.DataColumn
            Return Me.columnCaption
        End Function
        
        Public Function StartingValueColumn() As Global.System.Data.DataColumn
            Return Me.columnStartingValue
        End Function
        
        Public Function UseDefaultColumn() As Global.System.Data.DataColumn
            Return Me.columnUseDefault
        End Function
        
        Public Function FontUnderlineColumn() As Global.System.Data.DataColumn
            Return Me.columnFontUnderline
        End Function
        
        Public Function FontItalicColumn() As Global.System.Data.DataColumn
            Return Me.columnFontItalic
        End Function
        
        Public Function AllowZeroLengthColumn() As Global.System.Data.DataColumn
            Return Me.columnAllowZeroLength
        End Function
        
        Public Function ScrollBarsColumn() As Global.System.Data.DataColumn
            Return Me.columnScrollBars
        End Function
        
        Public Function BorderStyleColumn() As Global.System.Data.DataColumn
            Return Me.columnBorderStyle
        End Function
        
        Public Function AttributesColumn() As Global.System.Data.DataColumn
            Return Me.columnAttributes
        End Function
        
        Public Function BackTintColumn() As Global.System.Data.DataColumn
            Return Me.columnBackTint
        End Function
        
        Public Function ForeTintColumn() As Global.System.Data.DataColumn
            Return Me.columnForeTint
        End Function
        
        Public Function DateCreateColumn() As Global.System.Data.DataColumn
            Return Me.columnDateCreate
        End Function
        
        Public Function BackShadeColumn() As Global.System.Data.DataColumn
            Return Me.columnBackShade
        End Function
        
        Public Function ForeShadeColumn() As Global.System.Data.DataColumn
            Return Me.columnForeShade
        End Function
        
        Public Function BackThemeColorIndexColumn() As Global.System.Data.DataColumn
            Return Me.columnBackThemeColorIndex
        End Function
        
        Public Function ForeThemeColorIndexColumn() As Global.System.Data.DataColumn
            Return Me.columnForeThemeColorIndex
        End Function
        
        Public Function FilterColumn() As Global.System.Data.DataColumn
            Return Me.columnFilter
        End Function
        
        Public Function OptionValueColumn() As Global.System.Data.DataColumn
            Return Me.columnOptionValue
        End Function
        
        Public Function TimeOutColumn() As Global.System.Data.DataColumn
            Return Me.columnTimeOut
        End Function
        
        Public Function OrderByColumn() As Global.System.Data.DataColumn
            Return Me.columnOrderBy
        End Function
        
        Public Function CommandColumn() As Global.System.Data.DataColumn
            Return Me.columnCommand
        End Function
        
        Public Function ValidationRuleColumn() As Global.System.Data.DataColumn
            Return Me.columnValidationRule
        End Function
        
        Public Function ValidationTextColumn() As Global.System.Data.DataColumn
            Return Me.columnValidationText
        End Function
        
        Public Function InputMaskColumn() As Global.System.Data.DataColumn
            Return Me.columnInputMask
        End Function
        
        Public Function FontSizeColumn() As Global.System.Data.DataColumn
            Return Me.columnFontSize
        End Function
        
        Public Function FontWeightColumn() As Global.System.Data.DataColumn
            Return Me.columnFontWeight
        End Function
        
        Public Function AllowEditsColumn() As Global.System.Data.DataColumn
            Return Me.columnAllowEdits
        End Function
        
        Public Function DecimalPlacesColumn() As Global.System.Data.DataColumn
            Return Me.columnDecimalPlaces
        End Function
        
        Public Function AllowDeletionsColumn() As Global.System.Data.DataColumn
            Return Me.columnAllowDeletions
        End Function
        
        Public Function DefaultWidthColumn() As Global.System.Data.DataColumn
            Return Me.columnDefaultWidth
        End Function
        
        Public Function TabIndexColumn() As Global.System.Data.DataColumn
            Return Me.columnTabIndex
        End Function
        
        Public Function VisibleColumn() As Global.System.Data.DataColumn
            Return Me.columnVisible
        End Function
        
        Public Function DateModifyColumn() As Global.System.Data.DataColumn
            Return Me.columnDateModify
        End Function
        
        Public Function EnabledColumn() As Global.System.Data.DataColumn
            Return Me.columnEnabled
        End Function
        
        Public Function SortOrderColumn() As Global.System.Data.DataColumn
            Return Me.columnSortOrder
        End Function
        
        Public Function LockedColumn() As Global.System.Data.DataColumn
            Return Me.columnLocked
        End Function
        
        Public Function TimerIntervalColumn() As Global.System.Data.DataColumn
            Return Me.columnTimerInterval
        End Function
        
        Public Function AllowAdditionsColumn() As Global.System.Data.DataColumn
            Return Me.columnAllowAdditions
        End Function
        
        Public Function DataEntryColumn() As Global.System.Data.DataColumn
            Return Me.columnDataEntry
        End Function
        
        Public Function AutoResizeColumn() As Global.System.Data.DataColumn
            Return Me.columnAutoResize
        End Function
        
        Public Function LineSpacingColumn() As Global.System.Data.DataColumn
            Return Me.columnLineSpacing
        End Function
        
        Public Function CanGrowColumn() As Global.System.Data.DataColumn
            Return Me.columnCanGrow
        End Function
        
        Public Function FormatColumn() As Global.System.Data.DataColumn
            Return Me.columnFormat
        End Function
        
        Public Function TagColumn() As Global.System.Data.DataColumn
            Return Me.columnTag
        End Function
        
        Public Function AfterUpdateMacroColumn() As Global.System.Data.DataColumn
            Return Me.columnAfterUpdateMacro
        End Function
        
        Public Function BeforeUpdateMacroColumn() As Global.System.Data.DataColumn
            Return Me.columnBeforeUpdateMacro
        End Function
        
        Public Function OnClickMacroColumn() As Global.System.Data.DataColumn
            Return Me.columnOnClickMacro
        End Function
        
        Public Function OnDblClickMacroColumn() As Global.System.Data.DataColumn
            Return Me.columnOnDblClickMacro
        End Function
        
        Public Function LeftMarginColumn() As Global.System.Data.DataColumn
            Return Me.columnLeftMargin
        End Function
        
        Public Function TopMarginColumn() As Global.System.Data.DataColumn
            Return Me.columnTopMargin
        End Function
        
        Public Function RightMarginColumn() As Global.System.Data.DataColumn
            Return Me.columnRightMargin
        End Function
        
        Public Function BottomMarginColumn() As Global.System.Data.DataColumn
            Return Me.columnBottomMargin
        End Function
        
        Public Function LeftPaddingColumn() As Global.System.Data.DataColumn
            Return Me.columnLeftPadding
        End Function
        
        Public Function TopPaddingColumn() As Global.System.Data.DataColumn
            Return Me.columnTopPadding
        End Function
        
        Public Function RightPaddingColumn() As Global.System.Data.DataColumn
            Return Me.columnRightPadding
        End Function
        
        Public Function BottomPaddingColumn() As Global.System.Data.DataColumn
            Return Me.columnBottomPadding
        End Function
        
        Public Function TextAlignColumn() As Global.System.Data.DataColumn
            Return Me.columnTextAlign
        End Function
        
        Public Function CanShrinkColumn() As Global.System.Data.DataColumn
            Return Me.columnCanShrink
        End Function
        
        Public Function BorderWidthColumn() As Global.System.Data.DataColumn
            Return Me.columnBorderWidth
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As USysInformationRow
            Return CType(Me.Rows(index),USysInformationRow)
        End Function
        
        Public Sub AddRowChangedHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowChanged
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim combined As RowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChanged, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowChanged
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim remaining As RowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChanged, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangingHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowChanging
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim combined As RowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChanging, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowChanging
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim remaining As RowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChanging, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowDeleted
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim combined As RowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeleted, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowDeleted
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim remaining As RowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeleted, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowDeleting
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim combined As RowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeleting, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As RowChangeHandler)
            Dim current As RowChangeHandler = Me._rowDeleting
            Dim previous As RowChangeHandler
            Do
                previous = current
                Dim remaining As RowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),RowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeleting, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddRow(ByVal row As USysInformationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddRow( _
                    ByVal ObjectId As Short,  _
                    ByVal OwnerID As Short,  _
                    ByVal ObjectName As String,  _
                    ByVal ObjectType As String,  _
                    ByVal Lv As Short,  _
                    ByVal AccessLevel As Short,  _
                    ByVal Flags As Short,  _
                    ByVal UserTag As Short,  _
                    ByVal ExrcAccessLvl As Short,  _
                    ByVal Version As Short,  _
                    ByVal XData As Short,  _
                    ByVal ColParts As Short,  _
                    ByVal ColWidths As Short,  _
                    ByVal Guid As Short,  _
                    ByVal Orientation As Short,  _
                    ByVal Order As Short,  _
                    ByVal Top As Short,  _
                    ByVal Left As Short,  _
                    ByVal Width As Short,  _
                    ByVal Height As Short,  _
                    ByVal Owner As String,  _
                    ByVal LvProps As String,  _
                    ByVal Icon As String,  _
                    ByVal LvModule As String,  _
                    ByVal LvExtra As String,  _
                    ByVal Thumb As String,  _
                    ByVal Name As String,  _
                    ByVal NavPaneCategory As String,  _
                    ByVal FontName As String,  _
                    ByVal BackColor As String,  _
                    ByVal ForeColor As String,  _
                    ByVal GridlineColor As String,  _
                    ByVal RowSourceType As String,  _
                    ByVal RowSource As String,  _
                    ByVal LinkChildFields As String,  _
                    ByVal LinkMasterFields As String,  _
                    ByVal Caption As String,  _
                    ByVal StartingValue As String,  _
                    ByVal UseDefault As Boolean,  _
                    ByVal FontUnderline As Boolean,  _
                    ByVal FontItalic As Boolean,  _
                    ByVal AllowZeroLength As Boolean,  _
                    ByVal ScrollBars As Boolean,  _
                    ByVal BorderStyle As Boolean,  _
                    ByVal Attributes As Boolean,  _
                    ByVal BackTint As Boolean,  _
                    ByVal ForeTint As Boolean,  _
                    ByVal DateCreate As Date,  _
                    ByVal BackShade As Boolean,  _
                    ByVal ForeShade As Boolean,  _
                    ByVal BackThemeColorIndex As Boolean,  _
                    ByVal ForeThemeColorIndex As Boolean,  _
                    ByVal Filter As String,  _
                    ByVal OptionValue As Boolean,  _
                    ByVal TimeOut As Boolean,  _
                    ByVal OrderBy As String,  _
                    ByVal Command As String,  _
                    ByVal ValidationRule As String,  _
                    ByVal ValidationText As String,  _
                    ByVal InputMask As String,  _
                    ByVal FontSize As Double,  _
                    ByVal FontWeight As Boolean,  _
                    ByVal AllowEdits As Boolean,  _
                    ByVal DecimalPlaces As Short,  _
                    ByVal AllowDeletions As Boolean,  _
                    ByVal DefaultWidth As Integer,  _
                    ByVal TabIndex As Short,  _
                    ByVal Visible As Boolean,  _
                    ByVal DateModify As Date,  _
                    ByVal Enabled As Boolean,  _
                    ByVal SortOrder As Short,  _
                    ByVal Locked As Boolean,  _
                    ByVal TimerInterval As Integer,  _
                    ByVal AllowAdditions As Boolean,  _
                    ByVal DataEntry As Boolean,  _
                    ByVal AutoResize As Boolean,  _
                    ByVal LineSpacing As Single,  _
                    ByVal CanGrow As Boolean,  _
                    ByVal Format As String,  _
                    ByVal Tag As String,  _
                    ByVal AfterUpdateMacro As String,  _
                    ByVal BeforeUpdateMacro As String,  _
                    ByVal OnClickMacro As String,  _
                    ByVal OnDblClickMacro As String,  _
                    ByVal LeftMargin As Single,  _
                    ByVal TopMargin As Single,  _
                    ByVal RightMargin As Single,  _
                    ByVal BottomMargin As Single,  _
                    ByVal LeftPadding As Single,  _
                    ByVal TopPadding As Single,  _
                    ByVal RightPadding As Single,  _
                    ByVal BottomPadding As Single,  _
                    ByVal TextAlign As Short,  _
                    ByVal CanShrink As Boolean,  _
                    ByVal BorderWidth As Single) As USysInformationRow
            Dim rowUSysInformationRow As USysInformationRow = CType(Me.NewRow,USysInformationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ObjectId, OwnerID, ObjectName, ObjectType, Lv, AccessLevel, Flags, UserTag, ExrcAccessLvl, Version, XData, ColParts, ColWidths, Guid, Orientation, Order, Top, Left, Width, Height, Owner, LvProps, Icon, LvModule, LvExtra, Thumb, Name, NavPaneCategory, FontName, BackColor, ForeColor, GridlineColor, RowSourceType, RowSource, LinkChildFields, LinkMasterFields, Caption, StartingValue, UseDefault, FontUnderline, FontItalic, AllowZeroLength, ScrollBars, BorderStyle, Attributes, BackTint, ForeTint, DateCreate, BackShade, ForeShade, BackThemeColorIndex, ForeThemeColorIndex, Filter, OptionValue, TimeOut, OrderBy, Command, ValidationRule, ValidationText, InputMask, FontSize, FontWeight, AllowEdits, DecimalPlaces, AllowDeletions, DefaultWidth, TabIndex, Visible, DateModify, Enabled, SortOrder, Locked, TimerInterval, AllowAdditions, DataEntry, AutoResize, LineSpacing, CanGrow, Format, Tag, AfterUpdateMacro, BeforeUpdateMacro, OnClickMacro, OnDblClickMacro, LeftMargin, TopMargin, RightMargin, BottomMargin, LeftPadding, TopPadding, RightPadding, BottomPadding, TextAlign, CanShrink, BorderWidth}
            rowUSysInformationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUSysInformationRow)
            Return rowUSysInformationRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKey(ByVal Id As Integer) As USysInformationRow
            Return CType(Me.Rows.Find(New Object() {Id}),USysInformationRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As USysInformationDataTable = CType(MyBase.Clone,USysInformationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New USysInformationDataTable()
        End Function
        
    End Class
End Class
