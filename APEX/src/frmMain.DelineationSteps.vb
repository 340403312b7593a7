Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools

''' <summary>
''' The steps of the delineation form: opening the DEM, mask and burn-in streams, flow direction and
''' accumulation, streams with their outlets, user watersheds, delineation of the selected outlets and
''' the subbasin and reach parameters written to the project database.
''' </summary>
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. It binds the map, opens the grid, shapefile, temp and
    ''' geodatabase workspaces, and creates the raster operators. It then leaves only the first step
    ''' enabled. An empty m_wsnOutGDB is taken to mean the project has not been set up, so the form
    ''' closes before any of the shared fields are filled.
    ''' </summary>
    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrHandler
        If m_wsnOutGDB = "" Then
            MsgBox("Project is not setup... " + vbCrLf + "Set up the project first...")
            Me.Close()
            Exit Sub
        End If
        m_pMxDoc = m_pApp.Document
        m_pMap = m_pMxDoc.FocusMap
        m_pActView = m_pMap
        m_pWS = New SWWorkspace
        m_pGridWS = m_pWS.workspace(SWWorkspace.mxeSWWSType.mxeSWWSTypeRaster)
        m_pShapeWS = ws_openWorkspace(m_pWS.wsn(SWWorkspace.mxeSWDir.mxeSWDirShape), mxeWSType.mxeWSTypeShape)
        m_pTempWS = ws_openWorkspace(m_wsnProject & "\Watershed\Temp", mxeWSType.mxeWSTypeShape)
        m_pFGDBWS = m_pWS.workspace(SWWorkspace.mxeSWWSType.mxeSWWSTypeFGDB)
        m_pRGDBWS = ws_openWorkspace(m_wsnRasGDB & ".mdb", mxeWSType.mxeWSTypeFGDB)
        bRasterInGDB = New Hashtable
        bRasterInGrid = New Hashtable
        m_pHydroOp = New RasterHydrologyOp
        m_pConvOp = New RasterConversionOp
        m_pExtrOp = New RasterExtractionOp
        ' m_pRAEnv is the same operator object as m_pHydroOp, seen through its
        ' analysis-environment interface. Cell size, extent, mask and output workspace set on
        ' m_pRAEnv therefore apply to every Fill, FlowDirection, Watershed and StreamLink call.
        ' They also apply to the rasterizations that receive m_pRAEnv.
        m_pRAEnv = m_pHydroOp
        AddHandler m_HelpItem.Click, AddressOf m_HelpItem_Click
        optStreamDef(0).Checked = True
        ' The eleven flags switch the form's steps on in order. Each later handler enables one
        ' more group once its own output exists.
        Call EnableProcedure(True, False, False, False, False, False, False, False, False, False, False)
        lblOutlets.Text = "Number of Outlets: "
        lblSubs.Text = "Number of Sub-areas: "
        bolWshdFormOpen = True
        SetupEvents()
        Exit Sub
ErrHandler:
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "Form_Load", gxerl)
    End Sub

    ''' <summary>
    ''' Picks a DEM, saves it as the grid SourceDem and makes it the source for every later step.
    ''' Opening a DEM resets all earlier layers, features and the done flag.
    ''' </summary>
    Private Sub cmdOpenDem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenDem.Click
        On Error GoTo ErrHandler
        Dim pGxDlg As IGxDialog = New GxDialog
        Dim pGxEnum As IEnumGxObject = Nothing
        Dim pGxObj As IGxObject
        pGxDlg.ObjectFilter = New GxFilterRasterDatasetsClass
        pGxDlg.Title = "Open DEM Grid"
        ' DoModalOpen fills pGxEnum. When the dialog is cancelled, Next returns Nothing and the
        ' handler leaves before any state is touched.
        pGxDlg.DoModalOpen(Me.Handle.ToInt32, pGxEnum)
        pGxObj = pGxEnum.Next
        '   cancel was selected
        If pGxObj Is Nothing Then Exit Sub

        ' gxerl marks the stage reached. ErrHandler receives it, so an error report tells which
        ' part of the handler failed.
        gxerl = "1"
        ' Earlier watershed layers and features are dropped first, so nothing from a previous DEM
        ' survives once a new one is chosen.
        Call RemoveWshdLayers()
        Call MakeAllfeaturesNothing()
        m_sdemrl = Nothing
        bWshdDone = False
        txtDemPath.Text = pGxObj.FullName
        '   copy the DEM into the grid workspace as SourceDem
        Dim pRDS As IRasterDataset = CType(m_sdemgds, IRasterBandCollection).SaveAs(ws_uniqueFilename(m_pGridWS.PathName, "SourceDem", ""), m_pGridWS, "GRID")
        m_sdemgds = pRDS.CreateDefaultRaster
        m_sdemrl = lyr_create(m_pApp, pRDS, "SourceDEM", True, False)
        gxerl = "2"
        ' When GetDEMParams reports failure, the form falls back to only the first step. The DEM
        ' path is then not stored in the project dictionary.
        If Not GetDEMParams(m_sdemrl) Then
            Call EnableProcedure(True, False, False, False, False, False, False, False, False, False, False)
            Exit Sub
        End If
        ' The DEM path is kept under ePST_propDEMSource in gxdic, the project's dictionary.
        saveVariantToDictionary(gxdic, mxePST.ePST_propDEMSource, txtDemPath.Text)
        ' A valid DEM enables the mask, burn-in and flow steps, but not the stream or delineation
        ' steps.
        Call EnableProcedure(True, True, True, False, False, False, False, False, False, False, False)
        m_pMxDoc.UpdateContents()
        Exit Sub
ErrHandler:
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdOpenDem", gxerl)
    End Sub

    ''' <summary>A mask grid or polygon picked from disk, or drawn on the map with the mask tool.</summary>
    Private Sub cmdOpenMask_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenMask.Click
        On Error GoTo ErrHandler
        ' Answering Yes hands over to the map tool APEX.Mask. The main form is minimized so the
        ' map can be drawn on, and nothing is written to txtMask here.
        If MsgBox("Draw the mask on the map?" & vbCrLf & "(No: load a mask grid or polygon from disk)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ArcAPEX") = MsgBoxResult.Yes Then
            gxe_btnIDClicked = mxeBTN.mxeBTN_delinMask
            frmMainForm.WindowState = System.Windows.Forms.FormWindowState.Minimized
            Me.ActivateTool("APEX.Mask")
            Exit Sub
        End If
        Dim pGxDlg As IGxDialog = New GxDialog
        Dim pFilters As IGxObjectFilterCollection = pGxDlg
        Dim pGxEnum As IEnumGxObject = Nothing
        Dim pGxObj As IGxObject
        ' Raster datasets are the default filter (True). Polygon feature classes can be chosen
        ' from the dialog's filter list.
        pFilters.AddFilter(New GxFilterRasterDatasetsClass, True)
        pFilters.AddFilter(New GxFilterPolygonFeatureClassesClass, False)
        pGxDlg.Title = "Open Mask"
        pGxDlg.DoModalOpen(Me.Handle.ToInt32, pGxEnum)
        pGxObj = pGxEnum.Next
        If pGxObj Is Nothing Then Exit Sub
        ' Only the path is stored here. The mask is opened and turned into a grid in
        ' cmdFlowDirAndAcc, and only when chkMask is checked.
        txtMask.Text = pGxObj.FullName
        Exit Sub
ErrHandler:
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdOpenMask", gxerl)
    End Sub

    Private Sub cmdOpenBurnIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenBurnIn.Click
        On Error GoTo ErrHandler
        Dim pGxDlg As IGxDialog = New GxDialog
        Dim pGxEnum As IEnumGxObject = Nothing
        Dim pGxObj As IGxObject
        pGxDlg.ObjectFilter = New GxFilterPolylineFeatureClasses
        pGxDlg.Title = "Open Burn In Streams"
        pGxDlg.DoModalOpen(Me.Handle.ToInt32, pGxEnum)
        pGxObj = pGxEnum.Next
        If pGxObj Is Nothing Then Exit Sub
        ' Only the path is stored. The lines are rasterized and burned into the DEM in
        ' cmdFlowDirAndAcc when chkBurnIn is checked.
        txtBurnIn.Text = pGxObj.FullName
        Exit Sub
ErrHandler:
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdOpenBurnIn", gxerl)
    End Sub

    ''' <summary>The grid saved under the first free name of a base in the grid workspace.</summary>
    Private Function SaveGrid(ByVal pGDS As IGeoDataset, ByVal strBase As String) As IGeoDataset
        ' ws_uniqueFilename picks a free name from the base, so a rerun does not overwrite a grid
        ' still in use by a layer. bRasterInGrid records the base name.
        Dim pRDS As IRasterDataset = CType(pGDS, IRasterBandCollection).SaveAs(ws_uniqueFilename(m_pGridWS.PathName, strBase, ""), m_pGridWS, "GRID")
        bRasterInGrid(strBase) = 1
        ' Returns the default raster of the saved dataset, not the input. Every later operation
        ' therefore reads the grid stored on disk.
        Return pRDS.CreateDefaultRaster
    End Function

    Private Sub cmdFlowDirAndAcc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFlowDirAndAcc.Click
        ' Builds the hydrology grids in a fixed order: analysis environment, optional mask,
        ' optional burn-in, TargetDem, FillDem, FlowDir, FlowAcc. Each grid is saved before the
        ' next one reads it.
        On Error GoTo ErrHandler
        gxe_btnIDClicked = mxeBTN.mxeBTN_flowdirAcc
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        gxerl = "1"
        '   the elevation unit chosen in the map units
        If gxdic.Exists(mxePST.ePST_propZfactor) Then m_dblZUnit = gxdic.Item(mxePST.ePST_propZfactor)
        ' Reset clears the mask and settings of an earlier run. The cell size and extent are then
        ' taken from the source DEM, so all derived grids line up cell for cell with it.
        m_pRAEnv.Reset()
        m_pRAEnv.SetCellSize(esriRasterEnvSettingEnum.esriRasterEnvValue, m_sdemgds)
        m_pRAEnv.SetExtent(esriRasterEnvSettingEnum.esriRasterEnvValue, m_sdemgds)
        m_pRAEnv.OutSpatialReference = m_pSR
        m_pRAEnv.OutWorkspace = m_pGridWS
        '   mask: a grid, or polygons made into the grid Mask
        If chkMask.CheckState = System.Windows.Forms.CheckState.Checked And txtMask.Text <> "" Then
            ' ws_opendataset may return either a feature class or a raster dataset. The TypeOf
            ' test below handles both.
            Dim pMask As Object = ws_opendataset(ws_fileDir(txtMask.Text), ws_filename(txtMask.Text, False))
            Dim pMaskGDS As IGeoDataset
            If TypeOf pMask Is IFeatureClass Then
                Dim pConv As IRasterConvertHelper = New RasterConvertHelper
                ' Polygons are rasterized with the current environment, so the mask gets the DEM's
                ' cell size and extent before it is saved as Mask.
                pMaskGDS = SaveGrid(pConv.ToRaster1(pMask, "GRID", m_pRAEnv), "Mask")
            Else
                pMaskGDS = SaveGrid(CType(pMask, IRasterDataset).CreateDefaultRaster, "Mask")
            End If
            ' The Mask layer of an earlier run is removed before the new one is added, so only one
            ' Mask layer stays in the map.
            If Not m_maskrl Is Nothing Then m_pMap.DeleteLayer(m_maskrl)
            m_maskrl = lyr_create(m_pApp, pMaskGDS, "Mask", True, False)
            ' From here on, the mask limits every output of the hydrology operator.
            m_pRAEnv.Mask = pMaskGDS
        End If
        gxerl = "2"
        ' Without burn-in, the target DEM is the source DEM itself.
        m_tdemgds = m_sdemgds
        '   burn the streams into the DEM
        If chkBurnIn.CheckState = System.Windows.Forms.CheckState.Checked And txtBurnIn.Text <> "" Then
            Dim pConv2 As IRasterConvertHelper = New RasterConvertHelper
            Dim pStreamRL As IRasterLayer = New RasterLayer
            ' The burn-in lines are rasterized with the same environment as the DEM, so the stream
            ' cells coincide with DEM cells.
            pStreamRL.CreateFromRaster(pConv2.ToRaster1(ws_opendataset(ws_fileDir(txtBurnIn.Text), ws_filename(txtBurnIn.Text, False)), "GRID", m_pRAEnv))
            m_burndemrl = BurnDem(m_pApp, m_sdemgds, m_sdemgds, pStreamRL)
            m_burnDemgds = m_burndemrl.Raster
            m_tdemgds = m_burnDemgds
        End If
        ' The extraction keeps the target DEM only where the source DEM has cells, under the
        ' current mask. The result is saved as TargetDem and feeds Fill.
        m_tdemgds = SaveGrid(m_pExtrOp.Raster(m_tdemgds, m_sdemgds), "TargetDem")
        m_tdemrl = New RasterLayer
        m_tdemrl.CreateFromRaster(m_tdemgds)
        gxerl = "3"
        ' Fill feeds FlowDirection, and FlowDirection feeds FlowAccumulation. m_pFDgds and
        ' m_pFAgds are later read by the stream, watershed and subbasin steps.
        m_pFGgds = SaveGrid(m_pHydroOp.Fill(m_tdemgds), "FillDem")
        m_pFDgds = SaveGrid(m_pHydroOp.FlowDirection(m_pFGgds, True, False), "FlowDir")
        m_pFAgds = SaveGrid(m_pHydroOp.FlowAccumulation(m_pFDgds), "FlowAcc")
        If Not m_farl Is Nothing Then m_pMap.DeleteLayer(m_farl)
        ' FlowAcc replaces any earlier FlowAcc layer, so reruns do not stack layers.
        m_farl = lyr_create(m_pApp, m_pFAgds, "FlowAcc", False, False)
        '   default threshold: 1% of the DEM area [ha]
        txtThresholdArea.Text = Format(m_lColCount * m_lRowCount * m_dblCellArea / 100, "0.00")
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Call EnableProcedure(True, True, True, True, False, False, False, False, False, False, False)
        Exit Sub
ErrHandler:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdFlowDirAndAcc", gxerl)
    End Sub

    ''' <summary>Fields of a new feature class: OBJECTID, Shape and the named fields.</summary>
    Private Function NewFields(ByVal eGeomType As esriGeometryType, ByVal strNames() As String, ByVal eTypes() As esriFieldType) As IFields
        Dim pFields As IFields = New Fields
        Dim pFieldsEdit As IFieldsEdit = pFields
        Dim pField As IField = New Field
        Dim pFieldEdit As IFieldEdit = pField
        pFieldEdit.Name_2 = "OBJECTID"
        pFieldEdit.Type_2 = esriFieldType.esriFieldTypeOID
        pFieldsEdit.AddField(pField)
        pField = New Field
        pFieldEdit = pField
        pFieldEdit.Name_2 = "Shape"
        pFieldEdit.Type_2 = esriFieldType.esriFieldTypeGeometry
        Dim pGeomDef As IGeometryDefEdit = New GeometryDef
        pGeomDef.GeometryType_2 = eGeomType
        pGeomDef.SpatialReference_2 = m_pSR
        pFieldEdit.GeometryDef_2 = pGeomDef
        pFieldsEdit.AddField(pField)
        Dim i As Integer
        ' An empty name array has an upper bound of -1, so the loop does not run and only OBJECTID
        ' and Shape are created.
        For i = 0 To UBound(strNames)
            pField = New Field
            pFieldEdit = pField
            pFieldEdit.Name_2 = strNames(i)
            pFieldEdit.Type_2 = eTypes(i)
            If eTypes(i) = esriFieldType.esriFieldTypeString Then pFieldEdit.Length_2 = 50
            pFieldsEdit.AddField(pField)
        Next
        Return pFields
    End Function

    ''' <summary>Deletes a dataset of the project database when it is there.</summary>
    Private Sub DeleteFGDBDataset(ByVal strName As String)
        Dim pDS As IDataset = Nothing
        Try
            pDS = m_pFGDBWS.OpenFeatureClass(strName)
        Catch
            Try
                pDS = m_pFGDBWS.OpenTable(strName)
            Catch
            End Try
        End Try
        If Not pDS Is Nothing Then pDS.Delete()
    End Sub

    ''' <summary>
    ''' Streams of the cells draining more than the threshold area, their links, the reach lines WDREACH
    ''' (layer Reach) and an outlet (Type L) at the lowest cell of each link in MonitoringPoint. Pre-defined
    ''' streams and watersheds: the flow direction and accumulation of the DEM, the links from the user's
    ''' reaches (WDREACH, by GRID_CODE) and their outlets; the user watersheds stay.
    ''' </summary>
    Private Sub cmdStream_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStream.Click
        On Error GoTo ErrHandler
        ' The threshold is required only when streams are derived from the DEM (option 0).
        ' Pre-defined streams ignore it.
        If optStreamDef(0).Checked AndAlso Val(txtThresholdArea.Text) <= 0 Then
            MsgBox("Please enter a threshold area [Ha].", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Call RemoveLuLayers(m_pMxDoc, m_pGridWS, m_pFGDBWS)
        Call ResetMasterProgress_NewReclass(m_wsnOutGDB)
        bWshdDone = False
        If Not m_dsrl Is Nothing Then m_pMap.DeleteLayer(m_dsrl)
        If Not m_pHEFL Is Nothing Then m_pMap.DeleteLayer(m_pHEFL)
        If Not m_pMPFL Is Nothing Then m_pMap.DeleteLayer(m_pMPFL)
        ' Only DEM-derived streams drop the watershed layer. With pre-defined streams, m_pWSDFL
        ' keeps pointing at the user watersheds loaded by cmdOpenWs.
        If optStreamDef(0).Checked Then
            If Not m_pWSDFL Is Nothing Then m_pMap.DeleteLayer(m_pWSDFL)
            m_pWSDFL = Nothing
        End If
        gxerl = "1"
        If optStreamDef(1).Checked Then
            ' The flow grids are rebuilt first so that m_pRAEnv and m_pFDgds match the DEM.
            Call cmdFlowDirAndAcc_Click(cmdFlowDirAndAcc, New System.EventArgs)
            Dim pFCD As IFeatureClassDescriptor = New FeatureClassDescriptor
            ' This relies on m_pHEFL still referencing the user's reach layer. It was removed from
            ' the map above, but the variable itself stays set. The GRID_CODE value of each line
            ' becomes the link number of its cells.
            pFCD.Create(m_pHEFL.FeatureClass, Nothing, "GRID_CODE")
            m_pSLgds = SaveGrid(CType(New RasterConvertHelper, IRasterConvertHelper).ToRaster1(pFCD, "GRID", m_pRAEnv), "StreamLink")
        Else
            ' The area in hectares is divided by the cell area in hectares to give a cell count.
            ' Example: 450 ha / 0.09 ha gives 5000 cells.
            m_lngThreshold = Val(txtThresholdArea.Text) / m_dblCellArea
            lblThresholdCellNum.Text = CStr(m_lngThreshold)
            '   stream cells: accumulation above the threshold
            Dim pRemap As INumberRemap = New NumberRemap
            ' Accumulation values from the threshold up to the largest double map to 1. Because
            ' ReclassByRemap is called with True, unmapped cells become NoData, so only stream
            ' cells remain.
            pRemap.MapRange(m_lngThreshold, Double.MaxValue, 1)
            Dim pReclassOp As IReclassOp = New RasterReclassOp
            Dim pStreamGDS As IGeoDataset = pReclassOp.ReclassByRemap(m_pFAgds, pRemap, True)
            ' StreamLink gives each stream segment between junctions its own value.
            ' StreamToFeature keeps these values in GRID_CODE of the WDREACH lines.
            m_pSLgds = SaveGrid(m_pHydroOp.StreamLink(pStreamGDS, m_pFDgds), "StreamLink")
            m_dsrl = lyr_create(m_pApp, SaveGrid(pStreamGDS, "DigitStream"), "DigitStream", False, False)
            gxerl = "2"
            '   reach lines
            Dim pGP As New ESRI.ArcGIS.Geoprocessor.Geoprocessor
            Dim pStF As New StreamToFeature
            ' OverwriteOutput lets a rerun replace WDREACH. AddOutputsToMap is off because the
            ' layer is built below through SWWorkspace.
            pGP.OverwriteOutput = True
            pGP.AddOutputsToMap = False
            pStF.in_stream_raster = m_pSLgds
            pStF.in_flow_direction_raster = m_pFDgds
            pStF.out_polyline_features = m_wsnOutGDB & "\WDREACH"
            pStF.simplify = "NO_SIMPLIFY"
            pGP.Execute(pStF, Nothing)
        End If
        ' Both branches end here. WDREACH is opened from the project geodatabase, whether it was
        ' written by StreamToFeature or already holds the user's reaches.
        Dim pStm As IFeatureClass = m_pWS.opends(SWWorkspace.mxeSWDir.mxeSWDirFGDB, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, SWWorkspace.mxeSWWSType.mxeSWWSTypeFGDB, esriDatasetType.esriDTFeatureClass)
        m_pHEFL = m_pWS.createlayer(pStm, SWWorkspace.mxeSWDSN.mxeSWDSN_WDFREACH, True)
        m_pHEFL.Name = "Reach"
        Call Rend_ApplyLyrFile(m_pApp, m_pHEFL, "ARCID", strAppPath & "LayerFiles\Reach.lyr")
        gxerl = "3"
        '   outlets at the end of each link
        DeleteFGDBDataset("MonitoringPoint")
        Dim pMPFC As IFeatureClass = m_pFGDBWS.CreateFeatureClass("MonitoringPoint", NewFields(esriGeometryType.esriGeometryPoint, _
            New String() {"POINTID", "GRID_CODE", "XPR", "YPR", "LAT", "LONG_", "ELEV", "NAME", "TYPE", "SUBBASIN", "HydroID", "OutletID"}, _
            New esriFieldType() {esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeDouble, esriFieldType.esriFieldTypeDouble, _
                esriFieldType.esriFieldTypeDouble, esriFieldType.esriFieldTypeDouble, esriFieldType.esriFieldTypeDouble, esriFieldType.esriFieldTypeString, _
                esriFieldType.esriFieldTypeString, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeInteger}), _
            Nothing, Nothing, esriFeatureType.esriFTSimple, "Shape", "")
        Dim pCur As IFeatureCursor = pStm.Search(Nothing, False)
        Dim pFeat As IFeature = pCur.NextFeature
        Dim pOut As IFeature
        Dim pPnt As IPoint
        Dim pGPnt As IPoint
        Do Until pFeat Is Nothing
            pPnt = New Point
            ' QueryPoint at ratio 1 (asRatio True) gives the end point of the line, which is where
            ' the outlet point is placed.
            CType(pFeat.Shape, IPolyline).QueryPoint(esriSegmentExtension.esriNoExtension, 1, True, pPnt)
            pOut = pMPFC.CreateFeature
            pOut.Shape = pPnt
            ' A copy is projected to the geographic system m_pGCS for LAT and LONG_. pPnt stays in
            ' map coordinates for XPR and YPR.
            pGPnt = pOut.ShapeCopy
            pGPnt.Project(m_pGCS)
            pOut.Value(pMPFC.FindField("GRID_CODE")) = pFeat.Value(pStm.FindField("GRID_CODE"))
            pOut.Value(pMPFC.FindField("XPR")) = pPnt.X
            pOut.Value(pMPFC.FindField("YPR")) = pPnt.Y
            pOut.Value(pMPFC.FindField("LAT")) = pGPnt.Y
            pOut.Value(pMPFC.FindField("LONG_")) = pGPnt.X
            pOut.Value(pMPFC.FindField("TYPE")) = "L"
            ' Value(0) is the object ID. The second Store writes POINTID and HydroID from it.
            ' Example: object ID 7 gives HydroID 400007.
            pOut.Store()
            pOut.Value(pMPFC.FindField("POINTID")) = pOut.Value(0)
            pOut.Value(pMPFC.FindField("HydroID")) = 400000 + pOut.Value(0)
            pOut.Store()
            pFeat = pCur.NextFeature
        Loop
        m_pMPFL = New FeatureLayer
        m_pMPFL.FeatureClass = pMPFC
        m_pMPFL.Name = "MonitoringPoint"
        m_pMap.AddLayer(m_pMPFL)
        Rend_ApplyLyrFile(m_pApp, m_pMPFL, "Type", strAppPath & "LayerFiles\MonitoringPoint.lyr")
        ' One outlet is created per reach line, so this count matches the number of WDREACH
        ' features. The subarea count is reset to 0 until delineation.
        lblOutlets.Text = "Number of Outlets: " & pMPFC.FeatureCount(Nothing)
        lblSubs.Text = "Number of Sub-areas: "
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, pMPFC.FeatureCount(Nothing))
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumSubs, 0)
        m_pMxDoc.UpdateContents()
        m_pActView.Refresh()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' Seven steps are enabled. Delineation can now run on a selection of these outlets.
        Call EnableProcedure(True, True, True, True, True, True, True, False, False, False, False)
        Exit Sub
ErrHandler:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdStream", gxerl)
    End Sub

    ''' <summary>User watershed polygons, copied into the project database as Watershed (layer Watershed).</summary>
    Private Sub cmdOpenWs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenWs.Click
        ' Copies the user's polygons into the project geodatabase as Watershed. That layer becomes
        ' m_pWSDFL, the watershed layer the subbasin step reads with pre-defined streams.
        On Error GoTo ErrorHandler
        Dim pFC As IFeatureClass = Nothing
        Dim pDS As IDataset
        Dim strFCItm As String
        frmMainForm.Hide()
        ' frmDialogBox reports through gxe_loadDataSelected whether to browse disk or pick a map
        ' layer. Any other answer leaves pFC Nothing, and the form is shown again.
        Call dialogBoxSetting(mxeDlg.mxeDlg_openDataset, "Open User Watersheds", "Select Option", mxeListBox.mxeListBox_selectSingle)
        frmDialogBox.DefInstance.ShowDialog()
        If gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_disk Then
            Dim pGxDialog As IGxDialog = New GxDialog
            Dim pEnumGx As IEnumGxObject = Nothing
            pGxDialog.ObjectFilter = New GxFilterPolygonFeatureClassesClass
            pGxDialog.DoModalOpen(frmMainForm.Handle.ToInt32, pEnumGx)
            Dim pGxO As IGxObject = pEnumGx.Next
            If Not pGxO Is Nothing Then pFC = CType(pGxO, IGxDataset).Dataset
        ElseIf gxe_loadDataSelected = mxeDataLoad.mxeDataLoad_TOC Then
            Call dialogBoxSetting(mxeDlg.mxeDlg_showFeatLyrs, "Select User Watersheds Layer", "Select User Watersheds Layer", mxeListBox.mxeListBox_selectSingle)
            frmDialogBox.DefInstance.ShowDialog()
            ' Only the first layer chosen in the dialog is used.
            If Not gx_pArryFLs Is Nothing Then pFC = CType(gx_pArryFLs.Element(0), IFeatureLayer).FeatureClass
        End If
        If pFC Is Nothing Then
            frmMainForm.Show()
            Exit Sub
        End If
        ' Polygons in an unknown coordinate system are refused before anything is copied.
        If TypeOf CType(pFC, IGeoDataset).SpatialReference Is IUnknownCoordinateSystem Then
            Call MsgBox("Dataset projection not defined ... must define projection.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "ArcAPEX")
            frmMainForm.Show()
            Exit Sub
        End If
        pDS = pFC
        strFCItm = pDS.Workspace.PathName & "\" & pDS.Name
        ' A workspace whose path does not end in .mdb is treated as a shapefile folder, so .shp is
        ' added to form the file path.
        If LCase(Strings.Right(pDS.Workspace.PathName, 4)) <> ".mdb" Then strFCItm = strFCItm & ".shp"
        ' A failed copy leaves the earlier layers and text fields unchanged.
        If FeatureClass2FeatureClass(strFCItm, m_wsnOutGDB, "Watershed") = False Then
            frmMainForm.Show()
            Exit Sub
        End If
        If Not m_pUDWSDFL Is Nothing Then m_pMap.DeleteLayer(m_pUDWSDFL)
        m_pUDWSDFL = New FeatureLayer
        m_pUDWSDFL.FeatureClass = m_pFGDBWS.OpenFeatureClass("Watershed")
        m_pUDWSDFL.Name = "Watershed"
        m_pMap.AddLayer(m_pUDWSDFL)
        ' Both watershed fields now refer to the same layer. Later steps read m_pWSDFL, and
        ' cmdCalSubbainParam reads its GRIDCODE field.
        m_pWSDFL = m_pUDWSDFL
        txtUserWs.Text = strFCItm
        saveVariantToDictionary(gxdic, mxePST.ePST_txtUserWshds, txtUserWs.Text)
        ' Loading user watersheds unlocks the user streams entry.
        txtUserSt.Enabled = True
        cmdOpenSt.Enabled = True
        m_pMxDoc.UpdateContents()
        frmMainForm.Show()
        Exit Sub
ErrorHandler:
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdOpenWs", gxerl)
    End Sub

    ''' <summary>
    ''' The watershed of each selected outlet (subbasin numbers 1, 2, ...): raster Watershed, polygons
    ''' Watershed in the project database, the DEM clipped to them (ClipDem).
    ''' </summary>
    Private Sub cmdDelineateWatershed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelineateWatershed.Click
        On Error GoTo ErrHandler
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim pFSel As IFeatureSelection = m_pMPFL
        Dim pCursor As ICursor = Nothing
        gxerl = "1"
        '   the selected outlets as pour points (OutletOnly)
        pFSel.SelectionSet.Search(Nothing, False, pCursor)
        Dim pOutletFC As IFeatureClass = fc_CopyFeatures(m_pMPFL.FeatureClass, pCursor, m_pFGDBWS, "OutletOnly")
        m_pOutletOnlyGDS = pOutletFC
        '   the outlets of the subbasins (layer Outlet): GRID_CODE is the subbasin number
        Dim pOutCur As IFeatureCursor = pOutletFC.Update(Nothing, False)
        Dim pOutFeat As IFeature = pOutCur.NextFeature
        Do Until pOutFeat Is Nothing
            pOutFeat.Value(pOutletFC.FindField("GRID_CODE")) = pOutFeat.Value(0)
            pOutCur.UpdateFeature(pOutFeat)
            pOutFeat = pOutCur.NextFeature
        Loop
        m_pHJFL = New FeatureLayer
        m_pHJFL.FeatureClass = pOutletFC
        m_pHJFL.Name = "Outlet"
        gxerl = "2"
        ' Watershed traces the flow directions upstream from the outlet features. Each cell gets
        ' the zone of the outlet it drains to.
        m_pWSDGDS = SaveGrid(m_pHydroOp.Watershed(m_pFDgds, pOutletFC), "Watershed")
        If Not m_pWSDFL Is Nothing Then m_pMap.DeleteLayer(m_pWSDFL)
        ' The layer and the geodatabase class of an earlier run are removed before the conversion
        ' writes a class under the same name.
        DeleteFGDBDataset("Watershed")
        ' The polygons carry the zone value in GRIDCODE. Later code reads that field as the
        ' subbasin number.
        Dim pWsdFC As IFeatureClass = m_pConvOp.RasterDataToPolygonFeatureData(m_pWSDGDS, m_pFGDBWS, "Watershed", False)
        m_pWSDFL = New FeatureLayer
        m_pWSDFL.FeatureClass = pWsdFC
        m_pWSDFL.Name = "Watershed"
        m_pMap.AddLayer(m_pWSDFL)
        gxerl = "3"
        ' The extraction keeps source DEM cells only inside the watershed zones. ClipDem feeds the
        ' slope and elevation statistics.
        m_pClipDEMGDS = SaveGrid(m_pExtrOp.Raster(m_sdemgds, m_pWSDGDS), "ClipDem")
        lblSubs.Text = "Number of Sub-areas: " & pWsdFC.FeatureCount(Nothing)
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumSubs, pWsdFC.FeatureCount(Nothing))
        ' bWshdDone is set only after the rasters, polygons and counts all exist. Opening a DEM or
        ' rebuilding streams clears it again.
        bWshdDone = True
        m_pMxDoc.UpdateContents()
        m_pActView.Refresh()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Call EnableProcedure(True, True, True, True, True, True, True, True, True, True, False)
        Exit Sub
ErrHandler:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdDelineateWatershed", gxerl)
    End Sub

    ''' <summary>
    ''' Subbasin parameters into Watershed, the reach of each subbasin into Reach, the subbasin of each
    ''' point into MonitoringPoint; the Slope raster, TopoRep.txt and DoneWSDDel; then the clean-up and the
    ''' reservoir, point source and inlet tables. Pre-defined streams and watersheds: the subbasin raster from
    ''' the user watersheds (GRIDCODE), the reaches with their Subbasin and SubbasinR from the user's WDREACH.
    ''' </summary>
    Private Sub cmdCalSubbainParam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalSubbainParam.Click
        ' Needs FlowDir, FlowAcc, StreamLink and a watershed layer from the earlier steps. It
        ' fills the Reach fields first, because the subbasin loop reads their values through
        ' htReach, and then writes the Watershed and MonitoringPoint fields.
        On Error GoTo ErrHandler
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        bolSubParms = True
        Dim strName As String
        gxerl = "1"
        Dim pConv As IRasterConvertHelper = New RasterConvertHelper
        Dim pFCD As IFeatureClassDescriptor = New FeatureClassDescriptor
        If optStreamDef(1).Checked Then
            ' Pre-defined case: the user polygons are rasterized by GRIDCODE with the environment
            ' of the flow step, so zones line up with FlowDir. ClipDem is rebuilt from that
            ' raster.
            pFCD.Create(m_pWSDFL.FeatureClass, Nothing, "GRIDCODE")
            m_pWSDGDS = SaveGrid(pConv.ToRaster1(pFCD, "GRID", m_pRAEnv), "Watershed")
            m_pClipDEMGDS = SaveGrid(m_pExtrOp.Raster(m_sdemgds, m_pWSDGDS), "ClipDem")
        End If
        '   slope [%]
        Dim pSurfOp As ISurfaceOp = New RasterSurfaceOp
        ' Slope is in percent rise. The z factor m_dblZUnit / m_dblXYUnit converts elevation units
        ' to horizontal units; with both at 1 it is 1.
        Dim pSlopeGDS As IGeoDataset = SaveGrid(pSurfOp.Slope(m_pClipDEMGDS, esriGeoAnalysisSlopeEnum.esriGeoAnalysisSlopePercentrise, m_dblZUnit / m_dblXYUnit), "Slope")
        ' ZoneStats collects, per zone of the subbasin raster, the statistics that StatValue later
        ' reads by zone and name (MEAN, MIN, MAX, COUNT).
        Dim htSlope As Hashtable = ZoneStats(m_pWSDGDS, pSlopeGDS)
        Dim htElev As Hashtable = ZoneStats(m_pWSDGDS, m_pClipDEMGDS)
        '   longest flow path of each subbasin, unless skipped
        Dim htLfp As Hashtable = Nothing
        ' Downstream flow length is least at the outlet of a subbasin. MAX minus MIN within the
        ' zone is therefore the longest path inside it. Example: 5200 − 1200 = 4000 map units.
        If chkSkipLongPath.CheckState <> System.Windows.Forms.CheckState.Checked Then htLfp = ZoneStats(m_pWSDGDS, m_pHydroOp.FlowLength(m_pFDgds, False))
        gxerl = "2"
        '   reaches: the stream cells of each subbasin (streams coded by subbasin), the line ending at its outlet
        Dim pWsdFC As IFeatureClass = m_pWSDFL.FeatureClass
        Dim pCondOp As IConditionalOp = New RasterConditionalOp
        ' Con keeps a value only where StreamLink has a stream cell and takes the subbasin number
        ' there. Stream cells are thus coded by subbasin, and all other cells become NoData.
        Dim pSubStream As IGeoDataset = pCondOp.Con(m_pSLgds, m_pWSDGDS)
        Dim htLinkElev As Hashtable = ZoneStats(pSubStream, m_sdemgds)
        Dim htLinkAcc As Hashtable = ZoneStats(pSubStream, m_pFAgds)
        DeleteFGDBDataset("Reach")
        Dim pGP As New ESRI.ArcGIS.Geoprocessor.Geoprocessor
        Dim pStF As New StreamToFeature
        pGP.OverwriteOutput = True
        pGP.AddOutputsToMap = False
        pStF.in_stream_raster = pSubStream
        pStF.in_flow_direction_raster = m_pFDgds
        pStF.out_polyline_features = m_wsnOutGDB & "\Reach"
        pStF.simplify = "NO_SIMPLIFY"
        ' DEM streams become lines whose GRID_CODE is the subbasin number. Pre-defined streams
        ' copy the user's WDREACH lines with their own fields.
        If optStreamDef(0).Checked Then pGP.Execute(pStF, Nothing) Else fc_CopyFeatures(m_pHEFL.FeatureClass, m_pHEFL.FeatureClass.Search(Nothing, False), m_pFGDBWS, "Reach")
        Dim pReachFC As IFeatureClass = m_pFGDBWS.OpenFeatureClass("Reach")
        For Each strName In New String() {"Subbasin", "SubbasinR"}
            Table_AddField(pReachFC, strName, True, esriFieldType.esriFieldTypeInteger, 0, 0, 0)
        Next
        Dim pCur As IFeatureCursor
        Dim pFeat As IFeature
        Dim pSubFeat As IFeature
        Dim pCentroid As IPoint
        Dim iSub As Integer
        If optStreamDef(0).Checked Then
            '   the outlet of each subbasin and the flow direction there: the subbasin its water goes to
            Dim htOutlet As New Hashtable
            ' Outlet points are keyed by object ID. This works because GRID_CODE was set to the
            ' object ID during delineation and matches the subbasin numbers.
            pCur = CType(m_pOutletOnlyGDS, IFeatureClass).Search(Nothing, False)
            pFeat = pCur.NextFeature
            Do Until pFeat Is Nothing
                htOutlet(CInt(pFeat.Value(0))) = pFeat.ShapeCopy
                pFeat = pCur.NextFeature
            Loop
            pFCD.Create(m_pOutletOnlyGDS, Nothing, CType(m_pOutletOnlyGDS, IFeatureClass).Fields.Field(0).Name)
            ' The outlets are rasterized on FlowDir's cell size and extent. Each outlet then
            ' covers the same cell as its flow direction, and MAX over that one-cell zone is the
            ' outlet's direction.
            m_pRAEnv.SetCellSize(esriRasterEnvSettingEnum.esriRasterEnvValue, m_pFDgds)
            m_pRAEnv.SetExtent(esriRasterEnvSettingEnum.esriRasterEnvValue, m_pFDgds)
            Dim htOutDir As Hashtable = ZoneStats(pConv.ToRaster1(pFCD, "GRID", m_pRAEnv), m_pFDgds)
            Dim pOutPnt As IPoint
            Dim iDir As Integer
            ' dblCell is one cell in map units. Example: a 30 m cell with an XY unit of 1 gives
            ' 30, and a tolerance of 15 around the outlet.
            Dim dblCell As Double = m_dblCellsize / m_dblXYUnit
            pCur = pReachFC.Update(Nothing, False)
            pFeat = pCur.NextFeature
            Do Until pFeat Is Nothing
                ' Reach lines of the DEM case carry the subbasin number in GRID_CODE, taken from
                ' the subbasin-coded stream raster.
                iSub = pFeat.Value(pReachFC.FindField("GRID_CODE"))
                pCentroid = New Point
                CType(pFeat.Shape, IPolyline).QueryPoint(esriSegmentExtension.esriNoExtension, 1, True, pCentroid)
                pOutPnt = htOutlet(iSub)
                ' Only the line that ends within half a cell of its subbasin's outlet is kept.
                ' Lines of a subbasin without an outlet entry are deleted as well.
                If pOutPnt Is Nothing OrElse Math.Abs(pCentroid.X - pOutPnt.X) > dblCell / 2 OrElse Math.Abs(pCentroid.Y - pOutPnt.Y) > dblCell / 2 Then
                    '   a branch of the streams inside the subbasin
                    pCur.DeleteFeature()
                Else
                    pFeat.Value(pReachFC.FindField("Subbasin")) = iSub
                    '   D8 codes 1 E, 2 SE, 4 S, 8 SW, 16 W, 32 NW, 64 N, 128 NE
                    iDir = System.Array.IndexOf(New Integer() {1, 2, 4, 8, 16, 32, 64, 128}, CInt(StatValue(htOutDir, iSub, "MAX")))
                    pSubFeat = Nothing
                    If iDir >= 0 Then
                        pCentroid = New Point
                        ' The offsets move one cell in the flow direction. Example: code 4 is
                        ' index 2, giving dx 0 and dy −1, one cell south of the outlet.
                        pCentroid.PutCoords(pOutPnt.X + dblCell * (New Integer() {1, 1, 0, -1, -1, -1, 0, 1})(iDir), pOutPnt.Y + dblCell * (New Integer() {0, -1, -1, -1, 0, 1, 1, 1})(iDir))
                        pSubFeat = ExtractFeatureFromOnePoint(m_pWSDFL, pCentroid)
                    End If
                    ' When no subbasin polygon lies under that neighbouring point, the water
                    ' leaves all subbasins and SubbasinR is 0.
                    If pSubFeat Is Nothing Then
                        pFeat.Value(pReachFC.FindField("SubbasinR")) = 0
                    Else
                        pFeat.Value(pReachFC.FindField("SubbasinR")) = pSubFeat.Value(pWsdFC.FindField("GRIDCODE"))
                    End If
                    pCur.UpdateFeature(pFeat)
                End If
                pFeat = pCur.NextFeature
            Loop
        End If
        For Each strName In New String() {"AreaC", "Len2", "Slo2", "Wid2", "Dep2", "MinEl", "MaxEl"}
            Table_AddField(pReachFC, strName, True, esriFieldType.esriFieldTypeDouble, 0, 0, 0)
        Next
        Dim htReach As New Hashtable
        Dim dblAreaC, dblLen, dblMin, dblMax As Double
        Dim iLink As Integer
        pCur = pReachFC.Update(Nothing, False)
        pFeat = pCur.NextFeature
        Do Until pFeat Is Nothing
            iLink = pFeat.Value(pReachFC.FindField("Subbasin"))
            ' Flow accumulation does not count the cell itself, hence the +1. Example: MAX 999
            ' gives 1000 cells × 0.09 ha = 90 ha.
            dblAreaC = (StatValue(htLinkAcc, iLink, "MAX") + 1) * m_dblCellArea
            dblLen = CType(pFeat.Shape, IPolyline).Length * m_dblXYUnit
            ' A zero-length line is given one cell size as its length, so the slope division below
            ' cannot divide by zero.
            If dblLen <= 0 Then dblLen = m_dblCellsize
            dblMin = StatValue(htLinkElev, iLink, "MIN") * m_dblZUnit
            dblMax = StatValue(htLinkElev, iLink, "MAX") * m_dblZUnit
            pFeat.Value(pReachFC.FindField("AreaC")) = dblAreaC
            pFeat.Value(pReachFC.FindField("Len2")) = dblLen
            ' Rise over length in percent. Example: MAX 120, MIN 100 and length 1000 give 2.
            pFeat.Value(pReachFC.FindField("Slo2")) = (dblMax - dblMin) / dblLen * 100
            ' The area in hectares is divided by 100 before the powers are taken. Example: 90 ha
            ' gives 1.29 × 0.9^0.6 ≈ 1.21 for Wid2 and 0.13 × 0.9^0.4 ≈ 0.12 for Dep2.
            pFeat.Value(pReachFC.FindField("Wid2")) = 1.29 * (dblAreaC / 100) ^ 0.6
            pFeat.Value(pReachFC.FindField("Dep2")) = 0.13 * (dblAreaC / 100) ^ 0.4
            pFeat.Value(pReachFC.FindField("MinEl")) = dblMin
            pFeat.Value(pReachFC.FindField("MaxEl")) = dblMax
            pCur.UpdateFeature(pFeat)
            ' Length, slope, width and depth are kept by subbasin for the subbasin loop. If two
            ' lines share a subbasin, the last one read wins.
            htReach(CInt(pFeat.Value(pReachFC.FindField("Subbasin")))) = New Double() {dblLen, (dblMax - dblMin) / dblLen * 100, 1.29 * (dblAreaC / 100) ^ 0.6, 0.13 * (dblAreaC / 100) ^ 0.4}
            pFeat = pCur.NextFeature
        Loop
        gxerl = "3"
        '   subbasins
        For Each strName In New String() {"Subbasin", "Area", "Slo1", "Len1", "Sll", "Csl", "Wid1", "Dep1", "Lat", "Long_", "Elev", "ElevMin", "ElevMax"}
            If strName = "Subbasin" Then
                Table_AddField(pWsdFC, strName, True, esriFieldType.esriFieldTypeInteger, 0, 0, 0)
            Else
                Table_AddField(pWsdFC, strName, True, esriFieldType.esriFieldTypeDouble, 0, 0, 0)
            End If
        Next
        Dim dblSlope As Double
        Dim dReach() As Double
        pCur = pWsdFC.Update(Nothing, False)
        pFeat = pCur.NextFeature
        Do Until pFeat Is Nothing
            iSub = pFeat.Value(pWsdFC.FindField("GRIDCODE"))
            dblSlope = StatValue(htSlope, iSub, "MEAN")
            ' A subbasin without a reach gets one cell size as its length and zero channel slope,
            ' width and depth.
            If htReach.ContainsKey(iSub) Then
                dReach = htReach(iSub)
            Else
                dReach = New Double() {m_dblCellsize, 0, 0, 0}
            End If
            pCentroid = New Point
            ' The label point lies inside the polygon. After projecting it to m_pGCS, Y is the
            ' latitude and X the longitude.
            CType(pFeat.ShapeCopy, IArea).QueryLabelPoint(pCentroid)
            pCentroid.Project(m_pGCS)
            pFeat.Value(pWsdFC.FindField("Subbasin")) = iSub
            ' COUNT of ClipDem cells in the zone times the cell area gives the area in hectares.
            pFeat.Value(pWsdFC.FindField("Area")) = StatValue(htElev, iSub, "COUNT") * m_dblCellArea
            pFeat.Value(pWsdFC.FindField("Slo1")) = dblSlope
            ' Without flow lengths, the reach length is used. Otherwise the longer of the longest
            ' flow path and the reach length is taken.
            pFeat.Value(pWsdFC.FindField("Len1")) = If(htLfp Is Nothing, dReach(0), Math.Max((StatValue(htLfp, iSub, "MAX") - StatValue(htLfp, iSub, "MIN")) * m_dblXYUnit, dReach(0)))
            pFeat.Value(pWsdFC.FindField("Sll")) = SlopeLength(dblSlope)
            pFeat.Value(pWsdFC.FindField("Csl")) = dReach(1)
            pFeat.Value(pWsdFC.FindField("Wid1")) = dReach(2)
            pFeat.Value(pWsdFC.FindField("Dep1")) = dReach(3)
            pFeat.Value(pWsdFC.FindField("Lat")) = pCentroid.Y
            pFeat.Value(pWsdFC.FindField("Long_")) = pCentroid.X
            pFeat.Value(pWsdFC.FindField("Elev")) = StatValue(htElev, iSub, "MEAN") * m_dblZUnit
            pFeat.Value(pWsdFC.FindField("ElevMin")) = StatValue(htElev, iSub, "MIN") * m_dblZUnit
            pFeat.Value(pWsdFC.FindField("ElevMax")) = StatValue(htElev, iSub, "MAX") * m_dblZUnit
            pCur.UpdateFeature(pFeat)
            pFeat = pCur.NextFeature
        Loop
        gxerl = "4"
        '   a point source in each subarea: at each user watershed (pre-defined), else along each reach
        If chkAllPntSrc.CheckState = System.Windows.Forms.CheckState.Checked Then Call AddPntSrcsToAll("Reach", If(optStreamDef(1).Checked, "User", "Stream"))
        '   subbasin, elevation and HydroID of each point (400000 + id, as the stream outlets and reservoirs have it)
        Dim pMPFC As IFeatureClass = m_pMPFL.FeatureClass
        pCur = pMPFC.Update(Nothing, False)
        pFeat = pCur.NextFeature
        Do Until pFeat Is Nothing
            ' Points outside every subbasin polygon keep their SUBBASIN and ELEV values, but still
            ' get a HydroID.
            pSubFeat = ExtractFeatureFromOnePoint(m_pWSDFL, pFeat.ShapeCopy)
            If Not pSubFeat Is Nothing Then
                iSub = pSubFeat.Value(pWsdFC.FindField("GRIDCODE"))
                pFeat.Value(pMPFC.FindField("SUBBASIN")) = iSub
                ' ELEV is the subbasin's lowest elevation, not the elevation under the point.
                pFeat.Value(pMPFC.FindField("ELEV")) = StatValue(htElev, iSub, "MIN") * m_dblZUnit
            End If
            pFeat.Value(pMPFC.FindField("HydroID")) = 400000 + pFeat.Value(0)
            pCur.UpdateFeature(pFeat)
            pFeat = pCur.NextFeature
        Loop
        gxerl = "5"
        ' Must run after the Watershed loop, because the report reads the Area, Elev, ElevMin,
        ' ElevMax, Subbasin and Slo1 values written there.
        Call WriteTopoReport(pWsdFC)
        ' The project geodatabase is an Access .mdb, so the Jet OLE DB provider can update
        ' MasterProgress directly.
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cn.Open()
        ' The statement has no WHERE clause, so every MasterProgress row is marked done with
        ' delineation, and SwatIntegrate is reset to 0.
        Dim cmd As New System.Data.OleDb.OleDbCommand("UPDATE MasterProgress SET DoneWSDDel = 1, SwatIntegrate = 0", cn)
        cmd.ExecuteNonQuery()
        cn.Close()
        m_pMxDoc.UpdateContents()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' These four calls run only after the fields and the progress flag have been written. An
        ' error before this point skips them.
        Call DatasetCleanUp()
        Call SetupResData()
        Call setPPdataAPEX()
        Call SetUpInletInfo()
        Call EnableProcedure(True, True, True, True, True, True, True, True, True, True, True)
        MsgBox("Subbasin parameters calculated.", MsgBoxStyle.Information, "ArcAPEX")
        Exit Sub
ErrHandler:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "cmdCalSubbainParam", gxerl)
    End Sub

    ''' <summary>
    ''' TopoRep.txt: the elevation statistics of the watershed and, unless the reduced report is chosen, of
    ''' each subbasin (from the Watershed table).
    ''' </summary>
    Private Sub WriteTopoReport(ByVal pWsdFC As IFeatureClass)
        ' The False argument replaces any earlier TopoRep.txt rather than appending to it.
        Dim sw As New System.IO.StreamWriter(m_wsnText & "\TopoRep.txt", False)
        Dim pCur As IFeatureCursor
        Dim pFeat As IFeature
        Dim dblArea, dblMean, dblMin, dblMax As Double
        ' The sentinels make the first row set both extremes. With no rows, the area and mean stay
        ' 0 and the extremes keep these start values.
        dblMin = Double.MaxValue
        dblMax = Double.MinValue
        pCur = pWsdFC.Search(Nothing, False)
        pFeat = pCur.NextFeature
        Do Until pFeat Is Nothing
            dblArea = dblArea + pFeat.Value(pWsdFC.FindField("Area"))
            ' The mean is weighted by area. Example: 10 ha at 100 and 30 ha at 200 give (1000 +
            ' 6000) / 40 = 175.
            dblMean = dblMean + pFeat.Value(pWsdFC.FindField("Area")) * pFeat.Value(pWsdFC.FindField("Elev"))
            If pFeat.Value(pWsdFC.FindField("ElevMin")) < dblMin Then dblMin = pFeat.Value(pWsdFC.FindField("ElevMin"))
            If pFeat.Value(pWsdFC.FindField("ElevMax")) > dblMax Then dblMax = pFeat.Value(pWsdFC.FindField("ElevMax"))
            pFeat = pCur.NextFeature
        Loop
        If dblArea > 0 Then dblMean = dblMean / dblArea
        sw.WriteLine("Topographic Report")
        sw.WriteLine("Statistics: Elevation")
        sw.WriteLine(Format(Now(), "MM/dd/yyyy hh:mm:ss tt"))
        sw.WriteLine("")
        sw.WriteLine("Watershed")
        sw.WriteLine("Area [ha]: " & Format(dblArea, "0.00"))
        sw.WriteLine("Min. Elevation: " & Format(dblMin, "0.00") & "  Max. Elevation: " & Format(dblMax, "0.00") & "  Mean Elevation: " & Format(dblMean, "0.00"))
        ' A checked chkTopoRpt means the reduced report, so the per-subbasin table is written only
        ' when it is unchecked.
        If chkTopoRpt.CheckState <> System.Windows.Forms.CheckState.Checked Then
            sw.WriteLine("")
            sw.WriteLine("Subbasin  Area [ha]  Min. Elevation  Max. Elevation  Mean Elevation  Slope [%]")
            pCur = pWsdFC.Search(Nothing, False)
            pFeat = pCur.NextFeature
            Do Until pFeat Is Nothing
                sw.WriteLine(pFeat.Value(pWsdFC.FindField("Subbasin")) & "  " & Format(pFeat.Value(pWsdFC.FindField("Area")), "0.00") & "  " & _
                    Format(pFeat.Value(pWsdFC.FindField("ElevMin")), "0.00") & "  " & Format(pFeat.Value(pWsdFC.FindField("ElevMax")), "0.00") & "  " & _
                    Format(pFeat.Value(pWsdFC.FindField("Elev")), "0.00") & "  " & Format(pFeat.Value(pWsdFC.FindField("Slo1")), "0.00"))
                pFeat = pCur.NextFeature
            Loop
        End If
        sw.Close()
    End Sub

End Class
