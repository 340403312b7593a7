' Adds an always-enabled ArcGIS command that opens the fertilizer database editor. A click calls
' ReadProject to refresh the shared project paths, then creates a new frmFertEdit. It keeps that
' form in mGlobals_Input.frmFertEditForm and shows it modally, so control returns to the host only
' when the dialog closes.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' These GUIDs and the ProgId are how COM and the ArcGIS host locate this command, so they must not
''' change once the command is registered.
''' </summary>
<ComClass("b8f4b2fd-8dd0-4d15-ab03-2c69cbd7ed78", "9b03c267-3f43-43d7-b545-485526130bb6", "d77b7a0d-e8bc-4027-a225-e7de84225555"), ProgId("APEX_Inputs.cmdFertEdit")> _
Public Class cmdFertEdit
    Implements ICommand

    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Edit Fertilizer Database"
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            ' Nothing becomes False for a Boolean, so the command never appears checked.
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
            Return "Edit Fertilizer Database"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' Refreshing here means the editor sees the current project. If no project is open, only
        ' the done-flags are cleared and the older paths remain.
        ReadProject()
        ' Each click replaces the stored form with a new instance.
        mGlobals_Input.frmFertEditForm = New frmFertEdit
        frmFertEditForm.ShowDialog()

    End Sub


    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
