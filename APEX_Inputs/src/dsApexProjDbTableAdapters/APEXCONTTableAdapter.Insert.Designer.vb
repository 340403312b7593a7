Option Strict Off
Option Explicit On

Namespace dsApexProjDbTableAdapters
    
    Partial Public Class APEXCONTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert(ByVal CONT_ID As Global.System.Nullable(Of Integer), ByVal CONT_NM As String, ByVal NBYR As Global.System.Nullable(Of Integer), ByVal IYR As Global.System.Nullable(Of Integer), ByVal IMO As Global.System.Nullable(Of Integer), ByVal IDA As Global.System.Nullable(Of Integer), ByVal IPD As Global.System.Nullable(Of Integer), ByVal NGN As Global.System.Nullable(Of Integer), ByVal IGN As Global.System.Nullable(Of Integer), ByVal IGSD As Global.System.Nullable(Of Integer), ByVal LPYR As Global.System.Nullable(Of Integer), ByVal IET As Global.System.Nullable(Of Integer), ByVal ISCN As Global.System.Nullable(Of Integer), ByVal ITYP As Global.System.Nullable(Of Integer), ByVal ISTA As Global.System.Nullable(Of Integer), ByVal IHUS As Global.System.Nullable(Of Integer), ByVal NVCN As Global.System.Nullable(Of Integer), ByVal INFL As Global.System.Nullable(Of Integer), ByVal MASP As Global.System.Nullable(Of Integer), ByVal IERT As Global.System.Nullable(Of Integer), ByVal LBP As Global.System.Nullable(Of Integer), ByVal NUPC As Global.System.Nullable(Of Integer), ByVal MNUL As Global.System.Nullable(Of Integer), ByVal LPD As Global.System.Nullable(Of Integer), ByVal MSCP As Global.System.Nullable(Of Integer), ByVal ISLF As Global.System.Nullable(Of Integer), ByVal NAQ As Global.System.Nullable(Of Integer), ByVal IHY As Global.System.Nullable(Of Integer), ByVal ICO2 As Global.System.Nullable(Of Integer), ByVal ISW As Global.System.Nullable(Of Integer), ByVal IGMX As Global.System.Nullable(Of Integer), ByVal IDIR As Global.System.Nullable(Of Integer), ByVal ISAP As Global.System.Nullable(Of Integer), ByVal RCN0 As Global.System.Nullable(Of Double), ByVal CO20 As Global.System.Nullable(Of Double), ByVal CQN As Global.System.Nullable(Of Double), ByVal PSTX As Global.System.Nullable(Of Double), ByVal YWI As Global.System.Nullable(Of Double), ByVal BTA As Global.System.Nullable(Of Double), ByVal EXPK As Global.System.Nullable(Of Double), ByVal QG As Global.System.Nullable(Of Double), ByVal QCF As Global.System.Nullable(Of Double), ByVal CHSO As Global.System.Nullable(Of Double), ByVal BWD As Global.System.Nullable(Of Double), ByVal FCW As Global.System.Nullable(Of Double), ByVal FPSC As Global.System.Nullable(Of Double), ByVal GWSO As Global.System.Nullable(Of Double), ByVal RFTO As Global.System.Nullable(Of Double), ByVal RFPO As Global.System.Nullable(Of Double), ByVal SATO As Global.System.Nullable(Of Double), ByVal FL As Global.System.Nullable(Of Double), ByVal FW As Global.System.Nullable(Of Double), ByVal ANG As Global.System.Nullable(Of Double), ByVal UXP As Global.System.Nullable(Of Double), ByVal DIAM As Global.System.Nullable(Of Double), ByVal ACW As Global.System.Nullable(Of Double), ByVal GZLO As Global.System.Nullable(Of Double), ByVal RTNO As Global.System.Nullable(Of Double), ByVal BXCT As Global.System.Nullable(Of Double), ByVal BYCT As Global.System.Nullable(Of Double), ByVal DTHY As Global.System.Nullable(Of Double), ByVal QTH As Global.System.Nullable(Of Double), ByVal STND As Global.System.Nullable(Of Double), ByVal DRV As Global.System.Nullable(Of Double), ByVal PCO0 As Global.System.Nullable(Of Double), ByVal RCO0 As Global.System.Nullable(Of Double), ByVal IMW As Global.System.Nullable(Of Integer), ByVal IOX As Global.System.Nullable(Of Double), ByVal IDNT As Global.System.Nullable(Of Double), ByVal IAZM As Global.System.Nullable(Of Double), ByVal IPAT As Global.System.Nullable(Of Double), ByVal IHRD As Global.System.Nullable(Of Integer), ByVal IWTB As Global.System.Nullable(Of Integer), ByVal IPRK As Global.System.Nullable(Of Integer), ByVal ICP As Global.System.Nullable(Of Integer), ByVal NTV As Global.System.Nullable(Of Integer), ByVal CSLT As Global.System.Nullable(Of Double), ByVal CPV0 As Global.System.Nullable(Of Double), ByVal CPH0 As Global.System.Nullable(Of Double), ByVal DZDN As Global.System.Nullable(Of Double), ByVal DTG As Global.System.Nullable(Of Double)) As Integer
            If (CONT_ID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CONT_ID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CONT_NM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CONT_NM, String)
            End If
            If (NBYR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NBYR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (IYR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IYR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IMO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IMO.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IDA.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IDA.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IPD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IPD.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (NGN.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(NGN.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IGN.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IGN.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IGSD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IGSD.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (LPYR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LPYR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IET.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IET.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ISCN.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ISCN.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ITYP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ITYP.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ISTA.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ISTA.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IHUS.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IHUS.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (NVCN.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(NVCN.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (INFL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(INFL.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MASP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MASP.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (IERT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IERT.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (LBP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(LBP.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (NUPC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(NUPC.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (MNUL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MNUL.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LPD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(LPD.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (MSCP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MSCP.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ISLF.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ISLF.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (NAQ.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(NAQ.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (IHY.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(IHY.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ICO2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(ICO2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ISW.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ISW.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (IGMX.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(IGMX.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IDIR.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(IDIR.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ISAP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ISAP.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RCN0.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RCN0.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CO20.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CO20.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CQN.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CQN.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PSTX.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PSTX.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (YWI.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(YWI.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BTA.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BTA.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (EXPK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(EXPK.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (QG.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(QG.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (QCF.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(QCF.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CHSO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CHSO.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (BWD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(BWD.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FCW.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(FCW.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (FPSC.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FPSC.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (GWSO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(GWSO.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RFTO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(RFTO.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (RFPO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(RFPO.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (SATO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SATO.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FL.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FL.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (FW.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(FW.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ANG.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ANG.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (UXP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(UXP.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DIAM.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DIAM.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ACW.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(ACW.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (GZLO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(GZLO.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (RTNO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(RTNO.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (BXCT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(BXCT.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (BYCT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(BYCT.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DTHY.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DTHY.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (QTH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(QTH.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (STND.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(STND.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DRV.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(DRV.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PCO0.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PCO0.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (RCO0.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(RCO0.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IMW.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(IMW.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (IOX.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(IOX.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (IDNT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(IDNT.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (IAZM.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(IAZM.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (IPAT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(IPAT.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (IHRD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(IHRD.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (IWTB.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(IWTB.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (IPRK.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(IPRK.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ICP.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ICP.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (NTV.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(NTV.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (CSLT.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(CSLT.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (CPV0.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(CPV0.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (CPH0.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(CPH0.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DZDN.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(DZDN.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DTG.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(DTG.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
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
