Option Strict Off
Option Explicit On

Namespace dsApexDbTableAdapters
    
    Partial Public Class tblWINDMOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' DataObjectMethodAttribute makes this overload the default update method offered to
        ''' data-source controls. It takes location, elevation, the twelve monthly WVL values and
        ''' direction groups 1 through 9, with Original_WID last. The row key comes in only through
        ''' Original_WID. DebuggerNonUserCode makes the debugger step over this method under Just My
        ''' Code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Original_WID As Global.System.Nullable(Of Integer)) As Integer
            ' Original_WID is passed twice, as both the first and the last argument of the wider
            ' Update overload. This overload therefore gives no way to send a first value that
            ' differs from it. Every other argument is either a String or a Nullable(Of Decimal).
            ' Two swapped decimal names here would still compile and would silently write a value
            ' into the wrong month or group, so the order has to match the wider overload exactly.
            Return Me.Update(Original_WID, STATE, STATION, LAT, LON, ELEV, WVL_01, WVL_02, WVL_03, WVL_04, WVL_05, WVL_06, WVL_07, WVL_08, WVL_09, WVL_10, WVL_11, WVL_12, DIR1_01, DIR1_02, DIR1_03, DIR1_04, _
                        DIR1_05, DIR1_06, DIR1_07, DIR1_08, DIR1_09, DIR1_10, DIR1_11, DIR1_12, DIR2_01, DIR2_02, DIR2_03, DIR2_04, DIR2_05, DIR2_06, DIR2_07, DIR2_08, _
                        DIR2_09, DIR2_10, DIR2_11, DIR2_12, DIR3_01, DIR3_02, DIR3_03, DIR3_04, DIR3_05, DIR3_06, DIR3_07, DIR3_08, DIR3_09, DIR3_10, DIR3_11, DIR3_12, _
                        DIR4_01, DIR4_02, DIR4_03, DIR4_04, DIR4_05, DIR4_06, DIR4_07, DIR4_08, DIR4_09, DIR4_10, DIR4_11, DIR4_12, DIR5_01, DIR5_02, DIR5_03, DIR5_04, _
                        DIR5_05, DIR5_06, DIR5_07, DIR5_08, DIR5_09, DIR5_10, DIR5_11, DIR5_12, DIR6_01, DIR6_02, DIR6_03, DIR6_04, DIR6_05, DIR6_06, DIR6_07, DIR6_08, _
                        DIR6_09, DIR6_10, DIR6_11, DIR6_12, DIR7_01, DIR7_02, DIR7_03, DIR7_04, DIR7_05, DIR7_06, DIR7_07, DIR7_08, DIR7_09, DIR7_10, DIR7_11, DIR7_12, _
                        DIR8_01, DIR8_02, DIR8_03, DIR8_04, DIR8_05, DIR8_06, DIR8_07, DIR8_08, DIR8_09, DIR8_10, DIR8_11, DIR8_12, DIR9_01, DIR9_02, DIR9_03, DIR9_04, _
                        DIR9_05, DIR9_06, DIR9_07, DIR9_08, DIR9_09, DIR9_10, DIR9_11, DIR9_12, Original_WID)
        End Function
        
        ''' <summary>
        ''' UpdateSecond writes direction groups 10 through 16 and FNAME by filling the parameters
        ''' of the second stored command one at a time. OLE DB binds parameters by position, not by
        ''' name. The index used for each argument must therefore follow the order of the
        ''' placeholders in that command's text. There are 87 slots: WID at 0, then twelve months
        ''' for each group from 10 to 16, then FNAME at 85 and Original_WID at 86. For DIRg_mm the
        ''' index is 1 + (g - 10) * 12 + (mm - 1). For example, DIR13_05 gives 1 + 36 + 4 = 41, and
        ''' DIR16_12 gives 1 + 72 + 11 = 84.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateSecond( _
                    ByVal WID As Integer,  _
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
                    ByVal FNAME As String,  _
                    ByVal Original_WID As Integer) As Integer
            ' This is the second entry of CommandCollection, and the same command object is used
            ' again on every call. Every slot from 0 to 86 is assigned below on each call, so no
            ' value from an earlier call survives. Leaving one assignment out would send whatever
            ' the previous call put in that slot. If the command holds fewer parameters than that,
            ' the indexer throws before anything reaches the database.
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            ' WID is a plain Integer, so slot 0 never receives NULL. The same holds for
            ' Original_WID in slot 86.
            command.Parameters(0).Value = CType(WID,Integer)
            ' A missing value becomes DBNull.Value, which OLE DB sends as SQL NULL. A parameter
            ' whose Value is Nothing is not sent as NULL, so the Else branch cannot be dropped.
            ' The same pattern repeats for every direction slot below.
            If (DIR10_01.HasValue = true) Then
                ' DIR10_01 is the first value after WID, at 1 + (10 - 10) * 12 + (1 - 1) = 1.
                ' Value is read only inside this branch, because Nullable.Value throws
                ' InvalidOperationException when HasValue is False, so the guard keeps an empty
                ' argument from raising an error.
                command.Parameters(1).Value = CType(DIR10_01.Value,Decimal)
            Else
                ' DBNull.Value is one shared instance. Every empty slot set in this method
                ' therefore points at the same object, and a NULL costs no allocation.
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' DIR10_02 goes to 1 + 0 * 12 + 1 = 2. Comparing HasValue with True gives the same
            ' Boolean as HasValue alone, so this test only reads the flag.
            If (DIR10_02.HasValue = true) Then
                ' CType to Decimal on a value that is already Decimal does no conversion. The
                ' Decimal is boxed here because the parameter's Value property is typed Object.
                command.Parameters(2).Value = CType(DIR10_02.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' DIR10_03 goes to index 3. A zero counts as a value, not a missing one. A Nullable
            ' holding 0D has HasValue True, so 0 is written and NULL is not.
            If (DIR10_03.HasValue = true) Then
                command.Parameters(3).Value = CType(DIR10_03.Value,Decimal)
            Else
                ' This branch is also taken when a caller passes Nothing for DIR10_03 on purpose.
                ' Passing Nothing is the only way to send NULL for a single month through this
                ' method.
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' DIR10_04 goes to index 4. Negative values pass through unchanged. Nothing in this
            ' method checks the range, so any limit has to come from the caller or from the
            ' database.
            If (DIR10_04.HasValue = true) Then
                command.Parameters(4).Value = CType(DIR10_04.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DIR10_05.HasValue = true) Then
                command.Parameters(5).Value = CType(DIR10_05.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' DIR10_06 goes to index 6. Within a group the index is the group's base plus the
            ' month minus one. Group 10's base is 1, so its month and index match, from 1 up to
            ' 12.
            If (DIR10_06.HasValue = true) Then
                command.Parameters(6).Value = CType(DIR10_06.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DIR10_07.HasValue = true) Then
                ' Putting DIR10_07 into a neighbouring index would still compile, because every
                ' slot takes Object. The value would then be stored under another month, and no
                ' error would appear.
                command.Parameters(7).Value = CType(DIR10_07.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DIR10_08.HasValue = true) Then
                command.Parameters(8).Value = CType(DIR10_08.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' DIR10_09 goes to index 9. Every call supplies all 84 direction values. A caller that
            ' means to change one month must still pass the other 83, or they are sent as NULL
            ' parameters.
            If (DIR10_09.HasValue = true) Then
                command.Parameters(9).Value = CType(DIR10_09.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DIR10_10.HasValue = true) Then
                command.Parameters(10).Value = CType(DIR10_10.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DIR10_11.HasValue = true) Then
                command.Parameters(11).Value = CType(DIR10_11.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' DIR10_12 goes to 1 + 0 + 11 = 12, the last of the twelve slots for group 10.
            If (DIR10_12.HasValue = true) Then
                command.Parameters(12).Value = CType(DIR10_12.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' Group 11 starts at index 13, twelve slots after group 10 began at 1.
            If (DIR11_01.HasValue = true) Then
                ' DIR11_01 goes to 1 + (11 - 10) * 12 + 0 = 13. Each group moves the base forward
                ' by exactly twelve, one slot per month.
                command.Parameters(13).Value = CType(DIR11_01.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DIR11_02.HasValue = true) Then
                command.Parameters(14).Value = CType(DIR11_02.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DIR11_03.HasValue = true) Then
                command.Parameters(15).Value = CType(DIR11_03.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            ' DIR11_04 goes to 13 + 3 = 16. Read backwards, (16 - 1) \ 12 = 1 gives group 10 + 1 =
            ' 11, and (16 - 1) Mod 12 = 3 gives month 3 + 1 = 4.
            If (DIR11_04.HasValue = true) Then
                command.Parameters(16).Value = CType(DIR11_04.Value,Decimal)
            Else
                ' The Else branches follow one pattern. If a new slot were added without its
                ' DBNull branch, an empty argument would leave that slot holding the previous
                ' call's value.
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DIR11_05.HasValue = true) Then
                command.Parameters(17).Value = CType(DIR11_05.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DIR11_06.HasValue = true) Then
                command.Parameters(18).Value = CType(DIR11_06.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' DIR11_07 goes to 13 + 6 = 19.
            If (DIR11_07.HasValue = true) Then
                command.Parameters(19).Value = CType(DIR11_07.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (DIR11_08.HasValue = true) Then
                command.Parameters(20).Value = CType(DIR11_08.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (DIR11_09.HasValue = true) Then
                ' DIR11_09 goes to 13 + 8 = 21. This index and each one below is a literal, so the
                ' offsets have to be kept by hand if slots are inserted or removed.
                command.Parameters(21).Value = CType(DIR11_09.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DIR11_10.HasValue = true) Then
                command.Parameters(22).Value = CType(DIR11_10.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DIR11_11.HasValue = true) Then
                command.Parameters(23).Value = CType(DIR11_11.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            ' DIR11_12 goes to 1 + 12 + 11 = 24, the last slot of group 11. The next index, 25,
            ' belongs to group 12.
            If (DIR11_12.HasValue = true) Then
                command.Parameters(24).Value = CType(DIR11_12.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' Group 12 starts at index 25.
            If (DIR12_01.HasValue = true) Then
                ' DIR12_01 goes to 1 + (12 - 10) * 12 + 0 = 25.
                command.Parameters(25).Value = CType(DIR12_01.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DIR12_02.HasValue = true) Then
                command.Parameters(26).Value = CType(DIR12_02.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DIR12_03.HasValue = true) Then
                ' DIR12_03 goes to 25 + 2 = 27. This branch does not round or rescale the Decimal,
                ' so its value goes into the parameter exactly as the caller supplied it.
                command.Parameters(27).Value = CType(DIR12_03.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DIR12_04.HasValue = true) Then
                command.Parameters(28).Value = CType(DIR12_04.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            ' DIR12_05 goes to 25 + 4 = 29.
            If (DIR12_05.HasValue = true) Then
                command.Parameters(29).Value = CType(DIR12_05.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DIR12_06.HasValue = true) Then
                command.Parameters(30).Value = CType(DIR12_06.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DIR12_07.HasValue = true) Then
                command.Parameters(31).Value = CType(DIR12_07.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DIR12_08.HasValue = true) Then
                command.Parameters(32).Value = CType(DIR12_08.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' DIR12_09 goes to 25 + 8 = 33. Read backwards, (33 - 1) \ 12 = 2 gives group 12, and
            ' 32 Mod 12 = 8 gives month 9.
            If (DIR12_09.HasValue = true) Then
                command.Parameters(33).Value = CType(DIR12_09.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DIR12_10.HasValue = true) Then
                command.Parameters(34).Value = CType(DIR12_10.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            ' DIR12_11 goes to 25 + 10 = 35.
            If (DIR12_11.HasValue = true) Then
                command.Parameters(35).Value = CType(DIR12_11.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            ' DIR12_12 goes to 1 + 24 + 11 = 36, which closes group 12. Up to this slot, 36
            ' direction values have been placed: three groups of twelve.
            If (DIR12_12.HasValue = true) Then
                command.Parameters(36).Value = CType(DIR12_12.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            ' Group 13 starts at index 37.
            If (DIR13_01.HasValue = true) Then
                ' DIR13_01 goes to 1 + (13 - 10) * 12 + 0 = 37.
                command.Parameters(37).Value = CType(DIR13_01.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DIR13_02.HasValue = true) Then
                command.Parameters(38).Value = CType(DIR13_02.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            ' DIR13_03 goes to 37 + 2 = 39.
            If (DIR13_03.HasValue = true) Then
                command.Parameters(39).Value = CType(DIR13_03.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            ' DIR13_04 goes to 37 + 3 = 40. If it were written to 41, which belongs to DIR13_05,
            ' the next block would overwrite it, and slot 40 would keep a stale value.
            If (DIR13_04.HasValue = true) Then
                command.Parameters(40).Value = CType(DIR13_04.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (DIR13_05.HasValue = true) Then
                command.Parameters(41).Value = CType(DIR13_05.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (DIR13_06.HasValue = true) Then
                command.Parameters(42).Value = CType(DIR13_06.Value,Decimal)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            ' DIR13_07 goes to 37 + 6 = 43.
            If (DIR13_07.HasValue = true) Then
                command.Parameters(43).Value = CType(DIR13_07.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DIR13_08.HasValue = true) Then
                command.Parameters(44).Value = CType(DIR13_08.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            ' DIR13_09 goes to 37 + 8 = 45. Read backwards, 44 \ 12 = 3 gives group 13, and 44 Mod
            ' 12 = 8 gives month 9.
            If (DIR13_09.HasValue = true) Then
                command.Parameters(45).Value = CType(DIR13_09.Value,Decimal)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (DIR13_10.HasValue = true) Then
                command.Parameters(46).Value = CType(DIR13_10.Value,Decimal)
            Else
                command.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DIR13_11.HasValue = true) Then
                command.Parameters(47).Value = CType(DIR13_11.Value,Decimal)
            Else
                command.Parameters(47).Value = Global.System.DBNull.Value
            End If
            ' DIR13_12 goes to 1 + 36 + 11 = 48, the last slot of group 13.
            If (DIR13_12.HasValue = true) Then
                command.Parameters(48).Value = CType(DIR13_12.Value,Decimal)
            Else
                ' When DIR13_12 is empty, slot 48 gets DBNull, and group 14 still starts at 49.
                ' Whether a slot is NULL never moves the slots after it.
                command.Parameters(48).Value = Global.System.DBNull.Value
            End If
            ' Group 14 starts at index 49.
            If (DIR14_01.HasValue = true) Then
                ' DIR14_01 goes to 1 + (14 - 10) * 12 + 0 = 49.
                command.Parameters(49).Value = CType(DIR14_01.Value,Decimal)
            Else
                command.Parameters(49).Value = Global.System.DBNull.Value
            End If
            ' DIR14_02 goes to 49 + 1 = 50. Read backwards, (50 - 1) \ 12 = 4 gives group 14, and
            ' 49 Mod 12 = 1 gives month 2.
            If (DIR14_02.HasValue = true) Then
                command.Parameters(50).Value = CType(DIR14_02.Value,Decimal)
            Else
                command.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DIR14_03.HasValue = true) Then
                command.Parameters(51).Value = CType(DIR14_03.Value,Decimal)
            Else
                command.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (DIR14_04.HasValue = true) Then
                command.Parameters(52).Value = CType(DIR14_04.Value,Decimal)
            Else
                command.Parameters(52).Value = Global.System.DBNull.Value
            End If
            ' DIR14_05 goes to 49 + 4 = 53.
            If (DIR14_05.HasValue = true) Then
                command.Parameters(53).Value = CType(DIR14_05.Value,Decimal)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DIR14_06.HasValue = true) Then
                command.Parameters(54).Value = CType(DIR14_06.Value,Decimal)
            Else
                command.Parameters(54).Value = Global.System.DBNull.Value
            End If
            ' DIR14_07 goes to 49 + 6 = 55.
            If (DIR14_07.HasValue = true) Then
                command.Parameters(55).Value = CType(DIR14_07.Value,Decimal)
            Else
                command.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (DIR14_08.HasValue = true) Then
                command.Parameters(56).Value = CType(DIR14_08.Value,Decimal)
            Else
                command.Parameters(56).Value = Global.System.DBNull.Value
            End If
            ' DIR14_09 goes to 49 + 8 = 57.
            If (DIR14_09.HasValue = true) Then
                command.Parameters(57).Value = CType(DIR14_09.Value,Decimal)
            Else
                command.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (DIR14_10.HasValue = true) Then
                command.Parameters(58).Value = CType(DIR14_10.Value,Decimal)
            Else
                command.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (DIR14_11.HasValue = true) Then
                command.Parameters(59).Value = CType(DIR14_11.Value,Decimal)
            Else
                command.Parameters(59).Value = Global.System.DBNull.Value
            End If
            ' DIR14_12 goes to 1 + 48 + 11 = 60, the last slot of group 14.
            If (DIR14_12.HasValue = true) Then
                command.Parameters(60).Value = CType(DIR14_12.Value,Decimal)
            Else
                command.Parameters(60).Value = Global.System.DBNull.Value
            End If
            ' Group 15 starts at index 61.
            If (DIR15_01.HasValue = true) Then
                ' DIR15_01 goes to 1 + (15 - 10) * 12 + 0 = 61.
                command.Parameters(61).Value = CType(DIR15_01.Value,Decimal)
            Else
                command.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DIR15_02.HasValue = true) Then
                command.Parameters(62).Value = CType(DIR15_02.Value,Decimal)
            Else
                command.Parameters(62).Value = Global.System.DBNull.Value
            End If
            ' DIR15_03 goes to 61 + 2 = 63.
            If (DIR15_03.HasValue = true) Then
                command.Parameters(63).Value = CType(DIR15_03.Value,Decimal)
            Else
                command.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (DIR15_04.HasValue = true) Then
                command.Parameters(64).Value = CType(DIR15_04.Value,Decimal)
            Else
                command.Parameters(64).Value = Global.System.DBNull.Value
            End If
            ' DIR15_05 goes to 61 + 4 = 65.
            If (DIR15_05.HasValue = true) Then
                command.Parameters(65).Value = CType(DIR15_05.Value,Decimal)
            Else
                command.Parameters(65).Value = Global.System.DBNull.Value
            End If
            ' DIR15_06 goes to 61 + 5 = 66. The halfway point of each group is the sixth month, at
            ' base plus 5.
            If (DIR15_06.HasValue = true) Then
                command.Parameters(66).Value = CType(DIR15_06.Value,Decimal)
            Else
                command.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DIR15_07.HasValue = true) Then
                command.Parameters(67).Value = CType(DIR15_07.Value,Decimal)
            Else
                command.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (DIR15_08.HasValue = true) Then
                command.Parameters(68).Value = CType(DIR15_08.Value,Decimal)
            Else
                command.Parameters(68).Value = Global.System.DBNull.Value
            End If
            ' DIR15_09 goes to 61 + 8 = 69. Read backwards, 68 \ 12 = 5 gives group 15, and 68 Mod
            ' 12 = 8 gives month 9.
            If (DIR15_09.HasValue = true) Then
                command.Parameters(69).Value = CType(DIR15_09.Value,Decimal)
            Else
                command.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (DIR15_10.HasValue = true) Then
                command.Parameters(70).Value = CType(DIR15_10.Value,Decimal)
            Else
                command.Parameters(70).Value = Global.System.DBNull.Value
            End If
            ' DIR15_11 goes to 61 + 10 = 71.
            If (DIR15_11.HasValue = true) Then
                command.Parameters(71).Value = CType(DIR15_11.Value,Decimal)
            Else
                command.Parameters(71).Value = Global.System.DBNull.Value
            End If
            ' DIR15_12 goes to 1 + 60 + 11 = 72, the last slot of group 15.
            If (DIR15_12.HasValue = true) Then
                command.Parameters(72).Value = CType(DIR15_12.Value,Decimal)
            Else
                command.Parameters(72).Value = Global.System.DBNull.Value
            End If
            ' Group 16 starts at index 73, and its last month lands on 84, just before FNAME.
            If (DIR16_01.HasValue = true) Then
                ' DIR16_01 goes to 1 + (16 - 10) * 12 + 0 = 73, the base of the final group.
                command.Parameters(73).Value = CType(DIR16_01.Value,Decimal)
            Else
                command.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (DIR16_02.HasValue = true) Then
                command.Parameters(74).Value = CType(DIR16_02.Value,Decimal)
            Else
                command.Parameters(74).Value = Global.System.DBNull.Value
            End If
            ' DIR16_03 goes to 73 + 2 = 75.
            If (DIR16_03.HasValue = true) Then
                command.Parameters(75).Value = CType(DIR16_03.Value,Decimal)
            Else
                command.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (DIR16_04.HasValue = true) Then
                command.Parameters(76).Value = CType(DIR16_04.Value,Decimal)
            Else
                command.Parameters(76).Value = Global.System.DBNull.Value
            End If
            ' DIR16_05 goes to 73 + 4 = 77.
            If (DIR16_05.HasValue = true) Then
                command.Parameters(77).Value = CType(DIR16_05.Value,Decimal)
            Else
                command.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (DIR16_06.HasValue = true) Then
                command.Parameters(78).Value = CType(DIR16_06.Value,Decimal)
            Else
                command.Parameters(78).Value = Global.System.DBNull.Value
            End If
            ' DIR16_07 goes to 73 + 6 = 79.
            If (DIR16_07.HasValue = true) Then
                command.Parameters(79).Value = CType(DIR16_07.Value,Decimal)
            Else
                command.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DIR16_08.HasValue = true) Then
                command.Parameters(80).Value = CType(DIR16_08.Value,Decimal)
            Else
                command.Parameters(80).Value = Global.System.DBNull.Value
            End If
            ' DIR16_09 goes to 73 + 8 = 81. Read backwards, 80 \ 12 = 6 gives group 16, and 80 Mod
            ' 12 = 8 gives month 9.
            If (DIR16_09.HasValue = true) Then
                command.Parameters(81).Value = CType(DIR16_09.Value,Decimal)
            Else
                command.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DIR16_10.HasValue = true) Then
                command.Parameters(82).Value = CType(DIR16_10.Value,Decimal)
            Else
                command.Parameters(82).Value = Global.System.DBNull.Value
            End If
            ' DIR16_11 goes to 73 + 10 = 83.
            If (DIR16_11.HasValue = true) Then
                command.Parameters(83).Value = CType(DIR16_11.Value,Decimal)
            Else
                command.Parameters(83).Value = Global.System.DBNull.Value
            End If
            ' After this block, slots 1 to 84 hold the 7 * 12 = 84 direction values. Only FNAME
            ' and Original_WID are left, at 85 and 86.
            If (DIR16_12.HasValue = true) Then
                command.Parameters(84).Value = CType(DIR16_12.Value,Decimal)
            Else
                ' This is the last DBNull branch for a decimal. From here on, FNAME uses a
                ' reference test, and the two Integer slots need no test.
                command.Parameters(84).Value = Global.System.DBNull.Value
            End If
            ' Only Nothing turns into NULL. An empty string is written as an empty string.
            If (FNAME Is Nothing) Then
                ' FNAME is a reference type, so the test is Is Nothing, not HasValue. This is the
                ' only slot where a caller's String can become NULL.
                command.Parameters(85).Value = Global.System.DBNull.Value
            Else
                ' This method does not check the length of FNAME or trim it. Leading or trailing
                ' spaces and a very long name reach the parameter unchanged.
                command.Parameters(85).Value = CType(FNAME,String)
            End If
            ' Original_WID always takes the last slot, after FNAME. WID and Original_WID are
            ' separate placeholders, so a caller passing two different numbers sends both as
            ' given.
            command.Parameters(86).Value = CType(Original_WID,Integer)
            ' The state is recorded before opening so that the Finally block can tell whether this
            ' method opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flags value, so the Open bit is tested with And. A state such
            ' as Open combined with Executing still counts as open and is not opened a second
            ' time.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Open runs before the Try. If it throws, the Finally block below does not run and
                ' nothing is closed.
                command.Connection.Open
            End If
            ' returnValue is declared outside the Try so that the Return after End Try can read
            ' it. It is only reached once ExecuteNonQuery has assigned it.
            Dim returnValue As Integer
            ' The Try covers only the execution. The connection is opened before it, so the
            ' cleanup in Finally deals with a connection that is already open or was just opened.
            Try 
                ' ExecuteNonQuery returns the number of rows changed. When no row matches, the
                ' result is 0 and no exception is raised, so callers have to check the count
                ' themselves. A database error propagates after the Finally block runs, and the
                ' Return below is then not reached.
                returnValue = command.ExecuteNonQuery
            Finally
                ' The connection is closed only when it was Closed on entry. A connection the
                ' caller opened beforehand stays open after this method returns, whether or not
                ' the command failed. A connection this method opened is closed even when
                ' ExecuteNonQuery throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' The test is equality with Closed. For any other entry state, this block
                    ' leaves the connection alone. After Close, the next call to this method finds
                    ' Closed, and it opens and closes the connection again.
                    command.Connection.Close
                End If
            End Try
            ' The count covers only this call's statement. The Update overload reports its own
            ' count separately, so a caller writing a full record gets two counts to check.
            Return returnValue
        End Function
        
    End Class
    
End Namespace
