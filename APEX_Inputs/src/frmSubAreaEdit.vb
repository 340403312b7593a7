' Holds the state of a Windows form partial class: two OLE DB connections with typed datasets,
' table adapters, a binding source, hashtables, lookup data tables and array lists. The
' constructor only builds the designer controls, and Dispose frees the designer's component
' container before the base form.
Imports System.Data.OleDb

Imports APEX_Inputs.dsApexProjDbTableAdapters
Imports APEX_Inputs.dsApexDbTableAdapters

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private cnApexProj As OleDbConnection
    ''' <summary>
    ''' The typed datasets exist from construction, while the connections, adapters and binding
    ''' source start as Nothing.
    ''' </summary>
    Private dsApexProjDb As New dsApexProjDb
    Private cnApexParam As OleDbConnection
    Private dsApexDb As New dsApexDb

    Private daSite As APEXSITETableAdapter
    Private daSubArea As SUBAREATableAdapter
    Private daSubAreaDef As tblSUBAREA_DefTableAdapter

    Private bsSubArea As BindingSource

    Private frmLoaded As Boolean = False
    Private frmExtendUpdate As Boolean = False
    Private intCurrSubArea As Integer

    Private Const cntBindings As Integer = 11

    Private bolUserDly As Boolean

    ''' <summary>
    ''' These hashtables start empty, so a lookup of any key returns Nothing until entries are
    ''' added.
    ''' </summary>
    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable
    Private adpApexGDB As OleDbDataAdapter
    Private cmdApexGDB As OleDbCommand
    Private tbStations As DataTable
    Private tbLuHydGrp As DataTable
    Private tbOpsccom As DataTable
    Private tbHerd As DataTable
    Private pHerdRows() As DataRow
    Private tbFertCom As DataTable
    Private tbSoilComp As DataTable

    'Interface arrays
    Private strIOPSArray As ArrayList
    Private strIOWArray As ArrayList
    Private strIIArray As ArrayList
    Private strWeatherArray As ArrayList
    Private strLunsArray As ArrayList
    Private strFertArray As ArrayList
    'End Interface Arrays

    Public strSubFile As String
    Private pCurrRow As DataRow

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' On finalization disposing is False, so managed components are left alone; components
            ' is Nothing when the designer owns none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
