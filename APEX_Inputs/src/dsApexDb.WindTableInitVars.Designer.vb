Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMODataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWINDMORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddtblWINDMORow( _
                    ByVal STATE As String,  _
                    ByVal STATION As String,  _
                    ByVal LAT As Double,  _
                    ByVal LON As Double,  _
                    ByVal ELEV As Double,  _
                    ByVal WVL_01 As Double,  _
                    ByVal WVL_02 As Double,  _
                    ByVal WVL_03 As Double,  _
                    ByVal WVL_04 As Double,  _
                    ByVal WVL_05 As Double,  _
                    ByVal WVL_06 As Double,  _
                    ByVal WVL_07 As Double,  _
                    ByVal WVL_08 As Double,  _
                    ByVal WVL_09 As Double,  _
                    ByVal WVL_10 As Double,  _
                    ByVal WVL_11 As Double,  _
                    ByVal WVL_12 As Double,  _
                    ByVal DIR1_01 As Double,  _
                    ByVal DIR1_02 As Double,  _
                    ByVal DIR1_03 As Double,  _
                    ByVal DIR1_04 As Double,  _
                    ByVal DIR1_05 As Double,  _
                    ByVal DIR1_06 As Double,  _
                    ByVal DIR1_07 As Double,  _
                    ByVal DIR1_08 As Double,  _
                    ByVal DIR1_09 As Double,  _
                    ByVal DIR1_10 As Double,  _
                    ByVal DIR1_11 As Double,  _
                    ByVal DIR1_12 As Double,  _
                    ByVal DIR2_01 As Double,  _
                    ByVal DIR2_02 As Double,  _
                    ByVal DIR2_03 As Double,  _
                    ByVal DIR2_04 As Double,  _
                    ByVal DIR2_05 As Double,  _
                    ByVal DIR2_06 As Double,  _
                    ByVal DIR2_07 As Double,  _
                    ByVal DIR2_08 As Double,  _
                    ByVal DIR2_09 As Double,  _
                    ByVal DIR2_10 As Double,  _
                    ByVal DIR2_11 As Double,  _
                    ByVal DIR2_12 As Double,  _
                    ByVal DIR3_01 As Double,  _
                    ByVal DIR3_02 As Double,  _
                    ByVal DIR3_03 As Double,  _
                    ByVal DIR3_04 As Double,  _
                    ByVal DIR3_05 As Double,  _
                    ByVal DIR3_06 As Double,  _
                    ByVal DIR3_07 As Double,  _
                    ByVal DIR3_08 As Double,  _
                    ByVal DIR3_09 As Double,  _
                    ByVal DIR3_10 As Double,  _
                    ByVal DIR3_11 As Double,  _
                    ByVal DIR3_12 As Double,  _
                    ByVal DIR4_01 As Double,  _
                    ByVal DIR4_02 As Double,  _
                    ByVal DIR4_03 As Double,  _
                    ByVal DIR4_04 As Double,  _
                    ByVal DIR4_05 As Double,  _
                    ByVal DIR4_06 As Double,  _
                    ByVal DIR4_07 As Double,  _
                    ByVal DIR4_08 As Double,  _
                    ByVal DIR4_09 As Double,  _
                    ByVal DIR4_10 As Double,  _
                    ByVal DIR4_11 As Double,  _
                    ByVal DIR4_12 As Double,  _
                    ByVal DIR5_01 As Double,  _
                    ByVal DIR5_02 As Double,  _
                    ByVal DIR5_03 As Double,  _
                    ByVal DIR5_04 As Double,  _
                    ByVal DIR5_05 As Double,  _
                    ByVal DIR5_06 As Double,  _
                    ByVal DIR5_07 As Double,  _
                    ByVal DIR5_08 As Double,  _
                    ByVal DIR5_09 As Double,  _
                    ByVal DIR5_10 As Double,  _
                    ByVal DIR5_11 As Double,  _
                    ByVal DIR5_12 As Double,  _
                    ByVal DIR6_01 As Double,  _
                    ByVal DIR6_02 As Double,  _
                    ByVal DIR6_03 As Double,  _
                    ByVal DIR6_04 As Double,  _
                    ByVal DIR6_05 As Double,  _
                    ByVal DIR6_06 As Double,  _
                    ByVal DIR6_07 As Double,  _
                    ByVal DIR6_08 As Double,  _
                    ByVal DIR6_09 As Double,  _
                    ByVal DIR6_10 As Double,  _
                    ByVal DIR6_11 As Double,  _
                    ByVal DIR6_12 As Double,  _
                    ByVal DIR7_01 As Double,  _
                    ByVal DIR7_02 As Double,  _
                    ByVal DIR7_03 As Double,  _
                    ByVal DIR7_04 As Double,  _
                    ByVal DIR7_05 As Double,  _
                    ByVal DIR7_06 As Double,  _
                    ByVal DIR7_07 As Double,  _
                    ByVal DIR7_08 As Double,  _
                    ByVal DIR7_09 As Double,  _
                    ByVal DIR7_10 As Double,  _
                    ByVal DIR7_11 As Double,  _
                    ByVal DIR7_12 As Double,  _
                    ByVal DIR8_01 As Double,  _
                    ByVal DIR8_02 As Double,  _
                    ByVal DIR8_03 As Double,  _
                    ByVal DIR8_04 As Double,  _
                    ByVal DIR8_05 As Double,  _
                    ByVal DIR8_06 As Double,  _
                    ByVal DIR8_07 As Double,  _
                    ByVal DIR8_08 As Double,  _
                    ByVal DIR8_09 As Double,  _
                    ByVal DIR8_10 As Double,  _
                    ByVal DIR8_11 As Double,  _
                    ByVal DIR8_12 As Double,  _
                    ByVal DIR9_01 As Double,  _
                    ByVal DIR9_02 As Double,  _
                    ByVal DIR9_03 As Double,  _
                    ByVal DIR9_04 As Double,  _
                    ByVal DIR9_05 As Double,  _
                    ByVal DIR9_06 As Double,  _
                    ByVal DIR9_07 As Double,  _
                    ByVal DIR9_08 As Double,  _
                    ByVal DIR9_09 As Double,  _
                    ByVal DIR9_10 As Double,  _
                    ByVal DIR9_11 As Double,  _
                    ByVal DIR9_12 As Double,  _
                    ByVal DIR10_01 As Double,  _
                    ByVal DIR10_02 As Double,  _
                    ByVal DIR10_03 As Double,  _
                    ByVal DIR10_04 As Double,  _
                    ByVal DIR10_05 As Double,  _
                    ByVal DIR10_06 As Double,  _
                    ByVal DIR10_07 As Double,  _
                    ByVal DIR10_08 As Double,  _
                    ByVal DIR10_09 As Double,  _
                    ByVal DIR10_10 As Double,  _
                    ByVal DIR10_11 As Double,  _
                    ByVal DIR10_12 As Double,  _
                    ByVal DIR11_01 As Double,  _
                    ByVal DIR11_02 As Double,  _
                    ByVal DIR11_03 As Double,  _
                    ByVal DIR11_04 As Double,  _
                    ByVal DIR11_05 As Double,  _
                    ByVal DIR11_06 As Double,  _
                    ByVal DIR11_07 As Double,  _
                    ByVal DIR11_08 As Double,  _
                    ByVal DIR11_09 As Double,  _
                    ByVal DIR11_10 As Double,  _
                    ByVal DIR11_11 As Double,  _
                    ByVal DIR11_12 As Double,  _
                    ByVal DIR12_01 As Double,  _
                    ByVal DIR12_02 As Double,  _
                    ByVal DIR12_03 As Double,  _
                    ByVal DIR12_04 As Double,  _
                    ByVal DIR12_05 As Double,  _
                    ByVal DIR12_06 As Double,  _
                    ByVal DIR12_07 As Double,  _
                    ByVal DIR12_08 As Double,  _
                    ByVal DIR12_09 As Double,  _
                    ByVal DIR12_10 As Double,  _
                    ByVal DIR12_11 As Double,  _
                    ByVal DIR12_12 As Double,  _
                    ByVal DIR13_01 As Double,  _
                    ByVal DIR13_02 As Double,  _
                    ByVal DIR13_03 As Double,  _
                    ByVal DIR13_04 As Double,  _
                    ByVal DIR13_05 As Double,  _
                    ByVal DIR13_06 As Double,  _
                    ByVal DIR13_07 As Double,  _
                    ByVal DIR13_08 As Double,  _
                    ByVal DIR13_09 As Double,  _
                    ByVal DIR13_10 As Double,  _
                    ByVal DIR13_11 As Double,  _
                    ByVal DIR13_12 As Double,  _
                    ByVal DIR14_01 As Double,  _
                    ByVal DIR14_02 As Double,  _
                    ByVal DIR14_03 As Double,  _
                    ByVal DIR14_04 As Double,  _
                    ByVal DIR14_05 As Double,  _
                    ByVal DIR14_06 As Double,  _
                    ByVal DIR14_07 As Double,  _
                    ByVal DIR14_08 As Double,  _
                    ByVal DIR14_09 As Double,  _
                    ByVal DIR14_10 As Double,  _
                    ByVal DIR14_11 As Double,  _
                    ByVal DIR14_12 As Double,  _
                    ByVal DIR15_01 As Double,  _
                    ByVal DIR15_02 As Double,  _
                    ByVal DIR15_03 As Double,  _
                    ByVal DIR15_04 As Double,  _
                    ByVal DIR15_05 As Double,  _
                    ByVal DIR15_06 As Double,  _
                    ByVal DIR15_07 As Double,  _
                    ByVal DIR15_08 As Double,  _
                    ByVal DIR15_09 As Double,  _
                    ByVal DIR15_10 As Double,  _
                    ByVal DIR15_11 As Double,  _
                    ByVal DIR15_12 As Double,  _
                    ByVal DIR16_01 As Double,  _
                    ByVal DIR16_02 As Double,  _
                    ByVal DIR16_03 As Double,  _
                    ByVal DIR16_04 As Double,  _
                    ByVal DIR16_05 As Double,  _
                    ByVal DIR16_06 As Double,  _
                    ByVal DIR16_07 As Double,  _
                    ByVal DIR16_08 As Double,  _
                    ByVal DIR16_09 As Double,  _
                    ByVal DIR16_10 As Double,  _
                    ByVal DIR16_11 As Double,  _
                    ByVal DIR16_12 As Double,  _
                    ByVal FNAME As String) As tblWINDMORow
            Dim row0 As tblWINDMORow = CType(Me.NewRow,tblWINDMORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, STATE, STATION, LAT, LON, ELEV, WVL_01, WVL_02, WVL_03, WVL_04, WVL_05, WVL_06, WVL_07, WVL_08, WVL_09, WVL_10, WVL_11, WVL_12, DIR1_01, DIR1_02, DIR1_03, DIR1_04, DIR1_05, DIR1_06, DIR1_07, DIR1_08, DIR1_09, DIR1_10, DIR1_11, DIR1_12, DIR2_01, DIR2_02, DIR2_03, DIR2_04, DIR2_05, DIR2_06, DIR2_07, DIR2_08, DIR2_09, DIR2_10, DIR2_11, DIR2_12, DIR3_01, DIR3_02, DIR3_03, DIR3_04, DIR3_05, DIR3_06, DIR3_07, DIR3_08, DIR3_09, DIR3_10, DIR3_11, DIR3_12, DIR4_01, DIR4_02, DIR4_03, DIR4_04, DIR4_05, DIR4_06, DIR4_07, DIR4_08, DIR4_09, DIR4_10, DIR4_11, DIR4_12, DIR5_01, DIR5_02, DIR5_03, DIR5_04, DIR5_05, DIR5_06, DIR5_07, DIR5_08, DIR5_09, DIR5_10, DIR5_11, DIR5_12, DIR6_01, DIR6_02, DIR6_03, DIR6_04, DIR6_05, DIR6_06, DIR6_07, DIR6_08, DIR6_09, DIR6_10, DIR6_11, DIR6_12, DIR7_01, DIR7_02, DIR7_03, DIR7_04, DIR7_05, DIR7_06, DIR7_07, DIR7_08, DIR7_09, DIR7_10, DIR7_11, DIR7_12, DIR8_01, DIR8_02, DIR8_03, DIR8_04, DIR8_05, DIR8_06, DIR8_07, DIR8_08, DIR8_09, DIR8_10, DIR8_11, DIR8_12, DIR9_01, DIR9_02, DIR9_03, DIR9_04, DIR9_05, DIR9_06, DIR9_07, DIR9_08, DIR9_09, DIR9_10, DIR9_11, DIR9_12, DIR10_01, DIR10_02, DIR10_03, DIR10_04, DIR10_05, DIR10_06, DIR10_07, DIR10_08, DIR10_09, DIR10_10, DIR10_11, DIR10_12, DIR11_01, DIR11_02, DIR11_03, DIR11_04, DIR11_05, DIR11_06, DIR11_07, DIR11_08, DIR11_09, DIR11_10, DIR11_11, DIR11_12, DIR12_01, DIR12_02, DIR12_03, DIR12_04, DIR12_05, DIR12_06, DIR12_07, DIR12_08, DIR12_09, DIR12_10, DIR12_11, DIR12_12, DIR13_01, DIR13_02, DIR13_03, DIR13_04, DIR13_05, DIR13_06, DIR13_07, DIR13_08, DIR13_09, DIR13_10, DIR13_11, DIR13_12, DIR14_01, DIR14_02, DIR14_03, DIR14_04, DIR14_05, DIR14_06, DIR14_07, DIR14_08, DIR14_09, DIR14_10, DIR14_11, DIR14_12, DIR15_01, DIR15_02, DIR15_03, DIR15_04, DIR15_05, DIR15_06, DIR15_07, DIR15_08, DIR15_09, DIR15_10, DIR15_11, DIR15_12, DIR16_01, DIR16_02, DIR16_03, DIR16_04, DIR16_05, DIR16_06, DIR16_07, DIR16_08, DIR16_09, DIR16_10, DIR16_11, DIR16_12, FNAME}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByWID(ByVal WID As Integer) As tblWINDMORow
            Return CType(Me.Rows.Find(New Object() {WID}),tblWINDMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblWINDMODataTable = CType(MyBase.Clone,tblWINDMODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblWINDMODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWID = MyBase.Columns("WID")
            Me.columnSTATE = MyBase.Columns("STATE")
            Me.columnSTATION = MyBase.Columns("STATION")
            Me.columnLAT = MyBase.Columns("LAT")
            Me.columnLON = MyBase.Columns("LON")
            Me.columnELEV = MyBase.Columns("ELEV")
            Me.columnWVL_01 = MyBase.Columns("WVL_01")
            Me.columnWVL_02 = MyBase.Columns("WVL_02")
            Me.columnWVL_03 = MyBase.Columns("WVL_03")
            Me.columnWVL_04 = MyBase.Columns("WVL_04")
            Me.columnWVL_05 = MyBase.Columns("WVL_05")
            Me.columnWVL_06 = MyBase.Columns("WVL_06")
            Me.columnWVL_07 = MyBase.Columns("WVL_07")
            Me.columnWVL_08 = MyBase.Columns("WVL_08")
            Me.columnWVL_09 = MyBase.Columns("WVL_09")
            Me.columnWVL_10 = MyBase.Columns("WVL_10")
            Me.columnWVL_11 = MyBase.Columns("WVL_11")
            Me.columnWVL_12 = MyBase.Columns("WVL_12")
            Me.columnDIR1_01 = MyBase.Columns("DIR1_01")
            Me.columnDIR1_02 = MyBase.Columns("DIR1_02")
            Me.columnDIR1_03 = MyBase.Columns("DIR1_03")
            Me.columnDIR1_04 = MyBase.Columns("DIR1_04")
            Me.columnDIR1_05 = MyBase.Columns("DIR1_05")
            Me.columnDIR1_06 = MyBase.Columns("DIR1_06")
            Me.columnDIR1_07 = MyBase.Columns("DIR1_07")
            Me.columnDIR1_08 = MyBase.Columns("DIR1_08")
            Me.columnDIR1_09 = MyBase.Columns("DIR1_09")
            Me.columnDIR1_10 = MyBase.Columns("DIR1_10")
            Me.columnDIR1_11 = MyBase.Columns("DIR1_11")
            Me.columnDIR1_12 = MyBase.Columns("DIR1_12")
            Me.columnDIR2_01 = MyBase.Columns("DIR2_01")
            Me.columnDIR2_02 = MyBase.Columns("DIR2_02")
            Me.columnDIR2_03 = MyBase.Columns("DIR2_03")
            Me.columnDIR2_04 = MyBase.Columns("DIR2_04")
            Me.columnDIR2_05 = MyBase.Columns("DIR2_05")
            Me.columnDIR2_06 = MyBase.Columns("DIR2_06")
            Me.columnDIR2_07 = MyBase.Columns("DIR2_07")
            Me.columnDIR2_08 = MyBase.Columns("DIR2_08")
            Me.columnDIR2_09 = MyBase.Columns("DIR2_09")
            Me.columnDIR2_10 = MyBase.Columns("DIR2_10")
            Me.columnDIR2_11 = MyBase.Columns("DIR2_11")
            Me.columnDIR2_12 = MyBase.Columns("DIR2_12")
            Me.columnDIR3_01 = MyBase.Columns("DIR3_01")
            Me.columnDIR3_02 = MyBase.Columns("DIR3_02")
            Me.columnDIR3_03 = MyBase.Columns("DIR3_03")
            Me.columnDIR3_04 = MyBase.Columns("DIR3_04")
            Me.columnDIR3_05 = MyBase.Columns("DIR3_05")
            Me.columnDIR3_06 = MyBase.Columns("DIR3_06")
            Me.columnDIR3_07 = MyBase.Columns("DIR3_07")
            Me.columnDIR3_08 = MyBase.Columns("DIR3_08")
            Me.columnDIR3_09 = MyBase.Columns("DIR3_09")
            Me.columnDIR3_10 = MyBase.Columns("DIR3_10")
            Me.columnDIR3_11 = MyBase.Columns("DIR3_11")
            Me.columnDIR3_12 = MyBase.Columns("DIR3_12")
            Me.columnDIR4_01 = MyBase.Columns("DIR4_01")
            Me.columnDIR4_02 = MyBase.Columns("DIR4_02")
            Me.columnDIR4_03 = MyBase.Columns("DIR4_03")
            Me.columnDIR4_04 = MyBase.Columns("DIR4_04")
            Me.columnDIR4_05 = MyBase.Columns("DIR4_05")
            Me.columnDIR4_06 = MyBase.Columns("DIR4_06")
            Me.columnDIR4_07 = MyBase.Columns("DIR4_07")
            Me.columnDIR4_08 = MyBase.Columns("DIR4_08")
            Me.columnDIR4_09 = MyBase.Columns("DIR4_09")
            Me.columnDIR4_10 = MyBase.Columns("DIR4_10")
            Me.columnDIR4_11 = MyBase.Columns("DIR4_11")
            Me.columnDIR4_12 = MyBase.Columns("DIR4_12")
            Me.columnDIR5_01 = MyBase.Columns("DIR5_01")
            Me.columnDIR5_02 = MyBase.Columns("DIR5_02")
            Me.columnDIR5_03 = MyBase.Columns("DIR5_03")
            Me.columnDIR5_04 = MyBase.Columns("DIR5_04")
            Me.columnDIR5_05 = MyBase.Columns("DIR5_05")
            Me.columnDIR5_06 = MyBase.Columns("DIR5_06")
            Me.columnDIR5_07 = MyBase.Columns("DIR5_07")
            Me.columnDIR5_08 = MyBase.Columns("DIR5_08")
            Me.columnDIR5_09 = MyBase.Columns("DIR5_09")
            Me.columnDIR5_10 = MyBase.Columns("DIR5_10")
            Me.columnDIR5_11 = MyBase.Columns("DIR5_11")
            Me.columnDIR5_12 = MyBase.Columns("DIR5_12")
            Me.columnDIR6_01 = MyBase.Columns("DIR6_01")
            Me.columnDIR6_02 = MyBase.Columns("DIR6_02")
            Me.columnDIR6_03 = MyBase.Columns("DIR6_03")
            Me.columnDIR6_04 = MyBase.Columns("DIR6_04")
            Me.columnDIR6_05 = MyBase.Columns("DIR6_05")
            Me.columnDIR6_06 = MyBase.Columns("DIR6_06")
            Me.columnDIR6_07 = MyBase.Columns("DIR6_07")
            Me.columnDIR6_08 = MyBase.Columns("DIR6_08")
            Me.columnDIR6_09 = MyBase.Columns("DIR6_09")
            Me.columnDIR6_10 = MyBase.Columns("DIR6_10")
            Me.columnDIR6_11 = MyBase.Columns("DIR6_11")
            Me.columnDIR6_12 = MyBase.Columns("DIR6_12")
            Me.columnDIR7_01 = MyBase.Columns("DIR7_01")
            Me.columnDIR7_02 = MyBase.Columns("DIR7_02")
            Me.columnDIR7_03 = MyBase.Columns("DIR7_03")
            Me.columnDIR7_04 = MyBase.Columns("DIR7_04")
            Me.columnDIR7_05 = MyBase.Columns("DIR7_05")
            Me.columnDIR7_06 = MyBase.Columns("DIR7_06")
            Me.columnDIR7_07 = MyBase.Columns("DIR7_07")
            Me.columnDIR7_08 = MyBase.Columns("DIR7_08")
            Me.columnDIR7_09 = MyBase.Columns("DIR7_09")
            Me.columnDIR7_10 = MyBase.Columns("DIR7_10")
            Me.columnDIR7_11 = MyBase.Columns("DIR7_11")
            Me.columnDIR7_12 = MyBase.Columns("DIR7_12")
            Me.columnDIR8_01 = MyBase.Columns("DIR8_01")
            Me.columnDIR8_02 = MyBase.Columns("DIR8_02")
            Me.columnDIR8_03 = MyBase.Columns("DIR8_03")
            Me.columnDIR8_04 = MyBase.Columns("DIR8_04")
            Me.columnDIR8_05 = MyBase.Columns("DIR8_05")
            Me.columnDIR8_06 = MyBase.Columns("DIR8_06")
            Me.columnDIR8_07 = MyBase.Columns("DIR8_07")
            Me.columnDIR8_08 = MyBase.Columns("DIR8_08")
            Me.columnDIR8_09 = MyBase.Columns("DIR8_09")
            Me.columnDIR8_10 = MyBase.Columns("DIR8_10")
            Me.columnDIR8_11 = MyBase.Columns("DIR8_11")
            Me.columnDIR8_12 = MyBase.Columns("DIR8_12")
            Me.columnDIR9_01 = MyBase.Columns("DIR9_01")
            Me.columnDIR9_02 = MyBase.Columns("DIR9_02")
            Me.columnDIR9_03 = MyBase.Columns("DIR9_03")
            Me.columnDIR9_04 = MyBase.Columns("DIR9_04")
            Me.columnDIR9_05 = MyBase.Columns("DIR9_05")
            Me.columnDIR9_06 = MyBase.Columns("DIR9_06")
            Me.columnDIR9_07 = MyBase.Columns("DIR9_07")
            Me.columnDIR9_08 = MyBase.Columns("DIR9_08")
            Me.columnDIR9_09 = MyBase.Columns("DIR9_09")
            Me.columnDIR9_10 = MyBase.Columns("DIR9_10")
            Me.columnDIR9_11 = MyBase.Columns("DIR9_11")
            Me.columnDIR9_12 = MyBase.Columns("DIR9_12")
            Me.columnDIR10_01 = MyBase.Columns("DIR10_01")
            Me.columnDIR10_02 = MyBase.Columns("DIR10_02")
            Me.columnDIR10_03 = MyBase.Columns("DIR10_03")
            Me.columnDIR10_04 = MyBase.Columns("DIR10_04")
            Me.columnDIR10_05 = MyBase.Columns("DIR10_05")
            Me.columnDIR10_06 = MyBase.Columns("DIR10_06")
            Me.columnDIR10_07 = MyBase.Columns("DIR10_07")
            Me.columnDIR10_08 = MyBase.Columns("DIR10_08")
            Me.columnDIR10_09 = MyBase.Columns("DIR10_09")
            Me.columnDIR10_10 = MyBase.Columns("DIR10_10")
            Me.columnDIR10_11 = MyBase.Columns("DIR10_11")
            Me.columnDIR10_12 = MyBase.Columns("DIR10_12")
            Me.columnDIR11_01 = MyBase.Columns("DIR11_01")
            Me.columnDIR11_02 = MyBase.Columns("DIR11_02")
            Me.columnDIR11_03 = MyBase.Columns("DIR11_03")
            Me.columnDIR11_04 = MyBase.Columns("DIR11_04")
            Me.columnDIR11_05 = MyBase.Columns("DIR11_05")
            Me.columnDIR11_06 = MyBase.Columns("DIR11_06")
            Me.columnDIR11_07 = MyBase.Columns("DIR11_07")
            Me.columnDIR11_08 = MyBase.Columns("DIR11_08")
            Me.columnDIR11_09 = MyBase.Columns("DIR11_09")
            Me.columnDIR11_10 = MyBase.Columns("DIR11_10")
            Me.columnDIR11_11 = MyBase.Columns("DIR11_11")
            Me.columnDIR11_12 = MyBase.Columns("DIR11_12")
            Me.columnDIR12_01 = MyBase.Columns("DIR12_01")
            Me.columnDIR12_02 = MyBase.Columns("DIR12_02")
            Me.columnDIR12_03 = MyBase.Columns("DIR12_03")
            Me.columnDIR12_04 = MyBase.Columns("DIR12_04")
            Me.columnDIR12_05 = MyBase.Columns("DIR12_05")
            Me.columnDIR12_06 = MyBase.Columns("DIR12_06")
            Me.columnDIR12_07 = MyBase.Columns("DIR12_07")
            Me.columnDIR12_08 = MyBase.Columns("DIR12_08")
            Me.columnDIR12_09 = MyBase.Columns("DIR12_09")
            Me.columnDIR12_10 = MyBase.Columns("DIR12_10")
            Me.columnDIR12_11 = MyBase.Columns("DIR12_11")
            Me.columnDIR12_12 = MyBase.Columns("DIR12_12")
            Me.columnDIR13_01 = MyBase.Columns("DIR13_01")
            Me.columnDIR13_02 = MyBase.Columns("DIR13_02")
            Me.columnDIR13_03 = MyBase.Columns("DIR13_03")
            Me.columnDIR13_04 = MyBase.Columns("DIR13_04")
            Me.columnDIR13_05 = MyBase.Columns("DIR13_05")
            Me.columnDIR13_06 = MyBase.Columns("DIR13_06")
            Me.columnDIR13_07 = MyBase.Columns("DIR13_07")
            Me.columnDIR13_08 = MyBase.Columns("DIR13_08")
            Me.columnDIR13_09 = MyBase.Columns("DIR13_09")
            Me.columnDIR13_10 = MyBase.Columns("DIR13_10")
            Me.columnDIR13_11 = MyBase.Columns("DIR13_11")
            Me.columnDIR13_12 = MyBase.Columns("DIR13_12")
            Me.columnDIR14_01 = MyBase.Columns("DIR14_01")
            Me.columnDIR14_02 = MyBase.Columns("DIR14_02")
            Me.columnDIR14_03 = MyBase.Columns("DIR14_03")
            Me.columnDIR14_04 = MyBase.Columns("DIR14_04")
            Me.columnDIR14_05 = MyBase.Columns("DIR14_05")
            Me.columnDIR14_06 = MyBase.Columns("DIR14_06")
            Me.columnDIR14_07 = MyBase.Columns("DIR14_07")
            Me.columnDIR14_08 = MyBase.Columns("DIR14_08")
            Me.columnDIR14_09 = MyBase.Columns("DIR14_09")
            Me.columnDIR14_10 = MyBase.Columns("DIR14_10")
            Me.columnDIR14_11 = MyBase.Columns("DIR14_11")
            Me.columnDIR14_12 = MyBase.Columns("DIR14_12")
            Me.columnDIR15_01 = MyBase.Columns("DIR15_01")
            Me.columnDIR15_02 = MyBase.Columns("DIR15_02")
            Me.columnDIR15_03 = MyBase.Columns("DIR15_03")
            Me.columnDIR15_04 = MyBase.Columns("DIR15_04")
            Me.columnDIR15_05 = MyBase.Columns("DIR15_05")
            Me.columnDIR15_06 = MyBase.Columns("DIR15_06")
            Me.columnDIR15_07 = MyBase.Columns("DIR15_07")
            Me.columnDIR15_08 = MyBase.Columns("DIR15_08")
            Me.columnDIR15_09 = MyBase.Columns("DIR15_09")
            Me.columnDIR15_10 = MyBase.Columns("DIR15_10")
            Me.columnDIR15_11 = MyBase.Columns("DIR15_11")
            Me.columnDIR15_12 = MyBase.Columns("DIR15_12")
            Me.columnDIR16_01 = MyBase.Columns("DIR16_01")
            Me.columnDIR16_02 = MyBase.Columns("DIR16_02")
            Me.columnDIR16_03 = MyBase.Columns("DIR16_03")
            Me.columnDIR16_04 = MyBase.Columns("DIR16_04")
            Me.columnDIR16_05 = MyBase.Columns("DIR16_05")
            Me.columnDIR16_06 = MyBase.Columns("DIR16_06")
            Me.columnDIR16_07 = MyBase.Columns("DIR16_07")
            Me.columnDIR16_08 = MyBase.Columns("DIR16_08")
            Me.columnDIR16_09 = MyBase.Columns("DIR16_09")
            Me.columnDIR16_10 = MyBase.Columns("DIR16_10")
            Me.columnDIR16_11 = MyBase.Columns("DIR16_11")
            Me.columnDIR16_12 = MyBase.Columns("DIR16_12")
            Me.columnFNAME = MyBase.Columns("FNAME")
        End Sub
        
    End Class
    
End Class
