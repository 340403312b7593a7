Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI


''' <summary>
''' Opens the selection of the reference databases to edit (crop, fertilizer, pesticide, tillage,
''' operation schedules, monthly weather and wind, user soils).
''' </summary>
<ComClass("8d7c2857-c777-4ca0-ba4f-1546ee2f6ae5", "77fc2e7e-745d-44a5-83ae-8bf258e4cf08", "37960367-f7cf-471d-908d-8749dd8eba91"), ProgId("APEX_Inputs.cmdEditDatabases")> _
Public Class cmdEditDatabases
    Implements ICommand

    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Edit APEX Databases"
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
    ''' Always True, so the command is never greyed out, whatever state the project is in.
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
            Return "Edit APEX Databases"
        End Get
    End Property

    ''' <summary>
    ''' Each click reads the project, builds a new selection form, stores it in the shared global
    ''' and shows it modally, so OnClick returns only after the user closes the dialog.
    ''' </summary>
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' ReadProject runs before the form is constructed, so whatever it loads is already in
        ' place when the form's constructor and Init run.
        ReadProject()
        ' A fresh form on every click replaces any earlier instance the global held; a form closed
        ' after ShowDialog is not disposed, so the last one stays referenced here until the next
        ' click.
        mGlobals_Input.frmSelectDatabaseForm = New frmSelectDatabase
        ' Init has to come before ShowDialog so the form is set up in its "Databases" mode before
        ' it loads and is shown.
        frmSelectDatabaseForm.Init("Databases")
        frmSelectDatabaseForm.ShowDialog()

    End Sub


    ''' <summary>
    ''' The hook is ignored and nothing is stored, so the command keeps no reference to the host
    ''' application.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property
End Class
