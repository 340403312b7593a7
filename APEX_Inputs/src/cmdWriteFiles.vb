Option Explicit On

Imports System.IO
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
''' The ProgId must match the ID at position 5 of the input files menu, and changing the GUIDs or
''' ProgId needs a new COM registration.
''' </summary>
<Microsoft.VisualBasic.ComClass("836e0879-ac06-483c-ab36-ed3b9261ede4", "793d6726-2a44-4952-9e25-2ba9350acebb", "268705fa-69a5-47e8-a4fd-06cd08ac6395")> _
<ProgId("APEX_Inputs.cmdWriteFiles")> _
Public Class cmdWriteFiles
    Implements ESRI.ArcGIS.SystemUI.ICommand


    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            ' Nothing converts to 0, so no icon is shown.
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        'This is the text used for the menu item or toolbar button.
        Get
            Return "Write APEX Input Files"
        End Get
    End Property
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        'If the Command is currently turned on, this property is set to True. This property is
        'ignored unless the return value of the Enabled property procedure is true and the Item
        'is on a menu. This property can be used if the Command can be turned on or off.
        Get
            ' Nothing converts to False, so Checked has no effect here.
            Return Nothing
        End Get
    End Property
    ''' <summary>
    ''' This is gated only on bDoneModelSetup, not on bDoneWeather, so it can be enabled while Write
    ''' Default Inputs is still greyed out.
    ''' </summary>
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        'If the value of this property is set to False, the Item is disabled, its icon is grayed
        'out, and its action does not work. If set to True, the Item is enabled, its icon appears
        'in color and can be selected.
        Get
            ReadProject()
            'Execute only if the application has been set up.
            If bDoneModelSetup = True Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    Public ReadOnly Property HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        'Returns the Item's Help File context ID, which can be used to display a help topic.
        Get
            ' A context ID of 0 with no help file means no help topic is linked.
            Return Nothing
        End Get
    End Property
    Public ReadOnly Property HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        'Returns a pathname to the Item's Help File.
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
        'Returns the Item Name.
        Get
            Return "Write APEX Input Files"
        End Get
    End Property
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ReadProject()

        'This form writes the input files for APEX using the data from ADB. 
        frmWriteApexFilesForm = New frmWriteApexFiles
        ' The dialog is modal, so the application waits until the files form closes.
        frmWriteApexFilesForm.ShowDialog()

    End Sub

    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
