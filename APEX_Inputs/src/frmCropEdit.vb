Imports System.Windows.Forms
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Only declared here, so it stays Nothing until a connection is assigned.
    ''' </summary>
    Private cnApexParam As OleDb.OleDbConnection
    Dim dsApexDb As New dsApexDb
    ''' <summary>
    ''' The table adapters start as Nothing and must be created before any fill or update.
    ''' </summary>
    Dim daCrop As dsApexDbTableAdapters.tblCROPCOMTableAdapter
    Dim daCropDef As dsApexDbTableAdapters.tblCROP_DefTableAdapter
    Dim daCropDefault As dsApexDbTableAdapters.tblCROPCOM_DefaultTableAdapter
    ''' <summary>
    ''' Stays Nothing until a BindingSource is assigned, so any binding code has to run after that.
    ''' </summary>
    Dim bsCrop As BindingSource

    ''' <summary>
    ''' Field initializers such as the dsApexDb instance run after MyBase.New and before
    ''' InitializeComponent, so the data set already exists when the designer code runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form is disposed even if disposing the component list
        ' throws.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched, so the component list is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private frmLoaded As Boolean = False
    Private strCurrCrop As String

    Private intCurrRow As Integer

    Private Const cntBindings As Integer = 60

    'dimension a hashtable to hold the max values for the validated textboxes
    Private htMax As New Hashtable
    ''' <summary>
    ''' Like htMax, a lookup with a key that was never added returns Nothing rather than throwing,
    ''' so callers must handle a missing limit.
    ''' </summary>
    Private htMin As New Hashtable
    ''' <summary>
    ''' Keyed the same way as htMax and htMin, so a value's limits and description are looked up
    ''' with one key.
    ''' </summary>
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    ''' <summary>
    ''' The adapter, command, table and list below all start as Nothing and are only usable once
    ''' assigned.
    ''' </summary>
    Private adpApexGDB As OleDb.OleDbDataAdapter
    Private cmdApexGDB As OleDb.OleDbCommand
    Private tbOPSCCOM As System.Data.DataTable
    Private strOPSArray As System.Collections.ArrayList

End Class
