Option Strict Off
Option Explicit On

Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXPARMDataTable
        Inherits Global.System.Data.TypedTableBase(Of APEXPARMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPID = New Global.System.Data.DataColumn("PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPID)
            Me.columnP1 = New Global.System.Data.DataColumn("P1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1)
            Me.columnP2 = New Global.System.Data.DataColumn("P2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2)
            Me.columnP3 = New Global.System.Data.DataColumn("P3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3)
            Me.columnP4 = New Global.System.Data.DataColumn("P4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4)
            Me.columnP5 = New Global.System.Data.DataColumn("P5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP5)
            Me.columnP6 = New Global.System.Data.DataColumn("P6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP6)
            Me.columnP7 = New Global.System.Data.DataColumn("P7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP7)
            Me.columnP8 = New Global.System.Data.DataColumn("P8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP8)
            Me.columnP9 = New Global.System.Data.DataColumn("P9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP9)
            Me.columnP10 = New Global.System.Data.DataColumn("P10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP10)
            Me.columnP11 = New Global.System.Data.DataColumn("P11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP11)
            Me.columnP12 = New Global.System.Data.DataColumn("P12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP12)
            Me.columnP13 = New Global.System.Data.DataColumn("P13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP13)
            Me.columnP14 = New Global.System.Data.DataColumn("P14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP14)
            Me.columnP15 = New Global.System.Data.DataColumn("P15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP15)
            Me.columnP16 = New Global.System.Data.DataColumn("P16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP16)
            Me.columnP17 = New Global.System.Data.DataColumn("P17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP17)
            Me.columnP18 = New Global.System.Data.DataColumn("P18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP18)
            Me.columnP19 = New Global.System.Data.DataColumn("P19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP19)
            Me.columnP20 = New Global.System.Data.DataColumn("P20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP20)
            Me.columnP21 = New Global.System.Data.DataColumn("P21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP21)
            Me.columnP22 = New Global.System.Data.DataColumn("P22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP22)
            Me.columnP23 = New Global.System.Data.DataColumn("P23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP23)
            Me.columnP24 = New Global.System.Data.DataColumn("P24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP24)
            Me.columnP25 = New Global.System.Data.DataColumn("P25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP25)
            Me.columnP26 = New Global.System.Data.DataColumn("P26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP26)
            Me.columnP27 = New Global.System.Data.DataColumn("P27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP27)
            Me.columnP28 = New Global.System.Data.DataColumn("P28", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP28)
            Me.columnP29 = New Global.System.Data.DataColumn("P29", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP29)
            Me.columnP30 = New Global.System.Data.DataColumn("P30", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP30)
            Me.columnP31 = New Global.System.Data.DataColumn("P31", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP31)
            Me.columnP32 = New Global.System.Data.DataColumn("P32", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP32)
            Me.columnP33 = New Global.System.Data.DataColumn("P33", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP33)
            Me.columnP34 = New Global.System.Data.DataColumn("P34", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP34)
            Me.columnP35 = New Global.System.Data.DataColumn("P35", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP35)
            Me.columnP36 = New Global.System.Data.DataColumn("P36", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP36)
            Me.columnP37 = New Global.System.Data.DataColumn("P37", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP37)
            Me.columnP38 = New Global.System.Data.DataColumn("P38", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP38)
            Me.columnP39 = New Global.System.Data.DataColumn("P39", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP39)
            Me.columnP40 = New Global.System.Data.DataColumn("P40", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP40)
            Me.columnP41 = New Global.System.Data.DataColumn("P41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP41)
            Me.columnP42 = New Global.System.Data.DataColumn("P42", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP42)
            Me.columnP43 = New Global.System.Data.DataColumn("P43", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP43)
            Me.columnP44 = New Global.System.Data.DataColumn("P44", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP44)
            Me.columnP45 = New Global.System.Data.DataColumn("P45", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP45)
            Me.columnP46 = New Global.System.Data.DataColumn("P46", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP46)
            Me.columnP47 = New Global.System.Data.DataColumn("P47", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP47)
            Me.columnP48 = New Global.System.Data.DataColumn("P48", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP48)
            Me.columnP49 = New Global.System.Data.DataColumn("P49", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP49)
            Me.columnP50 = New Global.System.Data.DataColumn("P50", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP50)
            Me.columnP51 = New Global.System.Data.DataColumn("P51", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP51)
            Me.columnP52 = New Global.System.Data.DataColumn("P52", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP52)
            Me.columnP53 = New Global.System.Data.DataColumn("P53", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP53)
            Me.columnP54 = New Global.System.Data.DataColumn("P54", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP54)
            Me.columnP55 = New Global.System.Data.DataColumn("P55", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP55)
            Me.columnP56 = New Global.System.Data.DataColumn("P56", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP56)
            Me.columnP57 = New Global.System.Data.DataColumn("P57", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP57)
            Me.columnP58 = New Global.System.Data.DataColumn("P58", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP58)
            Me.columnP59 = New Global.System.Data.DataColumn("P59", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP59)
            Me.columnP60 = New Global.System.Data.DataColumn("P60", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP60)
            Me.columnP61 = New Global.System.Data.DataColumn("P61", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP61)
            Me.columnP62 = New Global.System.Data.DataColumn("P62", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP62)
            Me.columnP63 = New Global.System.Data.DataColumn("P63", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP63)
            Me.columnP64 = New Global.System.Data.DataColumn("P64", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP64)
            Me.columnP65 = New Global.System.Data.DataColumn("P65", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP65)
            Me.columnP66 = New Global.System.Data.DataColumn("P66", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP66)
            Me.columnP67 = New Global.System.Data.DataColumn("P67", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP67)
            Me.columnP68 = New Global.System.Data.DataColumn("P68", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP68)
            Me.columnP69 = New Global.System.Data.DataColumn("P69", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP69)
            Me.columnP70 = New Global.System.Data.DataColumn("P70", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP70)
            Me.columnP71 = New Global.System.Data.DataColumn("P71", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP71)
            Me.columnP72 = New Global.System.Data.DataColumn("P72", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP72)
            Me.columnP73 = New Global.System.Data.DataColumn("P73", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP73)
            Me.columnP74 = New Global.System.Data.DataColumn("P74", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP74)
            Me.columnP75 = New Global.System.Data.DataColumn("P75", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP75)
            Me.columnP76 = New Global.System.Data.DataColumn("P76", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP76)
            Me.columnP77 = New Global.System.Data.DataColumn("P77", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP77)
            Me.columnP78 = New Global.System.Data.DataColumn("P78", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP78)
            Me.columnP79 = New Global.System.Data.DataColumn("P79", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP79)
            Me.columnCOIR = New Global.System.Data.DataColumn("COIR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOIR)
            Me.columnCOL = New Global.System.Data.DataColumn("COL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL)
            Me.columnFULP = New Global.System.Data.DataColumn("FULP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFULP)
            Me.columnWAGE = New Global.System.Data.DataColumn("WAGE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWAGE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPID}, true))
            Me.columnPID.AllowDBNull = false
            Me.columnPID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAPEXPARMRow() As APEXPARMRow
            Return CType(Me.NewRow,APEXPARMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APEXPARMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APEXPARMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APEXPARMRowChangedEvent) Is Nothing) Then
                RaiseEvent APEXPARMRowChanged(Me, New APEXPARMRowChangeEvent(CType(e.Row,APEXPARMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APEXPARMRowChangingEvent) Is Nothing) Then
                RaiseEvent APEXPARMRowChanging(Me, New APEXPARMRowChangeEvent(CType(e.Row,APEXPARMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APEXPARMRowDeletedEvent) Is Nothing) Then
                RaiseEvent APEXPARMRowDeleted(Me, New APEXPARMRowChangeEvent(CType(e.Row,APEXPARMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APEXPARMRowDeletingEvent) Is Nothing) Then
                RaiseEvent APEXPARMRowDeleting(Me, New APEXPARMRowChangeEvent(CType(e.Row,APEXPARMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAPEXPARMRow(ByVal row As APEXPARMRow)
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
            attribute2.FixedValue = "APEXPARMDataTable"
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
    Partial Public Class SUBAREADataTable
        Inherits Global.System.Data.TypedTableBase(Of SUBAREARow)
        
        Private columnSUBFILE As Global.System.Data.DataColumn
        
        Private columnSNUM As Global.System.Data.DataColumn
        
        Private columnSORDER As Global.System.Data.DataColumn
        
        Private columnTITLE As Global.System.Data.DataColumn
        
        Private columnINPS As Global.System.Data.DataColumn
        
        Private columnIOPS As Global.System.Data.DataColumn
        
        Private columnIOW As Global.System.Data.DataColumn
        
        Private columnII As Global.System.Data.DataColumn
        
        Private columnIAPL As Global.System.Data.DataColumn
        
        Private columnIFLS As Global.System.Data.DataColumn
        
        Private columnNVCN As Global.System.Data.DataColumn
        
        Private columnIWTH As Global.System.Data.DataColumn
        
        Private columnIPTS As Global.System.Data.DataColumn
        
        Private columnISAO As Global.System.Data.DataColumn
        
        Private columnLUNS As Global.System.Data.DataColumn
        
        Private columnIMW As Global.System.Data.DataColumn
        
        Private columnSNO As Global.System.Data.DataColumn
        
        Private columnSTDO As Global.System.Data.DataColumn
        
        Private columnYCT As Global.System.Data.DataColumn
        
        Private columnXCT As Global.System.Data.DataColumn
        
        Private columnWSA As Global.System.Data.DataColumn
        
        Private columnCHL As Global.System.Data.DataColumn
        
        Private columnCHD As Global.System.Data.DataColumn
        
        Private columnCHS As Global.System.Data.DataColumn
        
        Private columnCHN As Global.System.Data.DataColumn
        
        Private columnSLP As Global.System.Data.DataColumn
        
        Private columnSPLG As Global.System.Data.DataColumn
        
        Private columnUPN As Global.System.Data.DataColumn
        
        Private columnFFPQ As Global.System.Data.DataColumn
        
        Private columnURBF As Global.System.Data.DataColumn
        
        Private columnRCHL As Global.System.Data.DataColumn
        
        Private columnRCHD As Global.System.Data.DataColumn
        
        Private columnRCBW As Global.System.Data.DataColumn
        
        Private columnRCTW As Global.System.Data.DataColumn
        
        Private columnRCHS As Global.System.Data.DataColumn
        
        Private columnRCHN As Global.System.Data.DataColumn
        
        Private columnRCHC As Global.System.Data.DataColumn
        
        Private columnRCHK As Global.System.Data.DataColumn
        
        Private columnRFPW As Global.System.Data.DataColumn
        
        Private columnRFPL As Global.System.Data.DataColumn
        
        Private columnRSEE As Global.System.Data.DataColumn
        
        Private columnRSAE As Global.System.Data.DataColumn
        
        Private columnRSVE As Global.System.Data.DataColumn
        
        Private columnRSEP As Global.System.Data.DataColumn
        
        Private columnRSAP As Global.System.Data.DataColumn
        
        Private columnRSVP As Global.System.Data.DataColumn
        
        Private columnRSV As Global.System.Data.DataColumn
        
        Private columnRSRR As Global.System.Data.DataColumn
        
        Private columnRSYS As Global.System.Data.DataColumn
        
        Private columnRSYN As Global.System.Data.DataColumn
        
        Private columnRSHC As Global.System.Data.DataColumn
        
        Private columnRSDP As Global.System.Data.DataColumn
        
        Private columnRSBD As Global.System.Data.DataColumn
        
        Private columnPCOF As Global.System.Data.DataColumn
        
        Private columnBCOF As Global.System.Data.DataColumn
        
        Private columnBFFL As Global.System.Data.DataColumn
        
        Private columnNIRR As Global.System.Data.DataColumn
        
        Private columnIRR As Global.System.Data.DataColumn
        
        Private columnIRI As Global.System.Data.DataColumn
        
        Private columnIFA As Global.System.Data.DataColumn
        
        Private columnLM As Global.System.Data.DataColumn
        
        Private columnIFD As Global.System.Data.DataColumn
        
        Private columnIDR As Global.System.Data.DataColumn
        
        Private columnIDF1 As Global.System.Data.DataColumn
        
        Private columnIDF2 As Global.System.Data.DataColumn
        
        Private columnIDF3 As Global.System.Data.DataColumn
        
        Private columnIDF4 As Global.System.Data.DataColumn
        
        Private columnIDF5 As Global.System.Data.DataColumn
        
        Private columnBIR As Global.System.Data.DataColumn
        
        Private columnEFI As Global.System.Data.DataColumn
        
        Private columnVIMX As Global.System.Data.DataColumn
        
        Private columnARMN As Global.System.Data.DataColumn
        
        Private columnARMX As Global.System.Data.DataColumn
        
        Private columnBFT As Global.System.Data.DataColumn
        
        Private columnFNP4 As Global.System.Data.DataColumn
        
        Private columnFMX As Global.System.Data.DataColumn
        
        Private columnDRT As Global.System.Data.DataColumn
        
        Private columnFDSF As Global.System.Data.DataColumn
        
        Private columnPEC As Global.System.Data.DataColumn
        
        Private columnDALG As Global.System.Data.DataColumn
        
        Private columnVLGN As Global.System.Data.DataColumn
        
        Private columnCOWW As Global.System.Data.DataColumn
        
        Private columnDDLG As Global.System.Data.DataColumn
        
        Private columnSOLQ As Global.System.Data.DataColumn
        
        Private columnSFLG As Global.System.Data.DataColumn
        
        Private columnFNP2 As Global.System.Data.DataColumn
        
        Private columnFNP5 As Global.System.Data.DataColumn
        
        Private columnNY_1 As Global.System.Data.DataColumn
        
        Private columnNY_2 As Global.System.Data.DataColumn
        
        Private columnNY_3 As Global.System.Data.DataColumn
        
        Private columnNY_4 As Global.System.Data.DataColumn
        
        Private columnNY_5 As Global.System.Data.DataColumn
        
        Private columnNY_6 As Global.System.Data.DataColumn
        
        Private columnNY_7 As Global.System.Data.DataColumn
        
        Private columnNY_8 As Global.System.Data.DataColumn
        
        Private columnNY_9 As Global.System.Data.DataColumn
        
        Private columnNY_10 As Global.System.Data.DataColumn
        
        Private columnXTP_1 As Global.System.Data.DataColumn
        
        Private columnXTP_2 As Global.System.Data.DataColumn
        
        Private columnXTP_3 As Global.System.Data.DataColumn
        
        Private columnXTP_4 As Global.System.Data.DataColumn
        
        Private columnXTP_5 As Global.System.Data.DataColumn
        
        Private columnXTP_6 As Global.System.Data.DataColumn
        
        Private columnXTP_7 As Global.System.Data.DataColumn
        
        Private columnXTP_8 As Global.System.Data.DataColumn
        
        Private columnXTP_9 As Global.System.Data.DataColumn
        
        Private columnXTP_10 As Global.System.Data.DataColumn
        
        Private columnLANDUSE As Global.System.Data.DataColumn
        
        Private columnSAT1 As Global.System.Data.DataColumn
        
        Private columnFPS1 As Global.System.Data.DataColumn
        
        Private columnSAEL As Global.System.Data.DataColumn
        
        Private columnWTMN As Global.System.Data.DataColumn
        
        Private columnWTMX As Global.System.Data.DataColumn
        
        Private columnWTBL As Global.System.Data.DataColumn
        
        Private columnGWST As Global.System.Data.DataColumn
        
        Private columnGWMX As Global.System.Data.DataColumn
        
        Private columnRFTT As Global.System.Data.DataColumn
        
        Private columnRFPK As Global.System.Data.DataColumn
        
        Private columnIRRW As Global.System.Data.DataColumn
        
        Private columnIRRS As Global.System.Data.DataColumn
        
        Private columnIDF6 As Global.System.Data.DataColumn
        
        Private columnAZM As Global.System.Data.DataColumn
        
        Private columnFL As Global.System.Data.DataColumn
        
        Private columnFW As Global.System.Data.DataColumn
        
        Private columnANGL As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SUBAREARowChanging As SUBAREARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SUBAREARowChanged As SUBAREARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SUBAREARowDeleting As SUBAREARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SUBAREARowDeleted As SUBAREARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SUBAREA"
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
        Public ReadOnly Property SUBFILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBFILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IOPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIOPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIOW
            End Get
        End Property
        
    End Class
    
End Class
