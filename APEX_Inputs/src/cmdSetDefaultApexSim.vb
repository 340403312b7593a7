Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' Opens the dialog that makes a saved scenario the default simulation.
''' </summary>
<ComClass("0fb0d934-ece7-4012-8425-d91c84352229", "a490b8fc-7ba6-4d8d-9816-11f943d624ec", "604257a4-0e33-4751-a9c1-04f23e803ee1"), ProgId("APEX_Inputs.cmdSetDefaultApexSim")> _
Public Class cmdSetDefaultApexSim
    Implements ICommand

    ''' <summary>
    ''' Nothing becomes 0 for an Integer, so the command supplies no bitmap.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Set Default Simulation"
        End Get
    End Property

    ''' <summary>
    ''' Category is a null string, so the command names no category.
    ''' </summary>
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

    ''' <summary>
    ''' Always True, so the command can be clicked at any point, whether or not a scenario has been
    ''' saved.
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
            Return "Set Default Simulation"
        End Get
    End Property

    ''' <summary>
    ''' Reads the project, then builds and shows the form modally; the ordering means the form is
    ''' constructed only after ReadProject has finished.
    ''' </summary>
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ReadProject()
        ' A new form is made per click and stored in the global, replacing any earlier instance
        ' held there.
        mGlobals_Input.frmSetDefaultSimForm = New frmSetDefaultSim
        ' Modal: control stays here until the user closes the dialog, and the closed form is not
        ' disposed, so the global keeps it.
        frmSetDefaultSimForm.ShowDialog()

    End Sub


    ''' <summary>
    ''' The hook is discarded and the body is empty, so creation sets up nothing.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    ''' <summary>
    ''' Tooltip gives back a null string, not text.
    ''' </summary>
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
