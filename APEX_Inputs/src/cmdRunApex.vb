Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' Opens the run dialog, which sets bApexRun for Save APEX Model Output.
''' </summary>
<ComClass("22c7ca4f-2978-44a3-8f99-c5c90b69ad9b", "531ae4d1-ab27-45d1-b0f6-7feffb55f12e", "ec2c5942-c6dc-4214-9744-f5b7d8f8ff17"), ProgId("APEX_Inputs.cmdRunApex")> _
Public Class cmdRunApex
    Implements ICommand

    ''' <summary>
    ''' Returns 0, since Nothing becomes 0 for an Integer, so no bitmap is shown on the button.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Run APEX Model"
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Nothing as a Boolean is False, so the command is never displayed in a checked state.
    ''' </summary>
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Fixed at True, so running is offered at any time; this property makes no check on the
    ''' project.
    ''' </summary>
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
            Return "Run APEX Model"
        End Get
    End Property

    ''' <summary>
    ''' The project is read before the run form exists, then the form is created, stored globally
    ''' and shown modally, so this call returns only when the dialog closes.
    ''' </summary>
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ReadProject()
        ' Every click builds a new form and replaces the global reference, so any previously
        ' opened run form is no longer reachable through it.
        mGlobals_Input.frmRunApexForm = New frmRunApex
        ' ShowDialog does not dispose the form on close, so the global still points at it after
        ' the dialog ends.
        frmRunApexForm.ShowDialog()

    End Sub


    ''' <summary>
    ''' Left empty: the hook is not stored and no setup is done when the command is created.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    ''' <summary>
    ''' Tooltip returns a null string rather than text.
    ''' </summary>
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
