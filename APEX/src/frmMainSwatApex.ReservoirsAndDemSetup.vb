' Handles reservoir point editing, DEM selection and setup, switching between DEM-based and
' predefined stream definition, control enabling, and removal of watershed layers from the map.
' The reservoir routines start an edit session on m_pMPFL through the Editor_ helpers, activate an
' ArcMap tool, and pass the session to a new SWEditor with an add or remove edit type; StopEditing
' later ends that session through m_pEditor. Entering a DEM path opens it into m_sdemgds, and
' GetDEMParams checks the projection before GetRasterProps fills the shared cell size, unit
' factors, grid counts and cell area. State is shared through form and module fields such as
' m_pEditor, m_pCEditor, gxe_btnIDClicked and gxdic.
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Controls

Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports ESRI.ArcGIS.GeoAnalyst
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmMainSwatApex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the form and records mxeBTN_AddResrv in gxe_btnIDClicked so other code knows a
    ''' reservoir add is in progress. It starts a point edit session on m_pMPFL, sets it as the
    ''' sketch layer, switches ArcMap to the sketch tool and wraps the editor in a SWEditor in add
    ''' mode. Any runtime error goes to a message box that shows the error number.
    ''' </summary>
    Private Sub cmdResvAdd_ClickOLD(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        On Error GoTo Errorhandler
        Dim pUID As New ESRI.ArcGIS.esriSystem.UID
        Dim bStarted As Boolean

        Me.Hide()

        gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv

        m_pEditor = Nothing

        m_pEditor = Editor_GetEditor(mGlobals.m_pApp)

        Dim pEditSketch As IEditSketch

        Dim pEditLayer As IFeatureLayer = m_pMPFL

        ' When Editor_StartEditing returns False the sub exits with the form still hidden and
        ' cmdResvRemove unchanged.
        bStarted = Editor_StartEditing(pEditLayer, esriGeometryType.esriGeometryPoint, m_pEditor, mGlobals.m_pApp)
        If bStarted = False Then Exit Sub

        pEditSketch = m_pEditor

        Editor_SetSketchLayer(m_pEditor, pEditLayer)

        pEditSketch.GeometryType = esriGeometryType.esriGeometryPoint

        pUID.Value = "esriEditor.SketchTool"
        Editor_ExecuteTool(mGlobals.m_pApp, pUID)

        m_pCEditor = New SWEditor
        ' init is a property that takes the application as its argument and is assigned the
        ' editor; the layer and EditType are set after it.
        m_pCEditor.init(mGlobals.m_pApp) = m_pEditor
        m_pCEditor.App = mGlobals.m_pApp
        m_pCEditor.EditLayer = pEditLayer
        m_pCEditor.EditType = mxeEDIT.mxeEDIT_Add

        pEditLayer = Nothing

        ' The session is stopped with both flags False, and the steps above are then repeated on
        ' m_pMPFL with a newly fetched editor and a new SWEditor.
        bStarted = Editor_StopEditing(mGlobals.m_pMap, False, False)

        m_pEditor = Nothing
        pEditLayer = m_pMPFL
        m_pEditor = Editor_GetEditor(mGlobals.m_pApp)


        bStarted = Editor_StartEditing(pEditLayer, esriGeometryType.esriGeometryPoint, m_pEditor, mGlobals.m_pApp)
        If bStarted = False Then Exit Sub

        pEditSketch = m_pEditor

        Editor_SetSketchLayer(m_pEditor, pEditLayer)

        pEditSketch.GeometryType = esriGeometryType.esriGeometryPoint

        pUID.Value = "esriEditor.SketchTool"
        Editor_ExecuteTool(mGlobals.m_pApp, pUID)

        m_pCEditor = New SWEditor
        m_pCEditor.init(mGlobals.m_pApp) = m_pEditor
        m_pCEditor.App = mGlobals.m_pApp
        m_pCEditor.EditLayer = pEditLayer
        m_pCEditor.EditType = mxeEDIT.mxeEDIT_Add

        pUID = Nothing
        pEditLayer = Nothing


        ' Reservoir removal is enabled only when the add path gets this far without an error or an
        ' early exit.
        cmdResvRemove.Enabled = True
        Exit Sub
Errorhandler:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & CStr(Err.Number))
    End Sub
    ''' <summary>
    ''' Prepares interactive removal of reservoirs: it prompts the user, clears any selection on
    ''' m_pMPFL, starts a point edit session, activates the ArcMap edit tool and sets up a SWEditor
    ''' in remove mode. m_pCEditor is replaced before the session starts, so if starting fails it
    ''' holds a new SWEditor that has not been initialised.
    ''' </summary>
    Private Sub cmdResvRemove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResvRemove.Click
        On Error GoTo Errorhandler

        Me.Hide()
        MsgBox("Select reservoir(s) with cursor ... right click to stop editing and save.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ArcAPEX")

        gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv

        Dim pFeatSelection As IFeatureSelection
        Dim pUID As New ESRI.ArcGIS.esriSystem.UID
        Dim bStarted As Boolean

        m_pEditor = Nothing
        ' The point layer is used through IFeatureSelection. The selection is cleared both before
        ' and after the edit tool is activated, so no earlier selection is carried into the
        ' removal.
        pFeatSelection = m_pMPFL
        pFeatSelection.Clear()

        m_pCEditor = New SWEditor

        m_pEditor = Editor_GetEditor(mGlobals.m_pApp)

        bStarted = Editor_StartEditing(m_pMPFL, esriGeometryType.esriGeometryPoint, m_pEditor, mGlobals.m_pApp)
        ' On failure the form stays hidden and no editor is configured.
        If bStarted = False Then Exit Sub

        pUID.Value = "esriEditor.EditTool"
        Editor_ExecuteTool(mGlobals.m_pApp, pUID)

        pFeatSelection.Clear()

        m_pCEditor.init(mGlobals.m_pApp) = m_pEditor
        m_pCEditor.EditLayer = m_pMPFL
        m_pCEditor.App = mGlobals.m_pApp
        m_pCEditor.EditType = mxeEDIT.mxeEDIT_Remove

        pFeatSelection = Nothing

        pUID = Nothing

        Exit Sub
Errorhandler:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & CStr(Err.Number))
    End Sub

    ''' <summary>
    ''' The editor is stopped with bSaveEdit when it holds edits. With no edits an open session is
    ''' stopped without saving. m_pEditor must already be set by a reservoir add or remove.
    ''' </summary>
    Sub StopEditing(ByRef bSaveEdit As Boolean)
        If m_pEditor.HasEdits = True Then
            m_pEditor.StopEditing(bSaveEdit)
        ElseIf m_pEditor.EditState <> esriEditState.esriStateNotEditing Then
            m_pEditor.StopEditing(False)
        End If
    End Sub

    ''' <summary>
    ''' Handles the two-button optStreamDef control array: index 0 is DEM-based stream definition
    ''' and index 1 is predefined watershed and stream input. Only the button being checked acts,
    ''' and it explicitly unchecks the other one.
    ''' </summary>
    Private Sub optStreamDef_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStreamDef.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = optStreamDef.GetIndex(eventSender)
            optStreamDef(Index).Checked = True

            If Index = 0 Then
                grpDemBased.Enabled = True
                cmdFlowDirAndAcc.Enabled = True
                grpPreDef.Enabled = False
                txtThresholdArea.Enabled = True
                optStreamDef(1).Checked = False
                txtUserWs.Text = ""
                txtUserWs.Enabled = False
                cmdOpenWs.Enabled = False
                txtUserSt.Text = ""
                txtUserSt.Enabled = False
                cmdOpenSt.Enabled = False

                ' DEM-based mode blanks the user watershed and stream paths both in the text boxes
                ' and in gxdic, so predefined inputs are not reused later.
                saveVariantToDictionary(gxdic, mxePST.ePST_txtUserWshds, "")
                saveVariantToDictionary(gxdic, mxePST.ePST_txtUsersStreams, "")

                ' Stream definition is enabled only when the last recorded button is flow
                ' direction and accumulation. For example, after cmdFlowDirAndAcc has run it
                ' becomes True; after any other button it becomes False.
                If gxe_btnIDClicked = mxeBTN.mxeBTN_flowdirAcc Then
                    cmdStream.Enabled = True
                Else
                    cmdStream.Enabled = False
                End If
            Else
                grpDemBased.Enabled = False
                cmdFlowDirAndAcc.Enabled = False
                grpPreDef.Enabled = True
                txtThresholdArea.Enabled = False
                optStreamDef(0).Checked = False
                ' Only the watershed input is enabled here. The stream input fields keep whatever
                ' state they already had.
                txtUserWs.Enabled = True
                cmdOpenWs.Enabled = True
                cmdStream.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each text change splits the path into folder and name. When ws_opendataset finds the
    ''' dataset, it opens it as a raster dataset and stores its default raster in m_sdemgds;
    ''' otherwise m_sdemgds keeps its previous value.
    ''' </summary>
    Private Sub txtDemPath_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDemPath.TextChanged
        On Error GoTo ErrHand
        Dim fso As New Scripting.FileSystemObject
        Dim sFLName, sFLPath, sDemPath As String

        If Not IsNothing(txtDemPath.Text) Then
            sDemPath = txtDemPath.Text
            sFLPath = ws_fileDir(sDemPath)
            sFLName = ws_filename(txtDemPath.Text, False)
            If (ws_opendataset(sFLPath, sFLName)) Is Nothing Then
            Else
                m_sdemgds = ras_openrds(sFLPath, sFLName, False).CreateDefaultRaster
            End If
        End If

        ' Map info is enabled once the text is neither empty nor the placeholder prompt. This
        ' handler never disables it.
        If txtDemPath.Text <> "Select APEX DEM Grid" And txtDemPath.Text <> "" Then
            cmdMapInfo.Enabled = True
        End If

        Exit Sub

ErrHand:
        ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "txtDemPath_Change", Nothing)
    End Sub
    ''' <summary>
    ''' Applies one enabled flag per workflow step to the matching controls. Several flags are
    ''' overridden by mode: flow direction is enabled only when optNew is checked. When
    ''' optStreamDef(0) is unchecked, the table add, inlet, outlet, redefine, select, undo and
    ''' delineate controls are forced off. None of the ByRef arguments are changed.
    ''' </summary>
    Sub EnableProcedure(ByRef bOpenDEM As Boolean, _
                            ByRef bMapInfo As Boolean, _
                            ByRef bFlowDirAcc As Boolean, _
                            ByRef bStreamDef As Boolean, _
                            ByRef bAddPoint As Boolean, _
                            ByRef bEditPoint As Boolean, _
                            ByRef bSelect As Boolean, _
                            ByRef bWatershedDel As Boolean, _
                            ByRef bSubbasinParamCalc As Boolean, _
                            ByRef eAddResv As Boolean, _
                            ByRef eEditResv As Boolean)


        txtDemPath.Enabled = bOpenDEM
        cmdOpenDem.Enabled = bOpenDEM

        cmdMapInfo.Enabled = bMapInfo
        optStreamDef(0).Enabled = bMapInfo
        optStreamDef(1).Enabled = bMapInfo

        If optNew.Checked Then
            cmdFlowDirAndAcc.Enabled = bFlowDirAcc
        Else
            cmdFlowDirAndAcc.Enabled = False
        End If
        If optStreamDef(0).Checked Then
            txtThresholdArea.Enabled = bStreamDef
            ' The group boxes are only switched on here, and only when bMapInfo is True; they are
            ' never disabled by this routine.
            If bMapInfo Then grpDemBased.Enabled = True
        Else
            txtThresholdArea.Enabled = False
            If bMapInfo Then grpPreDef.Enabled = True
        End If

        cmdStream.Enabled = bStreamDef
        If optStreamDef(0).Checked Then
            cmdOpenTable.Enabled = bAddPoint
            txtAddByTable.Enabled = bAddPoint
            optOutlet.Enabled = bAddPoint
            optInlet.Enabled = bAddPoint
            optPntSource.Enabled = bAddPoint
            ' bAddPoint also sets the default option, outlet in DEM mode and point source in
            ' predefined mode. Passing False unchecks it.
            optOutlet.Checked = bAddPoint
            cmdAdd.Enabled = bAddPoint

            cmdRemove.Enabled = bEditPoint
            cmdRedefine.Enabled = bEditPoint
        Else
            cmdOpenTable.Enabled = False
            txtAddByTable.Enabled = False
            optOutlet.Enabled = False
            optInlet.Enabled = False
            optPntSource.Enabled = bAddPoint
            optPntSource.Checked = bAddPoint
            cmdAdd.Enabled = bAddPoint
            cmdRemove.Enabled = bEditPoint

            cmdRedefine.Enabled = False
        End If

        If optStreamDef(0).Checked Then
            cmdSelect.Enabled = bSelect
            cmdUndo.Enabled = bWatershedDel
            cmdDelineateWatershed.Enabled = bWatershedDel
        Else
            cmdSelect.Enabled = False
            cmdUndo.Enabled = False
            cmdDelineateWatershed.Enabled = False
        End If

        If optStreamDef(0).Checked Then
            cmdCalSubbainParam.Enabled = bSubbasinParamCalc
        Else
            ' In predefined mode bSubbasinParamCalc is ignored and the button follows bAddPoint.
            If bAddPoint Then
                cmdCalSubbainParam.Enabled = True
            Else
                cmdCalSubbainParam.Enabled = False
            End If
        End If

        cmdResvAdd.Enabled = eAddResv
        cmdResvRemove.Enabled = eEditResv

    End Sub
    ''' <summary>
    ''' Returns False, leaving the raster fields untouched, when the spatial reference check fails.
    ''' Otherwise it fills those fields through GetRasterProps and returns True.
    ''' </summary>
    Function GetDEMParams(ByRef pDEMRL As IRasterLayer) As Boolean

        'Defines DEM Properties
        If GetSpatialReference(pDEMRL) Then
            GetRasterProps(pDEMRL)
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Fills the shared DEM fields from the layer: the area-of-interest envelope, cell size, XY and
    ''' Z unit factors, column and row counts, and cell area.
    ''' </summary>
    Sub GetRasterProps(ByRef pRL As IRasterLayer)
        Dim pGDS As IGeoDataset
        Dim pRaster As ESRI.ArcGIS.Geodatabase.IRaster
        Dim pEnv As IEnvelope

        pEnv = pRL.AreaOfInterest
        m_pEnv = pEnv

        m_dblCellsize = ras_cellSize(pRL.Raster)

        pGDS = pRL
        m_dblXYUnit = unit_XYFactor(pGDS)
        ' Reassigns the ByRef parameter to the same layer object through the IGeoDataset variable
        ' before reading its raster for the Z factor.
        pRL = pGDS
        m_dblZUnit = unit_ZFactor(mGlobals.m_pApp, pRL.Raster)
        pRaster = pRL.Raster
        m_lColCount = ras_ColCount(pRaster)
        pRaster = pRL.Raster
        m_lRowCount = ras_RowCount(pRaster)
        ' The cell size is scaled by the XY unit factor, then squared and divided by 10000 to give
        ' m_dblCellArea. For example, a 30-unit cell with a factor of 1 gives 900 / 10000 = 0.09;
        ' if the scaled size is in metres, the area is in hectares.
        m_dblCellsize = (m_dblCellsize * m_dblXYUnit)
        m_dblCellArea = (m_dblCellsize ^ 2) / 10000

    End Sub
    ''' <summary>
    ''' Stores the layer's spatial reference in m_pSR and accepts only projected systems. For a
    ''' projected system it sets the XY domain to the layer's area of interest and saves m_pPCS and
    ''' its geographic system in m_pGCS. A null, geographic or unknown system shows a message and
    ''' returns False. Any other type returns True without setting m_pPCS. A runtime error shows a
    ''' message and returns the default False.
    ''' </summary>
    Function GetSpatialReference(ByRef pRL As IRasterLayer) As Boolean
        On Error GoTo Errorhandler
        Dim pEnv As IEnvelope
        m_pSR = lyr_SpatRef(pRL)
        pEnv = pRL.AreaOfInterest

        If m_pSR Is Nothing Then
            MsgBox("Dataset must have a projected coordinate system. The current coordinate system is undefined. Please define a projected coordinate system for your DEM dataset using ArcToolbox before proceeding.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Return False
        End If

        If TypeOf m_pSR Is IProjectedCoordinateSystem Then
            m_pSR.SetDomain(pEnv.XMin, pEnv.XMax, pEnv.YMin, pEnv.YMax)
            m_pPCS = m_pSR
            m_pGCS = m_pPCS.GeographicCoordinateSystem
        ElseIf TypeOf m_pSR Is IGeographicCoordinateSystem Then
            MsgBox("Dataset must have a projected coordinate system. The current coordinate system is geographic. Please define a projected coordinate system for your DEM dataset using ArcToolbox before proceeding.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Return False
        ElseIf TypeOf m_pSR Is IUnknownCoordinateSystem Then
            MsgBox("Dataset must have a projected coordinate system. The current coordinate system is unknown. Please define a projected coordinate system for your DEM dataset using ArcToolbox before proceeding.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Return False
        End If
        Return True

Errorhandler:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & CStr(Err.Number))
        Exit Function

    End Function
    ''' <summary>
    ''' Checking point source unchecks both inlet and outlet, so only one of the three is selected.
    ''' </summary>
    Private Sub optPntSource_CheckedChanged(ByVal eventSender As System.Object, ByVal e As System.EventArgs) Handles optPntSource.CheckedChanged
        If eventSender.Checked Then
            optInlet.Checked = False
            optOutlet.Checked = False
            optPntSource.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Deletes from the map each watershed-related layer whose form field is set; the fields
    ''' themselves are not reset to Nothing here. It then enumerates all layers, including those
    ''' inside group layers, and deletes any whose name starts with "LongestPath".
    ''' </summary>
    Private Sub RemoveWshdLayers()
        If Not m_sdemrl Is Nothing Then
            m_pMap.DeleteLayer(m_sdemrl)
        End If
        If Not m_maskrl Is Nothing Then
            m_pMap.DeleteLayer(m_maskrl)
        End If
        If Not m_dsrl Is Nothing Then
            m_pMap.DeleteLayer(m_dsrl)
        End If
        If Not m_tdemrl Is Nothing Then
            m_pMap.DeleteLayer(m_tdemrl)
        End If
        If Not m_burndemrl Is Nothing Then
            m_pMap.DeleteLayer(m_burndemrl)
        End If
        If Not m_farl Is Nothing Then
            m_pMap.DeleteLayer(m_farl)
        End If
        If Not m_pWSDFL Is Nothing Then
            m_pMap.DeleteLayer(m_pWSDFL)
        End If
        If Not m_pHJFL Is Nothing Then
            m_pMap.DeleteLayer(m_pHJFL)
        End If
        If Not m_pHEFL Is Nothing Then
            m_pMap.DeleteLayer(m_pHEFL)
        End If
        If Not m_pBSNFL Is Nothing Then
            m_pMap.DeleteLayer(m_pBSNFL)
        End If

        If Not m_pMPFL Is Nothing Then
            ' m_pMPFL is held as a feature layer, so it is cast to ILayer for DeleteLayer.
            m_pMap.DeleteLayer(CType(m_pMPFL, ILayer))
        End If
        If Not m_pMPSWATFL Is Nothing Then
            m_pMap.DeleteLayer(m_pMPSWATFL)
        End If


        If Not m_pDSFL Is Nothing Then
            m_pMap.DeleteLayer(m_pDSFL)
        End If
        If Not m_pMaskFL Is Nothing Then
            m_pMap.DeleteLayer(m_pMaskFL)
        End If

        If Not m_pUDWSDFL Is Nothing Then
            m_pMap.DeleteLayer(m_pUDWSDFL)
        End If

        ' The enumeration runs only when the map has at least one layer left after the deletions
        ' above.
        If m_pMap.LayerCount >= 1 Then
            Dim pLyr As IEnumLayer, pLayer As ILayer
            pLyr = m_pMap.Layers(Nothing, True)
            pLyr.Reset()
            pLayer = pLyr.Next
            Do Until pLayer Is Nothing


                ' Strings.Left returns the whole name when it is shorter than 11 characters, so
                ' short names never match.
                If Strings.Left(pLayer.Name, 11) = "LongestPath" Then
                    m_pMap.DeleteLayer(pLayer)
                End If

                pLayer = pLyr.Next
            Loop
        End If

    End Sub
    ''' <summary>
    ''' Entering the predefined-input group box runs no code.
    ''' </summary>
    Private Sub Frame7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpPreDef.Enter

    End Sub
#Region "Properties"

#End Region
End Class
