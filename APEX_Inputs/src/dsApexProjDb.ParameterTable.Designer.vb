Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXCONTDataTable
        Inherits Global.System.Data.TypedTableBase(Of APEXCONTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCONT_ID = New Global.System.Data.DataColumn("CONT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_ID)
            Me.columnCONT_NM = New Global.System.Data.DataColumn("CONT_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_NM)
            Me.columnNBYR = New Global.System.Data.DataColumn("NBYR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNBYR)
            Me.columnIYR = New Global.System.Data.DataColumn("IYR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIYR)
            Me.columnIMO = New Global.System.Data.DataColumn("IMO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMO)
            Me.columnIDA = New Global.System.Data.DataColumn("IDA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDA)
            Me.columnIPD = New Global.System.Data.DataColumn("IPD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPD)
            Me.columnNGN = New Global.System.Data.DataColumn("NGN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNGN)
            Me.columnIGN = New Global.System.Data.DataColumn("IGN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGN)
            Me.columnIGSD = New Global.System.Data.DataColumn("IGSD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGSD)
            Me.columnLPYR = New Global.System.Data.DataColumn("LPYR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPYR)
            Me.columnIET = New Global.System.Data.DataColumn("IET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIET)
            Me.columnISCN = New Global.System.Data.DataColumn("ISCN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISCN)
            Me.columnITYP = New Global.System.Data.DataColumn("ITYP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITYP)
            Me.columnISTA = New Global.System.Data.DataColumn("ISTA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISTA)
            Me.columnIHUS = New Global.System.Data.DataColumn("IHUS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIHUS)
            Me.columnNVCN = New Global.System.Data.DataColumn("NVCN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNVCN)
            Me.columnINFL = New Global.System.Data.DataColumn("INFL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINFL)
            Me.columnMASP = New Global.System.Data.DataColumn("MASP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMASP)
            Me.columnIERT = New Global.System.Data.DataColumn("IERT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIERT)
            Me.columnLBP = New Global.System.Data.DataColumn("LBP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBP)
            Me.columnNUPC = New Global.System.Data.DataColumn("NUPC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUPC)
            Me.columnMNUL = New Global.System.Data.DataColumn("MNUL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNUL)
            Me.columnLPD = New Global.System.Data.DataColumn("LPD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPD)
            Me.columnMSCP = New Global.System.Data.DataColumn("MSCP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCP)
            Me.columnISLF = New Global.System.Data.DataColumn("ISLF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISLF)
            Me.columnNAQ = New Global.System.Data.DataColumn("NAQ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAQ)
            Me.columnIHY = New Global.System.Data.DataColumn("IHY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIHY)
            Me.columnICO2 = New Global.System.Data.DataColumn("ICO2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICO2)
            Me.columnISW = New Global.System.Data.DataColumn("ISW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISW)
            Me.columnIGMX = New Global.System.Data.DataColumn("IGMX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGMX)
            Me.columnIDIR = New Global.System.Data.DataColumn("IDIR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDIR)
            Me.columnISAP = New Global.System.Data.DataColumn("ISAP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISAP)
            Me.columnRCN0 = New Global.System.Data.DataColumn("RCN0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCN0)
            Me.columnCO20 = New Global.System.Data.DataColumn("CO20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO20)
            Me.columnCQN = New Global.System.Data.DataColumn("CQN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCQN)
            Me.columnPSTX = New Global.System.Data.DataColumn("PSTX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSTX)
            Me.columnBTA = New Global.System.Data.DataColumn("BTA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTA)
            Me.columnEXPK = New Global.System.Data.DataColumn("EXPK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPK)
            Me.columnQG = New Global.System.Data.DataColumn("QG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQG)
            Me.columnQCF = New Global.System.Data.DataColumn("QCF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCF)
            Me.columnCHSO = New Global.System.Data.DataColumn("CHSO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHSO)
            Me.columnBWD = New Global.System.Data.DataColumn("BWD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBWD)
            Me.columnFCW = New Global.System.Data.DataColumn("FCW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCW)
            Me.columnFPSC = New Global.System.Data.DataColumn("FPSC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPSC)
            Me.columnGWSO = New Global.System.Data.DataColumn("GWSO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGWSO)
            Me.columnRFTO = New Global.System.Data.DataColumn("RFTO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFTO)
            Me.columnRFPO = New Global.System.Data.DataColumn("RFPO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFPO)
            Me.columnSATO = New Global.System.Data.DataColumn("SATO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATO)
            Me.columnFL = New Global.System.Data.DataColumn("FL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFL)
            Me.columnFW = New Global.System.Data.DataColumn("FW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFW)
            Me.columnANG = New Global.System.Data.DataColumn("ANG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANG)
            Me.columnUXP = New Global.System.Data.DataColumn("UXP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUXP)
            Me.columnDIAM = New Global.System.Data.DataColumn("DIAM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIAM)
            Me.columnACW = New Global.System.Data.DataColumn("ACW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACW)
            Me.columnGZLO = New Global.System.Data.DataColumn("GZLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGZLO)
            Me.columnBXCT = New Global.System.Data.DataColumn("BXCT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXCT)
            Me.columnBYCT = New Global.System.Data.DataColumn("BYCT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBYCT)
            Me.columnDTHY = New Global.System.Data.DataColumn("DTHY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTHY)
            Me.columnQTH = New Global.System.Data.DataColumn("QTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTH)
            Me.columnSTND = New Global.System.Data.DataColumn("STND", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTND)
            Me.columnPCO0 = New Global.System.Data.DataColumn("PCO0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCO0)
            Me.columnRCO0 = New Global.System.Data.DataColumn("RCO0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCO0)
            Me.columnCSLT = New Global.System.Data.DataColumn("CSLT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSLT)
            Me.columnCPV0 = New Global.System.Data.DataColumn("CPV0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPV0)
            Me.columnCPH0 = New Global.System.Data.DataColumn("CPH0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPH0)
            Me.columnDZDN = New Global.System.Data.DataColumn("DZDN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDZDN)
            Me.columnDTG = New Global.System.Data.DataColumn("DTG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTG)
            Me.columnYWI = New Global.System.Data.DataColumn("YWI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYWI)
            Me.columnRTNO = New Global.System.Data.DataColumn("RTNO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTNO)
            Me.columnDRV = New Global.System.Data.DataColumn("DRV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRV)
            Me.columnIMW = New Global.System.Data.DataColumn("IMW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMW)
            Me.columnIOX = New Global.System.Data.DataColumn("IOX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIOX)
            Me.columnIDNT = New Global.System.Data.DataColumn("IDNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNT)
            Me.columnIAZM = New Global.System.Data.DataColumn("IAZM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIAZM)
            Me.columnIPAT = New Global.System.Data.DataColumn("IPAT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPAT)
            Me.columnIHRD = New Global.System.Data.DataColumn("IHRD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIHRD)
            Me.columnIWTB = New Global.System.Data.DataColumn("IWTB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWTB)
            Me.columnIPRK = New Global.System.Data.DataColumn("IPRK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPRK)
            Me.columnICP = New Global.System.Data.DataColumn("ICP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICP)
            Me.columnNTV = New Global.System.Data.DataColumn("NTV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTV)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCONT_ID}, true))
            Me.columnCONT_ID.AllowDBNull = false
            Me.columnCONT_ID.Unique = true
            Me.columnCONT_NM.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAPEXCONTRow() As APEXCONTRow
            Return CType(Me.NewRow,APEXCONTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APEXCONTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APEXCONTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APEXCONTRowChangedEvent) Is Nothing) Then
                RaiseEvent APEXCONTRowChanged(Me, New APEXCONTRowChangeEvent(CType(e.Row,APEXCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APEXCONTRowChangingEvent) Is Nothing) Then
                RaiseEvent APEXCONTRowChanging(Me, New APEXCONTRowChangeEvent(CType(e.Row,APEXCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APEXCONTRowDeletedEvent) Is Nothing) Then
                RaiseEvent APEXCONTRowDeleted(Me, New APEXCONTRowChangeEvent(CType(e.Row,APEXCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APEXCONTRowDeletingEvent) Is Nothing) Then
                RaiseEvent APEXCONTRowDeleting(Me, New APEXCONTRowChangeEvent(CType(e.Row,APEXCONTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAPEXCONTRow(ByVal row As APEXCONTRow)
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
            attribute2.FixedValue = "APEXCONTDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class APEXPARMDataTable
        Inherits Global.System.Data.TypedTableBase(Of APEXPARMRow)
        
        Private columnPID As Global.System.Data.DataColumn
        
        Private columnP1 As Global.System.Data.DataColumn
        
        Private columnP2 As Global.System.Data.DataColumn
        
        Private columnP3 As Global.System.Data.DataColumn
        
        Private columnP4 As Global.System.Data.DataColumn
        
        Private columnP5 As Global.System.Data.DataColumn
        
        Private columnP6 As Global.System.Data.DataColumn
        
        Private columnP7 As Global.System.Data.DataColumn
        
        Private columnP8 As Global.System.Data.DataColumn
        
        Private columnP9 As Global.System.Data.DataColumn
        
        Private columnP10 As Global.System.Data.DataColumn
        
        Private columnP11 As Global.System.Data.DataColumn
        
        Private columnP12 As Global.System.Data.DataColumn
        
        Private columnP13 As Global.System.Data.DataColumn
        
        Private columnP14 As Global.System.Data.DataColumn
        
        Private columnP15 As Global.System.Data.DataColumn
        
        Private columnP16 As Global.System.Data.DataColumn
        
        Private columnP17 As Global.System.Data.DataColumn
        
        Private columnP18 As Global.System.Data.DataColumn
        
        Private columnP19 As Global.System.Data.DataColumn
        
        Private columnP20 As Global.System.Data.DataColumn
        
        Private columnP21 As Global.System.Data.DataColumn
        
        Private columnP22 As Global.System.Data.DataColumn
        
        Private columnP23 As Global.System.Data.DataColumn
        
        Private columnP24 As Global.System.Data.DataColumn
        
        Private columnP25 As Global.System.Data.DataColumn
        
        Private columnP26 As Global.System.Data.DataColumn
        
        Private columnP27 As Global.System.Data.DataColumn
        
        Private columnP28 As Global.System.Data.DataColumn
        
        Private columnP29 As Global.System.Data.DataColumn
        
        Private columnP30 As Global.System.Data.DataColumn
        
        Private columnP31 As Global.System.Data.DataColumn
        
        Private columnP32 As Global.System.Data.DataColumn
        
        Private columnP33 As Global.System.Data.DataColumn
        
        Private columnP34 As Global.System.Data.DataColumn
        
        Private columnP35 As Global.System.Data.DataColumn
        
        Private columnP36 As Global.System.Data.DataColumn
        
        Private columnP37 As Global.System.Data.DataColumn
        
        Private columnP38 As Global.System.Data.DataColumn
        
        Private columnP39 As Global.System.Data.DataColumn
        
        Private columnP40 As Global.System.Data.DataColumn
        
        Private columnP41 As Global.System.Data.DataColumn
        
        Private columnP42 As Global.System.Data.DataColumn
        
        Private columnP43 As Global.System.Data.DataColumn
        
        Private columnP44 As Global.System.Data.DataColumn
        
        Private columnP45 As Global.System.Data.DataColumn
        
        Private columnP46 As Global.System.Data.DataColumn
        
        Private columnP47 As Global.System.Data.DataColumn
        
        Private columnP48 As Global.System.Data.DataColumn
        
        Private columnP49 As Global.System.Data.DataColumn
        
        Private columnP50 As Global.System.Data.DataColumn
        
        Private columnP51 As Global.System.Data.DataColumn
        
        Private columnP52 As Global.System.Data.DataColumn
        
        Private columnP53 As Global.System.Data.DataColumn
        
        Private columnP54 As Global.System.Data.DataColumn
        
        Private columnP55 As Global.System.Data.DataColumn
        
        Private columnP56 As Global.System.Data.DataColumn
        
        Private columnP57 As Global.System.Data.DataColumn
        
        Private columnP58 As Global.System.Data.DataColumn
        
        Private columnP59 As Global.System.Data.DataColumn
        
        Private columnP60 As Global.System.Data.DataColumn
        
        Private columnP61 As Global.System.Data.DataColumn
        
        Private columnP62 As Global.System.Data.DataColumn
        
        Private columnP63 As Global.System.Data.DataColumn
        
        Private columnP64 As Global.System.Data.DataColumn
        
        Private columnP65 As Global.System.Data.DataColumn
        
        Private columnP66 As Global.System.Data.DataColumn
        
        Private columnP67 As Global.System.Data.DataColumn
        
        Private columnP68 As Global.System.Data.DataColumn
        
        Private columnP69 As Global.System.Data.DataColumn
        
        Private columnP70 As Global.System.Data.DataColumn
        
        Private columnP71 As Global.System.Data.DataColumn
        
        Private columnP72 As Global.System.Data.DataColumn
        
        Private columnP73 As Global.System.Data.DataColumn
        
        Private columnP74 As Global.System.Data.DataColumn
        
        Private columnP75 As Global.System.Data.DataColumn
        
        Private columnP76 As Global.System.Data.DataColumn
        
        Private columnP77 As Global.System.Data.DataColumn
        
        Private columnP78 As Global.System.Data.DataColumn
        
        Private columnP79 As Global.System.Data.DataColumn
        
        Private columnCOIR As Global.System.Data.DataColumn
        
        Private columnCOL As Global.System.Data.DataColumn
        
        Private columnFULP As Global.System.Data.DataColumn
        
        Private columnWAGE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APEXPARM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP14
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXPARMRowChanging As APEXPARMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXPARMRowChanged As APEXPARMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXPARMRowDeleting As APEXPARMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXPARMRowDeleted As APEXPARMRowChangeEventHandler
        
    End Class
    
End Class
