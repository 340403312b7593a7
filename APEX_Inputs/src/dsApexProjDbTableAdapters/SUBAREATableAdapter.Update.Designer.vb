Namespace dsApexProjDbTableAdapters
    
    Partial Public Class SUBAREATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal SUBFILE As String,  _
                    ByVal SNUM As Global.System.Nullable(Of Integer),  _
                    ByVal SORDER As Global.System.Nullable(Of Integer),  _
                    ByVal TITLE As String,  _
                    ByVal INPS As Global.System.Nullable(Of Integer),  _
                    ByVal IOPS As Global.System.Nullable(Of Integer),  _
                    ByVal IOW As Global.System.Nullable(Of Integer),  _
                    ByVal II As Global.System.Nullable(Of Integer),  _
                    ByVal IAPL As Global.System.Nullable(Of Integer),  _
                    ByVal IFLS As Global.System.Nullable(Of Integer),  _
                    ByVal NVCN As Global.System.Nullable(Of Integer),  _
                    ByVal IWTH As Global.System.Nullable(Of Integer),  _
                    ByVal IPTS As Global.System.Nullable(Of Integer),  _
                    ByVal ISAO As Global.System.Nullable(Of Integer),  _
                    ByVal LUNS As Global.System.Nullable(Of Integer),  _
                    ByVal IMW As Global.System.Nullable(Of Integer),  _
                    ByVal SNO As Global.System.Nullable(Of Decimal),  _
                    ByVal STDO As Global.System.Nullable(Of Decimal),  _
                    ByVal YCT As Global.System.Nullable(Of Decimal),  _
                    ByVal XCT As Global.System.Nullable(Of Decimal),  _
                    ByVal WSA As Global.System.Nullable(Of Decimal),  _
                    ByVal CHL As Global.System.Nullable(Of Decimal),  _
                    ByVal CHD As Global.System.Nullable(Of Decimal),  _
                    ByVal CHS As Global.System.Nullable(Of Decimal),  _
                    ByVal CHN As Global.System.Nullable(Of Decimal),  _
                    ByVal SLP As Global.System.Nullable(Of Decimal),  _
                    ByVal SPLG As Global.System.Nullable(Of Decimal),  _
                    ByVal UPN As Global.System.Nullable(Of Decimal),  _
                    ByVal FFPQ As Global.System.Nullable(Of Decimal),  _
                    ByVal URBF As Global.System.Nullable(Of Decimal),  _
                    ByVal RCHL As Global.System.Nullable(Of Decimal),  _
                    ByVal RCHD As Global.System.Nullable(Of Decimal),  _
                    ByVal RCBW As Global.System.Nullable(Of Decimal),  _
                    ByVal RCTW As Global.System.Nullable(Of Decimal),  _
                    ByVal RCHS As Global.System.Nullable(Of Decimal),  _
                    ByVal RCHN As Global.System.Nullable(Of Decimal),  _
                    ByVal RCHC As Global.System.Nullable(Of Decimal),  _
                    ByVal RCHK As Global.System.Nullable(Of Decimal),  _
                    ByVal RFPW As Global.System.Nullable(Of Decimal),  _
                    ByVal RFPL As Global.System.Nullable(Of Decimal),  _
                    ByVal RSEE As Global.System.Nullable(Of Decimal),  _
                    ByVal RSAE As Global.System.Nullable(Of Decimal),  _
                    ByVal RSVE As Global.System.Nullable(Of Decimal),  _
                    ByVal RSEP As Global.System.Nullable(Of Decimal),  _
                    ByVal RSAP As Global.System.Nullable(Of Decimal),  _
                    ByVal RSVP As Global.System.Nullable(Of Decimal),  _
                    ByVal RSV As Global.System.Nullable(Of Decimal),  _
                    ByVal RSRR As Global.System.Nullable(Of Decimal),  _
                    ByVal RSYS As Global.System.Nullable(Of Decimal),  _
                    ByVal RSYN As Global.System.Nullable(Of Decimal),  _
                    ByVal RSHC As Global.System.Nullable(Of Decimal),  _
                    ByVal RSDP As Global.System.Nullable(Of Decimal),  _
                    ByVal RSBD As Global.System.Nullable(Of Decimal),  _
                    ByVal PCOF As Global.System.Nullable(Of Decimal),  _
                    ByVal BCOF As Global.System.Nullable(Of Decimal),  _
                    ByVal BFFL As Global.System.Nullable(Of Decimal),  _
                    ByVal NIRR As Global.System.Nullable(Of Integer),  _
                    ByVal IRR As Global.System.Nullable(Of Integer),  _
                    ByVal IRI As Global.System.Nullable(Of Integer),  _
                    ByVal IFA As Global.System.Nullable(Of Integer),  _
                    ByVal LM As Global.System.Nullable(Of Integer),  _
                    ByVal IFD As Global.System.Nullable(Of Integer),  _
                    ByVal IDR As Global.System.Nullable(Of Integer),  _
                    ByVal IDF1 As Global.System.Nullable(Of Integer),  _
                    ByVal IDF2 As Global.System.Nullable(Of Integer),  _
                    ByVal IDF3 As Global.System.Nullable(Of Integer),  _
                    ByVal IDF4 As Global.System.Nullable(Of Integer),  _
                    ByVal IDF5 As Global.System.Nullable(Of Integer),  _
                    ByVal IDF6 As Global.System.Nullable(Of Integer),  _
                    ByVal BIR As Global.System.Nullable(Of Decimal),  _
                    ByVal EFI As Global.System.Nullable(Of Decimal),  _
                    ByVal VIMX As Global.System.Nullable(Of Decimal),  _
                    ByVal ARMN As Global.System.Nullable(Of Decimal),  _
                    ByVal ARMX As Global.System.Nullable(Of Decimal),  _
                    ByVal BFT As Global.System.Nullable(Of Decimal),  _
                    ByVal FNP4 As Global.System.Nullable(Of Decimal),  _
                    ByVal FMX As Global.System.Nullable(Of Decimal),  _
                    ByVal DRT As Global.System.Nullable(Of Decimal),  _
                    ByVal FDSF As Global.System.Nullable(Of Decimal),  _
                    ByVal PEC As Global.System.Nullable(Of Decimal),  _
                    ByVal DALG As Global.System.Nullable(Of Decimal),  _
                    ByVal VLGN As Global.System.Nullable(Of Decimal),  _
                    ByVal COWW As Global.System.Nullable(Of Decimal),  _
                    ByVal DDLG As Global.System.Nullable(Of Decimal),  _
                    ByVal SOLQ As Global.System.Nullable(Of Decimal),  _
                    ByVal SFLG As Global.System.Nullable(Of Decimal),  _
                    ByVal FNP2 As Global.System.Nullable(Of Decimal),  _
                    ByVal FNP5 As Global.System.Nullable(Of Decimal),  _
                    ByVal NY_1 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_2 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_3 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_4 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_5 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_6 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_7 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_8 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_9 As Global.System.Nullable(Of Integer),  _
                    ByVal NY_10 As Global.System.Nullable(Of Integer),  _
                    ByVal XTP_1 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_2 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_3 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_4 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_5 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_6 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_7 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_8 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_9 As Global.System.Nullable(Of Decimal),  _
                    ByVal XTP_10 As Global.System.Nullable(Of Decimal),  _
                    ByVal LANDUSE As String,  _
                    ByVal SAT1 As Global.System.Nullable(Of Double),  _
                    ByVal FPS1 As Global.System.Nullable(Of Double),  _
                    ByVal SAEL As Global.System.Nullable(Of Double),  _
                    ByVal WTMN As Global.System.Nullable(Of Double),  _
                    ByVal WTMX As Global.System.Nullable(Of Double),  _
                    ByVal WTBL As Global.System.Nullable(Of Double),  _
                    ByVal GWST As Global.System.Nullable(Of Double),  _
                    ByVal GWMX As Global.System.Nullable(Of Double),  _
                    ByVal RFTT As Global.System.Nullable(Of Double),  _
                    ByVal RFPK As Global.System.Nullable(Of Double),  _
                    ByVal IRRS As Global.System.Nullable(Of Double),  _
                    ByVal IRRW As Global.System.Nullable(Of Double),  _
                    ByVal AZM As Global.System.Nullable(Of Double),  _
                    ByVal FL As Global.System.Nullable(Of Double),  _
                    ByVal FW As Global.System.Nullable(Of Double),  _
                    ByVal ANGL As Global.System.Nullable(Of Double),  _
                    ByVal Original_SNUM As Global.System.Nullable(Of Integer)) As Integer
            If (SUBFILE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SUBFILE,String)
            End If
            If (SNUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SNUM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SORDER.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SORDER.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TITLE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TITLE,String)
            End If
            If (INPS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(INPS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (IOPS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IOPS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (IOW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IOW.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (II.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(II.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (IAPL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IAPL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (IFLS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IFLS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (NVCN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(NVCN.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IWTH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IWTH.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (IPTS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IPTS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ISAO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ISAO.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (LUNS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LUNS.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IMW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IMW.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SNO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SNO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (STDO.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(STDO.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (YCT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(YCT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (XCT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(XCT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (WSA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(WSA.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CHL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CHL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (CHD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CHD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (CHS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CHS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CHN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CHN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SLP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SLP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SPLG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SPLG.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (UPN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(UPN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (FFPQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(FFPQ.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (URBF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(URBF.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RCHL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(RCHL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (RCHD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(RCHD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (RCBW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(RCBW.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (RCTW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(RCTW.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (RCHS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(RCHS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (RCHN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(RCHN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (RCHC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(RCHC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (RCHK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(RCHK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (RFPW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(RFPW.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (RFPL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(RFPL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (RSEE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(RSEE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (RSAE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(RSAE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (RSVE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(RSVE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (RSEP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(RSEP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (RSAP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(RSAP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (RSVP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(RSVP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (RSV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(RSV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RSRR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(RSRR.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (RSYS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(RSYS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (RSYN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(RSYN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RSHC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RSHC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (RSDP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(RSDP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RSBD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(RSBD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PCOF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PCOF.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (BCOF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(BCOF.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (BFFL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(BFFL.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (NIRR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(NIRR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (IRR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(IRR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (IRI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(IRI.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (IFA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(IFA.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (LM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(LM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (IFD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(IFD.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (IDR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(IDR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (IDF1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(IDF1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (IDF2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(IDF2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (IDF3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(IDF3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IDF4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(IDF4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (IDF5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(IDF5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (IDF6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(IDF6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (BIR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(BIR.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (EFI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(EFI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (VIMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(VIMX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (ARMN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(ARMN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ARMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(ARMX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (BFT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(BFT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (FNP4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(FNP4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (FMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(FMX.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (DRT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(DRT.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (FDSF.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(FDSF.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (PEC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(PEC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (DALG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(DALG.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (VLGN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(VLGN.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (COWW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(COWW.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DDLG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(DDLG.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (SOLQ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(SOLQ.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (SFLG.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(SFLG.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (FNP2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(FNP2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (FNP5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(FNP5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (NY_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(NY_1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (NY_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(NY_2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (NY_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(NY_3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (NY_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(NY_4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (NY_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(NY_5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (NY_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(NY_6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (NY_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(NY_7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (NY_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(NY_8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (NY_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(NY_9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (NY_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(NY_10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (XTP_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(XTP_1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (XTP_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(XTP_2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (XTP_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(XTP_3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (XTP_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(XTP_4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (XTP_5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(XTP_5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (XTP_6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(XTP_6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (XTP_7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(XTP_7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (XTP_8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(XTP_8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (XTP_9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(XTP_9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (XTP_10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(XTP_10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (LANDUSE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(LANDUSE,String)
            End If
            If (SAT1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(SAT1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (FPS1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(FPS1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (SAEL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(SAEL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (WTMN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(WTMN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (WTMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(WTMX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (WTBL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(WTBL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (GWST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(GWST.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (GWMX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(GWMX.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (RFTT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(RFTT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (RFPK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(RFPK.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (IRRS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(IRRS.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (IRRW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(IRRW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (AZM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(AZM.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (FL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(FL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (FW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(FW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (ANGL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(ANGL.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_SNUM.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_SNUM.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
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
