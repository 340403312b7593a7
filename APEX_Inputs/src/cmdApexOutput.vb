' Adds a command to the ArcGIS user interface that opens the APEX model output dialog. The command
' is enabled only when bApexRun is True. A click first refreshes the project globals through
' ReadProject, then creates a new frmApexOutput, stores it in mGlobals_Input and shows it modally.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' The three GUIDs are the COM class, interface and event IDs, and the ProgId is the registered
''' name. The ArcGIS host creates the command by these, so changing them breaks existing
''' registrations.
''' </summary>
<ComClass("17044b70-bf4f-43f8-91c9-0e95db9e64e7", "c9d2ea3e-a8db-4d80-a30c-57c49e20d9e0", "d8a1dd3f-d356-49bc-aad0-3b8da24c2963"), ProgId("APEX_Inputs.cmdApexOutput")> _
Public Class cmdApexOutput
    Implements ICommand

    ''' <summary>
    ''' Nothing converts to 0 for an Integer, so no bitmap handle is supplied.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Save APEX Model Output"
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ' bApexRun starts False and ReadProject does not change it, so the command stays
            ' greyed out until the flag is set to True.
            If bApexRun = True Then
                Return True
            Else
                Return False
            End If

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
            Return "Save APEX Model Output"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' Project paths are refreshed before the form is built, so the form works with the project
        ' that is current at the moment of the click.
        ReadProject()
        mGlobals_Input.frmApexOutputForm = New frmApexOutput
        frmApexOutputForm.ShowDialog()

    End Sub


    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
