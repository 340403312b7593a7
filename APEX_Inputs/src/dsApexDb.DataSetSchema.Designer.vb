Option Strict Off
Option Explicit On

Partial Public Class dsApexDb
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tabletblPESTCOM = CType(MyBase.Tables("tblPESTCOM"),tblPESTCOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPESTCOM) Is Nothing) Then
                Me.tabletblPESTCOM.InitVars
            End If
        End If
        Me.tabletblPESTCOM_Default = CType(MyBase.Tables("tblPESTCOM_Default"),tblPESTCOM_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPESTCOM_Default) Is Nothing) Then
                Me.tabletblPESTCOM_Default.InitVars
            End If
        End If
        Me.tabletblFERTCOM = CType(MyBase.Tables("tblFERTCOM"),tblFERTCOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFERTCOM) Is Nothing) Then
                Me.tabletblFERTCOM.InitVars
            End If
        End If
        Me.tabletblFERTCOM_Default = CType(MyBase.Tables("tblFERTCOM_Default"),tblFERTCOM_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFERTCOM_Default) Is Nothing) Then
                Me.tabletblFERTCOM_Default.InitVars
            End If
        End If
        Me.tabletblTILLCOM = CType(MyBase.Tables("tblTILLCOM"),tblTILLCOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTILLCOM) Is Nothing) Then
                Me.tabletblTILLCOM.InitVars
            End If
        End If
        Me.tabletblTILLCOM_Default = CType(MyBase.Tables("tblTILLCOM_Default"),tblTILLCOM_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTILLCOM_Default) Is Nothing) Then
                Me.tabletblTILLCOM_Default.InitVars
            End If
        End If
        Me.tabletblWPM1MO_Default = CType(MyBase.Tables("tblWPM1MO_Default"),tblWPM1MO_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWPM1MO_Default) Is Nothing) Then
                Me.tabletblWPM1MO_Default.InitVars
            End If
        End If
        Me.tabletblWPM1MO = CType(MyBase.Tables("tblWPM1MO"),tblWPM1MODataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWPM1MO) Is Nothing) Then
                Me.tabletblWPM1MO.InitVars
            End If
        End If
        Me.tabletblWINDMO = CType(MyBase.Tables("tblWINDMO"),tblWINDMODataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWINDMO) Is Nothing) Then
                Me.tabletblWINDMO.InitVars
            End If
        End If
        Me.tabletblWINDMO_Default = CType(MyBase.Tables("tblWINDMO_Default"),tblWINDMO_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWINDMO_Default) Is Nothing) Then
                Me.tabletblWINDMO_Default.InitVars
            End If
        End If
        Me.tabletblSUBAREA_Def = CType(MyBase.Tables("tblSUBAREA_Def"),tblSUBAREA_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSUBAREA_Def) Is Nothing) Then
                Me.tabletblSUBAREA_Def.InitVars
            End If
        End If
        Me.tabletblSOIL_COMP_Def = CType(MyBase.Tables("tblSOIL_COMP_Def"),tblSOIL_COMP_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSOIL_COMP_Def) Is Nothing) Then
                Me.tabletblSOIL_COMP_Def.InitVars
            End If
        End If
        Me.tabletblSOIL_LAYER_Def = CType(MyBase.Tables("tblSOIL_LAYER_Def"),tblSOIL_LAYER_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSOIL_LAYER_Def) Is Nothing) Then
                Me.tabletblSOIL_LAYER_Def.InitVars
            End If
        End If
        Me.tabletblAPEXCONT_Def = CType(MyBase.Tables("tblAPEXCONT_Def"),tblAPEXCONT_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAPEXCONT_Def) Is Nothing) Then
                Me.tabletblAPEXCONT_Def.InitVars
            End If
        End If
        Me.tabletblAPEXSITE_Def = CType(MyBase.Tables("tblAPEXSITE_Def"),tblAPEXSITE_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAPEXSITE_Def) Is Nothing) Then
                Me.tabletblAPEXSITE_Def.InitVars
            End If
        End If
        Me.tabletblAPEXHERD_Def = CType(MyBase.Tables("tblAPEXHERD_Def"),tblAPEXHERD_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAPEXHERD_Def) Is Nothing) Then
                Me.tabletblAPEXHERD_Def.InitVars
            End If
        End If
        Me.tabletblCROP_Def = CType(MyBase.Tables("tblCROP_Def"),tblCROP_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCROP_Def) Is Nothing) Then
                Me.tabletblCROP_Def.InitVars
            End If
        End If
        Me.tabletblCROPCOM = CType(MyBase.Tables("tblCROPCOM"),tblCROPCOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCROPCOM) Is Nothing) Then
                Me.tabletblCROPCOM.InitVars
            End If
        End If
        Me.tabletblCROPCOM_Default = CType(MyBase.Tables("tblCROPCOM_Default"),tblCROPCOM_DefaultDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCROPCOM_Default) Is Nothing) Then
                Me.tabletblCROPCOM_Default.InitVars
            End If
        End If
        Me.tabletblAPEXPARM_Def = CType(MyBase.Tables("tblAPEXPARM_Def"),tblAPEXPARM_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAPEXPARM_Def) Is Nothing) Then
                Me.tabletblAPEXPARM_Def.InitVars
            End If
        End If
        Me.tabletblPEST_Def = CType(MyBase.Tables("tblPEST_Def"),tblPEST_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPEST_Def) Is Nothing) Then
                Me.tabletblPEST_Def.InitVars
            End If
        End If
        Me.tabletblTILL_Def = CType(MyBase.Tables("tblTILL_Def"),tblTILL_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTILL_Def) Is Nothing) Then
                Me.tabletblTILL_Def.InitVars
            End If
        End If
        Me.tabletblFERT_Def = CType(MyBase.Tables("tblFERT_Def"),tblFERT_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFERT_Def) Is Nothing) Then
                Me.tabletblFERT_Def.InitVars
            End If
        End If
        Me.tabletblWPM1MO_Def = CType(MyBase.Tables("tblWPM1MO_Def"),tblWPM1MO_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWPM1MO_Def) Is Nothing) Then
                Me.tabletblWPM1MO_Def.InitVars
            End If
        End If
        Me.tabletblWINDMO_Def = CType(MyBase.Tables("tblWINDMO_Def"),tblWINDMO_DefDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWINDMO_Def) Is Nothing) Then
                Me.tabletblWINDMO_Def.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsApexDb"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPesticide.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblPESTCOM = New tblPESTCOMDataTable()
        MyBase.Tables.Add(Me.tabletblPESTCOM)
        Me.tabletblPESTCOM_Default = New tblPESTCOM_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblPESTCOM_Default)
        Me.tabletblFERTCOM = New tblFERTCOMDataTable()
        MyBase.Tables.Add(Me.tabletblFERTCOM)
        Me.tabletblFERTCOM_Default = New tblFERTCOM_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblFERTCOM_Default)
        Me.tabletblTILLCOM = New tblTILLCOMDataTable()
        MyBase.Tables.Add(Me.tabletblTILLCOM)
        Me.tabletblTILLCOM_Default = New tblTILLCOM_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblTILLCOM_Default)
        Me.tabletblWPM1MO_Default = New tblWPM1MO_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblWPM1MO_Default)
        Me.tabletblWPM1MO = New tblWPM1MODataTable()
        MyBase.Tables.Add(Me.tabletblWPM1MO)
        Me.tabletblWINDMO = New tblWINDMODataTable()
        MyBase.Tables.Add(Me.tabletblWINDMO)
        Me.tabletblWINDMO_Default = New tblWINDMO_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblWINDMO_Default)
        Me.tabletblSUBAREA_Def = New tblSUBAREA_DefDataTable()
        MyBase.Tables.Add(Me.tabletblSUBAREA_Def)
        Me.tabletblSOIL_COMP_Def = New tblSOIL_COMP_DefDataTable()
        MyBase.Tables.Add(Me.tabletblSOIL_COMP_Def)
        Me.tabletblSOIL_LAYER_Def = New tblSOIL_LAYER_DefDataTable()
        MyBase.Tables.Add(Me.tabletblSOIL_LAYER_Def)
        Me.tabletblAPEXCONT_Def = New tblAPEXCONT_DefDataTable()
        MyBase.Tables.Add(Me.tabletblAPEXCONT_Def)
        Me.tabletblAPEXSITE_Def = New tblAPEXSITE_DefDataTable()
        MyBase.Tables.Add(Me.tabletblAPEXSITE_Def)
        Me.tabletblAPEXHERD_Def = New tblAPEXHERD_DefDataTable()
        MyBase.Tables.Add(Me.tabletblAPEXHERD_Def)
        Me.tabletblCROP_Def = New tblCROP_DefDataTable()
        MyBase.Tables.Add(Me.tabletblCROP_Def)
        Me.tabletblCROPCOM = New tblCROPCOMDataTable()
        MyBase.Tables.Add(Me.tabletblCROPCOM)
        Me.tabletblCROPCOM_Default = New tblCROPCOM_DefaultDataTable()
        MyBase.Tables.Add(Me.tabletblCROPCOM_Default)
        Me.tabletblAPEXPARM_Def = New tblAPEXPARM_DefDataTable()
        MyBase.Tables.Add(Me.tabletblAPEXPARM_Def)
        Me.tabletblPEST_Def = New tblPEST_DefDataTable()
        MyBase.Tables.Add(Me.tabletblPEST_Def)
        Me.tabletblTILL_Def = New tblTILL_DefDataTable()
        MyBase.Tables.Add(Me.tabletblTILL_Def)
        Me.tabletblFERT_Def = New tblFERT_DefDataTable()
        MyBase.Tables.Add(Me.tabletblFERT_Def)
        Me.tabletblWPM1MO_Def = New tblWPM1MO_DefDataTable()
        MyBase.Tables.Add(Me.tabletblWPM1MO_Def)
        Me.tabletblWINDMO_Def = New tblWINDMO_DefDataTable()
        MyBase.Tables.Add(Me.tabletblWINDMO_Def)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPESTCOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPESTCOM_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblFERTCOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblFERTCOM_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTILLCOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTILLCOM_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWPM1MO_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWPM1MO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWINDMO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWINDMO_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSUBAREA_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSOIL_COMP_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSOIL_LAYER_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAPEXCONT_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAPEXSITE_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAPEXHERD_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCROP_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCROPCOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblCROPCOM_Default() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAPEXPARM_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPEST_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblTILL_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblFERT_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWPM1MO_Def() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblWINDMO_Def() As Boolean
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
        Dim ds As dsApexDb = New dsApexDb()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPESTCOMDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPESTCOMRow)
        
        Private columnPESTID As Global.System.Data.DataColumn
        
        Private columnPSTN As Global.System.Data.DataColumn
        
        Private columnPSOL As Global.System.Data.DataColumn
        
        Private columnPHLS As Global.System.Data.DataColumn
        
        Private columnPHLF As Global.System.Data.DataColumn
        
        Private columnPWOF As Global.System.Data.DataColumn
        
        Private columnPKOC As Global.System.Data.DataColumn
        
        Private columnPCST As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPESTCOM"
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
        Public ReadOnly Property PESTIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPESTID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSTNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSTN
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPESTCOMRowChanging As tblPESTCOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPESTCOMRowChanged As tblPESTCOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPESTCOMRowDeleting As tblPESTCOMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPESTCOMRowDeleted As tblPESTCOMRowChangeEventHandler
        
    End Class
    
End Class
