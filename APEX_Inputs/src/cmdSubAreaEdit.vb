' Adds an ArcGIS command, registered as APEX_Inputs.cmdSubAreaEdit, that opens the subarea file
' editor. The host takes the displayed text from Caption and Name, and Enabled is fixed at True.
' On a click, ReadProject runs, then a new frmSubAreaEdit goes into the shared frmSubAreaEditForm
' variable and is shown modally. The getters with no body return Nothing, 0 or False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI


<ComClass("10204f7c-c83c-420f-b4bb-3c29beade471", "80727e92-bdc6-404c-920d-8bc4c8bc27ea", "093c0854-40d9-4873-9ee1-a07ec2d9497a"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdSubAreaEdit")> Public Class cmdSubAreaEdit
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Edit Subarea File"
        End Get
    End Property
	
    ''' <summary>
    ''' With no assignment the getter returns Nothing, so the command supplies no category of its
    ''' own.
    ''' </summary>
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
            Name = "Edit Subarea File"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' The order matters: ReadProject must complete before the form is built. ShowDialog blocks
        ' until the user closes the dialog, after which OnClick returns.
        ReadProject()
        frmSubAreaEditForm = New frmSubAreaEdit
        frmSubAreaEditForm.ShowDialog()

    End Sub
	
    ''' <summary>
    ''' Left empty; the hook object passed in is discarded.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
