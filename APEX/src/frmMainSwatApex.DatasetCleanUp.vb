' Imports a subbasin mask from the selected SWAT subbasins and cleans up after watershed
' delineation. The optNew handler turns the GRIDCODE values of the selected subbasin features into
' a where clause. It extracts the matching cells of the SWAT Watershed raster, over a slightly
' enlarged extent, into a new GRID and adds it to the map as the Mask layer. When bolSubParms is
' True, DatasetCleanUp runs three phases, each with its own progress dialog. First CleanRaster
' copies the latest version of each named grid into the raster personal geodatabase, then DelGrids
' deletes the numbered grid versions and held layer references are released, and finally temporary
' datasets and files are purged. CleanRaster and DelGrids both work out which numbered versions
' exist from the name that ws_uniqueFilename returns.
Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Controls
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ConversionTools
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.CartoUI

Imports System.IO

Imports VB = Microsoft.VisualBasic

Partial Friend Class frmMainSwatApex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The subbasin selection form opens only when the box becomes checked, and a new instance is
    ''' created each time; unchecking does nothing here.
    ''' </summary>
    Private Sub chkSubbasinMask_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSubbasinMask.CheckStateChanged
        If chkSubbasinMask.Checked = True Then
            frmSelSubbasinsForm = New frmSelSubbasins
            frmSelSubbasinsForm.Show()
        End If
    End Sub

    Private Sub optNew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNew.CheckedChanged
        ' Returns early until bFormLoaded is set, so check changes made before that run no import.
        If bFormLoaded = False Then Exit Sub

        ' Status-bar progressor is prepared with range 0 to 5 and step 1.
        Dim pStatusBar As IStatusBar = m_pApp.StatusBar
        Dim pStepProgressor As IStepProgressor = pStatusBar.ProgressBar
        pStepProgressor.MinRange = 0
        pStepProgressor.MaxRange = 5
        pStepProgressor.StepValue = 1
        pStepProgressor.Position = 0
        pStepProgressor.Show()

        Dim pLayer As IFeatureLayer
        Dim pFeatSel As IFeatureSelection
        Dim pSelSet As ISelectionSet
        Dim pFCursor As IFeatureCursor
        Dim eQfilter As IQueryFilter
        Dim iGRIDCODE As Integer
        Dim pNewEnv As IEnvelope
        Dim sWhere As String
        Dim pRAE As IRasterAnalysisEnvironment
        Dim pExtOp As IExtractionOp
        Dim pFeat As ESRI.ArcGIS.Geodatabase.IFeature
        Dim psBag As ESRI.ArcGIS.Geometry.IGeometryBag
        Dim psGeomColl As ESRI.ArcGIS.Geometry.IGeometryCollection
        Dim pRDesc As IRasterDescriptor
        Dim prstr As IRaster
        Dim prras As IRaster
        Dim prstrds As IRasterDataset
        Dim pMaskDs As IRasterDataset
        Dim pSaveAs As ISaveAs
        Dim psRaster As String

        ' Grid workspace path, used below to give the new Mask grid a name not already taken
        ' there.
        Dim s As String = m_pGridWS.PathName

        If optNew.Checked = True Then
            cmdOpenDem.Enabled = True

            ' Declining sets optNew.Checked to False, which raises this handler again through its
            ' Else branch and disables cmdOpenDem, then jumps to label a.
            If MsgBox("SWAT subbasin mask will be imported ... continue operation?", MsgBoxStyle.YesNo, "ArcAPEX") = MsgBoxResult.Yes Then

                Cursor.Current = Cursors.WaitCursor

                sWhere = "SWAT Subbasins"
                ' The layer is found by its display name, and only its current selection is used.
                pLayer = lyr_getByLayerName(sWhere, m_pApp)
                pFeatSel = pLayer
                pSelSet = pFeatSel.SelectionSet
                psGeomColl = New GeometryBag

                ' A Nothing filter makes the cursor walk every feature in the selection set.
                pSelSet.Search(Nothing, False, pFCursor)

                pFeat = pFCursor.NextFeature
                ' An empty selection releases the cursor, tells the user, unchecks the option and
                ' leaves through label a, so nothing is imported.
                If pFeat Is Nothing Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(pFCursor)
                    pFCursor = Nothing
                    MsgBox("Select at least one subbasin in the SWAT Subbasins layer.", MsgBoxStyle.Information, "ArcAPEX")
                    optNew.Checked = False
                    GoTo a
                End If
                eQfilter = New QueryFilter

                Dim sss As String

                sss = ""
                i = 0

                ' The field index taken from the first feature is reused for all of them, since
                ' they come from the same layer.
                iGRIDCODE = pFeat.Fields.FindField("GRIDCODE")
                ' Each selected feature adds its shape to the geometry bag and one term to the
                ' where clause; i keeps the first term free of the " or " prefix. For GRIDCODEs 3
                ' and 7 the clause becomes "Value = 3 or Value = 7".
                Do While Not (pFeat Is Nothing)
                    psGeomColl.AddGeometry(pFeat.Shape)
                    If i = 0 Then
                        sss = "Value = " & pFeat.Value(iGRIDCODE)
                    Else
                        sss = sss & " or Value = " & pFeat.Value(iGRIDCODE)
                    End If
                    pFeat = pFCursor.NextFeature
                    i = i + 1
                Loop
                System.Runtime.InteropServices.Marshal.ReleaseComObject(pFCursor)
                pFCursor = Nothing

                ' The bag envelope bounds all selected shapes; Expand with asRatio True scales it
                ' to 105% of its width and height about its center, leaving a margin around the
                ' subbasins.
                psBag = CType(psGeomColl, IGeometryBag)
                pNewEnv = psBag.Envelope
                pNewEnv.Expand(1.05, 1.05, True)

                ' The new analysis environment takes the enlarged extent, with the Watershed
                ' raster passed as the snap raster. It becomes the default environment and is kept
                ' in m_pRAEnv for later raster operations.
                pRAE = New RasterAnalysisClass
                Dim prastrds As IRasterDataset
                prastrds = pSwatRasterGDB.OpenRasterDataset("Watershed")
                prstr = prastrds.CreateDefaultRaster
                ' The Watershed cell size is stored for later use in m_dblSwatCellsize.
                m_dblSwatCellsize = ras_cellSize(prstr)
                pRAE.SetExtent(esriRasterEnvSettingEnum.esriRasterEnvValue, pNewEnv, prstr)
                pRAE.SetAsNewDefaultEnvironment()
                m_pRAEnv = pRAE
                pRDesc = New RasterDescriptorClass
                eQfilter.WhereClause = sss

                ' The descriptor limits the Watershed raster to cells whose Value field passes the
                ' where clause, so the Attribute extraction keeps only the selected subbasins.
                pRDesc.Create(prstr, eQfilter, "Value")

                pStatusBar.Message(0) = "Importing Mask ..."

                pExtOp = New RasterExtractionOp

                prras = CType(pExtOp.Attribute(pRDesc), IRaster)

                psRaster = "Mask"
                ' A unique name keeps an earlier Mask grid in the workspace from being
                ' overwritten; the result is saved in ESRI GRID format.
                psRaster = ws_uniqueFilename(s, psRaster, "")
                prstrds = cvs_r2rds(prras)
                pSaveAs = CType(prstrds, ISaveAs)
                pMaskDs = CType(pSaveAs.SaveAs(psRaster, m_pGridWS, "GRID"), IRasterDataset)
                m_maskrl = New RasterLayer
                ' The layer is built from the saved dataset rather than the in-memory result and
                ' is moved to the bottom of the map at index LayerCount - 1.
                m_maskrl.CreateFromRaster(pMaskDs.CreateDefaultRaster())
                m_maskrl.Name = ("Mask")
                m_pMap.AddLayer(m_maskrl)

                m_pMap.MoveLayer(m_maskrl, m_pMap.LayerCount - 1)
                ' Both source options are disabled once the mask exists, and the DEM path box is
                ' enabled.
                optCurr.Enabled = False
                optNew.Enabled = False
                txtDemPath.Enabled = True
            Else
                optNew.Checked = False
                GoTo a
            End If
            ' APEX is recorded as the DEM source; this is reached only on the Yes path, because
            ' the other paths jump to a.
            saveVariantToDictionary(gxdic, mxePST.ePST_propDEMSource, "APEX")
            m_pMap.ClearSelection()
            m_pActView.Refresh()
            MsgBox("Done importing rasters to APEX.", MsgBoxStyle.Information, "ArcAPEX")
        Else
            ' Unchecking optNew disables the DEM browse button.
            cmdOpenDem.Enabled = False
        End If
a:
    End Sub

    ''' <summary>
    ''' Runs after watershed delineation to move the final grids into the raster geodatabase and
    ''' remove temporary data. Each phase has its own Try, so a failure in one phase still lets the
    ''' later phases run.
    ''' </summary>
    Private Sub DatasetCleanUp()
        Dim eEnable(11) As Boolean
        Dim pdl2 As IDataLayer2
        Dim pFlDs As IDataset

        Dim pProgDlg As IProgressDialog2
        Dim pProgDlgFact As IProgressDialogFactory
        Dim pStepProg As IStepProgressor

        Dim gds As IGeoDataset
        Dim pTrackCancel As ITrackCancel

        Dim pFldEnum As IEnumDataset
        Dim pws As IWorkspace
        Dim pF As String

        Try
            ' Editor references are released and the current tool is cleared before grids are
            ' copied and deleted. The forced collection then lets wrappers that are no longer
            ' referenced release their COM objects.
            If Not (m_pEditor Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pEditor)
                m_pEditor = Nothing
            End If
            If Not (m_pCEditor Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pCEditor)
                m_pCEditor = Nothing
            End If
            m_pApp.CurrentTool = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
        System.GC.Collect()

        ' The grid workspace is reopened through m_pWS only if a reference was already held, so
        ' the later steps see a fresh workspace object.
        If Not (m_pGridWS Is Nothing) Then
            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pGridWS)
            m_pGridWS = Nothing
            m_pGridWS = m_pWS.workspace(SWWorkspace.mxeSWWSType.mxeSWWSTypeRaster)
        End If

        Try
            ' Each phase creates its own progress dialog with range 0 to 11, step 1 and cancel
            ' disabled.
            If bolSubParms = True Then
                pTrackCancel = New CancelTracker
                pProgDlgFact = New ProgressDialogFactory
                pProgDlg = pProgDlgFact.Create(pTrackCancel, m_pApp.hWnd)
                pStepProg = CType(pProgDlg, IStepProgressor)
                pStepProg.MinRange = 0
                pStepProg.MaxRange = 11
                pStepProg.Position = 0
                pStepProg.StepValue = 1
                sleep(1000)
                pProgDlg.CancelEnabled = False
                pProgDlg.Title = "Watershed Delineation Clean Up"
                pProgDlg.Description = "Exporting to Raster GDB ..."
                pProgDlg.Animation = esriProgressAnimationTypes.esriProgressGeneral
                'Progress 1
                pStepProg.Step()
                ' Phase 1 copies each named grid to the geodatabase in a fixed order; SourceDem
                ' and Mask are copied here but are not deleted in phase 2.
                CleanRaster("SourceDem")
                pStepProg.Step()
                CleanRaster("Mask")
                'Progress 2
                pStepProg.Step()
                CleanRaster("DigitStream")

                ' The DigitStream layer is repointed to the geodatabase copy: the old layer is
                ' removed and disconnected, then a new layer is built from the copy. It is moved
                ' to third from the bottom when there are more than two layers (with 5 layers,
                ' index 2), otherwise to second from the bottom.
                If Not (m_dsrl Is Nothing) Then
                    m_pMap.DeleteLayer(CType(m_dsrl, ILayer))
                    pdl2 = CType(m_dsrl, IDataLayer2)
                    pdl2.Disconnect()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_dsrl)
                    m_dsrl = Nothing
                    gds = m_pRGDBWS.OpenRasterDataset("DigitStream")
                    m_dsrl = lyr_create(m_pApp, gds, "DigitStream", True, False)

                    If m_pMap.LayerCount > 2 Then
                        m_pMap.MoveLayer(m_dsrl, m_pMap.LayerCount - 3)
                    Else
                        m_pMap.MoveLayer(m_dsrl, m_pMap.LayerCount - 2)

                    End If
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(gds)
                    gds = Nothing
                    ' Only the local references are released, and m_dsrl is left as Nothing.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_dsrl)
                    m_dsrl = Nothing

                End If

                pStepProg.Step()
                CleanRaster("FillDem")
                'Progress 4
                pStepProg.Step()
                CleanRaster("FlowDir")
                'Progress 5
                pStepProg.Step()
                CleanRaster("FlowAcc")
                'Progress 4
                pStepProg.Step()
                CleanRaster("TargetDem")
                'Progress 4
                pStepProg.Step()
                CleanRaster("StreamLink")
                'Progress 6
                pStepProg.Step()
                CleanRaster("Watershed")
                'Progress 7
                pStepProg.Step()
                CleanRaster("ClipDem")
                'Progress 9
                pStepProg.Step()
                CleanRaster("Slope")

                ' The document is saved once all copies are made, so the saved map keeps the
                ' repointed DigitStream layer.
                m_pApp.SaveDocument(Nothing)
                pProgDlg.HideDialog()

                pTrackCancel = Nothing
                pProgDlg = Nothing
                pProgDlgFact = Nothing
                pStepProg = Nothing


            End If
        Catch ex As Exception
            ' An exception skips the remaining copies in this phase; the dialog is hidden and the
            ' message shown.
            If Not (pProgDlg Is Nothing) Then
                pProgDlg.HideDialog()
                pTrackCancel = Nothing
                pProgDlg = Nothing
                pProgDlgFact = Nothing
                pStepProg = Nothing
            End If
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try

        Try
            If bolSubParms = True Then
                pTrackCancel = New CancelTracker
                pProgDlgFact = New ProgressDialogFactory
                pProgDlg = pProgDlgFact.Create(pTrackCancel, m_pApp.hWnd)
                pStepProg = CType(pProgDlg, IStepProgressor)
                pStepProg.MinRange = 0
                pStepProg.MaxRange = 11
                pStepProg.Position = 0
                pStepProg.StepValue = 1
                sleep(1000)
                pProgDlg.CancelEnabled = False
                pProgDlg.Title = "Watershed Delineation Clean Up"
                pProgDlg.Description = "Removing temporary grids ..."
                pProgDlg.Animation = esriProgressAnimationTypes.esriProgressGeneral
                'Progress 1
                pStepProg.Step()
                ' Phase 2 deletes numbered grid versions. SourceDem and Mask only get a progress
                ' message, and for FlowDir and FlowAcc only the held references are released, so
                ' none of these four is passed to DelGrids.
                pStepProg.Step()
                pStepProg.Message = "SourceDEM"

                'Progress 2
                pStepProg.Step()
                pStepProg.Message = "Mask"
                'Progress 3
                pStepProg.Step()
                pStepProg.Message = "DigitStream"
                DelGrids("DigitStream")
                'Progress 4
                pStepProg.Step()
                pStepProg.Message = "FillDem"
                DelGrids("FillDem")
                'Progress 5
                pStepProg.Step()
                pStepProg.Message = "FlowDir"

                ' Releases the held flow direction dataset.
                If Not (m_pFDgds Is Nothing) Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pFDgds)
                    m_pFDgds = Nothing
                End If

                pStepProg.Step()
                pStepProg.Message = "FlowAcc"
                ' The flow accumulation layer is disconnected from its data before both references
                ' are released.
                If Not (m_farl Is Nothing) Then
                    pdl2 = CType(m_farl, IDataLayer2)
                    pdl2.Disconnect()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_farl)
                    m_farl = Nothing
                End If
                If Not (m_pFAgds Is Nothing) Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pFAgds)
                    m_pFAgds = Nothing
                End If

                pStepProg.Step()
                pStepProg.Message = "TargetDem"
                DelGrids("TargetDem")
                'Progress 4
                pStepProg.Step()
                pStepProg.Message = "StreamLink"
                DelGrids("StreamLink")
                'Progress 6
                pStepProg.Step()
                pStepProg.Message = "Watershed"
                DelGrids("Watershed")
                'Progress 7
                pStepProg.Step()
                pStepProg.Message = "ClipDem"
                DelGrids("ClipDem")
                'Progress 9
                pStepProg.Step()
                pStepProg.Message = "Slope"
                DelGrids("Slope")

                pProgDlg.HideDialog()

                pTrackCancel = Nothing
                pProgDlg = Nothing
                pProgDlgFact = Nothing
                pStepProg = Nothing


            End If
        Catch ex As Exception
            If Not (pProgDlg Is Nothing) Then
                pProgDlg.HideDialog()
                pTrackCancel = Nothing
                pProgDlg = Nothing
                pProgDlgFact = Nothing
                pStepProg = Nothing
            End If
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
        Try
            If bolSubParms = True Then
                pTrackCancel = New CancelTracker
                pProgDlgFact = New ProgressDialogFactory
                pProgDlg = pProgDlgFact.Create(pTrackCancel, m_pApp.hWnd)
                pStepProg = CType(pProgDlg, IStepProgressor)
                pStepProg.MinRange = 0
                pStepProg.MaxRange = 11
                pStepProg.Position = 0
                pStepProg.StepValue = 1
                sleep(1000)
                pProgDlg.CancelEnabled = False
                pProgDlg.Title = "Watershed Delineation Clean Up"
                pProgDlg.Description = "Cleaning Temp folder ..."
                pProgDlg.Animation = esriProgressAnimationTypes.esriProgressGeneral

                'Progress 1
                pStepProg.Step()
                ' Phase 3 opens the grid workspace path with a shapefile factory to list the
                ' shapefiles there. Any whose lowercase name starts with "sha", "ras" or "g" is
                ' deleted, for example "Ras_tmp" or "g12".
                pws = m_pGridWS
                Dim pWorkspaceFactory As IWorkspaceFactory = New ESRI.ArcGIS.DataSourcesFile.ShapefileWorkspaceFactoryClass()
                Dim pWorkspace As IWorkspace = pWorkspaceFactory.OpenFromFile(pws.PathName, 0)

                pFldEnum = pWorkspace.Datasets(esriDatasetType.esriDTFeatureClass)
                ' If the first Next throws, it is retried once; inside the loop an error on one
                ' dataset just moves on to the next.
                Try
                    pFlDs = pFldEnum.Next
                Catch
                    pFlDs = pFldEnum.Next
                End Try
                Do While Not (pFlDs Is Nothing)
                    Try
                        If VB.Left(VB.LCase(pFlDs.Name), 3) = "sha" Or
                        VB.Left(VB.LCase(pFlDs.Name), 3) = "ras" Or
                        VB.Left(VB.LCase(pFlDs.Name), 1) = "g" Then
                            pFlDs.Delete()
                        End If
                        pFlDs = pFldEnum.Next
                    Catch
                        pFlDs = pFldEnum.Next
                    End Try
                Loop

                ' The same name-prefix rule is applied to every dataset type in the grid workspace
                ' itself.
                pFldEnum = pws.Datasets(esriDatasetType.esriDTAny)
                Try
                    pFlDs = pFldEnum.Next
                Catch
                    pFlDs = pFldEnum.Next
                End Try

                Do While Not (pFlDs Is Nothing)
                    Try
                        If VB.Left(VB.LCase(pFlDs.Name), 3) = "sha" Or
                        VB.Left(VB.LCase(pFlDs.Name), 3) = "ras" Or
                        VB.Left(VB.LCase(pFlDs.Name), 1) = "g" Then

                            pFlDs.Delete()
                        End If
                        pFlDs = pFldEnum.Next
                    Catch
                        pFlDs = pFldEnum.Next
                    End Try
                Loop

                ' Every dataset in m_pTempWS is deleted, whatever its name.
                pFldEnum = m_pTempWS.Datasets(esriDatasetType.esriDTAny)

                Try
                    pFlDs = pFldEnum.Next
                Catch
                    pFlDs = pFldEnum.Next
                End Try

                Do While Not (pFlDs Is Nothing)
                    Try
                        pFlDs.Delete()
                        pFlDs = pFldEnum.Next
                    Catch
                        pFlDs = pFldEnum.Next
                    End Try
                Loop

                ' The Temp folder under the project's Watershed directory is emptied: files first,
                ' then each subfolder with all its contents. Any error silently stops the rest of
                ' the deletion, but if the folder is missing, GetFiles throws outside the inner
                ' Try and the outer Catch reports it.
                Dim files() As String
                files = System.IO.Directory.GetFiles(m_wsnProject & "\Watershed\Temp")
                Try

                    For Each pF In files
                        My.Computer.FileSystem.DeleteFile(pF)
                    Next
                    files = System.IO.Directory.GetDirectories(m_wsnProject & "\Watershed\Temp")

                    For Each pF In files
                        My.Computer.FileSystem.DeleteDirectory(pF, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Next
                Catch ex As Exception

                End Try
                pStepProg.Position = 0

                pProgDlg.HideDialog()

                pTrackCancel = Nothing
                pProgDlg = Nothing
                pProgDlgFact = Nothing
                pStepProg = Nothing
            End If
        Catch ex As Exception
            If Not (pProgDlg Is Nothing) Then
                pProgDlg.HideDialog()
                pTrackCancel = Nothing
                pProgDlg = Nothing
                pProgDlgFact = Nothing
                pStepProg = Nothing
            End If
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
        ' Last guard that hides a dialog still referenced; every completed phase has already set
        ' pProgDlg to Nothing.
        If Not (pProgDlg Is Nothing) Then
            pProgDlg.HideDialog()
            pTrackCancel = Nothing
            pProgDlg = Nothing
            pProgDlgFact = Nothing
            pStepProg = Nothing
        End If
    End Sub


	''' <summary>
	''' Deletes the base-named grid and every numbered version below the next free name. If
	''' ws_uniqueFilename returns "Slope3", it tries Slope, Slope1 and Slope2; names that do not
	''' exist are skipped, and a failure on one grid does not stop the others.
	''' </summary>
	Private Sub DelGrids(ByVal strRasterName As String)
        'Delete all grids with same header
		
        Dim intGridNo As Integer, i As Integer
        Dim strNewDem As String, strOldRaster As String
        Dim pGP As ESRI.ArcGIS.Geoprocessor.Geoprocessor
        Dim pDel As ESRI.ArcGIS.DataManagementTools.Delete
        pGP = New ESRI.ArcGIS.Geoprocessor.Geoprocessor
        pDel = New ESRI.ArcGIS.DataManagementTools.Delete
        Try
            strNewDem = ws_uniqueFilename(m_pGridWS.PathName, strRasterName, "")
            ' A returned name equal to the base name is taken to mean no version exists, so
            ' nothing is deleted.
            If strNewDem = strRasterName Then
                Exit Sub
            Else
                ' Mid starting just past the base name takes the numeric suffix, Val parses it,
                ' and minus one gives the highest existing index.
                intGridNo = Val(Mid(strNewDem, Len(strRasterName) + 1)) - 1
            End If
            For i = 0 To intGridNo
                If i = 0 Then
                    strOldRaster = strRasterName
                Else
                    strOldRaster = strRasterName & Trim(Str(i))
                End If
                Try 'there may be no other files!
                    If ws_RasterDatasetExist(m_pGridWS.PathName & strOldRaster) Then
                        pDel.in_data = m_pGridWS.PathName & strOldRaster
                        ' AddOutputsToMap is set to False so geoprocessing does not add its
                        ' results to the map.
                        pGP.AddOutputsToMap = False
                        pGP.Execute(pDel, Nothing)
                    End If
                Catch ex As Exception
                    'continue
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
		' Drops the geoprocessor, then forces a collection and waits for finalizers before the
		' next grid operation.
		pGP = Nothing
		GC.Collect()
		GC.WaitForPendingFinalizers()
	End Sub
	
	''' <summary>
	''' Copies only the latest version of a grid into the personal geodatabase (m_wsnRasGDB plus
	''' ".mdb") under the base name, replacing any raster already stored there. If ws_uniqueFilename
	''' returns "FlowDir3", FlowDir2 is copied in as FlowDir.
	''' </summary>
	Private Sub CleanRaster(ByVal strRasterName As String)
		
        Dim intNewRaster As Integer
        Dim ParamsDel As ESRI.ArcGIS.DataManagementTools.Delete
        Dim ParamsCopy As ESRI.ArcGIS.DataManagementTools.CopyRaster
        Dim strNewDem As String, strOldRaster As String
        Dim pGP As ESRI.ArcGIS.Geoprocessor.Geoprocessor

        pGP = New ESRI.ArcGIS.Geoprocessor.Geoprocessor
        ParamsDel = New ESRI.ArcGIS.DataManagementTools.Delete
        ParamsCopy = New ESRI.ArcGIS.DataManagementTools.CopyRaster

        strNewDem = ws_uniqueFilename(m_pGridWS.PathName, strRasterName, "")
        If strNewDem = strRasterName Then
            Exit Sub
        Else
            intNewRaster = Val(Mid(strNewDem, Len(strRasterName) + 1)) - 1
        End If
        ' Index 0 refers to the unsuffixed base name; "FlowDir1" as the next free name means only
        ' "FlowDir" exists.
        If intNewRaster = 0 Then
            strOldRaster = strRasterName
        Else
            strOldRaster = strRasterName & Trim(Str(intNewRaster))
        End If
        Try
            ' A raster already in the geodatabase under the base name is deleted first, so the
            ' copy can be written under that name.
            If bRasterInGDB(strRasterName) = 1 Then
                ParamsDel.in_data = m_wsnRasGDB & ".mdb\" & strRasterName
                pGP.AddOutputsToMap = False
                pGP.Execute(ParamsDel, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ": In DeleteRaster", MsgBoxStyle.Information, "ArcAPEX")
        End Try
        ' A failed delete is reported but the copy is still attempted; a failed copy is reported
        ' on its own.
        Try
            ParamsCopy.in_raster = m_pGridWS.PathName & strOldRaster
            ParamsCopy.out_rasterdataset = m_wsnRasGDB & ".mdb\" & strRasterName
            pGP.AddOutputsToMap = False
            pGP.Execute(ParamsCopy, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message & ": In CopyRaster", MsgBoxStyle.Information, "ArcAPEX")
        End Try
	End Sub
	
End Class
