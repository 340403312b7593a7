' Adds an always-enabled ArcGIS command that opens the crop database editor. A click reloads the
' project settings through ReadProject, then builds a fresh frmCropEdit and stores it in
' mGlobals_Input.frmCropEditForm. It then shows the form as a modal dialog, which blocks until the
' user closes it.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI

''' <summary>
''' The COM class, interface and event GUIDs and the ProgId identify this command to the ArcGIS
''' host, so existing registrations depend on them staying unchanged.
''' </summary>
<ComClass("21215818-62e5-4d76-8f65-4a76703b17bc", "d583f449-c122-46a7-9dbf-56087c60e76a", "971f0523-9dbc-41aa-a9e3-637611eecfd8"), ProgId("APEX_Inputs.cmdCropEdit")> _
Public Class cmdCropEdit
    Implements ICommand

    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Edit Crop Database"
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            ' Returning Nothing from a Boolean property yields False, so the command is never
            ' drawn as checked.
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
            Return "Edit Crop Database"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' The paths and flags are reloaded first, so the editor sees the project that is current
        ' when the click happens. With no current project, ReadProject only resets the done-flags.
        ReadProject()
        ' The module field is overwritten on every click and always holds the latest instance.
        mGlobals_Input.frmCropEditForm = New frmCropEdit
        frmCropEditForm.ShowDialog()
        
    End Sub


    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
