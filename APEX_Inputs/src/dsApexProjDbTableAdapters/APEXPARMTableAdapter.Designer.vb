Option Strict Off
Option Explicit On

Namespace dsApexProjDbTableAdapters
    
    Partial Public Class APEXPARMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PID As Global.System.Nullable(Of Integer), ByVal P1 As Global.System.Nullable(Of Double), ByVal P2 As Global.System.Nullable(Of Double), ByVal P3 As Global.System.Nullable(Of Double), ByVal P4 As Global.System.Nullable(Of Double), ByVal P5 As Global.System.Nullable(Of Double), ByVal P6 As Global.System.Nullable(Of Double), ByVal P7 As Global.System.Nullable(Of Double), ByVal P8 As Global.System.Nullable(Of Double), ByVal P9 As Global.System.Nullable(Of Double), ByVal P10 As Global.System.Nullable(Of Double), ByVal P11 As Global.System.Nullable(Of Double), ByVal P12 As Global.System.Nullable(Of Double), ByVal P13 As Global.System.Nullable(Of Double), ByVal P14 As Global.System.Nullable(Of Double), ByVal P15 As Global.System.Nullable(Of Double), ByVal P16 As Global.System.Nullable(Of Double), ByVal P17 As Global.System.Nullable(Of Double), ByVal P18 As Global.System.Nullable(Of Double), ByVal P19 As Global.System.Nullable(Of Double), ByVal P20 As Global.System.Nullable(Of Double), ByVal P21 As Global.System.Nullable(Of Double), ByVal P22 As Global.System.Nullable(Of Double), ByVal P23 As Global.System.Nullable(Of Double), ByVal P24 As Global.System.Nullable(Of Double), ByVal P25 As Global.System.Nullable(Of Double), ByVal P26 As Global.System.Nullable(Of Double), ByVal P27 As Global.System.Nullable(Of Double), ByVal P28 As Global.System.Nullable(Of Double), ByVal P29 As Global.System.Nullable(Of Double), ByVal P30 As Global.System.Nullable(Of Double), ByVal P31 As Global.System.Nullable(Of Double), ByVal P32 As Global.System.Nullable(Of Double), ByVal P33 As Global.System.Nullable(Of Double), ByVal P34 As Global.System.Nullable(Of Double), ByVal P35 As Global.System.Nullable(Of Double), ByVal P36 As Global.System.Nullable(Of Double), ByVal P37 As Global.System.Nullable(Of Double), ByVal P38 As Global.System.Nullable(Of Double), ByVal P39 As Global.System.Nullable(Of Double), ByVal P40 As Global.System.Nullable(Of Double), ByVal P41 As Global.System.Nullable(Of Double), ByVal P42 As Global.System.Nullable(Of Double), ByVal P43 As Global.System.Nullable(Of Double), ByVal P44 As Global.System.Nullable(Of Double), ByVal P45 As Global.System.Nullable(Of Double), ByVal P46 As Global.System.Nullable(Of Double), ByVal P47 As Global.System.Nullable(Of Double), ByVal P48 As Global.System.Nullable(Of Double), ByVal P49 As Global.System.Nullable(Of Double), ByVal P50 As Global.System.Nullable(Of Double), ByVal P51 As Global.System.Nullable(Of Double), ByVal P52 As Global.System.Nullable(Of Double), ByVal P53 As Global.System.Nullable(Of Double), ByVal P54 As Global.System.Nullable(Of Double), ByVal P55 As Global.System.Nullable(Of Double), ByVal P56 As Global.System.Nullable(Of Double), ByVal P57 As Global.System.Nullable(Of Double), ByVal P58 As Global.System.Nullable(Of Double), ByVal P59 As Global.System.Nullable(Of Double), ByVal P60 As Global.System.Nullable(Of Double), ByVal P61 As Global.System.Nullable(Of Double), ByVal P62 As Global.System.Nullable(Of Double), ByVal P63 As Global.System.Nullable(Of Double), ByVal P64 As Global.System.Nullable(Of Double), ByVal P65 As Global.System.Nullable(Of Double), ByVal P66 As Global.System.Nullable(Of Double), ByVal P67 As Global.System.Nullable(Of Double), ByVal P68 As Global.System.Nullable(Of Double), ByVal P69 As Global.System.Nullable(Of Double), ByVal P70 As Global.System.Nullable(Of Double), ByVal P71 As Global.System.Nullable(Of Double), ByVal P72 As Global.System.Nullable(Of Double), ByVal P73 As Global.System.Nullable(Of Double), ByVal P74 As Global.System.Nullable(Of Double), ByVal P75 As Global.System.Nullable(Of Double), ByVal P76 As Global.System.Nullable(Of Double), ByVal P77 As Global.System.Nullable(Of Double), ByVal P78 As Global.System.Nullable(Of Double), ByVal P79 As Global.System.Nullable(Of Double), ByVal COIR As Global.System.Nullable(Of Double), ByVal COL As Global.System.Nullable(Of Double), ByVal FULP As Global.System.Nullable(Of Double), ByVal WAGE As Global.System.Nullable(Of Double)) As Integer
            If (PID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CInt(PID.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CDbl(P1.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (P2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CDbl(P2.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (P3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CDbl(P3.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (P4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CDbl(P4.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (P5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CDbl(P5.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (P6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CDbl(P6.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (P7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CDbl(P7.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (P8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CDbl(P8.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (P9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CDbl(P9.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (P10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CDbl(P10.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (P11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CDbl(P11.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (P12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CDbl(P12.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (P13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CDbl(P13.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (P14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CDbl(P14.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (P15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CDbl(P15.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (P16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CDbl(P16.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (P17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CDbl(P17.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (P18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CDbl(P18.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (P19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CDbl(P19.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (P20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CDbl(P20.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (P21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CDbl(P21.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (P22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CDbl(P22.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (P23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CDbl(P23.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (P24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CDbl(P24.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (P25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CDbl(P25.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (P26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CDbl(P26.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (P27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CDbl(P27.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (P28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CDbl(P28.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (P29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CDbl(P29.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (P30.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CDbl(P30.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (P31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CDbl(P31.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (P32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CDbl(P32.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (P33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CDbl(P33.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (P34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CDbl(P34.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (P35.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CDbl(P35.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (P36.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CDbl(P36.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (P37.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CDbl(P37.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (P38.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CDbl(P38.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (P39.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CDbl(P39.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (P40.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CDbl(P40.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (P41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CDbl(P41.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (P42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CDbl(P42.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (P43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CDbl(P43.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (P44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CDbl(P44.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (P45.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CDbl(P45.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (P46.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CDbl(P46.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (P47.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CDbl(P47.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (P48.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CDbl(P48.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (P49.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CDbl(P49.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (P50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CDbl(P50.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (P51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CDbl(P51.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (P52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CDbl(P52.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (P53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CDbl(P53.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (P54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CDbl(P54.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (P55.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CDbl(P55.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (P56.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CDbl(P56.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (P57.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CDbl(P57.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (P58.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CDbl(P58.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (P59.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CDbl(P59.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (P60.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CDbl(P60.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (P61.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CDbl(P61.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (P62.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CDbl(P62.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (P63.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CDbl(P63.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (P64.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CDbl(P64.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (P65.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CDbl(P65.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (P66.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CDbl(P66.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (P67.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CDbl(P67.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (P68.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CDbl(P68.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (P69.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CDbl(P69.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (P70.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CDbl(P70.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (P71.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CDbl(P71.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (P72.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CDbl(P72.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (P73.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CDbl(P73.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (P74.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CDbl(P74.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (P75.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CDbl(P75.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (P76.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CDbl(P76.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (P77.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CDbl(P77.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (P78.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CDbl(P78.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (P79.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CDbl(P79.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (COIR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CDbl(COIR.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (COL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CDbl(COL.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (FULP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CDbl(FULP.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (WAGE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CDbl(WAGE.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
