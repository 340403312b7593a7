Option Strict Off
Option Explicit On

Namespace dsApexDbTableAdapters
    
    Partial Public Class tblWINDMOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal WID As Integer,  _
                    ByVal STATE As String,  _
                    ByVal STATION As String,  _
                    ByVal LAT As Global.System.Nullable(Of Decimal),  _
                    ByVal LON As Global.System.Nullable(Of Decimal),  _
                    ByVal ELEV As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal WVL_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR1_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR2_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR3_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR4_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR5_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR6_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR7_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR8_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR9_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR10_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR11_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR12_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR13_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR14_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR15_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_01 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_02 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_03 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_04 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_05 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_06 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_07 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_08 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_09 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_11 As Global.System.Nullable(Of Decimal),  _
                    ByVal DIR16_12 As Global.System.Nullable(Of Decimal),  _
                    ByVal FNAME As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(WID,Integer)
            If (STATE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(STATE,String)
            End If
            If (STATION Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(STATION,String)
            End If
            If (LAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LON.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LON.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ELEV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ELEV.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WVL_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(WVL_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (WVL_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(WVL_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (WVL_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(WVL_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (WVL_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(WVL_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (WVL_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(WVL_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (WVL_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(WVL_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (WVL_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(WVL_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (WVL_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(WVL_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (WVL_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(WVL_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (WVL_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(WVL_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (WVL_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(WVL_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (WVL_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(WVL_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DIR1_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DIR1_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (DIR1_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DIR1_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DIR1_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DIR1_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DIR1_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DIR1_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DIR1_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DIR1_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DIR1_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DIR1_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (DIR1_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(DIR1_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DIR1_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DIR1_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DIR1_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DIR1_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DIR1_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DIR1_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DIR1_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DIR1_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DIR1_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DIR1_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DIR2_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DIR2_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DIR2_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DIR2_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DIR2_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DIR2_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (DIR2_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DIR2_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DIR2_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DIR2_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DIR2_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DIR2_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DIR2_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DIR2_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DIR2_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DIR2_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DIR2_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DIR2_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DIR2_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DIR2_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DIR2_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DIR2_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DIR2_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DIR2_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DIR3_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DIR3_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DIR3_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DIR3_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DIR3_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DIR3_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (DIR3_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DIR3_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DIR3_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DIR3_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DIR3_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DIR3_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DIR3_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DIR3_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (DIR3_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DIR3_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DIR3_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DIR3_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DIR3_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DIR3_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (DIR3_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DIR3_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (DIR3_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DIR3_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DIR4_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DIR4_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DIR4_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DIR4_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DIR4_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(DIR4_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (DIR4_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(DIR4_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DIR4_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(DIR4_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DIR4_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DIR4_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DIR4_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DIR4_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (DIR4_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(DIR4_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DIR4_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DIR4_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DIR4_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(DIR4_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (DIR4_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(DIR4_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (DIR4_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(DIR4_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (DIR5_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(DIR5_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DIR5_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DIR5_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DIR5_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(DIR5_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (DIR5_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(DIR5_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (DIR5_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(DIR5_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (DIR5_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(DIR5_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (DIR5_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(DIR5_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (DIR5_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(DIR5_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (DIR5_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(DIR5_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (DIR5_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(DIR5_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (DIR5_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(DIR5_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (DIR5_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(DIR5_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DIR6_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(DIR6_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DIR6_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(DIR6_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DIR6_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(DIR6_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (DIR6_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(DIR6_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DIR6_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(DIR6_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DIR6_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(DIR6_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (DIR6_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(DIR6_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (DIR6_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(DIR6_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (DIR6_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(DIR6_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (DIR6_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(DIR6_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (DIR6_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(DIR6_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (DIR6_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(DIR6_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (DIR7_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(DIR7_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (DIR7_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(DIR7_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (DIR7_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(DIR7_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (DIR7_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(DIR7_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (DIR7_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(DIR7_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (DIR7_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(DIR7_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (DIR7_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(DIR7_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (DIR7_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(DIR7_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (DIR7_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(DIR7_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (DIR7_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(DIR7_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (DIR7_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(DIR7_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (DIR7_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(DIR7_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (DIR8_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(DIR8_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (DIR8_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(DIR8_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (DIR8_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(DIR8_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (DIR8_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(DIR8_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (DIR8_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(DIR8_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (DIR8_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(DIR8_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (DIR8_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(DIR8_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (DIR8_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(DIR8_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (DIR8_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(DIR8_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (DIR8_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(DIR8_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (DIR8_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(DIR8_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (DIR8_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(DIR8_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (DIR9_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(DIR9_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (DIR9_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(DIR9_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (DIR9_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(DIR9_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (DIR9_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(DIR9_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (DIR9_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(DIR9_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (DIR9_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(DIR9_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (DIR9_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(DIR9_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (DIR9_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(DIR9_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (DIR9_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(DIR9_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (DIR9_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(DIR9_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (DIR9_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(DIR9_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (DIR9_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(DIR9_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (DIR10_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(DIR10_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (DIR10_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(DIR10_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (DIR10_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(DIR10_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (DIR10_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(DIR10_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (DIR10_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(DIR10_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (DIR10_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(DIR10_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (DIR10_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(DIR10_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (DIR10_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(DIR10_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (DIR10_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(DIR10_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (DIR10_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(DIR10_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (DIR10_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(DIR10_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (DIR10_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(DIR10_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (DIR11_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(DIR11_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (DIR11_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(DIR11_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (DIR11_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(DIR11_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (DIR11_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(DIR11_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (DIR11_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(DIR11_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (DIR11_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(DIR11_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (DIR11_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(DIR11_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (DIR11_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(DIR11_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (DIR11_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(DIR11_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (DIR11_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(DIR11_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (DIR11_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(DIR11_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (DIR11_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(DIR11_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (DIR12_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(DIR12_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (DIR12_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(DIR12_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (DIR12_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(DIR12_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (DIR12_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(DIR12_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (DIR12_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(DIR12_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (DIR12_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(DIR12_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (DIR12_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(156).Value = CType(DIR12_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (DIR12_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(DIR12_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (DIR12_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(DIR12_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (DIR12_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(DIR12_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (DIR12_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(160).Value = CType(DIR12_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (DIR12_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(DIR12_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (DIR13_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(DIR13_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (DIR13_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(DIR13_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (DIR13_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(DIR13_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (DIR13_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(DIR13_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (DIR13_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(166).Value = CType(DIR13_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (DIR13_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(DIR13_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (DIR13_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(DIR13_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (DIR13_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(DIR13_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (DIR13_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(DIR13_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (DIR13_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(DIR13_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (DIR13_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(DIR13_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (DIR13_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(173).Value = CType(DIR13_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (DIR14_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(DIR14_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (DIR14_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(DIR14_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (DIR14_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(DIR14_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (DIR14_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(DIR14_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (DIR14_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(178).Value = CType(DIR14_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (DIR14_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(DIR14_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (DIR14_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(DIR14_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (DIR14_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(181).Value = CType(DIR14_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (DIR14_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(182).Value = CType(DIR14_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (DIR14_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(DIR14_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (DIR14_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(184).Value = CType(DIR14_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (DIR14_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(185).Value = CType(DIR14_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (DIR15_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(186).Value = CType(DIR15_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (DIR15_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(187).Value = CType(DIR15_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (DIR15_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(188).Value = CType(DIR15_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (DIR15_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(189).Value = CType(DIR15_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (DIR15_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(190).Value = CType(DIR15_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (DIR15_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(191).Value = CType(DIR15_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (DIR15_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(192).Value = CType(DIR15_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (DIR15_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(193).Value = CType(DIR15_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (DIR15_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(194).Value = CType(DIR15_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (DIR15_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(195).Value = CType(DIR15_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (DIR15_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(196).Value = CType(DIR15_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (DIR15_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(197).Value = CType(DIR15_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (DIR16_01.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(198).Value = CType(DIR16_01.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (DIR16_02.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(199).Value = CType(DIR16_02.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (DIR16_03.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(200).Value = CType(DIR16_03.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (DIR16_04.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(201).Value = CType(DIR16_04.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (DIR16_05.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(202).Value = CType(DIR16_05.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (DIR16_06.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(203).Value = CType(DIR16_06.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (DIR16_07.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(204).Value = CType(DIR16_07.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (DIR16_08.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(205).Value = CType(DIR16_08.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (DIR16_09.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(206).Value = CType(DIR16_09.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (DIR16_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(207).Value = CType(DIR16_10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (DIR16_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(208).Value = CType(DIR16_11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (DIR16_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(209).Value = CType(DIR16_12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (FNAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(210).Value = CType(FNAME,String)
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
