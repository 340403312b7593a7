' Adds an always-enabled ArcGIS command that opens the herd file editor. A click first updates the
' shared project globals through ReadProject, then creates a new frmHerdEdit. It stores the form
' in mGlobals_Input.frmHerdEditForm and shows it modally, which holds OnClick until the user
' closes the dialog.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' The ArcGIS host creates this command through its COM GUIDs and ProgId, so these must stay fixed
''' for existing registrations to keep working.
''' </summary>
<ComClass("e801f58f-4a49-41ea-a088-dfe23e2a039a", "e8f7ef9d-a677-44c5-a793-8e6039146d87", "5f0cb7d8-13b8-4907-b670-ad4e605a4128"), ProgId("APEX_Inputs.cmdHerdEdit")> _
Public Class cmdHerdEdit
    Implements ICommand

    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Edit Herd File"
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            ' Nothing converts to False for a Boolean, so the command is never shown as checked.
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
            Return "Edit Herd File"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject is called before the form exists, so the form reads current paths. With no
        ' current project, only the done-flags are reset.
        ReadProject()
        ' Any earlier form in this field is replaced by the new instance.
        mGlobals_Input.frmHerdEditForm = New frmHerdEdit
        frmHerdEditForm.ShowDialog()

    End Sub


    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
