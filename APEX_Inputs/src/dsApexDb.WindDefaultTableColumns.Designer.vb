Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblWINDMODataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWINDMORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblWINDMORow() As tblWINDMORow
            Return CType(Me.NewRow,tblWINDMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblWINDMORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWINDMORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblWINDMORowChangedEvent) Is Nothing) Then
                RaiseEvent tblWINDMORowChanged(Me, New tblWINDMORowChangeEvent(CType(e.Row,tblWINDMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblWINDMORowChangingEvent) Is Nothing) Then
                RaiseEvent tblWINDMORowChanging(Me, New tblWINDMORowChangeEvent(CType(e.Row,tblWINDMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblWINDMORowDeletedEvent) Is Nothing) Then
                RaiseEvent tblWINDMORowDeleted(Me, New tblWINDMORowChangeEvent(CType(e.Row,tblWINDMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblWINDMORowDeletingEvent) Is Nothing) Then
                RaiseEvent tblWINDMORowDeleting(Me, New tblWINDMORowChangeEvent(CType(e.Row,tblWINDMORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblWINDMORow(ByVal row As tblWINDMORow)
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
            attribute2.FixedValue = "tblWINDMODataTable"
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
    Partial Public Class tblWINDMO_DefaultDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblWINDMO_DefaultRow)
        
        Private columnWID As Global.System.Data.DataColumn
        
        Private columnSTATE As Global.System.Data.DataColumn
        
        Private columnSTATION As Global.System.Data.DataColumn
        
        Private columnLAT As Global.System.Data.DataColumn
        
        Private columnLON As Global.System.Data.DataColumn
        
        Private columnELEV As Global.System.Data.DataColumn
        
        Private columnWVL_01 As Global.System.Data.DataColumn
        
        Private columnWVL_02 As Global.System.Data.DataColumn
        
        Private columnWVL_03 As Global.System.Data.DataColumn
        
        Private columnWVL_04 As Global.System.Data.DataColumn
        
        Private columnWVL_05 As Global.System.Data.DataColumn
        
        Private columnWVL_06 As Global.System.Data.DataColumn
        
        Private columnWVL_07 As Global.System.Data.DataColumn
        
        Private columnWVL_08 As Global.System.Data.DataColumn
        
        Private columnWVL_09 As Global.System.Data.DataColumn
        
        Private columnWVL_10 As Global.System.Data.DataColumn
        
        Private columnWVL_11 As Global.System.Data.DataColumn
        
        Private columnWVL_12 As Global.System.Data.DataColumn
        
        Private columnDIR1_01 As Global.System.Data.DataColumn
        
        Private columnDIR1_02 As Global.System.Data.DataColumn
        
        Private columnDIR1_03 As Global.System.Data.DataColumn
        
        Private columnDIR1_04 As Global.System.Data.DataColumn
        
        Private columnDIR1_05 As Global.System.Data.DataColumn
        
        Private columnDIR1_06 As Global.System.Data.DataColumn
        
        Private columnDIR1_07 As Global.System.Data.DataColumn
        
        Private columnDIR1_08 As Global.System.Data.DataColumn
        
        Private columnDIR1_09 As Global.System.Data.DataColumn
        
        Private columnDIR1_10 As Global.System.Data.DataColumn
        
        Private columnDIR1_11 As Global.System.Data.DataColumn
        
        Private columnDIR1_12 As Global.System.Data.DataColumn
        
        Private columnDIR2_01 As Global.System.Data.DataColumn
        
        Private columnDIR2_02 As Global.System.Data.DataColumn
        
        Private columnDIR2_03 As Global.System.Data.DataColumn
        
        Private columnDIR2_04 As Global.System.Data.DataColumn
        
        Private columnDIR2_05 As Global.System.Data.DataColumn
        
        Private columnDIR2_06 As Global.System.Data.DataColumn
        
        Private columnDIR2_07 As Global.System.Data.DataColumn
        
        Private columnDIR2_08 As Global.System.Data.DataColumn
        
        Private columnDIR2_09 As Global.System.Data.DataColumn
        
        Private columnDIR2_10 As Global.System.Data.DataColumn
        
        Private columnDIR2_11 As Global.System.Data.DataColumn
        
        Private columnDIR2_12 As Global.System.Data.DataColumn
        
        Private columnDIR3_01 As Global.System.Data.DataColumn
        
        Private columnDIR3_02 As Global.System.Data.DataColumn
        
        Private columnDIR3_03 As Global.System.Data.DataColumn
        
        Private columnDIR3_04 As Global.System.Data.DataColumn
        
        Private columnDIR3_05 As Global.System.Data.DataColumn
        
        Private columnDIR3_06 As Global.System.Data.DataColumn
        
        Private columnDIR3_07 As Global.System.Data.DataColumn
        
        Private columnDIR3_08 As Global.System.Data.DataColumn
        
        Private columnDIR3_09 As Global.System.Data.DataColumn
        
        Private columnDIR3_10 As Global.System.Data.DataColumn
        
        Private columnDIR3_11 As Global.System.Data.DataColumn
        
        Private columnDIR3_12 As Global.System.Data.DataColumn
        
        Private columnDIR4_01 As Global.System.Data.DataColumn
        
        Private columnDIR4_02 As Global.System.Data.DataColumn
        
        Private columnDIR4_03 As Global.System.Data.DataColumn
        
        Private columnDIR4_04 As Global.System.Data.DataColumn
        
        Private columnDIR4_05 As Global.System.Data.DataColumn
        
        Private columnDIR4_06 As Global.System.Data.DataColumn
        
        Private columnDIR4_07 As Global.System.Data.DataColumn
        
        Private columnDIR4_08 As Global.System.Data.DataColumn
        
        Private columnDIR4_09 As Global.System.Data.DataColumn
        
        Private columnDIR4_10 As Global.System.Data.DataColumn
        
        Private columnDIR4_11 As Global.System.Data.DataColumn
        
        Private columnDIR4_12 As Global.System.Data.DataColumn
        
        Private columnDIR5_01 As Global.System.Data.DataColumn
        
        Private columnDIR5_02 As Global.System.Data.DataColumn
        
        Private columnDIR5_03 As Global.System.Data.DataColumn
        
        Private columnDIR5_04 As Global.System.Data.DataColumn
        
        Private columnDIR5_05 As Global.System.Data.DataColumn
        
        Private columnDIR5_06 As Global.System.Data.DataColumn
        
        Private columnDIR5_07 As Global.System.Data.DataColumn
        
        Private columnDIR5_08 As Global.System.Data.DataColumn
        
        Private columnDIR5_09 As Global.System.Data.DataColumn
        
        Private columnDIR5_10 As Global.System.Data.DataColumn
        
        Private columnDIR5_11 As Global.System.Data.DataColumn
        
        Private columnDIR5_12 As Global.System.Data.DataColumn
        
        Private columnDIR6_01 As Global.System.Data.DataColumn
        
        Private columnDIR6_02 As Global.System.Data.DataColumn
        
        Private columnDIR6_03 As Global.System.Data.DataColumn
        
        Private columnDIR6_04 As Global.System.Data.DataColumn
        
        Private columnDIR6_05 As Global.System.Data.DataColumn
        
        Private columnDIR6_06 As Global.System.Data.DataColumn
        
        Private columnDIR6_07 As Global.System.Data.DataColumn
        
        Private columnDIR6_08 As Global.System.Data.DataColumn
        
        Private columnDIR6_09 As Global.System.Data.DataColumn
        
        Private columnDIR6_10 As Global.System.Data.DataColumn
        
        Private columnDIR6_11 As Global.System.Data.DataColumn
        
        Private columnDIR6_12 As Global.System.Data.DataColumn
        
        Private columnDIR7_01 As Global.System.Data.DataColumn
        
        Private columnDIR7_02 As Global.System.Data.DataColumn
        
        Private columnDIR7_03 As Global.System.Data.DataColumn
        
        Private columnDIR7_04 As Global.System.Data.DataColumn
        
        Private columnDIR7_05 As Global.System.Data.DataColumn
        
        Private columnDIR7_06 As Global.System.Data.DataColumn
        
        Private columnDIR7_07 As Global.System.Data.DataColumn
        
        Private columnDIR7_08 As Global.System.Data.DataColumn
        
        Private columnDIR7_09 As Global.System.Data.DataColumn
        
        Private columnDIR7_10 As Global.System.Data.DataColumn
        
        Private columnDIR7_11 As Global.System.Data.DataColumn
        
        Private columnDIR7_12 As Global.System.Data.DataColumn
        
        Private columnDIR8_01 As Global.System.Data.DataColumn
        
        Private columnDIR8_02 As Global.System.Data.DataColumn
        
        Private columnDIR8_03 As Global.System.Data.DataColumn
        
        Private columnDIR8_04 As Global.System.Data.DataColumn
        
        Private columnDIR8_05 As Global.System.Data.DataColumn
        
        Private columnDIR8_06 As Global.System.Data.DataColumn
        
        Private columnDIR8_07 As Global.System.Data.DataColumn
        
        Private columnDIR8_08 As Global.System.Data.DataColumn
        
        Private columnDIR8_09 As Global.System.Data.DataColumn
        
        Private columnDIR8_10 As Global.System.Data.DataColumn
        
        Private columnDIR8_11 As Global.System.Data.DataColumn
        
        Private columnDIR8_12 As Global.System.Data.DataColumn
        
        Private columnDIR9_01 As Global.System.Data.DataColumn
        
        Private columnDIR9_02 As Global.System.Data.DataColumn
        
        Private columnDIR9_03 As Global.System.Data.DataColumn
        
        Private columnDIR9_04 As Global.System.Data.DataColumn
        
        Private columnDIR9_05 As Global.System.Data.DataColumn
        
        Private columnDIR9_06 As Global.System.Data.DataColumn
        
        Private columnDIR9_07 As Global.System.Data.DataColumn
        
        Private columnDIR9_08 As Global.System.Data.DataColumn
        
        Private columnDIR9_09 As Global.System.Data.DataColumn
        
        Private columnDIR9_10 As Global.System.Data.DataColumn
        
        Private columnDIR9_11 As Global.System.Data.DataColumn
        
        Private columnDIR9_12 As Global.System.Data.DataColumn
        
        Private columnDIR10_01 As Global.System.Data.DataColumn
        
        Private columnDIR10_02 As Global.System.Data.DataColumn
        
        Private columnDIR10_03 As Global.System.Data.DataColumn
        
        Private columnDIR10_04 As Global.System.Data.DataColumn
        
        Private columnDIR10_05 As Global.System.Data.DataColumn
        
        Private columnDIR10_06 As Global.System.Data.DataColumn
        
        Private columnDIR10_07 As Global.System.Data.DataColumn
        
        Private columnDIR10_08 As Global.System.Data.DataColumn
        
        Private columnDIR10_09 As Global.System.Data.DataColumn
        
        Private columnDIR10_10 As Global.System.Data.DataColumn
        
        Private columnDIR10_11 As Global.System.Data.DataColumn
        
        Private columnDIR10_12 As Global.System.Data.DataColumn
        
        Private columnDIR11_01 As Global.System.Data.DataColumn
        
        Private columnDIR11_02 As Global.System.Data.DataColumn
        
        Private columnDIR11_03 As Global.System.Data.DataColumn
        
        Private columnDIR11_04 As Global.System.Data.DataColumn
        
        Private columnDIR11_05 As Global.System.Data.DataColumn
        
        Private columnDIR11_06 As Global.System.Data.DataColumn
        
        Private columnDIR11_07 As Global.System.Data.DataColumn
        
        Private columnDIR11_08 As Global.System.Data.DataColumn
        
        Private columnDIR11_09 As Global.System.Data.DataColumn
        
        Private columnDIR11_10 As Global.System.Data.DataColumn
        
        Private columnDIR11_11 As Global.System.Data.DataColumn
        
        Private columnDIR11_12 As Global.System.Data.DataColumn
        
        Private columnDIR12_01 As Global.System.Data.DataColumn
        
        Private columnDIR12_02 As Global.System.Data.DataColumn
        
        Private columnDIR12_03 As Global.System.Data.DataColumn
        
        Private columnDIR12_04 As Global.System.Data.DataColumn
        
        Private columnDIR12_05 As Global.System.Data.DataColumn
        
        Private columnDIR12_06 As Global.System.Data.DataColumn
        
        Private columnDIR12_07 As Global.System.Data.DataColumn
        
        Private columnDIR12_08 As Global.System.Data.DataColumn
        
        Private columnDIR12_09 As Global.System.Data.DataColumn
        
        Private columnDIR12_10 As Global.System.Data.DataColumn
        
        Private columnDIR12_11 As Global.System.Data.DataColumn
        
        Private columnDIR12_12 As Global.System.Data.DataColumn
        
        Private columnDIR13_01 As Global.System.Data.DataColumn
        
        Private columnDIR13_02 As Global.System.Data.DataColumn
        
        Private columnDIR13_03 As Global.System.Data.DataColumn
        
        Private columnDIR13_04 As Global.System.Data.DataColumn
        
        Private columnDIR13_05 As Global.System.Data.DataColumn
        
        Private columnDIR13_06 As Global.System.Data.DataColumn
        
        Private columnDIR13_07 As Global.System.Data.DataColumn
        
        Private columnDIR13_08 As Global.System.Data.DataColumn
        
        Private columnDIR13_09 As Global.System.Data.DataColumn
        
        Private columnDIR13_10 As Global.System.Data.DataColumn
        
        Private columnDIR13_11 As Global.System.Data.DataColumn
        
        Private columnDIR13_12 As Global.System.Data.DataColumn
        
        Private columnDIR14_01 As Global.System.Data.DataColumn
        
        Private columnDIR14_02 As Global.System.Data.DataColumn
        
        Private columnDIR14_03 As Global.System.Data.DataColumn
        
        Private columnDIR14_04 As Global.System.Data.DataColumn
        
        Private columnDIR14_05 As Global.System.Data.DataColumn
        
        Private columnDIR14_06 As Global.System.Data.DataColumn
        
        Private columnDIR14_07 As Global.System.Data.DataColumn
        
        Private columnDIR14_08 As Global.System.Data.DataColumn
        
        Private columnDIR14_09 As Global.System.Data.DataColumn
        
        Private columnDIR14_10 As Global.System.Data.DataColumn
        
        Private columnDIR14_11 As Global.System.Data.DataColumn
        
        Private columnDIR14_12 As Global.System.Data.DataColumn
        
        Private columnDIR15_01 As Global.System.Data.DataColumn
        
        Private columnDIR15_02 As Global.System.Data.DataColumn
        
        Private columnDIR15_03 As Global.System.Data.DataColumn
        
        Private columnDIR15_04 As Global.System.Data.DataColumn
        
        Private columnDIR15_05 As Global.System.Data.DataColumn
        
        Private columnDIR15_06 As Global.System.Data.DataColumn
        
        Private columnDIR15_07 As Global.System.Data.DataColumn
        
        Private columnDIR15_08 As Global.System.Data.DataColumn
        
        Private columnDIR15_09 As Global.System.Data.DataColumn
        
        Private columnDIR15_10 As Global.System.Data.DataColumn
        
        Private columnDIR15_11 As Global.System.Data.DataColumn
        
        Private columnDIR15_12 As Global.System.Data.DataColumn
        
        Private columnDIR16_01 As Global.System.Data.DataColumn
        
        Private columnDIR16_02 As Global.System.Data.DataColumn
        
        Private columnDIR16_03 As Global.System.Data.DataColumn
        
        Private columnDIR16_04 As Global.System.Data.DataColumn
        
        Private columnDIR16_05 As Global.System.Data.DataColumn
        
        Private columnDIR16_06 As Global.System.Data.DataColumn
        
        Private columnDIR16_07 As Global.System.Data.DataColumn
        
        Private columnDIR16_08 As Global.System.Data.DataColumn
        
        Private columnDIR16_09 As Global.System.Data.DataColumn
        
        Private columnDIR16_10 As Global.System.Data.DataColumn
        
        Private columnDIR16_11 As Global.System.Data.DataColumn
        
        Private columnDIR16_12 As Global.System.Data.DataColumn
        
        Private columnDATETOUCHED As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWINDMO_DefaultRowChanging As tblWINDMO_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWINDMO_DefaultRowChanged As tblWINDMO_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWINDMO_DefaultRowDeleting As tblWINDMO_DefaultRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblWINDMO_DefaultRowDeleted As tblWINDMO_DefaultRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblWINDMO_Default"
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
        Public ReadOnly Property WIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ELEVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnELEV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WVL_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWVL_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR1_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR1_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR2_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR2_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR2_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR2_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR2_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR2_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR2_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR2_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIR2_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIR2_05
            End Get
        End Property
        
    End Class
    
End Class
