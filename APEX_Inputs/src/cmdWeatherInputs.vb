Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' Opens the weather input dialog, which sets bDoneWeather for Write Default Inputs.
''' </summary>
<ComClass("ab677a28-2244-4e8e-a225-135e16076bb9", "a4ff7a5a-ee59-4731-9b68-8c73facfc79f", "9a08fd9b-b26c-4cac-951f-80a16d32b020"), ProgId("APEX_Inputs.cmdWeatherInputs")> _
Public Class cmdWeatherInputs
    Implements ICommand

    ''' <summary>
    ''' Returns 0 (Nothing as an Integer), so the button carries no bitmap.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Weather Inputs"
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

    ''' <summary>
    ''' Always True, so the command is offered regardless of project state.
    ''' </summary>
    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' HelpContextID is 0 and HelpFile below is a null string, so no help topic is attached to the
    ''' command.
    ''' </summary>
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
            Return "Weather Inputs"
        End Get
    End Property

    ''' <summary>
    ''' The project is read before the weather form is created, so its data is loaded ahead of the
    ''' form's constructor and load.
    ''' </summary>
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ReadProject()
        ' Each click creates a new form and overwrites the global, so a weather form from an
        ' earlier click is no longer referenced here.
        mGlobals_Input.frmWeatherForm = New frmWeather
        ' ShowDialog is modal, so OnClick returns only once the dialog is closed; the form is not
        ' disposed and stays in the global.
        frmWeatherForm.ShowDialog()

    End Sub


    ''' <summary>
    ''' Empty: the hook is not kept and nothing is prepared on creation.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            ' Returns a null string, so the command supplies no tooltip text.
            Return Nothing
        End Get
    End Property
End Class
