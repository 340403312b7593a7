' Holds the shared state of the main watershed form as properties over module fields: the source,
' target, mask, clipped and burned DEMs, flow grids, hydro feature layers, workspaces and the
' hosting application. Most getters and setters only copy the field, and many wrap that copy in an
' error handler that shows a message box and leaves the default Nothing. The button handlers hide,
' minimize or close the form, open the map info form, or hand control to a map tool. Closing runs
' in two steps: one handler cancels the close and hides the form, and another releases the editors
' and clears the global form reference. Opening another map document also closes the form, through
' a handler hooked in init.
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.ConversionTools

Partial Friend Class frmMainSwatApex
    Inherits System.Windows.Forms.Form
#Region "Global Variables Declaration"

#End Region
    ''' <summary>
    ''' Write-only. Stores the instance of type frmMainSwatApex that is kept in m_vb6FormDefInstance.
    ''' </summary>
    Public Shared WriteOnly Property DefInstance() As frmMainSwatApex
        Set(ByVal Value As frmMainSwatApex)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#Region "Add args to allow map passed."

    ''' <summary>
    ''' SetupEvents reads m_pApp rather than pApp, so m_pApp must already be set when init is
    ''' called, or the event hookup fails on a Nothing document.
    ''' </summary>
    Sub init(ByRef pApp As IApplication)
        SetupEvents()
    End Sub
#End Region


    ''' <summary>
    ''' Read-only here; the cell size comes from m_dblCellsize, which this partial never assigns.
    ''' </summary>
    ReadOnly Property DemCellSize() As Double
        Get
            On Error GoTo errhandler
            DemCellSize = m_dblCellsize
            Exit Property
errhandler:
            MsgBox("DemCellsize:" & Err.Description)
        End Get
    End Property

    Property RasterAnalEnv() As IRasterAnalysisEnvironment
        Get
            RasterAnalEnv = m_pRAEnv
        End Get
        Set(ByVal value As IRasterAnalysisEnvironment)
            m_pRAEnv = value
        End Set
    End Property
    Property GridWorkspace() As IWorkspace
        Get
            GridWorkspace = m_pGridWS
        End Get
        Set(ByVal value As IWorkspace)
            m_pGridWS = value
        End Set
    End Property

    Property ConvOp() As IConversionOp
        Get
            ConvOp = m_pConvOp
        End Get
        Set(ByVal value As IConversionOp)
            m_pConvOp = value
        End Set
    End Property
    Property ShapeWorkspace() As IWorkspace
        Get
            ShapeWorkspace = m_pShapeWS

        End Get
        Set(ByVal value As IWorkspace)
            m_pShapeWS = value
        End Set
    End Property


    ''' <summary>
    ''' Returns the stored raster as is, with no error handler, so an unset field simply yields
    ''' Nothing.
    ''' </summary>
    ReadOnly Property OutletOnly() As IGeoDataset
        Get
            OutletOnly = m_pOutletOnlyGDS
        End Get
    End Property

    ''' <summary>
    ''' Shares m_pWSDGDS with SubbasinsGDS, so both properties always return the same object.
    ''' </summary>
    ReadOnly Property WatershedRaster() As IGeoDataset
        Get
            WatershedRaster = m_pWSDGDS
        End Get
    End Property
    ReadOnly Property App() As IApplication
        Get
            On Error GoTo errhandler
            App = m_pApp
            Exit Property
errhandler:
            MsgBox("App:" & Err.Description)
        End Get

    End Property

    Property SourceDemRasterLayer() As IRasterLayer
        Get
            On Error GoTo errhandler
            SourceDemRasterLayer = m_sdemrl
            Exit Property
errhandler:
            MsgBox("SourceDemRasterLayer:" & Err.Description)
        End Get
        Set(ByVal Value As IRasterLayer)
            ' Because Value is passed ByVal, clearing it below drops only the local copy; m_sdemrl
            ' keeps its reference to the layer.
            On Error GoTo errhandler
            m_sdemrl = Value
            Value = Nothing
            Exit Property
errhandler:
            MsgBox("SourceDemRasterLayer:" & Err.Description)
        End Set
    End Property

    Property TargetDemRasterLayer() As IRasterLayer
        Get
            On Error GoTo errhandler
            TargetDemRasterLayer = m_tdemrl
            Exit Property
errhandler:
            MsgBox("TargetDemRasterLayer:" & Err.Description)
        End Get
        Set(ByVal Value As IRasterLayer)
            On Error GoTo errhandler
            m_tdemrl = Value
            Value = Nothing
            Exit Property
errhandler:
            MsgBox("TargetDemRasterLayer:" & Err.Description)
        End Set
    End Property

    Property MaskRasterLayer() As IRasterLayer
        Get
            On Error GoTo errhandler
            MaskRasterLayer = m_maskrl
            Exit Property
errhandler:
            MsgBox("Mask RasterLayer:" & Err.Description)
        End Get
        Set(ByVal Value As IRasterLayer)
            On Error GoTo errhandler
            m_maskrl = Value
            Value = Nothing
            Exit Property
errhandler:
            MsgBox("Mask RasterLayer:" & Err.Description)
        End Set
    End Property
    ''' <summary>
    ''' Setting this stores the dataset only; it does not touch SourceDemRasterLayer, so the layer
    ''' and dataset can point at different data if set separately.
    ''' </summary>
    Property SourceDEMGDS() As IGeoDataset
        Get
            On Error GoTo errhandler
            SourceDEMGDS = m_sdemgds
            Exit Property
errhandler:
            MsgBox("DEM:" & Err.Description)
        End Get
        Set(ByVal value As IGeoDataset)
            On Error GoTo errhandler
            m_sdemgds = value
            Exit Property
errhandler:
            MsgBox("DEM:" & Err.Description)
        End Set

    End Property
    Property TargetDEMGDS() As IGeoDataset
        Get
            On Error GoTo errhandler
            TargetDEMGDS = m_tdemgds
            Exit Property
errhandler:
            MsgBox("DEM:" & Err.Description)
        End Get
        Set(ByVal value As IGeoDataset)
            On Error GoTo errhandler
            m_tdemgds = value
            Exit Property
errhandler:
            MsgBox("DEM:" & Err.Description)
        End Set

    End Property

    ''' <summary>
    ''' No setter exists here, so the clipped DEM can only be filled by code that writes
    ''' m_pClipDEMGDS directly.
    ''' </summary>
    ReadOnly Property ClipDEMGDS() As IGeoDataset
        Get
            On Error GoTo errhandler
            ClipDEMGDS = m_pClipDEMGDS
            Exit Property
errhandler:
            MsgBox("ClipDEM:" & Err.Description)
        End Get
    End Property

    Property BurnedDEMGDS() As IGeoDataset
        Get
            On Error GoTo errhandler
            BurnedDEMGDS = m_burnDemgds
            Exit Property
errhandler:
            MsgBox("Burned DEM:" & Err.Description)
        End Get
        Set(ByVal value As IGeoDataset)
            On Error GoTo errhandler
            m_burnDemgds = value
            Exit Property
errhandler:
            MsgBox("Burned DEM:" & Err.Description)
        End Set
    End Property

    ReadOnly Property FlowDirection() As IGeoDataset
        Get
            On Error GoTo errhandler
            FlowDirection = m_pFDgds
            Exit Property
errhandler:
            MsgBox("FlowDirection:" & Err.Description)
        End Get

    End Property
    ReadOnly Property FlowAccumulation() As IGeoDataset
        Get
            On Error GoTo errhandler
            FlowAccumulation = m_pFAgds
            Exit Property
errhandler:
            MsgBox("FlowAccumulation:" & Err.Description)
        End Get

    End Property
    ''' <summary>
    ''' Returns Nothing after MakeAllfeaturesNothing has run, as do the other feature-layer
    ''' properties that read the fields it clears.
    ''' </summary>
    ReadOnly Property HydroJunction() As IFeatureLayer
        Get
            On Error GoTo errhandler
            HydroJunction = m_pHJFL
            Exit Property
errhandler:
            MsgBox("HydroJunction:" & Err.Description)
        End Get
    End Property

    ReadOnly Property HydroEdge() As IFeatureLayer
        Get
            On Error GoTo errhandler
            HydroEdge = m_pHEFL
            Exit Property
errhandler:
            MsgBox("HydroEdge:" & Err.Description)
        End Get
    End Property
    ReadOnly Property MonitoringPoint() As IFeatureLayer
        Get
            On Error GoTo errhandler
            MonitoringPoint = m_pMPFL
            Exit Property
errhandler:
            MsgBox("MonitoringPoint:" & Err.Description)
        End Get
    End Property

    ReadOnly Property Streamlink() As IGeoDataset
        Get
            On Error GoTo errhandler
            Streamlink = m_pSLgds
            Exit Property
errhandler:
            MsgBox("StreamLink:" & Err.Description)
        End Get
    End Property

    ReadOnly Property Inland() As IFeatureLayer
        Get
            On Error GoTo errhandler
            Inland = m_pILFL
            Exit Property
errhandler:
            MsgBox("Inland:" & Err.Description)
        End Get
    End Property
    ReadOnly Property Basin() As IFeatureLayer
        Get
            On Error GoTo errhandler
            Basin = m_pBSNFL
            Exit Property
errhandler:
            MsgBox("Basin:" & Err.Description)
        End Get
    End Property
    ''' <summary>
    ''' Reads the same field as HydroJunction but returns it as IGeoDataset; if that conversion
    ''' raises, the handler shows "Outlet:" and the property returns Nothing.
    ''' </summary>
    ReadOnly Property Outlet() As IGeoDataset
        Get
            On Error GoTo errhandler
            Outlet = m_pHJFL

            Exit Property
errhandler:
            MsgBox("Outlet:" & Err.Description)
        End Get
    End Property

    ReadOnly Property Subbasins() As IFeatureLayer
        Get
            On Error GoTo errhandler
            Subbasins = m_pWSDFL
            Exit Property
errhandler:
            MsgBox("Subbasins:" & Err.Description)
        End Get
    End Property
    ReadOnly Property SubbasinsGDS() As IGeoDataset
        Get
            On Error GoTo errhandler
            SubbasinsGDS = m_pWSDGDS
            Exit Property
errhandler:
            MsgBox("SubbasinsGDS:" & Err.Description)
        End Get
    End Property

    ''' <summary>
    ''' Read-only; the workspace object is assigned elsewhere through m_pWS.
    ''' </summary>
    ReadOnly Property SwatWorkspace() As SWWorkspace
        Get
            On Error GoTo errhandler
            SwatWorkspace = m_pWS
            Exit Property
errhandler:
            MsgBox("SwatWorkspace :" & Err.Description)
        End Get
    End Property

    Property ArcHydro() As IFeatureDataset
        Get
            On Error GoTo errhandler
            ArcHydro = m_pHydroFDS
            Exit Property
errhandler:
            MsgBox("ArcHydro :" & Err.Description)
        End Get
        Set(ByVal Value As IFeatureDataset)
            On Error GoTo errhandler
            m_pHydroFDS = Value
            Exit Property
errhandler:
            MsgBox("ArcHydro :" & Err.Description)
        End Set
    End Property

    ''' <summary>
    ''' Write-only: other code can replace or clear the editor, but only this form reads m_pCEditor
    ''' back.
    ''' </summary>
    WriteOnly Property Editor() As SWEditor
        Set(ByVal Value As SWEditor)
            On Error GoTo errhandler
            m_pCEditor = Value
            Exit Property
errhandler:
            MsgBox("Editor :" & Err.Description)

        End Set
    End Property

    Private Sub CmdExit_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' The help window is closed first, then this form, whose Closing handler drops helpwin.
        ' noclose is set to False before that window's Close call.
        If Not helpwin Is Nothing Then
            helpwin.noclose = False
            helpwin.Close()
        End If
        Me.Close()
    End Sub

    Private Sub cmdMinimize_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMinimize.Click
        ' Acts on the global form reference rather than Me, so it minimizes whichever instance
        ' frmMainSwatApexForm holds.
        frmMainSwatApexForm.WindowState = System.Windows.Forms.FormWindowState.Minimized
    End Sub

    Private Sub cmdMapInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMapInfo.Click
        On Error GoTo errhandler
        ' The main form is hidden before the map info form opens; the name string passed to init
        ' identifies this form to frmMapInfo.
        frmMainSwatApexForm.Hide()
        frmMapInfo.DefInstance.init(m_pApp, "frmMainSwatApex")
        frmMapInfo.DefInstance.Show()
        Exit Sub
errhandler:
        MsgBox(Err.Description, , "Error Number: " & Err.Number)

    End Sub
    ''' <summary>
    ''' Clears only the feature-layer fields; raster fields such as m_pWSDGDS and m_pFDgds keep
    ''' their references, so WatershedRaster and FlowDirection still return data afterwards.
    ''' </summary>
    Sub MakeAllfeaturesNothing()
        m_pWSDFL = Nothing
        m_pHJFL = Nothing
        m_pHEFL = Nothing
        m_pBSNFL = Nothing
        m_pILFL = Nothing
        m_pMPFL = Nothing
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing


        Try
            ' The ArcGIS editor is a COM object, so its wrapper is released explicitly before the
            ' reference is dropped; m_pCEditor below is only dereferenced.
            If Not m_pEditor Is Nothing Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_pEditor)
                m_pEditor = Nothing
            End If
            If Not m_pCEditor Is Nothing Then
                m_pCEditor = Nothing
            End If
            ' Clearing the current tool stops a tool started from this form, for example by
            ' cmdRedefine, from staying active after the form goes.
            m_pApp.CurrentTool = Nothing

        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")

        End Try


        ' Forces a collection so COM wrappers that are no longer referenced get finalized now
        ' rather than later.
        System.GC.Collect()

        bolWshdFormOpen = False
        ' The global reference is cleared only when it still points at this instance, so a newer
        ' form stored there is left intact.
        If frmMainSwatApexForm Is Me Then frmMainSwatApexForm = Nothing

    End Sub
    Private Sub frmMain_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not helpwin Is Nothing Then
            helpwin.Hide()
            helpwin = Nothing
        End If

        ' helpwin has already been dropped above, so this collection can also finalize the help
        ' window.
        System.GC.Collect()
        ' Cancel is a Short, so assigning True stores -1; writing it back to the Boolean
        ' eventArgs.Cancel gives True again.
        Dim Cancel As Short = eventArgs.Cancel
        On Error GoTo errhandler
        ' With Cancel set to True, the close is cancelled and the form is only hidden. If Hide
        ' raises, ErrHandler reports it and Cancel keeps its incoming value.
        Me.Hide()
        Cancel = True
        GoTo EventExitSub
errhandler:
        ErrHandler(Err.Number, Err.Description, "WatershedDelineation", "From_QueryUnload", Nothing)
EventExitSub:
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub optInlet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optInlet.CheckedChanged

        ' eventSender is Object, so Checked is read late-bound. Trace: checking optInlet clears
        ' optOutlet, whose handler then sees Checked False and does nothing; setting optInlet True
        ' again raises no event because the value does not change.
        If eventSender.Checked Then
            optOutlet.Checked = False
            optInlet.Checked = True
            optPntSource.Checked = False
        End If
    End Sub

    Private Sub optOutlet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optOutlet.CheckedChanged

        ' Mirrors optInlet_CheckedChanged: only the button that became checked acts, and it clears
        ' the other two.
        If eventSender.Checked Then
            optInlet.Checked = False
            optOutlet.Checked = True
            optPntSource.Checked = False
        End If
    End Sub

    Private Sub cmdRedefine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRedefine.Click

        On Error GoTo ERR_redefine
        ' Records which button started the tool, so the tool can tell a redefine from other uses
        ' of the same select tool.
        gxe_btnIDClicked = mxeBTN.mxeBTN_redefine

        frmMainSwatApexForm.WindowState = System.Windows.Forms.FormWindowState.Minimized
        ' The form's editor reference is dropped so the redefine starts without the earlier editor
        ' session.
        If m_pCEditor IsNot Nothing Then
            m_pCEditor = Nothing
        End If

        ' Select and Delineate stay disabled while the redefine tool is active, which keeps a
        ' second selection or delineation from starting on top of it.
        cmdSelect.Enabled = False
        cmdDelineateWatershed.Enabled = False
        ActivateTool("APEX.Select_Renamed")

        Exit Sub
ERR_redefine:
        MsgBox(Err.Description, , "Redefine")


    End Sub


    ''' <summary>
    ''' Hooks the opening of another map document: the layers and datasets this form holds
    ''' belong to the document it was opened with, so the form closes.
    ''' </summary>
    Private Sub SetupEvents()
        ' The delegate is kept in the field dOpenDocE, which keeps the handler referenced for as
        ' long as the form is alive.
        dOpenDocE = New ESRI.ArcGIS.ArcMapUI.IDocumentEvents_OpenDocumentEventHandler(AddressOf OnOpenDocument)
        AddHandler CType(m_pApp.Document, ESRI.ArcGIS.ArcMapUI.IDocumentEvents_Event).OpenDocument, dOpenDocE
    End Sub

    ''' <summary>
    ''' Calls Close, which goes through frmMain_Closing, so the form ends up hidden with its close
    ''' cancelled rather than disposed.
    ''' </summary>
    Private Sub OnOpenDocument()
        Me.Close()
    End Sub
End Class
