' Declares part of a Windows Forms editing form: the disposal override, the designer-created
' labels, buttons and text boxes, and the form-level OleDb, DataTable and lookup state. The
' constructor only builds the controls, so every connection, adapter, table, view and list field
' starts as Nothing. The five hashtables are the exception, since they are created with the
' instance.
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.DataSourcesGDB


Imports System
Imports System.Configuration.Install
Imports System.Data.OleDb
Imports System.Data.DataTableExtensions
Imports System.Windows.Forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOpscEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still releases its resources even if
        ' disposing the component container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The container may also be Nothing if the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Buttons and text boxes are declared WithEvents so that handlers with Handles clauses can
    ''' attach to their events.
    ''' </summary>
    Friend WithEvents cmdILQF As System.Windows.Forms.Button
    Friend WithEvents txtILQF As System.Windows.Forms.TextBox
    Friend WithEvents cmdISPF As System.Windows.Forms.Button
    Friend WithEvents txtISPF As System.Windows.Forms.TextBox
    Friend WithEvents cmdIAMF As System.Windows.Forms.Button
    Friend WithEvents txtIAMF As System.Windows.Forms.TextBox
    Friend WithEvents cmdIAUF As System.Windows.Forms.Button
    Friend WithEvents txtIAUF As System.Windows.Forms.TextBox
    Friend WithEvents cmdIAUL As System.Windows.Forms.Button
    Friend WithEvents txtIAUL As System.Windows.Forms.TextBox
    Friend WithEvents lblIAUF As System.Windows.Forms.Label
    Friend WithEvents lblIAUI As System.Windows.Forms.Label
    Friend WithEvents lblLUN As System.Windows.Forms.Label
    Friend WithEvents lblJX7 As System.Windows.Forms.Label
    Friend WithEvents lblJX6 As System.Windows.Forms.Label
    Friend WithEvents lblJX5 As System.Windows.Forms.Label
    Friend WithEvents lblJX4 As System.Windows.Forms.Label
    Friend WithEvents lblIAUL As System.Windows.Forms.Label
    Friend WithEvents lblILQF As System.Windows.Forms.Label
    Friend WithEvents lblISPF As System.Windows.Forms.Label
    Friend WithEvents lblIAMF As System.Windows.Forms.Label
    Friend WithEvents lblCrop As System.Windows.Forms.Label

    ''' <summary>
    ''' Two separate connections are kept, so each one can be opened and closed on its own.
    ''' </summary>
    Dim cnApexProj As OleDb.OleDbConnection
    Dim cnApexParam As OleDb.OleDbConnection
    Dim adpApexGDB As OleDb.OleDbDataAdapter
    Dim cmdApexGDB As OleDb.OleDbCommand
    Dim adpApexOpsc As OleDb.OleDbDataAdapter
    Dim cmdApexOpsc As OleDb.OleDbCommand
    ''' <summary>
    ''' An OleDbCommandBuilder generates insert, update and delete commands for its adapter from
    ''' that adapter's select command. Updates and deletes need the selected columns to include a
    ''' key.
    ''' </summary>
    Dim cbApexOpsc As OleDb.OleDbCommandBuilder

    Dim adpOpsccom As OleDb.OleDbDataAdapter
    Dim cmdOpsccom As OleDb.OleDbCommand
    Dim cbOpsccom As OleDb.OleDbCommandBuilder

    Dim tbOpsccom As DataTable
    Dim vueOpsccom As DataView
    Dim tbApexOpsc As DataTable
    Dim vueCurrOps As DataView
    Dim vueEditOp As DataView
    Dim drvCurrRow As DataRowView
    Dim tbOpscDef As DataTable

    Public frmLoaded As Boolean
    Public bolOpAdded As Boolean
    Public strCurrOp As String
    Public intNewOp As Integer
    Dim intNewestOpID As Integer

    Dim indOPS_ID As Integer
    Dim indNAME As Integer
    Dim indDESC As Integer

    ''' <summary>
    ''' These ArrayList fields are untyped, so their items come back as Object and must be cast when
    ''' read.
    ''' </summary>
    Dim strLunsArray As ArrayList
    Dim strFertArray As ArrayList
    Public strFertOpArray As ArrayList
    Public strTillArray As ArrayList
    Dim strIrrArray As ArrayList
    Dim strTractorArray As ArrayList

    Dim strCropArray As ArrayList
    Dim strPestArray As ArrayList

    Dim tbLuHydGrp As DataTable
    Dim tbFertCom As DataTable
    Dim tbTillCom As DataTable
    Dim tbCropCom As DataTable
    Dim tbPestCom As DataTable
    Dim tbOpCode As DataTable

    ''' <summary>
    ''' These hashtables are created when the instance is, so unlike the other collection fields
    ''' they are never Nothing.
    ''' </summary>
    Dim htMax As New Hashtable
    Dim htMin As New Hashtable
    Dim htDescription As New Hashtable
    Dim htDef As New Hashtable
    Dim htCrops As New Hashtable

    ''' <summary>
    ''' The constructor only builds the controls and loads no data.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
