Option Strict Off
Option Explicit On

Namespace dsApexDbTableAdapters
    
    Partial Public Class tblWINDMOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal WID As Global.System.Nullable(Of Integer), ByVal STATE As String, ByVal STATION As String, ByVal LAT As Global.System.Nullable(Of Decimal), ByVal LON As Global.System.Nullable(Of Decimal), ByVal ELEV As Global.System.Nullable(Of Decimal), ByVal WVL_01 As Global.System.Nullable(Of Decimal), ByVal WVL_02 As Global.System.Nullable(Of Decimal), ByVal WVL_03 As Global.System.Nullable(Of Decimal), ByVal WVL_04 As Global.System.Nullable(Of Decimal), ByVal WVL_05 As Global.System.Nullable(Of Decimal), ByVal WVL_06 As Global.System.Nullable(Of Decimal), ByVal WVL_07 As Global.System.Nullable(Of Decimal), ByVal WVL_08 As Global.System.Nullable(Of Decimal), ByVal WVL_09 As Global.System.Nullable(Of Decimal), ByVal WVL_10 As Global.System.Nullable(Of Decimal), ByVal WVL_11 As Global.System.Nullable(Of Decimal), ByVal WVL_12 As Global.System.Nullable(Of Decimal), ByVal DIR1_01 As Global.System.Nullable(Of Decimal), ByVal DIR1_02 As Global.System.Nullable(Of Decimal), ByVal DIR1_03 As Global.System.Nullable(Of Decimal), ByVal DIR1_04 As Global.System.Nullable(Of Decimal), ByVal DIR1_05 As Global.System.Nullable(Of Decimal), ByVal DIR1_06 As Global.System.Nullable(Of Decimal), ByVal DIR1_07 As Global.System.Nullable(Of Decimal), ByVal DIR1_08 As Global.System.Nullable(Of Decimal), ByVal DIR1_09 As Global.System.Nullable(Of Decimal), ByVal DIR1_10 As Global.System.Nullable(Of Decimal), ByVal DIR1_11 As Global.System.Nullable(Of Decimal), ByVal DIR1_12 As Global.System.Nullable(Of Decimal), ByVal DIR2_01 As Global.System.Nullable(Of Decimal), ByVal DIR2_02 As Global.System.Nullable(Of Decimal), ByVal DIR2_03 As Global.System.Nullable(Of Decimal), ByVal DIR2_04 As Global.System.Nullable(Of Decimal), ByVal DIR2_05 As Global.System.Nullable(Of Decimal), ByVal DIR2_06 As Global.System.Nullable(Of Decimal), ByVal DIR2_07 As Global.System.Nullable(Of Decimal), ByVal DIR2_08 As Global.System.Nullable(Of Decimal), ByVal DIR2_09 As Global.System.Nullable(Of Decimal), ByVal DIR2_10 As Global.System.Nullable(Of Decimal), ByVal DIR2_11 As Global.System.Nullable(Of Decimal), ByVal DIR2_12 As Global.System.Nullable(Of Decimal), ByVal DIR3_01 As Global.System.Nullable(Of Decimal), ByVal DIR3_02 As Global.System.Nullable(Of Decimal), ByVal DIR3_03 As Global.System.Nullable(Of Decimal), ByVal DIR3_04 As Global.System.Nullable(Of Decimal), ByVal DIR3_05 As Global.System.Nullable(Of Decimal), ByVal DIR3_06 As Global.System.Nullable(Of Decimal), ByVal DIR3_07 As Global.System.Nullable(Of Decimal), ByVal DIR3_08 As Global.System.Nullable(Of Decimal), ByVal DIR3_09 As Global.System.Nullable(Of Decimal), ByVal DIR3_10 As Global.System.Nullable(Of Decimal), ByVal DIR3_11 As Global.System.Nullable(Of Decimal), ByVal DIR3_12 As Global.System.Nullable(Of Decimal), ByVal DIR4_01 As Global.System.Nullable(Of Decimal), ByVal DIR4_02 As Global.System.Nullable(Of Decimal), ByVal DIR4_03 As Global.System.Nullable(Of Decimal), ByVal DIR4_04 As Global.System.Nullable(Of Decimal), ByVal DIR4_05 As Global.System.Nullable(Of Decimal), ByVal DIR4_06 As Global.System.Nullable(Of Decimal), ByVal DIR4_07 As Global.System.Nullable(Of Decimal), ByVal DIR4_08 As Global.System.Nullable(Of Decimal), ByVal DIR4_09 As Global.System.Nullable(Of Decimal), ByVal DIR4_10 As Global.System.Nullable(Of Decimal), ByVal DIR4_11 As Global.System.Nullable(Of Decimal), ByVal DIR4_12 As Global.System.Nullable(Of Decimal), ByVal DIR5_01 As Global.System.Nullable(Of Decimal), ByVal DIR5_02 As Global.System.Nullable(Of Decimal), ByVal DIR5_03 As Global.System.Nullable(Of Decimal), ByVal DIR5_04 As Global.System.Nullable(Of Decimal), ByVal DIR5_05 As Global.System.Nullable(Of Decimal), ByVal DIR5_06 As Global.System.Nullable(Of Decimal), ByVal DIR5_07 As Global.System.Nullable(Of Decimal), ByVal DIR5_08 As Global.System.Nullable(Of Decimal), ByVal DIR5_09 As Global.System.Nullable(Of Decimal), ByVal DIR5_10 As Global.System.Nullable(Of Decimal), ByVal DIR5_11 As Global.System.Nullable(Of Decimal), ByVal DIR5_12 As Global.System.Nullable(Of Decimal), ByVal DIR6_01 As Global.System.Nullable(Of Decimal), ByVal DIR6_02 As Global.System.Nullable(Of Decimal), ByVal DIR6_03 As Global.System.Nullable(Of Decimal), ByVal DIR6_04 As Global.System.Nullable(Of Decimal), ByVal DIR6_05 As Global.System.Nullable(Of Decimal), ByVal DIR6_06 As Global.System.Nullable(Of Decimal), ByVal DIR6_07 As Global.System.Nullable(Of Decimal), ByVal DIR6_08 As Global.System.Nullable(Of Decimal), ByVal DIR6_09 As Global.System.Nullable(Of Decimal), ByVal DIR6_10 As Global.System.Nullable(Of Decimal), ByVal DIR6_11 As Global.System.Nullable(Of Decimal), ByVal DIR6_12 As Global.System.Nullable(Of Decimal), ByVal DIR7_01 As Global.System.Nullable(Of Decimal), ByVal DIR7_02 As Global.System.Nullable(Of Decimal), ByVal DIR7_03 As Global.System.Nullable(Of Decimal), ByVal DIR7_04 As Global.System.Nullable(Of Decimal), ByVal DIR7_05 As Global.System.Nullable(Of Decimal), ByVal DIR7_06 As Global.System.Nullable(Of Decimal), ByVal DIR7_07 As Global.System.Nullable(Of Decimal), ByVal DIR7_08 As Global.System.Nullable(Of Decimal), ByVal DIR7_09 As Global.System.Nullable(Of Decimal), ByVal DIR7_10 As Global.System.Nullable(Of Decimal), ByVal DIR7_11 As Global.System.Nullable(Of Decimal), ByVal DIR7_12 As Global.System.Nullable(Of Decimal), ByVal DIR8_01 As Global.System.Nullable(Of Decimal), ByVal DIR8_02 As Global.System.Nullable(Of Decimal), ByVal DIR8_03 As Global.System.Nullable(Of Decimal), ByVal DIR8_04 As Global.System.Nullable(Of Decimal), ByVal DIR8_05 As Global.System.Nullable(Of Decimal), ByVal DIR8_06 As Global.System.Nullable(Of Decimal), ByVal DIR8_07 As Global.System.Nullable(Of Decimal), ByVal DIR8_08 As Global.System.Nullable(Of Decimal), ByVal DIR8_09 As Global.System.Nullable(Of Decimal), ByVal DIR8_10 As Global.System.Nullable(Of Decimal), ByVal DIR8_11 As Global.System.Nullable(Of Decimal), ByVal DIR8_12 As Global.System.Nullable(Of Decimal), ByVal DIR9_01 As Global.System.Nullable(Of Decimal), ByVal DIR9_02 As Global.System.Nullable(Of Decimal), ByVal DIR9_03 As Global.System.Nullable(Of Decimal), ByVal DIR9_04 As Global.System.Nullable(Of Decimal), ByVal DIR9_05 As Global.System.Nullable(Of Decimal), ByVal DIR9_06 As Global.System.Nullable(Of Decimal), ByVal DIR9_07 As Global.System.Nullable(Of Decimal), ByVal DIR9_08 As Global.System.Nullable(Of Decimal), ByVal DIR9_09 As Global.System.Nullable(Of Decimal), ByVal DIR9_10 As Global.System.Nullable(Of Decimal), ByVal DIR9_11 As Global.System.Nullable(Of Decimal), ByVal DIR9_12 As Global.System.Nullable(Of Decimal), ByVal Original_WID As Global.System.Nullable(Of Integer)) As Integer
            If (WID.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.System.Data.OleDb.OleDbParameter).Value = CType(WID.Value,System.Int32)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (STATE Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.System.Data.OleDb.OleDbParameter).Value = CType(STATE,String)
            End If
            If (STATION Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.System.Data.OleDb.OleDbParameter).Value = CType(STATION,String)
            End If
            If (LAT.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.System.Data.OleDb.OleDbParameter).Value = CType(LAT.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (LON.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.System.Data.OleDb.OleDbParameter).Value = CType(LON.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (ELEV.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.System.Data.OleDb.OleDbParameter).Value = CType(ELEV.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (WVL_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.System.Data.OleDb.OleDbParameter).Value = CType(WVL_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR1_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR1_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(32),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(32),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(33),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(33),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(34),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(34),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(35),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(35),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(36),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(36),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(37),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(37),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(38),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(38),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(39),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(39),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(40),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(40),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR2_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(41),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR2_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(41),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(42),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(42),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(43),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(43),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(44),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(44),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(45),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(45),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(46),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(46),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(47),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(47),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(48),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(48),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(49),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(49),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(50),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(50),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(51),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(51),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(52),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(52),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR3_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(53),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR3_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(53),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(54),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(54),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(55),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(55),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(56),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(56),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(57),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(57),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(58),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(58),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(59),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(59),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(60),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(60),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(61),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(61),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(62),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(62),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(63),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(63),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(64),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(64),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR4_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(65),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR4_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(65),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(66),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(66),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(67),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(67),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(68),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(68),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(69),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(69),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(70),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(70),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(71),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(71),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(72),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(72),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(73),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(73),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(74),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(74),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(75),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(75),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(76),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(76),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR5_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(77),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR5_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(77),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(78),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(78),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(79),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(79),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(80),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(80),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(81),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(81),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(82),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(82),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(83),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(83),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(84),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(84),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(85),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(85),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(86),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(86),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(87),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(87),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(88),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(88),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR6_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(89),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR6_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(89),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(90),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(90),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(91),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(91),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(92),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(92),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(93),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(93),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(94),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(94),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(95),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(95),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(96),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(96),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(97),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(97),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(98),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(98),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(99),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(99),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(100),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(100),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR7_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(101),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR7_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(101),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(102),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(102),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(103),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(103),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(104),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(104),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(105),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(105),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(106),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(106),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(107),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(107),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(108),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(108),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(109),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(109),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(110),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(110),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(111),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(111),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(112),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(112),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR8_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(113),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR8_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(113),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_01.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(114),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_01.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(114),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_02.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(115),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_02.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(115),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_03.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(116),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_03.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(116),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_04.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(117),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_04.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(117),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_05.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(118),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_05.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(118),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_06.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(119),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_06.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(119),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_07.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(120),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_07.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(120),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_08.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(121),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_08.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(121),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_09.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(122),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_09.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(122),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(123),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_10.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(123),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_11.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(124),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_11.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(124),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (DIR9_12.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(125),Global.System.Data.OleDb.OleDbParameter).Value = CType(DIR9_12.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(125),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_WID.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(126),Global.System.Data.OleDb.OleDbParameter).Value = CType(Original_WID.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(126),Global.System.Data.OleDb.OleDbParameter).Value = Global.System.DBNull.Value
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
