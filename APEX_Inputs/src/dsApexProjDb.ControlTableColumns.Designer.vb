Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXSOIL_COMPDataTable
        Inherits Global.System.Data.TypedTableBase(Of APEXSOIL_COMPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSID = MyBase.Columns("SID")
            Me.columnNLAYER = MyBase.Columns("NLAYER")
            Me.columnSNAM = MyBase.Columns("SNAM")
            Me.columnSALB = MyBase.Columns("SALB")
            Me.columnHSG = MyBase.Columns("HSG")
            Me.columnFFC = MyBase.Columns("FFC")
            Me.columnTSLA = MyBase.Columns("TSLA")
            Me.columnXIDS = MyBase.Columns("XIDS")
            Me.columnRTN1 = MyBase.Columns("RTN1")
            Me.columnXIDK = MyBase.Columns("XIDK")
            Me.columnZQT = MyBase.Columns("ZQT")
            Me.columnZF = MyBase.Columns("ZF")
            Me.columnZTK = MyBase.Columns("ZTK")
            Me.columnFBM = MyBase.Columns("FBM")
            Me.columnFHP = MyBase.Columns("FHP")
            Me.columnDataColumn1 = MyBase.Columns("DataColumn1")
            Me.columnDataColumn2 = MyBase.Columns("DataColumn2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSID = New Global.System.Data.DataColumn("SID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSID)
            Me.columnNLAYER = New Global.System.Data.DataColumn("NLAYER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLAYER)
            Me.columnSNAM = New Global.System.Data.DataColumn("SNAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNAM)
            Me.columnSALB = New Global.System.Data.DataColumn("SALB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALB)
            Me.columnHSG = New Global.System.Data.DataColumn("HSG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSG)
            Me.columnFFC = New Global.System.Data.DataColumn("FFC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFC)
            Me.columnTSLA = New Global.System.Data.DataColumn("TSLA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSLA)
            Me.columnXIDS = New Global.System.Data.DataColumn("XIDS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXIDS)
            Me.columnRTN1 = New Global.System.Data.DataColumn("RTN1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTN1)
            Me.columnXIDK = New Global.System.Data.DataColumn("XIDK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXIDK)
            Me.columnZQT = New Global.System.Data.DataColumn("ZQT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZQT)
            Me.columnZF = New Global.System.Data.DataColumn("ZF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZF)
            Me.columnZTK = New Global.System.Data.DataColumn("ZTK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZTK)
            Me.columnFBM = New Global.System.Data.DataColumn("FBM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFBM)
            Me.columnFHP = New Global.System.Data.DataColumn("FHP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFHP)
            Me.columnDataColumn1 = New Global.System.Data.DataColumn("DataColumn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn1)
            Me.columnDataColumn2 = New Global.System.Data.DataColumn("DataColumn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSID}, true))
            Me.columnSID.AllowDBNull = false
            Me.columnSID.Unique = true
            Me.columnSNAM.MaxLength = 20
            Me.columnHSG.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAPEXSOIL_COMPRow() As APEXSOIL_COMPRow
            Return CType(Me.NewRow,APEXSOIL_COMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APEXSOIL_COMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APEXSOIL_COMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent APEXSOIL_COMPRowChanged(Me, New APEXSOIL_COMPRowChangeEvent(CType(e.Row,APEXSOIL_COMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent APEXSOIL_COMPRowChanging(Me, New APEXSOIL_COMPRowChangeEvent(CType(e.Row,APEXSOIL_COMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent APEXSOIL_COMPRowDeleted(Me, New APEXSOIL_COMPRowChangeEvent(CType(e.Row,APEXSOIL_COMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent APEXSOIL_COMPRowDeleting(Me, New APEXSOIL_COMPRowChangeEvent(CType(e.Row,APEXSOIL_COMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAPEXSOIL_COMPRow(ByVal row As APEXSOIL_COMPRow)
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
            attribute2.FixedValue = "APEXSOIL_COMPDataTable"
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
    Partial Public Class APEXCONTDataTable
        Inherits Global.System.Data.TypedTableBase(Of APEXCONTRow)
        
        Private columnCONT_ID As Global.System.Data.DataColumn
        
        Private columnCONT_NM As Global.System.Data.DataColumn
        
        Private columnNBYR As Global.System.Data.DataColumn
        
        Private columnIYR As Global.System.Data.DataColumn
        
        Private columnIMO As Global.System.Data.DataColumn
        
        Private columnIDA As Global.System.Data.DataColumn
        
        Private columnIPD As Global.System.Data.DataColumn
        
        Private columnNGN As Global.System.Data.DataColumn
        
        Private columnIGN As Global.System.Data.DataColumn
        
        Private columnIGSD As Global.System.Data.DataColumn
        
        Private columnLPYR As Global.System.Data.DataColumn
        
        Private columnIET As Global.System.Data.DataColumn
        
        Private columnISCN As Global.System.Data.DataColumn
        
        Private columnITYP As Global.System.Data.DataColumn
        
        Private columnISTA As Global.System.Data.DataColumn
        
        Private columnIHUS As Global.System.Data.DataColumn
        
        Private columnNVCN As Global.System.Data.DataColumn
        
        Private columnINFL As Global.System.Data.DataColumn
        
        Private columnMASP As Global.System.Data.DataColumn
        
        Private columnIERT As Global.System.Data.DataColumn
        
        Private columnLBP As Global.System.Data.DataColumn
        
        Private columnNUPC As Global.System.Data.DataColumn
        
        Private columnMNUL As Global.System.Data.DataColumn
        
        Private columnLPD As Global.System.Data.DataColumn
        
        Private columnMSCP As Global.System.Data.DataColumn
        
        Private columnISLF As Global.System.Data.DataColumn
        
        Private columnNAQ As Global.System.Data.DataColumn
        
        Private columnIHY As Global.System.Data.DataColumn
        
        Private columnICO2 As Global.System.Data.DataColumn
        
        Private columnISW As Global.System.Data.DataColumn
        
        Private columnIGMX As Global.System.Data.DataColumn
        
        Private columnIDIR As Global.System.Data.DataColumn
        
        Private columnISAP As Global.System.Data.DataColumn
        
        Private columnRCN0 As Global.System.Data.DataColumn
        
        Private columnCO20 As Global.System.Data.DataColumn
        
        Private columnCQN As Global.System.Data.DataColumn
        
        Private columnPSTX As Global.System.Data.DataColumn
        
        Private columnBTA As Global.System.Data.DataColumn
        
        Private columnEXPK As Global.System.Data.DataColumn
        
        Private columnQG As Global.System.Data.DataColumn
        
        Private columnQCF As Global.System.Data.DataColumn
        
        Private columnCHSO As Global.System.Data.DataColumn
        
        Private columnBWD As Global.System.Data.DataColumn
        
        Private columnFCW As Global.System.Data.DataColumn
        
        Private columnFPSC As Global.System.Data.DataColumn
        
        Private columnGWSO As Global.System.Data.DataColumn
        
        Private columnRFTO As Global.System.Data.DataColumn
        
        Private columnRFPO As Global.System.Data.DataColumn
        
        Private columnSATO As Global.System.Data.DataColumn
        
        Private columnFL As Global.System.Data.DataColumn
        
        Private columnFW As Global.System.Data.DataColumn
        
        Private columnANG As Global.System.Data.DataColumn
        
        Private columnUXP As Global.System.Data.DataColumn
        
        Private columnDIAM As Global.System.Data.DataColumn
        
        Private columnACW As Global.System.Data.DataColumn
        
        Private columnGZLO As Global.System.Data.DataColumn
        
        Private columnBXCT As Global.System.Data.DataColumn
        
        Private columnBYCT As Global.System.Data.DataColumn
        
        Private columnDTHY As Global.System.Data.DataColumn
        
        Private columnQTH As Global.System.Data.DataColumn
        
        Private columnSTND As Global.System.Data.DataColumn
        
        Private columnPCO0 As Global.System.Data.DataColumn
        
        Private columnRCO0 As Global.System.Data.DataColumn
        
        Private columnCSLT As Global.System.Data.DataColumn
        
        Private columnCPV0 As Global.System.Data.DataColumn
        
        Private columnCPH0 As Global.System.Data.DataColumn
        
        Private columnDZDN As Global.System.Data.DataColumn
        
        Private columnDTG As Global.System.Data.DataColumn
        
        Private columnYWI As Global.System.Data.DataColumn
        
        Private columnRTNO As Global.System.Data.DataColumn
        
        Private columnDRV As Global.System.Data.DataColumn
        
        Private columnIMW As Global.System.Data.DataColumn
        
        Private columnIOX As Global.System.Data.DataColumn
        
        Private columnIDNT As Global.System.Data.DataColumn
        
        Private columnIAZM As Global.System.Data.DataColumn
        
        Private columnIPAT As Global.System.Data.DataColumn
        
        Private columnIHRD As Global.System.Data.DataColumn
        
        Private columnIWTB As Global.System.Data.DataColumn
        
        Private columnIPRK As Global.System.Data.DataColumn
        
        Private columnICP As Global.System.Data.DataColumn
        
        Private columnNTV As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXCONTRowChanging As APEXCONTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXCONTRowChanged As APEXCONTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXCONTRowDeleting As APEXCONTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXCONTRowDeleted As APEXCONTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APEXCONT"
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
        Public ReadOnly Property CONT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NBYRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNBYR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IYRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIYR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NGNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNGN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IGNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IGSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPYRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPYR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISCNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISCN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ITYPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITYP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IHUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIHUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NVCNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNVCN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INFLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINFL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MASPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMASP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IERTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIERT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LBPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NUPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MNULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNUL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MSCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISLFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISLF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IHYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIHY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ICO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnICO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IGMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGMX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCN0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCN0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CQNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCQN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSTXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSTX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXPKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHSOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHSO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BWDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBWD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FCWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCW
            End Get
        End Property
        
    End Class
    
End Class
