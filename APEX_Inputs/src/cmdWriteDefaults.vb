' Defines a COM-registered ArcGIS command captioned "Write Default Inputs", which is enabled only
' while bDoneWeather is True. Enabled and OnClick both call ReadProject before they use project
' state. Enabled reads the flag after that call. OnClick creates a new frmWriteDefaults, stores it
' in frmWriteDefaultsForm and shows it modally. Unlike cmdWindEdit, Tooltip repeats the caption
' rather than returning Nothing.
Option Explicit On

Imports System.Drawing
Imports System.Data.OleDb
Imports System.DBNull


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

''' <summary>
''' These GUIDs and the ProgId are the identity under which mnuWriteInputs lists this command at
''' position 3, so they must stay unchanged for that entry to resolve.
''' </summary>
<Microsoft.VisualBasic.ComClass("0826b2bc-5a89-45e4-8ac1-fb5653be9b06", "c364ef49-e8d4-4637-896f-eb354e58afb2", "ffaf3538-ae3b-4f4e-b565-1112fea77c18")> _
<ProgId("APEX_Inputs.cmdWriteDefaults")> _
Public Class cmdWriteDefaults
    Implements ESRI.ArcGIS.SystemUI.ICommand

    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Write Default Inputs"
        End Get
    End Property
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ' ReadProject runs on every read of Enabled, so its cost is paid each time the
            ' framework checks the command's state, and bDoneWeather is tested only after it
            ' returns.
            ReadProject()
            ' The If/Else simply returns the flag's value: for example, while bDoneWeather is
            ' False the item is greyed out and OnClick cannot be reached from the menu.
            If bDoneWeather = True Then
                Return True
            Else
                Return False
            End If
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
            Return "Write Default Inputs"
        End Get
    End Property
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject is called again here rather than relying on the last Enabled check, so the
        ' form is built right after a fresh call.
        ReadProject()
        frmWriteDefaultsForm = New frmWriteDefaults
        frmWriteDefaultsForm.ShowDialog()
    End Sub

    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return "Write Default Inputs"
        End Get
    End Property
End Class
