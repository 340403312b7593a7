Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SUBAREADataTable
        Inherits Global.System.Data.TypedTableBase(Of SUBAREARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GWMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGWMX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RFTTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFTT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RFPKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFPK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IRRWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIRRW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IRRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIRRS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDF6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AZMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAZM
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
        Public ReadOnly Property ANGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANGL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SUBAREARow
            Get
                Return CType(Me.Rows(index),SUBAREARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSUBAREARow(ByVal row As SUBAREARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSUBAREARow( _
                    ByVal SUBFILE As String,  _
                    ByVal SNUM As Integer,  _
                    ByVal SORDER As Integer,  _
                    ByVal TITLE As String,  _
                    ByVal INPS As Integer,  _
                    ByVal IOPS As Integer,  _
                    ByVal IOW As Integer,  _
                    ByVal II As Integer,  _
                    ByVal IAPL As Integer,  _
                    ByVal IFLS As Integer,  _
                    ByVal NVCN As Integer,  _
                    ByVal IWTH As Integer,  _
                    ByVal IPTS As Integer,  _
                    ByVal ISAO As Integer,  _
                    ByVal LUNS As Integer,  _
                    ByVal IMW As Integer,  _
                    ByVal SNO As Double,  _
                    ByVal STDO As Double,  _
                    ByVal YCT As Double,  _
                    ByVal XCT As Double,  _
                    ByVal WSA As Double,  _
                    ByVal CHL As Double,  _
                    ByVal CHD As Double,  _
                    ByVal CHS As Double,  _
                    ByVal CHN As Double,  _
                    ByVal SLP As Double,  _
                    ByVal SPLG As Double,  _
                    ByVal UPN As Double,  _
                    ByVal FFPQ As Double,  _
                    ByVal URBF As Double,  _
                    ByVal RCHL As Double,  _
                    ByVal RCHD As Double,  _
                    ByVal RCBW As Double,  _
                    ByVal RCTW As Double,  _
                    ByVal RCHS As Double,  _
                    ByVal RCHN As Double,  _
                    ByVal RCHC As Double,  _
                    ByVal RCHK As Double,  _
                    ByVal RFPW As Double,  _
                    ByVal RFPL As Double,  _
                    ByVal RSEE As Double,  _
                    ByVal RSAE As Double,  _
                    ByVal RSVE As Double,  _
                    ByVal RSEP As Double,  _
                    ByVal RSAP As Double,  _
                    ByVal RSVP As Double,  _
                    ByVal RSV As Double,  _
                    ByVal RSRR As Double,  _
                    ByVal RSYS As Double,  _
                    ByVal RSYN As Double,  _
                    ByVal RSHC As Double,  _
                    ByVal RSDP As Double,  _
                    ByVal RSBD As Double,  _
                    ByVal PCOF As Double,  _
                    ByVal BCOF As Double,  _
                    ByVal BFFL As Double,  _
                    ByVal NIRR As Integer,  _
                    ByVal IRR As Integer,  _
                    ByVal IRI As Integer,  _
                    ByVal IFA As Integer,  _
                    ByVal LM As Integer,  _
                    ByVal IFD As Integer,  _
                    ByVal IDR As Integer,  _
                    ByVal IDF1 As Integer,  _
                    ByVal IDF2 As Integer,  _
                    ByVal IDF3 As Integer,  _
                    ByVal IDF4 As Integer,  _
                    ByVal IDF5 As Integer,  _
                    ByVal BIR As Double,  _
                    ByVal EFI As Double,  _
                    ByVal VIMX As Double,  _
                    ByVal ARMN As Double,  _
                    ByVal ARMX As Double,  _
                    ByVal BFT As Double,  _
                    ByVal FNP4 As Double,  _
                    ByVal FMX As Double,  _
                    ByVal DRT As Double,  _
                    ByVal FDSF As Double,  _
                    ByVal PEC As Double,  _
                    ByVal DALG As Double,  _
                    ByVal VLGN As Double,  _
                    ByVal COWW As Double,  _
                    ByVal DDLG As Double,  _
                    ByVal SOLQ As Double,  _
                    ByVal SFLG As Double,  _
                    ByVal FNP2 As Double,  _
                    ByVal FNP5 As Double,  _
                    ByVal NY_1 As Integer,  _
                    ByVal NY_2 As Integer,  _
                    ByVal NY_3 As Integer,  _
                    ByVal NY_4 As Integer,  _
                    ByVal NY_5 As Integer,  _
                    ByVal NY_6 As Integer,  _
                    ByVal NY_7 As Integer,  _
                    ByVal NY_8 As Integer,  _
                    ByVal NY_9 As Integer,  _
                    ByVal NY_10 As Integer,  _
                    ByVal XTP_1 As Double,  _
                    ByVal XTP_2 As Double,  _
                    ByVal XTP_3 As Double,  _
                    ByVal XTP_4 As Double,  _
                    ByVal XTP_5 As Double,  _
                    ByVal XTP_6 As Double,  _
                    ByVal XTP_7 As Double,  _
                    ByVal XTP_8 As Double,  _
                    ByVal XTP_9 As Double,  _
                    ByVal XTP_10 As Double,  _
                    ByVal LANDUSE As String,  _
                    ByVal SAT1 As Double,  _
                    ByVal FPS1 As Double,  _
                    ByVal SAEL As Double,  _
                    ByVal WTMN As Double,  _
                    ByVal WTMX As Double,  _
                    ByVal WTBL As Double,  _
                    ByVal GWST As Double,  _
                    ByVal GWMX As Double,  _
                    ByVal RFTT As Double,  _
                    ByVal RFPK As Double,  _
                    ByVal IRRW As Double,  _
                    ByVal IRRS As Double,  _
                    ByVal IDF6 As Integer,  _
                    ByVal AZM As Double,  _
                    ByVal FL As Double,  _
                    ByVal FW As Double,  _
                    ByVal ANGL As Double) As SUBAREARow
            Dim rowSUBAREARow As SUBAREARow = CType(Me.NewRow,SUBAREARow)
            Dim columnValuesArray() As Object = New Object() {SUBFILE, SNUM, SORDER, TITLE, INPS, IOPS, IOW, II, IAPL, IFLS, NVCN, IWTH, IPTS, ISAO, LUNS, IMW, SNO, STDO, YCT, XCT, WSA, CHL, CHD, CHS, CHN, SLP, SPLG, UPN, FFPQ, URBF, RCHL, RCHD, RCBW, RCTW, RCHS, RCHN, RCHC, RCHK, RFPW, RFPL, RSEE, RSAE, RSVE, RSEP, RSAP, RSVP, RSV, RSRR, RSYS, RSYN, RSHC, RSDP, RSBD, PCOF, BCOF, BFFL, NIRR, IRR, IRI, IFA, LM, IFD, IDR, IDF1, IDF2, IDF3, IDF4, IDF5, BIR, EFI, VIMX, ARMN, ARMX, BFT, FNP4, FMX, DRT, FDSF, PEC, DALG, VLGN, COWW, DDLG, SOLQ, SFLG, FNP2, FNP5, NY_1, NY_2, NY_3, NY_4, NY_5, NY_6, NY_7, NY_8, NY_9, NY_10, XTP_1, XTP_2, XTP_3, XTP_4, XTP_5, XTP_6, XTP_7, XTP_8, XTP_9, XTP_10, LANDUSE, SAT1, FPS1, SAEL, WTMN, WTMX, WTBL, GWST, GWMX, RFTT, RFPK, IRRW, IRRS, IDF6, AZM, FL, FW, ANGL}
            rowSUBAREARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSUBAREARow)
            Return rowSUBAREARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySNUM(ByVal SNUM As Integer) As SUBAREARow
            Return CType(Me.Rows.Find(New Object() {SNUM}),SUBAREARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SUBAREADataTable = CType(MyBase.Clone,SUBAREADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SUBAREADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSUBFILE = MyBase.Columns("SUBFILE")
            Me.columnSNUM = MyBase.Columns("SNUM")
            Me.columnSORDER = MyBase.Columns("SORDER")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnINPS = MyBase.Columns("INPS")
            Me.columnIOPS = MyBase.Columns("IOPS")
            Me.columnIOW = MyBase.Columns("IOW")
            Me.columnII = MyBase.Columns("II")
            Me.columnIAPL = MyBase.Columns("IAPL")
            Me.columnIFLS = MyBase.Columns("IFLS")
            Me.columnNVCN = MyBase.Columns("NVCN")
            Me.columnIWTH = MyBase.Columns("IWTH")
            Me.columnIPTS = MyBase.Columns("IPTS")
            Me.columnISAO = MyBase.Columns("ISAO")
            Me.columnLUNS = MyBase.Columns("LUNS")
            Me.columnIMW = MyBase.Columns("IMW")
            Me.columnSNO = MyBase.Columns("SNO")
            Me.columnSTDO = MyBase.Columns("STDO")
            Me.columnYCT = MyBase.Columns("YCT")
            Me.columnXCT = MyBase.Columns("XCT")
            Me.columnWSA = MyBase.Columns("WSA")
            Me.columnCHL = MyBase.Columns("CHL")
            Me.columnCHD = MyBase.Columns("CHD")
            Me.columnCHS = MyBase.Columns("CHS")
            Me.columnCHN = MyBase.Columns("CHN")
            Me.columnSLP = MyBase.Columns("SLP")
            Me.columnSPLG = MyBase.Columns("SPLG")
            Me.columnUPN = MyBase.Columns("UPN")
            Me.columnFFPQ = MyBase.Columns("FFPQ")
            Me.columnURBF = MyBase.Columns("URBF")
            Me.columnRCHL = MyBase.Columns("RCHL")
            Me.columnRCHD = MyBase.Columns("RCHD")
            Me.columnRCBW = MyBase.Columns("RCBW")
            Me.columnRCTW = MyBase.Columns("RCTW")
            Me.columnRCHS = MyBase.Columns("RCHS")
            Me.columnRCHN = MyBase.Columns("RCHN")
            Me.columnRCHC = MyBase.Columns("RCHC")
            Me.columnRCHK = MyBase.Columns("RCHK")
            Me.columnRFPW = MyBase.Columns("RFPW")
            Me.columnRFPL = MyBase.Columns("RFPL")
            Me.columnRSEE = MyBase.Columns("RSEE")
            Me.columnRSAE = MyBase.Columns("RSAE")
            Me.columnRSVE = MyBase.Columns("RSVE")
            Me.columnRSEP = MyBase.Columns("RSEP")
            Me.columnRSAP = MyBase.Columns("RSAP")
            Me.columnRSVP = MyBase.Columns("RSVP")
            Me.columnRSV = MyBase.Columns("RSV")
            Me.columnRSRR = MyBase.Columns("RSRR")
            Me.columnRSYS = MyBase.Columns("RSYS")
            Me.columnRSYN = MyBase.Columns("RSYN")
            Me.columnRSHC = MyBase.Columns("RSHC")
            Me.columnRSDP = MyBase.Columns("RSDP")
            Me.columnRSBD = MyBase.Columns("RSBD")
            Me.columnPCOF = MyBase.Columns("PCOF")
            Me.columnBCOF = MyBase.Columns("BCOF")
            Me.columnBFFL = MyBase.Columns("BFFL")
            Me.columnNIRR = MyBase.Columns("NIRR")
            Me.columnIRR = MyBase.Columns("IRR")
            Me.columnIRI = MyBase.Columns("IRI")
            Me.columnIFA = MyBase.Columns("IFA")
            Me.columnLM = MyBase.Columns("LM")
            Me.columnIFD = MyBase.Columns("IFD")
            Me.columnIDR = MyBase.Columns("IDR")
            Me.columnIDF1 = MyBase.Columns("IDF1")
            Me.columnIDF2 = MyBase.Columns("IDF2")
            Me.columnIDF3 = MyBase.Columns("IDF3")
            Me.columnIDF4 = MyBase.Columns("IDF4")
            Me.columnIDF5 = MyBase.Columns("IDF5")
            Me.columnBIR = MyBase.Columns("BIR")
            Me.columnEFI = MyBase.Columns("EFI")
            Me.columnVIMX = MyBase.Columns("VIMX")
            Me.columnARMN = MyBase.Columns("ARMN")
            Me.columnARMX = MyBase.Columns("ARMX")
            Me.columnBFT = MyBase.Columns("BFT")
            Me.columnFNP4 = MyBase.Columns("FNP4")
            Me.columnFMX = MyBase.Columns("FMX")
            Me.columnDRT = MyBase.Columns("DRT")
            Me.columnFDSF = MyBase.Columns("FDSF")
            Me.columnPEC = MyBase.Columns("PEC")
            Me.columnDALG = MyBase.Columns("DALG")
            Me.columnVLGN = MyBase.Columns("VLGN")
            Me.columnCOWW = MyBase.Columns("COWW")
            Me.columnDDLG = MyBase.Columns("DDLG")
            Me.columnSOLQ = MyBase.Columns("SOLQ")
            Me.columnSFLG = MyBase.Columns("SFLG")
            Me.columnFNP2 = MyBase.Columns("FNP2")
            Me.columnFNP5 = MyBase.Columns("FNP5")
            Me.columnNY_1 = MyBase.Columns("NY_1")
            Me.columnNY_2 = MyBase.Columns("NY_2")
            Me.columnNY_3 = MyBase.Columns("NY_3")
            Me.columnNY_4 = MyBase.Columns("NY_4")
            Me.columnNY_5 = MyBase.Columns("NY_5")
            Me.columnNY_6 = MyBase.Columns("NY_6")
            Me.columnNY_7 = MyBase.Columns("NY_7")
            Me.columnNY_8 = MyBase.Columns("NY_8")
            Me.columnNY_9 = MyBase.Columns("NY_9")
            Me.columnNY_10 = MyBase.Columns("NY_10")
            Me.columnXTP_1 = MyBase.Columns("XTP_1")
            Me.columnXTP_2 = MyBase.Columns("XTP_2")
            Me.columnXTP_3 = MyBase.Columns("XTP_3")
            Me.columnXTP_4 = MyBase.Columns("XTP_4")
            Me.columnXTP_5 = MyBase.Columns("XTP_5")
            Me.columnXTP_6 = MyBase.Columns("XTP_6")
            Me.columnXTP_7 = MyBase.Columns("XTP_7")
            Me.columnXTP_8 = MyBase.Columns("XTP_8")
            Me.columnXTP_9 = MyBase.Columns("XTP_9")
            Me.columnXTP_10 = MyBase.Columns("XTP_10")
            Me.columnLANDUSE = MyBase.Columns("LANDUSE")
            Me.columnSAT1 = MyBase.Columns("SAT1")
            Me.columnFPS1 = MyBase.Columns("FPS1")
            Me.columnSAEL = MyBase.Columns("SAEL")
            Me.columnWTMN = MyBase.Columns("WTMN")
            Me.columnWTMX = MyBase.Columns("WTMX")
            Me.columnWTBL = MyBase.Columns("WTBL")
            Me.columnGWST = MyBase.Columns("GWST")
            Me.columnGWMX = MyBase.Columns("GWMX")
            Me.columnRFTT = MyBase.Columns("RFTT")
            Me.columnRFPK = MyBase.Columns("RFPK")
            Me.columnIRRW = MyBase.Columns("IRRW")
            Me.columnIRRS = MyBase.Columns("IRRS")
            Me.columnIDF6 = MyBase.Columns("IDF6")
            Me.columnAZM = MyBase.Columns("AZM")
            Me.columnFL = MyBase.Columns("FL")
            Me.columnFW = MyBase.Columns("FW")
            Me.columnANGL = MyBase.Columns("ANGL")
        End Sub
        
    End Class
    
End Class
