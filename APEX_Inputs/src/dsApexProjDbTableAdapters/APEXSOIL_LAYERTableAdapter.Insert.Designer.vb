Option Strict Off
Option Explicit On

Namespace dsApexProjDbTableAdapters
    
    Partial Public Class APEXSOIL_LAYERTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SLID As Global.System.Nullable(Of Integer), ByVal SID As Global.System.Nullable(Of Integer), ByVal LAYER As Global.System.Nullable(Of Integer), ByVal Z As Global.System.Nullable(Of Double), ByVal BD As Global.System.Nullable(Of Double), ByVal UW As Global.System.Nullable(Of Double), ByVal FC As Global.System.Nullable(Of Double), ByVal SAN As Global.System.Nullable(Of Double), ByVal SIL As Global.System.Nullable(Of Double), ByVal WN As Global.System.Nullable(Of Double), ByVal PH As Global.System.Nullable(Of Double), ByVal SMB As Global.System.Nullable(Of Double), ByVal WOC As Global.System.Nullable(Of Double), ByVal CAC As Global.System.Nullable(Of Double), ByVal CEC As Global.System.Nullable(Of Double), ByVal ROK As Global.System.Nullable(Of Double), ByVal CNDS As Global.System.Nullable(Of Double), ByVal SSF As Global.System.Nullable(Of Double), ByVal RSD As Global.System.Nullable(Of Double), ByVal BDD As Global.System.Nullable(Of Double), ByVal PSP As Global.System.Nullable(Of Double), ByVal SATC As Global.System.Nullable(Of Double), ByVal HCL As Global.System.Nullable(Of Double), ByVal WPO As Global.System.Nullable(Of Double), ByVal EXCK As Global.System.Nullable(Of Double), ByVal ECND As Global.System.Nullable(Of Double), ByVal STFR As Global.System.Nullable(Of Double), ByVal ST As Global.System.Nullable(Of Double), ByVal CPRV As Global.System.Nullable(Of Double), ByVal CPRH As Global.System.Nullable(Of Double), ByVal WLS As Global.System.Nullable(Of Double), ByVal WLM As Global.System.Nullable(Of Double), ByVal WLSL As Global.System.Nullable(Of Double), ByVal WLSC As Global.System.Nullable(Of Double), ByVal WLMC As Global.System.Nullable(Of Double), ByVal WLSLC As Global.System.Nullable(Of Double), ByVal WLSLNC As Global.System.Nullable(Of Double), ByVal WBMC As Global.System.Nullable(Of Double), ByVal WHSC As Global.System.Nullable(Of Double), ByVal WHPC As Global.System.Nullable(Of Double), ByVal WLSN As Global.System.Nullable(Of Double), ByVal WLMN As Global.System.Nullable(Of Double), ByVal WBMN As Global.System.Nullable(Of Double), ByVal WHSN As Global.System.Nullable(Of Double), ByVal WHPN As Global.System.Nullable(Of Double), ByVal FE26 As Global.System.Nullable(Of Double), ByVal SULF As Global.System.Nullable(Of Double), ByVal ASHZ As String, ByVal CGO2 As Global.System.Nullable(Of Double), ByVal CGCO2 As Global.System.Nullable(Of Double), ByVal CGN2O As Global.System.Nullable(Of Double)) As Integer
            If (SLID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SLID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (LAYER.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LAYER.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Z.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Z.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (BD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (UW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(UW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (FC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SAN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SAN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SIL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SIL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (WN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(WN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PH.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SMB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SMB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (WOC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(WOC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (CAC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CAC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CEC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CEC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ROK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ROK.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (CNDS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CNDS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (SSF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SSF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (RSD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(RSD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BDD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(BDD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (PSP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PSP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SATC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SATC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (HCL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(HCL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (WPO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(WPO.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (EXCK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(EXCK.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ECND.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ECND.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (STFR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(STFR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ST.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CPRV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CPRV.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (CPRH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CPRH.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (WLS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(WLS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (WLM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(WLM.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (WLSL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(WLSL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (WLSC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(WLSC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (WLMC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(WLMC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (WLSLC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(WLSLC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (WLSLNC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(WLSLNC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (WBMC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(WBMC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (WHSC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(WHSC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (WHPC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(WHPC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (WLSN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(WLSN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (WLMN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(WLMN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (WBMN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(WBMN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (WHSN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(WHSN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (WHPN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(WHPN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (FE26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FE26.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SULF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SULF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ASHZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ASHZ,String)
            End If
            If (CGO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(CGO2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (CGCO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(CGCO2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (CGN2O.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(CGN2O.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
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
