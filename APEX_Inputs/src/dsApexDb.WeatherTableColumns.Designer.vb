Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MODataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWPM1MORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBSL_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSL_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBSL_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSL_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBSL_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSL_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBSL_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSL_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OBSL_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSL_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RH_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRH_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UAV_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAV_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWPM1MORow
            Get
                Return CType(Me.Rows(index),tblWPM1MORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblWPM1MORow(ByVal row As tblWPM1MORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblWPM1MORow( _
                    ByVal FNAME As String,  _
                    ByVal STATE As String,  _
                    ByVal STATION As String,  _
                    ByVal LAT As Double,  _
                    ByVal LON As Double,  _
                    ByVal ELEV As Double,  _
                    ByVal OBMX_01 As Double,  _
                    ByVal OBMX_02 As Double,  _
                    ByVal OBMX_03 As Double,  _
                    ByVal OBMX_04 As Double,  _
                    ByVal OBMX_05 As Double,  _
                    ByVal OBMX_06 As Double,  _
                    ByVal OBMX_07 As Double,  _
                    ByVal OBMX_08 As Double,  _
                    ByVal OBMX_09 As Double,  _
                    ByVal OBMX_10 As Double,  _
                    ByVal OBMX_11 As Double,  _
                    ByVal OBMX_12 As Double,  _
                    ByVal OBMN_01 As Double,  _
                    ByVal OBMN_02 As Double,  _
                    ByVal OBMN_03 As Double,  _
                    ByVal OBMN_04 As Double,  _
                    ByVal OBMN_05 As Double,  _
                    ByVal OBMN_06 As Double,  _
                    ByVal OBMN_07 As Double,  _
                    ByVal OBMN_08 As Double,  _
                    ByVal OBMN_09 As Double,  _
                    ByVal OBMN_10 As Double,  _
                    ByVal OBMN_11 As Double,  _
                    ByVal OBMN_12 As Double,  _
                    ByVal SDTMX_01 As Double,  _
                    ByVal SDTMX_02 As Double,  _
                    ByVal SDTMX_03 As Double,  _
                    ByVal SDTMX_04 As Double,  _
                    ByVal SDTMX_05 As Double,  _
                    ByVal SDTMX_06 As Double,  _
                    ByVal SDTMX_07 As Double,  _
                    ByVal SDTMX_08 As Double,  _
                    ByVal SDTMX_09 As Double,  _
                    ByVal SDTMX_10 As Double,  _
                    ByVal SDTMX_11 As Double,  _
                    ByVal SDTMX_12 As Double,  _
                    ByVal SDTMN_01 As Double,  _
                    ByVal SDTMN_02 As Double,  _
                    ByVal SDTMN_03 As Double,  _
                    ByVal SDTMN_04 As Double,  _
                    ByVal SDTMN_05 As Double,  _
                    ByVal SDTMN_06 As Double,  _
                    ByVal SDTMN_07 As Double,  _
                    ByVal SDTMN_08 As Double,  _
                    ByVal SDTMN_09 As Double,  _
                    ByVal SDTMN_10 As Double,  _
                    ByVal SDTMN_11 As Double,  _
                    ByVal SDTMN_12 As Double,  _
                    ByVal RMO_01 As Double,  _
                    ByVal RMO_02 As Double,  _
                    ByVal RMO_03 As Double,  _
                    ByVal RMO_04 As Double,  _
                    ByVal RMO_05 As Double,  _
                    ByVal RMO_06 As Double,  _
                    ByVal RMO_07 As Double,  _
                    ByVal RMO_08 As Double,  _
                    ByVal RMO_09 As Double,  _
                    ByVal RMO_10 As Double,  _
                    ByVal RMO_11 As Double,  _
                    ByVal RMO_12 As Double,  _
                    ByVal RST2_01 As Double,  _
                    ByVal RST2_02 As Double,  _
                    ByVal RST2_03 As Double,  _
                    ByVal RST2_04 As Double,  _
                    ByVal RST2_05 As Double,  _
                    ByVal RST2_06 As Double,  _
                    ByVal RST2_07 As Double,  _
                    ByVal RST2_08 As Double,  _
                    ByVal RST2_09 As Double,  _
                    ByVal RST2_10 As Double,  _
                    ByVal RST2_11 As Double,  _
                    ByVal RST2_12 As Double,  _
                    ByVal RST3_01 As Double,  _
                    ByVal RST3_02 As Double,  _
                    ByVal RST3_03 As Double,  _
                    ByVal RST3_04 As Double,  _
                    ByVal RST3_05 As Double,  _
                    ByVal RST3_06 As Double,  _
                    ByVal RST3_07 As Double,  _
                    ByVal RST3_08 As Double,  _
                    ByVal RST3_09 As Double,  _
                    ByVal RST3_10 As Double,  _
                    ByVal RST3_11 As Double,  _
                    ByVal RST3_12 As Double,  _
                    ByVal PRW1_01 As Double,  _
                    ByVal PRW1_02 As Double,  _
                    ByVal PRW1_03 As Double,  _
                    ByVal PRW1_04 As Double,  _
                    ByVal PRW1_05 As Double,  _
                    ByVal PRW1_06 As Double,  _
                    ByVal PRW1_07 As Double,  _
                    ByVal PRW1_08 As Double,  _
                    ByVal PRW1_09 As Double,  _
                    ByVal PRW1_10 As Double,  _
                    ByVal PRW1_11 As Double,  _
                    ByVal PRW1_12 As Double,  _
                    ByVal PRW2_01 As Double,  _
                    ByVal PRW2_02 As Double,  _
                    ByVal PRW2_03 As Double,  _
                    ByVal PRW2_04 As Double,  _
                    ByVal PRW2_05 As Double,  _
                    ByVal PRW2_06 As Double,  _
                    ByVal PRW2_07 As Double,  _
                    ByVal PRW2_08 As Double,  _
                    ByVal PRW2_09 As Double,  _
                    ByVal PRW2_10 As Double,  _
                    ByVal PRW2_11 As Double,  _
                    ByVal PRW2_12 As Double,  _
                    ByVal DAYP_01 As Double,  _
                    ByVal DAYP_02 As Double,  _
                    ByVal DAYP_03 As Double,  _
                    ByVal DAYP_04 As Double,  _
                    ByVal DAYP_05 As Double,  _
                    ByVal DAYP_06 As Double,  _
                    ByVal DAYP_07 As Double,  _
                    ByVal DAYP_08 As Double,  _
                    ByVal DAYP_09 As Double,  _
                    ByVal DAYP_10 As Double,  _
                    ByVal DAYP_11 As Double,  _
                    ByVal DAYP_12 As Double,  _
                    ByVal WI_01 As Double,  _
                    ByVal WI_02 As Double,  _
                    ByVal WI_03 As Double,  _
                    ByVal WI_04 As Double,  _
                    ByVal WI_05 As Double,  _
                    ByVal WI_06 As Double,  _
                    ByVal WI_07 As Double,  _
                    ByVal WI_08 As Double,  _
                    ByVal WI_09 As Double,  _
                    ByVal WI_10 As Double,  _
                    ByVal WI_11 As Double,  _
                    ByVal WI_12 As Double,  _
                    ByVal OBSL_01 As Double,  _
                    ByVal OBSL_02 As Double,  _
                    ByVal OBSL_03 As Double,  _
                    ByVal OBSL_04 As Double,  _
                    ByVal OBSL_05 As Double,  _
                    ByVal OBSL_06 As Double,  _
                    ByVal OBSL_07 As Double,  _
                    ByVal OBSL_08 As Double,  _
                    ByVal OBSL_09 As Double,  _
                    ByVal OBSL_10 As Double,  _
                    ByVal OBSL_11 As Double,  _
                    ByVal OBSL_12 As Double,  _
                    ByVal RH_01 As Double,  _
                    ByVal RH_02 As Double,  _
                    ByVal RH_03 As Double,  _
                    ByVal RH_04 As Double,  _
                    ByVal RH_05 As Double,  _
                    ByVal RH_06 As Double,  _
                    ByVal RH_07 As Double,  _
                    ByVal RH_08 As Double,  _
                    ByVal RH_09 As Double,  _
                    ByVal RH_10 As Double,  _
                    ByVal RH_11 As Double,  _
                    ByVal RH_12 As Double,  _
                    ByVal UAV_01 As Double,  _
                    ByVal UAV_02 As Double,  _
                    ByVal UAV_03 As Double,  _
                    ByVal UAV_04 As Double,  _
                    ByVal UAV_05 As Double,  _
                    ByVal UAV_06 As Double,  _
                    ByVal UAV_07 As Double,  _
                    ByVal UAV_08 As Double,  _
                    ByVal UAV_09 As Double,  _
                    ByVal UAV_10 As Double,  _
                    ByVal UAV_11 As Double,  _
                    ByVal UAV_12 As Double) As tblWPM1MORow
            Dim rowtblWPM1MORow As tblWPM1MORow = CType(Me.NewRow,tblWPM1MORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FNAME, STATE, STATION, LAT, LON, ELEV, OBMX_01, OBMX_02, OBMX_03, OBMX_04, OBMX_05, OBMX_06, OBMX_07, OBMX_08, OBMX_09, OBMX_10, OBMX_11, OBMX_12, OBMN_01, OBMN_02, OBMN_03, OBMN_04, OBMN_05, OBMN_06, OBMN_07, OBMN_08, OBMN_09, OBMN_10, OBMN_11, OBMN_12, SDTMX_01, SDTMX_02, SDTMX_03, SDTMX_04, SDTMX_05, SDTMX_06, SDTMX_07, SDTMX_08, SDTMX_09, SDTMX_10, SDTMX_11, SDTMX_12, SDTMN_01, SDTMN_02, SDTMN_03, SDTMN_04, SDTMN_05, SDTMN_06, SDTMN_07, SDTMN_08, SDTMN_09, SDTMN_10, SDTMN_11, SDTMN_12, RMO_01, RMO_02, RMO_03, RMO_04, RMO_05, RMO_06, RMO_07, RMO_08, RMO_09, RMO_10, RMO_11, RMO_12, RST2_01, RST2_02, RST2_03, RST2_04, RST2_05, RST2_06, RST2_07, RST2_08, RST2_09, RST2_10, RST2_11, RST2_12, RST3_01, RST3_02, RST3_03, RST3_04, RST3_05, RST3_06, RST3_07, RST3_08, RST3_09, RST3_10, RST3_11, RST3_12, PRW1_01, PRW1_02, PRW1_03, PRW1_04, PRW1_05, PRW1_06, PRW1_07, PRW1_08, PRW1_09, PRW1_10, PRW1_11, PRW1_12, PRW2_01, PRW2_02, PRW2_03, PRW2_04, PRW2_05, PRW2_06, PRW2_07, PRW2_08, PRW2_09, PRW2_10, PRW2_11, PRW2_12, DAYP_01, DAYP_02, DAYP_03, DAYP_04, DAYP_05, DAYP_06, DAYP_07, DAYP_08, DAYP_09, DAYP_10, DAYP_11, DAYP_12, WI_01, WI_02, WI_03, WI_04, WI_05, WI_06, WI_07, WI_08, WI_09, WI_10, WI_11, WI_12, OBSL_01, OBSL_02, OBSL_03, OBSL_04, OBSL_05, OBSL_06, OBSL_07, OBSL_08, OBSL_09, OBSL_10, OBSL_11, OBSL_12, RH_01, RH_02, RH_03, RH_04, RH_05, RH_06, RH_07, RH_08, RH_09, RH_10, RH_11, RH_12, UAV_01, UAV_02, UAV_03, UAV_04, UAV_05, UAV_06, UAV_07, UAV_08, UAV_09, UAV_10, UAV_11, UAV_12}
            rowtblWPM1MORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblWPM1MORow)
            Return rowtblWPM1MORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByWID(ByVal WID As Integer) As tblWPM1MORow
            Return CType(Me.Rows.Find(New Object() {WID}),tblWPM1MORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblWPM1MODataTable = CType(MyBase.Clone,tblWPM1MODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblWPM1MODataTable()
        End Function
        
    End Class
    
End Class
