' Adds an ArcGIS command, registered under the ProgId APEX_Inputs.cmdWeatherEdit, that opens the
' weather database editor. Caption, Name and an always-True Enabled are the only properties with
' set values. Clicking runs ReadProject, then creates a new frmWeatherEdit, keeps it in the shared
' frmWeatherEditForm variable and shows it as a modal dialog.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' ComClass takes the class, interface and event GUIDs used for COM registration, and ProgId gives
''' the string by which the host finds this command.
''' </summary>
<ComClass("e988e863-b701-4888-826c-e536458812a3", "6c861750-9650-44f2-a92a-8bb49854e01b", "07def9e0-81a3-42d2-83be-4fe3a0671548"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdWeatherEdit")> Public Class cmdWeatherEdit
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Edit Weather Database"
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
            Name = "Edit Weather Database"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject comes first so the form is constructed only after it returns; ShowDialog
        ' then waits for the dialog to close.
        ReadProject()
        frmWeatherEditForm = New frmWeatherEdit
        frmWeatherEditForm.ShowDialog()
    End Sub
	
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    ''' <summary>
    ''' The empty getter returns Nothing, so no tooltip text is given.
    ''' </summary>
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
