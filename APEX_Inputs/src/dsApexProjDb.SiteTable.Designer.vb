Partial Public Class dsApexProjDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APEXSITEDataTable
        Inherits Global.System.Data.TypedTableBase(Of APEXSITERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIR0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIR0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GWSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGWSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCHLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCHL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BCHSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCHS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cmt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IWPM_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIWPM_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FWSA_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWSA_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPSO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPSO1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As APEXSITERow
            Get
                Return CType(Me.Rows(index),APEXSITERow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXSITERowChanging As APEXSITERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXSITERowChanged As APEXSITERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXSITERowDeleting As APEXSITERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APEXSITERowDeleted As APEXSITERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAPEXSITERow(ByVal row As APEXSITERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAPEXSITERow(ByVal Cmt1 As String, ByVal Cmt2 As String, ByVal Cmt3 As String, ByVal YLAT As Double, ByVal YLOG As Double, ByVal ELEV As Double, ByVal APM As Double, ByVal CO2X As Double, ByVal CQNX As Double, ByVal RFNX As Double, ByVal UPR As Double, ByVal UNR As Double, ByVal FIR0 As Double, ByVal GWSP As Double, ByVal BCHL As Double, ByVal BCHS As Double, ByVal Cmt6 As String, ByVal IWPM_1 As Integer, ByVal IWPM_2 As Integer, ByVal IWPM_3 As Integer, ByVal IWPM_4 As Integer, ByVal IWPM_5 As Integer, ByVal IWPM_6 As Integer, ByVal IWPM_7 As Integer, ByVal IWPM_8 As Integer, ByVal IWPM_9 As Integer, ByVal IWPM_10 As Integer, ByVal FWSA_1 As Double, ByVal FWSA_2 As Double, ByVal FWSA_3 As Double, ByVal FWSA_4 As Double, ByVal FWSA_5 As Double, ByVal FWSA_6 As Double, ByVal FWSA_7 As Double, ByVal FWSA_8 As Double, ByVal FWSA_9 As Double, ByVal FWSA_10 As Double, ByVal FPSO1 As String) As APEXSITERow
            Dim rowAPEXSITERow As APEXSITERow = CType(Me.NewRow,APEXSITERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Cmt1, Cmt2, Cmt3, YLAT, YLOG, ELEV, APM, CO2X, CQNX, RFNX, UPR, UNR, FIR0, GWSP, BCHL, BCHS, Cmt6, IWPM_1, IWPM_2, IWPM_3, IWPM_4, IWPM_5, IWPM_6, IWPM_7, IWPM_8, IWPM_9, IWPM_10, FWSA_1, FWSA_2, FWSA_3, FWSA_4, FWSA_5, FWSA_6, FWSA_7, FWSA_8, FWSA_9, FWSA_10, FPSO1}
            rowAPEXSITERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPEXSITERow)
            Return rowAPEXSITERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySITE_ID(ByVal SITE_ID As Integer) As APEXSITERow
            Return CType(Me.Rows.Find(New Object() {SITE_ID}),APEXSITERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APEXSITEDataTable = CType(MyBase.Clone,APEXSITEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APEXSITEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSITE_ID = MyBase.Columns("SITE_ID")
            Me.columnCmt1 = MyBase.Columns("Cmt1")
            Me.columnCmt2 = MyBase.Columns("Cmt2")
            Me.columnCmt3 = MyBase.Columns("Cmt3")
            Me.columnYLAT = MyBase.Columns("YLAT")
            Me.columnYLOG = MyBase.Columns("YLOG")
            Me.columnELEV = MyBase.Columns("ELEV")
            Me.columnAPM = MyBase.Columns("APM")
            Me.columnCO2X = MyBase.Columns("CO2X")
            Me.columnCQNX = MyBase.Columns("CQNX")
            Me.columnRFNX = MyBase.Columns("RFNX")
            Me.columnUPR = MyBase.Columns("UPR")
            Me.columnUNR = MyBase.Columns("UNR")
            Me.columnFIR0 = MyBase.Columns("FIR0")
            Me.columnGWSP = MyBase.Columns("GWSP")
            Me.columnBCHL = MyBase.Columns("BCHL")
            Me.columnBCHS = MyBase.Columns("BCHS")
            Me.columnCmt6 = MyBase.Columns("Cmt6")
            Me.columnIWPM_1 = MyBase.Columns("IWPM_1")
            Me.columnIWPM_2 = MyBase.Columns("IWPM_2")
            Me.columnIWPM_3 = MyBase.Columns("IWPM_3")
            Me.columnIWPM_4 = MyBase.Columns("IWPM_4")
            Me.columnIWPM_5 = MyBase.Columns("IWPM_5")
            Me.columnIWPM_6 = MyBase.Columns("IWPM_6")
            Me.columnIWPM_7 = MyBase.Columns("IWPM_7")
            Me.columnIWPM_8 = MyBase.Columns("IWPM_8")
            Me.columnIWPM_9 = MyBase.Columns("IWPM_9")
            Me.columnIWPM_10 = MyBase.Columns("IWPM_10")
            Me.columnFWSA_1 = MyBase.Columns("FWSA_1")
            Me.columnFWSA_2 = MyBase.Columns("FWSA_2")
            Me.columnFWSA_3 = MyBase.Columns("FWSA_3")
            Me.columnFWSA_4 = MyBase.Columns("FWSA_4")
            Me.columnFWSA_5 = MyBase.Columns("FWSA_5")
            Me.columnFWSA_6 = MyBase.Columns("FWSA_6")
            Me.columnFWSA_7 = MyBase.Columns("FWSA_7")
            Me.columnFWSA_8 = MyBase.Columns("FWSA_8")
            Me.columnFWSA_9 = MyBase.Columns("FWSA_9")
            Me.columnFWSA_10 = MyBase.Columns("FWSA_10")
            Me.columnFPSO1 = MyBase.Columns("FPSO1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSITE_ID = New Global.System.Data.DataColumn("SITE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE_ID)
            Me.columnCmt1 = New Global.System.Data.DataColumn("Cmt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmt1)
            Me.columnCmt2 = New Global.System.Data.DataColumn("Cmt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmt2)
            Me.columnCmt3 = New Global.System.Data.DataColumn("Cmt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmt3)
            Me.columnYLAT = New Global.System.Data.DataColumn("YLAT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYLAT)
            Me.columnYLOG = New Global.System.Data.DataColumn("YLOG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYLOG)
            Me.columnELEV = New Global.System.Data.DataColumn("ELEV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELEV)
            Me.columnAPM = New Global.System.Data.DataColumn("APM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPM)
            Me.columnCO2X = New Global.System.Data.DataColumn("CO2X", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2X)
            Me.columnCQNX = New Global.System.Data.DataColumn("CQNX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCQNX)
            Me.columnRFNX = New Global.System.Data.DataColumn("RFNX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFNX)
            Me.columnUPR = New Global.System.Data.DataColumn("UPR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPR)
            Me.columnUNR = New Global.System.Data.DataColumn("UNR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNR)
            Me.columnFIR0 = New Global.System.Data.DataColumn("FIR0", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIR0)
            Me.columnGWSP = New Global.System.Data.DataColumn("GWSP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGWSP)
            Me.columnBCHL = New Global.System.Data.DataColumn("BCHL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCHL)
            Me.columnBCHS = New Global.System.Data.DataColumn("BCHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCHS)
            Me.columnCmt6 = New Global.System.Data.DataColumn("Cmt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmt6)
            Me.columnIWPM_1 = New Global.System.Data.DataColumn("IWPM_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_1)
            Me.columnIWPM_2 = New Global.System.Data.DataColumn("IWPM_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_2)
            Me.columnIWPM_3 = New Global.System.Data.DataColumn("IWPM_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_3)
            Me.columnIWPM_4 = New Global.System.Data.DataColumn("IWPM_4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_4)
            Me.columnIWPM_5 = New Global.System.Data.DataColumn("IWPM_5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_5)
            Me.columnIWPM_6 = New Global.System.Data.DataColumn("IWPM_6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_6)
            Me.columnIWPM_7 = New Global.System.Data.DataColumn("IWPM_7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_7)
            Me.columnIWPM_8 = New Global.System.Data.DataColumn("IWPM_8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_8)
            Me.columnIWPM_9 = New Global.System.Data.DataColumn("IWPM_9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_9)
            Me.columnIWPM_10 = New Global.System.Data.DataColumn("IWPM_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIWPM_10)
            Me.columnFWSA_1 = New Global.System.Data.DataColumn("FWSA_1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_1)
            Me.columnFWSA_2 = New Global.System.Data.DataColumn("FWSA_2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_2)
            Me.columnFWSA_3 = New Global.System.Data.DataColumn("FWSA_3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_3)
            Me.columnFWSA_4 = New Global.System.Data.DataColumn("FWSA_4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_4)
            Me.columnFWSA_5 = New Global.System.Data.DataColumn("FWSA_5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_5)
            Me.columnFWSA_6 = New Global.System.Data.DataColumn("FWSA_6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_6)
            Me.columnFWSA_7 = New Global.System.Data.DataColumn("FWSA_7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_7)
            Me.columnFWSA_8 = New Global.System.Data.DataColumn("FWSA_8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_8)
            Me.columnFWSA_9 = New Global.System.Data.DataColumn("FWSA_9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_9)
            Me.columnFWSA_10 = New Global.System.Data.DataColumn("FWSA_10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWSA_10)
            Me.columnFPSO1 = New Global.System.Data.DataColumn("FPSO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPSO1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSITE_ID}, true))
            Me.columnSITE_ID.AutoIncrement = true
            Me.columnSITE_ID.AutoIncrementSeed = -1
            Me.columnSITE_ID.AllowDBNull = false
            Me.columnSITE_ID.Unique = true
            Me.columnCmt1.MaxLength = 80
            Me.columnCmt2.MaxLength = 80
            Me.columnCmt3.MaxLength = 80
            Me.columnCmt6.MaxLength = 80
            Me.columnFPSO1.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAPEXSITERow() As APEXSITERow
            Return CType(Me.NewRow,APEXSITERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APEXSITERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APEXSITERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APEXSITERowChangedEvent) Is Nothing) Then
                RaiseEvent APEXSITERowChanged(Me, New APEXSITERowChangeEvent(CType(e.Row,APEXSITERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APEXSITERowChangingEvent) Is Nothing) Then
                RaiseEvent APEXSITERowChanging(Me, New APEXSITERowChangeEvent(CType(e.Row,APEXSITERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APEXSITERowDeletedEvent) Is Nothing) Then
                RaiseEvent APEXSITERowDeleted(Me, New APEXSITERowChangeEvent(CType(e.Row,APEXSITERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APEXSITERowDeletingEvent) Is Nothing) Then
                RaiseEvent APEXSITERowDeleting(Me, New APEXSITERowChangeEvent(CType(e.Row,APEXSITERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAPEXSITERow(ByVal row As APEXSITERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
