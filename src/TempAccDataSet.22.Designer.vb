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
            Me.columnObjectName = MyBase.Columns("ObjectName")
            Me.columnObjectId = MyBase.Columns("ObjectId")
            Me.columnPageNum = MyBase.Columns("PageNum")
            Me.columnColumnWidth = MyBase.Columns("ColumnWidth")
            Me.columnColumnOrder = MyBase.Columns("ColumnOrder")
            Me.columnColumnHidden = MyBase.Columns("ColumnHidden")
            Me.columnFontName = MyBase.Columns("FontName")
            Me.columnFontSize = MyBase.Columns("FontSize")
            Me.columnFontBold = MyBase.Columns("FontBold")
            Me.columnFontItalic = MyBase.Columns("FontItalic")
            Me.columnFontUnderline = MyBase.Columns("FontUnderline")
            Me.columnFontWeight = MyBase.Columns("FontWeight")
            Me.columnFontForeColor = MyBase.Columns("FontForeColor")
            Me.columnFontBackColor = MyBase.Columns("FontBackColor")
            Me.columnFontCharSet = MyBase.Columns("FontCharSet")
            Me.column17 = MyBase.Columns(ResourceStrings.ect(2145899166))
            Me.column18 = MyBase.Columns(ResourceStrings.ect(2145899197))
            Me.column19 = MyBase.Columns(ResourceStrings.ect(2145899216))
            Me.column20 = MyBase.Columns(ResourceStrings.ect(2145899255))
            Me.column21 = MyBase.Columns(ResourceStrings.ect(2145899018))
            Me.columnwzdz1 = MyBase.Columns("wzdz1")
            Me.columnWorksheetStd = MyBase.Columns("WorksheetStd")
            Me.columnWorksheetStdFlags = MyBase.Columns("WorksheetStdFlags")
            Me.columnWorksheetTotals = MyBase.Columns("WorksheetTotals")
            Me.columnWorksheetTotalsFlags = MyBase.Columns("WorksheetTotalsFlags")
            Me.columnWorksheetLanguage = MyBase.Columns("WorksheetLanguage")
            Me.columnWorksheetCollating = MyBase.Columns("WorksheetCollating")
            Me.columnIsHidden = MyBase.Columns("IsHidden")
            Me.columndkdz3 = MyBase.Columns("dkdz3")
            Me.columndkdz = MyBase.Columns("dkdz")
            Me.columndkdz1 = MyBase.Columns("dkdz1")
            Me.columndkdz2 = MyBase.Columns("dkdz2")
            Me.column34 = MyBase.Columns(ResourceStrings.ect(2145781397))
            Me.column35 = MyBase.Columns(ResourceStrings.ect(2145756445))
            Me.column36 = MyBase.Columns(ResourceStrings.ect(2145781383))
            Me.columnIndexValue = MyBase.Columns("IndexValue")
            Me.columnIndexName = MyBase.Columns("IndexName")
            Me.columnIndexType = MyBase.Columns("IndexType")
            Me.columnIndexFields = MyBase.Columns("IndexFields")
            Me.columnIndexForeignName = MyBase.Columns("IndexForeignName")
            Me.columnIndexReference = MyBase.Columns("IndexReference")
            Me.column43 = MyBase.Columns(ResourceStrings.ect(2145781478))
            Me.column44 = MyBase.Columns(ResourceStrings.ect(2145781270))
            Me.column45 = MyBase.Columns(ResourceStrings.ect(2145781254))
            Me.column46 = MyBase.Columns(ResourceStrings.ect(2145781300))
            Me.column47 = MyBase.Columns(ResourceStrings.ect(2145781284))
            Me.column48 = MyBase.Columns(ResourceStrings.ect(2145781335))
            Me.column49 = MyBase.Columns(ResourceStrings.ect(2145781316))
            Me.column50 = MyBase.Columns(ResourceStrings.ect(2145781353))
            Me.column51 = MyBase.Columns(ResourceStrings.ect(2145874287))
            Me.column52 = MyBase.Columns(ResourceStrings.ect(2145781661))
            Me.column53 = MyBase.Columns(ResourceStrings.ect(2145781637))
            Me.columnIndexDistinctCount = MyBase.Columns("IndexDistinctCount")
            Me.column55 = MyBase.Columns(ResourceStrings.ect(2145781722))
            Me.column56 = MyBase.Columns(ResourceStrings.ect(2145781710))
            Me.columnzhrq = MyBase.Columns("zhrq")
            Me.columnzwjy = MyBase.Columns("zwjy")
            Me.columndqjy = MyBase.Columns("dqjy")
            Me.columndqpzh = MyBase.Columns("dqpzh")
            Me.columndfjh = MyBase.Columns("dfjh")
            Me.column62 = MyBase.Columns(ResourceStrings.ect(2145781758))
            Me.column63 = MyBase.Columns(ResourceStrings.ect(2145781737))
            Me.column64 = MyBase.Columns(ResourceStrings.ect(2145781527))
            Me.column65 = MyBase.Columns(ResourceStrings.ect(2145781565))
            Me.column66 = MyBase.Columns(ResourceStrings.ect(2145781537))
            Me.column67 = MyBase.Columns(ResourceStrings.ect(2145781577))
            Me.column68 = MyBase.Columns(ResourceStrings.ect(2145781626))
            Me.column69 = MyBase.Columns(ResourceStrings.ect(2145781608))
            Me.column70 = MyBase.Columns(ResourceStrings.ect(2145780895))
            Me.column71 = MyBase.Columns(ResourceStrings.ect(2145780867))
            Me.column72 = MyBase.Columns(ResourceStrings.ect(2145780915))
            Me.column73 = MyBase.Columns(ResourceStrings.ect(2145780899))
            Me.column74 = MyBase.Columns(ResourceStrings.ect(2145899302))
            Me.column75 = MyBase.Columns(ResourceStrings.ect(2145780946))
            Me.column76 = MyBase.Columns(ResourceStrings.ect(2145780935))
            Me.column77 = MyBase.Columns(ResourceStrings.ect(2145780961))
            Me.column78 = MyBase.Columns(ResourceStrings.ect(2145780747))
            Me.column79 = MyBase.Columns(ResourceStrings.ect(2145899102))
            Me.columndqye = MyBase.Columns("dqye")
            Me.columndfjy = MyBase.Columns("dfjy")
            Me.columnyewzdy = MyBase.Columns("yewzdy")
            Me.columnyewdqy = MyBase.Columns("yewdqy")
            Me.columnHD = MyBase.Columns("HD")
            Me.columndfjx = MyBase.Columns("dfjx")
            Me.columncpbh = MyBase.Columns("cpbh")
            Me.columncpmc = MyBase.Columns("cpmc")
            Me.columndwmc = MyBase.Columns("dwmc")
            Me.columngggh = MyBase.Columns("gggh")
            Me.columnbcwsbk = MyBase.Columns("bcwsbk")
            Me.columnclck = MyBase.Columns("clck")
            Me.Columnbfrq = MyBase.Columns("bfrq")
            Me.column93 = MyBase.Columns(ResourceStrings.ect(2145875777))
            Me.column94 = MyBase.Columns(ResourceStrings.ect(2145875130))
            Me.column95 = MyBase.Columns(ResourceStrings.ect(2145898668))
            Me.column96 = MyBase.Columns(ResourceStrings.ect(2145899375))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitColumns()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnObjectName = New Global.System.Data.DataColumn("ObjectName", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjectName)
            Me.columnObjectId = New Global.System.Data.DataColumn("ObjectId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjectId)
            Me.columnPageNum = New Global.System.Data.DataColumn("PageNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNum)
            Me.columnColumnWidth = New Global.System.Data.DataColumn("ColumnWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnWidth)
            Me.columnColumnOrder = New Global.System.Data.DataColumn("ColumnOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnOrder)
            Me.columnColumnHidden = New Global.System.Data.DataColumn("ColumnHidden", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnHidden)
            Me.columnFontName = New Global.System.Data.DataColumn("FontName", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontName)
            Me.columnFontSize = New Global.System.Data.DataColumn("FontSize", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontSize)
            Me.columnFontBold = New Global.System.Data.DataColumn("FontBold", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontBold)
            Me.columnFontItalic = New Global.System.Data.DataColumn("FontItalic", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontItalic)
            Me.columnFontUnderline = New Global.System.Data.DataColumn("FontUnderline", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontUnderline)
            Me.columnFontWeight = New Global.System.Data.DataColumn("FontWeight", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontWeight)
            Me.columnFontForeColor = New Global.System.Data.DataColumn("FontForeColor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontForeColor)
            Me.columnFontBackColor = New Global.System.Data.DataColumn("FontBackColor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontBackColor)
            Me.columnFontCharSet = New Global.System.Data.DataColumn("FontCharSet", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFontCharSet)
            Me.column17 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899166), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899197), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899216), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899255), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899018), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column21)
            Me.columnwzdz1 = New Global.System.Data.DataColumn("wzdz1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwzdz1)
            Me.columnWorksheetStd = New Global.System.Data.DataColumn("WorksheetStd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorksheetStd)
            Me.columnWorksheetStdFlags = New Global.System.Data.DataColumn("WorksheetStdFlags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorksheetStdFlags)
            Me.columnWorksheetTotals = New Global.System.Data.DataColumn("WorksheetTotals", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorksheetTotals)
            Me.columnWorksheetTotalsFlags = New Global.System.Data.DataColumn("WorksheetTotalsFlags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorksheetTotalsFlags)
            Me.columnWorksheetLanguage = New Global.System.Data.DataColumn("WorksheetLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorksheetLanguage)
            Me.columnWorksheetCollating = New Global.System.Data.DataColumn("WorksheetCollating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorksheetCollating)
            Me.columnIsHidden = New Global.System.Data.DataColumn("IsHidden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsHidden)
            Me.columndkdz3 = New Global.System.Data.DataColumn("dkdz3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndkdz3)
            Me.columndkdz = New Global.System.Data.DataColumn("dkdz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndkdz)
            Me.columndkdz1 = New Global.System.Data.DataColumn("dkdz1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndkdz1)
            Me.columndkdz2 = New Global.System.Data.DataColumn("dkdz2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndkdz2)
            Me.column34 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781397), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column34)
            Me.column35 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145756445), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column35)
            Me.column36 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781383), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column36)
            Me.columnIndexValue = New Global.System.Data.DataColumn("IndexValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexValue)
            Me.columnIndexName = New Global.System.Data.DataColumn("IndexName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexName)
            Me.columnIndexType = New Global.System.Data.DataColumn("IndexType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexType)
            Me.columnIndexFields = New Global.System.Data.DataColumn("IndexFields", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexFields)
            Me.columnIndexForeignName = New Global.System.Data.DataColumn("IndexForeignName", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexForeignName)
            Me.columnIndexReference = New Global.System.Data.DataColumn("IndexReference", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexReference)
            Me.column43 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781478), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column43)
            Me.column44 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781270), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column44)
            Me.column45 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781254), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column45)
            Me.column46 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781300), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column46)
            Me.column47 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781284), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column47)
            Me.column48 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781335), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column48)
            Me.column49 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781316), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column49)
            Me.column50 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781353), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column50)
            Me.column51 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145874287), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column51)
            Me.column52 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781661), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column52)
            Me.column53 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781637), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column53)
            Me.columnIndexDistinctCount = New Global.System.Data.DataColumn("IndexDistinctCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexDistinctCount)
            Me.column55 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781722), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column55)
            Me.column56 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781710), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column56)
            Me.columnzhrq = New Global.System.Data.DataColumn("zhrq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzhrq)
            Me.columnzwjy = New Global.System.Data.DataColumn("zwjy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzwjy)
            Me.columndqjy = New Global.System.Data.DataColumn("dqjy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndqjy)
            Me.columndqpzh = New Global.System.Data.DataColumn("dqpzh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndqpzh)
            Me.columndfjh = New Global.System.Data.DataColumn("dfjh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndfjh)
            Me.column62 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781758), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column62)
            Me.column63 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781737), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column63)
            Me.column64 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781527), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column64)
            Me.column65 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781565), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column65)
            Me.column66 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781537), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column66)
            Me.column67 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781577), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column67)
            Me.column68 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781626), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column68)
            Me.column69 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145781608), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column69)
            Me.column70 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780895), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column70)
            Me.column71 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780867), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column71)
            Me.column72 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780915), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column72)
            Me.column73 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780899), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column73)
            Me.column74 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899302), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column74)
            Me.column75 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780946), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column75)
            Me.column76 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780935), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column76)
            Me.column77 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780961), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column77)
            Me.column78 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145780747), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column78)
            Me.column79 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899102), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column79)
            Me.columndqye = New Global.System.Data.DataColumn("dqye", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndqye)
            Me.columndfjy = New Global.System.Data.DataColumn("dfjy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndfjy)
            Me.columnyewzdy = New Global.System.Data.DataColumn("yewzdy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyewzdy)
            Me.columnyewdqy = New Global.System.Data.DataColumn("yewdqy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyewdqy)
            Me.columnHD = New Global.System.Data.DataColumn("HD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHD)
            Me.columndfjx = New Global.System.Data.DataColumn("dfjx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndfjx)
            Me.columncpbh = New Global.System.Data.DataColumn("cpbh", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpbh)
            Me.columncpmc = New Global.System.Data.DataColumn("cpmc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpmc)
            Me.columndwmc = New Global.System.Data.DataColumn("dwmc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndwmc)
            Me.columngggh = New Global.System.Data.DataColumn("gggh", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngggh)
            Me.columnbcwsbk = New Global.System.Data.DataColumn("bcwsbk", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbcwsbk)
            Me.columnclck = New Global.System.Data.DataColumn("clck", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclck)
            Me.Columnbfrq = New Global.System.Data.DataColumn("bfrq", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Columnbfrq)
            Me.column93 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145875777), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column93)
            Me.column94 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145875130), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column94)
            Me.column95 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145898668), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column95)
            Me.column96 = New Global.System.Data.DataColumn(ResourceStrings.ect(2145899375), GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column96)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnPageNum.MaxLength = 50
            Me.columnColumnWidth.MaxLength = 40
            Me.columnwzdz1.MaxLength = 3
            Me.columnWorksheetStd.MaxLength = 15
            Me.columnWorksheetStdFlags.MaxLength = 15
            Me.columnWorksheetTotals.MaxLength = 15
            Me.columnWorksheetTotalsFlags.MaxLength = 15
            Me.columnWorksheetLanguage.MaxLength = 15
            Me.columnWorksheetCollating.MaxLength = 15
            Me.columnIsHidden.MaxLength = 15
            Me.columndkdz3.MaxLength = 15
            Me.columndkdz.MaxLength = 15
            Me.columndkdz1.MaxLength = 15
            Me.columndkdz2.MaxLength = 15
            Me.column34.MaxLength = 15
            Me.column35.MaxLength = 15
            Me.column36.MaxLength = 15
            Me.columnIndexValue.MaxLength = 20
            Me.columnIndexName.MaxLength = 15
            Me.columnIndexType.MaxLength = 20
            Me.columnIndexDistinctCount.MaxLength = 10
            Me.columnzhrq.MaxLength = 50
            Me.columnzwjy.MaxLength = 40
            Me.columndqjy.MaxLength = 50
            Me.columndqpzh.MaxLength = 40
            Me.columndfjh.MaxLength = 50
            Me.columndqye.MaxLength = 255
            Me.columndfjy.MaxLength = 128
            Me.columnyewzdy.MaxLength = 255
            Me.columnyewdqy.MaxLength = 128
            Me.columnHD.MaxLength = 536870910
            Me.columndfjx.MaxLength = 255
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
            If (Not (Me.USysInformationRowChangedEvent) Is Nothing) Then
                RaiseEvent USysInformationRowChanged(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.USysInformationRowChangingEvent) Is Nothing) Then
                RaiseEvent USysInformationRowChanging(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.USysInformationRowDeletedEvent) Is Nothing) Then
                RaiseEvent USysInformationRowDeleted(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.USysInformationRowDeletingEvent) Is Nothing) Then
                RaiseEvent USysInformationRowDeleting(Me, New SysInformationRowChangeEventArgs(CType(e.Row,USysInformationRow), e.Action))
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
