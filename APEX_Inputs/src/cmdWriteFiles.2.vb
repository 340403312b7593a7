' Adds an ArcGIS command, registered as APEX_Inputs.cmdWriteFiles, that opens the dialog for
' writing the APEX input files. Enabled follows the shared bDoneModelSetup flag. On a click a new
' frmWriteApexFiles is created, kept in the shared frmWriteApexFilesForm variable and shown
' modally. The mnuWriteInputs menu lists this command last, at position 5.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework


''' <summary>
''' mnuWriteInputs refers to this command by this ProgId, so renaming it would break that menu
''' entry.
''' </summary>
<ComClass("836e0879-ac06-483c-ab36-ed3b9261ede4", "793d6726-2a44-4952-9e25-2ba9350acebb", "268705fa-69a5-47e8-a4fd-06cd08ac6395"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdWriteFiles")> Public Class cmdWriteFiles
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Write APEX Input Files"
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
            ' Returns True only when bDoneModelSetup is True, so this command stays disabled until
            ' other code sets that flag.
            If bDoneModelSetup = True Then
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
            Name = "Write APEX Input Files"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' The dialog opens directly, with no ReadProject call first, and ShowDialog blocks until
        ' the form closes.
        frmWriteApexFilesForm = New frmWriteApexFiles
        frmWriteApexFilesForm.ShowDialog()

    End Sub
	
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
