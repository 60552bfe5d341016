Partial Public NotInheritable Class DataTableAdapter
    Inherits Global.System.ComponentModel.Component

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function DeleteRecord(ByVal Original_序号 As Integer, ByVal Original_屋面 As Global.System.Nullable(Of Short), ByVal Original_墙面 As Global.System.Nullable(Of Short), ByVal Original_内板 As String, ByVal Original_面板 As String, ByVal Original_层数 As Short, ByVal Original_层厚 As Global.System.Nullable(Of Short), ByVal Original_压檐 As Short, ByVal Original_厂名 As Global.System.Nullable(Of Short), ByVal Original_批次 As Global.System.Nullable(Of Short), ByVal Original_外观 As Global.System.Nullable(Of Short), ByVal Original_归档 As Global.System.Nullable(Of Short), ByVal Original_型号 As Global.System.Nullable(Of Short), ByVal Original_修正 As Global.System.Nullable(Of Short), ByVal Original_粘结 As Global.System.Nullable(Of Short), ByVal Original_水分 As Global.System.Nullable(Of Short), ByVal Original_厚度 As Global.System.Nullable(Of Short), ByVal Original_空间 As Global.System.Nullable(Of Short), ByVal Original_型号数量 As Global.System.Nullable(Of Short), ByVal Original_数值1 As Global.System.Nullable(Of Short), ByVal Original_数值2 As Global.System.Nullable(Of Short), ByVal Original_TXT1 As String, ByVal Original_TXT2 As String, ByVal Original_TXT3 As String, ByVal Original_TXT4 As String, ByVal Original_TXT5 As String, ByVal Original_TXT6 As String, ByVal Original_TXT7 As String, ByVal Original_TXT8 As String, ByVal Original_TXT9 As String, ByVal Original_TXT10 As String, ByVal Original_TXT11 As String, ByVal Original_TXT12 As String, ByVal Original_TXT13 As String, ByVal Original_TXT14 As String, ByVal Original_TXT15 As String, ByVal Original_TXT16 As String, ByVal Original_TXT17 As String, ByVal Original_TXT18 As String, ByVal Original_CKY1 As Boolean, ByVal Original_CKY2 As Boolean, ByVal Original_CKY3 As Boolean, ByVal Original_CKY4 As Boolean, ByVal Original_CKY5 As Boolean, ByVal Original_CKY6 As Boolean, ByVal Original_CKY7 As Boolean, ByVal Original_CKY8 As Boolean, ByVal Original_CKY9 As Boolean, ByVal Original_DATE1 As Global.System.Nullable(Of Date), ByVal Original_CKY10 As Boolean, ByVal Original_CKY11 As Boolean, ByVal Original_CKY12 As Boolean, ByVal Original_CKY13 As Boolean, ByVal Original_TXT19 As String, ByVal Original_CKY14 As Boolean, ByVal Original_CKY15 As Boolean, ByVal Original_TXT20 As String, ByVal Original_TXT21 As String, ByVal Original_TXT22 As String, ByVal Original_TXT23 As String, ByVal Original_TXT24 As String, ByVal Original_NUM1 As Global.System.Nullable(Of Double), ByVal Original_CKY16 As Boolean, ByVal Original_CKY17 As Boolean, ByVal Original_BOOL1 As Global.System.Nullable(Of Short), ByVal Original_CKY18 As Boolean, ByVal Original_NUM2 As Global.System.Nullable(Of Integer), ByVal Original_BOOL2 As Global.System.Nullable(Of Short), ByVal Original_CKY19 As Boolean, ByVal Original_DATE2 As Global.System.Nullable(Of Date), ByVal Original_CKY20 As Boolean, ByVal Original_BOOL3 As Global.System.Nullable(Of Short), ByVal Original_CKY21 As Boolean, ByVal Original_NUM3 As Global.System.Nullable(Of Integer), ByVal Original_CKY22 As Boolean, ByVal Original_CKY23 As Boolean, ByVal Original_CKY24 As Boolean, ByVal Original_NUM4 As Global.System.Nullable(Of Single), ByVal Original_CKY25 As Boolean, ByVal Original_TXT25 As String, ByVal Original_TXT26 As String, ByVal Original_TXT27 As String, ByVal Original_TXT28 As String, ByVal Original_TXT29 As String, ByVal Original_NUM5 As Global.System.Nullable(Of Single), ByVal Original_NUM6 As Global.System.Nullable(Of Single), ByVal Original_NUM7 As Global.System.Nullable(Of Single), ByVal Original_NUM8 As Global.System.Nullable(Of Single), ByVal Original_NUM9 As Global.System.Nullable(Of Single), ByVal Original_NUM10 As Global.System.Nullable(Of Single), ByVal Original_NUM11 As Global.System.Nullable(Of Single), ByVal Original_NUM12 As Global.System.Nullable(Of Single), ByVal Original_BOOL4 As Global.System.Nullable(Of Short), ByVal Original_CKY26 As Boolean, ByVal Original_NUM13 As Global.System.Nullable(Of Single)) As Integer
        Me.GetDataAdapter().DeleteCommand.Parameters(0).Value = CType(Original_序号,Integer)
        If (Original_屋面.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(2).Value = CType(Original_屋面.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(2).Value = System.DBNull.Value
        End If
        If (Original_墙面.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = CType(Original_墙面.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = System.DBNull.Value
        End If
        If (Original_内板 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(6).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(6).Value = CType(Original_内板,String)
        End If
        If (Original_面板 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(8).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(8).Value = CType(Original_面板,String)
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(9).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(10).Value = CType(Original_层数,Short)
        If (Original_层厚.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(12).Value = CType(Original_层厚.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(12).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(13).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(14).Value = CType(Original_压檐,Short)
        If (Original_厂名.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(16).Value = CType(Original_厂名.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(16).Value = System.DBNull.Value
        End If
        If (Original_批次.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(18).Value = CType(Original_批次.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(18).Value = System.DBNull.Value
        End If
        If (Original_外观.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(20).Value = CType(Original_外观.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(20).Value = System.DBNull.Value
        End If
        If (Original_归档.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(22).Value = CType(Original_归档.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(22).Value = System.DBNull.Value
        End If
        If (Original_型号.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(23).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(24).Value = CType(Original_型号.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(23).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(24).Value = System.DBNull.Value
        End If
        If (Original_修正.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(25).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(26).Value = CType(Original_修正.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(25).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(26).Value = System.DBNull.Value
        End If
        If (Original_粘结.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(27).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(28).Value = CType(Original_粘结.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(27).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(28).Value = System.DBNull.Value
        End If
        If (Original_水分.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(29).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(30).Value = CType(Original_水分.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(29).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(30).Value = System.DBNull.Value
        End If
        If (Original_厚度.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(31).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(32).Value = CType(Original_厚度.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(31).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(32).Value = System.DBNull.Value
        End If
        If (Original_空间.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(33).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(34).Value = CType(Original_空间.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(33).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(34).Value = System.DBNull.Value
        End If
        If (Original_型号数量.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(35).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(36).Value = CType(Original_型号数量.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(35).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(36).Value = System.DBNull.Value
        End If
        If (Original_数值1.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(37).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(38).Value = CType(Original_数值1.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(37).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(38).Value = System.DBNull.Value
        End If
        If (Original_数值2.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(39).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(40).Value = CType(Original_数值2.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(39).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(40).Value = System.DBNull.Value
        End If
        If (Original_TXT1 Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ect(2145453083))
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(41).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(42).Value = CType(Original_TXT1,String)
        End If
        If (Original_TXT2 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(43).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(44).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(43).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(44).Value = CType(Original_TXT2,String)
        End If
        If (Original_TXT3 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(45).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(46).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(45).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(46).Value = CType(Original_TXT3,String)
        End If
        If (Original_TXT4 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(47).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(48).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(47).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(48).Value = CType(Original_TXT4,String)
        End If
        If (Original_TXT5 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(49).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(50).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(49).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(50).Value = CType(Original_TXT5,String)
        End If
        If (Original_TXT6 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(51).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(52).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(51).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(52).Value = CType(Original_TXT6,String)
        End If
        If (Original_TXT7 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(53).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(54).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(53).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(54).Value = CType(Original_TXT7,String)
        End If
        If (Original_TXT8 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(55).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(56).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(55).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(56).Value = CType(Original_TXT8,String)
        End If
        If (Original_TXT9 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(57).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(58).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(57).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(58).Value = CType(Original_TXT9,String)
        End If
        If (Original_TXT10 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(59).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(60).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(59).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(60).Value = CType(Original_TXT10,String)
        End If
        If (Original_TXT11 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(61).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(62).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(61).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(62).Value = CType(Original_TXT11,String)
        End If
        If (Original_TXT12 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(63).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(64).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(63).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(64).Value = CType(Original_TXT12,String)
        End If
        If (Original_TXT13 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(65).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(66).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(65).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(66).Value = CType(Original_TXT13,String)
        End If
        If (Original_TXT14 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(67).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(68).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(67).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(68).Value = CType(Original_TXT14,String)
        End If
        If (Original_TXT15 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(69).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(70).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(69).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(70).Value = CType(Original_TXT15,String)
        End If
        If (Original_TXT16 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(71).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(72).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(71).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(72).Value = CType(Original_TXT16,String)
        End If
        If (Original_TXT17 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(73).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(74).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(73).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(74).Value = CType(Original_TXT17,String)
        End If
        If (Original_TXT18 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(75).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(76).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(75).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(76).Value = CType(Original_TXT18,String)
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(77).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(78).Value = CType(Original_CKY1,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(79).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(80).Value = CType(Original_CKY2,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(81).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(82).Value = CType(Original_CKY3,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(83).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(84).Value = CType(Original_CKY4,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(85).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(86).Value = CType(Original_CKY5,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(87).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(88).Value = CType(Original_CKY6,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(89).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(90).Value = CType(Original_CKY7,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(91).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(92).Value = CType(Original_CKY8,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(93).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(94).Value = CType(Original_CKY9,Boolean)
        If (Original_DATE1.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(95).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(96).Value = CType(Original_DATE1.Value,Date)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(95).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(96).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(97).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(98).Value = CType(Original_CKY10,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(99).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(100).Value = CType(Original_CKY11,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(101).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(102).Value = CType(Original_CKY12,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(103).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(104).Value = CType(Original_CKY13,Boolean)
        If (Original_TXT19 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(105).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(106).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(105).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(106).Value = CType(Original_TXT19,String)
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(107).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(108).Value = CType(Original_CKY14,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(109).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(110).Value = CType(Original_CKY15,Boolean)
        If (Original_TXT20 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(111).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(112).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(111).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(112).Value = CType(Original_TXT20,String)
        End If
        If (Original_TXT21 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(113).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(114).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(113).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(114).Value = CType(Original_TXT21,String)
        End If
        If (Original_TXT22 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(115).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(116).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(115).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(116).Value = CType(Original_TXT22,String)
        End If
        If (Original_TXT23 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(117).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(118).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(117).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(118).Value = CType(Original_TXT23,String)
        End If
        If (Original_TXT24 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(119).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(120).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(119).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(120).Value = CType(Original_TXT24,String)
        End If
        If (Original_NUM1.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(121).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(122).Value = CType(Original_NUM1.Value,Double)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(121).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(122).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(123).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(124).Value = CType(Original_CKY16,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(125).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(126).Value = CType(Original_CKY17,Boolean)
        If (Original_BOOL1.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(127).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(128).Value = CType(Original_BOOL1.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(127).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(128).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(129).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(130).Value = CType(Original_CKY18,Boolean)
        If (Original_NUM2.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(131).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(132).Value = CType(Original_NUM2.Value,Integer)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(131).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(132).Value = System.DBNull.Value
        End If
        If (Original_BOOL2.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(133).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(134).Value = CType(Original_BOOL2.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(133).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(134).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(135).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(136).Value = CType(Original_CKY19,Boolean)
        If (Original_DATE2.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(137).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(138).Value = CType(Original_DATE2.Value,Date)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(137).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(138).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(139).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(140).Value = CType(Original_CKY20,Boolean)
        If (Original_BOOL3.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(141).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(142).Value = CType(Original_BOOL3.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(141).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(142).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(143).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(144).Value = CType(Original_CKY21,Boolean)
        If (Original_NUM3.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(145).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(146).Value = CType(Original_NUM3.Value,Integer)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(145).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(146).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(147).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(148).Value = CType(Original_CKY22,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(149).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(150).Value = CType(Original_CKY23,Boolean)
        Me.GetDataAdapter().DeleteCommand.Parameters(151).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(152).Value = CType(Original_CKY24,Boolean)
        If (Original_NUM4.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(153).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(154).Value = CType(Original_NUM4.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(153).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(154).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(155).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(156).Value = CType(Original_CKY25,Boolean)
        If (Original_TXT25 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(157).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(158).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(157).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(158).Value = CType(Original_TXT25,String)
        End If
        If (Original_TXT26 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(159).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(160).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(159).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(160).Value = CType(Original_TXT26,String)
        End If
        If (Original_TXT27 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(161).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(162).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(161).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(162).Value = CType(Original_TXT27,String)
        End If
        If (Original_TXT28 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(163).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(164).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(163).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(164).Value = CType(Original_TXT28,String)
        End If
        If (Original_TXT29 Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(165).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(166).Value = System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(165).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(166).Value = CType(Original_TXT29,String)
        End If
        If (Original_NUM5.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(167).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(168).Value = CType(Original_NUM5.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(167).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(168).Value = System.DBNull.Value
        End If
        If (Original_NUM6.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(169).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(170).Value = CType(Original_NUM6.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(169).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(170).Value = System.DBNull.Value
        End If
        If (Original_NUM7.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(171).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(172).Value = CType(Original_NUM7.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(171).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(172).Value = System.DBNull.Value
        End If
        If (Original_NUM8.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(173).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(174).Value = CType(Original_NUM8.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(173).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(174).Value = System.DBNull.Value
        End If
        If (Original_NUM9.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(175).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(176).Value = CType(Original_NUM9.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(175).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(176).Value = System.DBNull.Value
        End If
        If (Original_NUM10.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(177).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(178).Value = CType(Original_NUM10.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(177).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(178).Value = System.DBNull.Value
        End If
        If (Original_NUM11.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(179).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(180).Value = CType(Original_NUM11.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(179).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(180).Value = System.DBNull.Value
        End If
        If (Original_NUM12.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(181).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(182).Value = CType(Original_NUM12.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(181).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(182).Value = System.DBNull.Value
        End If
        If (Original_BOOL4.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(183).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(184).Value = CType(Original_BOOL4.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(183).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(184).Value = System.DBNull.Value
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(185).Value = CType(0,Object)
        Me.GetDataAdapter().DeleteCommand.Parameters(186).Value = CType(Original_CKY26,Boolean)
        If (Original_NUM13.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(187).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(188).Value = CType(Original_NUM13.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(187).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(188).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().DeleteCommand.Connection.State
        If ((Me.GetDataAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().DeleteCommand.Connection.Open()
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter().DeleteCommand.ExecuteNonQuery()
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

End Class
