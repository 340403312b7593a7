Namespace dsApexDbTableAdapters
    
    Partial Public Class tblWPM1MOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal WID As Integer, ByVal FNAME As String, ByVal STATE As String, ByVal STATION As String, ByVal LAT As Global.System.Nullable(Of Decimal), ByVal LON As Global.System.Nullable(Of Decimal), ByVal ELEV As Global.System.Nullable(Of Decimal), ByVal OBMX_01 As Global.System.Nullable(Of Decimal), ByVal OBMX_02 As Global.System.Nullable(Of Decimal), ByVal OBMX_03 As Global.System.Nullable(Of Decimal), ByVal OBMX_04 As Global.System.Nullable(Of Decimal), ByVal OBMX_05 As Global.System.Nullable(Of Decimal), ByVal OBMX_06 As Global.System.Nullable(Of Decimal), ByVal OBMX_07 As Global.System.Nullable(Of Decimal), ByVal OBMX_08 As Global.System.Nullable(Of Decimal), ByVal OBMX_09 As Global.System.Nullable(Of Decimal), ByVal OBMX_10 As Global.System.Nullable(Of Decimal), ByVal OBMX_11 As Global.System.Nullable(Of Decimal), ByVal OBMX_12 As Global.System.Nullable(Of Decimal), ByVal OBMN_01 As Global.System.Nullable(Of Decimal), ByVal OBMN_02 As Global.System.Nullable(Of Decimal), ByVal OBMN_03 As Global.System.Nullable(Of Decimal), ByVal OBMN_04 As Global.System.Nullable(Of Decimal), ByVal OBMN_05 As Global.System.Nullable(Of Decimal), ByVal OBMN_06 As Global.System.Nullable(Of Decimal), ByVal OBMN_07 As Global.System.Nullable(Of Decimal), ByVal OBMN_08 As Global.System.Nullable(Of Decimal), ByVal OBMN_09 As Global.System.Nullable(Of Decimal), ByVal OBMN_10 As Global.System.Nullable(Of Decimal), ByVal OBMN_11 As Global.System.Nullable(Of Decimal), ByVal OBMN_12 As Global.System.Nullable(Of Decimal), ByVal SDTMX_01 As Global.System.Nullable(Of Decimal), ByVal SDTMX_02 As Global.System.Nullable(Of Decimal), ByVal SDTMX_03 As Global.System.Nullable(Of Decimal), ByVal SDTMX_04 As Global.System.Nullable(Of Decimal), ByVal SDTMX_05 As Global.System.Nullable(Of Decimal), ByVal SDTMX_06 As Global.System.Nullable(Of Decimal), ByVal SDTMX_07 As Global.System.Nullable(Of Decimal), ByVal SDTMX_08 As Global.System.Nullable(Of Decimal), ByVal SDTMX_09 As Global.System.Nullable(Of Decimal), ByVal SDTMX_10 As Global.System.Nullable(Of Decimal), ByVal SDTMX_11 As Global.System.Nullable(Of Decimal), ByVal SDTMX_12 As Global.System.Nullable(Of Decimal), ByVal SDTMN_01 As Global.System.Nullable(Of Decimal), ByVal SDTMN_02 As Global.System.Nullable(Of Decimal), ByVal SDTMN_03 As Global.System.Nullable(Of Decimal), ByVal SDTMN_04 As Global.System.Nullable(Of Decimal), ByVal SDTMN_05 As Global.System.Nullable(Of Decimal), ByVal SDTMN_06 As Global.System.Nullable(Of Decimal), ByVal SDTMN_07 As Global.System.Nullable(Of Decimal), ByVal SDTMN_08 As Global.System.Nullable(Of Decimal), ByVal SDTMN_09 As Global.System.Nullable(Of Decimal), ByVal SDTMN_10 As Global.System.Nullable(Of Decimal), ByVal SDTMN_11 As Global.System.Nullable(Of Decimal), ByVal SDTMN_12 As Global.System.Nullable(Of Decimal), ByVal RMO_01 As Global.System.Nullable(Of Decimal), ByVal RMO_02 As Global.System.Nullable(Of Decimal), ByVal RMO_03 As Global.System.Nullable(Of Decimal), ByVal RMO_04 As Global.System.Nullable(Of Decimal), ByVal RMO_05 As Global.System.Nullable(Of Decimal), ByVal RMO_06 As Global.System.Nullable(Of Decimal), ByVal RMO_07 As Global.System.Nullable(Of Decimal), ByVal RMO_08 As Global.System.Nullable(Of Decimal), ByVal RMO_09 As Global.System.Nullable(Of Decimal), ByVal RMO_10 As Global.System.Nullable(Of Decimal), ByVal RMO_11 As Global.System.Nullable(Of Decimal), ByVal RMO_12 As Global.System.Nullable(Of Decimal), ByVal RST2_01 As Global.System.Nullable(Of Decimal), ByVal RST2_02 As Global.System.Nullable(Of Decimal), ByVal RST2_03 As Global.System.Nullable(Of Decimal), ByVal RST2_04 As Global.System.Nullable(Of Decimal), ByVal RST2_05 As Global.System.Nullable(Of Decimal), ByVal RST2_06 As Global.System.Nullable(Of Decimal), ByVal RST2_07 As Global.System.Nullable(Of Decimal), ByVal RST2_08 As Global.System.Nullable(Of Decimal), ByVal RST2_09 As Global.System.Nullable(Of Decimal), ByVal RST2_10 As Global.System.Nullable(Of Decimal), ByVal RST2_11 As Global.System.Nullable(Of Decimal), ByVal RST2_12 As Global.System.Nullable(Of Decimal), ByVal RST3_01 As Global.System.Nullable(Of Decimal), ByVal RST3_02 As Global.System.Nullable(Of Decimal), ByVal RST3_03 As Global.System.Nullable(Of Decimal), ByVal RST3_04 As Global.System.Nullable(Of Decimal), ByVal RST3_05 As Global.System.Nullable(Of Decimal), ByVal RST3_06 As Global.System.Nullable(Of Decimal), ByVal RST3_07 As Global.System.Nullable(Of Decimal), ByVal RST3_08 As Global.System.Nullable(Of Decimal), ByVal RST3_09 As Global.System.Nullable(Of Decimal), ByVal RST3_10 As Global.System.Nullable(Of Decimal), ByVal RST3_11 As Global.System.Nullable(Of Decimal), ByVal RST3_12 As Global.System.Nullable(Of Decimal), ByVal PRW1_01 As Global.System.Nullable(Of Decimal), ByVal PRW1_02 As Global.System.Nullable(Of Decimal), ByVal PRW1_03 As Global.System.Nullable(Of Decimal), ByVal PRW1_04 As Global.System.Nullable(Of Decimal), ByVal PRW1_05 As Global.System.Nullable(Of Decimal), ByVal PRW1_06 As Global.System.Nullable(Of Decimal), ByVal PRW1_07 As Global.System.Nullable(Of Decimal), ByVal PRW1_08 As Global.System.Nullable(Of Decimal), ByVal PRW1_09 As Global.System.Nullable(Of Decimal), ByVal PRW1_10 As Global.System.Nullable(Of Decimal), ByVal PRW1_11 As Global.System.Nullable(Of Decimal), ByVal PRW1_12 As Global.System.Nullable(Of Decimal), ByVal PRW2_01 As Global.System.Nullable(Of Decimal), ByVal PRW2_02 As Global.System.Nullable(Of Decimal), ByVal PRW2_03 As Global.System.Nullable(Of Decimal), ByVal PRW2_04 As Global.System.Nullable(Of Decimal), ByVal PRW2_05 As Global.System.Nullable(Of Decimal), ByVal PRW2_06 As Global.System.Nullable(Of Decimal), ByVal PRW2_07 As Global.System.Nullable(Of Decimal), ByVal PRW2_08 As Global.System.Nullable(Of Decimal), ByVal PRW2_09 As Global.System.Nullable(Of Decimal), ByVal PRW2_10 As Global.System.Nullable(Of Decimal), ByVal PRW2_11 As Global.System.Nullable(Of Decimal), ByVal PRW2_12 As Global.System.Nullable(Of Decimal), ByVal DAYP_01 As Global.System.Nullable(Of Decimal), ByVal DAYP_02 As Global.System.Nullable(Of Decimal), ByVal DAYP_03 As Global.System.Nullable(Of Decimal), ByVal DAYP_04 As Global.System.Nullable(Of Decimal), ByVal DAYP_05 As Global.System.Nullable(Of Decimal), ByVal DAYP_06 As Global.System.Nullable(Of Decimal), ByVal DAYP_07 As Global.System.Nullable(Of Decimal), ByVal DAYP_08 As Global.System.Nullable(Of Decimal), ByVal DAYP_09 As Global.System.Nullable(Of Decimal), ByVal DAYP_10 As Global.System.Nullable(Of Decimal), ByVal DAYP_11 As Global.System.Nullable(Of Decimal), ByVal DAYP_12 As Global.System.Nullable(Of Decimal), ByVal Original_WID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(WID,Integer)
            If (FNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FNAME,String)
            End If
            If (STATE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(STATE,String)
            End If
            If (STATION Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(STATION,String)
            End If
            If (LAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LAT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (LON.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LON.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ELEV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ELEV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OBMX_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(OBMX_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (OBMX_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(OBMX_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (OBMX_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(OBMX_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OBMX_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(OBMX_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (OBMX_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OBMX_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (OBMX_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(OBMX_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (OBMX_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(OBMX_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OBMX_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(OBMX_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (OBMX_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(OBMX_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (OBMX_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(OBMX_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (OBMX_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(OBMX_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (OBMX_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(OBMX_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (OBMN_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(OBMN_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (OBMN_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(OBMN_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (OBMN_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(OBMN_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (OBMN_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(OBMN_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (OBMN_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(OBMN_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (OBMN_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(OBMN_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (OBMN_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(OBMN_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (OBMN_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(OBMN_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (OBMN_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(OBMN_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (OBMN_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(OBMN_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (OBMN_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(OBMN_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (OBMN_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(OBMN_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SDTMX_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SDTMX_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(SDTMX_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(SDTMX_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(SDTMX_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(SDTMX_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(SDTMX_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(SDTMX_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(SDTMX_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(SDTMX_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SDTMX_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SDTMX_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SDTMX_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SDTMN_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(SDTMN_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SDTMN_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SDTMN_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(SDTMN_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(SDTMN_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(SDTMN_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(SDTMN_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(SDTMN_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(SDTMN_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(SDTMN_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (SDTMN_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(SDTMN_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (RMO_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(RMO_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (RMO_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(RMO_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (RMO_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(RMO_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (RMO_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(RMO_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (RMO_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(RMO_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (RMO_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(RMO_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (RMO_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(RMO_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (RMO_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(RMO_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (RMO_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(RMO_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (RMO_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(RMO_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (RMO_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(RMO_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (RMO_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(RMO_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (RST2_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(RST2_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (RST2_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(RST2_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (RST2_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(RST2_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (RST2_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(RST2_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (RST2_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(RST2_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (RST2_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(RST2_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (RST2_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(RST2_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (RST2_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(RST2_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (RST2_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(RST2_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (RST2_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(RST2_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (RST2_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(RST2_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (RST2_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(RST2_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (RST3_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(RST3_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (RST3_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(RST3_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (RST3_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(RST3_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (RST3_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(RST3_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (RST3_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(RST3_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (RST3_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(RST3_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (RST3_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(RST3_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (RST3_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(RST3_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (RST3_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(RST3_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (RST3_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(RST3_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (RST3_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(RST3_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (RST3_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(RST3_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (PRW1_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(PRW1_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PRW1_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(PRW1_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (PRW1_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(PRW1_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PRW1_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(PRW1_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (PRW1_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(PRW1_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (PRW1_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(PRW1_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (PRW1_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PRW1_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (PRW1_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(PRW1_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (PRW1_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(PRW1_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (PRW1_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(PRW1_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (PRW1_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(PRW1_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (PRW1_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(PRW1_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (PRW2_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(PRW2_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (PRW2_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(PRW2_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (PRW2_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(PRW2_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (PRW2_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(PRW2_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (PRW2_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(PRW2_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (PRW2_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(PRW2_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (PRW2_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(PRW2_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (PRW2_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(PRW2_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (PRW2_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(PRW2_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (PRW2_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(PRW2_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (PRW2_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(PRW2_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (PRW2_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(PRW2_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (DAYP_01.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(DAYP_01.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (DAYP_02.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(DAYP_02.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (DAYP_03.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(DAYP_03.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (DAYP_04.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(DAYP_04.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (DAYP_05.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(DAYP_05.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (DAYP_06.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(DAYP_06.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (DAYP_07.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(DAYP_07.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (DAYP_08.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(DAYP_08.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (DAYP_09.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(DAYP_09.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (DAYP_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(DAYP_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (DAYP_11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(DAYP_11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (DAYP_12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(DAYP_12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_WID,Integer)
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
