' Adds an ArcGIS command, registered for COM under the ProgId APEX_Inputs.cmdSiteEdit, that opens
' the site file editing dialog. The host reads Caption, Name and Enabled to show the command. A
' click runs ReadProject and then builds a fresh frmSiteEdit, held in the shared frmSiteEditForm
' variable and shown modally. The other ICommand properties have empty getters, so each returns
' its type's default.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI
<ComClass("0c0f023e-a0aa-4f66-a724-cede62d06b64", "b54de472-4e17-444d-bd74-716164787b76", "117f8b88-7b91-4fa8-8bc5-a0725251103c"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdSiteEdit")> Public Class cmdSiteEdit
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    ''' <summary>
    ''' An empty getter returns 0, the Integer default, so no bitmap handle is supplied.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Edit Site File"
        End Get
    End Property
	
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
        End Get
    End Property
	
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
				
        End Get
    End Property
	
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ' Always True, so the command is offered without checking any project state.
            Enabled = True
        End Get
    End Property
	
    Public ReadOnly Property HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        Get
        End Get
    End Property
	
    Public ReadOnly Property HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        Get
        End Get
    End Property
	
    Public ReadOnly Property Message() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Message
        Get
        End Get
    End Property
	
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Name = "Edit Site File"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject runs before the form is constructed, so whatever it prepares exists when the
        ' form loads; ShowDialog then holds OnClick here until the dialog closes.
        ReadProject()
        frmSiteEditForm = New frmSiteEdit
        frmSiteEditForm.ShowDialog()
    End Sub
	
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
