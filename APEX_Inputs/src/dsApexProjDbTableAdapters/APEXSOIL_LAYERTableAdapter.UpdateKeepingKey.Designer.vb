Option Strict Off
Option Explicit On

Namespace dsApexProjDbTableAdapters
    
    Partial Public Class APEXSOIL_LAYERTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal SID As Global.System.Nullable(Of Integer),  _
                    ByVal LAYER As Global.System.Nullable(Of Integer),  _
                    ByVal Z As Global.System.Nullable(Of Double),  _
                    ByVal BD As Global.System.Nullable(Of Double),  _
                    ByVal UW As Global.System.Nullable(Of Double),  _
                    ByVal FC As Global.System.Nullable(Of Double),  _
                    ByVal SAN As Global.System.Nullable(Of Double),  _
                    ByVal SIL As Global.System.Nullable(Of Double),  _
                    ByVal WN As Global.System.Nullable(Of Double),  _
                    ByVal PH As Global.System.Nullable(Of Double),  _
                    ByVal SMB As Global.System.Nullable(Of Double),  _
                    ByVal WOC As Global.System.Nullable(Of Double),  _
                    ByVal CAC As Global.System.Nullable(Of Double),  _
                    ByVal CEC As Global.System.Nullable(Of Double),  _
                    ByVal ROK As Global.System.Nullable(Of Double),  _
                    ByVal CNDS As Global.System.Nullable(Of Double),  _
                    ByVal SSF As Global.System.Nullable(Of Double),  _
                    ByVal RSD As Global.System.Nullable(Of Double),  _
                    ByVal BDD As Global.System.Nullable(Of Double),  _
                    ByVal PSP As Global.System.Nullable(Of Double),  _
                    ByVal SATC As Global.System.Nullable(Of Double),  _
                    ByVal HCL As Global.System.Nullable(Of Double),  _
                    ByVal WPO As Global.System.Nullable(Of Double),  _
                    ByVal EXCK As Global.System.Nullable(Of Double),  _
                    ByVal ECND As Global.System.Nullable(Of Double),  _
                    ByVal STFR As Global.System.Nullable(Of Double),  _
                    ByVal ST As Global.System.Nullable(Of Double),  _
                    ByVal CPRV As Global.System.Nullable(Of Double),  _
                    ByVal CPRH As Global.System.Nullable(Of Double),  _
                    ByVal WLS As Global.System.Nullable(Of Double),  _
                    ByVal WLM As Global.System.Nullable(Of Double),  _
                    ByVal WLSL As Global.System.Nullable(Of Double),  _
                    ByVal WLSC As Global.System.Nullable(Of Double),  _
                    ByVal WLMC As Global.System.Nullable(Of Double),  _
                    ByVal WLSLC As Global.System.Nullable(Of Double),  _
                    ByVal WLSLNC As Global.System.Nullable(Of Double),  _
                    ByVal WBMC As Global.System.Nullable(Of Double),  _
                    ByVal WHSC As Global.System.Nullable(Of Double),  _
                    ByVal WHPC As Global.System.Nullable(Of Double),  _
                    ByVal WLSN As Global.System.Nullable(Of Double),  _
                    ByVal WLMN As Global.System.Nullable(Of Double),  _
                    ByVal WBMN As Global.System.Nullable(Of Double),  _
                    ByVal WHSN As Global.System.Nullable(Of Double),  _
                    ByVal WHPN As Global.System.Nullable(Of Double),  _
                    ByVal FE26 As Global.System.Nullable(Of Double),  _
                    ByVal SULF As Global.System.Nullable(Of Double),  _
                    ByVal ASHZ As String,  _
                    ByVal CGO2 As Global.System.Nullable(Of Double),  _
                    ByVal CGCO2 As Global.System.Nullable(Of Double),  _
                    ByVal CGN2O As Global.System.Nullable(Of Double),  _
                    ByVal Original_SLID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LAYER As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Z As Global.System.Nullable(Of Double),  _
                    ByVal Original_BD As Global.System.Nullable(Of Double),  _
                    ByVal Original_UW As Global.System.Nullable(Of Double),  _
                    ByVal Original_FC As Global.System.Nullable(Of Double),  _
                    ByVal Original_SAN As Global.System.Nullable(Of Double),  _
                    ByVal Original_SIL As Global.System.Nullable(Of Double),  _
                    ByVal Original_WN As Global.System.Nullable(Of Double),  _
                    ByVal Original_PH As Global.System.Nullable(Of Double),  _
                    ByVal Original_SMB As Global.System.Nullable(Of Double),  _
                    ByVal Original_WOC As Global.System.Nullable(Of Double),  _
                    ByVal Original_CAC As Global.System.Nullable(Of Double),  _
                    ByVal Original_CEC As Global.System.Nullable(Of Double),  _
                    ByVal Original_ROK As Global.System.Nullable(Of Double),  _
                    ByVal Original_CNDS As Global.System.Nullable(Of Double),  _
                    ByVal Original_SSF As Global.System.Nullable(Of Double),  _
                    ByVal Original_RSD As Global.System.Nullable(Of Double),  _
                    ByVal Original_BDD As Global.System.Nullable(Of Double),  _
                    ByVal Original_PSP As Global.System.Nullable(Of Double),  _
                    ByVal Original_SATC As Global.System.Nullable(Of Double),  _
                    ByVal Original_HCL As Global.System.Nullable(Of Double),  _
                    ByVal Original_WPO As Global.System.Nullable(Of Double),  _
                    ByVal Original_EXCK As Global.System.Nullable(Of Double),  _
                    ByVal Original_ECND As Global.System.Nullable(Of Double),  _
                    ByVal Original_STFR As Global.System.Nullable(Of Double),  _
                    ByVal Original_ST As Global.System.Nullable(Of Double),  _
                    ByVal Original_CPRV As Global.System.Nullable(Of Double),  _
                    ByVal Original_CPRH As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLS As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLM As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLSL As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLSC As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLMC As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLSLC As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLSLNC As Global.System.Nullable(Of Double),  _
                    ByVal Original_WBMC As Global.System.Nullable(Of Double),  _
                    ByVal Original_WHSC As Global.System.Nullable(Of Double),  _
                    ByVal Original_WHPC As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLSN As Global.System.Nullable(Of Double),  _
                    ByVal Original_WLMN As Global.System.Nullable(Of Double),  _
                    ByVal Original_WBMN As Global.System.Nullable(Of Double),  _
                    ByVal Original_WHSN As Global.System.Nullable(Of Double),  _
                    ByVal Original_WHPN As Global.System.Nullable(Of Double),  _
                    ByVal Original_FE26 As Global.System.Nullable(Of Double),  _
                    ByVal Original_SULF As Global.System.Nullable(Of Double),  _
                    ByVal Original_ASHZ As String,  _
                    ByVal Original_CGO2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_CGCO2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_CGN2O As Global.System.Nullable(Of Double)) As Integer
            Return Me.Update(Original_SLID, SID, LAYER, Z, BD, UW, FC, SAN, SIL, WN, PH, SMB, WOC, CAC, CEC, ROK, CNDS, SSF, RSD, BDD, PSP, SATC, HCL, WPO, EXCK, ECND, STFR, ST, CPRV, CPRH, WLS, WLM, WLSL, WLSC, WLMC, WLSLC, WLSLNC, WBMC, WHSC, WHPC, WLSN, WLMN, WBMN, WHSN, WHPN, FE26, SULF, ASHZ, CGO2, CGCO2, CGN2O, Original_SLID, Original_SID, Original_LAYER, Original_Z, Original_BD, Original_UW, Original_FC, Original_SAN, Original_SIL, Original_WN, Original_PH, Original_SMB, Original_WOC, Original_CAC, Original_CEC, Original_ROK, Original_CNDS, Original_SSF, Original_RSD, Original_BDD, Original_PSP, Original_SATC, Original_HCL, Original_WPO, Original_EXCK, Original_ECND, Original_STFR, Original_ST, Original_CPRV, Original_CPRH, Original_WLS, Original_WLM, Original_WLSL, Original_WLSC, Original_WLMC, Original_WLSLC, Original_WLSLNC, Original_WBMC, Original_WHSC, Original_WHPC, Original_WLSN, Original_WLMN, Original_WBMN, Original_WHSN, Original_WHPN, Original_FE26, Original_SULF, Original_ASHZ, Original_CGO2, Original_CGCO2, Original_CGN2O)
        End Function
    End Class
    
End Namespace
