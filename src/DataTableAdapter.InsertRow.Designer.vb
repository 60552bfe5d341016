Option Strict Off
Option Explicit On

Partial Public NotInheritable Class DataTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function InsertRow( _
                ByVal value0 As Global.System.Nullable(Of Short),  _
                ByVal value1 As Global.System.Nullable(Of Short),  _
                ByVal value2 As String,  _
                ByVal value3 As String,  _
                ByVal value4 As Short,  _
                ByVal value5 As Global.System.Nullable(Of Short),  _
                ByVal value6 As Short,  _
                ByVal value7 As Global.System.Nullable(Of Short),  _
                ByVal value8 As Global.System.Nullable(Of Short),  _
                ByVal value9 As Global.System.Nullable(Of Short),  _
                ByVal value10 As Global.System.Nullable(Of Short),  _
                ByVal value11 As Global.System.Nullable(Of Short),  _
                ByVal value12 As Global.System.Nullable(Of Short),  _
                ByVal value13 As Global.System.Nullable(Of Short),  _
                ByVal value14 As Global.System.Nullable(Of Short),  _
                ByVal value15 As Global.System.Nullable(Of Short),  _
                ByVal value16 As Global.System.Nullable(Of Short),  _
                ByVal value17 As Global.System.Nullable(Of Short),  _
                ByVal value18 As Global.System.Nullable(Of Short),  _
                ByVal value19 As Global.System.Nullable(Of Short),  _
                ByVal value20 As String,  _
                ByVal value21 As String,  _
                ByVal value22 As String,  _
                ByVal value23 As String,  _
                ByVal value24 As String,  _
                ByVal value25 As String,  _
                ByVal value26 As String,  _
                ByVal value27 As String,  _
                ByVal value28 As String,  _
                ByVal value29 As String,  _
                ByVal value30 As String,  _
                ByVal value31 As String,  _
                ByVal value32 As String,  _
                ByVal value33 As String,  _
                ByVal value34 As String,  _
                ByVal value35 As String,  _
                ByVal value36 As String,  _
                ByVal value37 As String,  _
                ByVal value38 As Boolean,  _
                ByVal value39 As Boolean,  _
                ByVal value40 As Boolean,  _
                ByVal value41 As Boolean,  _
                ByVal value42 As Boolean,  _
                ByVal value43 As Boolean,  _
                ByVal value44 As Boolean,  _
                ByVal value45 As Boolean,  _
                ByVal value46 As Boolean,  _
                ByVal value47 As Global.System.Nullable(Of Date),  _
                ByVal value48 As Boolean,  _
                ByVal value49 As Boolean,  _
                ByVal value50 As Boolean,  _
                ByVal value51 As Boolean,  _
                ByVal value52 As String,  _
                ByVal value53 As Boolean,  _
                ByVal value54 As Boolean,  _
                ByVal value55 As String,  _
                ByVal value56 As String,  _
                ByVal value57 As String,  _
                ByVal value58 As String,  _
                ByVal value59 As String,  _
                ByVal value60 As Global.System.Nullable(Of Double),  _
                ByVal value61 As Boolean,  _
                ByVal value62 As Boolean,  _
                ByVal value63 As Global.System.Nullable(Of Short),  _
                ByVal value64 As Boolean,  _
                ByVal value65 As Global.System.Nullable(Of Integer),  _
                ByVal value66 As Global.System.Nullable(Of Short),  _
                ByVal value67 As Boolean,  _
                ByVal value68 As Global.System.Nullable(Of Date),  _
                ByVal value69 As Boolean,  _
                ByVal value70 As Global.System.Nullable(Of Short),  _
                ByVal value71 As Boolean,  _
                ByVal value72 As Global.System.Nullable(Of Integer),  _
                ByVal value73 As Boolean,  _
                ByVal value74 As Boolean,  _
                ByVal value75 As Boolean,  _
                ByVal value76 As Global.System.Nullable(Of Single),  _
                ByVal value77 As Boolean,  _
                ByVal value78 As String,  _
                ByVal value79 As String,  _
                ByVal value80 As String,  _
                ByVal value81 As String,  _
                ByVal value82 As String,  _
                ByVal value83 As String,  _
                ByVal value84 As Global.System.Nullable(Of Single),  _
                ByVal value85 As Global.System.Nullable(Of Single),  _
                ByVal value86 As Global.System.Nullable(Of Single),  _
                ByVal value87 As Global.System.Nullable(Of Single),  _
                ByVal value88 As Global.System.Nullable(Of Single),  _
                ByVal value89 As Global.System.Nullable(Of Single),  _
                ByVal value90 As Global.System.Nullable(Of Single),  _
                ByVal value91 As Global.System.Nullable(Of Single),  _
                ByVal value92 As Global.System.Nullable(Of Short),  _
                ByVal value93 As Boolean,  _
                ByVal value94 As Global.System.Nullable(Of Single)) As Integer
        If (value0.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(0).Value = CType(value0.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (value1.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(1).Value = CType(value1.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (value2 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(2).Value = CType(value2,String)
        End If
        If (value3 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(3).Value = CType(value3,String)
        End If
        GetDataAdapter().InsertCommand.Parameters(4).Value = CType(value4,Short)
        If (value5.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(5).Value = CType(value5.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(6).Value = CType(value6,Short)
        If (value7.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(7).Value = CType(value7.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (value8.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(8).Value = CType(value8.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (value9.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(9).Value = CType(value9.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (value10.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(10).Value = CType(value10.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (value11.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(11).Value = CType(value11.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (value12.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(12).Value = CType(value12.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (value13.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(13).Value = CType(value13.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (value14.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(14).Value = CType(value14.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (value15.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(15).Value = CType(value15.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (value16.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(16).Value = CType(value16.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (value17.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(17).Value = CType(value17.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (value18.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(18).Value = CType(value18.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (value19.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(19).Value = CType(value19.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (value20 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("lwz")
        Else
            GetDataAdapter().InsertCommand.Parameters(20).Value = CType(value20,String)
        End If
        If (value21 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(21).Value = CType(value21,String)
        End If
        If (value22 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(22).Value = CType(value22,String)
        End If
        If (value23 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(23).Value = CType(value23,String)
        End If
        If (value24 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(24).Value = CType(value24,String)
        End If
        If (value25 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(25).Value = CType(value25,String)
        End If
        If (value26 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(26).Value = CType(value26,String)
        End If
        If (value27 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(27).Value = CType(value27,String)
        End If
        If (value28 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(28).Value = CType(value28,String)
        End If
        If (value29 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(29).Value = CType(value29,String)
        End If
        If (value30 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(30).Value = CType(value30,String)
        End If
        If (value31 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(31).Value = CType(value31,String)
        End If
        If (value32 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(32).Value = CType(value32,String)
        End If
        If (value33 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(33).Value = CType(value33,String)
        End If
        If (value34 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(34).Value = CType(value34,String)
        End If
        If (value35 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(35).Value = CType(value35,String)
        End If
        If (value36 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(36).Value = CType(value36,String)
        End If
        If (value37 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(37).Value = CType(value37,String)
        End If
        GetDataAdapter().InsertCommand.Parameters(38).Value = CType(value38,Boolean)
        GetDataAdapter().InsertCommand.Parameters(39).Value = CType(value39,Boolean)
        GetDataAdapter().InsertCommand.Parameters(40).Value = CType(value40,Boolean)
        GetDataAdapter().InsertCommand.Parameters(41).Value = CType(value41,Boolean)
        GetDataAdapter().InsertCommand.Parameters(42).Value = CType(value42,Boolean)
        GetDataAdapter().InsertCommand.Parameters(43).Value = CType(value43,Boolean)
        GetDataAdapter().InsertCommand.Parameters(44).Value = CType(value44,Boolean)
        GetDataAdapter().InsertCommand.Parameters(45).Value = CType(value45,Boolean)
        GetDataAdapter().InsertCommand.Parameters(46).Value = CType(value46,Boolean)
        If (value47.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(47).Value = CType(value47.Value,Date)
        Else
            GetDataAdapter().InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(48).Value = CType(value48,Boolean)
        GetDataAdapter().InsertCommand.Parameters(49).Value = CType(value49,Boolean)
        GetDataAdapter().InsertCommand.Parameters(50).Value = CType(value50,Boolean)
        GetDataAdapter().InsertCommand.Parameters(51).Value = CType(value51,Boolean)
        If (value52 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(52).Value = CType(value52,String)
        End If
        GetDataAdapter().InsertCommand.Parameters(53).Value = CType(value53,Boolean)
        GetDataAdapter().InsertCommand.Parameters(54).Value = CType(value54,Boolean)
        If (value55 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(55).Value = CType(value55,String)
        End If
        If (value56 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(56).Value = CType(value56,String)
        End If
        If (value57 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(57).Value = CType(value57,String)
        End If
        If (value58 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(58).Value = CType(value58,String)
        End If
        If (value59 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(59).Value = CType(value59,String)
        End If
        If (value60.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(60).Value = CType(value60.Value,Double)
        Else
            GetDataAdapter().InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(61).Value = CType(value61,Boolean)
        GetDataAdapter().InsertCommand.Parameters(62).Value = CType(value62,Boolean)
        If (value63.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(63).Value = CType(value63.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(64).Value = CType(value64,Boolean)
        If (value65.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(65).Value = CType(value65.Value,Integer)
        Else
            GetDataAdapter().InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
        End If
        If (value66.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(66).Value = CType(value66.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(67).Value = CType(value67,Boolean)
        If (value68.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(68).Value = CType(value68.Value,Date)
        Else
            GetDataAdapter().InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(69).Value = CType(value69,Boolean)
        If (value70.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(70).Value = CType(value70.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(71).Value = CType(value71,Boolean)
        If (value72.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(72).Value = CType(value72.Value,Integer)
        Else
            GetDataAdapter().InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(73).Value = CType(value73,Boolean)
        GetDataAdapter().InsertCommand.Parameters(74).Value = CType(value74,Boolean)
        GetDataAdapter().InsertCommand.Parameters(75).Value = CType(value75,Boolean)
        If (value76.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(76).Value = CType(value76.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(77).Value = CType(value77,Boolean)
        If (value78 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(78).Value = CType(value78,String)
        End If
        If (value79 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(79).Value = CType(value79,String)
        End If
        If (value80 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(80).Value = CType(value80,String)
        End If
        If (value81 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(81).Value = CType(value81,String)
        End If
        If (value82 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(82).Value = CType(value82,String)
        End If
        If (value83 Is Nothing) Then
            GetDataAdapter().InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
        Else
            GetDataAdapter().InsertCommand.Parameters(83).Value = CType(value83,String)
        End If
        If (value84.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(84).Value = CType(value84.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
        End If
        If (value85.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(85).Value = CType(value85.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
        End If
        If (value86.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(86).Value = CType(value86.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
        End If
        If (value87.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(87).Value = CType(value87.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
        End If
        If (value88.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(88).Value = CType(value88.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
        End If
        If (value89.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(89).Value = CType(value89.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
        End If
        If (value90.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(90).Value = CType(value90.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
        End If
        If (value91.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(91).Value = CType(value91.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
        End If
        If (value92.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(92).Value = CType(value92.Value,Short)
        Else
            GetDataAdapter().InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
        End If
        GetDataAdapter().InsertCommand.Parameters(93).Value = CType(value93,Boolean)
        If (value94.HasValue = true) Then
            GetDataAdapter().InsertCommand.Parameters(94).Value = CType(value94.Value,Single)
        Else
            GetDataAdapter().InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = GetDataAdapter().InsertCommand.Connection.State
        If ((GetDataAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            GetDataAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = GetDataAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                GetDataAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
End Class
