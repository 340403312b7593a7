' Drives the reservoir editing and DEM setup steps of the main form: starting point-edit sessions
' to add or remove reservoirs, loading the DEM named in the path box, checking its coordinate
' system and reading its raster properties, switching between DEM-based and predefined stream
' definition, enabling controls for each workflow stage, and clearing watershed layers from the
' map. The add and remove handlers start an edit session on the monitoring-point layer m_pMPFL and
' store the editor in m_pEditor. StopEditing relies on m_pEditor being set this way. GetDEMParams
' reads raster properties only after GetSpatialReference accepts the layer. The last action is
' recorded in gxe_btnIDClicked, and form paths are kept in gxdic.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.Editor

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the current tool first, then looks the command up by its UID string in the document's
    ''' command bars and makes the result the current tool, so the current tool becomes whatever
    ''' Find returns.
    ''' </summary>
    Private Sub ActivateTool(ByRef value As String)


        Dim pCItem As ICommandItem
        Dim pUID As New UID

        m_pApp.CurrentTool = Nothing
        pUID.Value = value
        pCItem = m_pApp.Document.CommandBars.Find(pUID, False, False)
        m_pApp.CurrentTool = pCItem

        pCItem = Nothing
        pUID = Nothing

    End Sub

    Private Sub DeactivateTool()

        m_pApp.CurrentTool = Nothing

    End Sub

	''' <summary>
	''' Resets the reservoir tracking (valResAdded, valResCnt), hides the main form and records
	''' mxeBTN_AddResrv in gxe_btnIDClicked. It then opens a point edit session on m_pMPFL and wraps
	''' it in an SWEditor with EditType 1, which marks adding; the remove handler uses 2. Errors are
	''' shown in a message box.
	''' </summary>
	Private Sub cmdResvAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResvAdd.Click
        On Error GoTo Err_Renamed

        MsgBox("Left click to add a reservoir ... right click to stop editing and save points.", MsgBoxStyle.Information, "ArcAPEX")
        valResAdded.Initialize()
        valResCnt = 0

		frmMainForm.Hide()	
        gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv

        m_pEditor = Nothing

        Dim pEditSketch As IEditSketch
        Dim pUID As New UID
        Dim pSourceFL As IFeatureLayer
        Dim pTargetFL As IFeatureLayer

        pSourceFL = m_pHEFL 'determine which layer to add reservoirs
        pTargetFL = m_pMPFL 'determine target layer to add file

        m_pEditor = Editor_GetEditor(m_pApp)
        ' When the edit session cannot start, the handler returns with the form still hidden,
        ' cmdResvRemove unchanged and bolResAdded not set.
        If Not Editor_StartEditing(pTargetFL, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp) Then Exit Sub
        ' The editor object also implements IEditSketch, so this assignment only switches
        ' interface; it sets the sketch geometry type on the same editor.
        pEditSketch = m_pEditor
        Call Editor_SetSketchLayer(m_pEditor, pTargetFL)
        pEditSketch.GeometryType = esriGeometryType.esriGeometryPoint

        ' Makes the point-creation tool current, so each left click adds one point to the sketch
        ' layer, matching the prompt shown above.
        pUID.Value = "esriEditor.PointFeatureTool" 'change sketchtool to samplefeaturetool
        Call Editor_ExecuteTool(m_pApp, pUID)

        m_pCEditor = New SWEditor
        ' init is a property that takes the application as its argument, so the editor is assigned
        ' to it rather than passed in a call.
        m_pCEditor.init(m_pApp) = m_pEditor
        m_pCEditor.App = m_pApp

        m_pCEditor.EditLayer = pTargetFL
        m_pCEditor.EditType = 1

        cmdResvRemove.Enabled = True

        pTargetFL = Nothing
        pSourceFL = Nothing
        pUID = Nothing
        ' Set only after every setup step succeeds, so the flag means an add session was actually
        ' opened.
        bolResAdded = True

        Exit Sub
Err_Renamed:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Add points")
    End Sub
	
	Private Sub cmdResvAdd_ClickOLD(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo Err_Renamed
		
		Dim pUID As UID
		Dim pEditSketch As IEditSketch
		Dim pTargetFL As IFeatureLayer
		Dim bFlag As Boolean
		
		Me.Hide()
		gxe_btnIDClicked = mxeBTN.mxeBTN_AddResrv
		
		m_pEditor = Nothing
		
		'first round: enable user to pick reservoirs
		pUID = New UID
		pTargetFL = m_pMPFL
		
		'set sketch layer
		m_pEditor = Editor_GetEditor(m_pApp)
		bFlag = Editor_StartEditing(pTargetFL, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp)
		
		If Not bFlag Then Exit Sub
		pEditSketch = m_pEditor
		Call Editor_SetSketchLayer(m_pEditor, pTargetFL)
		pEditSketch.GeometryType = esriGeometryType.esriGeometryPoint
		
		pUID.Value = "esriEditor.SketchTool" 'change sketchtool to samplefeaturetool
		Call Editor_ExecuteTool(m_pApp, pUID)
		
		m_pCEditor = New SWEditor 'this is what changes the icon to the pencil with the "+" sign
		m_pCEditor.init(m_pApp) = m_pEditor
		m_pCEditor.App = m_pApp
		
		m_pCEditor.EditLayer = pTargetFL
		m_pCEditor.EditType = 1
		
		pTargetFL = Nothing
		
		bFlag = Editor_StopEditing(m_pMap, False, False)
		
		m_pEditor = Nothing
		
		'second round: enable user to delineate resv watershed
		pTargetFL = m_pMPFL
		
		'set sketch layer
		m_pEditor = Editor_GetEditor(m_pApp)
		bFlag = Editor_StartEditing(pTargetFL, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp)
		
		If Not bFlag Then Exit Sub
		pEditSketch = m_pEditor
		Call Editor_SetSketchLayer(m_pEditor, pTargetFL)
		pEditSketch.GeometryType = esriGeometryType.esriGeometryPoint
		
		pUID.Value = "esriEditor.SketchTool" 'change sketchtool to samplefeaturetool
		Call Editor_ExecuteTool(m_pApp, pUID)
		
		m_pCEditor = New SWEditor
		m_pCEditor.init(m_pApp) = m_pEditor
		m_pCEditor.App = m_pApp
		
		m_pCEditor.EditLayer = pTargetFL
		m_pCEditor.EditType = 1
		
		pUID = Nothing
		pTargetFL = Nothing
		
		cmdResvRemove.Enabled = True
		Exit Sub
Err_Renamed: 
		MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & Err.Number)
	End Sub
	
	''' <summary>
	''' Starts a selection-based edit session on m_pMPFL so reservoirs can be picked and deleted. It
	''' records mxeBTN_remResrv and creates an SWEditor with EditType 2, which marks removal.
	''' bolResDeleted is set only when setup completes.
	''' </summary>
	Private Sub cmdResvRemove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResvRemove.Click
		On Error GoTo Err_Renamed
		
		Dim pUID As UID
		Dim pFeatSelect As IFeatureSelection
			
		Me.Hide()

        MsgBox("Select reservoir(s) with cursor ... right click to stop editing and save.", MsgBoxStyle.Information, "ArcAPEX")

		gxe_btnIDClicked = mxeBTN.mxeBTN_remResrv
		
		pUID = New UID
		m_pEditor = Nothing
		
		' The feature layer also implements IFeatureSelection, so clearing it drops any reservoirs
		' already selected before the session starts.
		pFeatSelect = m_pMPFL
		
		'Clear current selection in layer
		pFeatSelect.Clear()
		
		m_pCEditor = New SWEditor
		m_pEditor = Editor_GetEditor(m_pApp)
        If Not Editor_StartEditing(m_pMPFL, esriGeometryType.esriGeometryPoint, m_pEditor, m_pApp) Then Exit Sub
		pUID.Value = "esriEditor.EditTool" 'change sketchtool to samplefeaturetool
		Call Editor_ExecuteTool(m_pApp, pUID)
		
		'clear the current selection
		pFeatSelect.Clear()
		
		m_pCEditor.init(m_pApp) = m_pEditor
		m_pCEditor.EditLayer = m_pMPFL
		m_pCEditor.App = m_pApp
		
		m_pCEditor.EditType = 2
		
		pFeatSelect = Nothing
		pUID = Nothing
        bolResDeleted = True
		Exit Sub
Err_Renamed: 
		MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & Err.Number)
	End Sub
	
	''' <summary>
	''' m_pEditor must already be set by an add or remove handler. When there are no edits,
	''' an open session is stopped without saving.
	''' </summary>
	Public Sub StopEditing(ByRef bSaveEdit As Boolean)
		' bSaveEdit takes effect only when there are pending edits. An open session without edits
		' is always closed without saving, and nothing happens when no session is open.
		If m_pEditor.HasEdits Then
			Call m_pEditor.StopEditing(bSaveEdit)
		ElseIf m_pEditor.EditState <> esriEditState.esriStateNotEditing Then
			Call m_pEditor.StopEditing(False)
		End If
	End Sub
	
	''' <summary>
	''' The event fires for both the option being cleared and the one being checked, so only the
	''' checked sender is handled. Index 0 selects DEM-based stream definition and any other index
	''' selects predefined watersheds and streams. Each branch enables its own group and disables
	''' the other.
	''' </summary>
	Private Sub optStreamDef_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStreamDef.CheckedChanged
		Dim Index As Short
		
		If eventSender.Checked Then
			Index = optStreamDef.GetIndex(eventSender)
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
				
                ' Blanks the user watershed and stream paths in gxdic as well as on the form, so
                ' the paths saved there are cleared too.
                saveVariantToDictionary(gxdic, mxePST.ePST_txtUserWshds, "")
                saveVariantToDictionary(gxdic, mxePST.ePST_txtUsersStreams, "")

				' The stream button is turned back on only when the last recorded button was flow
				' direction and accumulation.
				If gxe_btnIDClicked = mxeBTN.mxeBTN_flowdirAcc Then
					cmdStream.Enabled = True
				End If

                chkSkipLongPath.Enabled = True
                chkSkipLongPath.Checked = False

            Else
				grpDemBased.Enabled = False
                cmdFlowDirAndAcc.Enabled = False
				grpPreDef.Enabled = True
				txtThresholdArea.Enabled = False
				optStreamDef(0).Checked = False
				txtUserWs.Enabled = True
				cmdOpenWs.Enabled = True
				cmdStream.Enabled = False

                ' In predefined mode the skip-longest-path box is always checked. The user may
                ' uncheck it only when m_bolLFP is True.
                If m_bolLFP = False Then

                    chkSkipLongPath.Enabled = False
                    chkSkipLongPath.Checked = True

                Else
                    chkSkipLongPath.Enabled = True
                    chkSkipLongPath.Checked = True

                End If
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Keeps chkMask in step with the path text. An empty path unchecks the box but is not written
	''' to gxdic, so the value last saved there stays in place.
	''' </summary>
	Private Sub txtMask_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMask.TextChanged
        If txtMask.Text = "" Then
            frmMainForm.chkMask.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            frmMainForm.chkMask.CheckState = System.Windows.Forms.CheckState.Checked

            saveVariantToDictionary(gxdic, mxePST.ePST_txtMaskPath, (Me.txtMask.Text))
        End If
		
	End Sub
	
	''' <summary>
	''' Unless the box shows the "Open DEM Grid" prompt, the path is split into folder and file
	''' name. If that dataset opens, its default raster is stored in m_sdemgds as an IGeoDataset.
	''' Errors are passed to ErrHandler with the module and routine labels.
	''' </summary>
	Private Sub txtDemPath_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDemPath.TextChanged
        On Error GoTo ErrHandler
		
		Dim pFD, pFN As String
        Dim pFSO As New Scripting.FileSystemObject

        If (Not IsNothing(txtDemPath.Text) And txtDemPath.Text <> "Open DEM Grid") Then
            Dim v1 As String = txtDemPath.Text
            pFD = ws_fileDir(v1)
            Dim v2 As String = txtDemPath.Text
            pFN = ws_filename(v2, False)
            ' The raster is opened only after the dataset is confirmed to open from the split
            ' folder and file name.
            If (Not ws_opendataset(pFD, pFN) Is Nothing) Then
                m_sdemgds = DirectCast(ras_openrds(pFD, pFN, False).CreateDefaultRaster(), IGeoDataset)
            End If
        End If

		' Map info is enabled for any non-empty text but never disabled here, so an empty box
		' leaves it as it was.
		If txtDemPath.Text <> "" Then
			cmdMapInfo.Enabled = True
		End If
        Exit Sub
ErrHandler:
        Call ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "txtDemPath_Change")
	End Sub
	
	''' <summary>
	''' Sets the enabled state of each workflow control from one flag per stage, and branches on
	''' whether DEM-based stream definition is checked. In predefined mode the outlet, inlet, table
	''' and redefine controls stay off, and only point sources can be added.
	''' </summary>
	Public Sub EnableProcedure(ByRef bOpenDEM As Boolean, ByRef bMapInfo As Boolean, ByRef bFlowDirAcc As Boolean, ByRef bStreamDef As Boolean, ByRef bAddPoint As Boolean, ByRef bEditPoint As Boolean, ByRef bSelect As Boolean, ByRef bWatershedDel As Boolean, ByRef bSubbasinParamCalc As Boolean, ByRef eAddResv As Boolean, ByRef eEditResv As Boolean)
		'F0.00 Open DEM Grid
		txtDemPath.Enabled = bOpenDEM
		cmdOpenDem.Enabled = bOpenDEM
		
		'F0.01 Get map information
		cmdMapInfo.Enabled = bMapInfo
		cmdOpenMask.Enabled = bMapInfo
        cmdOpenBurnIn.Enabled = bMapInfo
		chkMask.Enabled = bMapInfo
        chkBurnIn.Enabled = bMapInfo
        txtMask.Enabled = bMapInfo
        txtBurnIn.Enabled = bMapInfo
        optStreamDef(0).Enabled = bMapInfo
		optStreamDef(1).Enabled = bMapInfo
		
		'F1.00 Flow direction and accumulation
		cmdFlowDirAndAcc.Enabled = bFlowDirAcc

		' The groups are only turned on here when bMapInfo is True, never turned off. Turning them
		' off is left to optStreamDef_CheckedChanged.
		If optStreamDef(0).Checked Then
			txtThresholdArea.Enabled = bStreamDef
			If bMapInfo Then
				grpDemBased.Enabled = True
			End If
		Else
			txtThresholdArea.Enabled = False
			If bMapInfo Then
				grpPreDef.Enabled = True
			End If
		End If
		
		'F1.01 Stream definitions
		cmdStream.Enabled = bStreamDef

        If optStreamDef(0).Checked Then
            cmdOpenTable.Enabled = bAddPoint
            txtAddByTable.Enabled = bAddPoint
            optOutlet.Enabled = bAddPoint
            optInlet.Enabled = bAddPoint
            optPntSource.Enabled = bAddPoint
            ' bAddPoint also picks the default point type. For example, with DEM-based mode and
            ' bAddPoint True, the outlet option is enabled and checked. In predefined mode the
            ' point-source option is checked instead.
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
		
		' In predefined mode subbasin calculation follows bAddPoint, and bSubbasinParamCalc is
		' ignored.
		If optStreamDef(0).Checked Then
						
			cmdCalSubbainParam.Enabled = bSubbasinParamCalc
        Else
			If bAddPoint Then
				cmdCalSubbainParam.Enabled = True
			Else
				cmdCalSubbainParam.Enabled = False
			End If
		End If
		
		'F1.07 Reservoir
		cmdResvAdd.Enabled = eAddResv
		cmdResvRemove.Enabled = eEditResv
		
	End Sub
	
	''' <summary>
	''' Returns True only when the layer has an accepted projected coordinate system. Otherwise it
	''' returns the default False and leaves the raster fields untouched.
	''' </summary>
	Public Function GetDEMParams(ByRef pDEMRL As IRasterLayer) As Boolean
		If GetSpatialReference(pDEMRL) Then
			Call GetRasterProps(pDEMRL)
			GetDEMParams = True
		Else
            Exit Function
		End If
	End Function
	
	''' <summary>
	''' Reads extent, cell size, unit factors and grid dimensions into shared fields. Cell size is
	''' scaled by the XY unit factor and then squared and divided by 10000 to give m_dblCellArea.
	''' For example, a cell size of 30 with a factor of 1 gives 30, and the area is 900 / 10000 =
	''' 0.09.
	''' </summary>
	Public Sub GetRasterProps(ByRef pRL As IRasterLayer)
        m_pEnv = pRL.AreaOfInterest
        m_dblCellsize = ras_cellSize(pRL.Raster)
        m_dblXYUnit = unit_XYFactor(pRL)
        m_dblZUnit = unit_ZFactor(m_pApp, pRL.Raster)
        m_lColCount = ras_ColCount(pRL.Raster)
        m_lRowCount = ras_RowCount(pRL.Raster)

		' m_dblCellsize is re-read from the raster on each call before scaling, so repeated calls
		' do not compound the factor. Because the area is computed after scaling, it uses the
		' converted size.
		m_dblCellsize = m_dblCellsize * m_dblXYUnit
		m_dblCellArea = m_dblCellsize ^ 2 / 10000
	End Sub

	''' <summary>
	''' Stores the layer's spatial reference in m_pSR before any checks, so a rejected reference
	''' still remains there. A missing, geographic or unknown system shows a message and returns
	''' False. A projected system passes, as does any type outside these checks. A runtime error
	''' also returns False after its message.
	''' </summary>
	Public Function GetSpatialReference(ByRef pRL As IRasterLayer) As Boolean
		On Error GoTo GetSpatialRef_ErrHandler
		
		Dim pEnv As IEnvelope
		
		m_pSR = lyr_SpatRef(pRL)
		
		pEnv = pRL.AreaOfInterest
		
		If m_pSR Is Nothing Then
			MsgBox("Dataset must have a projected coordinate system. The current coordinate system is undefined. Please define a projected coordinate system for your DEM dataset using ArcToolbox before proceeding.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Function
		ElseIf TypeOf m_pSR Is IProjectedCoordinateSystem Then
			' Limits the projected reference's domain to the layer's area of interest. Its
			' geographic system is then kept in m_pGCS.
			m_pSR.SetDomain(pEnv.XMin, pEnv.XMax, pEnv.YMin, pEnv.YMax)
			m_pPCS = m_pSR
			m_pGCS = m_pPCS.GeographicCoordinateSystem
		ElseIf TypeOf m_pSR Is IGeographicCoordinateSystem Then
			MsgBox("Dataset must have a projected coordinate system. The current coordinate system is geographic. Please define a projected coordinate system for your DEM dataset using ArcToolbox before proceeding.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Function
        Else
			If TypeOf m_pSR Is IUnknownCoordinateSystem Then
                MsgBox("Dataset must have a projected coordinate system. The current coordinate system is unknown. Please define a projected coordinate system for your DEM dataset using ArcToolbox before proceeding.", MsgBoxStyle.Exclamation, "ArcAPEX")
                Exit Function
			End If
		End If
		
		GetSpatialReference = True
		
		Exit Function
GetSpatialRef_ErrHandler: 
		MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & Err.Number)
	End Function
	
	''' <summary>
	''' Unchecks the inlet and outlet options by hand so only the point-source type stays selected.
	''' </summary>
	Private Sub optPntSource_CheckedChanged(ByVal eventSender As System.Object, ByVal e As System.EventArgs) Handles optPntSource.CheckedChanged
		If eventSender.Checked Then
			optInlet.Checked = False
			optOutlet.Checked = False
			optPntSource.Checked = True
		End If
	End Sub
	
	''' <summary>
	''' Deletes each watershed-related layer held in a field if it is set. The fields themselves are
	''' not reset to Nothing here. It then scans all layers, including those inside group layers,
	''' for longest-path layers.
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
        If Not m_pWSDFL Is Nothing Then 'if the layer is available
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
			m_pMap.DeleteLayer(m_pMPFL)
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

        If (m_pMap.LayerCount >= 1) Then
            Dim enumLyr As IEnumLayer
            enumLyr = m_pMap.Layers(Nothing, True)
            enumLyr.Reset()
            Dim lyr As ILayer
            lyr = enumLyr.Next
            While Not lyr Is Nothing
                ' Eleven is the length of "LongestPath", so this is a prefix test. Names shorter
                ' than eleven characters come back whole and never match.
                If Strings.Left(lyr.Name, 11) = "LongestPath" Then
                    m_pMap.DeleteLayer(lyr)
                End If
                lyr = enumLyr.Next
            End While
        End If
    End Sub

    ''' <summary>
    ''' Unchecking clears the path, and the text handler below then keeps the box unchecked.
    ''' Checking the box alone does not set a path.
    ''' </summary>
    Private Sub chkBurnIn_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBurnIn.CheckStateChanged
        If chkBurnIn.CheckState = CheckState.Unchecked Then
            txtBurnIn.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the mask handler: non-empty text checks chkBurnIn and saves the path to gxdic. Empty
    ''' text only unchecks the box and leaves the saved value unchanged.
    ''' </summary>
    Private Sub txtBurnIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBurnIn.TextChanged
        If txtBurnIn.Text = "" Then
            frmMainForm.chkBurnIn.CheckState = CheckState.Unchecked
        Else
            frmMainForm.chkBurnIn.CheckState = CheckState.Checked
            saveVariantToDictionary(gxdic, mxePST.ePST_txtBurnInPath, Me.txtBurnIn.Text)
        End If
    End Sub

    Private Sub Frame7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpPreDef.Enter

    End Sub
End Class
