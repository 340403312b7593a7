' Main ArcAPEX form, extended here with properties and handlers around the state it shares with
' the rest of the program. Most properties only return or store shared fields: DEM and mask
' layers, workspaces, flow and stream rasters, and hydro feature layers. Most wrap that in On
' Error handlers that show a message box. The handlers cover exit, minimize, the mask checkbox,
' the inlet/outlet choice, redefine and map info, plus two helpers that delete or copy numbered
' grids through the geoprocessor. Closing is split: Closing cancels and hides the form, while
' FormClosing releases the editor and tool and detaches the shared frmMainForm reference.
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	'data sources
	
	Public Shared WriteOnly Property DefInstance() As frmMain
		Set(ByVal Value As frmMain)
			' Only stores the instance; with no getter here, other code reads m_vb6FormDefInstance
			' directly.
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	''' <summary>
	''' SetupEvents reads m_pApp, which this method does not assign, so m_pApp must already be set
	''' before init is called.
	''' </summary>
	Public Sub init(ByRef pApp As ESRI.ArcGIS.Framework.IApplication)
		SetupEvents()
	End Sub
	
	Public ReadOnly Property DemCellSize() As Double
		Get
			' Reading a field rarely fails, but if the handler runs the property returns its
			' default of 0 after the message.
			On Error GoTo Errorhandler
			
			
			'get the cellsize of the DEM Grid
			DemCellSize = m_dblCellsize
			
			Exit Property
Errorhandler: 
            MsgBox("DemCellsize:" & Err.Description)
		End Get
	End Property
	
	Public Property RasterAnalEnv() As ESRI.ArcGIS.GeoAnalyst.IRasterAnalysisEnvironment
		Get
			RasterAnalEnv = m_pRAEnv
		End Get
		Set(ByVal Value As ESRI.ArcGIS.GeoAnalyst.IRasterAnalysisEnvironment)
			m_pRAEnv = Value
		End Set
	End Property
	
	''' <summary>
	''' DelGrids and CleanRaster build raster paths by appending names to this workspace's PathName.
	''' </summary>
	Public Property GridWorkspace() As ESRI.ArcGIS.Geodatabase.IWorkspace
		Get
			GridWorkspace = m_pGridWS
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Geodatabase.IWorkspace)
			m_pGridWS = Value
		End Set
	End Property
	
	Public Property ConvOp() As ESRI.ArcGIS.GeoAnalyst.IConversionOp
		Get
			ConvOp = m_pConvOp
		End Get
		Set(ByVal Value As ESRI.ArcGIS.GeoAnalyst.IConversionOp)
			m_pConvOp = Value
		End Set
	End Property
	
	Public Property ShapeWorkspace() As ESRI.ArcGIS.Geodatabase.IWorkspace
		Get
			ShapeWorkspace = m_pShapeWS
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Geodatabase.IWorkspace)
			m_pShapeWS = Value
		End Set
	End Property
	
	''' <summary>
	''' Read-only, so the field behind it is set elsewhere; until then the property returns Nothing.
	''' </summary>
	Public ReadOnly Property OutletOnly() As ESRI.ArcGIS.Geodatabase.IGeoDataset
        
		Get
			OutletOnly = m_pOutletOnlyGDS
		End Get
	End Property
	
	''' <summary>
	''' Returns the same field as SubbasinsGDS.
	''' </summary>
	Public ReadOnly Property WatershedRaster() As ESRI.ArcGIS.Geodatabase.IGeoDataset
		Get
			WatershedRaster = m_pWSDGDS
		End Get
	End Property
	
	Public ReadOnly Property App() As ESRI.ArcGIS.Framework.IApplication
		Get
			On Error GoTo Errorhandler
			
			App = m_pApp
			
			Exit Property
Errorhandler: 
            MsgBox("App:" & Err.Description)
		End Get
	End Property
	
	Public Property SourceDemRasterLayer() As ESRI.ArcGIS.Carto.IRasterLayer
		Get
			On Error GoTo Errorhandler
			
			SourceDemRasterLayer = m_sdemrl
			
			Exit Property
Errorhandler: 
            MsgBox("SourceDemRasterLayer:" & Err.Description)
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Carto.IRasterLayer)
			On Error GoTo Errorhandler
			m_sdemrl = Value
			' Value is passed ByVal, so clearing it only drops the local copy; m_sdemrl keeps the
			' layer.
			Value = Nothing
			
			Exit Property
Errorhandler: 
            MsgBox("SourceDemRasterLayer:" & Err.Description)
		End Set
	End Property
	
	Public Property TargetDemRasterLayer() As ESRI.ArcGIS.Carto.IRasterLayer
		Get
			On Error GoTo Errorhandler
			
			TargetDemRasterLayer = m_tdemrl
			
			Exit Property
Errorhandler: 
            MsgBox("TargetDemRasterLayer:" & Err.Description)
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Carto.IRasterLayer)
			On Error GoTo Errorhandler
			m_tdemrl = Value
			' As in the source setter, only the local parameter is cleared and m_tdemrl still
			' holds the layer.
			Value = Nothing
			
			Exit Property
Errorhandler: 
            MsgBox("TargetDemRasterLayer:" & Err.Description)
		End Set
	End Property
	
	Public Property MaskRasterLayer() As ESRI.ArcGIS.Carto.IRasterLayer
		Get
			On Error GoTo Errorhandler
			
			MaskRasterLayer = m_maskrl
			
			Exit Property
Errorhandler: 
            MsgBox("Mask RasterLayer:" & Err.Description)
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Carto.IRasterLayer)
			On Error GoTo Errorhandler
			m_maskrl = Value
			' Clearing the ByVal parameter does not affect m_maskrl.
			Value = Nothing
			
			Exit Property
Errorhandler: 
            MsgBox("Mask RasterLayer:" & Err.Description)
		End Set
	End Property
	
	Public Property SourceDEMGDS() As ESRI.ArcGIS.Geodatabase.IGeoDataset
		Get
			On Error GoTo Errorhandler
			
			SourceDEMGDS = m_sdemgds
			
			Exit Property
Errorhandler: 
            MsgBox("DEM:" & Err.Description)
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Geodatabase.IGeoDataset)
			On Error GoTo Errorhandler
			' Unlike the layer setters, the parameter is left as it is, which makes no difference
			' to the stored field.
			m_sdemgds = Value
			
			Exit Property
Errorhandler: 
            MsgBox("DEM:" & Err.Description)
		End Set
	End Property
	
	Public Property TargetDEMGDS() As ESRI.ArcGIS.Geodatabase.IGeoDataset
		Get
			On Error GoTo Errorhandler
			
			TargetDEMGDS = m_tdemgds
			
			Exit Property
Errorhandler: 
            MsgBox("DEM:" & Err.Description)
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Geodatabase.IGeoDataset)
			On Error GoTo Errorhandler
			m_tdemgds = Value
			
			Exit Property
Errorhandler: 
            MsgBox("DEM:" & Err.Description)
		End Set
	End Property
	
	Public ReadOnly Property ClipDEMGDS() As ESRI.ArcGIS.Geodatabase.IGeoDataset
        
		Get
			On Error GoTo Errorhandler
			
			ClipDEMGDS = m_pClipDEMGDS
			
			Exit Property
Errorhandler: 
            MsgBox("ClipDEM:" & Err.Description)
		End Get
	End Property
	
	Public Property BurnedDEMGDS() As ESRI.ArcGIS.Geodatabase.IGeoDataset
        
		Get
			On Error GoTo Errorhandler
			
			BurnedDEMGDS = m_burnDemgds
			
			Exit Property
Errorhandler: 
            MsgBox("Burned DEM:" & Err.Description)
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Geodatabase.IGeoDataset)
			On Error GoTo Errorhandler
			m_burnDemgds = Value
			
			Exit Property
Errorhandler: 
            MsgBox("Burned DEM:" & Err.Description)
		End Set
	End Property
	
	''' <summary>
	''' The flow rasters and the hydro layers below have no setters; MakeAllfeaturesNothing is the
	''' only code shown here that resets their fields.
	''' </summary>
	Public ReadOnly Property FlowDirection() As ESRI.ArcGIS.Geodatabase.IGeoDataset
        
		
		Get
			On Error GoTo Errorhandler
			
			FlowDirection = m_pFDgds
			
			Exit Property
Errorhandler: 
            MsgBox("FlowDirection:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property FlowAccumulation() As ESRI.ArcGIS.Geodatabase.IGeoDataset
        
		Get
			On Error GoTo Errorhandler
			
			FlowAccumulation = m_pFAgds
			
			Exit Property
Errorhandler: 
            MsgBox("FlowAccumulation:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property HydroJunction() As ESRI.ArcGIS.Carto.IFeatureLayer
		Get
			On Error GoTo Errorhandler
			
			HydroJunction = m_pHJFL
			
			Exit Property
Errorhandler: 
            MsgBox("HydroJunction:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property HydroEdge() As ESRI.ArcGIS.Carto.IFeatureLayer
		Get
			On Error GoTo Errorhandler
			
			HydroEdge = m_pHEFL
			
			Exit Property
Errorhandler: 
			MsgBox("HydroEdge:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property MonitoringPoint() As ESRI.ArcGIS.Carto.IFeatureLayer
		Get
			On Error GoTo Errorhandler
			
			MonitoringPoint = m_pMPFL
			
			Exit Property
Errorhandler: 
            MsgBox("MonitoringPoint:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property Streamlink() As ESRI.ArcGIS.Geodatabase.IGeoDataset
        
		Get
			On Error GoTo Errorhandler
			
			Streamlink = m_pSLgds
			
			Exit Property
Errorhandler: 
            MsgBox("StreamLink:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property Inland() As ESRI.ArcGIS.Carto.IFeatureLayer
		Get
			On Error GoTo Errorhandler
			
			Inland = m_pILFL
			
			Exit Property
Errorhandler: 
            MsgBox("Inland:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property Basin() As ESRI.ArcGIS.Carto.IFeatureLayer
		Get
			On Error GoTo Errorhandler
			
			Basin = m_pBSNFL
			
			Exit Property
Errorhandler: 
            MsgBox("Basin:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property Outlet() As ESRI.ArcGIS.Geodatabase.IGeoDataset
		Get
			On Error GoTo Errorhandler
			
			' Returns the HydroJunction layer field cast to IGeoDataset at run time; if the cast
			' fails, the handler shows the message and the property returns Nothing.
			Outlet = m_pHJFL
			
			Exit Property
Errorhandler: 
            MsgBox("Outlet:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property Subbasins() As ESRI.ArcGIS.Carto.IFeatureLayer
		Get
			On Error GoTo Errorhandler
			
			Subbasins = m_pWSDFL
			
			Exit Property
Errorhandler: 
            MsgBox("Subbasins:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property SubbasinsGDS() As ESRI.ArcGIS.Geodatabase.IGeoDataset
		Get
			On Error GoTo Errorhandler
			
			' Same field as WatershedRaster, kept under a second name.
			SubbasinsGDS = m_pWSDGDS
			
			Exit Property
Errorhandler: 
            MsgBox("SubbasinsGDS:" & Err.Description)
		End Get
	End Property
	
	Public ReadOnly Property SwatWorkspace() As SWWorkspace
		Get
			On Error GoTo Errorhandler
			
			SwatWorkspace = m_pWS
			
			Exit Property
Errorhandler: 
            MsgBox("SwatWorkspace :" & Err.Description)
		End Get
	End Property
	
	Public Property ArcHydro() As ESRI.ArcGIS.Geodatabase.IFeatureDataset
		Get
			On Error GoTo Errorhandler
			
			ArcHydro = m_pHydroFDS
			
			
			Exit Property
Errorhandler: 
            MsgBox("ArcHydro :" & Err.Description)
		End Get
		Set(ByVal Value As ESRI.ArcGIS.Geodatabase.IFeatureDataset)
			On Error GoTo Errorhandler
			m_pHydroFDS = Value
			
			
			
			Exit Property
Errorhandler: 
            MsgBox("ArcHydro :" & Err.Description)
		End Set
	End Property
	
	Public WriteOnly Property Editor() As SWEditor
		Set(ByVal Value As SWEditor)
            On Error GoTo Errorhandler
            ' Write-only; cmdRedefine and FormClosing clear this same field.
            m_pCEditor = Value
			
			
			
			Exit Property
            
Errorhandler:
            MsgBox("Editor :" & Err.Description)
            
		End Set
	End Property
	
	Private Sub CmdExit_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' noclose is cleared before Close on the helper window, which is reached through mGlobals.
		If helpwin IsNot Nothing Then
			mGlobals.helpwin.noclose = False
			mGlobals.helpwin.Close()
		End If
		' Me.Close raises the Closing handler below, which cancels the close and only hides the
		' form.
		Me.Close()
	End Sub
	
	Private Sub cmdMinimize_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMinimize.Click
		' Acts on the shared frmMainForm instance rather than Me.
		frmMainForm.WindowState = System.Windows.Forms.FormWindowState.Minimized
	End Sub
	
	Private Sub chkMask_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMask.CheckStateChanged
		If chkMask.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			' Unchecking the mask drops any mask name that was typed, so a later run does not pick
			' up a stale mask.
			txtMask.Text = ""
		End If
	End Sub
	
	Private Sub cmdMapInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMapInfo.Click
		On Error GoTo Errorhandler
		
		
		' The main form is hidden while frmMapInfo is shown; the "frmMain" argument tells
		' frmMapInfo which form opened it.
		frmMainForm.Hide()
		frmMapInfo.DefInstance.init(m_pApp, "frmMain")
		frmMapInfo.DefInstance.Show()
		
		Exit Sub
		
Errorhandler: 
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & Err.Number)
		
		
	End Sub
	
	''' <summary>
	''' Clears the six feature-layer fields, so Subbasins, HydroJunction, Outlet, HydroEdge, Basin,
	''' Inland and MonitoringPoint return Nothing until they are set again; raster fields are
	''' untouched.
	''' </summary>
	Public Sub MakeAllfeaturesNothing()
		m_pWSDFL = Nothing
		m_pHJFL = Nothing
		m_pHEFL = Nothing
		m_pBSNFL = Nothing
		m_pILFL = Nothing
		m_pMPFL = Nothing
	End Sub
	
	Private Sub DelGrids(ByVal strRasterName As String)
        'Delete all grids with same header
		
        Dim intGridNo As Integer, i As Integer
        Dim strNewDem As String, strOldRaster As String
        Dim pGP As ESRI.ArcGIS.Geoprocessor.Geoprocessor
        Dim pDel As ESRI.ArcGIS.DataManagementTools.Delete
        pGP = New ESRI.ArcGIS.Geoprocessor.Geoprocessor
        pDel = New ESRI.ArcGIS.DataManagementTools.Delete
        Try
            ' If strNewDem equals the base name, no grid with this base exists. Otherwise the
            ' numeric suffix N gives the count: grids "dem", "dem1" and "dem2" yield "dem3", so
            ' Val("3") - 1 = 2 and the loop deletes indexes 0 to 2.
            strNewDem = ws_uniqueFilename(frmMainForm.m_pGridWS.PathName, strRasterName, "")
            If strNewDem = strRasterName Then
                Exit Sub
            Else
                intGridNo = Val(Mid(strNewDem, Len(strRasterName) + 1)) - 1
            End If
            For i = 0 To intGridNo
                If i = 0 Then
                    strOldRaster = strRasterName
                Else
                    ' Str puts a leading space before positive numbers, which Trim removes so the
                    ' name becomes "dem1" and not "dem 1".
                    strOldRaster = strRasterName & Trim(Str(i))
                End If
                ' Each delete has its own Try, so one failed grid does not stop the others from
                ' being tried.
                Try 'there may be no other files!
                    If ws_RasterDatasetExist(frmMainForm.m_pGridWS.PathName & strOldRaster) Then
                        pDel.in_data = frmMainForm.m_pGridWS.PathName & strOldRaster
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
		' Forcing a collection and waiting for finalizers lets the released geoprocessor wrappers
		' be cleaned up now; the early Exit Sub above skips this.
		pGP = Nothing
		GC.Collect()
		GC.WaitForPendingFinalizers()
	End Sub
	
	Private Sub CleanRaster(ByVal strRasterName As String)
		
        Dim intNewRaster As Integer
        Dim ParamsDel As ESRI.ArcGIS.DataManagementTools.Delete
        Dim ParamsCopy As ESRI.ArcGIS.DataManagementTools.CopyRaster
        Dim strNewDem As String, strOldRaster As String
        Dim pGP As ESRI.ArcGIS.Geoprocessor.Geoprocessor

        pGP = New ESRI.ArcGIS.Geoprocessor.Geoprocessor
        ParamsDel = New ESRI.ArcGIS.DataManagementTools.Delete
        ParamsCopy = New ESRI.ArcGIS.DataManagementTools.CopyRaster

        ' Same suffix arithmetic as DelGrids, but only the newest grid is taken: "dem3" gives 2
        ' and copies "dem2", while "dem1" gives 0 and copies the base "dem" itself.
        strNewDem = ws_uniqueFilename(m_pGridWS.PathName, strRasterName, "")
        If strNewDem = strRasterName Then
            Exit Sub
        Else
            intNewRaster = Val(Mid(strNewDem, Len(strRasterName) + 1)) - 1
        End If
        If intNewRaster = 0 Then
            strOldRaster = strRasterName
        Else
            strOldRaster = strRasterName & Trim(Str(intNewRaster))
        End If
        Try
            ' An existing raster of the base name in the personal geodatabase is deleted first, so
            ' the copy below writes to a name that is no longer taken.
            If bRasterInGDB(strRasterName) = 1 Then
                ParamsDel.in_data = m_wsnRasGDB & ".mdb\" & strRasterName
                pGP.AddOutputsToMap = False
                pGP.Execute(ParamsDel, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ": In DeleteRaster", MsgBoxStyle.Information, "ArcAPEX")
        End Try
        ' The copy sits in its own Try, so it is still attempted when the delete fails; the newest
        ' grid is stored in the geodatabase under the base name.
        Try
            ParamsCopy.in_raster = m_pGridWS.PathName & strOldRaster
            ParamsCopy.out_rasterdataset = m_wsnRasGDB & ".mdb\" & strRasterName
            pGP.AddOutputsToMap = False
            pGP.Execute(ParamsCopy, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message & ": In CopyRaster", MsgBoxStyle.Information, "ArcAPEX")
        End Try
	End Sub
	
    Private Sub frmMain_FormClosing_051813(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'get off the current tool
        Try
            ' m_pEditor is a COM object, so its reference count is released explicitly. m_pCEditor
            ' is only dropped.
            If m_pEditor IsNot Nothing Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pEditor)
                m_pEditor = Nothing
            End If
            If m_pCEditor IsNot Nothing Then
                m_pCEditor = Nothing
            End If
            ' Clearing ArcMap's current tool stops any tool of this form from staying active after
            ' it closes.
            m_pApp.CurrentTool = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
        ' e.Cancel is never checked, so this cleanup runs even when the Closing handler cancels
        ' the close and only hides the form.
        GC.Collect()
        bolWshdFormOpen = False
        ' The tools and the editor sink serve frmMainForm when it is set, so a closed form stops being theirs.
        If frmMainForm Is Me Then frmMainForm = Nothing
    End Sub

    Private Sub frmMain_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The help window is hidden and the reference dropped, not closed.
        If helpwin IsNot Nothing Then
            helpwin.Hide()
            helpwin = Nothing
        End If

        GC.Collect()
        ' Cancel is held as a Short: True becomes -1, and any nonzero value converts back to True
        ' when it is written to eventArgs.
        Dim Cancel As Short = eventArgs.Cancel
        On Error GoTo Errorhandler

        Me.Hide() ' unload will be performed elsewhere
        ' On success the close is always cancelled. If an error occurs first, Cancel keeps the
        ' value the event arrived with.
        Cancel = True

        GoTo EventExitSub
Errorhandler:
        ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "From_QueryUnload", Nothing)
EventExitSub:
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub optInlet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optInlet.CheckedChanged
        ' eventSender is late bound here. Unchecking the other options raises their handlers, but
        ' those return at once because their Checked is False, so the options stay mutually
        ' exclusive.
        If eventSender.Checked Then
            optOutlet.Checked = False
            optInlet.Checked = True
            optPntSource.Checked = False
        End If
    End Sub
    Private Sub optOutlet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optOutlet.CheckedChanged
        If eventSender.Checked Then
            optInlet.Checked = False
            optOutlet.Checked = True
            optPntSource.Checked = False
        End If
    End Sub
    Private Sub cmdRedefine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRedefine.Click
        On Error GoTo errHand

        ' The redefine button ID is recorded in the shared gxe_btnIDClicked before the tool is
        ' activated, so the tool can tell which button started it.
        gxe_btnIDClicked = mxeBTN.mxeBTN_redefine
        frmMainForm.WindowState = System.Windows.Forms.FormWindowState.Minimized
        If m_pCEditor IsNot Nothing Then
            m_pCEditor = Nothing
        End If
        ' The named command is activated as ArcMap's tool while the form stays minimized.
        Me.ActivateTool("APEX.Select_Renamed")
        ' Resets error handling before leaving, so the handler below applies only to the steps
        ' above.
        On Error GoTo 0
        Exit Sub
errHand:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Redefine")
    End Sub

    ''' <summary>
    ''' Hooks the opening of another map document: the layers and datasets this form holds
    ''' belong to the document it was opened with, so the form closes.
    ''' </summary>
    Private Sub SetupEvents()
        ' Keeping the delegate in dOpenDocE holds a reference to it for as long as the form
        ' exists.
        dOpenDocE = New ESRI.ArcGIS.ArcMapUI.IDocumentEvents_OpenDocumentEventHandler(AddressOf OnOpenDocument)
        AddHandler CType(m_pApp.Document, ESRI.ArcGIS.ArcMapUI.IDocumentEvents_Event).OpenDocument, dOpenDocE
    End Sub

    ''' <summary>
    ''' Close goes through the same Closing and FormClosing handlers as the exit button.
    ''' </summary>
    Private Sub OnOpenDocument()
        Me.Close()
    End Sub
End Class
