' Holds the state for a form that edits soil data, using one connection and typed dataset for the
' project database and another pair for the parameter database. Typed table adapters, binding
' sources, plain OleDb adapters, commands and tables serve the soil component and soil layer data.
' Only disposal logic is defined beyond field setup.
Imports System.Data.OleDb
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'connection objects to the apex project database
    Private cnApexProj As OleDbConnection
    ''' <summary>
    ''' Created empty with each form instance, so every form holds its own copy of the project data.
    ''' </summary>
    Private dsApexProjDb As New dsApexProjDb

    'connection objects to the apex parameter database
    Private cnApexParam As OleDbConnection
    Private dsApexDb As New dsApexDb

    'define table adapters
    Private daAPEXSOIL_Comp As dsApexProjDbTableAdapters.APEXSOIL_COMPTableAdapter
    Private daAPEXSOIL_Layer As dsApexProjDbTableAdapters.APEXSOIL_LAYERTableAdapter
    Private daSOIL_COMP_Def As dsApexDbTableAdapters.tblSOIL_COMP_DefTableAdapter
    Private daSOIL_LAYER_Def As dsApexDbTableAdapters.tblSOIL_LAYER_DefTableAdapter

    'Define binding sources
    Private bsAPEXSOIL_Comp As BindingSource
    Private bsAPEXSOIL_Layer As BindingSource

    Private frmLoaded As Boolean = False
    Const cntBindings As Integer = 11
#Region "New code 1/05/09"
    ''' <summary>
    ''' These four lookup tables start empty whenever the form is constructed.
    ''' </summary>
    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private adpSoils As OleDbDataAdapter
    Private cmdSoils As OleDbCommand
    Private tbSoils As DataTable

    Private adpSoilComp As OleDbDataAdapter
    Private cmdSoilComp As OleDbCommand
    Private tbSoilComp As DataTable

    Private adpSoilLayer As OleDbDataAdapter
    Private cmdSoilLayer As OleDbCommand
    Private tbSoilLayer As DataTable

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form release its resources even if disposing the
        ' components throws.
        Try
            ' Components are released only on an explicit dispose and only when the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
