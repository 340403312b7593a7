Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXCONTDataTable
        Inherits Global.System.Data.TypedTableBase(Of APEXCONTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GWSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGWSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RFTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RFPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ANGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UXPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUXP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GZLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGZLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BXCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBXCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BYCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBYCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DTHYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTHY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCO0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCO0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCO0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCO0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CSLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPV0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPV0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPH0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPH0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DZDNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDZDN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DTGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YWIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYWI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RTNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIOX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IAZMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIAZM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IPATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IHRDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIHRD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWTBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWTB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IPRKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPRK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ICPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NTVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNTV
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As APEXCONTRow
            Get
                Return CType(Me.Rows(index),APEXCONTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAPEXCONTRow(ByVal row As APEXCONTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAPEXCONTRow(ByVal CONT_ID As Integer, ByVal CONT_NM As String, ByVal NBYR As Integer, ByVal IYR As Integer, ByVal IMO As Integer, ByVal IDA As Integer, ByVal IPD As Integer, ByVal NGN As Integer, ByVal IGN As Integer, ByVal IGSD As Integer, ByVal LPYR As Integer, ByVal IET As Integer, ByVal ISCN As Integer, ByVal ITYP As Integer, ByVal ISTA As Integer, ByVal IHUS As Integer, ByVal NVCN As Integer, ByVal INFL As Integer, ByVal MASP As Integer, ByVal IERT As Integer, ByVal LBP As Integer, ByVal NUPC As Integer, ByVal MNUL As Integer, ByVal LPD As Integer, ByVal MSCP As Integer, ByVal ISLF As Integer, ByVal NAQ As Integer, ByVal IHY As Integer, ByVal ICO2 As Integer, ByVal ISW As Integer, ByVal IGMX As Integer, ByVal IDIR As Integer, ByVal ISAP As Integer, ByVal RCN0 As Double, ByVal CO20 As Double, ByVal CQN As Double, ByVal PSTX As Double, ByVal BTA As Double, ByVal EXPK As Double, ByVal QG As Double, ByVal QCF As Double, ByVal CHSO As Double, ByVal BWD As Double, ByVal FCW As Double, ByVal FPSC As Double, ByVal GWSO As Double, ByVal RFTO As Double, ByVal RFPO As Double, ByVal SATO As Double, ByVal FL As Double, ByVal FW As Double, ByVal ANG As Double, ByVal UXP As Double, ByVal DIAM As Double, ByVal ACW As Double, ByVal GZLO As Double, ByVal BXCT As Double, ByVal BYCT As Double, ByVal DTHY As Double, ByVal QTH As Double, ByVal STND As Double, ByVal PCO0 As Double, ByVal RCO0 As Double, ByVal CSLT As Double, ByVal CPV0 As Double, ByVal CPH0 As Double, ByVal DZDN As Double, ByVal DTG As Double, ByVal YWI As Double, ByVal RTNO As Double, ByVal DRV As Double, ByVal IMW As Integer, ByVal IOX As Double, ByVal IDNT As Double, ByVal IAZM As Double, ByVal IPAT As Double, ByVal IHRD As Integer, ByVal IWTB As Integer, ByVal IPRK As Integer, ByVal ICP As Integer, ByVal NTV As Integer) As APEXCONTRow
            Dim rowAPEXCONTRow As APEXCONTRow = CType(Me.NewRow,APEXCONTRow)
            Dim columnValuesArray() As Object = New Object() {CONT_ID, CONT_NM, NBYR, IYR, IMO, IDA, IPD, NGN, IGN, IGSD, LPYR, IET, ISCN, ITYP, ISTA, IHUS, NVCN, INFL, MASP, IERT, LBP, NUPC, MNUL, LPD, MSCP, ISLF, NAQ, IHY, ICO2, ISW, IGMX, IDIR, ISAP, RCN0, CO20, CQN, PSTX, BTA, EXPK, QG, QCF, CHSO, BWD, FCW, FPSC, GWSO, RFTO, RFPO, SATO, FL, FW, ANG, UXP, DIAM, ACW, GZLO, BXCT, BYCT, DTHY, QTH, STND, PCO0, RCO0, CSLT, CPV0, CPH0, DZDN, DTG, YWI, RTNO, DRV, IMW, IOX, IDNT, IAZM, IPAT, IHRD, IWTB, IPRK, ICP, NTV}
            rowAPEXCONTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPEXCONTRow)
            Return rowAPEXCONTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCONT_ID(ByVal CONT_ID As Integer) As APEXCONTRow
            Return CType(Me.Rows.Find(New Object() {CONT_ID}),APEXCONTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APEXCONTDataTable = CType(MyBase.Clone,APEXCONTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APEXCONTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCONT_ID = MyBase.Columns("CONT_ID")
            Me.columnCONT_NM = MyBase.Columns("CONT_NM")
            Me.columnNBYR = MyBase.Columns("NBYR")
            Me.columnIYR = MyBase.Columns("IYR")
            Me.columnIMO = MyBase.Columns("IMO")
            Me.columnIDA = MyBase.Columns("IDA")
            Me.columnIPD = MyBase.Columns("IPD")
            Me.columnNGN = MyBase.Columns("NGN")
            Me.columnIGN = MyBase.Columns("IGN")
            Me.columnIGSD = MyBase.Columns("IGSD")
            Me.columnLPYR = MyBase.Columns("LPYR")
            Me.columnIET = MyBase.Columns("IET")
            Me.columnISCN = MyBase.Columns("ISCN")
            Me.columnITYP = MyBase.Columns("ITYP")
            Me.columnISTA = MyBase.Columns("ISTA")
            Me.columnIHUS = MyBase.Columns("IHUS")
            Me.columnNVCN = MyBase.Columns("NVCN")
            Me.columnINFL = MyBase.Columns("INFL")
            Me.columnMASP = MyBase.Columns("MASP")
            Me.columnIERT = MyBase.Columns("IERT")
            Me.columnLBP = MyBase.Columns("LBP")
            Me.columnNUPC = MyBase.Columns("NUPC")
            Me.columnMNUL = MyBase.Columns("MNUL")
            Me.columnLPD = MyBase.Columns("LPD")
            Me.columnMSCP = MyBase.Columns("MSCP")
            Me.columnISLF = MyBase.Columns("ISLF")
            Me.columnNAQ = MyBase.Columns("NAQ")
            Me.columnIHY = MyBase.Columns("IHY")
            Me.columnICO2 = MyBase.Columns("ICO2")
            Me.columnISW = MyBase.Columns("ISW")
            Me.columnIGMX = MyBase.Columns("IGMX")
            Me.columnIDIR = MyBase.Columns("IDIR")
            Me.columnISAP = MyBase.Columns("ISAP")
            Me.columnRCN0 = MyBase.Columns("RCN0")
            Me.columnCO20 = MyBase.Columns("CO20")
            Me.columnCQN = MyBase.Columns("CQN")
            Me.columnPSTX = MyBase.Columns("PSTX")
            Me.columnBTA = MyBase.Columns("BTA")
            Me.columnEXPK = MyBase.Columns("EXPK")
            Me.columnQG = MyBase.Columns("QG")
            Me.columnQCF = MyBase.Columns("QCF")
            Me.columnCHSO = MyBase.Columns("CHSO")
            Me.columnBWD = MyBase.Columns("BWD")
            Me.columnFCW = MyBase.Columns("FCW")
            Me.columnFPSC = MyBase.Columns("FPSC")
            Me.columnGWSO = MyBase.Columns("GWSO")
            Me.columnRFTO = MyBase.Columns("RFTO")
            Me.columnRFPO = MyBase.Columns("RFPO")
            Me.columnSATO = MyBase.Columns("SATO")
            Me.columnFL = MyBase.Columns("FL")
            Me.columnFW = MyBase.Columns("FW")
            Me.columnANG = MyBase.Columns("ANG")
            Me.columnUXP = MyBase.Columns("UXP")
            Me.columnDIAM = MyBase.Columns("DIAM")
            Me.columnACW = MyBase.Columns("ACW")
            Me.columnGZLO = MyBase.Columns("GZLO")
            Me.columnBXCT = MyBase.Columns("BXCT")
            Me.columnBYCT = MyBase.Columns("BYCT")
            Me.columnDTHY = MyBase.Columns("DTHY")
            Me.columnQTH = MyBase.Columns("QTH")
            Me.columnSTND = MyBase.Columns("STND")
            Me.columnPCO0 = MyBase.Columns("PCO0")
            Me.columnRCO0 = MyBase.Columns("RCO0")
            Me.columnCSLT = MyBase.Columns("CSLT")
            Me.columnCPV0 = MyBase.Columns("CPV0")
            Me.columnCPH0 = MyBase.Columns("CPH0")
            Me.columnDZDN = MyBase.Columns("DZDN")
            Me.columnDTG = MyBase.Columns("DTG")
            Me.columnYWI = MyBase.Columns("YWI")
            Me.columnRTNO = MyBase.Columns("RTNO")
            Me.columnDRV = MyBase.Columns("DRV")
            Me.columnIMW = MyBase.Columns("IMW")
            Me.columnIOX = MyBase.Columns("IOX")
            Me.columnIDNT = MyBase.Columns("IDNT")
            Me.columnIAZM = MyBase.Columns("IAZM")
            Me.columnIPAT = MyBase.Columns("IPAT")
            Me.columnIHRD = MyBase.Columns("IHRD")
            Me.columnIWTB = MyBase.Columns("IWTB")
            Me.columnIPRK = MyBase.Columns("IPRK")
            Me.columnICP = MyBase.Columns("ICP")
            Me.columnNTV = MyBase.Columns("NTV")
        End Sub
        
    End Class
    
End Class
