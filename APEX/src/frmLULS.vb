Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.Geometry


Partial Friend Class frmLULS
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Asks COM to unload in-process server DLLs that no longer have live objects. It only helps
	''' after the ArcObjects references held by this form have been released.
	''' </summary>
	Private Declare Function CoFreeUnusedLibraries Lib "ole32.dll" () As Long
	
	
	''' <summary>
	''' Public so code outside this form can read or set it. Nothing in this file assigns these
	''' flags, so all three start as False.
	''' </summary>
	Public bReclassLU As Boolean
	Public bReclassLS As Boolean
	Public bReclassSlope As Boolean
	Dim m_ParentHWND As Int32
    ''' <summary>
    ''' Per-form help state. It is kept in instance fields, so each open copy of this form has its
    ''' own values.
    ''' </summary>
    Private m_strHelpItem As String
    ''' <summary>
    ''' This field initializer runs right after MyBase.New and before InitializeComponent. The menu
    ''' item therefore already exists when the designer code runs.
    ''' </summary>
    Private m_HelpItem As New MenuItem
    Private m_HelpItemLoc As String
	
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Any setup that touches controls must come after InitializeComponent. Until that call
	''' returns, every WithEvents control field below is Nothing.
	''' </summary>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are disposed only on the explicit Dispose path. On the finalizer path
		' they may already be collected.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs on both paths and must stay last, so the base form releases its window handle after
		' the components are gone.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
	'UPGRADE_WARNING: Event cmdOverlay.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdOverlay As System.Windows.Forms.Button
	''' <summary>
	''' The three tab pages below hold the land use, soil and slope steps of the workflow.
	''' </summary>
	Friend WithEvents SSTabl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabLandUse As System.Windows.Forms.TabPage
	Friend WithEvents TabSoilData As System.Windows.Forms.TabPage
	'UPGRADE_WARNING: Event cmdOpen1.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public WithEvents cmdOpen1 As System.Windows.Forms.Button
	Friend WithEvents lblLUGrid As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Friend WithEvents cmbGFields As System.Windows.Forms.ComboBox
	'UPGRADE_WARNING: Event cmdOK5.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdOK5 As System.Windows.Forms.Button
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	'UPGRADE_WARNING: Event cmdLookUpLU.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdLookUpLU As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	'UPGRADE_WARNING: Event cmdReclassify.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdReclassify As System.Windows.Forms.Button
	Friend WithEvents lblSoilsGrid As System.Windows.Forms.Label
	'UPGRADE_WARNING: Event cmdOpen4.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public WithEvents cmdOpen4 As System.Windows.Forms.Button
	'UPGRADE_WARNING: Event cmdOK6.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdOK6 As System.Windows.Forms.Button
	Friend WithEvents cmbGFields2 As System.Windows.Forms.ComboBox
	'UPGRADE_WARNING: Event optName.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents optName As System.Windows.Forms.RadioButton
	'UPGRADE_WARNING: Event optStmuid.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents optStmuid As System.Windows.Forms.RadioButton
	'UPGRADE_WARNING: Event optStmuidName.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents optStmuidName As System.Windows.Forms.RadioButton
	'UPGRADE_WARNING: Event optStmuidSeqn.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents optStmuidSeqn As System.Windows.Forms.RadioButton
	'UPGRADE_WARNING: Event optS5id.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents optS5id As System.Windows.Forms.RadioButton
	Friend WithEvents Label2 As System.Windows.Forms.Label
	'UPGRADE_WARNING: Event cmdLookUpLS.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdLookUpLS As System.Windows.Forms.Button
	'UPGRADE_WARNING: Event cmdReclassify2.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdReclassify2 As System.Windows.Forms.Button
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Friend WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents c As System.Windows.Forms.GroupBox
	'UPGRADE_WARNING: Event FlexGridLU.DblClick may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents FlexGridLU As AxMSFlexGridLib.AxMSFlexGrid
	'UPGRADE_WARNING: Event FlexGridSoils.DblClick may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents FlexGridSoils As AxMSFlexGridLib.AxMSFlexGrid
	Public WithEvents frame5 As System.Windows.Forms.GroupBox
	Friend WithEvents TabSlope As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents lblSlpClass As System.Windows.Forms.Label
	'UPGRADE_WARNING: Event cboClasses.SelectedValueChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cboClasses As System.Windows.Forms.ComboBox
	''' <summary>
	''' Unlike the other two grids, this one has no DblClick warning.
	''' </summary>
	Friend WithEvents FlexGridSlope As AxMSFlexGridLib.AxMSFlexGrid
	Friend WithEvents grpSlopeClass As System.Windows.Forms.GroupBox
	'UPGRADE_WARNING: Event optSingle.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents optSingle As System.Windows.Forms.RadioButton
	'UPGRADE_WARNING: Event optMulti.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents optMulti As System.Windows.Forms.RadioButton
	'UPGRADE_WARNING: Event cmdAdd.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents cboClass As System.Windows.Forms.ComboBox
	'UPGRADE_WARNING: Event txtUpLimit.TextChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents txtUpLimit As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	'UPGRADE_WARNING: Event cmdReclassSlp.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Friend WithEvents cmdReclassSlp As System.Windows.Forms.Button
	''' <summary>
	''' Shared, so one reference is held for the whole process rather than per form. It stays
	''' Nothing until something assigns it.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmLULS
	''' <summary>
	''' Shared like the default instance it goes with. As a Boolean it starts as False.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
#End Region

End Class
