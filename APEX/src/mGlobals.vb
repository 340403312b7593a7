Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.GeoDatabaseUI
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data.OleDb
Imports ESRI.ArcGIS.CatalogUI
Imports System.Math
Imports System.Object
Imports ESRI.ArcGIS.DataManagementTools

	
''' <summary>
''' Shared state for the whole add-in. Reference fields stay Nothing until assigned, so any routine
''' reading them depends on the order in which they are set.
''' </summary>
Module mGlobals
	
	'Document object array
	Public m_pApp As IApplication
	Public m_pMxDoc As IMxDocument
	Public m_pMap As IMap
	Public m_pActView As IActiveView
	
	''' <summary>
	''' i, j and k are module-wide counters. A routine that loops with them without its own local
	''' declaration shares their value with every other such routine. Snap declares its own local i,
	''' which hides this one.
	''' </summary>
	Public j As Integer
	Public i As Integer
	Public k As Integer
	Public strAppPath As String
	
	''' <summary>
	''' The members carry explicit values, so renumbering them changes any stored or compared
	''' number.
	''' </summary>
	Public Enum mshDATACONVERT
        eRASTER_TO_POINT_mshDATACONVERT = 70
        eRASTER_TO_LINE_mshDATACONVERT = 71
        eRASTER_TO_POLY_mshDATACONVERT = 72
	End Enum
	Public m_strModel As String = "APEX" 'defined defaultly as APEX. otherwise, it is SWAT
    ''' <summary>
    ''' These flags start with the values shown. Code that reads them before any form sets them gets
    ''' these defaults.
    ''' </summary>
    Public bolWshdFormOpen As Boolean = False
    Public m_bolLFP As Boolean = False
    Public bolSwatAutoSelected As Boolean = True
    Public bolApexAutoSelected As Boolean = True

    Public m_sProjectKey As String
	
    Public m_wsnProject As String
	
	Public m_wsnOutGDB As String
	Public m_wsnRasGDB As String
	Public m_wsnApexGDB As String
	Public m_wsnWshdGrid As String = "Watershed" 'From SWAT Version 2009. this name is different than APex.
	Public m_wsnClipDemGrid As String = "ClipDem" 'From SWAT Version 2009. this name is different than APex.

    Public helpwin As frmHelpMain
    Public frmCloseProgressForm As frmCloseProgress
	Public frmMainForm As frmMain
	Public frmMainSwatApexForm As frmMainSwatApex
	Public frmSelSubbasinsForm As frmSelSubbasins
	Public frmApexDefForm As frmApexDef
	Public frmProjectCopyForm As frmProjectCopy
	Public frmProjectDeleteForm As frmProjectDelete
	
	'///Raster Processing Global Variables
	Public pSwatProjectGDB As IFeatureWorkspace 'Use this for final product GDB
	Public pSwatRasterGDB As IRasterWorkspaceEx 'Use this for scratch RASTER GDB
	
	''' <summary>
	''' Starts at 0 until assigned, so dividing by it before a DEM is read fails.
	''' </summary>
	Public m_dblSwatCellsize As Double
	
	Public strSWATAppPath As String
	
	'Rasters generated when SWAT files (SUB.SHP, .RTE) are processed
	Public m_wsnGrid As String
	Public m_wsnText As String
	Public m_wsnTextInOut As String
    Public m_dblZUnit As Double
	'Hast table to convert STMUID to GRIDCODE and GRIDCODE to MUID
    Public htGridStmuid As System.Collections.Hashtable
	'Hast table to convert STMUID to GRIDCODE and GRIDCODE to MUID
    Public htGridMuid As System.Collections.Hashtable

	Public frmLuSoils As frmLULS
	Public frmSelMissingLuForm As frmSelMissingLu
	Public frmSAReportForm As frmSAReports
	
	Public frmChoose0aForm As frmChoose0_a
	Public frmChoose0a1Form As frmChoose0_a_1
	Public frmChoose1Form As frmChoose1
	Public frmChoose1aForm As frmChoose1_a
	Public frmChoose3Form As frmChoose3

    Public gxdicHru As Scripting.IDictionary 'Hru dictionary
	Public pMemRelFact As IMemoryRelationshipClassFactory
	Public pRelClass As IRelationshipClass
	Public pDispRC As IDisplayRelationshipClass

    Public cnSwatInput As OleDbConnection
	Public subBDict As Scripting.Dictionary
	Public MinMaxPercLU As Double

	Public sMergedShpName As String
	Public sTableLUJoinName As String
	Public sTableLSJoinName As String

	Public sLandSoilLyrName As String
	Public sSelected As String
	Public lNumberOfLUClasses As Integer

	Public bFinishedOverlay As Boolean 'replaces gmain2
	Public sLandUseLyrName As String 'public landuse layer name
	Public sTablesLocation As String
	Public sWshdShpName As String 'only the basename of the shapefile
	Public g_LUPath As String
	Public bWsdDel As Boolean ' water shed delineation flag
	Public bLuEnable As Boolean 'user changing LU. 03/26/2003
	Public sLandSlopeLyrName As String
	Public sMissingLandUse As String

	Public sPointType As String 'selected coordinate point type
	Public pPolygonFeatClass As IFeatureClass
	Public pMergeFClass As IFeatureClass
	Public pConversionLayer As IRasterLayer
	Public bTransFeatGrid As Boolean
	Public dArea As Double 'missing area
	Public dOverlapArea As Double
	Public bHRUflag As Boolean
	Public sSoilOption As String
	Public blnHrusEnd As Boolean
	Public pCSelection As String
	Public pCSelection2 As String
	Public pJoinCVAT As ITable 'join table to perform union onlanduse/soil and landuse/landosil/slope
	Public pJoinCVAT2 As ITable 'join table to perform union onlanduse/soil and landuse/landosil/slope

	Public sLandName As String
	Public bPGDBdisk As Boolean 'check for database or disk input data
	''' <summary>
	''' Both names are declared as IArray by this single statement.
	''' </summary>
	Public inputArray, AttTablesArray As IArray 'filter for raster conversion dialog
	Public bResample As Boolean

	Public bFlag2 As Boolean
	Public pGeneralRaster As IRaster
	Public sCaseType As String
	Public StrFileName As String
    Public arrayFields As IArray
	'resample variables
	Public sMergesLocation As String
	Public sMergedGridsName As String
	Public pRasAnEnv As IRasterAnalysisEnvironment
	Public dDEMCellSize As Double
    Public dblXYFactor As Double 'factor used to convert DEM Cell Size to equivalent distance in feet or meters
    ''' <summary>
    ''' Worked number from the comment above: a 30 ft cell gives an area factor of 900.
    ''' </summary>
    Public dblAreaFactor As Double 'dDemCellSize squared (feet):overland flow & channel flow(Rate)
    ''' <summary>
    ''' Holds two data source names, one per module, so the keys used to store and read them must
    ''' match.
    ''' </summary>
    Public gm_pDicDSN As System.Collections.IDictionary 'store data source names :one for watershed delineation module and one for results analysis module

	Public pStTable As IStandaloneTable
	Public pSWTable As ITable
	Public sSortField As String
	Public lDescrip As Integer
	Public lCode As Integer
	Public iCellRow As Integer
	Public iCellCol As Integer
	Public iCellRow2 As Integer
	Public iCellCol2 As Integer
	Public Counter As Integer
	''' <summary>
	''' False means an HRU area has not been dropped. It stays False until some routine sets it.
	''' </summary>
	Public bFullHru As Boolean = False 'This flag is to determine whether an HRU is zero and not written out because Land area x Percent HRU

End Module
