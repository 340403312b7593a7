' Declares the state of a Windows Forms window that drives an ArcGIS raster and feature workflow.
' It holds the designer's group boxes, buttons, labels, text boxes and radio buttons, then fields
' for map layers, geodatasets, coordinate systems, workspaces and Spatial Analyst operators. The
' controls are declared WithEvents, so methods with Handles clauses can bind to their events. The
' remaining fields live on the form instance, so their values persist between method calls and
' every method of the class can read them. Dispose releases the component container and then
' passes control to the base form.
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing
Imports System.Windows
Imports System
Imports System.Windows.Forms
Imports System.Collections
Imports VB = Microsoft.VisualBasic

Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.ConversionTools
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.esriSystem

Partial Class frmMainSwatApex
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents is what lets a Handles clause name this group box and the controls below it;
    ''' without it, event binding has to use AddHandler.
    ''' </summary>
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents cmdCalSubbainParam As System.Windows.Forms.Button
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Frame13 As System.Windows.Forms.GroupBox
    Public WithEvents cmdResvAdd As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents grpRes As System.Windows.Forms.GroupBox
    Public WithEvents frmCalculateParam As System.Windows.Forms.GroupBox
    Public WithEvents cmdDelineateWatershed As System.Windows.Forms.Button
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Frame15 As System.Windows.Forms.GroupBox
    Public WithEvents cmdUndo As System.Windows.Forms.Button
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents cmdSelect As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents frmMainWatershed As System.Windows.Forms.GroupBox
    Public WithEvents cmdAdd As System.Windows.Forms.Button
    Public WithEvents cmdRemove As System.Windows.Forms.Button
    Public WithEvents cmdRedefine As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents cmdOpenTable As System.Windows.Forms.Button
    Public WithEvents txtAddByTable As System.Windows.Forms.TextBox
    Public WithEvents frmOutletDefinition As System.Windows.Forms.GroupBox
    Public WithEvents _optStreamDef_1 As System.Windows.Forms.RadioButton
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents grpPreDef As System.Windows.Forms.GroupBox
    Public WithEvents _optStreamDef_0 As System.Windows.Forms.RadioButton
    Public WithEvents txtThresholdArea As System.Windows.Forms.TextBox
    Public WithEvents lblThresholdCellNum As System.Windows.Forms.Label
    ''' <summary>
    ''' Shared, so a single value serves every instance of the form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmMainSwatApex
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' The debugger steps over Dispose rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are disposed only on an explicit Dispose call (Disposing True), and not when
        ' the finalizer runs.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed in both cases, after the components.
        MyBase.Dispose(Disposing)
    End Sub
#End Region

    ''' <summary>
    ''' Typed as ArcMap's open-document event delegate, so this field can hold a handler for that
    ''' document event.
    ''' </summary>
    Private dOpenDocE As ESRI.ArcGIS.ArcMapUI.IDocumentEvents_OpenDocumentEventHandler
    Private cntSourceDem, cntMask As Integer
    Public bRasterInGDB As Collections.Hashtable
    Private bRasterInGrid As Collections.Hashtable
    Private m_pCEditor As SWEditor
    Private m_pEditor As IEditor

    Public pSwatWatershedsFl As IFeatureLayer
    Private m_sdemrl, m_maskrl, m_dsrl, m_tdemrl, m_burndemrl, m_farl, m_fdrl As IRasterLayer
    ''' <summary>
    ''' These are read through the IGeoDataset interface, so callers get each dataset's extent and
    ''' spatial reference without knowing whether it is a raster or a feature class.
    ''' </summary>
    Private m_sdemgds, m_burnDemgds, m_tdemgds, m_pFGgds, m_pFAgds, m_pFDgds, m_pSLgds, m_pOutletTrue, m_pWSDGDS, m_pOutletOnlyGDS, m_pClipDEMGDS As IGeoDataset
    Private m_pSR As ISpatialReference
    Private m_pPCS As IProjectedCoordinateSystem
    Private m_pGCS As IGeographicCoordinateSystem
    ''' <summary>
    ''' Each of these starts at 0 until a method assigns it.
    ''' </summary>
    Private m_dblCellsize, m_dblXYUnit, m_dblZUnit, m_dblCellArea As Double
    Private m_lRowCount, m_lColCount As Integer
    ''' <summary>
    ''' As an Integer, the threshold must fall within the 32-bit signed range.
    ''' </summary>
    Private m_lngThreshold As Integer
    Private m_pHydroFDS As IFeatureDataset
    Private m_pFGDBWS As IFeatureWorkspace
    Private m_pRGDBWS As IRasterWorkspaceEx
    Public m_pGridWS As IWorkspace
    Public m_pShapeWS As IWorkspace
    Public m_pWS As SWWorkspace
    Public m_pTempWS As IWorkspace
    Private m_pWSDFL As IFeatureLayer
    Private m_pHJFL As IFeatureLayer
    Private m_pHEFL As IFeatureLayer
    Private m_pBSNFL As IFeatureLayer
    Private m_pILFL As IFeatureLayer
    Private m_pMPFL As IFeatureLayer
    Private m_pMPSWATFL As IFeatureLayer
    Private m_pDSFL As IFeatureLayer
    Private m_pMaskFL As IFeatureLayer
    Private m_pUDWSDFL As IFeatureLayer
    ''' <summary>
    ''' Spatial Analyst operator interfaces for hydrology, conversion and extraction are held at
    ''' form level, so each one can be created once and reused.
    ''' </summary>
    Private m_pHydroOp As IHydrologyOp
    Private m_pConvOp As IConversionOp
    Private m_pExtrOp As IExtractionOp
    ''' <summary>
    ''' A raster analysis environment sets values such as the cell size and extent that Spatial
    ''' Analyst operations use.
    ''' </summary>
    Private m_pRAEnv As IRasterAnalysisEnvironment
    Private m_pEnv As IEnvelope
    Private bolSubParms As Boolean
    Private m_bInlandExist As Boolean
    Private m_sStartBrowseLoc As String
    Private m_strHelpItem As String = ""
    ''' <summary>
    ''' The menu item is created by the field initializer, so it exists before the body of New runs.
    ''' </summary>
    Private m_HelpItem As New MenuItem
    Private m_HelpItemLoc As String = ""
    ''' <summary>
    ''' Starts False on each new form.
    ''' </summary>
    Private bFormLoaded As Boolean

    ''' <summary>
    ''' The call to InitializeComponent is where the controls are built, so no control field can be
    ''' used before it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
