Option Strict Off
Option Explicit On

Namespace dsApexDbTableAdapters
    
    Partial Public Class tblCROPCOMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal CNUM As Global.System.Nullable(Of Integer),  _
                    ByVal CPNM As String,  _
                    ByVal WA As Global.System.Nullable(Of Double),  _
                    ByVal HI As Global.System.Nullable(Of Double),  _
                    ByVal TOP As Global.System.Nullable(Of Double),  _
                    ByVal TBS As Global.System.Nullable(Of Double),  _
                    ByVal DMLA As Global.System.Nullable(Of Double),  _
                    ByVal DLAI As Global.System.Nullable(Of Double),  _
                    ByVal DLAP1 As Global.System.Nullable(Of Double),  _
                    ByVal DLAP2 As Global.System.Nullable(Of Double),  _
                    ByVal RLAD As Global.System.Nullable(Of Double),  _
                    ByVal RBMD As Global.System.Nullable(Of Double),  _
                    ByVal ALT As Global.System.Nullable(Of Double),  _
                    ByVal GSI As Global.System.Nullable(Of Double),  _
                    ByVal CAF As Global.System.Nullable(Of Double),  _
                    ByVal SDW As Global.System.Nullable(Of Double),  _
                    ByVal HMX As Global.System.Nullable(Of Double),  _
                    ByVal RDMX As Global.System.Nullable(Of Double),  _
                    ByVal WAC2 As Global.System.Nullable(Of Double),  _
                    ByVal CNY As Global.System.Nullable(Of Double),  _
                    ByVal CPY As Global.System.Nullable(Of Double),  _
                    ByVal CKY As Global.System.Nullable(Of Double),  _
                    ByVal WSYF As Global.System.Nullable(Of Double),  _
                    ByVal PST As Global.System.Nullable(Of Double),  _
                    ByVal COSD As Global.System.Nullable(Of Double),  _
                    ByVal PRYG As Global.System.Nullable(Of Double),  _
                    ByVal PRYF As Global.System.Nullable(Of Double),  _
                    ByVal WCY As Global.System.Nullable(Of Double),  _
                    ByVal BN1 As Global.System.Nullable(Of Double),  _
                    ByVal BN2 As Global.System.Nullable(Of Double),  _
                    ByVal BN3 As Global.System.Nullable(Of Double),  _
                    ByVal BP1 As Global.System.Nullable(Of Double),  _
                    ByVal BP2 As Global.System.Nullable(Of Double),  _
                    ByVal BP3 As Global.System.Nullable(Of Double),  _
                    ByVal BK1 As Global.System.Nullable(Of Double),  _
                    ByVal BK2 As Global.System.Nullable(Of Double),  _
                    ByVal BK3 As Global.System.Nullable(Of Double),  _
                    ByVal BW1 As Global.System.Nullable(Of Double),  _
                    ByVal BW2 As Global.System.Nullable(Of Double),  _
                    ByVal BW3 As Global.System.Nullable(Of Double),  _
                    ByVal IDC As Global.System.Nullable(Of Double),  _
                    ByVal FRST1 As Global.System.Nullable(Of Double),  _
                    ByVal FRST2 As Global.System.Nullable(Of Double),  _
                    ByVal WAVP As Global.System.Nullable(Of Double),  _
                    ByVal VPTH As Global.System.Nullable(Of Double),  _
                    ByVal VPD2 As Global.System.Nullable(Of Double),  _
                    ByVal RWPC1 As Global.System.Nullable(Of Double),  _
                    ByVal RWPC2 As Global.System.Nullable(Of Double),  _
                    ByVal GMHU As Global.System.Nullable(Of Double),  _
                    ByVal PPLP1 As Global.System.Nullable(Of Double),  _
                    ByVal PPLP2 As Global.System.Nullable(Of Double),  _
                    ByVal STX1 As Global.System.Nullable(Of Double),  _
                    ByVal STX2 As Global.System.Nullable(Of Double),  _
                    ByVal BLG1 As Global.System.Nullable(Of Double),  _
                    ByVal BLG2 As Global.System.Nullable(Of Double),  _
                    ByVal WUB As Global.System.Nullable(Of Double),  _
                    ByVal FTO As Global.System.Nullable(Of Double),  _
                    ByVal FLT As Global.System.Nullable(Of Double),  _
                    ByVal CROPNAME As String,  _
                    ByVal OPS_NAME As String,  _
                    ByVal Original_CNUM As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CPNM As String,  _
                    ByVal Original_WA As Global.System.Nullable(Of Double),  _
                    ByVal Original_HI As Global.System.Nullable(Of Double),  _
                    ByVal Original_TOP As Global.System.Nullable(Of Double),  _
                    ByVal Original_TBS As Global.System.Nullable(Of Double),  _
                    ByVal Original_DMLA As Global.System.Nullable(Of Double),  _
                    ByVal Original_DLAI As Global.System.Nullable(Of Double),  _
                    ByVal Original_DLAP1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_DLAP2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_RLAD As Global.System.Nullable(Of Double),  _
                    ByVal Original_RBMD As Global.System.Nullable(Of Double),  _
                    ByVal Original_ALT As Global.System.Nullable(Of Double),  _
                    ByVal Original_GSI As Global.System.Nullable(Of Double),  _
                    ByVal Original_CAF As Global.System.Nullable(Of Double),  _
                    ByVal Original_SDW As Global.System.Nullable(Of Double),  _
                    ByVal Original_HMX As Global.System.Nullable(Of Double),  _
                    ByVal Original_RDMX As Global.System.Nullable(Of Double),  _
                    ByVal Original_WAC2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_CNY As Global.System.Nullable(Of Double),  _
                    ByVal Original_CPY As Global.System.Nullable(Of Double),  _
                    ByVal Original_CKY As Global.System.Nullable(Of Double),  _
                    ByVal Original_WSYF As Global.System.Nullable(Of Double),  _
                    ByVal Original_PST As Global.System.Nullable(Of Double),  _
                    ByVal Original_COSD As Global.System.Nullable(Of Double),  _
                    ByVal Original_PRYG As Global.System.Nullable(Of Double),  _
                    ByVal Original_PRYF As Global.System.Nullable(Of Double),  _
                    ByVal Original_WCY As Global.System.Nullable(Of Double),  _
                    ByVal Original_BN1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BN2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BN3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BP1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BP2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BP3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BK1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BK2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BK3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BW1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BW2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BW3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_IDC As Global.System.Nullable(Of Double),  _
                    ByVal Original_FRST1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_FRST2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_WAVP As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPTH As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPD2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_RWPC1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_RWPC2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_GMHU As Global.System.Nullable(Of Double),  _
                    ByVal Original_PPLP1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_PPLP2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_STX1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_STX2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BLG1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BLG2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_WUB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FTO As Global.System.Nullable(Of Double),  _
                    ByVal Original_FLT As Global.System.Nullable(Of Double),  _
                    ByVal Original_CROPNAME As String,  _
                    ByVal Original_OPS_NAME As String) As Integer
            If (CNUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CNUM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CPNM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CPNM,String)
            End If
            If (WA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(WA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (HI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(HI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TOP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TOP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TBS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DMLA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DMLA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DLAI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DLAI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DLAP1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DLAP1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DLAP2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DLAP2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (RLAD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(RLAD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RBMD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RBMD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ALT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ALT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (GSI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(GSI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CAF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CAF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SDW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SDW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (HMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(HMX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RDMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RDMX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (WAC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(WAC2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CNY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CNY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CPY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CPY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CKY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CKY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (WSYF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(WSYF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PST.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (COSD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(COSD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PRYG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PRYG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PRYF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PRYF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WCY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(WCY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BN1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BN1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BN2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(BN2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BN3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BN3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BP1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BP1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (BP2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(BP2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BP3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(BP3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BK1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(BK1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BK2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(BK2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BK3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(BK3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BW1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(BW1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BW2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(BW2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (BW3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(BW3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (IDC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(IDC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FRST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(FRST1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FRST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(FRST2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (WAVP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(WAVP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (VPTH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(VPTH.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (VPD2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(VPD2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (RWPC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(RWPC1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RWPC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(RWPC2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (GMHU.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(GMHU.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PPLP1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PPLP1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PPLP2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PPLP2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (STX1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(STX1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (STX2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(STX2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (BLG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(BLG1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (BLG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(BLG2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (WUB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(WUB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (FTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(FTO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (FLT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(FLT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (CROPNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(CROPNAME,String)
            End If
            If (OPS_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(OPS_NAME,String)
            End If
            If (Original_CNUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_CNUM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_CPNM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_CPNM,String)
            End If
            If (Original_WA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_WA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_HI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_HI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_TOP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_TOP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_TBS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_TBS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_DMLA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_DMLA.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_DLAI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_DLAI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_DLAP1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_DLAP1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_DLAP2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_DLAP2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_RLAD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_RLAD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_RBMD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_RBMD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_ALT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ALT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_GSI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_GSI.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_CAF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_CAF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_SDW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_SDW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_HMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_HMX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_RDMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_RDMX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_WAC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_WAC2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_CNY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_CNY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_CPY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_CPY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_CKY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_CKY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_WSYF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_WSYF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_PST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_PST.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_COSD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_COSD.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_PRYG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_PRYG.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_PRYF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_PRYF.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_WCY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_WCY.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_BN1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_BN1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_BN2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_BN2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_BN3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_BN3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_BP1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_BP1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_BP2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_BP2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_BP3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_BP3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_BK1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_BK1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_BK2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_BK2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_BK3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_BK3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_BW1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_BW1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_BW2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_BW2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_BW3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_BW3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_IDC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_IDC.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_FRST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_FRST1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_FRST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_FRST2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_WAVP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_WAVP.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_VPTH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_VPTH.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_VPD2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_VPD2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_RWPC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_RWPC1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_RWPC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_RWPC2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_GMHU.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_GMHU.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_PPLP1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_PPLP1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_PPLP2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_PPLP2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_STX1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_STX1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_STX2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_STX2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_BLG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_BLG1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_BLG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_BLG2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_WUB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_WUB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_FTO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_FTO.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_FLT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_FLT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_CROPNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_CROPNAME,String)
            End If
            If (Original_OPS_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_OPS_NAME,String)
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
