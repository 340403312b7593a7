Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTILLCOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTILLCOMRow)
        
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
        Public ReadOnly Property EQPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFEM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTILLCOMRow
            Get
                Return CType(Me.Rows(index),tblTILLCOMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblTILLCOMRow(ByVal row As tblTILLCOMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblTILLCOMRow(ByVal TIL As String, ByVal PCD As String, ByVal PRIC As Double, ByVal XLP As Double, ByVal HRY As Double, ByVal HRL As Double, ByVal PWR As Double, ByVal WDT As Double, ByVal SPD As Double, ByVal RC1 As Double, ByVal RC2 As Double, ByVal XLB As Double, ByVal FCM As Double, ByVal VR1 As Double, ByVal VR2 As Double, ByVal EFM As Double, ByVal RTI As Double, ByVal EMX As Double, ByVal RR As Double, ByVal TLD As Double, ByVal RHT As Double, ByVal RIN As Double, ByVal DKH As Double, ByVal DKI As Double, ByVal IHC As Double, ByVal HE As Double, ByVal ORHI As Double, ByVal FRCP As Double, ByVal FPOP As Double, ByVal EQP As String, ByVal STIR As Single, ByVal CFEM As Double) As tblTILLCOMRow
            Dim rowtblTILLCOMRow As tblTILLCOMRow = CType(Me.NewRow,tblTILLCOMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TIL, PCD, PRIC, XLP, HRY, HRL, PWR, WDT, SPD, RC1, RC2, XLB, FCM, VR1, VR2, EFM, RTI, EMX, RR, TLD, RHT, RIN, DKH, DKI, IHC, HE, ORHI, FRCP, FPOP, EQP, STIR, CFEM}
            rowtblTILLCOMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTILLCOMRow)
            Return rowtblTILLCOMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTNUM(ByVal TNUM As Integer) As tblTILLCOMRow
            Return CType(Me.Rows.Find(New Object() {TNUM}),tblTILLCOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTILLCOMDataTable = CType(MyBase.Clone,tblTILLCOMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTILLCOMDataTable()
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
            Me.columnEQP = MyBase.Columns("EQP")
            Me.columnSTIR = MyBase.Columns("STIR")
            Me.columnCFEM = MyBase.Columns("CFEM")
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
            Me.columnEQP = New Global.System.Data.DataColumn("EQP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQP)
            Me.columnSTIR = New Global.System.Data.DataColumn("STIR", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTIR)
            Me.columnCFEM = New Global.System.Data.DataColumn("CFEM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFEM)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTNUM}, true))
            Me.columnTNUM.AutoIncrement = true
            Me.columnTNUM.AutoIncrementSeed = -1
            Me.columnTNUM.AllowDBNull = false
            Me.columnTNUM.Unique = true
            Me.columnTIL.MaxLength = 255
            Me.columnPCD.MaxLength = 255
            Me.columnEQP.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblTILLCOMRow() As tblTILLCOMRow
            Return CType(Me.NewRow,tblTILLCOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTILLCOMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTILLCOMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTILLCOMRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTILLCOMRowChanged(Me, New tblTILLCOMRowChangeEvent(CType(e.Row,tblTILLCOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTILLCOMRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTILLCOMRowChanging(Me, New tblTILLCOMRowChangeEvent(CType(e.Row,tblTILLCOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTILLCOMRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTILLCOMRowDeleted(Me, New tblTILLCOMRowChangeEvent(CType(e.Row,tblTILLCOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTILLCOMRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTILLCOMRowDeleting(Me, New tblTILLCOMRowChangeEvent(CType(e.Row,tblTILLCOMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblTILLCOMRow(ByVal row As tblTILLCOMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
