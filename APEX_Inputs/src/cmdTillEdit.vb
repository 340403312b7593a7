' Adds an ArcGIS command, exposed to COM as APEX_Inputs.cmdTillEdit, that opens the tillage
' database editor. Caption and Name return the same text, and Enabled always returns True. OnClick
' calls ReadProject before it creates a fresh frmTillEdit in the shared frmTillEditForm variable
' and shows it modally. Properties with empty getters fall back to the defaults of their types.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.SystemUI


<ComClass("f1121812-ca6f-4923-8839-1d06a16ff980", "2b4b625b-8ff2-4b55-a275-6a22bd243d96", "37f51b0c-1052-4a7b-847e-1549e94a63a2"), Runtime.InteropServices.ProgId("APEX_Inputs.cmdTillEdit")> Public Class cmdTillEdit
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
	
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "Edit Tillage Database"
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
	
    ''' <summary>
    ''' Returns 0, the Integer default, as nothing is assigned.
    ''' </summary>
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
            Name = "Edit Tillage Database"
        End Get
    End Property
	
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject is called ahead of form creation, so the editor is never built before it has
        ' run; the modal ShowDialog keeps control here until the form closes.
        ReadProject()
        frmTillEditForm = New frmTillEdit
        frmTillEditForm.ShowDialog()

    End Sub
	
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub
	
    ''' <summary>
    ''' No tooltip text is set, so the getter returns Nothing.
    ''' </summary>
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
