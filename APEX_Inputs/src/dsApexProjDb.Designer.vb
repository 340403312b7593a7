Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsApexProjDb"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsApexProjDb
	Inherits Global.System.Data.DataSet
	
	Private tableAPEXSITE As APEXSITEDataTable
	
	Private tableAPEXHERD As APEXHERDDataTable
	
	Private tableAPEXSOIL_LAYER As APEXSOIL_LAYERDataTable
	
	Private tableAPEXSOIL_COMP As APEXSOIL_COMPDataTable
	
	Private tableAPEXCONT As APEXCONTDataTable
	
	Private tableAPEXPARM As APEXPARMDataTable
	
	Private tableSUBAREA As SUBAREADataTable
	
	Private relationAPEXSOIL_COMPAPEXSOIL_LAYER As Global.System.Data.DataRelation
	
	Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Sub New()
		MyBase.New
		Me.BeginInit
		Me.InitClass
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
		MyBase.New(info, context, false)
		If (Me.IsBinarySerialized(info, context) = true) Then
			Me.InitVars(false)
			Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
			Return
		End If
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
		If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
			ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("APEXSITE")) Is Nothing) Then
				MyBase.Tables.Add(New APEXSITEDataTable(ds.Tables("APEXSITE")))
			End If
			If (Not (ds.Tables("APEXHERD")) Is Nothing) Then
				MyBase.Tables.Add(New APEXHERDDataTable(ds.Tables("APEXHERD")))
			End If
			If (Not (ds.Tables("APEXSOIL_LAYER")) Is Nothing) Then
				MyBase.Tables.Add(New APEXSOIL_LAYERDataTable(ds.Tables("APEXSOIL_LAYER")))
			End If
			If (Not (ds.Tables("APEXSOIL_COMP")) Is Nothing) Then
				MyBase.Tables.Add(New APEXSOIL_COMPDataTable(ds.Tables("APEXSOIL_COMP")))
			End If
			If (Not (ds.Tables("APEXCONT")) Is Nothing) Then
				MyBase.Tables.Add(New APEXCONTDataTable(ds.Tables("APEXCONT")))
			End If
			If (Not (ds.Tables("APEXPARM")) Is Nothing) Then
				MyBase.Tables.Add(New APEXPARMDataTable(ds.Tables("APEXPARM")))
			End If
			If (Not (ds.Tables("SUBAREA")) Is Nothing) Then
				MyBase.Tables.Add(New SUBAREADataTable(ds.Tables("SUBAREA")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
		End If
		Me.GetSerializationData(info, context)
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property APEXSITE() As APEXSITEDataTable
		Get
			Return Me.tableAPEXSITE
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property APEXHERD() As APEXHERDDataTable
		Get
			Return Me.tableAPEXHERD
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property APEXSOIL_LAYER() As APEXSOIL_LAYERDataTable
		Get
			Return Me.tableAPEXSOIL_LAYER
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property APEXSOIL_COMP() As APEXSOIL_COMPDataTable
		Get
			Return Me.tableAPEXSOIL_COMP
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property APEXCONT() As APEXCONTDataTable
		Get
			Return Me.tableAPEXCONT
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property APEXPARM() As APEXPARMDataTable
		Get
			Return Me.tableAPEXPARM
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property SUBAREA() As SUBAREADataTable
		Get
			Return Me.tableSUBAREA
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.BrowsableAttribute(true),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
	Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
		Get
			Return Me._schemaSerializationMode
		End Get
		Set
			Me._schemaSerializationMode = value
		End Set
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
		Get
			Return MyBase.Tables
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
		Get
			Return MyBase.Relations
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Sub InitializeDerivedDataSet()
		Me.BeginInit
		Me.InitClass
		Me.EndInit
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Overrides Function Clone() As Global.System.Data.DataSet
		Dim cln As dsApexProjDb = CType(MyBase.Clone,dsApexProjDb)
		cln.InitVars
		cln.SchemaSerializationMode = Me.SchemaSerializationMode
		Return cln
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
		If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Me.Reset
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
			ds.ReadXml(reader)
			If (Not (ds.Tables("APEXSITE")) Is Nothing) Then
				MyBase.Tables.Add(New APEXSITEDataTable(ds.Tables("APEXSITE")))
			End If
			If (Not (ds.Tables("APEXHERD")) Is Nothing) Then
				MyBase.Tables.Add(New APEXHERDDataTable(ds.Tables("APEXHERD")))
			End If
			If (Not (ds.Tables("APEXSOIL_LAYER")) Is Nothing) Then
				MyBase.Tables.Add(New APEXSOIL_LAYERDataTable(ds.Tables("APEXSOIL_LAYER")))
			End If
			If (Not (ds.Tables("APEXSOIL_COMP")) Is Nothing) Then
				MyBase.Tables.Add(New APEXSOIL_COMPDataTable(ds.Tables("APEXSOIL_COMP")))
			End If
			If (Not (ds.Tables("APEXCONT")) Is Nothing) Then
				MyBase.Tables.Add(New APEXCONTDataTable(ds.Tables("APEXCONT")))
			End If
			If (Not (ds.Tables("APEXPARM")) Is Nothing) Then
				MyBase.Tables.Add(New APEXPARMDataTable(ds.Tables("APEXPARM")))
			End If
			If (Not (ds.Tables("SUBAREA")) Is Nothing) Then
				MyBase.Tables.Add(New SUBAREADataTable(ds.Tables("SUBAREA")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.ReadXml(reader)
			Me.InitVars
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
		Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
		Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Friend Overloads Sub InitVars()
		Me.InitVars(true)
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		Me.tableAPEXSITE = CType(MyBase.Tables("APEXSITE"),APEXSITEDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAPEXSITE) Is Nothing) Then
				Me.tableAPEXSITE.InitVars
			End If
		End If
		Me.tableAPEXHERD = CType(MyBase.Tables("APEXHERD"),APEXHERDDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAPEXHERD) Is Nothing) Then
				Me.tableAPEXHERD.InitVars
			End If
		End If
		Me.tableAPEXSOIL_LAYER = CType(MyBase.Tables("APEXSOIL_LAYER"),APEXSOIL_LAYERDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAPEXSOIL_LAYER) Is Nothing) Then
				Me.tableAPEXSOIL_LAYER.InitVars
			End If
		End If
		Me.tableAPEXSOIL_COMP = CType(MyBase.Tables("APEXSOIL_COMP"),APEXSOIL_COMPDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAPEXSOIL_COMP) Is Nothing) Then
				Me.tableAPEXSOIL_COMP.InitVars
			End If
		End If
		Me.tableAPEXCONT = CType(MyBase.Tables("APEXCONT"),APEXCONTDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAPEXCONT) Is Nothing) Then
				Me.tableAPEXCONT.InitVars
			End If
		End If
		Me.tableAPEXPARM = CType(MyBase.Tables("APEXPARM"),APEXPARMDataTable)
		If (initTable = true) Then
			If (Not (Me.tableAPEXPARM) Is Nothing) Then
				Me.tableAPEXPARM.InitVars
			End If
		End If
		Me.tableSUBAREA = CType(MyBase.Tables("SUBAREA"),SUBAREADataTable)
		If (initTable = true) Then
			If (Not (Me.tableSUBAREA) Is Nothing) Then
				Me.tableSUBAREA.InitVars
			End If
		End If
		Me.relationAPEXSOIL_COMPAPEXSOIL_LAYER = Me.Relations("APEXSOIL_COMPAPEXSOIL_LAYER")
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Sub InitClass()
		Me.DataSetName = "dsApexProjDb"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/dsApexProjDb.xsd"
		Me.EnforceConstraints = true
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tableAPEXSITE = New APEXSITEDataTable
		MyBase.Tables.Add(Me.tableAPEXSITE)
		Me.tableAPEXHERD = New APEXHERDDataTable
		MyBase.Tables.Add(Me.tableAPEXHERD)
		Me.tableAPEXSOIL_LAYER = New APEXSOIL_LAYERDataTable
		MyBase.Tables.Add(Me.tableAPEXSOIL_LAYER)
		Me.tableAPEXSOIL_COMP = New APEXSOIL_COMPDataTable
		MyBase.Tables.Add(Me.tableAPEXSOIL_COMP)
		Me.tableAPEXCONT = New APEXCONTDataTable
		MyBase.Tables.Add(Me.tableAPEXCONT)
		Me.tableAPEXPARM = New APEXPARMDataTable
		MyBase.Tables.Add(Me.tableAPEXPARM)
		Me.tableSUBAREA = New SUBAREADataTable
		MyBase.Tables.Add(Me.tableSUBAREA)
		Dim fkc As Global.System.Data.ForeignKeyConstraint
		fkc = New Global.System.Data.ForeignKeyConstraint("APEXSOIL_COMPAPEXSOIL_LAYER", New Global.System.Data.DataColumn() {Me.tableAPEXSOIL_COMP.SIDColumn}, New Global.System.Data.DataColumn() {Me.tableAPEXSOIL_LAYER.SIDColumn})
		Me.tableAPEXSOIL_LAYER.Constraints.Add(fkc)
		fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
		fkc.DeleteRule = Global.System.Data.Rule.Cascade
		fkc.UpdateRule = Global.System.Data.Rule.Cascade
		Me.relationAPEXSOIL_COMPAPEXSOIL_LAYER = New Global.System.Data.DataRelation("APEXSOIL_COMPAPEXSOIL_LAYER", New Global.System.Data.DataColumn() {Me.tableAPEXSOIL_COMP.SIDColumn}, New Global.System.Data.DataColumn() {Me.tableAPEXSOIL_LAYER.SIDColumn}, false)
		Me.Relations.Add(Me.relationAPEXSOIL_COMPAPEXSOIL_LAYER)
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeAPEXSITE() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeAPEXHERD() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeAPEXSOIL_LAYER() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeAPEXSOIL_COMP() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeAPEXCONT() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeAPEXPARM() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Function ShouldSerializeSUBAREA() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
		Dim ds As dsApexProjDb = New dsApexProjDb
		Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
		Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
		Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
		any.Namespace = ds.Namespace
		sequence.Items.Add(any)
		type.Particle = sequence
		Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
		If xs.Contains(dsSchema.TargetNamespace) Then
			Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
			Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
	Partial Public Class APEXSITEDataTable
		Inherits Global.System.Data.TypedTableBase(Of APEXSITERow)
		
		Private columnSITE_ID As Global.System.Data.DataColumn
		
		Private columnCmt1 As Global.System.Data.DataColumn
		
		Private columnCmt2 As Global.System.Data.DataColumn
		
		Private columnCmt3 As Global.System.Data.DataColumn
		
		Private columnYLAT As Global.System.Data.DataColumn
		
		Private columnYLOG As Global.System.Data.DataColumn
		
		Private columnELEV As Global.System.Data.DataColumn
		
		Private columnAPM As Global.System.Data.DataColumn
		
		Private columnCO2X As Global.System.Data.DataColumn
		
		Private columnCQNX As Global.System.Data.DataColumn
		
		Private columnRFNX As Global.System.Data.DataColumn
		
		Private columnUPR As Global.System.Data.DataColumn
		
		Private columnUNR As Global.System.Data.DataColumn
		
		Private columnFIR0 As Global.System.Data.DataColumn
		
		Private columnGWSP As Global.System.Data.DataColumn
		
		Private columnBCHL As Global.System.Data.DataColumn
		
		Private columnBCHS As Global.System.Data.DataColumn
		
		Private columnCmt6 As Global.System.Data.DataColumn
		
		Private columnIWPM_1 As Global.System.Data.DataColumn
		
		Private columnIWPM_2 As Global.System.Data.DataColumn
		
		Private columnIWPM_3 As Global.System.Data.DataColumn
		
		Private columnIWPM_4 As Global.System.Data.DataColumn
		
		Private columnIWPM_5 As Global.System.Data.DataColumn
		
		Private columnIWPM_6 As Global.System.Data.DataColumn
		
		Private columnIWPM_7 As Global.System.Data.DataColumn
		
		Private columnIWPM_8 As Global.System.Data.DataColumn
		
		Private columnIWPM_9 As Global.System.Data.DataColumn
		
		Private columnIWPM_10 As Global.System.Data.DataColumn
		
		Private columnFWSA_1 As Global.System.Data.DataColumn
		
		Private columnFWSA_2 As Global.System.Data.DataColumn
		
		Private columnFWSA_3 As Global.System.Data.DataColumn
		
		Private columnFWSA_4 As Global.System.Data.DataColumn
		
		Private columnFWSA_5 As Global.System.Data.DataColumn
		
		Private columnFWSA_6 As Global.System.Data.DataColumn
		
		Private columnFWSA_7 As Global.System.Data.DataColumn
		
		Private columnFWSA_8 As Global.System.Data.DataColumn
		
		Private columnFWSA_9 As Global.System.Data.DataColumn
		
		Private columnFWSA_10 As Global.System.Data.DataColumn
		
		Private columnFPSO1 As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "APEXSITE"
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
		Public ReadOnly Property SITE_IDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSITE_ID
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property Cmt1Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnCmt1
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property Cmt2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnCmt2
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property Cmt3Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnCmt3
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property YLATColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnYLAT
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property YLOGColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnYLOG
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
		Public ReadOnly Property APMColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnAPM
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property CO2XColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnCO2X
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property CQNXColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnCQNX
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property RFNXColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRFNX
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public ReadOnly Property UPRColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnUPR
			End Get
		End Property
		
	End Class
	
End Class
