Namespace dsApexProjDbTableAdapters
    
    Partial Public Class SUBAREATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SUBFILE As String, ByVal SNUM As Global.System.Nullable(Of Integer), ByVal SORDER As Global.System.Nullable(Of Integer), ByVal TITLE As String, ByVal INPS As Global.System.Nullable(Of Integer), ByVal IOPS As Global.System.Nullable(Of Integer), ByVal IOW As Global.System.Nullable(Of Integer), ByVal II As Global.System.Nullable(Of Integer), ByVal IAPL As Global.System.Nullable(Of Integer), ByVal IFLS As Global.System.Nullable(Of Integer), ByVal NVCN As Global.System.Nullable(Of Integer), ByVal IWTH As Global.System.Nullable(Of Integer), ByVal IPTS As Global.System.Nullable(Of Integer), ByVal ISAO As Global.System.Nullable(Of Integer), ByVal LUNS As Global.System.Nullable(Of Integer), ByVal IMW As Global.System.Nullable(Of Integer), ByVal SNO As Global.System.Nullable(Of Double), ByVal STDO As Global.System.Nullable(Of Double), ByVal YCT As Global.System.Nullable(Of Double), ByVal XCT As Global.System.Nullable(Of Double), ByVal WSA As Global.System.Nullable(Of Double), ByVal CHL As Global.System.Nullable(Of Double), ByVal CHD As Global.System.Nullable(Of Double), ByVal CHS As Global.System.Nullable(Of Double), ByVal CHN As Global.System.Nullable(Of Double), ByVal SLP As Global.System.Nullable(Of Double), ByVal SPLG As Global.System.Nullable(Of Double), ByVal UPN As Global.System.Nullable(Of Double), ByVal FFPQ As Global.System.Nullable(Of Double), ByVal URBF As Global.System.Nullable(Of Double), ByVal RCHL As Global.System.Nullable(Of Double), ByVal RCHD As Global.System.Nullable(Of Double), ByVal RCBW As Global.System.Nullable(Of Double), ByVal RCTW As Global.System.Nullable(Of Double), ByVal RCHS As Global.System.Nullable(Of Double), ByVal RCHN As Global.System.Nullable(Of Double), ByVal RCHC As Global.System.Nullable(Of Double), ByVal RCHK As Global.System.Nullable(Of Double), ByVal RFPW As Global.System.Nullable(Of Double), ByVal RFPL As Global.System.Nullable(Of Double), ByVal RSEE As Global.System.Nullable(Of Double), ByVal RSAE As Global.System.Nullable(Of Double), ByVal RSVE As Global.System.Nullable(Of Double), ByVal RSEP As Global.System.Nullable(Of Double), ByVal RSAP As Global.System.Nullable(Of Double), ByVal RSVP As Global.System.Nullable(Of Double), ByVal RSV As Global.System.Nullable(Of Double), ByVal RSRR As Global.System.Nullable(Of Double), ByVal RSYS As Global.System.Nullable(Of Double), ByVal RSYN As Global.System.Nullable(Of Double), ByVal RSHC As Global.System.Nullable(Of Double), ByVal RSDP As Global.System.Nullable(Of Double), ByVal RSBD As Global.System.Nullable(Of Double), ByVal PCOF As Global.System.Nullable(Of Double), ByVal BCOF As Global.System.Nullable(Of Double), ByVal BFFL As Global.System.Nullable(Of Double), ByVal NIRR As Global.System.Nullable(Of Integer), ByVal IRR As Global.System.Nullable(Of Integer), ByVal IRI As Global.System.Nullable(Of Integer), ByVal IFA As Global.System.Nullable(Of Integer), ByVal LM As Global.System.Nullable(Of Integer), ByVal IFD As Global.System.Nullable(Of Integer), ByVal IDR As Global.System.Nullable(Of Integer), ByVal IDF1 As Global.System.Nullable(Of Integer), ByVal IDF2 As Global.System.Nullable(Of Integer), ByVal IDF3 As Global.System.Nullable(Of Integer), ByVal IDF4 As Global.System.Nullable(Of Integer), ByVal IDF5 As Global.System.Nullable(Of Integer), ByVal IDF6 As Global.System.Nullable(Of Integer), ByVal BIR As Global.System.Nullable(Of Double), ByVal EFI As Global.System.Nullable(Of Double), ByVal VIMX As Global.System.Nullable(Of Double), ByVal ARMN As Global.System.Nullable(Of Double), ByVal ARMX As Global.System.Nullable(Of Double), ByVal BFT As Global.System.Nullable(Of Double), ByVal FNP4 As Global.System.Nullable(Of Double), ByVal FMX As Global.System.Nullable(Of Double), ByVal DRT As Global.System.Nullable(Of Double), ByVal FDSF As Global.System.Nullable(Of Double), ByVal PEC As Global.System.Nullable(Of Double), ByVal DALG As Global.System.Nullable(Of Double), ByVal VLGN As Global.System.Nullable(Of Double), ByVal COWW As Global.System.Nullable(Of Double), ByVal DDLG As Global.System.Nullable(Of Double), ByVal SOLQ As Global.System.Nullable(Of Double), ByVal SFLG As Global.System.Nullable(Of Double), ByVal FNP2 As Global.System.Nullable(Of Double), ByVal FNP5 As Global.System.Nullable(Of Double), ByVal NY_1 As Global.System.Nullable(Of Integer), ByVal NY_2 As Global.System.Nullable(Of Integer), ByVal NY_3 As Global.System.Nullable(Of Integer), ByVal NY_4 As Global.System.Nullable(Of Integer), ByVal NY_5 As Global.System.Nullable(Of Integer), ByVal NY_6 As Global.System.Nullable(Of Integer), ByVal NY_7 As Global.System.Nullable(Of Integer), ByVal NY_8 As Global.System.Nullable(Of Integer), ByVal NY_9 As Global.System.Nullable(Of Integer), ByVal NY_10 As Global.System.Nullable(Of Integer), ByVal XTP_1 As Global.System.Nullable(Of Double), ByVal XTP_2 As Global.System.Nullable(Of Double), ByVal XTP_3 As Global.System.Nullable(Of Double), ByVal XTP_4 As Global.System.Nullable(Of Double), ByVal XTP_5 As Global.System.Nullable(Of Double), ByVal XTP_6 As Global.System.Nullable(Of Double), ByVal XTP_7 As Global.System.Nullable(Of Double), ByVal XTP_8 As Global.System.Nullable(Of Double), ByVal XTP_9 As Global.System.Nullable(Of Double), ByVal XTP_10 As Global.System.Nullable(Of Double), ByVal LANDUSE As String, ByVal SAT1 As Global.System.Nullable(Of Double), ByVal FPS1 As Global.System.Nullable(Of Double), ByVal SAEL As Global.System.Nullable(Of Double), ByVal WTMN As Global.System.Nullable(Of Double), ByVal WTMX As Global.System.Nullable(Of Double), ByVal WTBL As Global.System.Nullable(Of Double), ByVal GWST As Global.System.Nullable(Of Double), ByVal GWMX As Global.System.Nullable(Of Double), ByVal RFTT As Global.System.Nullable(Of Double), ByVal RFPK As Global.System.Nullable(Of Double), ByVal IRRS As Global.System.Nullable(Of Double), ByVal IRRW As Global.System.Nullable(Of Double), ByVal AZM As Global.System.Nullable(Of Double), ByVal FL As Global.System.Nullable(Of Double), ByVal FW As Global.System.Nullable(Of Double), ByVal ANGL As Global.System.Nullable(Of Double)) As Integer
            If (SUBFILE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SUBFILE,String)
            End If
            If (SNUM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SNUM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SORDER.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SORDER.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TITLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TITLE,String)
            End If
            If (INPS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(INPS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IOPS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IOPS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IOW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IOW.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (II.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(II.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IAPL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IAPL.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IFLS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IFLS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (NVCN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(NVCN.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IWTH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IWTH.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IPTS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(IPTS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ISAO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ISAO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (LUNS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LUNS.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IMW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IMW.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SNO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SNO.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (STDO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(STDO.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (YCT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(YCT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (XCT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(XCT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (WSA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(WSA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CHL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CHL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CHD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CHD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CHS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CHS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CHN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CHN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SLP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SLP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SPLG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SPLG.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (UPN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(UPN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (FFPQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(FFPQ.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (URBF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(URBF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RCHL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(RCHL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (RCHD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(RCHD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (RCBW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RCBW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RCTW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RCTW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (RCHS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(RCHS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (RCHN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(RCHN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (RCHC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(RCHC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (RCHK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(RCHK.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (RFPW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(RFPW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (RFPL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(RFPL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (RSEE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(RSEE.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (RSAE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(RSAE.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (RSVE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(RSVE.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (RSEP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(RSEP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (RSAP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(RSAP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (RSVP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(RSVP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (RSV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(RSV.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RSRR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(RSRR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (RSYS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(RSYS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (RSYN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(RSYN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RSHC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(RSHC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (RSDP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(RSDP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RSBD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(RSBD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PCOF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PCOF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (BCOF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(BCOF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (BFFL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(BFFL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (NIRR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(NIRR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (IRR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(IRR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (IRI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(IRI.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (IFA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(IFA.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (LM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(LM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (IFD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(IFD.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (IDR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(IDR.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (IDF1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(IDF1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (IDF2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(IDF2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (IDF3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(IDF3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IDF4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(IDF4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (IDF5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(IDF5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (IDF6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(IDF6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (BIR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(BIR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (EFI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(EFI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (VIMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(VIMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ARMN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(ARMN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ARMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ARMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (BFT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(BFT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (FNP4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(FNP4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (FMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(FMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (DRT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(DRT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (FDSF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(FDSF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (PEC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(PEC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DALG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(DALG.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (VLGN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(VLGN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (COWW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(COWW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DDLG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(DDLG.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (SOLQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(SOLQ.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (SFLG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(SFLG.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (FNP2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(FNP2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (FNP5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(FNP5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (NY_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(NY_1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (NY_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(NY_2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (NY_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(NY_3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (NY_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(NY_4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (NY_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(NY_5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (NY_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(NY_6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (NY_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(NY_7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (NY_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(NY_8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (NY_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(NY_9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (NY_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(NY_10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (XTP_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(XTP_1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (XTP_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(XTP_2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (XTP_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(XTP_3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (XTP_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(XTP_4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (XTP_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(XTP_5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (XTP_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(XTP_6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (XTP_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(XTP_7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (XTP_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(XTP_8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (XTP_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(XTP_9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (XTP_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(XTP_10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (LANDUSE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(LANDUSE,String)
            End If
            If (SAT1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(SAT1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (FPS1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(FPS1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (SAEL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(SAEL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (WTMN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(WTMN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (WTMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(WTMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (WTBL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(WTBL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (GWST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(GWST.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (GWMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(GWMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (RFTT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(RFTT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (RFPK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(RFPK.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (IRRS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(IRRS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (IRRW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(IRRW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (AZM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(AZM.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (FL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(FL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (FW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(FW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (ANGL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(ANGL.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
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
