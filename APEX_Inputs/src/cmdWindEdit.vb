' Defines a COM-registered ArcGIS command whose caption and name are both "Edit Wind Database". It
' has no project check, so it is always enabled. A click calls ReadProject, then builds a new
' frmWindEdit, keeps it in frmWindEditForm and shows it as a modal dialog, so OnClick does not
' return until the dialog closes. The other ICommand members return fixed text or Nothing.
Option Explicit On

Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.esriSystem
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports System.Data.OleDb
Imports System.DBNull
Imports System.Drawing
Imports System.Windows.Forms


''' <summary>
''' The three GUIDs give the class, interface and event IDs that ComClass registers. The ProgId is
''' the string menus use to find a command, as mnuWriteInputs does for its items, so changing either
''' breaks anything already pointing at it.
''' </summary>
<Microsoft.VisualBasic.ComClass("c175ce32-27d5-4eee-bb0f-69bdff3d6df7", "dca11198-5f67-4513-98f6-2c1d222a093e", "72134fd3-9832-4d8f-b5ce-689b05ba6e32")> _
<ProgId("APEX_Inputs.cmdWindEdit")> _
Public Class cmdWindEdit
    Implements ESRI.ArcGIS.SystemUI.ICommand


    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            ' Nothing converts to 0 for an Integer, so no bitmap handle is supplied.
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Edit Wind Database"
        End Get
    End Property
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            ' Nothing converts to False for a Boolean, so the command never shows as checked.
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ' No project flag is read here, unlike cmdWriteDefaults, so this command can be
            ' clicked before any setup step.
            Return True
        End Get
    End Property
    Public ReadOnly Property HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Message() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Message
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Return "Edit Wind Database"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject is called on every click, before the form is constructed.
        ReadProject()
        ' A new instance on each click means the dialog carries no instance state from an earlier
        ' click.
        frmWindEditForm = New frmWindEdit
        frmWindEditForm.ShowDialog()
    End Sub

    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
