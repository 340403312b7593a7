' Partial part of a Windows Forms dialog that declares its text boxes, two OleDb connections with
' their typed datasets and table adapters, a binding source, four hashtables and an OleDb adapter
' and command, and supplies the constructor and Dispose override.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

#Region " Variables "

    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtIDNT As System.Windows.Forms.TextBox
    Friend WithEvents txtIOX As System.Windows.Forms.TextBox
    Friend WithEvents txtIWTB As System.Windows.Forms.TextBox
    Friend WithEvents txtICP As System.Windows.Forms.TextBox
    Friend WithEvents txtIPRK As System.Windows.Forms.TextBox
    Friend WithEvents txtNTV As System.Windows.Forms.TextBox
    Friend WithEvents txtDTG As System.Windows.Forms.TextBox

    Private cnApexProj As OleDb.OleDbConnection
    Private dsApexProjDb As New dsApexProjDb
    Private cnApexParam As OleDb.OleDbConnection
    Private dsApexDb As New dsApexDb
    Private daCont As dsApexProjDbTableAdapters.APEXCONTTableAdapter
    Private daContDef As dsApexDbTableAdapters.tblAPEXCONT_DefTableAdapter

    Private bsCont As BindingSource

    Private frmLoaded As Boolean = False
    Private strCurrCont As String
    Private intCurrRow As Integer

    Private Const cntBindings As Integer = 30

    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private adpApexGDB As OleDb.OleDbDataAdapter
    Private cmdApexGDB As OleDb.OleDbCommand

#End Region

    ''' <summary>
    ''' Only the fields declared with New (the two datasets and the hashtables) exist after
    ''' construction; the connections, adapters, binding source and command remain Nothing here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' The container is released only on an explicit dispose, and only when it was ever
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
