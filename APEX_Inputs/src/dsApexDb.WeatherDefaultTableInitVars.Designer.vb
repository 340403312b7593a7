Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWPM1MO_DefaultDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWPM1MO_DefaultRow)
        
        Private columnWID As Global.System.Data.DataColumn
        
        Private columnSTATE As Global.System.Data.DataColumn
        
        Private columnSTATION As Global.System.Data.DataColumn
        
        Private columnLAT As Global.System.Data.DataColumn
        
        Private columnLON As Global.System.Data.DataColumn
        
        Private columnELEV As Global.System.Data.DataColumn
        
        Private columnOBMX_01 As Global.System.Data.DataColumn
        
        Private columnOBMX_02 As Global.System.Data.DataColumn
        
        Private columnOBMX_03 As Global.System.Data.DataColumn
        
        Private columnOBMX_04 As Global.System.Data.DataColumn
        
        Private columnOBMX_05 As Global.System.Data.DataColumn
        
        Private columnOBMX_06 As Global.System.Data.DataColumn
        
        Private columnOBMX_07 As Global.System.Data.DataColumn
        
        Private columnOBMX_08 As Global.System.Data.DataColumn
        
        Private columnOBMX_09 As Global.System.Data.DataColumn
        
        Private columnOBMX_10 As Global.System.Data.DataColumn
        
        Private columnOBMX_11 As Global.System.Data.DataColumn
        
        Private columnOBMX_12 As Global.System.Data.DataColumn
        
        Private columnOBMN_01 As Global.System.Data.DataColumn
        
        Private columnOBMN_02 As Global.System.Data.DataColumn
        
        Private columnOBMN_03 As Global.System.Data.DataColumn
        
        Private columnOBMN_04 As Global.System.Data.DataColumn
        
        Private columnOBMN_05 As Global.System.Data.DataColumn
        
        Private columnOBMN_06 As Global.System.Data.DataColumn
        
        Private columnOBMN_07 As Global.System.Data.DataColumn
        
        Private columnOBMN_08 As Global.System.Data.DataColumn
        
        Private columnOBMN_09 As Global.System.Data.DataColumn
        
        Private columnOBMN_10 As Global.System.Data.DataColumn
        
        Private columnOBMN_11 As Global.System.Data.DataColumn
        
        Private columnOBMN_12 As Global.System.Data.DataColumn
        
        Private columnSDTMX_01 As Global.System.Data.DataColumn
        
        Private columnSDTMX_02 As Global.System.Data.DataColumn
        
        Private columnSDTMX_03 As Global.System.Data.DataColumn
        
        Private columnSDTMX_04 As Global.System.Data.DataColumn
        
        Private columnSDTMX_05 As Global.System.Data.DataColumn
        
        Private columnSDTMX_06 As Global.System.Data.DataColumn
        
        Private columnSDTMX_07 As Global.System.Data.DataColumn
        
        Private columnSDTMX_08 As Global.System.Data.DataColumn
        
        Private columnSDTMX_09 As Global.System.Data.DataColumn
        
        Private columnSDTMX_10 As Global.System.Data.DataColumn
        
        Private columnSDTMX_11 As Global.System.Data.DataColumn
        
        Private columnSDTMX_12 As Global.System.Data.DataColumn
        
        Private columnSDTMN_01 As Global.System.Data.DataColumn
        
        Private columnSDTMN_02 As Global.System.Data.DataColumn
        
        Private columnSDTMN_03 As Global.System.Data.DataColumn
        
        Private columnSDTMN_04 As Global.System.Data.DataColumn
        
        Private columnSDTMN_05 As Global.System.Data.DataColumn
        
        Private columnSDTMN_06 As Global.System.Data.DataColumn
        
        Private columnSDTMN_07 As Global.System.Data.DataColumn
        
        Private columnSDTMN_08 As Global.System.Data.DataColumn
        
        Private columnSDTMN_09 As Global.System.Data.DataColumn
        
        Private columnSDTMN_10 As Global.System.Data.DataColumn
        
        Private columnSDTMN_11 As Global.System.Data.DataColumn
        
        Private columnSDTMN_12 As Global.System.Data.DataColumn
        
        Private columnRMO_01 As Global.System.Data.DataColumn
        
        Private columnRMO_02 As Global.System.Data.DataColumn
        
        Private columnRMO_03 As Global.System.Data.DataColumn
        
        Private columnRMO_04 As Global.System.Data.DataColumn
        
        Private columnRMO_05 As Global.System.Data.DataColumn
        
        Private columnRMO_06 As Global.System.Data.DataColumn
        
        Private columnRMO_07 As Global.System.Data.DataColumn
        
        Private columnRMO_08 As Global.System.Data.DataColumn
        
        Private columnRMO_09 As Global.System.Data.DataColumn
        
        Private columnRMO_10 As Global.System.Data.DataColumn
        
        Private columnRMO_11 As Global.System.Data.DataColumn
        
        Private columnRMO_12 As Global.System.Data.DataColumn
        
        Private columnRST2_01 As Global.System.Data.DataColumn
        
        Private columnRST2_02 As Global.System.Data.DataColumn
        
        Private columnRST2_03 As Global.System.Data.DataColumn
        
        Private columnRST2_04 As Global.System.Data.DataColumn
        
        Private columnRST2_05 As Global.System.Data.DataColumn
        
        Private columnRST2_06 As Global.System.Data.DataColumn
        
        Private columnRST2_07 As Global.System.Data.DataColumn
        
        Private columnRST2_08 As Global.System.Data.DataColumn
        
        Private columnRST2_09 As Global.System.Data.DataColumn
        
        Private columnRST2_10 As Global.System.Data.DataColumn
        
        Private columnRST2_11 As Global.System.Data.DataColumn
        
        Private columnRST2_12 As Global.System.Data.DataColumn
        
        Private columnRST3_01 As Global.System.Data.DataColumn
        
        Private columnRST3_02 As Global.System.Data.DataColumn
        
        Private columnRST3_03 As Global.System.Data.DataColumn
        
        Private columnRST3_04 As Global.System.Data.DataColumn
        
        Private columnRST3_05 As Global.System.Data.DataColumn
        
        Private columnRST3_06 As Global.System.Data.DataColumn
        
        Private columnRST3_07 As Global.System.Data.DataColumn
        
        Private columnRST3_08 As Global.System.Data.DataColumn
        
        Private columnRST3_09 As Global.System.Data.DataColumn
        
        Private columnRST3_10 As Global.System.Data.DataColumn
        
        Private columnRST3_11 As Global.System.Data.DataColumn
        
        Private columnRST3_12 As Global.System.Data.DataColumn
        
        Private columnPRW1_01 As Global.System.Data.DataColumn
        
        Private columnPRW1_02 As Global.System.Data.DataColumn
        
        Private columnPRW1_03 As Global.System.Data.DataColumn
        
        Private columnPRW1_04 As Global.System.Data.DataColumn
        
        Private columnPRW1_05 As Global.System.Data.DataColumn
        
        Private columnPRW1_06 As Global.System.Data.DataColumn
        
        Private columnPRW1_07 As Global.System.Data.DataColumn
        
        Private columnPRW1_08 As Global.System.Data.DataColumn
        
        Private columnPRW1_09 As Global.System.Data.DataColumn
        
        Private columnPRW1_10 As Global.System.Data.DataColumn
        
        Private columnPRW1_11 As Global.System.Data.DataColumn
        
        Private columnPRW1_12 As Global.System.Data.DataColumn
        
        Private columnPRW2_01 As Global.System.Data.DataColumn
        
        Private columnPRW2_02 As Global.System.Data.DataColumn
        
        Private columnPRW2_03 As Global.System.Data.DataColumn
        
        Private columnPRW2_04 As Global.System.Data.DataColumn
        
        Private columnPRW2_05 As Global.System.Data.DataColumn
        
        Private columnPRW2_06 As Global.System.Data.DataColumn
        
        Private columnPRW2_07 As Global.System.Data.DataColumn
        
        Private columnPRW2_08 As Global.System.Data.DataColumn
        
        Private columnPRW2_09 As Global.System.Data.DataColumn
        
        Private columnPRW2_10 As Global.System.Data.DataColumn
        
        Private columnPRW2_11 As Global.System.Data.DataColumn
        
        Private columnPRW2_12 As Global.System.Data.DataColumn
        
        Private columnDAYP_01 As Global.System.Data.DataColumn
        
        Private columnDAYP_02 As Global.System.Data.DataColumn
        
        Private columnDAYP_03 As Global.System.Data.DataColumn
        
        Private columnDAYP_04 As Global.System.Data.DataColumn
        
        Private columnDAYP_05 As Global.System.Data.DataColumn
        
        Private columnDAYP_06 As Global.System.Data.DataColumn
        
        Private columnDAYP_07 As Global.System.Data.DataColumn
        
        Private columnDAYP_08 As Global.System.Data.DataColumn
        
        Private columnDAYP_09 As Global.System.Data.DataColumn
        
        Private columnDAYP_10 As Global.System.Data.DataColumn
        
        Private columnDAYP_11 As Global.System.Data.DataColumn
        
        Private columnDAYP_12 As Global.System.Data.DataColumn
        
        Private columnWI_01 As Global.System.Data.DataColumn
        
        Private columnWI_02 As Global.System.Data.DataColumn
        
        Private columnWI_03 As Global.System.Data.DataColumn
        
        Private columnWI_04 As Global.System.Data.DataColumn
        
        Private columnWI_05 As Global.System.Data.DataColumn
        
        Private columnWI_06 As Global.System.Data.DataColumn
        
        Private columnWI_07 As Global.System.Data.DataColumn
        
        Private columnWI_08 As Global.System.Data.DataColumn
        
        Private columnWI_09 As Global.System.Data.DataColumn
        
        Private columnWI_10 As Global.System.Data.DataColumn
        
        Private columnWI_11 As Global.System.Data.DataColumn
        
        Private columnWI_12 As Global.System.Data.DataColumn
        
        Private columnOBSL_01 As Global.System.Data.DataColumn
        
        Private columnOBSL_02 As Global.System.Data.DataColumn
        
        Private columnOBSL_03 As Global.System.Data.DataColumn
        
        Private columnOBSL_04 As Global.System.Data.DataColumn
        
        Private columnOBSL_05 As Global.System.Data.DataColumn
        
        Private columnOBSL_06 As Global.System.Data.DataColumn
        
        Private columnOBSL_07 As Global.System.Data.DataColumn
        
        Private columnOBSL_08 As Global.System.Data.DataColumn
        
        Private columnOBSL_09 As Global.System.Data.DataColumn
        
        Private columnOBSL_10 As Global.System.Data.DataColumn
        
        Private columnOBSL_11 As Global.System.Data.DataColumn
        
        Private columnOBSL_12 As Global.System.Data.DataColumn
        
        Private columnRH_01 As Global.System.Data.DataColumn
        
        Private columnRH_02 As Global.System.Data.DataColumn
        
        Private columnRH_03 As Global.System.Data.DataColumn
        
        Private columnRH_04 As Global.System.Data.DataColumn
        
        Private columnRH_05 As Global.System.Data.DataColumn
        
        Private columnRH_06 As Global.System.Data.DataColumn
        
        Private columnRH_07 As Global.System.Data.DataColumn
        
        Private columnRH_08 As Global.System.Data.DataColumn
        
        Private columnRH_09 As Global.System.Data.DataColumn
        
        Private columnRH_10 As Global.System.Data.DataColumn
        
        Private columnRH_11 As Global.System.Data.DataColumn
        
        Private columnRH_12 As Global.System.Data.DataColumn
        
        Private columnDATETOUCHED As Global.System.Data.DataColumn
        
        Private columnUAV_01 As Global.System.Data.DataColumn
        
        Private columnUAV_02 As Global.System.Data.DataColumn
        
        Private columnUAV_03 As Global.System.Data.DataColumn
        
        Private columnUAV_04 As Global.System.Data.DataColumn
        
        Private columnUAV_05 As Global.System.Data.DataColumn
        
        Private columnUAV_06 As Global.System.Data.DataColumn
        
        Private columnUAV_07 As Global.System.Data.DataColumn
        
        Private columnUAV_08 As Global.System.Data.DataColumn
        
        Private columnUAV_09 As Global.System.Data.DataColumn
        
        Private columnUAV_10 As Global.System.Data.DataColumn
        
        Private columnUAV_11 As Global.System.Data.DataColumn
        
        Private columnUAV_12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWID = MyBase.Columns("WID")
            Me.columnSTATE = MyBase.Columns("STATE")
            Me.columnSTATION = MyBase.Columns("STATION")
            Me.columnLAT = MyBase.Columns("LAT")
            Me.columnLON = MyBase.Columns("LON")
            Me.columnELEV = MyBase.Columns("ELEV")
            Me.columnOBMX_01 = MyBase.Columns("OBMX_01")
            Me.columnOBMX_02 = MyBase.Columns("OBMX_02")
            Me.columnOBMX_03 = MyBase.Columns("OBMX_03")
            Me.columnOBMX_04 = MyBase.Columns("OBMX_04")
            Me.columnOBMX_05 = MyBase.Columns("OBMX_05")
            Me.columnOBMX_06 = MyBase.Columns("OBMX_06")
            Me.columnOBMX_07 = MyBase.Columns("OBMX_07")
            Me.columnOBMX_08 = MyBase.Columns("OBMX_08")
            Me.columnOBMX_09 = MyBase.Columns("OBMX_09")
            Me.columnOBMX_10 = MyBase.Columns("OBMX_10")
            Me.columnOBMX_11 = MyBase.Columns("OBMX_11")
            Me.columnOBMX_12 = MyBase.Columns("OBMX_12")
            Me.columnOBMN_01 = MyBase.Columns("OBMN_01")
            Me.columnOBMN_02 = MyBase.Columns("OBMN_02")
            Me.columnOBMN_03 = MyBase.Columns("OBMN_03")
            Me.columnOBMN_04 = MyBase.Columns("OBMN_04")
            Me.columnOBMN_05 = MyBase.Columns("OBMN_05")
            Me.columnOBMN_06 = MyBase.Columns("OBMN_06")
            Me.columnOBMN_07 = MyBase.Columns("OBMN_07")
            Me.columnOBMN_08 = MyBase.Columns("OBMN_08")
            Me.columnOBMN_09 = MyBase.Columns("OBMN_09")
            Me.columnOBMN_10 = MyBase.Columns("OBMN_10")
            Me.columnOBMN_11 = MyBase.Columns("OBMN_11")
            Me.columnOBMN_12 = MyBase.Columns("OBMN_12")
            Me.columnSDTMX_01 = MyBase.Columns("SDTMX_01")
            Me.columnSDTMX_02 = MyBase.Columns("SDTMX_02")
            Me.columnSDTMX_03 = MyBase.Columns("SDTMX_03")
            Me.columnSDTMX_04 = MyBase.Columns("SDTMX_04")
            Me.columnSDTMX_05 = MyBase.Columns("SDTMX_05")
            Me.columnSDTMX_06 = MyBase.Columns("SDTMX_06")
            Me.columnSDTMX_07 = MyBase.Columns("SDTMX_07")
            Me.columnSDTMX_08 = MyBase.Columns("SDTMX_08")
            Me.columnSDTMX_09 = MyBase.Columns("SDTMX_09")
            Me.columnSDTMX_10 = MyBase.Columns("SDTMX_10")
            Me.columnSDTMX_11 = MyBase.Columns("SDTMX_11")
            Me.columnSDTMX_12 = MyBase.Columns("SDTMX_12")
            Me.columnSDTMN_01 = MyBase.Columns("SDTMN_01")
            Me.columnSDTMN_02 = MyBase.Columns("SDTMN_02")
            Me.columnSDTMN_03 = MyBase.Columns("SDTMN_03")
            Me.columnSDTMN_04 = MyBase.Columns("SDTMN_04")
            Me.columnSDTMN_05 = MyBase.Columns("SDTMN_05")
            Me.columnSDTMN_06 = MyBase.Columns("SDTMN_06")
            Me.columnSDTMN_07 = MyBase.Columns("SDTMN_07")
            Me.columnSDTMN_08 = MyBase.Columns("SDTMN_08")
            Me.columnSDTMN_09 = MyBase.Columns("SDTMN_09")
            Me.columnSDTMN_10 = MyBase.Columns("SDTMN_10")
            Me.columnSDTMN_11 = MyBase.Columns("SDTMN_11")
            Me.columnSDTMN_12 = MyBase.Columns("SDTMN_12")
            Me.columnRMO_01 = MyBase.Columns("RMO_01")
            Me.columnRMO_02 = MyBase.Columns("RMO_02")
            Me.columnRMO_03 = MyBase.Columns("RMO_03")
            Me.columnRMO_04 = MyBase.Columns("RMO_04")
            Me.columnRMO_05 = MyBase.Columns("RMO_05")
            Me.columnRMO_06 = MyBase.Columns("RMO_06")
            Me.columnRMO_07 = MyBase.Columns("RMO_07")
            Me.columnRMO_08 = MyBase.Columns("RMO_08")
            Me.columnRMO_09 = MyBase.Columns("RMO_09")
            Me.columnRMO_10 = MyBase.Columns("RMO_10")
            Me.columnRMO_11 = MyBase.Columns("RMO_11")
            Me.columnRMO_12 = MyBase.Columns("RMO_12")
            Me.columnRST2_01 = MyBase.Columns("RST2_01")
            Me.columnRST2_02 = MyBase.Columns("RST2_02")
            Me.columnRST2_03 = MyBase.Columns("RST2_03")
            Me.columnRST2_04 = MyBase.Columns("RST2_04")
            Me.columnRST2_05 = MyBase.Columns("RST2_05")
            Me.columnRST2_06 = MyBase.Columns("RST2_06")
            Me.columnRST2_07 = MyBase.Columns("RST2_07")
            Me.columnRST2_08 = MyBase.Columns("RST2_08")
            Me.columnRST2_09 = MyBase.Columns("RST2_09")
            Me.columnRST2_10 = MyBase.Columns("RST2_10")
            Me.columnRST2_11 = MyBase.Columns("RST2_11")
            Me.columnRST2_12 = MyBase.Columns("RST2_12")
            Me.columnRST3_01 = MyBase.Columns("RST3_01")
            Me.columnRST3_02 = MyBase.Columns("RST3_02")
            Me.columnRST3_03 = MyBase.Columns("RST3_03")
            Me.columnRST3_04 = MyBase.Columns("RST3_04")
            Me.columnRST3_05 = MyBase.Columns("RST3_05")
            Me.columnRST3_06 = MyBase.Columns("RST3_06")
            Me.columnRST3_07 = MyBase.Columns("RST3_07")
            Me.columnRST3_08 = MyBase.Columns("RST3_08")
            Me.columnRST3_09 = MyBase.Columns("RST3_09")
            Me.columnRST3_10 = MyBase.Columns("RST3_10")
            Me.columnRST3_11 = MyBase.Columns("RST3_11")
            Me.columnRST3_12 = MyBase.Columns("RST3_12")
            Me.columnPRW1_01 = MyBase.Columns("PRW1_01")
            Me.columnPRW1_02 = MyBase.Columns("PRW1_02")
            Me.columnPRW1_03 = MyBase.Columns("PRW1_03")
            Me.columnPRW1_04 = MyBase.Columns("PRW1_04")
            Me.columnPRW1_05 = MyBase.Columns("PRW1_05")
            Me.columnPRW1_06 = MyBase.Columns("PRW1_06")
            Me.columnPRW1_07 = MyBase.Columns("PRW1_07")
            Me.columnPRW1_08 = MyBase.Columns("PRW1_08")
            Me.columnPRW1_09 = MyBase.Columns("PRW1_09")
            Me.columnPRW1_10 = MyBase.Columns("PRW1_10")
            Me.columnPRW1_11 = MyBase.Columns("PRW1_11")
            Me.columnPRW1_12 = MyBase.Columns("PRW1_12")
            Me.columnPRW2_01 = MyBase.Columns("PRW2_01")
            Me.columnPRW2_02 = MyBase.Columns("PRW2_02")
            Me.columnPRW2_03 = MyBase.Columns("PRW2_03")
            Me.columnPRW2_04 = MyBase.Columns("PRW2_04")
            Me.columnPRW2_05 = MyBase.Columns("PRW2_05")
            Me.columnPRW2_06 = MyBase.Columns("PRW2_06")
            Me.columnPRW2_07 = MyBase.Columns("PRW2_07")
            Me.columnPRW2_08 = MyBase.Columns("PRW2_08")
            Me.columnPRW2_09 = MyBase.Columns("PRW2_09")
            Me.columnPRW2_10 = MyBase.Columns("PRW2_10")
            Me.columnPRW2_11 = MyBase.Columns("PRW2_11")
            Me.columnPRW2_12 = MyBase.Columns("PRW2_12")
            Me.columnDAYP_01 = MyBase.Columns("DAYP_01")
            Me.columnDAYP_02 = MyBase.Columns("DAYP_02")
            Me.columnDAYP_03 = MyBase.Columns("DAYP_03")
            Me.columnDAYP_04 = MyBase.Columns("DAYP_04")
            Me.columnDAYP_05 = MyBase.Columns("DAYP_05")
            Me.columnDAYP_06 = MyBase.Columns("DAYP_06")
            Me.columnDAYP_07 = MyBase.Columns("DAYP_07")
            Me.columnDAYP_08 = MyBase.Columns("DAYP_08")
            Me.columnDAYP_09 = MyBase.Columns("DAYP_09")
            Me.columnDAYP_10 = MyBase.Columns("DAYP_10")
            Me.columnDAYP_11 = MyBase.Columns("DAYP_11")
            Me.columnDAYP_12 = MyBase.Columns("DAYP_12")
            Me.columnWI_01 = MyBase.Columns("WI_01")
            Me.columnWI_02 = MyBase.Columns("WI_02")
            Me.columnWI_03 = MyBase.Columns("WI_03")
            Me.columnWI_04 = MyBase.Columns("WI_04")
            Me.columnWI_05 = MyBase.Columns("WI_05")
            Me.columnWI_06 = MyBase.Columns("WI_06")
            Me.columnWI_07 = MyBase.Columns("WI_07")
            Me.columnWI_08 = MyBase.Columns("WI_08")
            Me.columnWI_09 = MyBase.Columns("WI_09")
            Me.columnWI_10 = MyBase.Columns("WI_10")
            Me.columnWI_11 = MyBase.Columns("WI_11")
            Me.columnWI_12 = MyBase.Columns("WI_12")
            Me.columnOBSL_01 = MyBase.Columns("OBSL_01")
            Me.columnOBSL_02 = MyBase.Columns("OBSL_02")
            Me.columnOBSL_03 = MyBase.Columns("OBSL_03")
            Me.columnOBSL_04 = MyBase.Columns("OBSL_04")
            Me.columnOBSL_05 = MyBase.Columns("OBSL_05")
            Me.columnOBSL_06 = MyBase.Columns("OBSL_06")
            Me.columnOBSL_07 = MyBase.Columns("OBSL_07")
            Me.columnOBSL_08 = MyBase.Columns("OBSL_08")
            Me.columnOBSL_09 = MyBase.Columns("OBSL_09")
            Me.columnOBSL_10 = MyBase.Columns("OBSL_10")
            Me.columnOBSL_11 = MyBase.Columns("OBSL_11")
            Me.columnOBSL_12 = MyBase.Columns("OBSL_12")
            Me.columnRH_01 = MyBase.Columns("RH_01")
            Me.columnRH_02 = MyBase.Columns("RH_02")
            Me.columnRH_03 = MyBase.Columns("RH_03")
            Me.columnRH_04 = MyBase.Columns("RH_04")
            Me.columnRH_05 = MyBase.Columns("RH_05")
            Me.columnRH_06 = MyBase.Columns("RH_06")
            Me.columnRH_07 = MyBase.Columns("RH_07")
            Me.columnRH_08 = MyBase.Columns("RH_08")
            Me.columnRH_09 = MyBase.Columns("RH_09")
            Me.columnRH_10 = MyBase.Columns("RH_10")
            Me.columnRH_11 = MyBase.Columns("RH_11")
            Me.columnRH_12 = MyBase.Columns("RH_12")
            Me.columnDATETOUCHED = MyBase.Columns("DATETOUCHED")
            Me.columnUAV_01 = MyBase.Columns("UAV_01")
            Me.columnUAV_02 = MyBase.Columns("UAV_02")
            Me.columnUAV_03 = MyBase.Columns("UAV_03")
            Me.columnUAV_04 = MyBase.Columns("UAV_04")
            Me.columnUAV_05 = MyBase.Columns("UAV_05")
            Me.columnUAV_06 = MyBase.Columns("UAV_06")
            Me.columnUAV_07 = MyBase.Columns("UAV_07")
            Me.columnUAV_08 = MyBase.Columns("UAV_08")
            Me.columnUAV_09 = MyBase.Columns("UAV_09")
            Me.columnUAV_10 = MyBase.Columns("UAV_10")
            Me.columnUAV_11 = MyBase.Columns("UAV_11")
            Me.columnUAV_12 = MyBase.Columns("UAV_12")
        End Sub
        
    End Class
    
End Class
