' Hooks into an ArcMap edit session so that adding or deleting points on outlet and
' monitoring-point layers also keeps their attributes and symbology up to date. The caller sets
' EditLayer and EditType, then assigns init with the application and editor. init stores one
' editor object under several interfaces, attaches the three edit-event handlers, and reads a
' geographic coordinate system from the DEM layer of whichever main form is open. Inside each
' handler, the global gxe_btnIDClicked selects the behaviour: new points get coordinates and a
' type code, reservoirs are snapped to their subbasin's outlet, or selected points are deleted
' after confirmation. Every path through EditTool_OnStopEditing ends in Class_Terminate_Renamed,
' which detaches the handlers, so init must run again before the next session.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Editor
<ProgId("SWAT_WD.SWEditor")> _
<ComClass(SWEditor.ClassId, SWEditor.InterfaceId, SWEditor.EventsId)> _
Partial Public Class SWEditor

    'local variables to hold property values
    ' Command Comment
    Const COMMAND_CAPTION As String = "Editor"
    ''' <summary>
    ''' The editor object viewed as an event source; SetupEvents attaches handlers to it, and it
    ''' must still be set when Class_Terminate_Renamed removes them.
    ''' </summary>
    Dim m_editEvents As IEditEvents_Event
    Private EditTool As ESRI.ArcGIS.Editor.Editor
    Dim dOnContextMenuE As IDocumentEvents_OnContextMenuEventHandler
    ''' <summary>
    ''' The handler delegates are kept in fields so that RemoveHandler detaches the same delegate
    ''' instances that AddHandler attached.
    ''' </summary>
    Dim dOnCreateFeatureE As IEditEvents_OnCreateFeatureEventHandler
    Dim dOnSelectionChangedE As IEditEvents_OnSelectionChangedEventHandler
    Dim dOnStopEditingE As IEditEvents_OnStopEditingEventHandler
    ''' <summary>
    ''' The fields from here to m_pEditor all receive the same editor object in init; with Option
    ''' Strict Off, each assignment is a late-bound cast to that field's interface.
    ''' </summary>
    Dim m_pEditLayers As IEditLayers
    Dim m_pEditSketch As IEditSketch
    Private m_pApp As IApplication
    ''' <summary>
    ''' Target system for the Long_ and lat values written in EditTool_OnCreateFeature; init takes
    ''' it from the source DEM layer.
    ''' </summary>
    Private m_pGCS As IGeographicCoordinateSystem
    ''' <summary>
    ''' Layer whose selection the handlers read and whose row count is reported; the reservoir
    ''' branch of EditTool_OnCreateFeature reassigns it to the MonitoringPoint layer.
    ''' </summary>
    Private m_pEditLayer As IFeatureLayer
    Private m_pEditor As IEditor
    Private m_IsReservoir As Boolean
    ''' <summary>
    ''' Compared against mxEDITTYPE values; EditTool_OnCreateFeature fills attributes only when this
    ''' equals eADD_mxEDITTYPE (1).
    ''' </summary>
    Private m_iEditType As Short
    Private m_bAddorDelete As Boolean
    Private m_pMvGeomFeed As IMoveGeometryFeedback
    Private m_pPtStart As IPoint
    Private m_pEnumElem As IEnumElement
    ''' <summary>
    ''' Implicit values 0, 1 and 2, matched against the Short stored in m_iEditType.
    ''' </summary>
    Enum mxEDITTYPE
        eEditVertex_mxEDITTYPE
        eADD_mxEDITTYPE
        eDELETE_mxEDITTYPE
    End Enum

#Region "COM GUIDs"
    ''' <summary>
    ''' These three identifiers fix the COM identity used by ComClass and ProgId registration, so
    ''' changing them registers the class as a different object.
    ''' </summary>
    Public Const ClassId As String = "D0942286-FEA3-4513-B401-9D5BD7969E2D"
    Public Const InterfaceId As String = "5EA12F41-E259-427D-920A-46FD0B0A5ED2"
    Public Const EventsId As String = "755ED7DC-C5C2-4EF8-BF9F-0A92D20CC796"
#End Region

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Called during COM registration; adds the class to the ArcMap command category so it can be
    ''' placed on menus and toolbars.
    ''' </summary>
    <ComRegisterFunction()> Public Shared Sub Reg(ByVal regKey As String)
        'Register this object as a menu/toolbar command item
        ESRI.ArcGIS.ADF.CATIDs.MxCommands.Register(regKey)
    End Sub
    ''' <summary>
    ''' Mirror of Reg, run when the assembly is unregistered.
    ''' </summary>
    <ComUnregisterFunction()> Public Shared Sub Unreg(ByVal regKey As String)
        ESRI.ArcGIS.ADF.CATIDs.MxCommands.Unregister(regKey)
    End Sub
    ''' <summary>
    ''' Must be set before edit events arrive, because the selection and stop-editing handlers
    ''' dereference m_pEditLayer.
    ''' </summary>
    Public WriteOnly Property EditLayer() As IFeatureLayer
        Set(ByVal Value As IFeatureLayer)
            m_pEditLayer = Value
        End Set
    End Property

    Public Property EditType() As Short

        Get

            Return m_iEditType
        End Get
        Set(ByVal Value As Short)
            m_iEditType = Value

        End Set
    End Property
    Public WriteOnly Property IsReservoir() As Boolean
        Set(ByVal Value As Boolean)
            m_IsReservoir = Value
        End Set
    End Property
    ''' <summary>
    ''' Parameterised write-only property, assigned as init(app) = editor. Order matters:
    ''' m_editEvents must be assigned before SetupEvents attaches handlers to it. If both main forms
    ''' exist, the second check runs last, so frmMainSwatApexForm's DEM supplies m_pGCS.
    ''' </summary>
    WriteOnly Property init(ByVal app As IApplication) As IEditor
        Set(ByVal Value As IEditor)
            m_pApp = app
            m_pEditor = Value
            m_pEditSketch = Value
            m_pEditLayers = Value
            EditTool = Value
            m_editEvents = Value
            SetupEvents()
            If (Not frmMainForm Is Nothing) Then
                m_pGCS = sr_gcs(CType(frmMainForm.SourceDemRasterLayer, ILayer))
            End If
            If (Not frmMainSwatApexForm Is Nothing) Then
                m_pGCS = sr_gcs(CType(frmMainSwatApexForm.SourceDemRasterLayer, ILayer))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Sets only the application; unlike init, it attaches no event handlers.
    ''' </summary>
    WriteOnly Property App() As IApplication
        Set(ByVal Value As IApplication)
            m_pApp = Value
        End Set
    End Property

    ''' <summary>
    ''' Handlers are removed from m_editEvents before it is cleared, so this must run while
    ''' m_editEvents is still set. EditTool_OnStopEditing calls it last: the session is over and
    ''' the forms let go of this sink there, so it no longer handles the next sessions' edits.
    ''' </summary>
    Private Sub Class_Terminate_Renamed()
        m_pEditLayers = Nothing
        m_pEditSketch = Nothing
        m_pApp = Nothing
        m_pGCS = Nothing
        m_pEditLayer = Nothing
        RemoveHandler m_editEvents.OnCreateFeature, dOnCreateFeatureE
        dOnCreateFeatureE = Nothing
        RemoveHandler m_editEvents.OnSelectionChanged, dOnSelectionChangedE
        dOnSelectionChangedE = Nothing
        RemoveHandler m_editEvents.OnStopEditing, dOnStopEditingE
        dOnStopEditingE = Nothing
        m_editEvents = Nothing
        m_pEditor = Nothing
    End Sub

    ''' <summary>
    ''' Each call creates a new shortcut command bar, adds two commands by their UID strings, and
    ''' pops it up at (0, 0). The True return reports the context-menu event as handled.
    ''' </summary>
    Private Function DocEvents_OnContextMenu(ByVal X As Integer, ByVal Y As Integer) As Boolean
        Dim pCommandBar As ICommandBar

        pCommandBar = m_pApp.Document.CommandBars.Create("EditVertex_ContextMenu", ESRI.ArcGIS.SystemUI.esriCmdBarType.esriCmdBarTypeShortcutMenu)

        Dim deleteUID As UID = New UIDClass
        Dim DeleteLayerUID As UID = New UIDClass
        Dim pEditorToolBarUID As UID = New UIDClass

        deleteUID.Value = "{FBF8C3FB-0480-11D2-8D21-080009EE4E51}:1"
        DeleteLayerUID.Value = "{59D2AFD1-9EA2-11D1-9165-0080C718DF97}"
        pCommandBar.Add(deleteUID)
        pCommandBar.Add(DeleteLayerUID)

        pCommandBar.Popup(0, 0)

        deleteUID = Nothing
        DeleteLayerUID = Nothing
        pEditorToolBarUID = Nothing
        pCommandBar = Nothing


        Return True
    End Function

    ''' <summary>
    ''' Runs once for each feature created in the session. An optional reservoir pre-check comes
    ''' first, then, for add edits, one of two branches chosen by the clicked button. Paths that do
    ''' not exit early end by flagging the point as added and re-rendering m_pEditLayer.
    ''' </summary>
    Private Sub EditTool_OnCreateFeature(ByVal obj As ESRI.ArcGIS.Geodatabase.IObject)
        Dim tblData As DataTable
        Dim pStPoint, pGPoint, pInPoint, pOutPoint As IPoint
        Dim pTmpTarget As IFeature
        Dim pTmpInTarget As IFeature
        Dim pSubFeat, pStreamFeat As IFeature
        Dim tmpLayer, pEdgeLayer, pOutletLayer As IFeatureLayer
        Dim pFeatCursor As IFeatureCursor
        Dim pFtSel As IFeatureSelection
        Dim pSelSet As ISelectionSet

        Dim pDS As OleDb.OleDbDataAdapter
        Dim pCMD As OleDb.OleDbCommand
        Dim pCon As OleDb.OleDbConnection
        Dim lyrTypeIdx, lyrHYDROID, lyrSUBALD, lyrOUTID, lyrGridCode, lyrSubGridCode As Integer
        Dim strPntType As String
        Dim pMxDoc As IMxDocument
        pMxDoc = m_pApp.Document
        Dim pActiveView As IActiveView
        pActiveView = pMxDoc.ActivatedView



        ' A reservoir point must fall inside a subbasin polygon; otherwise the new feature is
        ' deleted before any attribute is written. tmpLayer set here is reused by the reservoir
        ' branch further down.
        If gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv Then
            If Not frmMainForm Is Nothing Then
                tmpLayer = frmMainForm.Subbasins
            Else
                tmpLayer = frmMainSwatApexForm.Subbasins
            End If


            pTmpInTarget = CType(obj, IFeature)
            pInPoint = CType(pTmpInTarget.ShapeCopy, IPoint)
            ' ExtractFeatureFromOnePoint is passed the subbasin layer and the new point; a Nothing
            ' result means no subbasin was found for it.
            pTmpInTarget = ExtractFeatureFromOnePoint(tmpLayer, pInPoint)
            If pTmpInTarget Is Nothing Then
                obj.Delete()
                Exit Sub
            End If
        End If

        If m_iEditType = mxEDITTYPE.eADD_mxEDITTYPE Then
            If TypeOf obj Is IFeature Then
                ''''''''''' obj is created here
                Dim pTmpFeat As IFeature
                pTmpFeat = CType(obj, IFeature)
                pStPoint = New PointClass
                pStPoint = CType(pTmpFeat.ShapeCopy, IPoint)
                ' Xpr and Ypr keep the layer's own coordinates, while Long_ and lat come from a
                ' second shape copy projected to m_pGCS, so projecting never alters pStPoint.
                obj.Value(obj.Fields.FindField("Xpr")) = pStPoint.X
                obj.Value(obj.Fields.FindField("Ypr")) = pStPoint.Y
                ' PointID receives whatever value field index 0 holds on the new row.
                obj.Value(obj.Fields.FindField("PointID")) = obj.Value(0)
                pGPoint = CType(pTmpFeat.ShapeCopy(), IPoint)
                pGPoint.Project(m_pGCS)
                obj.Value(obj.Fields.FindField("Long_")) = pGPoint.X
                obj.Value(obj.Fields.FindField("lat")) = pGPoint.Y
                If gxe_btnIDClicked = mxeBTN.mxeBTN_addPoint Then
                    If Not frmMainForm Is Nothing Then
                        pEdgeLayer = frmMainForm.HydroEdge
                    Else
                        pEdgeLayer = frmMainSwatApexForm.HydroEdge
                    End If

                    ' Looks up a HydroEdge stream feature near the point, with 5 as the buffer
                    ' argument; if none is found, the point is removed with a warning.
                    pStreamFeat = ExtractFeatureFromOnePointBuff(pEdgeLayer, pStPoint, 5)
                    If pStreamFeat Is Nothing Then
                        MsgBox("A point should be on a stream... " & vbCrLf & "the point will be removed..", MsgBoxStyle.Exclamation, "ArcAPEX")
                        obj.Delete()
                        obj = Nothing
                        Exit Sub
                    Else
                        ' The checked option sets the Type code: T for outlet, W for watershed
                        ' inlet, P for point source. frmMainSwatApexForm offers no inlet option.
                        ' If no option is checked, the feature is deleted without a message.
                        If Not frmMainForm Is Nothing Then
                            If frmMainForm.optOutlet.Checked Then
                                obj.Value(obj.Fields.FindField("Type")) = "T"
                                strPntType = "Outlet Point"
                            ElseIf frmMainForm.optInlet.Checked Then
                                obj.Value(obj.Fields.FindField("Type")) = "W"
                                strPntType = "Watershed Inlet"
                            ElseIf frmMainForm.optPntSource.Checked Then
                                obj.Value(obj.Fields.FindField("Type")) = "P"
                                strPntType = "Point Source Inlet"
                            Else
                                obj.Delete()
                                Exit Sub
                            End If
                        Else
                            If frmMainSwatApexForm.optOutlet.Checked Then
                                obj.Value(obj.Fields.FindField("Type")) = "T"
                                strPntType = "Outlet Point"
                            ElseIf frmMainSwatApexForm.optPntSource.Checked Then
                                obj.Value(obj.Fields.FindField("Type")) = "P"
                                strPntType = "Point Source Inlet"
                            Else
                                obj.Delete()
                                Exit Sub
                            End If
                        End If
                        ' Persists the attribute values written above onto the new feature.
                        obj.Store()
                        pTmpFeat = Nothing
                        pStPoint = Nothing
                        pGPoint = Nothing
                    End If
                ElseIf gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv Then
                    Dim pFilter As IQueryFilter
                    pFilter = New QueryFilterClass
                    pSubFeat = ExtractFeatureFromOnePoint(tmpLayer, pStPoint)
                    lyrSubGridCode = pSubFeat.Fields.FindField("GRIDCODE")
                    ' Str() puts a leading space before non-negative numbers, so grid code 12
                    ' gives "GRID_CODE= 12", which is still a valid where clause.
                    pFilter.WhereClause = "GRID_CODE=" & Str(pSubFeat.Value(lyrSubGridCode))

                    If Not frmMainForm Is Nothing Then
                        m_pEditLayer = frmMainForm.MonitoringPoint
                        pOutletLayer = frmMainForm.Outlet
                    Else
                        m_pEditLayer = frmMainSwatApexForm.MonitoringPoint
                        pOutletLayer = frmMainSwatApexForm.Outlet
                    End If
                    ' Only the first matching outlet is used. If there is none, the handler exits
                    ' and the new point keeps only the coordinate fields written above.
                    Dim pFtCRsr As IFeatureCursor = pOutletLayer.Search(pFilter, False)
                    Dim pTmpFeat1 As IFeature = pFtCRsr.NextFeature
                    If pTmpFeat1 Is Nothing Then
                        Exit Sub
                    End If
                    lyrTypeIdx = pTmpFeat1.Fields.FindField("Type")
                    lyrGridCode = pTmpFeat1.Fields.FindField("Grid_Code")
                    lyrHYDROID = pTmpFeat1.Fields.FindField("HydroID")
                    lyrSUBALD = pTmpFeat1.Fields.FindField("Subbasin")
                    lyrOUTID = pTmpFeat1.Fields.FindField("OutletID")
                    ' pOutPoint is taken from the outlet only when its Type is L, T or O;
                    ' MoveFeatures later moves the reservoir onto this point.
                    If pTmpFeat1.Value(lyrTypeIdx) = "L" Or pTmpFeat1.Value(lyrTypeIdx) = "T" Or pTmpFeat1.Value(lyrTypeIdx) = "O" Then
                        pOutPoint = CType(pTmpFeat1.ShapeCopy, IPoint)
                    End If
                    ' The reservoirs already placed are read from the project database.
                    pCon = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
                    pCon.Open()
                    pCMD = New OleDb.OleDbCommand("SELECT * FROM MonitoringPoint WHERE Type = 'R';", pCon)
                    pCMD.CommandTimeout = 30
                    pDS = New OleDb.OleDbDataAdapter
                    pDS.SelectCommand = pCMD
                    tblData = New DataTable
                    If tblData Is Nothing Then tblData.Clear()
                    pDS.Fill(tblData)

                    If Not tblData Is Nothing Then

                        ' Any stored reservoir row whose GRID_CODE equals this subbasin's GRIDCODE
                        ' rejects the new point: it is deleted, the view is redrawn, and the
                        ' handler returns.
                        For i = 0 To tblData.Rows.Count - 1
                            If tblData.Rows(i).Item("GRID_CODE") = pSubFeat.Value(lyrSubGridCode) Then
                                obj.Delete()
                                MsgBox("A reservoir aleardy exists for this subbasin. Choose a different subbasin.", MsgBoxStyle.Information, "ArcAPEX")
                                pActiveView.Refresh()
                                pFilter = Nothing
                                pTmpFeat = Nothing
                                pFeatCursor = Nothing
                                pFtSel = Nothing
                                pSelSet = Nothing
                                pFtCRsr = Nothing
                                pTmpFeat1 = Nothing
                                pOutPoint = Nothing
                                pTmpTarget = Nothing
                                pOutletLayer = Nothing
                                pSubFeat = Nothing
                                tmpLayer = Nothing
                                pTmpInTarget = Nothing
                                pInPoint = Nothing
                                pStPoint = Nothing
                                pGPoint = Nothing
                                obj = Nothing
                                pCon.Close()
                                pDS = Nothing
                                tblData = Nothing
                                Exit Sub
                            End If
                        Next
                    End If
                    pCon.Close()
                    pDS = Nothing
                    tblData = Nothing

                    ' The same filter is searched again to get a fresh outlet feature for its
                    ' HydroID.
                    pTmpTarget = pOutletLayer.Search(pFilter, False).NextFeature
                    Dim lyrhydrid As Integer = pTmpTarget.Fields.FindField("HydroID")
                    pTmpFeat1 = CType(obj, IFeature)
                    MoveFeatures(pTmpFeat1, pOutPoint)

                    pTmpFeat1.Value(pTmpFeat1.Fields.FindField("POINTID")) = pTmpFeat1.Value(0)
                    ' These fixed field positions rely on the MonitoringPoint schema order. Index
                    ' 12 gets 400000 plus field 0, so 7 becomes 400007; index 13 gets the outlet's
                    ' HydroID; indexes 3 and 11 get the subbasin grid code.
                    pTmpFeat1.Value(10) = "R"
                    pTmpFeat1.Value(12) = 400000 + pTmpFeat1.Value(0)
                    pTmpFeat1.Value(13) = pTmpTarget.Value(lyrhydrid)  'HydroId
                    pTmpFeat1.Value(3) = pSubFeat.Value(lyrSubGridCode)
                    pTmpFeat1.Value(11) = pSubFeat.Value(lyrSubGridCode)
                    pTmpFeat1.Store()

                    pActiveView.Refresh()

                    pFilter = Nothing
                    pTmpFeat = Nothing
                    pFeatCursor = Nothing
                    pFtSel = Nothing
                    pSelSet = Nothing
                    pFtCRsr = Nothing
                    pTmpFeat1 = Nothing
                    lyrTypeIdx = Nothing
                    lyrGridCode = Nothing
                    lyrHYDROID = Nothing
                    lyrSUBALD = Nothing
                    lyrOUTID = Nothing
                    pOutPoint = Nothing
                    pTmpTarget = Nothing
                    pOutletLayer = Nothing
                    pSubFeat = Nothing
                    tmpLayer = Nothing
                    pTmpInTarget = Nothing
                    pInPoint = Nothing
                    pStPoint = Nothing
                    pGPoint = Nothing
                    obj = Nothing
                    System.GC.Collect()
                End If
            End If
        End If
        ' Reached by every path that did not exit early, including edits that are not adds. It
        ' records the point-added flag in gxdic, then symbolises m_pEditLayer by Type with a
        ' unique-value renderer followed by the MonitoringPoint layer file.
        System.GC.Collect()
        obj = Nothing
        saveVariantToDictionary(gxdic, mxePST.ePST_eventPointAdded, True)

        Rend_CreateAndApplyUVRenderer(m_pApp, m_pEditLayer, "Type")
        Call Rend_ApplyLyrFile(m_pApp, m_pEditLayer, "Type", strAppPath & "LayerFiles\MonitoringPoint.lyr")
        pMxDoc.UpdateContents()
    End Sub
    ''' <summary>
    ''' Does work only for the remove-outlet and remove-reservoir buttons. On each selection change,
    ''' it narrows the edit layer's selection by Type, asks for confirmation, deletes the matching
    ''' features, and calls Editor_StopEditing.
    ''' </summary>
    Private Sub EditTool_OnSelectionChanged()

        Dim pFeat As IFeature
        Dim pFtCRsr As IFeatureCursor
        Dim j As Integer
        Dim pActiveView As IActiveView
        Dim pSet As ISet
        Dim pFeatEdit As IFeatureEdit
        Dim pFtLayer As IFeatureLayer
        Dim pFtSel As IFeatureSelection
        Dim pMap As IMap
        Dim pMxDoc As IMxDocument
        Dim pISelectionSet As ISelectionSet

        Dim pFilter As IQueryFilter
        pFilter = New QueryFilter

        If gxe_btnIDClicked = mxeBTN.mxeBTN_removeIOutlet Or gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv Then
            pMxDoc = m_pApp.Document
            pMap = pMxDoc.FocusMap
            pActiveView = pMxDoc.ActiveView
            pActiveView.Refresh()
            ' The helper is called with the edit layer's name before its selection is read.
            Call sel_QueryGetOnlyOneFeatureLayerSelected(m_pApp, m_pEditLayer.Name)

            pSet = New ESRI.ArcGIS.esriSystem.Set

            pFtLayer = m_pEditLayer
            pFtSel = pFtLayer

            ' An empty selection skips the prompt and goes straight to cleanup.
            If pFtSel.SelectionSet.Count <= 0 Then
                GoTo ClrIdx1stLoop
            End If

            ' Reservoir removal keeps only Type R. Otherwise, optStreamDef(0) keeps everything
            ' except reservoirs; any other option keeps only P point sources.
            If gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv Then
                pFilter.WhereClause = "Type = 'R'"
            ElseIf Not frmMainForm Is Nothing Then
                If frmMainForm.optStreamDef(0).Checked = True Then
                    pFilter.WhereClause = "Type <> 'R'"
                Else
                    pFilter.WhereClause = "Type = 'P'"
                End If
            Else
                If frmMainSwatApexForm.optStreamDef(0).Checked = True Then
                    pFilter.WhereClause = "Type <> 'R'"
                Else
                    pFilter.WhereClause = "Type = 'P'"
                End If
            End If

            ' Builds a subset of the current selection that matches the filter; the user's own
            ' selection is left as it was.
            pISelectionSet = pFtSel.SelectionSet.Select(pFilter, esriSelectionType.esriSelectionTypeHybrid, esriSelectionOption.esriSelectionOptionNormal, Nothing)


            If pISelectionSet.Count > 0 Then

                If gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv Then
                    If MsgBox("Delete (" & pISelectionSet.Count & ") reservoir(s)?", vbOKCancel, "ArcAPEX") = vbCancel Then
                        GoTo ClrIdx
                    End If
                ElseIf MsgBox("Delete (" & pISelectionSet.Count & ") outlet(s)/inlet(s)?", vbOKCancel, "ArcAPEX") = vbCancel Then
                    GoTo ClrIdx
                End If

                ' The cursor comes back through the ByRef third argument; the Nothing filter means
                ' every feature in the subset is returned.
                pISelectionSet.Search(Nothing, False, pFtCRsr)
                pFeat = pFtCRsr.NextFeature
                Do Until pFeat Is Nothing
                    If gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv Then
                        j = pFeat.Fields.FindField("Type")
                        ' A layer without a Type field jumps to the end label, skipping the
                        ' selection clear and the Editor_StopEditing call.
                        If j = -1 Then GoTo JmpOutIdx
                        If pFeat.Value(pFeat.Fields.FindField("Type")) = "R" Then
                            pFeat.Delete()
                        End If
                    ElseIf gxe_btnIDClicked = mxeBTN.mxeBTN_removeIOutlet Then
                        j = pFeat.Fields.FindField("Type")
                        If j = -1 Then
                            GoTo JmpOutIdx
                        End If
                        Dim strShapeType As String
                        strShapeType = pFeat.Value(pFeat.Fields.FindField("Type"))
                        If strShapeType = "W" Or strShapeType = "I" Then
                            strShapeType = "Inlet"
                        ElseIf strShapeType = "L" Or strShapeType = "T" Or strShapeType = "O" Then
                            strShapeType = "outlet"
                        ElseIf strShapeType = "P" Or strShapeType = "D" Then
                            strShapeType = "Monitoring point"
                        Else
                            Exit Do
                        End If
                        pFeat.Delete()
                    End If
                    pFeat = pFtCRsr.NextFeature
                Loop
                ' After deleting, clears the selection, restores the layer-file symbology, calls
                ' Editor_StopEditing(pMap, True, False), and redraws.
                pFtSel.Clear()
                Rend_ApplyLyrFile(m_pApp, m_pEditLayer, "Type", strAppPath & "LayerFiles\MonitoringPoint.lyr")
                Editor_StopEditing(pMap, True, False)
                pActiveView.Refresh()
            Else
                If gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv Then
                    MsgBox("You did not select any reservoirs.", MsgBoxStyle.Exclamation, "ArcAPEX")
                Else
                    MsgBox("You did not select any outlets, inlets or point sources.", MsgBoxStyle.Exclamation, "ArcAPEX")
                End If
                pFtSel.Clear()
                pActiveView.Refresh()
            End If
ClrIdx1stLoop:
            pSet = Nothing

            pMxDoc.UpdateContents()
            pFeatEdit = Nothing
            pFtLayer = Nothing
            pISelectionSet = Nothing
            pFeat = Nothing
            pMap = Nothing
            pFtCRsr = Nothing
            pMxDoc = Nothing
        End If
        Exit Sub
' Reached when the user cancels: the selection is cleared and Editor_StopEditing is called exactly
' as after a deletion, so cancelling also ends the tool's use.
ClrIdx:
        pFtSel.Clear()
        Editor_StopEditing(pMap, True, False)
        pActiveView.Refresh()

        pSet = Nothing

        pMxDoc.UpdateContents()
        pFeatEdit = Nothing
        pFtLayer = Nothing
        pISelectionSet = Nothing
        pFeat = Nothing
        pMap = Nothing
        pFtCRsr = Nothing
        pMxDoc = Nothing
JmpOutIdx:
    End Sub

    ''' <summary>
    ''' Save reports whether the session's edits are kept. The first block acts on the clicked
    ''' button; the second acts on Save. Every path calls Class_Terminate_Renamed, so this sink
    ''' stops handling events afterwards.
    ''' </summary>
    Private Sub EditTool_OnStopEditing(ByVal Save As Boolean)
        Dim pFtSel As IFeatureSelection
        pFtSel = m_pEditLayer
        Dim pPnts As ITable
        ' For the remove and add-reservoir buttons, the outlet count is the edit layer table's row
        ' count. It is stored in gxdic, the form gets its Editor released and is shown again, and
        ' control then continues into the Save block below.
        If gxe_btnIDClicked = mxeBTN.mxeBTN_removeIOutlet Or gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv Or gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv Then
            DeactivateTool()
            pPnts = CType(m_pEditLayer.FeatureClass, ITable)
            If Not frmMainForm Is Nothing Then
                frmMainForm.lblOutlets.Text = "Number of Outlets: " & pPnts.RowCount(Nothing)
                frmMainForm.lblSubs.Text = "Number of Subareas: "
                saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, pPnts.RowCount(Nothing))
                frmMainForm.Show()
                frmMainForm.Editor = Nothing
                frmMainForm.cmdSelect.Enabled = True

            Else
                frmMainSwatApexForm.lblOutlets.Text = "Number of Outlets: " & pPnts.RowCount(Nothing)
                frmMainSwatApexForm.lblSubs.Text = "Number of Subareas: "
                saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, pPnts.RowCount(Nothing))
                frmMainSwatApexForm.Show()
                frmMainSwatApexForm.Editor = Nothing
                frmMainSwatApexForm.cmdSelect.Enabled = True
            End If
        ElseIf gxe_btnIDClicked = mxeBTN.mxeBTN_editVertex Or gxe_btnIDClicked = mxeBTN.mxeBTN_delinMask Then
            DeactivateTool()
            frmMask.DefInstance.Editor = Nothing
            Call frmMask.DefInstance.Show()
            Class_Terminate_Renamed()
            Exit Sub
        End If
        If Save = True Then
            DeactivateTool()
            ' Editor_CheckStopEdits receives True here and False in the discard branch below.
            Editor_CheckStopEdits(m_pEditLayer, True)
            pFtSel.Clear()
            If gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv Then
                'Records are being added, this section determines if there are more than one
                'reservoirs per sub.  It then deletes the extra reservoirs, thus there is only
                'one reservoir per sub.  This will cause an error if reservoir outlets are not
                'originally removed to the same subs these points are being added to.
                Dim pFtCrs As ICursor
                ' Duplicate pass: gathers the distinct Subbasin values of the R rows. For a
                ' subbasin with n reservoirs, it deletes the first n-1 rows the cursor returns.
                ' For example, three reservoirs give changer = 3, and j2 runs 0..1, deleting two
                ' of them.
                Dim pQFilter As IQueryFilter
                pQFilter = New QueryFilter
                pQFilter.WhereClause = "Type = 'R'"
                pPnts = CType(m_pEditLayer.FeatureClass, ITable)
                pFtCrs = pPnts.Search(pQFilter, False)
                Dim pDTRsrv As IDataStatistics
                pDTRsrv = New DataStatistics
                pDTRsrv.Field = "Subbasin"
                pDTRsrv.Cursor = pFtCrs
                Dim arrRsr() As Integer
                ' Holds the distinct subbasin values at indexes 0 to 1000.
                ReDim arrRsr(1000)
                Dim eum As IEnumerator
                eum = pDTRsrv.UniqueValues
                ' The enumerator is advanced before Current is first read; the loop ends when
                ' Current returns Nothing.
                eum.MoveNext()
                Dim result As Object = eum.Current
                Dim uni_val As Integer = 0
                While Not result Is Nothing
                    arrRsr(uni_val) = result
                    eum.MoveNext()
                    result = eum.Current
                    uni_val = uni_val + 1
                End While
                ' Frees the COM cursor at once rather than waiting for garbage collection, before
                ' the table is searched again.
                Marshal.ReleaseComObject(pFtCrs)
                Dim i, changer As Integer
                For i = 0 To uni_val - 1
                    pQFilter.WhereClause = "Type = 'R' and Subbasin = " & arrRsr(i)
                    changer = pPnts.RowCount(pQFilter)
                    If changer > 1 Then
                        pFtCrs = pPnts.Search(pQFilter, False)
                        Dim pFt As IRow
                        Dim j2 As Integer
                        For j2 = 0 To changer - 2
                            pFt = pFtCrs.NextRow
                            pFt.Delete()
                        Next
                        Marshal.ReleaseComObject(pFtCrs)
                    End If
                Next
            End If
            'End of new area.

            pPnts = CType(m_pEditLayer.FeatureClass, ITable)
            ' Reports the count after the duplicates were removed, stores it in gxdic, and hands
            ' control back to the form.
            If Not frmMainForm Is Nothing Then
                frmMainForm.lblOutlets.Text = "Number of Outlets: " & pPnts.RowCount(Nothing)
                frmMainForm.lblSubs.Text = "Number of Subareas: "
                saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, pPnts.RowCount(Nothing))
                frmMainForm.Editor = Nothing
                frmMainForm.Show()
            Else
                frmMainSwatApexForm.lblOutlets.Text = "Number of Outlets: " & pPnts.RowCount(Nothing)
                frmMainSwatApexForm.lblSubs.Text = "Number of Subareas: "
                saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, pPnts.RowCount(Nothing))
                frmMainSwatApexForm.Editor = Nothing
                frmMainSwatApexForm.Show()
            End If
        Else
            ' Edits are not saved: the tool is dropped, edits are checked with False, and the form
            ' is shown again.
            DeactivateTool()
            Editor_CheckStopEdits(m_pEditLayer, False)
            If Not frmMainForm Is Nothing Then
                frmMainForm.Show()
            Else
                frmMainSwatApexForm.Show()
            End If
        End If

        pPnts = Nothing
        ' Detaches the handlers; init must be called again for the next session.
        Class_Terminate_Renamed()

    End Sub
    ''' <summary>
    ''' Setting CurrentTool to Nothing deactivates the active map tool.
    ''' </summary>
    Private Sub DeactivateTool()
        Me.m_pApp.CurrentTool = Nothing
    End Sub
    ''' <summary>
    ''' Translates a copy of the feature's shape by the offset to the target point and stores it at
    ''' once. For example, a move from (100, 200) to (130, 180) gives DeltaX = 30 and deltaY = -20.
    ''' </summary>
    Private Sub MoveFeatures(ByRef pSrceF As IFeature, ByRef pTargetPnt As IPoint)
        Dim pFromPnt As IPoint
        Dim DeltaX As Double, deltaY As Double
        Dim pGeo As IGeometry
        pFromPnt = CType(pSrceF.ShapeCopy, IPoint)
        DeltaX = pTargetPnt.X - pFromPnt.X
        deltaY = pTargetPnt.Y - pFromPnt.Y
        Dim pTrnsFrm2D As ITransform2D
        pTrnsFrm2D = CType(pSrceF.ShapeCopy, ITransform2D)
        pTrnsFrm2D.Move(DeltaX, deltaY)
        pGeo = CType(pTrnsFrm2D, IGeometry)
        pSrceF.Shape = pGeo
        pSrceF.Store()
        pTrnsFrm2D = Nothing
        pFromPnt = Nothing
        pGeo = Nothing
        System.GC.Collect()
    End Sub

    ''' <summary>
    ''' Hooks the editor events to this sink (the inverse of Class_Terminate_Renamed).
    ''' </summary>
    Private Sub SetupEvents()
        dOnCreateFeatureE = New IEditEvents_OnCreateFeatureEventHandler(AddressOf EditTool_OnCreateFeature)
        ' m_editEvents must already be assigned; init sets it immediately before this call.
        AddHandler m_editEvents.OnCreateFeature, dOnCreateFeatureE
        dOnSelectionChangedE = New IEditEvents_OnSelectionChangedEventHandler(AddressOf EditTool_OnSelectionChanged)
        AddHandler m_editEvents.OnSelectionChanged, dOnSelectionChangedE
        dOnStopEditingE = New IEditEvents_OnStopEditingEventHandler(AddressOf EditTool_OnStopEditing)
        AddHandler m_editEvents.OnStopEditing, dOnStopEditingE
    End Sub
End Class
