Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SUBAREADataTable
        Inherits Global.System.Data.TypedTableBase(Of SUBAREARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSUBFILE = New Global.System.Data.DataColumn("SUBFILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBFILE)
            Me.columnSNUM = New Global.System.Data.DataColumn("SNUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNUM)
            Me.columnSORDER = New Global.System.Data.DataColumn("SORDER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORDER)
            Me.columnTITLE = New Global.System.Data.DataColumn("TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnINPS = New Global.System.Data.DataColumn("INPS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINPS)
            Me.columnIOPS = New Global.System.Data.DataColumn("IOPS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIOPS)
            Me.columnIOW = New Global.System.Data.DataColumn("IOW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIOW)
            Me.columnII = New Global.System.Data.DataColumn("II", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnII)
            Me.columnIAPL = New Global.System.Data.DataColumn("IAPL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIAPL)
            Me.columnIFLS = New Global.System.Data.DataColumn("IFLS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIFLS)
            Me.columnNVCN = New Global.System.Data.DataColumn("NVCN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNVCN)
            Me.columnIWTH = New Global.System.Data.DataColumn("IWTH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWTH)
            Me.columnIPTS = New Global.System.Data.DataColumn("IPTS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPTS)
            Me.columnISAO = New Global.System.Data.DataColumn("ISAO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISAO)
            Me.columnLUNS = New Global.System.Data.DataColumn("LUNS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUNS)
            Me.columnIMW = New Global.System.Data.DataColumn("IMW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMW)
            Me.columnSNO = New Global.System.Data.DataColumn("SNO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNO)
            Me.columnSTDO = New Global.System.Data.DataColumn("STDO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTDO)
            Me.columnYCT = New Global.System.Data.DataColumn("YCT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYCT)
            Me.columnXCT = New Global.System.Data.DataColumn("XCT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXCT)
            Me.columnWSA = New Global.System.Data.DataColumn("WSA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSA)
            Me.columnCHL = New Global.System.Data.DataColumn("CHL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHL)
            Me.columnCHD = New Global.System.Data.DataColumn("CHD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHD)
            Me.columnCHS = New Global.System.Data.DataColumn("CHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHS)
            Me.columnCHN = New Global.System.Data.DataColumn("CHN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHN)
            Me.columnSLP = New Global.System.Data.DataColumn("SLP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLP)
            Me.columnSPLG = New Global.System.Data.DataColumn("SPLG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPLG)
            Me.columnUPN = New Global.System.Data.DataColumn("UPN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPN)
            Me.columnFFPQ = New Global.System.Data.DataColumn("FFPQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFPQ)
            Me.columnURBF = New Global.System.Data.DataColumn("URBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURBF)
            Me.columnRCHL = New Global.System.Data.DataColumn("RCHL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCHL)
            Me.columnRCHD = New Global.System.Data.DataColumn("RCHD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCHD)
            Me.columnRCBW = New Global.System.Data.DataColumn("RCBW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCBW)
            Me.columnRCTW = New Global.System.Data.DataColumn("RCTW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCTW)
            Me.columnRCHS = New Global.System.Data.DataColumn("RCHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCHS)
            Me.columnRCHN = New Global.System.Data.DataColumn("RCHN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCHN)
            Me.columnRCHC = New Global.System.Data.DataColumn("RCHC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCHC)
            Me.columnRCHK = New Global.System.Data.DataColumn("RCHK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCHK)
            Me.columnRFPW = New Global.System.Data.DataColumn("RFPW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFPW)
            Me.columnRFPL = New Global.System.Data.DataColumn("RFPL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFPL)
            Me.columnRSEE = New Global.System.Data.DataColumn("RSEE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSEE)
            Me.columnRSAE = New Global.System.Data.DataColumn("RSAE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSAE)
            Me.columnRSVE = New Global.System.Data.DataColumn("RSVE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSVE)
            Me.columnRSEP = New Global.System.Data.DataColumn("RSEP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSEP)
            Me.columnRSAP = New Global.System.Data.DataColumn("RSAP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSAP)
            Me.columnRSVP = New Global.System.Data.DataColumn("RSVP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSVP)
            Me.columnRSV = New Global.System.Data.DataColumn("RSV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSV)
            Me.columnRSRR = New Global.System.Data.DataColumn("RSRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSRR)
            Me.columnRSYS = New Global.System.Data.DataColumn("RSYS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSYS)
            Me.columnRSYN = New Global.System.Data.DataColumn("RSYN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSYN)
            Me.columnRSHC = New Global.System.Data.DataColumn("RSHC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSHC)
            Me.columnRSDP = New Global.System.Data.DataColumn("RSDP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSDP)
            Me.columnRSBD = New Global.System.Data.DataColumn("RSBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSBD)
            Me.columnPCOF = New Global.System.Data.DataColumn("PCOF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCOF)
            Me.columnBCOF = New Global.System.Data.DataColumn("BCOF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCOF)
            Me.columnBFFL = New Global.System.Data.DataColumn("BFFL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFFL)
            Me.columnNIRR = New Global.System.Data.DataColumn("NIRR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIRR)
            Me.columnIRR = New Global.System.Data.DataColumn("IRR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRR)
            Me.columnIRI = New Global.System.Data.DataColumn("IRI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRI)
            Me.columnIFA = New Global.System.Data.DataColumn("IFA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIFA)
            Me.columnLM = New Global.System.Data.DataColumn("LM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLM)
            Me.columnIFD = New Global.System.Data.DataColumn("IFD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIFD)
            Me.columnIDR = New Global.System.Data.DataColumn("IDR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDR)
            Me.columnIDF1 = New Global.System.Data.DataColumn("IDF1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDF1)
            Me.columnIDF2 = New Global.System.Data.DataColumn("IDF2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDF2)
            Me.columnIDF3 = New Global.System.Data.DataColumn("IDF3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDF3)
            Me.columnIDF4 = New Global.System.Data.DataColumn("IDF4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDF4)
            Me.columnIDF5 = New Global.System.Data.DataColumn("IDF5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDF5)
            Me.columnBIR = New Global.System.Data.DataColumn("BIR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIR)
            Me.columnEFI = New Global.System.Data.DataColumn("EFI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFI)
            Me.columnVIMX = New Global.System.Data.DataColumn("VIMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIMX)
            Me.columnARMN = New Global.System.Data.DataColumn("ARMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARMN)
            Me.columnARMX = New Global.System.Data.DataColumn("ARMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARMX)
            Me.columnBFT = New Global.System.Data.DataColumn("BFT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFT)
            Me.columnFNP4 = New Global.System.Data.DataColumn("FNP4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFNP4)
            Me.columnFMX = New Global.System.Data.DataColumn("FMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMX)
            Me.columnDRT = New Global.System.Data.DataColumn("DRT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRT)
            Me.columnFDSF = New Global.System.Data.DataColumn("FDSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFDSF)
            Me.columnPEC = New Global.System.Data.DataColumn("PEC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEC)
            Me.columnDALG = New Global.System.Data.DataColumn("DALG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDALG)
            Me.columnVLGN = New Global.System.Data.DataColumn("VLGN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVLGN)
            Me.columnCOWW = New Global.System.Data.DataColumn("COWW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOWW)
            Me.columnDDLG = New Global.System.Data.DataColumn("DDLG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDDLG)
            Me.columnSOLQ = New Global.System.Data.DataColumn("SOLQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOLQ)
            Me.columnSFLG = New Global.System.Data.DataColumn("SFLG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFLG)
            Me.columnFNP2 = New Global.System.Data.DataColumn("FNP2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFNP2)
            Me.columnFNP5 = New Global.System.Data.DataColumn("FNP5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFNP5)
            Me.columnNY_1 = New Global.System.Data.DataColumn("NY_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_1)
            Me.columnNY_2 = New Global.System.Data.DataColumn("NY_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_2)
            Me.columnNY_3 = New Global.System.Data.DataColumn("NY_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_3)
            Me.columnNY_4 = New Global.System.Data.DataColumn("NY_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_4)
            Me.columnNY_5 = New Global.System.Data.DataColumn("NY_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_5)
            Me.columnNY_6 = New Global.System.Data.DataColumn("NY_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_6)
            Me.columnNY_7 = New Global.System.Data.DataColumn("NY_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_7)
            Me.columnNY_8 = New Global.System.Data.DataColumn("NY_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_8)
            Me.columnNY_9 = New Global.System.Data.DataColumn("NY_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_9)
            Me.columnNY_10 = New Global.System.Data.DataColumn("NY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNY_10)
            Me.columnXTP_1 = New Global.System.Data.DataColumn("XTP_1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_1)
            Me.columnXTP_2 = New Global.System.Data.DataColumn("XTP_2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_2)
            Me.columnXTP_3 = New Global.System.Data.DataColumn("XTP_3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_3)
            Me.columnXTP_4 = New Global.System.Data.DataColumn("XTP_4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_4)
            Me.columnXTP_5 = New Global.System.Data.DataColumn("XTP_5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_5)
            Me.columnXTP_6 = New Global.System.Data.DataColumn("XTP_6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_6)
            Me.columnXTP_7 = New Global.System.Data.DataColumn("XTP_7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_7)
            Me.columnXTP_8 = New Global.System.Data.DataColumn("XTP_8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_8)
            Me.columnXTP_9 = New Global.System.Data.DataColumn("XTP_9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_9)
            Me.columnXTP_10 = New Global.System.Data.DataColumn("XTP_10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXTP_10)
            Me.columnLANDUSE = New Global.System.Data.DataColumn("LANDUSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANDUSE)
            Me.columnSAT1 = New Global.System.Data.DataColumn("SAT1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT1)
            Me.columnFPS1 = New Global.System.Data.DataColumn("FPS1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPS1)
            Me.columnSAEL = New Global.System.Data.DataColumn("SAEL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAEL)
            Me.columnWTMN = New Global.System.Data.DataColumn("WTMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTMN)
            Me.columnWTMX = New Global.System.Data.DataColumn("WTMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTMX)
            Me.columnWTBL = New Global.System.Data.DataColumn("WTBL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTBL)
            Me.columnGWST = New Global.System.Data.DataColumn("GWST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGWST)
            Me.columnGWMX = New Global.System.Data.DataColumn("GWMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGWMX)
            Me.columnRFTT = New Global.System.Data.DataColumn("RFTT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFTT)
            Me.columnRFPK = New Global.System.Data.DataColumn("RFPK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFPK)
            Me.columnIRRW = New Global.System.Data.DataColumn("IRRW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRRW)
            Me.columnIRRS = New Global.System.Data.DataColumn("IRRS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRRS)
            Me.columnIDF6 = New Global.System.Data.DataColumn("IDF6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDF6)
            Me.columnAZM = New Global.System.Data.DataColumn("AZM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAZM)
            Me.columnFL = New Global.System.Data.DataColumn("FL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL)
            Me.columnFW = New Global.System.Data.DataColumn("FW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFW)
            Me.columnANGL = New Global.System.Data.DataColumn("ANGL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANGL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSNUM}, true))
            Me.columnSUBFILE.MaxLength = 13
            Me.columnSNUM.AllowDBNull = false
            Me.columnSNUM.Unique = true
            Me.columnTITLE.MaxLength = 40
            Me.columnLANDUSE.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSUBAREARow() As SUBAREARow
            Return CType(Me.NewRow,SUBAREARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SUBAREARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SUBAREARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SUBAREARowChanged(Me, New SUBAREARowChangeEvent(CType(e.Row,SUBAREARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SUBAREARowChanging(Me, New SUBAREARowChangeEvent(CType(e.Row,SUBAREARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SUBAREARowDeleted(Me, New SUBAREARowChangeEvent(CType(e.Row,SUBAREARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SUBAREARowDeleting(Me, New SUBAREARowChangeEvent(CType(e.Row,SUBAREARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSUBAREARow(ByVal row As SUBAREARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsApexProjDb = New dsApexProjDb()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SUBAREADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class APEXSITERow
        Inherits Global.System.Data.DataRow
        
        Private tableAPEXSITE As APEXSITEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPEXSITE = CType(Me.Table,APEXSITEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE_ID() As Integer
            Get
                Return CType(Me(Me.tableAPEXSITE.SITE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAPEXSITE.SITE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cmt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.Cmt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cmt1' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.Cmt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cmt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPEXSITE.Cmt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cmt2' in table 'APEXSITE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPEXSITE.Cmt2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
