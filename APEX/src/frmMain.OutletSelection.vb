' Event handlers on the main form that build and edit the point layer m_pMPFL, which holds outlets
' (type O) and inlets or point sources (types D and I). The table import reads rows from a dBASE
' file, checks each row's type against the selected mode, projects its coordinates and checks it
' against the mask or DEM raster, then adds it. It then passes the layer to
' DistributeOutletsToStream2 and deletes points that fall close together on the same ARCID of
' m_pHEFL. The add, remove and select buttons hand control to the ArcMap editor or a tool, sharing
' m_pEditor and m_pCEditor. AddPntSrcsToAll writes one point per watershed polygon or stream line
' into the same layer. gxerl records the step reached, so ErrHandler can report it.
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Editor
Imports Scripting
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.ADF
Imports System.Drawing.Drawing2D

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub cmdOpenTable_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenTable.Click
        On Error GoTo Err_cmdOpenTable_Click
        gxe_btnIDClicked = mxeBTN.mxeBTN_openTable
        Dim bXY, pValid, pExit, bAddPnt As Boolean
        Dim pTblLat, pTblLong, pTblType, pTblX, pTblY As Integer
        Dim pTblGeom As IGeometry
        Dim pGeomClone As IClone
        Dim pTblCur As ICursor
        Dim pGxEnum As IEnumGxObject
        Dim pFeat As IFeature
        Dim pFC As IFeatureClass
        Dim pFeatCur As IFeatureCursor
        Dim pGeoDS As IGeoDataset
        Dim pGxFilter As IGxObjectFilter
        Dim pGxDlg As IGxDialog
        Dim pGxObj As IGxObject
        Dim pTbl As ITable
        Dim pOutFeat, pCopyFeat As IFeature
        Dim pOutCur, pCopyCur As IFeatureCursor
        Dim pQF As IQueryFilter
        Dim pTbl_MPFC As ITable = CType(m_pMPFL.FeatureClass, ITable)
        Dim pPntGeom, pOutPnt, pCopyPnt As IPoint
        Dim pFL As ESRI.ArcGIS.Carto.IFeatureLayer
        Dim pProjCord, pProjCp As IProjectedCoordinateSystem
        Dim pPnt As IPoint
        Dim pQueryfilter As IQueryFilter
        Dim dblX, dblY, dblPX, dblPY As Double
        Dim pRow As IRow
        Dim pSpatialFilter As ISpatialFilter
        Dim pTopoOperator As ITopologicalOperator
        Dim strFC, strWorkspace As String
        Dim pDupBufPnts As IPointCollection
        Dim pDupGeomColl As IGeometryCollection
        Dim lngDupCnt, lngLoop1, lngRecCnt As Integer
        Dim pPntToSnap, pOutCpy, pOutGeom As IGeometry
        Dim intResponse As Integer
        Dim pArea As IArea
        ' Feature count before the import. Later steps use it to delete the imported rows when a
        ' bad type appears, and to work out the snapped count.
        lngRecCnt = pTbl_MPFC.RowCount(Nothing)
        pGxDlg = New GxDialogClass
        pGxFilter = New GxFilterdBASEFilesClass

        ' Limits the open dialog to dBASE tables. The first selected object is taken, and Nothing
        ' means the user cancelled.
        pGxDlg.ObjectFilter = pGxFilter
        '   open table
        pGxDlg.DoModalOpen(frmMainForm.Handle.ToInt32, pGxEnum)
        pGxObj = pGxEnum.Next
        '   cancel was selected
        If pGxObj Is Nothing Then Exit Sub
        '   set text box to reflect selection
        Dim wsn As String = pGxObj.Parent.FullName
        Dim tbn As String = pGxObj.Name
        Me.txtAddByTable.Text = wsn & "\" & tbn

        gxerl = "1"
        ' gxerl is set before each risky step, so the error handler reports the last step that was
        ' reached.
        pTbl = ws_opendataset(wsn, tbn)
        '   don't continue if the table isn't added to TOC
        If pTbl Is Nothing Then Exit Sub

        '   search and initialize the table
        pTblCur = pTbl.Search(Nothing, False)

        '   Check to make sure there are fields to let the user import
        pTblType = pTbl.Fields.FindField("Type")
        If pTblType = -1 Then
            MsgBox("Type field does not exist.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        End If
        pTblX = pTbl.Fields.FindField("Xpr")
        pTblY = pTbl.Fields.FindField("Ypr")
        pTblLat = pTbl.Fields.FindField("Lat")
        pTblLong = pTbl.Fields.FindField("Long")
        If pTblLong = -1 Then
            pTblLong = pTbl.Fields.FindField("Long_")
        End If
        ' Prefers projected Xpr/Ypr columns. Otherwise it falls back to Lat and Long (or Long_),
        ' with longitude as X and latitude as Y. With neither pair present, the import stops
        ' before any row is read.
        If (pTblX <> -1 And pTblY <> -1) Then
            bXY = True
        ElseIf (pTblLat <> -1 And pTblLong <> -1) Then
            pTblX = pTblLong
            pTblY = pTblLat
            bXY = False
        Else
            MsgBox("The import table does not have valid fields.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        End If

        gxerl = "5"
        '   initialize
        pExit = True
        gxerl = "6"
        '   get the geometry of the point to convert
        pPntGeom = New PointClass
        pFL = m_pMPFL
        gxerl = "6-1"
        pFC = pFL.FeatureClass
        pGeoDS = pFL
        pProjCord = pGeoDS.SpatialReference
        gxerl = "7"
        '   get the table rows
        pTblCur = pTbl.Search(Nothing, False)
        pRow = pTblCur.NextRow
        Dim pStatusBar As IStatusBar
        ' The progressor range equals the table's row count, so it advances by one step for each
        ' row.
        gxPrg = setupProgressor(m_pApp, 14)
        gxPauseTime = 0.01
        gxStep = 1
        Cursor.Current = Cursors.WaitCursor
        gxPrg.Message = "Loading table outlets ..."
        gxPrg.StepValue = 1
        gxPrg.MinRange = 0
        gxPrg.MaxRange = pTbl.RowCount(Nothing)
        Dim strType As String
        Do While Not pRow Is Nothing
            pExit = True
            gxPrg.[Step]()
            dblX = pRow.Value(pTblX)
            dblY = pRow.Value(pTblY)
            ' Geographic input. The raw lat/long is kept in dblPX/dblPY for storage. pPntGeom is
            ' reset and given m_pGCS on every row because Project changes it in place, and the
            ' result becomes the projected X/Y.
            If bXY = False Then
                dblPX = dblX
                dblPY = dblY
                pPntGeom.X = dblPX
                pPntGeom.Y = dblPY
                pPntGeom.SpatialReference = m_pGCS
                pPntGeom.Project(pProjCord)
                dblX = pPntGeom.X
                dblY = pPntGeom.Y
            Else
                ' Projected rows still store geographic values, read from the Long and Lat
                ' columns, or without them the point projected to the DEM's geographic system.
                If pTblLat <> -1 And pTblLong <> -1 Then
                    dblPX = pRow.Value(pTblLong)
                    dblPY = pRow.Value(pTblLat)
                Else
                    pCopyPnt = New PointClass
                    pCopyPnt.PutCoords(dblX, dblY)
                    pCopyPnt.SpatialReference = pProjCord
                    pCopyPnt.Project(m_pGCS)
                    dblPX = pCopyPnt.X
                    dblPY = pCopyPnt.Y
                End If
                pPntGeom = New PointClass
                pPntGeom.X = dblX
                pPntGeom.Y = dblY
            End If
            ' Inlet mode accepts only D or I, and outlet mode only O. The first bad row ends the
            ' sub, and the points the rows before it added are deleted again (the layer held
            ' lngRecCnt before).
            If optInlet.Checked = True Then
                ' A single row with a wrong type aborts the whole import. A valid type that lies
                ' outside the raster only skips that row.
                If pRow.Value(pTblType) <> "D" And pRow.Value(pTblType) <> "I" Then
                    pExit = False
                    feat_DeleteAfter(pFC, lngRecCnt)
                    MsgBox("The recorded number does not contain a valid type." + Chr(13) + "None of the imported points will be added.", MsgBoxStyle.Exclamation, "ArcAPEX")
                    Exit Sub
                End If
            ElseIf optOutlet.Checked = True Then
                If pRow.Value(pTblType) <> "O" Then
                    pExit = False
                    feat_DeleteAfter(pFC, lngRecCnt)
                    MsgBox("The record number does not contain a valid type." + Chr(13) + "None of the imported points will be added.", MsgBoxStyle.Exclamation, "ArcAPEX")
                    Exit Sub
                End If
            End If
            gxerl = "9"

            ' Check If the Import point Is Validate point
            If Not m_maskrl Is Nothing Then
                ' Validity is checked against the mask raster when one is loaded, and against the
                ' DEM otherwise. A row that fails is skipped without any message and the loop
                ' continues.
                pValid = CheckTablePoint(pPntGeom, m_maskrl)
            Else
                pValid = CheckTablePoint(pPntGeom, m_tdemrl)
            End If
            If pValid = False Then pExit = False
            If pExit = True Then
                pOutPnt = New PointClass
                pOutPnt.PutCoords(dblX, dblY)
                ' Stores the projected X/Y as the shape and passes the geographic pair and the
                ' row's type along with it.
                feat_AddPoint(pFC, pOutPnt, dblPX, dblPY, pRow.Value(pTblType))
            End If
            pRow = pTblCur.NextRow
        Loop
        pQueryfilter = New QueryFilter
        ' Runs the ArcAPEX snap step on the whole point layer with an empty query filter. The
        ' tolerance is 100 cells, for example 3000 map units with 30-unit cells.
        DistributeOutletsToStream2(m_pApp, m_pHEFL, m_pMPFL, Nothing, pQueryfilter, 100 * m_dblCellsize)
        gxPrg.Hide()
        '   call to snap points ArcAPEX function
        gxPrg.Message = "Checking point overlap ..."

        '   check for duplicates
        lngDupCnt = m_pMPFL.FeatureClass.Fields.FindField("POINTID")
        Dim bRestart As Boolean = True
        Dim lngOverlap As Integer = 0
        Dim lngCopyArc As Integer
        ' Repeats full passes until one finishes with no deletion. After any deletion the scan
        ' starts again from the first point instead of going on with cursors opened before the
        ' delete.
        While bRestart = True
            bRestart = False
            pQF = New QueryFilter
            pQF.WhereClause = "TYPE='O' or TYPE='D'or TYPE='I'"
            pOutCur = m_pMPFL.Search(pQF, False)
            pOutFeat = pOutCur.NextFeature
            While Not pOutFeat Is Nothing
                pTopoOperator = CType(pOutFeat.Shape, ITopologicalOperator)
                ' Neighbours are points within 1.5 cells. With 30-unit cells that is a 45-unit
                ' radius, so a point 40 units away counts as a candidate duplicate.
                pTblGeom = pTopoOperator.Buffer(m_dblCellsize * 1.5)
                gxerl = 98

                pSpatialFilter = New SpatialFilter
                With pSpatialFilter
                    .Geometry = pTblGeom
                    .GeometryField = "SHAPE"
                    .SpatialRel = esriSpatialRelEnum.esriSpatialRelIntersects
                    .WhereClause = "POINTID <> " & pOutFeat.Value(lngDupCnt)
                End With
                pCopyCur = m_pMPFL.Search(pSpatialFilter, False)
                pCopyFeat = pCopyCur.NextFeature

                gxerl = 99
                pSpatialFilter = New SpatialFilter

                pTopoOperator = CType(pOutFeat.Shape, ITopologicalOperator)
                ' A tiny buffer of 0.02 cells (0.6 units with 30-unit cells) finds the m_pHEFL
                ' feature the point sits on. Its ARCID says which line the point belongs to.
                pTblGeom = pTopoOperator.Buffer(m_dblCellsize * 0.02)
                With pSpatialFilter
                    .Geometry = pTblGeom
                    .GeometryField = "SHAPE"
                    .SpatialRel = esriSpatialRelEnum.esriSpatialRelIntersects
                End With

                pFeatCur = m_pHEFL.Search(pSpatialFilter, False)
                pFeat = pFeatCur.NextFeature
                ' Assumes the point intersects an m_pHEFL feature. If none is found, pFeat is
                ' Nothing and the error handler takes over.
                Dim lngOverlapArc As Integer = pFeat.Value(pFeat.Fields.FindField("ARCID"))

                gxerl = 100
                ' Each neighbour is placed on its own m_pHEFL feature in the same way. It is
                ' deleted only if it shares the current point's ARCID. Neighbours on a different
                ' arc, such as across a confluence, are kept.
                While Not pCopyFeat Is Nothing


                    pSpatialFilter = New SpatialFilter

                    pTopoOperator = CType(pCopyFeat.Shape, ITopologicalOperator)
                    pTblGeom = pTopoOperator.Buffer(m_dblCellsize * 0.02)
                    With pSpatialFilter
                        .Geometry = pTblGeom
                        .GeometryField = "SHAPE"
                        .SpatialRel = esriSpatialRelEnum.esriSpatialRelIntersects
                    End With


                    pFeatCur = m_pHEFL.Search(pSpatialFilter, False)
                    pFeat = pFeatCur.NextFeature

                    lngCopyArc = pFeat.Value(pFeat.Fields.FindField("ARCID"))
                    gxerl = 101

                    If lngOverlapArc = lngCopyArc Then
                        gxerl = 102
                        pCopyFeat.Delete()
                        gxerl = 103
                        lngOverlap = lngOverlap + 1
                        bRestart = True
                    End If
                    gxerl = 104

                    pCopyFeat = pCopyCur.NextFeature
                End While
                gxerl = 105
                ' After a deletion, the neighbour cursor is dropped and garbage collection is
                ' forced so it can be released before the pass restarts.
                If bRestart = True Then
                    pCopyCur = Nothing
                    System.GC.Collect()
                    gxerl = 106
                    Exit While
                End If
                pCopyCur = Nothing
                pOutFeat = pOutCur.NextFeature

                gxerl = 107
                System.GC.Collect()
            End While
        End While
        ' Records in gxdic that points were added. The layer then gets a unique-value renderer on
        ' Type, followed by the MonitoringPoint layer file.
        saveVariantToDictionary(gxdic, mxePST.ePST_eventPointAdded, True)
        Rend_CreateAndApplyUVRenderer(m_pApp, pFL, "Type")
        Rend_ApplyLyrFile(m_pApp, m_pMPFL, "Type", strAppPath & "LayerFiles\MonitoringPoint.lyr")
        m_pMxDoc.UpdateContents()

        If optOutlet.Checked Then
            MsgBox("Outlets added to current set.", MsgBoxStyle.Information, "ArcAPEX")
            ' The snapped figure is g_valSnapCnt minus the pre-import count. It therefore depends
            ' on g_valSnapCnt having been updated by the snap step.
            MsgBox("Original # of table outlets: " & CType(pTbl, ITable).RowCount(Nothing) & ". Table outlets snapped: " & g_valSnapCnt - lngRecCnt & ". Duplicate outlets deleted: " & lngOverlap & ".", MsgBoxStyle.Information, "ArcAPEX")
        Else
            MsgBox("Inlets and point sources added to current set.", MsgBoxStyle.Information, "ArcAPEX")
            MsgBox("Original # of table outlets: " & CType(pTbl, ITable).RowCount(Nothing) & ". Table outlets snapped: " & g_valSnapCnt - lngRecCnt & ". Duplicate outlets deleted: " & lngOverlap & ".", MsgBoxStyle.Information, "ArcAPEX")
        End If
        ' Counts every feature in the layer, including points that existed before this import, and
        ' saves that total to gxdic.
        lblOutlets.Text = "Number of Outlets: " & pTbl_MPFC.RowCount(Nothing)
        lblSubs.Text = "Number of Sub-areas: "
        saveVariantToDictionary(gxdic, mxePST.ePST_ntmNumOutlets, pTbl_MPFC.RowCount(Nothing))
        gxerl = "10"
        pPnt = Nothing

        pFeat = Nothing
        pFC = Nothing
        pGeomClone = Nothing
        pFeatCur = Nothing
        pPntGeom = Nothing
        pProjCord = Nothing
        m_pEditor = Nothing

        Cursor.Current = Cursors.Default
        Exit Sub
Err_cmdOpenTable_Click:
        ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "Open table", gxerl)
    End Sub

    ''' <summary>
    ''' Sets up deletion: all other edit tools are disabled and the selection on the point layer is
    ''' cleared. The standard edit tool is then started with an SWEditor set to EditType 2. Nothing
    ''' is removed here; the removal happens later, through editor interaction.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRemove.Click
        On Error GoTo Err_cmdRemove_Click
        frmMainForm.Hide()
        gxe_btnIDClicked = mxeBTN.mxeBTN_removeIOutlet
        Dim pFSel As IFeatureSelection
        Dim pID As UID = New UIDClass
        'turn on selecting again
        m_pEditor = Nothing
        cmdSelect.Enabled = False
        cmdDelineateWatershed.Enabled = False

        '   prompt user to start editing
        MsgBox("Select points with cursor ... right click to stop editing and save.", MsgBoxStyle.Information, "ArcAPEX")
        ' The layer must be selectable, or the edit tool could not pick the points to remove.
        m_pMPFL.Selectable = True
        pFSel = m_pMPFL
        pFSel.Clear()
        m_pEditor = Editor_GetEditor(m_pApp)

        ' The tool and custom editor are wired up only if editing starts on a point geometry.
        ' Otherwise the sub ends with the form hidden.
        If Editor_StartEditing(m_pMPFL, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp) = True Then
            '   start the add point tool
            pID.Value = "esriEditor.EditTool"
            Editor_ExecuteTool(m_pApp, pID)
            pFSel.Clear()
            '   turn on the custom editor class
            m_pCEditor = New SWEditor
            m_pCEditor.init(m_pApp) = m_pEditor
            m_pCEditor.EditLayer = m_pMPFL
            m_pCEditor.App = m_pApp
            m_pCEditor.EditType = 2
            pFSel = Nothing
            pID = Nothing
        End If
        Exit Sub
Err_cmdRemove_Click:
        MsgBox(Err.Description, , "Remove points")
    End Sub


    ''' <summary>
    ''' Starts interactive point creation on m_pMPFL. Sketches snap to the boundaries of m_pHEFL
    ''' features within 100 cells in map units. An SWEditor with EditType 1 follows the edits.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        On Error GoTo Err_cmdAdd_Click
        frmMainForm.Hide()
        gxe_btnIDClicked = mxeBTN.mxeBTN_addPoint
        '   turn on add point tool
        m_pEditor = Nothing
        Dim pESk As IEditSketch
        Dim pID As UID = New UIDClass
        cmdSelect.Enabled = False
        cmdDelineateWatershed.Enabled = False
        MsgBox("Left click to add a point ... right click to stop editing and save points.", MsgBoxStyle.Information, "ArcAPEX")
        Dim pFeatLyr As ESRI.ArcGIS.Carto.IFeatureLayer
        Dim JuncFeatLyr As ESRI.ArcGIS.Carto.IFeatureLayer = m_pHEFL
        pFeatLyr = m_pMPFL
        m_pEditor = Editor_GetEditor(m_pApp)
        If Editor_StartEditing(pFeatLyr, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp) Then
            'setup editor snapping environments
            Editor_SetSnapAgent(m_pApp, m_pEditor, JuncFeatLyr, esriGeometryHitPartType.esriGeometryPartBoundary, esriSnapToleranceUnits.esriSnapToleranceMapUnits, 100 * m_dblCellsize)
            pESk = m_pEditor
            Editor_SetSketchLayer(m_pEditor, pFeatLyr)
            pESk.GeometryType = esriGeometryType.esriGeometryPoint
            '   start the add point tool
            pID.Value = "esriEditor.PointFeatureTool"
            Editor_ExecuteTool(m_pApp, pID)
            '   turn on the custom editor class
            m_pCEditor = New SWEditor

            m_pCEditor.init(m_pApp) = m_pEditor
            m_pCEditor.App = m_pApp
            m_pCEditor.EditLayer = pFeatLyr
            m_pCEditor.EditType = 1

            ' Redefine and Select come back only when the first stream-definition option is
            ' chosen. Remove is always enabled.
            If optStreamDef(0).Checked = True Then
                cmdRemove.Enabled = True
                cmdRedefine.Enabled = True
                cmdSelect.Enabled = True
            Else
                cmdRemove.Enabled = True
                cmdRedefine.Enabled = False
                cmdSelect.Enabled = False
            End If
            pFeatLyr = Nothing
            JuncFeatLyr = Nothing
            pID = Nothing
        End If
        Exit Sub
Err_cmdAdd_Click:
        MsgBox(Err.Description, , "Add points")
    End Sub

    ''' <summary>
    ''' Saves and stops any edit session, drops the custom editor, and turns off selectability on
    ''' every feature layer except m_pMPFL. It then minimizes the form and activates the box-select
    ''' tool.
    ''' </summary>
    Private Sub cmdSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelect.Click
        Dim intResponse As Integer
        On Error GoTo Err_cmdSelect_Click
        MsgBox("Hold down the left mouse button and drag a box to select outlets.", MsgBoxStyle.Information, "ArcAPEX")
        If Not m_pEditor Is Nothing Then
            m_pEditor.StopEditing(True)
        End If
        Dim pLayerEnum As IEnumLayer
        m_pCEditor = Nothing
        ' Passing Nothing with recursion enumerates every layer, including those inside group
        ' layers.
        pLayerEnum = m_pMap.Layers(Nothing, True)
        pLayerEnum.Reset()
        Dim pLayer As ILayer
        pLayer = pLayerEnum.Next

        While Not pLayer Is Nothing
            ' Layers are compared by name, so another feature layer with the same name as m_pMPFL
            ' also stays selectable.
            If TypeOf pLayer Is ESRI.ArcGIS.Carto.IFeatureLayer AndAlso pLayer.Name <> m_pMPFL.Name Then
                DirectCast(pLayer, ESRI.ArcGIS.Carto.IFeatureLayer).Selectable = False
            End If
            pLayer = pLayerEnum.Next
        End While
        m_pMPFL.Selectable = True
        frmMainForm.WindowState = FormWindowState.Minimized
        gxe_btnIDClicked = mxeBTN.mxeBTN_select
        ActivateTool("APEX.Select_Renamed")
        Exit Sub
Err_cmdSelect_Click:
        MsgBox(Err.Description, , "Select")
    End Sub

    ''' <summary>
    ''' Clears the whole map selection, not only the points, and turns off delineation and undo
    ''' until a new selection enables them again.
    ''' </summary>
    Private Sub CmdUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUndo.Click
        On Error GoTo Err_CmdUndo_Click
        gxe_btnIDClicked = mxeBTN.mxeBTN_undo
        m_pMap.ClearSelection()
        m_pMxDoc.ActiveView.Refresh()
        frmMainForm.cmdDelineateWatershed.Enabled = False

        frmMainForm.cmdUndo.Enabled = False

        Exit Sub
Err_CmdUndo_Click:
        MsgBox(Err.Description, , "Undo")
    End Sub

    ''' <summary>
    ''' Adds one point to m_pMPFL for each watershed polygon when strType is "User", and otherwise
    ''' one for each line in the named stream feature class of the output personal geodatabase.
    ''' Fields are written by position, so the layer's field order must match the indices used
    ''' below.
    ''' </summary>
    Private Sub AddPntSrcsToAll(ByVal strStream As String, ByVal strType As String)
        Dim strWorkspace As String
        Dim pFWS As IFeatureWorkspace
        Dim pGeoColl As IGeometryCollection
        Dim pFC_Out As IFeatureClass
        Dim pOutFeat As IFeature
        Dim pPnt As IPoint
        Dim pPntColl As IPointCollection
        Dim pPLine As IPolyline
        Dim pFC_In As IFeatureClass
        Dim pFeatCursor As IFeatureCursor
        Dim pFeat As IFeature
        Dim pArea As IArea
        strWorkspace = m_wsnOutGDB
        Dim pWorkSpaceFactory As IWorkspaceFactory
        pWorkSpaceFactory = New AccessWorkspaceFactory
        ' The stream class is opened even in the "User" branch, so a missing class raises before
        ' the Try and is not caught by it.
        pFWS = pWorkSpaceFactory.OpenFromFile(strWorkspace, 0)
        Dim pFC_WSD As IFeatureClass = m_pWSDFL.FeatureClass
        pFC_In = pFWS.OpenFeatureClass(strStream)
        pFC_Out = m_pMPFL.FeatureClass

        Try
            If strType = "User" Then
                Dim pIO As IFeatureCursor
                Dim pOF As IFeature

                pIO = pFC_WSD.Search(Nothing, False)
                pOF = pIO.NextFeature()
                While Not pOF Is Nothing
                    pArea = CType(pOF.Shape, IArea)
                    pPnt = New PointClass
                    ' The label point always falls inside the polygon, unlike a centroid, which
                    ' can fall outside a concave shape.
                    pArea.QueryLabelPoint(pPnt)
                    Dim pZ As IZAware = CType(pPnt, IZAware)

                    ' Z values are dropped, so the stored shape carries none.
                    If pZ.ZAware = True Then
                        pZ.DropZs()
                        pZ.ZAware = False
                    End If

                    pOutFeat = pFC_Out.CreateFeature
                    pOutFeat.Shape = pPnt
                    Dim pCopyPnt2 As IPoint

                    ' The latitude and longitude come from a copy, so projecting to m_pGCS leaves
                    ' the stored projected shape unchanged.
                    pCopyPnt2 = CType(pOutFeat.ShapeCopy, IPoint)
                    pCopyPnt2.Project(m_pGCS)
                    ' Field 2 copies field 0 of the new feature, and field 3 takes field 3 of the
                    ' watershed polygon.
                    pOutFeat.Value(2) = pOutFeat.Value(0)
                    pOutFeat.Value(3) = pOF.Value(3)
                    pOutFeat.Value(4) = pPnt.X
                    pOutFeat.Value(5) = pPnt.Y
                    pOutFeat.Value(6) = pCopyPnt2.Y 'LATITUDE
                    pOutFeat.Value(7) = pCopyPnt2.X 'LONGITUDE

                    pOutFeat.Value(10) = "P" 'Unit Type P or M


                    pOutFeat.Store()

                    pOF = pIO.NextFeature()
                End While
            Else
                pFeatCursor = pFC_In.Search(Nothing, False)
                pFeat = pFeatCursor.NextFeature()
                While Not pFeat Is Nothing
                    pPLine = CType(pFeat.Shape, IPolyline)
                    pPnt = New PointClass
                    pPntColl = CType(pPLine, IPointCollection)

                    pGeoColl = CType(pPLine, IGeometryCollection)
                    ' The point lies 10% of the line's length from its start. For example, a
                    ' 500-unit line gives a point 50 units along.
                    pPLine.QueryPoint(esriSegmentExtension.esriExtendAtFrom, pPLine.Length * 0.1, False, pPnt)

                    Dim pZ1 As IZAware = CType(pPnt, IZAware)

                    If pZ1.ZAware = True Then
                        pZ1.DropZs()
                        pZ1.ZAware = False
                    End If
                    pOutFeat = pFC_Out.CreateFeature
                    pOutFeat.Shape = pPnt
                    Dim pCopyPnt As IPoint
                    pCopyPnt = CType(pOutFeat.ShapeCopy, IPoint)
                    pCopyPnt.Project(m_pGCS)
                    pOutFeat.Value(2) = pOutFeat.Value(0)
                    ' For stream lines the source value is read from field 4, not field 3 as in
                    ' the watershed branch.
                    pOutFeat.Value(3) = pFeat.Value(4)
                    pOutFeat.Value(4) = pPnt.X
                    pOutFeat.Value(5) = pPnt.Y
                    pOutFeat.Value(6) = pCopyPnt.Y 'LATITUDE
                    pOutFeat.Value(7) = pCopyPnt.X 'LONGITUDE
                    pOutFeat.Value(10) = "P" 'Unit Type P or M

                    pOutFeat.Store()

                    pFeat = pFeatCursor.NextFeature
                End While
            End If

        Catch ex As Exception
            ' An exception ends the loop with a message. Points already stored before it stay in
            ' the layer.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ArcAPEX")
        End Try
    End Sub

End Class
