' Declares the state of a Windows Forms partial class: its buttons and text box, shared
' default-instance fields, and fields holding ArcGIS raster layers, geodatasets, spatial
' references, workspaces, feature layers and Spatial Analyst operators. The constructor builds the
' controls through InitializeComponent, and Dispose releases the component container before
' passing control to the base form. The remaining fields carry no logic, so any method that reads
' them relies on an earlier step having assigned them; object references start as Nothing.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing
Imports System.Collections
Imports System.ComponentModel.Design
Imports Microsoft.Win32
Imports System.Diagnostics.FileVersionInfo
Imports System.Configuration.Install
Imports Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessing
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.GeoAnalyst


Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Container for designer-created components; it can still be Nothing when Dispose runs, which
	''' is why Dispose checks it before use.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' WithEvents lets handlers bind to these controls through Handles clauses; Public makes them
	''' reachable from outside the form.
	''' </summary>
	Public WithEvents cmdCalSubbainParam As System.Windows.Forms.Button
	Public WithEvents cmdResvAdd As System.Windows.Forms.Button
	Public WithEvents cmdDelineateWatershed As System.Windows.Forms.Button
	Public WithEvents cmdUndo As System.Windows.Forms.Button
	Public WithEvents cmdSelect As System.Windows.Forms.Button
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents cmdRemove As System.Windows.Forms.Button
	Public WithEvents cmdRedefine As System.Windows.Forms.Button
	Public WithEvents cmdOpenTable As System.Windows.Forms.Button
	Public WithEvents txtAddByTable As System.Windows.Forms.TextBox
	''' <summary>
	''' Shared, so these two values exist once for the class rather than once per form instance.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmMain
	Private Shared m_InitializingDefInstance As Boolean
#Region "Windows Form Designer generated code "
	Public Sub New()
		' Field initializers such as the MenuItem below run right after this base call and before
		' InitializeComponent.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False on the finalizer path, where other managed objects must not be
		' touched, so the container is released only on an explicit Dispose.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs in both cases so the base form always frees its own resources.
		MyBase.Dispose(Disposing)
	End Sub
#End Region

#Region "Global Variables"
    'Dim variables used for dem setup
    Dim dOpenDocE As ESRI.ArcGIS.ArcMapUI.IDocumentEvents_OpenDocumentEventHandler
    ''' <summary>
    ''' Integer fields start at zero until some code sets them.
    ''' </summary>
    Dim cntSourceDem As Integer
    Dim cntMask As Integer
    ''' <summary>
    ''' Starts as Nothing, so it must be created before any key is added or read.
    ''' </summary>
    Public bRasterInGDB As Hashtable
    Private bRasterInGrid As Hashtable


    'Dim variables from modified Editor Codes
    Private m_pCEditor As SWEditor
    Private m_pEditor As ESRI.ArcGIS.Editor.IEditor


    'Dim init layer and dataset
    Private m_sdemrl As ESRI.ArcGIS.Carto.IRasterLayer
    Private m_maskrl As ESRI.ArcGIS.Carto.IRasterLayer
    Private m_dsrl As ESRI.ArcGIS.Carto.IRasterLayer
    Private m_tdemrl As ESRI.ArcGIS.Carto.IRasterLayer
    Private m_burndemrl As ESRI.ArcGIS.Carto.IRasterLayer
    Private m_farl As ESRI.ArcGIS.Carto.IRasterLayer

    Private m_sdemgds As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_burnDemgds As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_tdemgds As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pFGgds As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pFAgds As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pFDgds As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pSLgds As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pOutletTrue As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pWSDGDS As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pOutletOnlyGDS As ESRI.ArcGIS.Geodatabase.IGeoDataset
    Private m_pClipDEMGDS As ESRI.ArcGIS.Geodatabase.IGeoDataset

    Private m_pSR As ESRI.ArcGIS.Geometry.ISpatialReference
    Private m_pPCS As ESRI.ArcGIS.Geometry.IProjectedCoordinateSystem
    Private m_pGCS As ESRI.ArcGIS.Geometry.IGeographicCoordinateSystem
    ''' <summary>
    ''' Starts at 0 until assigned, so cell-based sizes and areas derived from it are meaningful
    ''' only after it is set.
    ''' </summary>
    Public m_dblCellsize As Double
    Public m_dblXYUnit As Double
    Private m_dblZUnit As Double
    Private m_dblCellArea As Double
    Private m_lRowCount As Integer
    Private m_lColCount As Integer
    Private m_lngThreshold As Integer


    'Dim workspaces
    Private m_pHydroFDS As ESRI.ArcGIS.Geodatabase.IFeatureDataset
    Private m_pFGDBWS As ESRI.ArcGIS.Geodatabase.IFeatureWorkspace
    Private m_pRGDBWS As ESRI.ArcGIS.Geodatabase.IRasterWorkspaceEx

    ''' <summary>
    ''' Public, so code outside the form can also read or replace these workspaces.
    ''' </summary>
    Public m_pGridWS As ESRI.ArcGIS.Geodatabase.IWorkspace
    Public m_pShapeWS As ESRI.ArcGIS.Geodatabase.IWorkspace

    Public m_pWS As SWWorkspace
    Public m_pTempWS As ESRI.ArcGIS.Geodatabase.IWorkspace


    'Dim layers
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

    'Dim objects
    Private m_pHydroOp As IHydrologyOp
    Private m_pConvOp As IConversionOp
    Private m_pExtrOp As IExtractionOp
    Private m_pRAEnv As IRasterAnalysisEnvironment
    Private m_pEnv As IEnvelope

    'Dim variables
    Private bolSubParms As Boolean
    Private m_bInlandExist As Boolean
    Private m_sStartBrowseLoc As String
    ''' <summary>
    ''' Explicit False matches the Boolean default; both flags begin cleared for each new form.
    ''' </summary>
    Private bolResAdded As Boolean = False
    Private bolResDeleted As Boolean = False

#End Region

    ''' <summary>
    ''' Set to an empty string rather than Nothing, so string operations on it work before any help
    ''' topic is chosen.
    ''' </summary>
    Private m_strHelpItem As String = ""

    ''' <summary>
    ''' A new MenuItem is created for each form instance as its fields initialize.
    ''' </summary>
    Private m_HelpItem As MenuItem = New MenuItem()
    Private m_HelpItemLoc As String = ""

End Class
