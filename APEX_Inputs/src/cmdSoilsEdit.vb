' Adds an ArcGIS command, exposed to COM as APEX_Inputs.cmdSoilsEdit, that opens the soils data
' editor. Only Caption, Enabled and Name return set values; the remaining getters are empty and
' return defaults. OnClick first runs ReadProject, then creates a new frmSoilsEdit each time,
' stores it in the shared frmSoilsEditForm variable and shows it as a modal dialog.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI

<ComClass("ef588738-fa34-458e-9396-3908443fbac6", "ba6f62a5-01b1-4456-8caf-13b38a332c21", "2f0bb30e-e178-41ae-ae0a-e62f06f6ee43"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdSoilsEdit")> Public Class cmdSoilsEdit
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Edit Soils Data"
        End Get
    End Property
	
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
        End Get
    End Property
	
    ''' <summary>
    ''' The empty getter yields False, the Boolean default, so the host always sees the command as
    ''' unchecked.
    ''' </summary>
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
            Name = "Edit Soils Data"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject is called first so the new form is created only after it finishes, and a new
        ' form instance replaces any earlier one in frmSoilsEditForm on every click.
        ReadProject()
        frmSoilsEditForm = New frmSoilsEdit
        frmSoilsEditForm.ShowDialog()

    End Sub
	
    ''' <summary>
    ''' The hook to the host application is not stored, since no member of this class uses it.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
