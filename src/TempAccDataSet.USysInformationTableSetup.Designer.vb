Option Strict Off
Option Explicit On

Partial Public NotInheritable Class TempAccDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class USysInformationDataTable
        Inherits Global.System.Data.TypedTableBase(Of USysInformationRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnObjectId = MyBase.Columns("ObjectName")
            Me.columnOwnerID = MyBase.Columns("ObjectId")
            Me.columnObjectName = MyBase.Columns("PageNum")
            Me.columnObjectType = MyBase.Columns("ColumnWidth")
            Me.columnLv = MyBase.Columns("ColumnOrder")
            Me.columnAccessLevel = MyBase.Columns("ColumnHidden")
            Me.columnFlags = MyBase.Columns("FontName")
            Me.columnUserTag = MyBase.Columns("FontSize")
            Me.columnExrcAccessLvl = MyBase.Columns("FontBold")
            Me.columnVersion = MyBase.Columns("FontItalic")
            Me.columnXData = MyBase.Columns("FontUnderline")
            Me.columnColParts = MyBase.Columns("FontWeight")
            Me.columnColWidths = MyBase.Columns("FontForeColor")
            Me.columnGuid = MyBase.Columns("FontBackColor")
            Me.columnOrientation = MyBase.Columns("FontCharSet")
            Me.columnOrder = MyBase.Columns(ResourceStrings.ect(2145899166))
            Me.columnTop = MyBase.Columns(ResourceStrings.ect(2145899197))
            Me.columnLeft = MyBase.Columns(ResourceStrings.ect(2145899216))
            Me.columnWidth = MyBase.Columns(ResourceStrings.ect(2145899255))
            Me.columnHeight = MyBase.Columns(ResourceStrings.ect(2145899018))
            Me.columnOwner = MyBase.Columns("wzdz1")
            Me.columnLvProps = MyBase.Columns("WorksheetStd")
            Me.columnIcon = MyBase.Columns("WorksheetStdFlags")
            Me.columnLvModule = MyBase.Columns("WorksheetTotals")
            Me.columnLvExtra = MyBase.Columns("WorksheetTotalsFlags")
            Me.columnThumb = MyBase.Columns("WorksheetLanguage")
            Me.columnName = MyBase.Columns("WorksheetCollating")
            Me.columnNavPaneCategory = MyBase.Columns("IsHidden")
            Me.columnFontName = MyBase.Columns("dkdz3")
            Me.columnBackColor = MyBase.Columns("dkdz")
            Me.columnForeColor = MyBase.Columns("dkdz1")
            Me.columnGridlineColor = MyBase.Columns("dkdz2")
            Me.columnRowSourceType = MyBase.Columns(ResourceStrings.ect(2145781397))
            Me.columnRowSource = MyBase.Columns(ResourceStrings.ect(2145756445))
            Me.columnLinkChildFields = MyBase.Columns(ResourceStrings.ect(2145781383))
            Me.columnLinkMasterFields = MyBase.Columns("IndexValue")
            Me.columnCaption = MyBase.Columns("IndexName")
            Me.columnStartingValue = MyBase.Columns("IndexType")
            Me.columnUseDefault = MyBase.Columns("IndexFields")
            Me.columnFontUnderline = MyBase.Columns("IndexForeignName")
            Me.columnFontItalic = MyBase.Columns("IndexReference")
            Me.columnAllowZeroLength = MyBase.Columns(ResourceStrings.ect(2145781478))
            Me.columnScrollBars = MyBase.Columns(ResourceStrings.ect(2145781270))
            Me.columnBorderStyle = MyBase.Columns(ResourceStrings.ect(2145781254))
            Me.columnAttributes = MyBase.Columns(ResourceStrings.ect(2145781300))
            Me.columnBackTint = MyBase.Columns(ResourceStrings.ect(2145781284))
            Me.columnForeTint = MyBase.Columns(ResourceStrings.ect(2145781335))
            Me.columnDateCreate = MyBase.Columns(ResourceStrings.ect(2145781316))
            Me.columnBackShade = MyBase.Columns(ResourceStrings.ect(2145781353))
            Me.columnForeShade = MyBase.Columns(ResourceStrings.ect(2145874287))
            Me.columnBackThemeColorIndex = MyBase.Columns(ResourceStrings.ect(2145781661))
            Me.columnForeThemeColorIndex = MyBase.Columns(ResourceStrings.ect(2145781637))
            Me.columnFilter = MyBase.Columns("IndexDistinctCount")
            Me.columnOptionValue = MyBase.Columns(ResourceStrings.ect(2145781722))
            Me.columnTimeOut = MyBase.Columns(ResourceStrings.ect(2145781710))
            Me.columnOrderBy = MyBase.Columns("zhrq")
            Me.columnCommand = MyBase.Columns("zwjy")
            Me.columnValidationRule = MyBase.Columns("dqjy")
            Me.columnValidationText = MyBase.Columns("dqpzh")
            Me.columnInputMask = MyBase.Columns("dfjh")
            Me.columnFontSize = MyBase.Columns(ResourceStrings.ect(2145781758))
            Me.columnFontWeight = MyBase.Columns(ResourceStrings.ect(2145781737))
            Me.columnAllowEdits = MyBase.Columns(ResourceStrings.ect(2145781527))
            Me.columnDecimalPlaces = MyBase.Columns(ResourceStrings.ect(2145781565))
            Me.columnAllowDeletions = MyBase.Columns(ResourceStrings.ect(2145781537))
            Me.columnDefaultWidth = MyBase.Columns(ResourceStrings.ect(2145781577))
            Me.columnTabIndex = MyBase.Columns(ResourceStrings.ect(2145781626))
            Me.columnVisible = MyBase.Columns(ResourceStrings.ect(2145781608))
            Me.columnDateModify = MyBase.Columns(ResourceStrings.ect(2145780895))
            Me.columnEnabled = MyBase.Columns(ResourceStrings.ect(2145780867))
            Me.columnSortOrder = MyBase.Columns(ResourceStrings.ect(2145780915))
            Me.columnLocked = MyBase.Columns(ResourceStrings.ect(2145780899))
            Me.columnTimerInterval = MyBase.Columns(ResourceStrings.ect(2145899302))
            Me.columnAllowAdditions = MyBase.Columns(ResourceStrings.ect(2145780946))
            Me.columnDataEntry = MyBase.Columns(ResourceStrings.ect(2145780935))
            Me.columnAutoResize = MyBase.Columns(ResourceStrings.ect(2145780961))
            Me.columnLineSpacing = MyBase.Columns(ResourceStrings.ect(2145780747))
            Me.columnCanGrow = MyBase.Columns(ResourceStrings.ect(2145899102))
            Me.columnFormat = MyBase.Columns("dqye")
            Me.columnTag = MyBase.Columns("dfjy")
            Me.columnAfterUpdateMacro = MyBase.Columns("yewzdy")
            Me.columnBeforeUpdateMacro = MyBase.Columns("yewdqy")
            Me.columnOnClickMacro = MyBase.Columns("HD")
            Me.columnOnDblClickMacro = MyBase.Columns("dfjx")
            Me.columnLeftMargin = MyBase.Columns("cpbh")
            Me.columnTopMargin = MyBase.Columns("cpmc")
            Me.columnRightMargin = MyBase.Columns("dwmc")
            Me.columnBottomMargin = MyBase.Columns("gggh")
            Me.columnLeftPadding = MyBase.Columns("bcwsbk")
            Me.columnTopPadding = MyBase.Columns("clck")
            Me.columnRightPadding = MyBase.Columns("bfrq")
            Me.columnBottomPadding = MyBase.Columns(ResourceStrings.ect(2145875777))
            Me.columnTextAlign = MyBase.Columns(ResourceStrings.ect(2145875130))
            Me.columnCanShrink = MyBase.Columns(ResourceStrings.ect(2145898668))
            Me.columnBorderWidth = MyBase.Columns(ResourceStrings.ect(2145899375))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitColumns()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnObjectId = New Global.System.Data.DataColumn("ObjectName", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjectId)
            Me.columnOwnerID = New Global.System.Data.DataColumn("ObjectId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerID)
            Me.columnObjectName = New Global.System.Data.DataColumn("PageNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjectName)
            Me.columnObjectType = New Global.System.Data.DataColumn("ColumnWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjectType)
            Me.columnLv = New Global.System.Data.DataColumn("ColumnOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLv)
            Me.columnAccessLevel = New Global.System.Data.DataColumn("ColumnHidden", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessLevel)
            Me.columnFlags = New Global.System.Data.DataColumn("FontName", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlags)
            Me.columnUserTag = New Global.System.Data.DataColumn("FontSize", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserTag)
            Me.columnExrcAccessLvl = New Global.System.Data.DataColumn("FontBold", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExrcAccessLvl)
            Me.columnVersion = New Global.System.Data.DataColumn("FontItalic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnXData = New Global.System.Data.DataColumn("FontUnderline", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXData)
            Me.columnColParts = New Global.System.Data.DataColumn("FontWeight", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColParts)
            Me.columnColWidths = New Global.System.Data.DataColumn("FontForeColor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColWidths)
            Me.columnGuid = New Global.System.Data.DataColumn("FontBackColor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuid)
            Me.columnOrientation = New Global.System.Data.DataColumn("FontCharSet", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrientation)
            Me.columnOrder = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899166), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder)
            Me.columnTop = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899197), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTop)
            Me.columnLeft = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899216), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeft)
            Me.columnWidth = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899255), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWidth)
            Me.columnHeight = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899018), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnOwner = New Global.System.Data.DataColumn("wzdz1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwner)
            Me.columnLvProps = New Global.System.Data.DataColumn("WorksheetStd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLvProps)
            Me.columnIcon = New Global.System.Data.DataColumn("WorksheetStdFlags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcon)
            Me.columnLvModule = New Global.System.Data.DataColumn("WorksheetTotals", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLvModule)
            Me.columnLvExtra = New Global.System.Data.DataColumn("WorksheetTotalsFlags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLvExtra)
            Me.columnThumb = New Global.System.Data.DataColumn("WorksheetLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThumb)
            Me.columnName = New Global.System.Data.DataColumn("WorksheetCollating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnNavPaneCategory = New Global.System.Data.DataColumn("IsHidden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavPaneCategory)
            Me.columnFontName = New Global.System.Data.DataColumn("dkdz3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontName)
            Me.columnBackColor = New Global.System.Data.DataColumn("dkdz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackColor)
            Me.columnForeColor = New Global.System.Data.DataColumn("dkdz1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeColor)
            Me.columnGridlineColor = New Global.System.Data.DataColumn("dkdz2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGridlineColor)
            Me.columnRowSourceType = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781397), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowSourceType)
            Me.columnRowSource = New Global.System.Data.DataColumn(ResourceStrings.ect(2145756445), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowSource)
            Me.columnLinkChildFields = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781383), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkChildFields)
            Me.columnLinkMasterFields = New Global.System.Data.DataColumn("IndexValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkMasterFields)
            Me.columnCaption = New Global.System.Data.DataColumn("IndexName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaption)
            Me.columnStartingValue = New Global.System.Data.DataColumn("IndexType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartingValue)
            Me.columnUseDefault = New Global.System.Data.DataColumn("IndexFields", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseDefault)
            Me.columnFontUnderline = New Global.System.Data.DataColumn("IndexForeignName", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontUnderline)
            Me.columnFontItalic = New Global.System.Data.DataColumn("IndexReference", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontItalic)
            Me.columnAllowZeroLength = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781478), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowZeroLength)
            Me.columnScrollBars = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781270), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScrollBars)
            Me.columnBorderStyle = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781254), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderStyle)
            Me.columnAttributes = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781300), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributes)
            Me.columnBackTint = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781284), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackTint)
            Me.columnForeTint = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781335), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeTint)
            Me.columnDateCreate = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781316), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreate)
            Me.columnBackShade = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781353), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackShade)
            Me.columnForeShade = New Global.System.Data.DataColumn(ResourceStrings.ect(2145874287), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeShade)
            Me.columnBackThemeColorIndex = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781661), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackThemeColorIndex)
            Me.columnForeThemeColorIndex = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781637), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeThemeColorIndex)
            Me.columnFilter = New Global.System.Data.DataColumn("IndexDistinctCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilter)
            Me.columnOptionValue = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781722), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOptionValue)
            Me.columnTimeOut = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781710), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeOut)
            Me.columnOrderBy = New Global.System.Data.DataColumn("zhrq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderBy)
            Me.columnCommand = New Global.System.Data.DataColumn("zwjy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommand)
            Me.columnValidationRule = New Global.System.Data.DataColumn("dqjy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationRule)
            Me.columnValidationText = New Global.System.Data.DataColumn("dqpzh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationText)
            Me.columnInputMask = New Global.System.Data.DataColumn("dfjh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMask)
            Me.columnFontSize = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781758), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontSize)
            Me.columnFontWeight = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781737), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontWeight)
            Me.columnAllowEdits = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781527), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowEdits)
            Me.columnDecimalPlaces = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781565), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalPlaces)
            Me.columnAllowDeletions = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781537), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowDeletions)
            Me.columnDefaultWidth = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781577), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultWidth)
            Me.columnTabIndex = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781626), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabIndex)
            Me.columnVisible = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781608), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisible)
            Me.columnDateModify = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780895), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateModify)
            Me.columnEnabled = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780867), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnabled)
            Me.columnSortOrder = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780915), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            Me.columnLocked = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780899), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocked)
            Me.columnTimerInterval = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899302), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimerInterval)
            Me.columnAllowAdditions = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780946), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowAdditions)
            Me.columnDataEntry = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780935), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEntry)
            Me.columnAutoResize = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780961), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoResize)
            Me.columnLineSpacing = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780747), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineSpacing)
            Me.columnCanGrow = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899102), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanGrow)
            Me.columnFormat = New Global.System.Data.DataColumn("dqye", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormat)
            Me.columnTag = New Global.System.Data.DataColumn("dfjy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag)
            Me.columnAfterUpdateMacro = New Global.System.Data.DataColumn("yewzdy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfterUpdateMacro)
            Me.columnBeforeUpdateMacro = New Global.System.Data.DataColumn("yewdqy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeforeUpdateMacro)
            Me.columnOnClickMacro = New Global.System.Data.DataColumn("HD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnClickMacro)
            Me.columnOnDblClickMacro = New Global.System.Data.DataColumn("dfjx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnDblClickMacro)
            Me.columnLeftMargin = New Global.System.Data.DataColumn("cpbh", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftMargin)
            Me.columnTopMargin = New Global.System.Data.DataColumn("cpmc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopMargin)
            Me.columnRightMargin = New Global.System.Data.DataColumn("dwmc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightMargin)
            Me.columnBottomMargin = New Global.System.Data.DataColumn("gggh", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottomMargin)
            Me.columnLeftPadding = New Global.System.Data.DataColumn("bcwsbk", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftPadding)
            Me.columnTopPadding = New Global.System.Data.DataColumn("clck", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopPadding)
            Me.columnRightPadding = New Global.System.Data.DataColumn("bfrq", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightPadding)
            Me.columnBottomPadding = New Global.System.Data.DataColumn(ResourceStrings.ect(2145875777), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottomPadding)
            Me.columnTextAlign = New Global.System.Data.DataColumn(ResourceStrings.ect(2145875130), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextAlign)
            Me.columnCanShrink = New Global.System.Data.DataColumn(ResourceStrings.ect(2145898668), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanShrink)
            Me.columnBorderWidth = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899375), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderWidth)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnObjectName.MaxLength = 50
            Me.columnObjectType.MaxLength = 40
            Me.columnOwner.MaxLength = 3
            Me.columnLvProps.MaxLength = 15
            Me.columnIcon.MaxLength = 15
            Me.columnLvModule.MaxLength = 15
            Me.columnLvExtra.MaxLength = 15
            Me.columnThumb.MaxLength = 15
            Me.columnName.MaxLength = 15
            Me.columnNavPaneCategory.MaxLength = 15
            Me.columnFontName.MaxLength = 15
            Me.columnBackColor.MaxLength = 15
            Me.columnForeColor.MaxLength = 15
            Me.columnGridlineColor.MaxLength = 15
            Me.columnRowSourceType.MaxLength = 15
            Me.columnRowSource.MaxLength = 15
            Me.columnLinkChildFields.MaxLength = 15
            Me.columnLinkMasterFields.MaxLength = 20
            Me.columnCaption.MaxLength = 15
            Me.columnStartingValue.MaxLength = 20
            Me.columnFilter.MaxLength = 10
            Me.columnOrderBy.MaxLength = 50
            Me.columnCommand.MaxLength = 40
            Me.columnValidationRule.MaxLength = 50
            Me.columnValidationText.MaxLength = 40
            Me.columnInputMask.MaxLength = 50
            Me.columnFormat.MaxLength = 255
            Me.columnTag.MaxLength = 128
            Me.columnAfterUpdateMacro.MaxLength = 255
            Me.columnBeforeUpdateMacro.MaxLength = 128
            Me.columnOnClickMacro.MaxLength = 536870910
            Me.columnOnDblClickMacro.MaxLength = 255
            MyBase.Columns.Add("byk", GetType(Boolean))
            MyBase.Columns.Add("biy", GetType(Integer))
            MyBase.Columns.Add("bdc", GetType(Integer))
            MyBase.Columns.Add("bhr", GetType(Integer))
            MyBase.Columns.Add("wrp", GetType(String))
            MyBase.Columns.Add("bkw", GetType(String))
            MyBase.Columns.Add("bie", GetType(String))
            MyBase.Columns.Add("bgp", GetType(String))
            MyBase.Columns.Add("bah", GetType(String))
            MyBase.Columns.Add("bgy", GetType(String))
            MyBase.Columns.Add("bde", GetType(String))
            MyBase.Columns.Add("old", GetType(String))
            MyBase.Columns.Add("bga", GetType(String))
            MyBase.Columns.Add("bgo", GetType(Decimal))
            MyBase.Columns.Add("lg00", GetType(Integer))
            MyBase.Columns.Add("lg01", GetType(Integer))
            MyBase.Columns.Add("lg02", GetType(Integer))
            MyBase.Columns.Add("lg03", GetType(Integer))
            MyBase.Columns.Add("lg04", GetType(Integer))
            MyBase.Columns.Add("lg05", GetType(Integer))
            MyBase.Columns.Add("lg06", GetType(Integer))
            MyBase.Columns.Add(ResourceStrings.GetString(2145756217), GetType(Integer))
            MyBase.Columns.Add(ResourceStrings.GetString(2145901947), GetType(Integer))
            MyBase.Columns.Add(ResourceStrings.GetString(2145902033), GetType(Integer))
            MyBase.Columns.Add(ResourceStrings.GetString(2145862715), GetType(String))
            MyBase.Columns.Add(ResourceStrings.GetString(2145862744), GetType(String))
            MyBase.Columns.Add(ResourceStrings.GetString(2145862795), GetType(String))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUSysInformationRow() As USysInformationRow
            Dim rowUSysInformationRow As USysInformationRow = CType(Me.NewRow,USysInformationRow)
            Return rowUSysInformationRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New USysInformationRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(USysInformationRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Me._rowChanged.Invoke(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Me._rowChanging.Invoke(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Me._rowDeleted.Invoke(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Me._rowDeleting.Invoke(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUSysInformationRow(ByVal row As USysInformationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "USysInformationDataTable"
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
    Partial Public NotInheritable Class DepartmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblUnitsRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _labelColumn As Global.System.Data.DataColumn
        
        Private _valueColumn As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblUnitsRowChanging As UnitsHelper
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblUnitsRowChanged As UnitsHelper
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblUnitsRowDeleting As UnitsHelper
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event tblUnitsRowDeleted As UnitsHelper
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblUnits"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
