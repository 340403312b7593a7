Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet

    Partial Public Class tblWPM1MO_DefaultDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWPM1MO_DefaultRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewtblWPM1MO_DefaultRow() As tblWPM1MO_DefaultRow
            Return CType(Me.NewRow, tblWPM1MO_DefaultRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblWPM1MO_DefaultRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWPM1MO_DefaultRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblWPM1MO_DefaultRowChanged(Me, New tblWPM1MO_DefaultRowChangeEvent(CType(e.Row, tblWPM1MO_DefaultRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblWPM1MO_DefaultRowChanging(Me, New tblWPM1MO_DefaultRowChangeEvent(CType(e.Row, tblWPM1MO_DefaultRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblWPM1MO_DefaultRowDeleted(Me, New tblWPM1MO_DefaultRowChangeEvent(CType(e.Row, tblWPM1MO_DefaultRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblWPM1MO_DefaultRowDeleting(Me, New tblWPM1MO_DefaultRowChangeEvent(CType(e.Row, tblWPM1MO_DefaultRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovetblWPM1MO_DefaultRow(ByVal row As tblWPM1MO_DefaultRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "tblWPM1MO_DefaultDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblWPM1MODataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWPM1MORow)

        Private columnWID As Global.System.Data.DataColumn

        Private columnFNAME As Global.System.Data.DataColumn

        Private columnSTATE As Global.System.Data.DataColumn

        Private columnSTATION As Global.System.Data.DataColumn

        Private columnLAT As Global.System.Data.DataColumn

        Private columnLON As Global.System.Data.DataColumn

        Private columnELEV As Global.System.Data.DataColumn

        Private columnOBMX_01 As Global.System.Data.DataColumn

        Private columnOBMX_02 As Global.System.Data.DataColumn

        Private columnOBMX_03 As Global.System.Data.DataColumn

        Private columnOBMX_04 As Global.System.Data.DataColumn

        Private columnOBMX_05 As Global.System.Data.DataColumn

        Private columnOBMX_06 As Global.System.Data.DataColumn

        Private columnOBMX_07 As Global.System.Data.DataColumn

        Private columnOBMX_08 As Global.System.Data.DataColumn

        Private columnOBMX_09 As Global.System.Data.DataColumn

        Private columnOBMX_10 As Global.System.Data.DataColumn

        Private columnOBMX_11 As Global.System.Data.DataColumn

        Private columnOBMX_12 As Global.System.Data.DataColumn

        Private columnOBMN_01 As Global.System.Data.DataColumn

        Private columnOBMN_02 As Global.System.Data.DataColumn

        Private columnOBMN_03 As Global.System.Data.DataColumn

        Private columnOBMN_04 As Global.System.Data.DataColumn

        Private columnOBMN_05 As Global.System.Data.DataColumn

        Private columnOBMN_06 As Global.System.Data.DataColumn

        Private columnOBMN_07 As Global.System.Data.DataColumn

        Private columnOBMN_08 As Global.System.Data.DataColumn

        Private columnOBMN_09 As Global.System.Data.DataColumn

        Private columnOBMN_10 As Global.System.Data.DataColumn

        Private columnOBMN_11 As Global.System.Data.DataColumn

        Private columnOBMN_12 As Global.System.Data.DataColumn

        Private columnSDTMX_01 As Global.System.Data.DataColumn

        Private columnSDTMX_02 As Global.System.Data.DataColumn

        Private columnSDTMX_03 As Global.System.Data.DataColumn

        Private columnSDTMX_04 As Global.System.Data.DataColumn

        Private columnSDTMX_05 As Global.System.Data.DataColumn

        Private columnSDTMX_06 As Global.System.Data.DataColumn

        Private columnSDTMX_07 As Global.System.Data.DataColumn

        Private columnSDTMX_08 As Global.System.Data.DataColumn

        Private columnSDTMX_09 As Global.System.Data.DataColumn

        Private columnSDTMX_10 As Global.System.Data.DataColumn

        Private columnSDTMX_11 As Global.System.Data.DataColumn

        Private columnSDTMX_12 As Global.System.Data.DataColumn

        Private columnSDTMN_01 As Global.System.Data.DataColumn

        Private columnSDTMN_02 As Global.System.Data.DataColumn

        Private columnSDTMN_03 As Global.System.Data.DataColumn

        Private columnSDTMN_04 As Global.System.Data.DataColumn

        Private columnSDTMN_05 As Global.System.Data.DataColumn

        Private columnSDTMN_06 As Global.System.Data.DataColumn

        Private columnSDTMN_07 As Global.System.Data.DataColumn

        Private columnSDTMN_08 As Global.System.Data.DataColumn

        Private columnSDTMN_09 As Global.System.Data.DataColumn

        Private columnSDTMN_10 As Global.System.Data.DataColumn

        Private columnSDTMN_11 As Global.System.Data.DataColumn

        Private columnSDTMN_12 As Global.System.Data.DataColumn

        Private columnRMO_01 As Global.System.Data.DataColumn

        Private columnRMO_02 As Global.System.Data.DataColumn

        Private columnRMO_03 As Global.System.Data.DataColumn

        Private columnRMO_04 As Global.System.Data.DataColumn

        Private columnRMO_05 As Global.System.Data.DataColumn

        Private columnRMO_06 As Global.System.Data.DataColumn

        Private columnRMO_07 As Global.System.Data.DataColumn

        Private columnRMO_08 As Global.System.Data.DataColumn

        Private columnRMO_09 As Global.System.Data.DataColumn

        Private columnRMO_10 As Global.System.Data.DataColumn

        Private columnRMO_11 As Global.System.Data.DataColumn

        Private columnRMO_12 As Global.System.Data.DataColumn

        Private columnRST2_01 As Global.System.Data.DataColumn

        Private columnRST2_02 As Global.System.Data.DataColumn

        Private columnRST2_03 As Global.System.Data.DataColumn

        Private columnRST2_04 As Global.System.Data.DataColumn

        Private columnRST2_05 As Global.System.Data.DataColumn

        Private columnRST2_06 As Global.System.Data.DataColumn

        Private columnRST2_07 As Global.System.Data.DataColumn

        Private columnRST2_08 As Global.System.Data.DataColumn

        Private columnRST2_09 As Global.System.Data.DataColumn

        Private columnRST2_10 As Global.System.Data.DataColumn

        Private columnRST2_11 As Global.System.Data.DataColumn

        Private columnRST2_12 As Global.System.Data.DataColumn

        Private columnRST3_01 As Global.System.Data.DataColumn

        Private columnRST3_02 As Global.System.Data.DataColumn

        Private columnRST3_03 As Global.System.Data.DataColumn

        Private columnRST3_04 As Global.System.Data.DataColumn

        Private columnRST3_05 As Global.System.Data.DataColumn

        Private columnRST3_06 As Global.System.Data.DataColumn

        Private columnRST3_07 As Global.System.Data.DataColumn

        Private columnRST3_08 As Global.System.Data.DataColumn

        Private columnRST3_09 As Global.System.Data.DataColumn

        Private columnRST3_10 As Global.System.Data.DataColumn

        Private columnRST3_11 As Global.System.Data.DataColumn

        Private columnRST3_12 As Global.System.Data.DataColumn

        Private columnPRW1_01 As Global.System.Data.DataColumn

        Private columnPRW1_02 As Global.System.Data.DataColumn

        Private columnPRW1_03 As Global.System.Data.DataColumn

        Private columnPRW1_04 As Global.System.Data.DataColumn

        Private columnPRW1_05 As Global.System.Data.DataColumn

        Private columnPRW1_06 As Global.System.Data.DataColumn

        Private columnPRW1_07 As Global.System.Data.DataColumn

        Private columnPRW1_08 As Global.System.Data.DataColumn

        Private columnPRW1_09 As Global.System.Data.DataColumn

        Private columnPRW1_10 As Global.System.Data.DataColumn

        Private columnPRW1_11 As Global.System.Data.DataColumn

        Private columnPRW1_12 As Global.System.Data.DataColumn

        Private columnPRW2_01 As Global.System.Data.DataColumn

        Private columnPRW2_02 As Global.System.Data.DataColumn

        Private columnPRW2_03 As Global.System.Data.DataColumn

        Private columnPRW2_04 As Global.System.Data.DataColumn

        Private columnPRW2_05 As Global.System.Data.DataColumn

        Private columnPRW2_06 As Global.System.Data.DataColumn

        Private columnPRW2_07 As Global.System.Data.DataColumn

        Private columnPRW2_08 As Global.System.Data.DataColumn

        Private columnPRW2_09 As Global.System.Data.DataColumn

        Private columnPRW2_10 As Global.System.Data.DataColumn

        Private columnPRW2_11 As Global.System.Data.DataColumn

        Private columnPRW2_12 As Global.System.Data.DataColumn

        Private columnDAYP_01 As Global.System.Data.DataColumn

        Private columnDAYP_02 As Global.System.Data.DataColumn

        Private columnDAYP_03 As Global.System.Data.DataColumn

        Private columnDAYP_04 As Global.System.Data.DataColumn

        Private columnDAYP_05 As Global.System.Data.DataColumn

        Private columnDAYP_06 As Global.System.Data.DataColumn

        Private columnDAYP_07 As Global.System.Data.DataColumn

        Private columnDAYP_08 As Global.System.Data.DataColumn

        Private columnDAYP_09 As Global.System.Data.DataColumn

        Private columnDAYP_10 As Global.System.Data.DataColumn

        Private columnDAYP_11 As Global.System.Data.DataColumn

        Private columnDAYP_12 As Global.System.Data.DataColumn

        Private columnWI_01 As Global.System.Data.DataColumn

        Private columnWI_02 As Global.System.Data.DataColumn

        Private columnWI_03 As Global.System.Data.DataColumn

        Private columnWI_04 As Global.System.Data.DataColumn

        Private columnWI_05 As Global.System.Data.DataColumn

        Private columnWI_06 As Global.System.Data.DataColumn

        Private columnWI_07 As Global.System.Data.DataColumn

        Private columnWI_08 As Global.System.Data.DataColumn

        Private columnWI_09 As Global.System.Data.DataColumn

        Private columnWI_10 As Global.System.Data.DataColumn

        Private columnWI_11 As Global.System.Data.DataColumn

        Private columnWI_12 As Global.System.Data.DataColumn

        Private columnOBSL_01 As Global.System.Data.DataColumn

        Private columnOBSL_02 As Global.System.Data.DataColumn

        Private columnOBSL_03 As Global.System.Data.DataColumn

        Private columnOBSL_04 As Global.System.Data.DataColumn

        Private columnOBSL_05 As Global.System.Data.DataColumn

        Private columnOBSL_06 As Global.System.Data.DataColumn

        Private columnOBSL_07 As Global.System.Data.DataColumn

        Private columnOBSL_08 As Global.System.Data.DataColumn

        Private columnOBSL_09 As Global.System.Data.DataColumn

        Private columnOBSL_10 As Global.System.Data.DataColumn

        Private columnOBSL_11 As Global.System.Data.DataColumn

        Private columnOBSL_12 As Global.System.Data.DataColumn

        Private columnRH_01 As Global.System.Data.DataColumn

        Private columnRH_02 As Global.System.Data.DataColumn

        Private columnRH_03 As Global.System.Data.DataColumn

        Private columnRH_04 As Global.System.Data.DataColumn

        Private columnRH_05 As Global.System.Data.DataColumn

        Private columnRH_06 As Global.System.Data.DataColumn

        Private columnRH_07 As Global.System.Data.DataColumn

        Private columnRH_08 As Global.System.Data.DataColumn

        Private columnRH_09 As Global.System.Data.DataColumn

        Private columnRH_10 As Global.System.Data.DataColumn

        Private columnRH_11 As Global.System.Data.DataColumn

        Private columnRH_12 As Global.System.Data.DataColumn

        Private columnUAV_01 As Global.System.Data.DataColumn

        Private columnUAV_02 As Global.System.Data.DataColumn

        Private columnUAV_03 As Global.System.Data.DataColumn

        Private columnUAV_04 As Global.System.Data.DataColumn

        Private columnUAV_05 As Global.System.Data.DataColumn

        Private columnUAV_06 As Global.System.Data.DataColumn

        Private columnUAV_07 As Global.System.Data.DataColumn

        Private columnUAV_08 As Global.System.Data.DataColumn

        Private columnUAV_09 As Global.System.Data.DataColumn

        Private columnUAV_10 As Global.System.Data.DataColumn

        Private columnUAV_11 As Global.System.Data.DataColumn

        Private columnUAV_12 As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblWPM1MORowChanging As tblWPM1MORowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblWPM1MORowChanged As tblWPM1MORowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblWPM1MORowDeleting As tblWPM1MORowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblWPM1MORowDeleted As tblWPM1MORowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblWPM1MO"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property WIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFNAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property STATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLON
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ELEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnELEV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMX_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMX_12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property OBMN_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBMN_12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SDTMX_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDTMX_09
            End Get
        End Property

    End Class

End Class
