Option Strict Off
Option Explicit On

Namespace dsApexDbTableAdapters
    
    Partial Public Class tblCROPCOMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal OPS_NAME As String) As Integer
            If (CNUM.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CNUM.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CPNM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CPNM,String)
            End If
            If (WA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(WA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (HI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(HI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TOP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TOP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TBS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TBS.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DMLA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DMLA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DLAI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DLAI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DLAP1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DLAP1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DLAP2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DLAP2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (RLAD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RLAD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RBMD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RBMD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ALT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ALT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (GSI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(GSI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CAF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CAF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SDW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SDW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (HMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(HMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (RDMX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RDMX.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (WAC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(WAC2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CNY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CNY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (CPY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CPY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (CKY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CKY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (WSYF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(WSYF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PST.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (COSD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(COSD.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (PRYG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(PRYG.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PRYF.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PRYF.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (WCY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(WCY.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BN1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BN1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BN2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(BN2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BN3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BN3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BP1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BP1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (BP2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BP2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BP3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BP3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BK1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BK1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BK2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BK2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BK3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BK3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BW1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BW1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BW2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BW2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (BW3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(BW3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (IDC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(IDC.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FRST1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(FRST1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FRST2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FRST2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (WAVP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(WAVP.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (VPTH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(VPTH.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (VPD2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(VPD2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (RWPC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(RWPC1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RWPC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(RWPC2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (GMHU.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(GMHU.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PPLP1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PPLP1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PPLP2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PPLP2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (STX1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(STX1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (STX2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(STX2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (BLG1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(BLG1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (BLG2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(BLG2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (WUB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(WUB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (FTO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(FTO.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (FLT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(FLT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (CROPNAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(CROPNAME,String)
            End If
            If (OPS_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(OPS_NAME,String)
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
