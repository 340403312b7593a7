' Handles the main form's outlet-point panel: importing points from a dBASE table, and starting
' ArcMap edit sessions that add points, remove points, add reservoirs or select points on m_pMPFL.
' The table import reads each row and converts its coordinates. It checks the row's type against
' the selected mode and checks the point against the mask or DEM raster. Accepted points are added
' to m_pMPFL, then snapped to a point version of the stream raster, and points closer than about a
' cell are removed. The edit handlers share m_pEditor and m_pCEditor: each starts editing m_pMPFL
' and attaches a new SWEditor with EditType 1 when adding or 2 when removing, and cmdSelect_Click
' stops editing with saving and drops the wrapper. gxerl holds a stage marker that the import's
' error handler reports.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.Framework

Partial Friend Class frmMainSwatApex
    Inherits System.Windows.Forms.Form
    '***
    '* Class frmMainSwatApex
    '*
    '* Description: code for the main form
    '***
    Private Sub cmdOpenTable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenTable.Click
        '***
        '* Sub cmdOpenTable_Click
        '*
        '* Description:
        '* Open a Dbase table with point coordinates to be added. Table can
        '* contain lat/long or point coords in projection of th MP point
        '* Enter it into the map as a point layer. Enter into the outlet layer
        '***
        On Error GoTo Err_Return
        ' Imports points from a dBASE table into m_pMPFL. A type mismatch rolls back every point
        ' this import added. On success the points are snapped, thinned and counted, and the
        ' labels and stored outlet count are refreshed.
        gxe_btnIDClicked = mxeBTN.mxeBTN_openTable
        Dim pGS As IGeoDataset
        Dim pCur As ICursor
        Dim pRow As IRow
        Dim contxpys As Boolean
        Dim getitem As Boolean
        Dim getpoint As Boolean
        Dim n As Integer
        Dim n_Ypr As Integer
        Dim n_Type As Integer
        Dim n_Lat As Integer
        Dim n_long As Integer
        Dim pFtCls As IFeatureClass
        Dim pFeatLayer As IFeatureLayer
        Dim pTab As ITable
        Dim pFtCur As IFeatureCursor
        Dim pFt As IFeature
        Dim pntgeoout As IPoint
        Dim pCln As IClone
        Dim pCon As IConversionOp
        Dim pPTab As ITable = m_pMPFL.FeatureClass
        Dim pPCS As IProjectedCoordinateSystem
        Dim qryfil As IQueryFilter
        Dim pPt As IPoint
        Dim pPtin As IPoint
        Dim pDs As IDataset
        Dim pWS As IFeatureWorkspace
        Dim pEnumGxO As IEnumGxObject
        Dim selectName As String
        Dim selectFullName As String
        Dim dblx As Double
        Dim dbly As Double
        Dim pMFts As IFeatureCursor
        Dim pMFt As IFeature
        Dim pMFts1 As IFeatureCursor
        Dim pMFt1 As IFeature
        Dim dblmx As Double
        Dim dblmy As Double
        Dim pHRC1 As Integer
        Dim delOK As Boolean
        Dim pTopo As ITopologicalOperator
        Dim pBuffer As IGeometry
        Dim pNtPt As Integer
        Dim pFtCov As IFeatureClass
        Dim pGxDialog As IGxDialog
        Dim pGxFilter As IGxObjectFilter
        Dim pFilter As ISpatialFilter
        Dim pGxObj As IGxObject
        ' Row count of the point layer before the import; feat_DeleteAfter uses it to roll back,
        ' and the summary subtracts it from g_valSnapCnt.
        Dim pCount As Integer = pPTab.RowCount(Nothing)
        '
        'locate and get name of table file
        pGxDialog = New GxDialog
        pGxFilter = New GxFilterdBASEFiles
        pGxDialog.ObjectFilter = pGxFilter
        ' Cancelling the dialog yields no object, so the handler exits without changing anything.
        pGxDialog.DoModalOpen(frmMainSwatApexForm.Handle.ToInt32, pEnumGxO)
        pGxObj = pEnumGxO.Next
        If pGxObj Is Nothing Then
            Exit Sub
        End If
        ' The parent's FullName is the folder and Name is the file; ws_opendataset receives them
        ' separately.
        selectFullName = pGxObj.Parent.FullName
        selectName = pGxObj.Name
        txtAddByTable.Text = selectFullName & "\" & selectName
        gxerl = "1"
        pTab = ws_opendataset(selectFullName, selectName)
        If pTab Is Nothing Then Return
        pCur = pTab.Search(Nothing, False)
        ' Type is required whichever coordinate fields are present.
        n_Type = pTab.Fields.FindField("Type")
        If n_Type = -1 Then
            MsgBox("Type field does not exist.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ArcAPEX")
            Exit Sub
        End If
        ' Projected Xpr/Ypr win when both exist. Otherwise Long (or Long_) with Lat is used. A
        ' table with Xpr, Ypr, Lat and Long takes the projected branch and reads Lat/Long directly
        ' as geographic values; a table with only Lat and Long_ takes the lat/long branch.
        n = pTab.Fields.FindField("Xpr")
        n_Ypr = pTab.Fields.FindField("Ypr")
        n_Lat = pTab.Fields.FindField("Lat")
        n_long = pTab.Fields.FindField("Long")
        If n_long = -1 Then
            n_long = pTab.Fields.FindField("Long_")
        End If
        If Not (n = -1) And Not (n_Ypr = -1) Then
            contxpys = True
        ElseIf Not (n_Lat = -1) And Not (n_long = -1) Then 'try lat/long
            'lat / lon
            n = n_long
            n_Ypr = n_Lat
            contxpys = False
        Else
            MsgBox("The import table does not have valid fields.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ArcAPEX")
            Exit Sub
        End If
        gxerl = "5"
        getitem = True
        gxerl = "6"
        'create a geometry for the point to be put into the map
        pPt = New ESRI.ArcGIS.Geometry.Point
        pFeatLayer = m_pMPFL
        gxerl = "6-1"
        pFtCls = pFeatLayer.FeatureClass
        pGS = pFeatLayer
        ' The layer's spatial reference is the target when projecting geographic input and the
        ' source when deriving geographic values from projected input.
        pPCS = pGS.SpatialReference
        gxerl = "7"
        'Loop through the table rows
        pCur = pTab.Search(Nothing, False)
        pRow = pCur.NextRow
        gxPrg = setupProgressor(m_pApp, 14)
        gxPauseTime = 0.01
        gxStep = 1
        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor
        gxPrg.Message = "Loading table outlets ..."
        gxPrg.StepValue = 1
        gxPrg.MinRange = 0
        gxPrg.MaxRange = pTab.RowCount(Nothing)
        While Not (pRow Is Nothing)
            getitem = True
            gxPrg.Step()
            ' A null or non-numeric coordinate raises an error. It ends the import through
            ' Err_Return without the rollback that a type mismatch performs.
            dblx = CDbl(pRow.Value(n))
            dbly = CDbl(pRow.Value(n_Ypr))

            ' The degrees are kept in dblmx/dblmy for feat_AddPoint. pPt is projected in place,
            ' and its projected X/Y replace dblx/dbly.
            If Not contxpys Then
                dblmx = dblx
                dblmy = dbly
                pPt.X = dblmx
                pPt.Y = dblmy
                pPt.SpatialReference = m_pGCS
                pPt.Project(pPCS)
                dblx = pPt.X
                dbly = pPt.Y
            Else
                ' Without Lat/Long columns the geographic values come from the point projected to
                ' the DEM's geographic system.
                If Not (n_Lat = -1) And Not (n_long = -1) Then
                    dblmx = CDbl(pRow.Value(n_long))
                    dblmy = CDbl(pRow.Value(n_Lat))
                Else
                    pPtin = New ESRI.ArcGIS.Geometry.Point
                    pPtin.PutCoords(dblx, dbly)
                    pPtin.SpatialReference = pPCS
                    pPtin.Project(m_pGCS)
                    dblmx = pPtin.X
                    dblmy = pPtin.Y
                End If
                ' A fresh point per row keeps the projected case from inheriting m_pGCS set on
                ' pPt. The new point carries no spatial reference.
                pPt = New ESRI.ArcGIS.Geometry.Point
                pPt.X = dblx
                pPt.Y = dbly
            End If

            ' Inlet mode accepts types "D" and "I"; outlet mode accepts only "O". The check runs
            ' per row, and the first mismatch ends the whole import, deleting again the points the
            ' rows before it added (the layer held pCount before).
            If optInlet.Checked Then
                ' The comparison is case-sensitive under the default Option Compare Binary, so "d"
                ' fails. If neither option is checked, no type check runs.
                If (pRow.Value(n_Type) <> "D" And pRow.Value(n_Type) <> "I") Then
                    getitem = False
                    feat_DeleteAfter(pFtCls, pCount)
                    MsgBox("The recorded number does not contain a valid type." & vbCr & "None of the imported points will be added.", vbOKOnly + MsgBoxStyle.Exclamation, "ArcAPEX")
                    Exit Sub
                End If
            ElseIf optOutlet.Checked Then
                If pRow.Value(n_Type) <> "O" Then
                    getitem = False
                    feat_DeleteAfter(pFtCls, pCount)
                    MsgBox("The record number does not contain a valid type." & vbCr & "None of the imported points will be added.", vbOKOnly + MsgBoxStyle.Exclamation, "ArcAPEX")
                    Exit Sub
                End If
            End If

            gxerl = "9"
            ' A loaded mask takes precedence over the DEM. A point that fails the check is skipped
            ' without aborting the import.
            If Not m_maskrl Is Nothing Then
                getpoint = CheckTablePoint(pPt, m_maskrl)
            Else
                getpoint = CheckTablePoint(pPt, m_tdemrl)
            End If
            If Not getpoint Then
                getitem = False
            End If
            If getitem Then
                ' The stored geometry uses the projected dblx/dbly; the geographic pair and the
                ' row's type travel with it as attributes.
                pntgeoout = New ESRI.ArcGIS.Geometry.Point
                pntgeoout.PutCoords(dblx, dbly)
                feat_AddPoint(pFtCls, pntgeoout, dblmx, dblmy, pRow.Value(n_Type))
            End If
            pRow = pCur.NextRow
        End While

        ' The stream raster is converted to a point shapefile "streamPoint" in the shape
        ' workspace, so any existing one must be deleted first.
        pWS = m_pShapeWS

        'create point source layer shape file
        On Error Resume Next
        pDs = pWS.OpenFeatureClass("streamPoint")
        On Error GoTo Err_Return
        If Not pDs Is Nothing Then
            If pDs.CanDelete Then
                pDs.Delete()
            Else
                MsgBox("Shapefile : streamPoint\streamPoint aleady exists. Delete and try again.", MsgBoxStyle.Information, "ArcAPEX")
                Exit Sub
            End If
        End If

        pCon = New RasterConversionOp
        pFtCov = pCon.RasterDataToPointFeatureData(m_pSLgds, m_pShapeWS, "streamPoint")
        qryfil = New QueryFilter
        ' The snap tolerance is 100 cells; with a 30 map-unit cell that is 3000 map units. The
        ' summary later reports g_valSnapCnt minus pCount as the snapped count.
        DistributeOutletsToStream2(m_pApp, m_pHEFL, m_pMPFL, pFtCov, qryfil, 100 * m_dblCellsize)

        gxPrg.Hide()
        gxPrg.Message = "Checking point overlap ..."
        ' The overlap pass deletes every other point within 0.75 cell of the current one. After
        ' any deletion the outer cursor is dropped and the scan restarts from the first feature,
        ' and it stops only after a full pass deletes nothing. With 30-unit cells, points A and B
        ' 10 units apart: visiting A deletes B, pNtPt becomes 1, and the next pass finds nothing.
        ' The point met first survives.
        pHRC1 = m_pMPFL.FeatureClass.Fields.FindField("POINTID")
        delOK = True
        pNtPt = 0
        While delOK
            delOK = False
            qryfil = New QueryFilter
            pMFts = m_pMPFL.Search(Nothing, False)
            pMFt = pMFts.NextFeature
            While Not pMFt Is Nothing
                pTopo = pMFt.Shape
                pBuffer = pTopo.Buffer(m_dblCellsize * 0.75)
                pFilter = New SpatialFilter
                With pFilter
                    .Geometry = pBuffer
                    .GeometryField = "SHAPE"
                    .SpatialRel = esriSpatialRelEnum.esriSpatialRelIntersects
                    ' The where clause excludes the point itself. POINTID is concatenated
                    ' unquoted, so it must be numeric, and points sharing a POINTID do not remove
                    ' each other.
                    .WhereClause = "POINTID <> " & pMFt.Value(pHRC1)
                End With
                pMFts1 = m_pMPFL.Search(pFilter, False)
                pMFt1 = pMFts1.NextFeature
                While Not pMFt1 Is Nothing
                    delOK = True
                    pMFt1.Delete()
                    pNtPt = pNtPt + 1
                    pMFt1 = pMFts1.NextFeature
                End While
                If delOK Then
                    pMFts1 = Nothing
                    ' Forces release of the cursor's COM object before the next search reopens the
                    ' layer.
                    GC.Collect()
                    Exit While
                End If
                pMFts1 = Nothing
                pMFt = pMFts.NextFeature
                GC.Collect()
            End While
        End While
        saveVariantToDictionary(gxdic, mxePST.ePST_eventPointAdded, True)
        ' A unique-value renderer on Type is applied first, then the MonitoringPoint layer file
        ' styles m_pMPFL.
        Rend_CreateAndApplyUVRenderer(m_pApp, pFeatLayer, "Type")
        Rend_ApplyLyrFile(m_pApp, m_pMPFL, "Type", strAppPath & "LayerFiles\MonitoringPoint.lyr")

        m_pMxDoc.UpdateContents()

        If optOutlet.Checked Then
            MsgBox("Outlets added to current set.", vbInformation + MsgBoxStyle.OkOnly, "ArcAPEX")
            ' The original count is every table row, including rows skipped by the raster check.
            MsgBox("Original # of table outlets: " & pTab.RowCount(Nothing) & _
                    ". Table outlets snapped: " & g_valSnapCnt - pCount & _
                    ". Duplicate outlets deleted: " & pNtPt & ".", _
                    vbInformation + MsgBoxStyle.OkOnly, "ArcAPEX")
        Else
            MsgBox("Inlets and point sources added to current set.", vbInformation + MsgBoxStyle.OkOnly, "ArcAPEX")
            MsgBox("Original # of table outlets: " & pTab.RowCount(Nothing) & _
                    ". Table outlets snapped: " & g_valSnapCnt - pCount & _
                    ". Duplicate outlets deleted: " & pNtPt & ".", _
                    vbInformation + MsgBoxStyle.OkOnly, "ArcAPEX")
        End If

        ' The label and stored count reflect the layer after snapping and overlap deletion.
        lblOutlets.Text = "Number of Outlets: " & pPTab.RowCount(Nothing)
        lblSubs.Text = "Number of Subareas: "
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, pPTab.RowCount(Nothing))

        gxerl = "10"
        pPtin = Nothing
        pFt = Nothing
        pFtCls = Nothing
        pCln = Nothing
        pFtCur = Nothing
        pPt = Nothing
        pPCS = Nothing
        m_pEditor = Nothing
        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
        Exit Sub
Err_Return:
        ' gxerl identifies the last stage reached before the error.
        ErrHandler(Err.Number, Err.Description, _
                    "WatershedDelineation", "Open table", gxerl)
    End Sub
    ''' <summary>
    ''' Starts a removal session: hides the form, disables Select and Delineate, clears the point
    ''' selection, and starts editing m_pMPFL with the edit tool active. An SWEditor with EditType 2
    ''' is attached. If editing cannot start, the handler exits with the form still hidden and those
    ''' buttons still disabled.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRemove.Click
        On Error GoTo Err_Remove
        frmMainSwatApexForm.Hide()
        gxe_btnIDClicked = mxeBTN.mxeBTN_removeIOutlet
        Dim fSel As IFeatureSelection
        Dim sketchuid As New UID
        m_pEditor = Nothing

        cmdSelect.Enabled = False
        cmdDelineateWatershed.Enabled = False
        MsgBox("Select points with cursor ... right click to stop editing and save.", vbInformation + MsgBoxStyle.OkOnly, "ArcAPEX")
        m_pMPFL.Selectable = True
        fSel = m_pMPFL
        fSel.Clear()

        m_pEditor = Editor_GetEditor(m_pApp)
        If Not Editor_StartEditing(m_pMPFL, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp) Then Exit Sub

        sketchuid.Value = "esriEditor.EditTool"
        Editor_ExecuteTool(m_pApp, sketchuid)

        fSel.Clear()
        m_pCEditor = New SWEditor
        ' init is a parameterized property that receives the editor. App and EditLayer are set on
        ' the wrapper afterwards.
        m_pCEditor.init(m_pApp) = m_pEditor
        m_pCEditor.EditLayer = m_pMPFL
        m_pCEditor.App = m_pApp
        m_pCEditor.EditType = 2
        fSel = Nothing
        sketchuid = Nothing

        Exit Sub
Err_Remove:
        MsgBox(Err.Description, vbOKOnly, "Remove points")
    End Sub
    ''' <summary>
    ''' Starts an add session on m_pMPFL using the point feature tool. Snapping to the boundary of
    ''' m_pHEFL is configured before the tool runs, and an SWEditor with EditType 1 is attached.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        On Error GoTo Err_Add
        frmMainSwatApexForm.Hide()
        gxe_btnIDClicked = mxeBTN.mxeBTN_addPoint
        m_pEditor = Nothing

        Dim pEditSketch As IEditSketch
        Dim sketchuid As New UID
        Dim phlyr As IFeatureLayer
        Dim pmplyr As IFeatureLayer
        cmdSelect.Enabled = False
        cmdDelineateWatershed.Enabled = False
        MsgBox("Left click to add a point ... right click to stop editing and save points.", vbInformation + MsgBoxStyle.OkOnly, "ArcAPEX")
        phlyr = m_pHEFL
        pmplyr = m_pMPFL

        m_pEditor = Editor_GetEditor(m_pApp)
        If Not Editor_StartEditing(pmplyr, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp) Then Exit Sub
        ' The tolerance is in map units and equals 100 cells, the same distance the table import
        ' uses for snapping.
        Editor_SetSnapAgent(m_pApp, m_pEditor, phlyr, esriGeometryHitPartType.esriGeometryPartBoundary, _
                                    esriSnapToleranceUnits.esriSnapToleranceMapUnits, 100 * m_dblCellsize)
        pEditSketch = m_pEditor
        Editor_SetSketchLayer(m_pEditor, pmplyr)
        pEditSketch.GeometryType = esriGeometryType.esriGeometryPoint

        sketchuid.Value = "esriEditor.PointFeatureTool"

        Editor_ExecuteTool(m_pApp, sketchuid)

        m_pCEditor = New SWEditor
        m_pCEditor.init(m_pApp) = m_pEditor
        m_pCEditor.App = m_pApp
        m_pCEditor.EditLayer = pmplyr
        m_pCEditor.EditType = 1

        ' Point-source mode keeps Remove, Redefine and Select enabled; outlet, reservoir or inlet
        ' mode enables only Remove.
        If optStreamDef(0).Checked Then   'point source
            cmdRemove.Enabled = True
            cmdRedefine.Enabled = True
            cmdSelect.Enabled = True
        Else     'outlet, reservoir or inlet
            cmdRemove.Enabled = True
            cmdRedefine.Enabled = False
            cmdSelect.Enabled = False
        End If

        pmplyr = Nothing
        phlyr = Nothing
        sketchuid = Nothing

        Exit Sub
Err_Add:
        MsgBox(Err.Description, vbOKOnly, "Add points")
    End Sub
    ''' <summary>
    ''' Ends any edit session with saving, drops the wrapper, and makes every feature layer except
    ''' m_pMPFL unselectable so the select tool picks only points. Layers are matched by name, so
    ''' another layer with the same name stays as it was.
    ''' </summary>
    Private Sub cmdSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelect.Click
        '************************************
        ' Set tool to (add) point
        '************************************
        On Error GoTo Err_Select
        Dim pEnuLayer As IEnumLayer
        Dim pLyr1 As ILayer
        Dim pFLyr As IFeatureLayer

        If Not m_pEditor Is Nothing Then
            m_pEditor.StopEditing(True)
        End If
        m_pCEditor = Nothing
        pEnuLayer = m_pMap.Layers(Nothing, True)
        pEnuLayer.Reset()
        pLyr1 = pEnuLayer.Next
        Do While Not pLyr1 Is Nothing
            If TypeOf pLyr1 Is IFeatureLayer Then
                If pLyr1.Name <> m_pMPFL.Name Then
                    pFLyr = pLyr1
                    pFLyr.Selectable = False
                End If
            End If
            pLyr1 = pEnuLayer.Next
        Loop
        m_pMPFL.Selectable = True
        frmMainSwatApexForm.WindowState = FormWindowState.Minimized
        gxe_btnIDClicked = mxeBTN.mxeBTN_select
        ActivateTool("APEX.Select_Renamed")
        Exit Sub
Err_Select:
        MsgBox(Err.Description, vbOKOnly, "Select")
    End Sub
    ''' <summary>
    ''' Clears the selection across the whole map, then disables Delineate and Undo; no features or
    ''' edits are reverted here.
    ''' </summary>
    Private Sub CmdUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUndo.Click
        On Error GoTo Err_Undo
        gxe_btnIDClicked = mxeBTN.mxeBTN_undo
        m_pMap.ClearSelection()
        m_pMxDoc.ActiveView.Refresh()
        frmMainSwatApexForm.cmdDelineateWatershed.Enabled = False
        frmMainSwatApexForm.cmdUndo.Enabled = False

        Exit Sub
Err_Undo:
        MsgBox(Err.Description, vbOKOnly, "Undo")
    End Sub
    ''' <summary>
    ''' Clears the current tool first, then looks up the command by its UID value in the document's
    ''' command bars. If no command matches, pCmdItem is Nothing and no tool is left active.
    ''' </summary>
    Private Sub ActivateTool(ByRef value As String)
        Dim pUID As New UID
        Dim pCmdItem As ICommandItem

        m_pApp.CurrentTool = Nothing
        pUID.Value = value
        pCmdItem = m_pApp.Document.CommandBars.Find(pUID, False, False)
        m_pApp.CurrentTool = pCmdItem
        pCmdItem = Nothing
        pUID = Nothing
    End Sub
    Private Sub DeactivateTool()
        m_pApp.CurrentTool = Nothing
    End Sub
    ''' <summary>
    ''' Starts a reservoir-adding session: resets valResAdded, sets valResCnt to 0, and edits
    ''' m_pMPFL with the sketch tool. Unlike cmdAdd_Click, it sets no snap agent and leaves the
    ''' buttons unchanged; the wrapper gets EditType 1 as in cmdAdd_Click.
    ''' </summary>
    Private Sub cmdResvAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResvAdd.Click
        On Error GoTo Err_Add

        MsgBox("Left click to add a reservoir ... right click to stop editing and save points.", vbInformation + MsgBoxStyle.OkOnly, "ArcAPEX")
        valResAdded.Initialize()
        valResCnt = 0
        frmMainSwatApexForm.Hide()

        gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv
        m_pEditor = Nothing
        m_pCEditor = Nothing
        Dim pEditSketch As IEditSketch
        Dim sketchuid As New UID
        Dim phlyr As IFeatureLayer
        Dim pmplyr As IFeatureLayer
        phlyr = m_pHEFL
        pmplyr = m_pMPFL
        m_pEditor = Editor_GetEditor(m_pApp)
        If Not Editor_StartEditing(pmplyr, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp) Then Exit Sub
        pEditSketch = m_pEditor
        Editor_SetSketchLayer(m_pEditor, pmplyr)
        pEditSketch.GeometryType = esriGeometryType.esriGeometryPoint

        sketchuid.Value = "esriEditor.SketchTool"
        Editor_ExecuteTool(m_pApp, sketchuid)

        m_pCEditor = New SWEditor
        m_pCEditor.init(m_pApp) = m_pEditor
        m_pCEditor.App = m_pApp
        m_pCEditor.EditLayer = pmplyr
        m_pCEditor.EditType = 1

        pmplyr = Nothing
        phlyr = Nothing
        sketchuid = Nothing
        Exit Sub
Err_Add:
        MsgBox(Err.Description, vbOKOnly, "Add points")
    End Sub
End Class
