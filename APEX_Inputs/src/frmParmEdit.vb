' Holds the designer-side half of a Windows Forms parameter-editing form: a three-page tab control
' with numbered text boxes and a few named ones, save, edit and cancel buttons, a tooltip, and a
' binding source next to a typed dataset and its table adapter. The class also keeps private
' data-access state: two OleDb connections, a second typed dataset with its own table adapter, a
' load flag and four Hashtables. The constructor only builds the controls, and Dispose releases
' the component container before the base form.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tbParm As System.Windows.Forms.TabControl
    Friend WithEvents tp1 As System.Windows.Forms.TabPage
    Friend WithEvents tp2 As System.Windows.Forms.TabPage
    Friend WithEvents tp3 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' Typed dataset of class dsApexProjDb, a separate type from the private dsApexDb field
    ''' declared further down.
    ''' </summary>
    Friend WithEvents DsApexProjDb As APEX_Inputs.dsApexProjDb
    Friend WithEvents bsParm As System.Windows.Forms.BindingSource
    Friend WithEvents APEXPARMTableAdapter As APEX_Inputs.dsApexProjDbTableAdapters.APEXPARMTableAdapter
    Friend WithEvents txtP12 As System.Windows.Forms.TextBox
    Friend WithEvents txtP11 As System.Windows.Forms.TextBox
    Friend WithEvents txtP10 As System.Windows.Forms.TextBox
    Friend WithEvents txtP9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP15 As System.Windows.Forms.TextBox
    Friend WithEvents txtP14 As System.Windows.Forms.TextBox
    Friend WithEvents txtP13 As System.Windows.Forms.TextBox
    Friend WithEvents txtP31 As System.Windows.Forms.TextBox
    Friend WithEvents txtP40 As System.Windows.Forms.TextBox
    Friend WithEvents txtP39 As System.Windows.Forms.TextBox
    Friend WithEvents txtP38 As System.Windows.Forms.TextBox
    Friend WithEvents txtP37 As System.Windows.Forms.TextBox
    Friend WithEvents txtP36 As System.Windows.Forms.TextBox
    Friend WithEvents txtP35 As System.Windows.Forms.TextBox
    Friend WithEvents txtP34 As System.Windows.Forms.TextBox
    Friend WithEvents txtP33 As System.Windows.Forms.TextBox
    Friend WithEvents txtP32 As System.Windows.Forms.TextBox
    Friend WithEvents txtP30 As System.Windows.Forms.TextBox
    Friend WithEvents txtP29 As System.Windows.Forms.TextBox
    Friend WithEvents txtP28 As System.Windows.Forms.TextBox
    Friend WithEvents txtP27 As System.Windows.Forms.TextBox
    Friend WithEvents txtP26 As System.Windows.Forms.TextBox
    Friend WithEvents txtP25 As System.Windows.Forms.TextBox
    Friend WithEvents txtP24 As System.Windows.Forms.TextBox
    Friend WithEvents txtP54 As System.Windows.Forms.TextBox
    Friend WithEvents txtP53 As System.Windows.Forms.TextBox
    Friend WithEvents txtP52 As System.Windows.Forms.TextBox
    Friend WithEvents txtP51 As System.Windows.Forms.TextBox
    Friend WithEvents txtP50 As System.Windows.Forms.TextBox
    Friend WithEvents txtP49 As System.Windows.Forms.TextBox
    Friend WithEvents txtP48 As System.Windows.Forms.TextBox
    Friend WithEvents txtP47 As System.Windows.Forms.TextBox
    Friend WithEvents txtP46 As System.Windows.Forms.TextBox
    Friend WithEvents txtWAGE As System.Windows.Forms.TextBox
    Friend WithEvents txtFULP As System.Windows.Forms.TextBox
    Friend WithEvents txtCOL As System.Windows.Forms.TextBox
    Friend WithEvents txtCOIR As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtP79 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Two independent OleDb connection fields; nothing in this part of the class assigns, opens or
    ''' closes either.
    ''' </summary>
    Private cnApexProj As OleDbConnection
    Private cnApexParam As OleDbConnection
    ''' <summary>
    ''' Created with New for each form instance, unlike the table adapter on the next line, which
    ''' stays Nothing until something assigns it.
    ''' </summary>
    Private dsApexDb As New dsApexDb
    Private daParmDef As dsApexDbTableAdapters.tblAPEXPARM_DefTableAdapter
    ''' <summary>
    ''' Starts False for each new form instance and is never changed in this part of the class.
    ''' </summary>
    Private frmLoaded As Boolean = False
    ''' <summary>
    ''' Four untyped Hashtables, each created empty with the form; keys and values are Object, so
    ''' reads from them need casts.
    ''' </summary>
    Private htMax As New Hashtable, htMin As New Hashtable, htDescription As New Hashtable, htDef As New Hashtable

    ''' <summary>
    ''' The constructor runs only InitializeComponent, so every WithEvents control and the
    ''' components container exist once it returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's Dispose run even if disposing the component container
        ' throws.
        Try
            ' components may be Nothing, hence the check; disposing is False on the finalizer
            ' path, where managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
