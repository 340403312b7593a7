' Adds an always-enabled ArcGIS command that opens the control file editor. A click refreshes the
' project globals with ReadProject, then creates a new frmContEdit and keeps it in
' mGlobals_Input.frmContEditForm. It then shows the form modally, so OnClick returns only after
' the dialog closes.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI

''' <summary>
''' The fixed COM class, interface and event GUIDs plus the ProgId let the ArcGIS host create this
''' command, so they must stay stable.
''' </summary>
<ComClass("a079f880-d4aa-4fd3-a555-57759a3fcccd", "5d2d1db6-779f-4325-970d-2510e397228a", "9ca1e8c6-269c-44cf-8df6-abf863646c0a"), ProgId("APEX_Inputs.cmdContEdit")> _
Public Class cmdContEdit
    Implements ICommand

    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Edit Control File"
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            ' Nothing converts to False here, so the command never shows as checked.
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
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
            Return "Edit Control File"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject runs even when no project is open. In that case it only clears the
        ' done-flags and leaves the earlier paths in place.
        ReadProject()
        ' A new form is made on each click and replaces any previous instance held in the module
        ' field.
        mGlobals_Input.frmContEditForm = New frmContEdit
        frmContEditForm.ShowDialog()
        
    End Sub


    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
