<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsApexDb"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    Private tabletblPESTCOM As tblPESTCOMDataTable
    
    Private tabletblPESTCOM_Default As tblPESTCOM_DefaultDataTable
    
    Private tabletblFERTCOM As tblFERTCOMDataTable
    
    Private tabletblFERTCOM_Default As tblFERTCOM_DefaultDataTable
    
    Private tabletblTILLCOM As tblTILLCOMDataTable
    
    Private tabletblTILLCOM_Default As tblTILLCOM_DefaultDataTable
    
    Private tabletblWPM1MO_Default As tblWPM1MO_DefaultDataTable
    
    Private tabletblWPM1MO As tblWPM1MODataTable
    
    Private tabletblWINDMO As tblWINDMODataTable
    
    Private tabletblWINDMO_Default As tblWINDMO_DefaultDataTable
    
    Private tabletblSUBAREA_Def As tblSUBAREA_DefDataTable
    
    Private tabletblSOIL_COMP_Def As tblSOIL_COMP_DefDataTable
    
    Private tabletblSOIL_LAYER_Def As tblSOIL_LAYER_DefDataTable
    
    Private tabletblAPEXCONT_Def As tblAPEXCONT_DefDataTable
    
    Private tabletblAPEXSITE_Def As tblAPEXSITE_DefDataTable
    
    Private tabletblAPEXHERD_Def As tblAPEXHERD_DefDataTable
    
    Private tabletblCROP_Def As tblCROP_DefDataTable
    
    Private tabletblCROPCOM As tblCROPCOMDataTable
    
    Private tabletblCROPCOM_Default As tblCROPCOM_DefaultDataTable
    
    Private tabletblAPEXPARM_Def As tblAPEXPARM_DefDataTable
    
    Private tabletblPEST_Def As tblPEST_DefDataTable
    
    Private tabletblTILL_Def As tblTILL_DefDataTable
    
    Private tabletblFERT_Def As tblFERT_DefDataTable
    
    Private tabletblWPM1MO_Def As tblWPM1MO_DefDataTable
    
    Private tabletblWINDMO_Def As tblWINDMO_DefDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblPESTCOM")) Is Nothing) Then
                MyBase.Tables.Add(New tblPESTCOMDataTable(ds.Tables("tblPESTCOM")))
            End If
            If (Not (ds.Tables("tblPESTCOM_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblPESTCOM_DefaultDataTable(ds.Tables("tblPESTCOM_Default")))
            End If
            If (Not (ds.Tables("tblFERTCOM")) Is Nothing) Then
                MyBase.Tables.Add(New tblFERTCOMDataTable(ds.Tables("tblFERTCOM")))
            End If
            If (Not (ds.Tables("tblFERTCOM_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblFERTCOM_DefaultDataTable(ds.Tables("tblFERTCOM_Default")))
            End If
            If (Not (ds.Tables("tblTILLCOM")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILLCOMDataTable(ds.Tables("tblTILLCOM")))
            End If
            If (Not (ds.Tables("tblTILLCOM_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILLCOM_DefaultDataTable(ds.Tables("tblTILLCOM_Default")))
            End If
            If (Not (ds.Tables("tblWPM1MO_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MO_DefaultDataTable(ds.Tables("tblWPM1MO_Default")))
            End If
            If (Not (ds.Tables("tblWPM1MO")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MODataTable(ds.Tables("tblWPM1MO")))
            End If
            If (Not (ds.Tables("tblWINDMO")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMODataTable(ds.Tables("tblWINDMO")))
            End If
            If (Not (ds.Tables("tblWINDMO_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMO_DefaultDataTable(ds.Tables("tblWINDMO_Default")))
            End If
            If (Not (ds.Tables("tblSUBAREA_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblSUBAREA_DefDataTable(ds.Tables("tblSUBAREA_Def")))
            End If
            If (Not (ds.Tables("tblSOIL_COMP_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_COMP_DefDataTable(ds.Tables("tblSOIL_COMP_Def")))
            End If
            If (Not (ds.Tables("tblSOIL_LAYER_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblSOIL_LAYER_DefDataTable(ds.Tables("tblSOIL_LAYER_Def")))
            End If
            If (Not (ds.Tables("tblAPEXCONT_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblAPEXCONT_DefDataTable(ds.Tables("tblAPEXCONT_Def")))
            End If
            If (Not (ds.Tables("tblAPEXSITE_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblAPEXSITE_DefDataTable(ds.Tables("tblAPEXSITE_Def")))
            End If
            If (Not (ds.Tables("tblAPEXHERD_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblAPEXHERD_DefDataTable(ds.Tables("tblAPEXHERD_Def")))
            End If
            If (Not (ds.Tables("tblCROP_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROP_DefDataTable(ds.Tables("tblCROP_Def")))
            End If
            If (Not (ds.Tables("tblCROPCOM")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROPCOMDataTable(ds.Tables("tblCROPCOM")))
            End If
            If (Not (ds.Tables("tblCROPCOM_Default")) Is Nothing) Then
                MyBase.Tables.Add(New tblCROPCOM_DefaultDataTable(ds.Tables("tblCROPCOM_Default")))
            End If
            If (Not (ds.Tables("tblAPEXPARM_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblAPEXPARM_DefDataTable(ds.Tables("tblAPEXPARM_Def")))
            End If
            If (Not (ds.Tables("tblPEST_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblPEST_DefDataTable(ds.Tables("tblPEST_Def")))
            End If
            If (Not (ds.Tables("tblTILL_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblTILL_DefDataTable(ds.Tables("tblTILL_Def")))
            End If
            If (Not (ds.Tables("tblFERT_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblFERT_DefDataTable(ds.Tables("tblFERT_Def")))
            End If
            If (Not (ds.Tables("tblWPM1MO_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblWPM1MO_DefDataTable(ds.Tables("tblWPM1MO_Def")))
            End If
            If (Not (ds.Tables("tblWINDMO_Def")) Is Nothing) Then
                MyBase.Tables.Add(New tblWINDMO_DefDataTable(ds.Tables("tblWINDMO_Def")))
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
    Public ReadOnly Property tblPESTCOM() As tblPESTCOMDataTable
        Get
            Return Me.tabletblPESTCOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPESTCOM_Default() As tblPESTCOM_DefaultDataTable
        Get
            Return Me.tabletblPESTCOM_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFERTCOM() As tblFERTCOMDataTable
        Get
            Return Me.tabletblFERTCOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFERTCOM_Default() As tblFERTCOM_DefaultDataTable
        Get
            Return Me.tabletblFERTCOM_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTILLCOM() As tblTILLCOMDataTable
        Get
            Return Me.tabletblTILLCOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTILLCOM_Default() As tblTILLCOM_DefaultDataTable
        Get
            Return Me.tabletblTILLCOM_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWPM1MO_Default() As tblWPM1MO_DefaultDataTable
        Get
            Return Me.tabletblWPM1MO_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWPM1MO() As tblWPM1MODataTable
        Get
            Return Me.tabletblWPM1MO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWINDMO() As tblWINDMODataTable
        Get
            Return Me.tabletblWINDMO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWINDMO_Default() As tblWINDMO_DefaultDataTable
        Get
            Return Me.tabletblWINDMO_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSUBAREA_Def() As tblSUBAREA_DefDataTable
        Get
            Return Me.tabletblSUBAREA_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSOIL_COMP_Def() As tblSOIL_COMP_DefDataTable
        Get
            Return Me.tabletblSOIL_COMP_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSOIL_LAYER_Def() As tblSOIL_LAYER_DefDataTable
        Get
            Return Me.tabletblSOIL_LAYER_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAPEXCONT_Def() As tblAPEXCONT_DefDataTable
        Get
            Return Me.tabletblAPEXCONT_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAPEXSITE_Def() As tblAPEXSITE_DefDataTable
        Get
            Return Me.tabletblAPEXSITE_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAPEXHERD_Def() As tblAPEXHERD_DefDataTable
        Get
            Return Me.tabletblAPEXHERD_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCROP_Def() As tblCROP_DefDataTable
        Get
            Return Me.tabletblCROP_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCROPCOM() As tblCROPCOMDataTable
        Get
            Return Me.tabletblCROPCOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCROPCOM_Default() As tblCROPCOM_DefaultDataTable
        Get
            Return Me.tabletblCROPCOM_Default
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAPEXPARM_Def() As tblAPEXPARM_DefDataTable
        Get
            Return Me.tabletblAPEXPARM_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPEST_Def() As tblPEST_DefDataTable
        Get
            Return Me.tabletblPEST_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTILL_Def() As tblTILL_DefDataTable
        Get
            Return Me.tabletblTILL_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFERT_Def() As tblFERT_DefDataTable
        Get
            Return Me.tabletblFERT_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWPM1MO_Def() As tblWPM1MO_DefDataTable
        Get
            Return Me.tabletblWPM1MO_Def
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWINDMO_Def() As tblWINDMO_DefDataTable
        Get
            Return Me.tabletblWINDMO_Def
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
        Dim cln As dsApexDb = CType(MyBase.Clone,dsApexDb)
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
    
End Class
