' Adds an ArcGIS command, registered as APEX_Inputs.cmdWriteDefaults, that opens the dialog for
' writing default inputs. Its availability depends on the shared flag bDoneWeather, which it reads
' but never sets. OnClick creates a new frmWriteDefaults, stores it in the shared
' frmWriteDefaultsForm variable and shows it modally. The mnuWriteInputs menu lists this command
' by its ProgId.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework


''' <summary>
''' The ProgId string is the same ID that mnuWriteInputs places at menu position 3, so the two must
''' change together.
''' </summary>
<ComClass("0826b2bc-5a89-45e4-8ac1-fb5653be9b06", "c364ef49-e8d4-4637-896f-eb354e58afb2", "ffaf3538-ae3b-4f4e-b565-1112fea77c18"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdWriteDefaults")> Public Class cmdWriteDefaults
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Write Default Inputs"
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
            ' Enabled mirrors the shared bDoneWeather flag. When the flag is True the command is
            ' available; any other value, including its default False, disables it.
            If bDoneWeather = True Then
                Enabled = True
            Else
                Enabled = False
            End If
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
            Name = "Write Default Inputs"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject is not called here, and a new form instance replaces the previous one in
        ' frmWriteDefaultsForm.
        frmWriteDefaultsForm = New frmWriteDefaults
        frmWriteDefaultsForm.ShowDialog()

    End Sub
	
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            ' Tooltip is set only in this command and cmdWriteFiles leaves its getter empty.
            Tooltip = "Write Default Inputs"
        End Get
    End Property
End Class
