Option Strict Off
Option Explicit On

Namespace dsApexProjDbTableAdapters
    
    Partial Public Class APEXPARMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PID As Global.System.Nullable(Of Integer), ByVal P1 As Global.System.Nullable(Of Double), ByVal P2 As Global.System.Nullable(Of Double), ByVal P3 As Global.System.Nullable(Of Double), ByVal P4 As Global.System.Nullable(Of Double), ByVal P5 As Global.System.Nullable(Of Double), ByVal P6 As Global.System.Nullable(Of Double), ByVal P7 As Global.System.Nullable(Of Double), ByVal P8 As Global.System.Nullable(Of Double), ByVal P9 As Global.System.Nullable(Of Double), ByVal P10 As Global.System.Nullable(Of Double), ByVal P11 As Global.System.Nullable(Of Double), ByVal P12 As Global.System.Nullable(Of Double), ByVal P13 As Global.System.Nullable(Of Double), ByVal P14 As Global.System.Nullable(Of Double), ByVal P15 As Global.System.Nullable(Of Double), ByVal P16 As Global.System.Nullable(Of Double), ByVal P17 As Global.System.Nullable(Of Double), ByVal P18 As Global.System.Nullable(Of Double), ByVal P19 As Global.System.Nullable(Of Double), ByVal P20 As Global.System.Nullable(Of Double), ByVal P21 As Global.System.Nullable(Of Double), ByVal P22 As Global.System.Nullable(Of Double), ByVal P23 As Global.System.Nullable(Of Double), ByVal P24 As Global.System.Nullable(Of Double), ByVal P25 As Global.System.Nullable(Of Double), ByVal P26 As Global.System.Nullable(Of Double), ByVal P27 As Global.System.Nullable(Of Double), ByVal P28 As Global.System.Nullable(Of Double), ByVal P29 As Global.System.Nullable(Of Double), ByVal P30 As Global.System.Nullable(Of Double), ByVal P31 As Global.System.Nullable(Of Double), ByVal P32 As Global.System.Nullable(Of Double), ByVal P33 As Global.System.Nullable(Of Double), ByVal P34 As Global.System.Nullable(Of Double), ByVal P35 As Global.System.Nullable(Of Double), ByVal P36 As Global.System.Nullable(Of Double), ByVal P37 As Global.System.Nullable(Of Double), ByVal P38 As Global.System.Nullable(Of Double), ByVal P39 As Global.System.Nullable(Of Double), ByVal P40 As Global.System.Nullable(Of Double), ByVal P41 As Global.System.Nullable(Of Double), ByVal P42 As Global.System.Nullable(Of Double), ByVal P43 As Global.System.Nullable(Of Double), ByVal P44 As Global.System.Nullable(Of Double), ByVal P45 As Global.System.Nullable(Of Double), ByVal P46 As Global.System.Nullable(Of Double), ByVal P47 As Global.System.Nullable(Of Double), ByVal P48 As Global.System.Nullable(Of Double), ByVal P49 As Global.System.Nullable(Of Double), ByVal P50 As Global.System.Nullable(Of Double), ByVal P51 As Global.System.Nullable(Of Double), ByVal P52 As Global.System.Nullable(Of Double), ByVal P53 As Global.System.Nullable(Of Double), ByVal P54 As Global.System.Nullable(Of Double), ByVal P55 As Global.System.Nullable(Of Double), ByVal P56 As Global.System.Nullable(Of Double), ByVal P57 As Global.System.Nullable(Of Double), ByVal P58 As Global.System.Nullable(Of Double), ByVal P59 As Global.System.Nullable(Of Double), ByVal P60 As Global.System.Nullable(Of Double), ByVal P61 As Global.System.Nullable(Of Double), ByVal P62 As Global.System.Nullable(Of Double), ByVal P63 As Global.System.Nullable(Of Double), ByVal P64 As Global.System.Nullable(Of Double), ByVal P65 As Global.System.Nullable(Of Double), ByVal P66 As Global.System.Nullable(Of Double), ByVal P67 As Global.System.Nullable(Of Double), ByVal P68 As Global.System.Nullable(Of Double), ByVal P69 As Global.System.Nullable(Of Double), ByVal P70 As Global.System.Nullable(Of Double), ByVal P71 As Global.System.Nullable(Of Double), ByVal P72 As Global.System.Nullable(Of Double), ByVal P73 As Global.System.Nullable(Of Double), ByVal P74 As Global.System.Nullable(Of Double), ByVal P75 As Global.System.Nullable(Of Double), ByVal P76 As Global.System.Nullable(Of Double), ByVal P77 As Global.System.Nullable(Of Double), ByVal P78 As Global.System.Nullable(Of Double), ByVal P79 As Global.System.Nullable(Of Double), ByVal COIR As Global.System.Nullable(Of Double), ByVal COL As Global.System.Nullable(Of Double), ByVal FULP As Global.System.Nullable(Of Double), ByVal WAGE As Global.System.Nullable(Of Double), ByVal Original_PID As Global.System.Nullable(Of Integer), ByVal Original_P1 As Global.System.Nullable(Of Double), ByVal Original_P2 As Global.System.Nullable(Of Double), ByVal Original_P3 As Global.System.Nullable(Of Double), ByVal Original_P4 As Global.System.Nullable(Of Double), ByVal Original_P5 As Global.System.Nullable(Of Double), ByVal Original_P6 As Global.System.Nullable(Of Double), ByVal Original_P7 As Global.System.Nullable(Of Double), ByVal Original_P8 As Global.System.Nullable(Of Double), ByVal Original_P9 As Global.System.Nullable(Of Double), ByVal Original_P10 As Global.System.Nullable(Of Double), ByVal Original_P11 As Global.System.Nullable(Of Double), ByVal Original_P12 As Global.System.Nullable(Of Double), ByVal Original_P13 As Global.System.Nullable(Of Double), ByVal Original_P14 As Global.System.Nullable(Of Double), ByVal Original_P15 As Global.System.Nullable(Of Double), ByVal Original_P16 As Global.System.Nullable(Of Double), ByVal Original_P17 As Global.System.Nullable(Of Double), ByVal Original_P18 As Global.System.Nullable(Of Double), ByVal Original_P19 As Global.System.Nullable(Of Double), ByVal Original_P20 As Global.System.Nullable(Of Double), ByVal Original_P21 As Global.System.Nullable(Of Double), ByVal Original_P22 As Global.System.Nullable(Of Double), ByVal Original_P23 As Global.System.Nullable(Of Double), ByVal Original_P24 As Global.System.Nullable(Of Double), ByVal Original_P25 As Global.System.Nullable(Of Double), ByVal Original_P26 As Global.System.Nullable(Of Double), ByVal Original_P27 As Global.System.Nullable(Of Double), ByVal Original_P28 As Global.System.Nullable(Of Double), ByVal Original_P29 As Global.System.Nullable(Of Double), ByVal Original_P30 As Global.System.Nullable(Of Double), ByVal Original_P31 As Global.System.Nullable(Of Double), ByVal Original_P32 As Global.System.Nullable(Of Double), ByVal Original_P33 As Global.System.Nullable(Of Double), ByVal Original_P34 As Global.System.Nullable(Of Double), ByVal Original_P35 As Global.System.Nullable(Of Double), ByVal Original_P36 As Global.System.Nullable(Of Double), ByVal Original_P37 As Global.System.Nullable(Of Double), ByVal Original_P38 As Global.System.Nullable(Of Double), ByVal Original_P39 As Global.System.Nullable(Of Double), ByVal Original_P40 As Global.System.Nullable(Of Double), ByVal Original_P41 As Global.System.Nullable(Of Double), ByVal Original_P42 As Global.System.Nullable(Of Double), ByVal Original_P43 As Global.System.Nullable(Of Double), ByVal Original_P44 As Global.System.Nullable(Of Double), ByVal Original_P45 As Global.System.Nullable(Of Double), ByVal Original_P46 As Global.System.Nullable(Of Double), ByVal Original_P47 As Global.System.Nullable(Of Double), ByVal Original_P48 As Global.System.Nullable(Of Double), ByVal Original_P49 As Global.System.Nullable(Of Double), ByVal Original_P50 As Global.System.Nullable(Of Double), ByVal Original_P51 As Global.System.Nullable(Of Double), ByVal Original_P52 As Global.System.Nullable(Of Double), ByVal Original_P53 As Global.System.Nullable(Of Double), ByVal Original_P54 As Global.System.Nullable(Of Double), ByVal Original_P55 As Global.System.Nullable(Of Double), ByVal Original_P56 As Global.System.Nullable(Of Double), ByVal Original_P57 As Global.System.Nullable(Of Double), ByVal Original_P58 As Global.System.Nullable(Of Double), ByVal Original_P59 As Global.System.Nullable(Of Double), ByVal Original_P60 As Global.System.Nullable(Of Double), ByVal Original_P61 As Global.System.Nullable(Of Double), ByVal Original_P62 As Global.System.Nullable(Of Double), ByVal Original_P63 As Global.System.Nullable(Of Double), ByVal Original_P64 As Global.System.Nullable(Of Double), ByVal Original_P65 As Global.System.Nullable(Of Double), ByVal Original_P66 As Global.System.Nullable(Of Double), ByVal Original_P67 As Global.System.Nullable(Of Double), ByVal Original_P68 As Global.System.Nullable(Of Double), ByVal Original_P69 As Global.System.Nullable(Of Double), ByVal Original_P70 As Global.System.Nullable(Of Double), ByVal Original_P71 As Global.System.Nullable(Of Double), ByVal Original_P72 As Global.System.Nullable(Of Double), ByVal Original_P73 As Global.System.Nullable(Of Double), ByVal Original_P74 As Global.System.Nullable(Of Double), ByVal Original_P75 As Global.System.Nullable(Of Double), ByVal Original_P76 As Global.System.Nullable(Of Double), ByVal Original_P77 As Global.System.Nullable(Of Double), ByVal Original_P78 As Global.System.Nullable(Of Double), ByVal Original_P79 As Global.System.Nullable(Of Double), ByVal Original_COIR As Global.System.Nullable(Of Double), ByVal Original_COL As Global.System.Nullable(Of Double), ByVal Original_FULP As Global.System.Nullable(Of Double), ByVal Original_WAGE As Global.System.Nullable(Of Double)) As Integer
            If (PID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(P1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (P2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(P2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (P3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(P3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (P4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(P4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (P5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(P5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (P6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(P6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (P7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(P7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (P8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(P8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (P9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(P9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (P10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(P10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (P11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(P11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (P12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(P12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (P13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(P13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (P14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(P14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (P15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(P15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (P16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(P16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (P17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(P17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (P18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(P18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (P19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(P19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (P20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(P20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (P21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(P21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (P22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(P22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (P23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(P23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (P24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(P24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (P25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(P25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (P26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(P26.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (P27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(P27.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (P28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(P28.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (P29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(P29.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (P30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(P30.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (P31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(P31.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (P32.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(P32.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (P33.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(P33.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (P34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(P34.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (P35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(P35.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (P36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(P36.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (P37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(P37.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (P38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(P38.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (P39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(P39.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (P40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(P40.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (P41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(P41.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (P42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(P42.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (P43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(P43.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (P44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(P44.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (P45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(P45.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (P46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(P46.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (P47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(P47.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (P48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(P48.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (P49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(P49.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (P50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(P50.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (P51.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(P51.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (P52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(P52.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (P53.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(P53.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (P54.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(P54.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (P55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(P55.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (P56.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(P56.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (P57.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(P57.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (P58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(P58.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (P59.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(P59.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (P60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(P60.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (P61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(P61.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (P62.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(P62.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (P63.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(P63.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (P64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(P64.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (P65.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(P65.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (P66.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(P66.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (P67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(P67.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (P68.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(P68.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (P69.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(P69.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (P70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(P70.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (P71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(P71.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (P72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(P72.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (P73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(P73.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (P74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(P74.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (P75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(P75.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (P76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(P76.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (P77.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(P77.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (P78.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(P78.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (P79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(P79.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (COIR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(COIR.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (COL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(COL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (FULP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(FULP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (WAGE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(WAGE.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_PID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_PID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_P1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_P1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_P2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_P2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_P3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_P3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_P4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_P4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_P5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_P5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_P6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_P6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_P7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_P7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_P8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_P8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_P9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_P9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_P10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_P10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_P11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_P11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_P12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_P12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_P13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_P13.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_P14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_P14.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_P15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_P15.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_P16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_P16.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_P17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_P17.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_P18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_P18.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_P19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_P19.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_P20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_P20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_P21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_P21.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_P22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_P22.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_P23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_P23.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_P24.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_P24.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_P25.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_P25.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_P26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_P26.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_P27.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_P27.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_P28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_P28.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_P29.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_P29.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_P30.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_P30.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_P31.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_P31.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_P32.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_P32.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_P33.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_P33.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_P34.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_P34.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_P35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_P35.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_P36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_P36.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_P37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_P37.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_P38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_P38.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_P39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_P39.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_P40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_P40.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_P41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_P41.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_P42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_P42.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_P43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_P43.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_P44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_P44.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_P45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_P45.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_P46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_P46.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_P47.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_P47.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_P48.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_P48.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_P49.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_P49.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_P50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_P50.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_P51.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_P51.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_P52.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_P52.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_P53.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_P53.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_P54.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_P54.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_P55.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_P55.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_P56.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_P56.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_P57.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_P57.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_P58.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_P58.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_P59.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_P59.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_P60.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_P60.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_P61.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_P61.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_P62.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_P62.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_P63.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_P63.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_P64.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_P64.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_P65.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_P65.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_P66.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_P66.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_P67.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_P67.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_P68.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_P68.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_P69.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_P69.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_P70.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_P70.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_P71.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_P71.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_P72.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_P72.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_P73.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_P73.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_P74.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_P74.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_P75.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_P75.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_P76.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_P76.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_P77.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_P77.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_P78.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_P78.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_P79.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_P79.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_COIR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_COIR.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_COL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_COL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_FULP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_FULP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_WAGE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_WAGE.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
