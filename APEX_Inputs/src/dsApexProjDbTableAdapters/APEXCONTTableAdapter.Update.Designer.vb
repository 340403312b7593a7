Option Strict Off
Option Explicit On

Namespace dsApexProjDbTableAdapters
    
    Partial Public Class APEXCONTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal CONT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal CONT_NM As String,  _
                    ByVal NBYR As Global.System.Nullable(Of Integer),  _
                    ByVal IYR As Global.System.Nullable(Of Integer),  _
                    ByVal IMO As Global.System.Nullable(Of Integer),  _
                    ByVal IDA As Global.System.Nullable(Of Integer),  _
                    ByVal IPD As Global.System.Nullable(Of Integer),  _
                    ByVal NGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGN As Global.System.Nullable(Of Integer),  _
                    ByVal IGSD As Global.System.Nullable(Of Integer),  _
                    ByVal LPYR As Global.System.Nullable(Of Integer),  _
                    ByVal IET As Global.System.Nullable(Of Integer),  _
                    ByVal ISCN As Global.System.Nullable(Of Integer),  _
                    ByVal ITYP As Global.System.Nullable(Of Integer),  _
                    ByVal ISTA As Global.System.Nullable(Of Integer),  _
                    ByVal IHUS As Global.System.Nullable(Of Integer),  _
                    ByVal NVCN As Global.System.Nullable(Of Integer),  _
                    ByVal INFL As Global.System.Nullable(Of Integer),  _
                    ByVal MASP As Global.System.Nullable(Of Integer),  _
                    ByVal IERT As Global.System.Nullable(Of Integer),  _
                    ByVal LBP As Global.System.Nullable(Of Integer),  _
                    ByVal NUPC As Global.System.Nullable(Of Integer),  _
                    ByVal MNUL As Global.System.Nullable(Of Integer),  _
                    ByVal LPD As Global.System.Nullable(Of Integer),  _
                    ByVal MSCP As Global.System.Nullable(Of Integer),  _
                    ByVal ISLF As Global.System.Nullable(Of Integer),  _
                    ByVal NAQ As Global.System.Nullable(Of Integer),  _
                    ByVal IHY As Global.System.Nullable(Of Integer),  _
                    ByVal ICO2 As Global.System.Nullable(Of Integer),  _
                    ByVal ISW As Global.System.Nullable(Of Integer),  _
                    ByVal IGMX As Global.System.Nullable(Of Integer),  _
                    ByVal IDIR As Global.System.Nullable(Of Integer),  _
                    ByVal ISAP As Global.System.Nullable(Of Integer),  _
                    ByVal RCN0 As Global.System.Nullable(Of Double),  _
                    ByVal CO20 As Global.System.Nullable(Of Double),  _
                    ByVal CQN As Global.System.Nullable(Of Double),  _
                    ByVal PSTX As Global.System.Nullable(Of Double),  _
                    ByVal YWI As Global.System.Nullable(Of Double),  _
                    ByVal BTA As Global.System.Nullable(Of Double),  _
                    ByVal EXPK As Global.System.Nullable(Of Double),  _
                    ByVal QG As Global.System.Nullable(Of Double),  _
                    ByVal QCF As Global.System.Nullable(Of Double),  _
                    ByVal CHSO As Global.System.Nullable(Of Double),  _
                    ByVal BWD As Global.System.Nullable(Of Double),  _
                    ByVal FCW As Global.System.Nullable(Of Double),  _
                    ByVal FPSC As Global.System.Nullable(Of Double),  _
                    ByVal GWSO As Global.System.Nullable(Of Double),  _
                    ByVal RFTO As Global.System.Nullable(Of Double),  _
                    ByVal RFPO As Global.System.Nullable(Of Double),  _
                    ByVal SATO As Global.System.Nullable(Of Double),  _
                    ByVal FL As Global.System.Nullable(Of Double),  _
                    ByVal FW As Global.System.Nullable(Of Double),  _
                    ByVal ANG As Global.System.Nullable(Of Double),  _
                    ByVal UXP As Global.System.Nullable(Of Double),  _
                    ByVal DIAM As Global.System.Nullable(Of Double),  _
                    ByVal ACW As Global.System.Nullable(Of Double),  _
                    ByVal GZLO As Global.System.Nullable(Of Double),  _
                    ByVal RTNO As Global.System.Nullable(Of Double),  _
                    ByVal BXCT As Global.System.Nullable(Of Double),  _
                    ByVal BYCT As Global.System.Nullable(Of Double),  _
                    ByVal DTHY As Global.System.Nullable(Of Double),  _
                    ByVal QTH As Global.System.Nullable(Of Double),  _
                    ByVal STND As Global.System.Nullable(Of Double),  _
                    ByVal DRV As Global.System.Nullable(Of Double),  _
                    ByVal PCO0 As Global.System.Nullable(Of Double),  _
                    ByVal RCO0 As Global.System.Nullable(Of Double),  _
                    ByVal IMW As Global.System.Nullable(Of Integer),  _
                    ByVal IOX As Global.System.Nullable(Of Double),  _
                    ByVal IDNT As Global.System.Nullable(Of Double),  _
                    ByVal IAZM As Global.System.Nullable(Of Double),  _
                    ByVal IPAT As Global.System.Nullable(Of Double),  _
                    ByVal IHRD As Global.System.Nullable(Of Integer),  _
                    ByVal IWTB As Global.System.Nullable(Of Integer),  _
                    ByVal IPRK As Global.System.Nullable(Of Integer),  _
                    ByVal ICP As Global.System.Nullable(Of Integer),  _
                    ByVal NTV As Global.System.Nullable(Of Integer),  _
                    ByVal CSLT As Global.System.Nullable(Of Double),  _
                    ByVal CPV0 As Global.System.Nullable(Of Double),  _
                    ByVal CPH0 As Global.System.Nullable(Of Double),  _
                    ByVal DZDN As Global.System.Nullable(Of Double),  _
                    ByVal DTG As Global.System.Nullable(Of Double),  _
                    ByVal Original_CONT_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CONT_NM As String,  _
                    ByVal Original_NBYR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IYR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IMO As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IDA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IPD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NGN As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IGN As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IGSD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LPYR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IET As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ISCN As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ITYP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ISTA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IHUS As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NVCN As Global.System.Nullable(Of Integer),  _
                    ByVal Original_INFL As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MASP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IERT As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LBP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NUPC As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MNUL As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LPD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MSCP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ISLF As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NAQ As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IHY As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ICO2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ISW As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IGMX As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IDIR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ISAP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RCN0 As Global.System.Nullable(Of Double),  _
                    ByVal Original_CO20 As Global.System.Nullable(Of Double),  _
                    ByVal Original_CQN As Global.System.Nullable(Of Double),  _
                    ByVal Original_PSTX As Global.System.Nullable(Of Double),  _
                    ByVal Original_YWI As Global.System.Nullable(Of Double),  _
                    ByVal Original_BTA As Global.System.Nullable(Of Double),  _
                    ByVal Original_EXPK As Global.System.Nullable(Of Double),  _
                    ByVal Original_QG As Global.System.Nullable(Of Double),  _
                    ByVal Original_QCF As Global.System.Nullable(Of Double),  _
                    ByVal Original_CHSO As Global.System.Nullable(Of Double),  _
                    ByVal Original_BWD As Global.System.Nullable(Of Double),  _
                    ByVal Original_FCW As Global.System.Nullable(Of Double),  _
                    ByVal Original_FPSC As Global.System.Nullable(Of Double),  _
                    ByVal Original_GWSO As Global.System.Nullable(Of Double),  _
                    ByVal Original_RFTO As Global.System.Nullable(Of Double),  _
                    ByVal Original_RFPO As Global.System.Nullable(Of Double),  _
                    ByVal Original_SATO As Global.System.Nullable(Of Double),  _
                    ByVal Original_FL As Global.System.Nullable(Of Double),  _
                    ByVal Original_FW As Global.System.Nullable(Of Double),  _
                    ByVal Original_ANG As Global.System.Nullable(Of Double),  _
                    ByVal Original_UXP As Global.System.Nullable(Of Double),  _
                    ByVal Original_DIAM As Global.System.Nullable(Of Double),  _
                    ByVal Original_ACW As Global.System.Nullable(Of Double),  _
                    ByVal Original_GZLO As Global.System.Nullable(Of Double),  _
                    ByVal Original_RTNO As Global.System.Nullable(Of Double),  _
                    ByVal Original_BXCT As Global.System.Nullable(Of Double),  _
                    ByVal Original_BYCT As Global.System.Nullable(Of Double),  _
                    ByVal Original_DTHY As Global.System.Nullable(Of Double),  _
                    ByVal Original_QTH As Global.System.Nullable(Of Double),  _
                    ByVal Original_STND As Global.System.Nullable(Of Double),  _
                    ByVal Original_DRV As Global.System.Nullable(Of Double),  _
                    ByVal Original_PCO0 As Global.System.Nullable(Of Double),  _
                    ByVal Original_RCO0 As Global.System.Nullable(Of Double),  _
                    ByVal Original_IMW As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IOX As Global.System.Nullable(Of Double),  _
                    ByVal Original_IDNT As Global.System.Nullable(Of Double),  _
                    ByVal Original_IAZM As Global.System.Nullable(Of Double),  _
                    ByVal Original_IPAT As Global.System.Nullable(Of Double),  _
                    ByVal Original_IHRD As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IWTB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IPRK As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ICP As Global.System.Nullable(Of Integer),  _
                    ByVal Original_NTV As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CSLT As Global.System.Nullable(Of Double),  _
                    ByVal Original_CPV0 As Global.System.Nullable(Of Double),  _
                    ByVal Original_CPH0 As Global.System.Nullable(Of Double),  _
                    ByVal Original_DZDN As Global.System.Nullable(Of Double),  _
                    ByVal Original_DTG As Global.System.Nullable(Of Double)) As Integer

            If (CONT_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CONT_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CONT_NM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CONT_NM,String)
            End If
            If (NBYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(NBYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (IYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IMO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IMO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IDA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IDA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IPD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IPD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (NGN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NGN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IGN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IGN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IGSD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IGSD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (LPYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(LPYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IET.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IET.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ISCN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ISCN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ITYP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ITYP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ISTA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ISTA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IHUS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IHUS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (NVCN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(NVCN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (INFL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(INFL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MASP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MASP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (IERT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IERT.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (LBP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LBP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (NUPC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(NUPC.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (MNUL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MNUL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (LPD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(LPD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (MSCP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(MSCP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ISLF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ISLF.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (NAQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(NAQ.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (IHY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(IHY.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (ICO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ICO2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ISW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ISW.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (IGMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(IGMX.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IDIR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(IDIR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ISAP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ISAP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RCN0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(RCN0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CO20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CO20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (CQN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CQN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PSTX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PSTX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (YWI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(YWI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BTA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(BTA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (EXPK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(EXPK.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (QG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(QG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (QCF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(QCF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CHSO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CHSO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (BWD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(BWD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FCW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(FCW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (FPSC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(FPSC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (GWSO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(GWSO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RFTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(RFTO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (RFPO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(RFPO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (SATO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(SATO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(FL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (FW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(FW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ANG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ANG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (UXP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(UXP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DIAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DIAM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ACW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ACW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (GZLO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(GZLO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (RTNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(RTNO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (BXCT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(BXCT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (BYCT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(BYCT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (DTHY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(DTHY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (QTH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(QTH.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (STND.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(STND.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (DRV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(DRV.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PCO0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PCO0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (RCO0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(RCO0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IMW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(IMW.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (IOX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(IOX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (IDNT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(IDNT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (IAZM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(IAZM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (IPAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(IPAT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (IHRD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(IHRD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (IWTB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(IWTB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (IPRK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(IPRK.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (ICP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(ICP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (NTV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(NTV.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (CSLT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(CSLT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (CPV0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(CPV0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (CPH0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(CPH0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DZDN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(DZDN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DTG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(DTG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_CONT_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_CONT_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_CONT_NM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_CONT_NM,String)
            End If
            If (Original_NBYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_NBYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_IYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_IYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_IMO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_IMO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_IDA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_IDA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_IPD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_IPD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_NGN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_NGN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_IGN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_IGN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_IGSD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_IGSD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_LPYR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_LPYR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_IET.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_IET.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_ISCN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_ISCN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_ITYP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_ITYP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_ISTA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_ISTA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_IHUS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_IHUS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_NVCN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_NVCN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_INFL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_INFL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_MASP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_MASP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_IERT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_IERT.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_LBP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_LBP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_NUPC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_NUPC.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_MNUL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_MNUL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_LPD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_LPD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_MSCP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_MSCP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_ISLF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_ISLF.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_NAQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_NAQ.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_IHY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_IHY.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_ICO2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_ICO2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_ISW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_ISW.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_IGMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_IGMX.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_IDIR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_IDIR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_ISAP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_ISAP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_RCN0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_RCN0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_CO20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_CO20.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_CQN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_CQN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_PSTX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_PSTX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_YWI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_YWI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_BTA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_BTA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_EXPK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_EXPK.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_QG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_QG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_QCF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_QCF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_CHSO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_CHSO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_BWD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_BWD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_FCW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_FCW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_FPSC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_FPSC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_GWSO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_GWSO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_RFTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_RFTO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_RFPO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_RFPO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_SATO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_SATO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_FL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_FL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_FW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_FW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_ANG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_ANG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_UXP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_UXP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_DIAM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_DIAM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_ACW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_ACW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_GZLO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_GZLO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_RTNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_RTNO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_BXCT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_BXCT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_BYCT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_BYCT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_DTHY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_DTHY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_QTH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_QTH.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_STND.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_STND.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_DRV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_DRV.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_PCO0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_PCO0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_RCO0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_RCO0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_IMW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_IMW.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_IOX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_IOX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_IDNT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_IDNT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_IAZM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_IAZM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_IPAT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_IPAT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_IHRD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_IHRD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_IWTB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_IWTB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_IPRK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_IPRK.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_ICP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_ICP.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_NTV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_NTV.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_CSLT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_CSLT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_CPV0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_CPV0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_CPH0.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_CPH0.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_DZDN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_DZDN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_DTG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_DTG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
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
