Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCROPCOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCROPCOMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCNUM = MyBase.Columns("CNUM")
            Me.columnCPNM = MyBase.Columns("CPNM")
            Me.columnWA = MyBase.Columns("WA")
            Me.columnHI = MyBase.Columns("HI")
            Me.columnTOP = MyBase.Columns("TOP")
            Me.columnTBS = MyBase.Columns("TBS")
            Me.columnDMLA = MyBase.Columns("DMLA")
            Me.columnDLAI = MyBase.Columns("DLAI")
            Me.columnDLAP1 = MyBase.Columns("DLAP1")
            Me.columnDLAP2 = MyBase.Columns("DLAP2")
            Me.columnRLAD = MyBase.Columns("RLAD")
            Me.columnRBMD = MyBase.Columns("RBMD")
            Me.columnALT = MyBase.Columns("ALT")
            Me.columnGSI = MyBase.Columns("GSI")
            Me.columnCAF = MyBase.Columns("CAF")
            Me.columnSDW = MyBase.Columns("SDW")
            Me.columnHMX = MyBase.Columns("HMX")
            Me.columnRDMX = MyBase.Columns("RDMX")
            Me.columnWAC2 = MyBase.Columns("WAC2")
            Me.columnCNY = MyBase.Columns("CNY")
            Me.columnCPY = MyBase.Columns("CPY")
            Me.columnCKY = MyBase.Columns("CKY")
            Me.columnWSYF = MyBase.Columns("WSYF")
            Me.columnPST = MyBase.Columns("PST")
            Me.columnCOSD = MyBase.Columns("COSD")
            Me.columnPRYG = MyBase.Columns("PRYG")
            Me.columnPRYF = MyBase.Columns("PRYF")
            Me.columnWCY = MyBase.Columns("WCY")
            Me.columnBN1 = MyBase.Columns("BN1")
            Me.columnBN2 = MyBase.Columns("BN2")
            Me.columnBN3 = MyBase.Columns("BN3")
            Me.columnBP1 = MyBase.Columns("BP1")
            Me.columnBP2 = MyBase.Columns("BP2")
            Me.columnBP3 = MyBase.Columns("BP3")
            Me.columnBK1 = MyBase.Columns("BK1")
            Me.columnBK2 = MyBase.Columns("BK2")
            Me.columnBK3 = MyBase.Columns("BK3")
            Me.columnBW1 = MyBase.Columns("BW1")
            Me.columnBW2 = MyBase.Columns("BW2")
            Me.columnBW3 = MyBase.Columns("BW3")
            Me.columnIDC = MyBase.Columns("IDC")
            Me.columnFRST1 = MyBase.Columns("FRST1")
            Me.columnFRST2 = MyBase.Columns("FRST2")
            Me.columnWAVP = MyBase.Columns("WAVP")
            Me.columnVPTH = MyBase.Columns("VPTH")
            Me.columnVPD2 = MyBase.Columns("VPD2")
            Me.columnRWPC1 = MyBase.Columns("RWPC1")
            Me.columnRWPC2 = MyBase.Columns("RWPC2")
            Me.columnGMHU = MyBase.Columns("GMHU")
            Me.columnPPLP1 = MyBase.Columns("PPLP1")
            Me.columnPPLP2 = MyBase.Columns("PPLP2")
            Me.columnSTX1 = MyBase.Columns("STX1")
            Me.columnSTX2 = MyBase.Columns("STX2")
            Me.columnBLG1 = MyBase.Columns("BLG1")
            Me.columnBLG2 = MyBase.Columns("BLG2")
            Me.columnWUB = MyBase.Columns("WUB")
            Me.columnFTO = MyBase.Columns("FTO")
            Me.columnFLT = MyBase.Columns("FLT")
            Me.columnCROPNAME = MyBase.Columns("CROPNAME")
            Me.columnOPS_NAME = MyBase.Columns("OPS_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCNUM = New Global.System.Data.DataColumn("CNUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNUM)
            Me.columnCPNM = New Global.System.Data.DataColumn("CPNM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPNM)
            Me.columnWA = New Global.System.Data.DataColumn("WA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWA)
            Me.columnHI = New Global.System.Data.DataColumn("HI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHI)
            Me.columnTOP = New Global.System.Data.DataColumn("TOP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOP)
            Me.columnTBS = New Global.System.Data.DataColumn("TBS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBS)
            Me.columnDMLA = New Global.System.Data.DataColumn("DMLA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMLA)
            Me.columnDLAI = New Global.System.Data.DataColumn("DLAI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLAI)
            Me.columnDLAP1 = New Global.System.Data.DataColumn("DLAP1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLAP1)
            Me.columnDLAP2 = New Global.System.Data.DataColumn("DLAP2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLAP2)
            Me.columnRLAD = New Global.System.Data.DataColumn("RLAD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRLAD)
            Me.columnRBMD = New Global.System.Data.DataColumn("RBMD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBMD)
            Me.columnALT = New Global.System.Data.DataColumn("ALT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT)
            Me.columnGSI = New Global.System.Data.DataColumn("GSI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSI)
            Me.columnCAF = New Global.System.Data.DataColumn("CAF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAF)
            Me.columnSDW = New Global.System.Data.DataColumn("SDW", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDW)
            Me.columnHMX = New Global.System.Data.DataColumn("HMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMX)
            Me.columnRDMX = New Global.System.Data.DataColumn("RDMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRDMX)
            Me.columnWAC2 = New Global.System.Data.DataColumn("WAC2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWAC2)
            Me.columnCNY = New Global.System.Data.DataColumn("CNY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNY)
            Me.columnCPY = New Global.System.Data.DataColumn("CPY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPY)
            Me.columnCKY = New Global.System.Data.DataColumn("CKY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCKY)
            Me.columnWSYF = New Global.System.Data.DataColumn("WSYF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSYF)
            Me.columnPST = New Global.System.Data.DataColumn("PST", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPST)
            Me.columnCOSD = New Global.System.Data.DataColumn("COSD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOSD)
            Me.columnPRYG = New Global.System.Data.DataColumn("PRYG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRYG)
            Me.columnPRYF = New Global.System.Data.DataColumn("PRYF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRYF)
            Me.columnWCY = New Global.System.Data.DataColumn("WCY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCY)
            Me.columnBN1 = New Global.System.Data.DataColumn("BN1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBN1)
            Me.columnBN2 = New Global.System.Data.DataColumn("BN2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBN2)
            Me.columnBN3 = New Global.System.Data.DataColumn("BN3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBN3)
            Me.columnBP1 = New Global.System.Data.DataColumn("BP1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBP1)
            Me.columnBP2 = New Global.System.Data.DataColumn("BP2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBP2)
            Me.columnBP3 = New Global.System.Data.DataColumn("BP3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBP3)
            Me.columnBK1 = New Global.System.Data.DataColumn("BK1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK1)
            Me.columnBK2 = New Global.System.Data.DataColumn("BK2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK2)
            Me.columnBK3 = New Global.System.Data.DataColumn("BK3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK3)
            Me.columnBW1 = New Global.System.Data.DataColumn("BW1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBW1)
            Me.columnBW2 = New Global.System.Data.DataColumn("BW2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBW2)
            Me.columnBW3 = New Global.System.Data.DataColumn("BW3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBW3)
            Me.columnIDC = New Global.System.Data.DataColumn("IDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDC)
            Me.columnFRST1 = New Global.System.Data.DataColumn("FRST1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRST1)
            Me.columnFRST2 = New Global.System.Data.DataColumn("FRST2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRST2)
            Me.columnWAVP = New Global.System.Data.DataColumn("WAVP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWAVP)
            Me.columnVPTH = New Global.System.Data.DataColumn("VPTH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPTH)
            Me.columnVPD2 = New Global.System.Data.DataColumn("VPD2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPD2)
            Me.columnRWPC1 = New Global.System.Data.DataColumn("RWPC1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRWPC1)
            Me.columnRWPC2 = New Global.System.Data.DataColumn("RWPC2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRWPC2)
            Me.columnGMHU = New Global.System.Data.DataColumn("GMHU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGMHU)
            Me.columnPPLP1 = New Global.System.Data.DataColumn("PPLP1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPLP1)
            Me.columnPPLP2 = New Global.System.Data.DataColumn("PPLP2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPLP2)
            Me.columnSTX1 = New Global.System.Data.DataColumn("STX1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTX1)
            Me.columnSTX2 = New Global.System.Data.DataColumn("STX2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTX2)
            Me.columnBLG1 = New Global.System.Data.DataColumn("BLG1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLG1)
            Me.columnBLG2 = New Global.System.Data.DataColumn("BLG2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLG2)
            Me.columnWUB = New Global.System.Data.DataColumn("WUB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWUB)
            Me.columnFTO = New Global.System.Data.DataColumn("FTO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTO)
            Me.columnFLT = New Global.System.Data.DataColumn("FLT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLT)
            Me.columnCROPNAME = New Global.System.Data.DataColumn("CROPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCROPNAME)
            Me.columnOPS_NAME = New Global.System.Data.DataColumn("OPS_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPS_NAME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCNUM}, true))
            Me.columnCNUM.AutoIncrement = true
            Me.columnCNUM.AutoIncrementSeed = -1
            Me.columnCNUM.AllowDBNull = false
            Me.columnCNUM.Unique = true
            Me.columnCPNM.MaxLength = 255
            Me.columnCROPNAME.MaxLength = 255
            Me.columnOPS_NAME.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblCROPCOMRow() As tblCROPCOMRow
            Return CType(Me.NewRow,tblCROPCOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCROPCOMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCROPCOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCROPCOMRowChanged(Me, New tblCROPCOMRowChangeEvent(CType(e.Row,tblCROPCOMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCROPCOMRowChanging(Me, New tblCROPCOMRowChangeEvent(CType(e.Row,tblCROPCOMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCROPCOMRowDeleted(Me, New tblCROPCOMRowChangeEvent(CType(e.Row,tblCROPCOMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCROPCOMRowDeleting(Me, New tblCROPCOMRowChangeEvent(CType(e.Row,tblCROPCOMRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblCROPCOMRow(ByVal row As tblCROPCOMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsApexDb = New dsApexDb()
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
            attribute2.FixedValue = "tblCROPCOMDataTable"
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
    Partial Public Class tblCROPCOM_DefaultDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCROPCOM_DefaultRow)
        
        Private columnCNUM As Global.System.Data.DataColumn
        
        Private columnCPNM As Global.System.Data.DataColumn
        
        Private columnWA As Global.System.Data.DataColumn
        
        Private columnHI As Global.System.Data.DataColumn
        
        Private columnTOP As Global.System.Data.DataColumn
        
        Private columnTBS As Global.System.Data.DataColumn
        
        Private columnDMLA As Global.System.Data.DataColumn
        
        Private columnDLAI As Global.System.Data.DataColumn
        
        Private columnDLAP1 As Global.System.Data.DataColumn
        
        Private columnDLAP2 As Global.System.Data.DataColumn
        
        Private columnRLAD As Global.System.Data.DataColumn
        
        Private columnRBMD As Global.System.Data.DataColumn
        
        Private columnALT As Global.System.Data.DataColumn
        
        Private columnGSI As Global.System.Data.DataColumn
        
        Private columnCAF As Global.System.Data.DataColumn
        
        Private columnSDW As Global.System.Data.DataColumn
        
        Private columnHMX As Global.System.Data.DataColumn
        
        Private columnRDMX As Global.System.Data.DataColumn
        
        Private columnWAC2 As Global.System.Data.DataColumn
        
        Private columnCNY As Global.System.Data.DataColumn
        
        Private columnCPY As Global.System.Data.DataColumn
        
        Private columnCKY As Global.System.Data.DataColumn
        
        Private columnWSYF As Global.System.Data.DataColumn
        
        Private columnPST As Global.System.Data.DataColumn
        
        Private columnCOSD As Global.System.Data.DataColumn
        
        Private columnPRYG As Global.System.Data.DataColumn
        
        Private columnPRYF As Global.System.Data.DataColumn
        
        Private columnWCY As Global.System.Data.DataColumn
        
        Private columnBN1 As Global.System.Data.DataColumn
        
        Private columnBN2 As Global.System.Data.DataColumn
        
        Private columnBN3 As Global.System.Data.DataColumn
        
        Private columnBP1 As Global.System.Data.DataColumn
        
        Private columnBP2 As Global.System.Data.DataColumn
        
        Private columnBP3 As Global.System.Data.DataColumn
        
        Private columnBK1 As Global.System.Data.DataColumn
        
        Private columnBK2 As Global.System.Data.DataColumn
        
        Private columnBK3 As Global.System.Data.DataColumn
        
        Private columnBW1 As Global.System.Data.DataColumn
        
        Private columnBW2 As Global.System.Data.DataColumn
        
        Private columnBW3 As Global.System.Data.DataColumn
        
        Private columnIDC As Global.System.Data.DataColumn
        
        Private columnFRST1 As Global.System.Data.DataColumn
        
        Private columnFRST2 As Global.System.Data.DataColumn
        
        Private columnWAVP As Global.System.Data.DataColumn
        
        Private columnVPTH As Global.System.Data.DataColumn
        
        Private columnVPD2 As Global.System.Data.DataColumn
        
        Private columnRWPC1 As Global.System.Data.DataColumn
        
        Private columnRWPC2 As Global.System.Data.DataColumn
        
        Private columnGMHU As Global.System.Data.DataColumn
        
        Private columnPPLP1 As Global.System.Data.DataColumn
        
        Private columnPPLP2 As Global.System.Data.DataColumn
        
        Private columnSTX1 As Global.System.Data.DataColumn
        
        Private columnSTX2 As Global.System.Data.DataColumn
        
        Private columnBLG1 As Global.System.Data.DataColumn
        
        Private columnBLG2 As Global.System.Data.DataColumn
        
        Private columnWUB As Global.System.Data.DataColumn
        
        Private columnFTO As Global.System.Data.DataColumn
        
        Private columnFLT As Global.System.Data.DataColumn
        
        Private columnCROPNAME As Global.System.Data.DataColumn
        
        Private columnOPS_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCROPCOM_Default"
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
        Public ReadOnly Property CNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CPNMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPNM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DMLAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMLA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLAP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLAP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLAP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLAP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RLADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRLAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RBMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBMD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SDWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDW
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPCOM_DefaultRowChanging As tblCROPCOM_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPCOM_DefaultRowChanged As tblCROPCOM_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPCOM_DefaultRowDeleting As tblCROPCOM_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblCROPCOM_DefaultRowDeleted As tblCROPCOM_DefaultRowChangeEventHandler
        
    End Class
    
End Class
