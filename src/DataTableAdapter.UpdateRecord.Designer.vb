Partial Public NotInheritable Class DataTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal value0 As Global.System.Nullable(Of Short), ByVal value1 As Global.System.Nullable(Of Short), ByVal value2 As String, ByVal value3 As String, ByVal value4 As Short, ByVal value5 As Global.System.Nullable(Of Short), ByVal value6 As Short, ByVal value7 As Global.System.Nullable(Of Short), ByVal value8 As Global.System.Nullable(Of Short), ByVal value9 As Global.System.Nullable(Of Short), ByVal value10 As Global.System.Nullable(Of Short), ByVal value11 As Global.System.Nullable(Of Short), ByVal value12 As Global.System.Nullable(Of Short), ByVal value13 As Global.System.Nullable(Of Short), ByVal value14 As Global.System.Nullable(Of Short), ByVal value15 As Global.System.Nullable(Of Short), ByVal value16 As Global.System.Nullable(Of Short), ByVal value17 As Global.System.Nullable(Of Short), ByVal value18 As Global.System.Nullable(Of Short), ByVal value19 As Global.System.Nullable(Of Short), ByVal value20 As String, ByVal value21 As String, ByVal value22 As String, ByVal value23 As String, ByVal value24 As String, ByVal value25 As String, ByVal value26 As String, ByVal value27 As String, ByVal value28 As String, ByVal value29 As String, ByVal value30 As String, ByVal value31 As String, ByVal value32 As String, ByVal value33 As String, ByVal value34 As String, ByVal value35 As String, ByVal value36 As String, ByVal value37 As String, ByVal value38 As Boolean, ByVal value39 As Boolean, ByVal value40 As Boolean, ByVal value41 As Boolean, ByVal value42 As Boolean, ByVal value43 As Boolean, ByVal value44 As Boolean, ByVal value45 As Boolean, ByVal value46 As Boolean, ByVal value47 As Global.System.Nullable(Of Date), ByVal value48 As Boolean, ByVal value49 As Boolean, ByVal value50 As Boolean, ByVal value51 As Boolean, ByVal value52 As String, ByVal value53 As Boolean, ByVal value54 As Boolean, ByVal value55 As String, ByVal value56 As String, ByVal value57 As String, ByVal value58 As String, ByVal value59 As String, ByVal value60 As Global.System.Nullable(Of Double), ByVal value61 As Boolean, ByVal value62 As Boolean, ByVal value63 As Global.System.Nullable(Of Short), ByVal value64 As Boolean, ByVal value65 As Global.System.Nullable(Of Integer), ByVal value66 As Global.System.Nullable(Of Short), ByVal value67 As Boolean, ByVal value68 As Global.System.Nullable(Of Date), ByVal value69 As Boolean, ByVal value70 As Global.System.Nullable(Of Short), ByVal value71 As Boolean, ByVal value72 As Global.System.Nullable(Of Integer), ByVal value73 As Boolean, ByVal value74 As Boolean, ByVal value75 As Boolean, ByVal value76 As Global.System.Nullable(Of Single), ByVal value77 As Boolean, ByVal value78 As String, ByVal value79 As String, ByVal value80 As String, ByVal value81 As String, ByVal value82 As String, ByVal value83 As String, ByVal value84 As Global.System.Nullable(Of Single), ByVal value85 As Global.System.Nullable(Of Single), ByVal value86 As Global.System.Nullable(Of Single), ByVal value87 As Global.System.Nullable(Of Single), ByVal value88 As Global.System.Nullable(Of Single), ByVal value89 As Global.System.Nullable(Of Single), ByVal value90 As Global.System.Nullable(Of Single), ByVal value91 As Global.System.Nullable(Of Single), ByVal value92 As Global.System.Nullable(Of Short), ByVal value93 As Boolean, ByVal value94 As Global.System.Nullable(Of Single), ByVal value95 As Integer, ByVal original0 As Global.System.Nullable(Of Short), ByVal original1 As Global.System.Nullable(Of Short), ByVal original2 As String, ByVal original3 As String, ByVal original4 As Short, ByVal original5 As Global.System.Nullable(Of Short), ByVal original6 As Short, ByVal original7 As Global.System.Nullable(Of Short), ByVal original8 As Global.System.Nullable(Of Short), ByVal original9 As Global.System.Nullable(Of Short), ByVal original10 As Global.System.Nullable(Of Short), ByVal original11 As Global.System.Nullable(Of Short), ByVal original12 As Global.System.Nullable(Of Short), ByVal original13 As Global.System.Nullable(Of Short), ByVal original14 As Global.System.Nullable(Of Short), ByVal original15 As Global.System.Nullable(Of Short), ByVal original16 As Global.System.Nullable(Of Short), ByVal original17 As Global.System.Nullable(Of Short), ByVal original18 As Global.System.Nullable(Of Short), ByVal original19 As Global.System.Nullable(Of Short), ByVal original20 As String, ByVal original21 As String, ByVal original22 As String, ByVal original23 As String, ByVal original24 As String, ByVal original25 As String, ByVal original26 As String, ByVal original27 As String, ByVal original28 As String, ByVal original29 As String, ByVal original30 As String, ByVal original31 As String, ByVal original32 As String, ByVal original33 As String, ByVal original34 As String, ByVal original35 As String, ByVal original36 As String, ByVal original37 As String, ByVal original38 As Boolean, ByVal original39 As Boolean, ByVal original40 As Boolean, ByVal original41 As Boolean, ByVal original42 As Boolean, ByVal original43 As Boolean, ByVal original44 As Boolean, ByVal original45 As Boolean, ByVal original46 As Boolean, ByVal original47 As Global.System.Nullable(Of Date), ByVal original48 As Boolean, ByVal original49 As Boolean, ByVal original50 As Boolean, ByVal original51 As Boolean, ByVal original52 As String, ByVal original53 As Boolean, ByVal original54 As Boolean, ByVal original55 As String, ByVal original56 As String, ByVal original57 As String, ByVal original58 As String, ByVal original59 As String, ByVal original60 As Global.System.Nullable(Of Double), ByVal original61 As Boolean, ByVal original62 As Boolean, ByVal original63 As Global.System.Nullable(Of Short), ByVal original64 As Boolean, ByVal original65 As Global.System.Nullable(Of Integer), ByVal original66 As Global.System.Nullable(Of Short), ByVal original67 As Boolean, ByVal original68 As Global.System.Nullable(Of Date), ByVal original69 As Boolean, ByVal original70 As Global.System.Nullable(Of Short), ByVal original71 As Boolean, ByVal original72 As Global.System.Nullable(Of Integer), ByVal original73 As Boolean, ByVal original74 As Boolean, ByVal original75 As Boolean, ByVal original76 As Global.System.Nullable(Of Single), ByVal original77 As Boolean, ByVal original78 As String, ByVal original79 As String, ByVal original80 As String, ByVal original81 As String, ByVal original82 As String, ByVal original83 As Global.System.Nullable(Of Single), ByVal original84 As Global.System.Nullable(Of Single), ByVal original85 As Global.System.Nullable(Of Single), ByVal original86 As Global.System.Nullable(Of Single), ByVal original87 As Global.System.Nullable(Of Single), ByVal original88 As Global.System.Nullable(Of Single), ByVal original89 As Global.System.Nullable(Of Single), ByVal original90 As Global.System.Nullable(Of Single), ByVal original91 As Global.System.Nullable(Of Short), ByVal original92 As Boolean, ByVal original93 As Global.System.Nullable(Of Single)) As Integer
        If (value0.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(0).Value = CType(value0.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (value1.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(1).Value = CType(value1.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (value2 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(2).Value = CType(value2,String)
        End If
        If (value3 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = CType(value3,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(4).Value = CType(value4,Short)
        If (value5.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(5).Value = CType(value5.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(6).Value = CType(value6,Short)
        If (value7.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(7).Value = CType(value7.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (value8.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(8).Value = CType(value8.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (value9.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(9).Value = CType(value9.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (value10.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(10).Value = CType(value10.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (value11.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(11).Value = CType(value11.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (value12.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(12).Value = CType(value12.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (value13.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(13).Value = CType(value13.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (value14.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(14).Value = CType(value14.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (value15.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(15).Value = CType(value15.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (value16.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(16).Value = CType(value16.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (value17.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(17).Value = CType(value17.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (value18.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(18).Value = CType(value18.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (value19.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(19).Value = CType(value19.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (value20 Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.GetString(2145453069))
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(20).Value = CType(value20,String)
        End If
        If (value21 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(21).Value = CType(value21,String)
        End If
        If (value22 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(22).Value = CType(value22,String)
        End If
        If (value23 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(23).Value = CType(value23,String)
        End If
        If (value24 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(24).Value = CType(value24,String)
        End If
        If (value25 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(25).Value = CType(value25,String)
        End If
        If (value26 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(26).Value = CType(value26,String)
        End If
        If (value27 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(27).Value = CType(value27,String)
        End If
        If (value28 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(28).Value = CType(value28,String)
        End If
        If (value29 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(29).Value = CType(value29,String)
        End If
        If (value30 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(30).Value = CType(value30,String)
        End If
        If (value31 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(31).Value = CType(value31,String)
        End If
        If (value32 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(32).Value = CType(value32,String)
        End If
        If (value33 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(33).Value = CType(value33,String)
        End If
        If (value34 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(34).Value = CType(value34,String)
        End If
        If (value35 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(35).Value = CType(value35,String)
        End If
        If (value36 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(36).Value = CType(value36,String)
        End If
        If (value37 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(37).Value = CType(value37,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(38).Value = CType(value38,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(39).Value = CType(value39,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(40).Value = CType(value40,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(41).Value = CType(value41,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(42).Value = CType(value42,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(43).Value = CType(value43,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(44).Value = CType(value44,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(45).Value = CType(value45,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(46).Value = CType(value46,Boolean)
        If (value47.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(47).Value = CType(value47.Value,Date)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(48).Value = CType(value48,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(49).Value = CType(value49,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(50).Value = CType(value50,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(51).Value = CType(value51,Boolean)
        If (value52 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(52).Value = CType(value52,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(53).Value = CType(value53,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(54).Value = CType(value54,Boolean)
        If (value55 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(55).Value = CType(value55,String)
        End If
        If (value56 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(56).Value = CType(value56,String)
        End If
        If (value57 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(57).Value = CType(value57,String)
        End If
        If (value58 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(58).Value = CType(value58,String)
        End If
        If (value59 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(59).Value = CType(value59,String)
        End If
        If (value60.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(60).Value = CType(value60.Value,Double)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(61).Value = CType(value61,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(62).Value = CType(value62,Boolean)
        If (value63.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(63).Value = CType(value63.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(64).Value = CType(value64,Boolean)
        If (value65.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(65).Value = CType(value65.Value,Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
        End If
        If (value66.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(66).Value = CType(value66.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(67).Value = CType(value67,Boolean)
        If (value68.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(68).Value = CType(value68.Value,Date)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(69).Value = CType(value69,Boolean)
        If (value70.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(70).Value = CType(value70.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(71).Value = CType(value71,Boolean)
        If (value72.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(72).Value = CType(value72.Value,Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(73).Value = CType(value73,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(74).Value = CType(value74,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(75).Value = CType(value75,Boolean)
        If (value76.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(76).Value = CType(value76.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(77).Value = CType(value77,Boolean)
        If (value78 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(78).Value = CType(value78,String)
        End If
        If (value79 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(79).Value = CType(value79,String)
        End If
        If (value80 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(80).Value = CType(value80,String)
        End If
        If (value81 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(81).Value = CType(value81,String)
        End If
        If (value82 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(82).Value = CType(value82,String)
        End If
        If (value83 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(83).Value = CType(value83,String)
        End If
        If (value84.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(84).Value = CType(value84.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
        End If
        If (value85.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(85).Value = CType(value85.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
        End If
        If (value86.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(86).Value = CType(value86.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
        End If
        If (value87.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(87).Value = CType(value87.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
        End If
        If (value88.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(88).Value = CType(value88.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
        End If
        If (value89.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(89).Value = CType(value89.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
        End If
        If (value90.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(90).Value = CType(value90.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
        End If
        If (value91.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(91).Value = CType(value91.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
        End If
        If (value92.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(92).Value = CType(value92.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(93).Value = CType(value93,Boolean)
        If (value94.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(94).Value = CType(value94.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(95).Value = CType(value95,Integer)
        If (original0.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(96).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(97).Value = CType(original0.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(96).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
        End If
        If (original1.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(98).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(99).Value = CType(original1.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(98).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
        End If
        If (original2 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(100).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(100).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(101).Value = CType(original2,String)
        End If
        If (original3 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(102).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(102).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(103).Value = CType(original3,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(104).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(105).Value = CType(original4,Short)
        If (original5.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(106).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(107).Value = CType(original5.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(106).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(108).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(109).Value = CType(original6,Short)
        If (original7.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(110).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(111).Value = CType(original7.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(110).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
        End If
        If (original8.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(112).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(113).Value = CType(original8.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(112).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
        End If
        If (original9.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(114).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(115).Value = CType(original9.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(114).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
        End If
        If (original10.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(116).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(117).Value = CType(original10.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(116).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
        End If
        If (original11.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(118).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(119).Value = CType(original11.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(118).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
        End If
        If (original12.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(120).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(121).Value = CType(original12.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(120).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
        End If
        If (original13.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(122).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(123).Value = CType(original13.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(122).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
        End If
        If (original14.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(124).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(125).Value = CType(original14.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(124).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
        End If
        If (original15.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(126).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(127).Value = CType(original15.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(126).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
        End If
        If (original16.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(128).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(129).Value = CType(original16.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(128).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
        End If
        If (original17.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(130).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(131).Value = CType(original17.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(130).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
        End If
        If (original18.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(132).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(133).Value = CType(original18.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(132).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
        End If
        If (original19.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(134).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(135).Value = CType(original19.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(134).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
        End If
        If (original20 Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.GetString(2145453112))
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(136).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(137).Value = CType(original20,String)
        End If
        If (original21 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(138).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(138).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(139).Value = CType(original21,String)
        End If
        If (original22 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(140).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(140).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(141).Value = CType(original22,String)
        End If
        If (original23 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(142).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(142).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(143).Value = CType(original23,String)
        End If
        If (original24 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(144).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(144).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(145).Value = CType(original24,String)
        End If
        If (original25 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(146).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(146).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(147).Value = CType(original25,String)
        End If
        If (original26 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(148).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(148).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(149).Value = CType(original26,String)
        End If
        If (original27 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(150).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(150).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(151).Value = CType(original27,String)
        End If
        If (original28 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(152).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(152).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(153).Value = CType(original28,String)
        End If
        If (original29 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(154).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(154).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(155).Value = CType(original29,String)
        End If
        If (original30 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(156).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(156).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(157).Value = CType(original30,String)
        End If
        If (original31 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(158).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(158).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(159).Value = CType(original31,String)
        End If
        If (original32 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(160).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(160).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(161).Value = CType(original32,String)
        End If
        If (original33 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(162).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(162).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(163).Value = CType(original33,String)
        End If
        If (original34 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(164).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(164).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(165).Value = CType(original34,String)
        End If
        If (original35 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(166).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(166).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(167).Value = CType(original35,String)
        End If
        If (original36 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(168).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(168).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(169).Value = CType(original36,String)
        End If
        If (original37 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(170).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(170).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(171).Value = CType(original37,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(172).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(173).Value = CType(original38,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(174).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(175).Value = CType(original39,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(176).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(177).Value = CType(original40,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(178).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(179).Value = CType(original41,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(180).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(181).Value = CType(original42,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(182).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(183).Value = CType(original43,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(184).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(185).Value = CType(original44,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(186).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(187).Value = CType(original45,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(188).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(189).Value = CType(original46,Boolean)
        If (original47.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(190).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(191).Value = CType(original47.Value,Date)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(190).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(192).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(193).Value = CType(original48,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(194).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(195).Value = CType(original49,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(196).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(197).Value = CType(original50,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(198).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(199).Value = CType(original51,Boolean)
        If (original52 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(200).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(200).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(201).Value = CType(original52,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(202).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(203).Value = CType(original53,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(204).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(205).Value = CType(original54,Boolean)
        If (original55 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(206).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(206).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(207).Value = CType(original55,String)
        End If
        If (original56 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(208).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(208).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(209).Value = CType(original56,String)
        End If
        If (original57 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(210).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(210).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(211).Value = CType(original57,String)
        End If
        If (original58 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(212).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(212).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(213).Value = CType(original58,String)
        End If
        If (original59 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(214).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(214).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(215).Value = CType(original59,String)
        End If
        If (original60.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(216).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(217).Value = CType(original60.Value,Double)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(216).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(218).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(219).Value = CType(original61,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(220).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(221).Value = CType(original62,Boolean)
        If (original63.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(222).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(223).Value = CType(original63.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(222).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(224).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(225).Value = CType(original64,Boolean)
        If (original65.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(226).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(227).Value = CType(original65.Value,Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(226).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
        End If
        If (original66.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(228).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(229).Value = CType(original66.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(228).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(230).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(231).Value = CType(original67,Boolean)
        If (original68.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(232).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(233).Value = CType(original68.Value,Date)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(232).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(234).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(235).Value = CType(original69,Boolean)
        If (original70.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(236).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(237).Value = CType(original70.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(236).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(238).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(239).Value = CType(original71,Boolean)
        If (original72.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(240).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(241).Value = CType(original72.Value,Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(240).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(242).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(243).Value = CType(original73,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(244).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(245).Value = CType(original74,Boolean)
        Me.GetDataAdapter().UpdateCommand.Parameters(246).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(247).Value = CType(original75,Boolean)
        If (original76.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(248).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(249).Value = CType(original76.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(248).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(250).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(251).Value = CType(original77,Boolean)
        If (original78 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(252).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(252).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(253).Value = CType(original78,String)
        End If
        If (original79 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(254).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(254).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(255).Value = CType(original79,String)
        End If
        If (original80 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(256).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(256).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(257).Value = CType(original80,String)
        End If
        If (original81 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(258).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(258).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(259).Value = CType(original81,String)
        End If
        If (original82 Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(260).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(260).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(261).Value = CType(original82,String)
        End If
        If (original83.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(262).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(263).Value = CType(original83.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(262).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
        End If
        If (original84.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(264).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(265).Value = CType(original84.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(264).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
        End If
        If (original85.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(266).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(267).Value = CType(original85.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(266).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
        End If
        If (original86.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(268).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(269).Value = CType(original86.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(268).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
        End If
        If (original87.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(270).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(271).Value = CType(original87.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(270).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
        End If
        If (original88.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(272).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(273).Value = CType(original88.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(272).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
        End If
        If (original89.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(274).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(275).Value = CType(original89.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(274).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
        End If
        If (original90.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(276).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(277).Value = CType(original90.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(276).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
        End If
        If (original91.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(278).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(279).Value = CType(original91.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(278).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(280).Value = CType(0,Object)
        Me.GetDataAdapter().UpdateCommand.Parameters(281).Value = CType(original92,Boolean)
        If (original93.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(282).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(283).Value = CType(original93.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(282).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().UpdateCommand.Connection.State
        If ((Me.GetDataAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
End Class
