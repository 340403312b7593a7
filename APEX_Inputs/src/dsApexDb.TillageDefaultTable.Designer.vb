Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTILLCOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTILLCOMRow)
        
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
            attribute2.FixedValue = "tblTILLCOMDataTable"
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
    Partial Public Class tblTILLCOM_DefaultDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTILLCOM_DefaultRow)
        
        Private columnTNUM As Global.System.Data.DataColumn
        
        Private columnTIL As Global.System.Data.DataColumn
        
        Private columnPCD As Global.System.Data.DataColumn
        
        Private columnPRIC As Global.System.Data.DataColumn
        
        Private columnXLP As Global.System.Data.DataColumn
        
        Private columnHRY As Global.System.Data.DataColumn
        
        Private columnHRL As Global.System.Data.DataColumn
        
        Private columnPWR As Global.System.Data.DataColumn
        
        Private columnWDT As Global.System.Data.DataColumn
        
        Private columnSPD As Global.System.Data.DataColumn
        
        Private columnRC1 As Global.System.Data.DataColumn
        
        Private columnRC2 As Global.System.Data.DataColumn
        
        Private columnXLB As Global.System.Data.DataColumn
        
        Private columnFCM As Global.System.Data.DataColumn
        
        Private columnVR1 As Global.System.Data.DataColumn
        
        Private columnVR2 As Global.System.Data.DataColumn
        
        Private columnEFM As Global.System.Data.DataColumn
        
        Private columnRTI As Global.System.Data.DataColumn
        
        Private columnEMX As Global.System.Data.DataColumn
        
        Private columnRR As Global.System.Data.DataColumn
        
        Private columnTLD As Global.System.Data.DataColumn
        
        Private columnRHT As Global.System.Data.DataColumn
        
        Private columnRIN As Global.System.Data.DataColumn
        
        Private columnDKH As Global.System.Data.DataColumn
        
        Private columnDKI As Global.System.Data.DataColumn
        
        Private columnIHC As Global.System.Data.DataColumn
        
        Private columnHE As Global.System.Data.DataColumn
        
        Private columnORHI As Global.System.Data.DataColumn
        
        Private columnFRCP As Global.System.Data.DataColumn
        
        Private columnFPOP As Global.System.Data.DataColumn
        
        Private columnCOTL As Global.System.Data.DataColumn
        
        Private columnEQP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTILLCOM_Default"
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
        Public ReadOnly Property TNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XLPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXLP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HRYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HRLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PWRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPWR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XLBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXLB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FCMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TLDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTLD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DKHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDKH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDKI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IHCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIHC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FRCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COTLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOTL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EQPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTILLCOM_DefaultRow
            Get
                Return CType(Me.Rows(index),tblTILLCOM_DefaultRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTILLCOM_DefaultRowChanging As tblTILLCOM_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTILLCOM_DefaultRowChanged As tblTILLCOM_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTILLCOM_DefaultRowDeleting As tblTILLCOM_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTILLCOM_DefaultRowDeleted As tblTILLCOM_DefaultRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblTILLCOM_DefaultRow(ByVal row As tblTILLCOM_DefaultRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblTILLCOM_DefaultRow( _
                    ByVal TNUM As Integer,  _
                    ByVal TIL As String,  _
                    ByVal PCD As String,  _
                    ByVal PRIC As Double,  _
                    ByVal XLP As Double,  _
                    ByVal HRY As Double,  _
                    ByVal HRL As Double,  _
                    ByVal PWR As Double,  _
                    ByVal WDT As Double,  _
                    ByVal SPD As Double,  _
                    ByVal RC1 As Double,  _
                    ByVal RC2 As Double,  _
                    ByVal XLB As Double,  _
                    ByVal FCM As Double,  _
                    ByVal VR1 As Double,  _
                    ByVal VR2 As Double,  _
                    ByVal EFM As Double,  _
                    ByVal RTI As Double,  _
                    ByVal EMX As Double,  _
                    ByVal RR As Double,  _
                    ByVal TLD As Double,  _
                    ByVal RHT As Double,  _
                    ByVal RIN As Double,  _
                    ByVal DKH As Double,  _
                    ByVal DKI As Double,  _
                    ByVal IHC As Double,  _
                    ByVal HE As Double,  _
                    ByVal ORHI As Double,  _
                    ByVal FRCP As Double,  _
                    ByVal FPOP As Double,  _
                    ByVal COTL As String,  _
                    ByVal EQP As String) As tblTILLCOM_DefaultRow
            Dim rowtblTILLCOM_DefaultRow As tblTILLCOM_DefaultRow = CType(Me.NewRow,tblTILLCOM_DefaultRow)
            Dim columnValuesArray() As Object = New Object() {TNUM, TIL, PCD, PRIC, XLP, HRY, HRL, PWR, WDT, SPD, RC1, RC2, XLB, FCM, VR1, VR2, EFM, RTI, EMX, RR, TLD, RHT, RIN, DKH, DKI, IHC, HE, ORHI, FRCP, FPOP, COTL, EQP}
            rowtblTILLCOM_DefaultRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTILLCOM_DefaultRow)
            Return rowtblTILLCOM_DefaultRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTNUM(ByVal TNUM As Integer) As tblTILLCOM_DefaultRow
            Return CType(Me.Rows.Find(New Object() {TNUM}),tblTILLCOM_DefaultRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTILLCOM_DefaultDataTable = CType(MyBase.Clone,tblTILLCOM_DefaultDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTILLCOM_DefaultDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTNUM = MyBase.Columns("TNUM")
            Me.columnTIL = MyBase.Columns("TIL")
            Me.columnPCD = MyBase.Columns("PCD")
            Me.columnPRIC = MyBase.Columns("PRIC")
            Me.columnXLP = MyBase.Columns("XLP")
            Me.columnHRY = MyBase.Columns("HRY")
            Me.columnHRL = MyBase.Columns("HRL")
            Me.columnPWR = MyBase.Columns("PWR")
            Me.columnWDT = MyBase.Columns("WDT")
            Me.columnSPD = MyBase.Columns("SPD")
            Me.columnRC1 = MyBase.Columns("RC1")
            Me.columnRC2 = MyBase.Columns("RC2")
            Me.columnXLB = MyBase.Columns("XLB")
            Me.columnFCM = MyBase.Columns("FCM")
            Me.columnVR1 = MyBase.Columns("VR1")
            Me.columnVR2 = MyBase.Columns("VR2")
            Me.columnEFM = MyBase.Columns("EFM")
            Me.columnRTI = MyBase.Columns("RTI")
            Me.columnEMX = MyBase.Columns("EMX")
            Me.columnRR = MyBase.Columns("RR")
            Me.columnTLD = MyBase.Columns("TLD")
            Me.columnRHT = MyBase.Columns("RHT")
            Me.columnRIN = MyBase.Columns("RIN")
            Me.columnDKH = MyBase.Columns("DKH")
            Me.columnDKI = MyBase.Columns("DKI")
            Me.columnIHC = MyBase.Columns("IHC")
            Me.columnHE = MyBase.Columns("HE")
            Me.columnORHI = MyBase.Columns("ORHI")
            Me.columnFRCP = MyBase.Columns("FRCP")
            Me.columnFPOP = MyBase.Columns("FPOP")
            Me.columnCOTL = MyBase.Columns("COTL")
            Me.columnEQP = MyBase.Columns("EQP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTNUM = New Global.System.Data.DataColumn("TNUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTNUM)
            Me.columnTIL = New Global.System.Data.DataColumn("TIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIL)
            Me.columnPCD = New Global.System.Data.DataColumn("PCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCD)
            Me.columnPRIC = New Global.System.Data.DataColumn("PRIC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIC)
            Me.columnXLP = New Global.System.Data.DataColumn("XLP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXLP)
            Me.columnHRY = New Global.System.Data.DataColumn("HRY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRY)
            Me.columnHRL = New Global.System.Data.DataColumn("HRL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRL)
            Me.columnPWR = New Global.System.Data.DataColumn("PWR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPWR)
            Me.columnWDT = New Global.System.Data.DataColumn("WDT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDT)
            Me.columnSPD = New Global.System.Data.DataColumn("SPD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPD)
            Me.columnRC1 = New Global.System.Data.DataColumn("RC1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC1)
            Me.columnRC2 = New Global.System.Data.DataColumn("RC2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC2)
            Me.columnXLB = New Global.System.Data.DataColumn("XLB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXLB)
            Me.columnFCM = New Global.System.Data.DataColumn("FCM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCM)
            Me.columnVR1 = New Global.System.Data.DataColumn("VR1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVR1)
            Me.columnVR2 = New Global.System.Data.DataColumn("VR2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVR2)
            Me.columnEFM = New Global.System.Data.DataColumn("EFM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFM)
            Me.columnRTI = New Global.System.Data.DataColumn("RTI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTI)
            Me.columnEMX = New Global.System.Data.DataColumn("EMX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMX)
            Me.columnRR = New Global.System.Data.DataColumn("RR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRR)
            Me.columnTLD = New Global.System.Data.DataColumn("TLD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTLD)
            Me.columnRHT = New Global.System.Data.DataColumn("RHT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHT)
            Me.columnRIN = New Global.System.Data.DataColumn("RIN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIN)
            Me.columnDKH = New Global.System.Data.DataColumn("DKH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDKH)
            Me.columnDKI = New Global.System.Data.DataColumn("DKI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDKI)
            Me.columnIHC = New Global.System.Data.DataColumn("IHC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIHC)
            Me.columnHE = New Global.System.Data.DataColumn("HE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHE)
            Me.columnORHI = New Global.System.Data.DataColumn("ORHI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORHI)
            Me.columnFRCP = New Global.System.Data.DataColumn("FRCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRCP)
            Me.columnFPOP = New Global.System.Data.DataColumn("FPOP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPOP)
            Me.columnCOTL = New Global.System.Data.DataColumn("COTL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOTL)
            Me.columnEQP = New Global.System.Data.DataColumn("EQP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTNUM}, true))
            Me.columnTNUM.AllowDBNull = false
            Me.columnTNUM.Unique = true
            Me.columnTIL.MaxLength = 255
            Me.columnPCD.MaxLength = 255
            Me.columnCOTL.MaxLength = 255
            Me.columnEQP.MaxLength = 255
        End Sub
        
    End Class
    
End Class
