' Adds an ArcGIS command that opens the database selection dialog, set up for APEX inputs. The
' command is enabled only after model setup is recorded as done. Enablement re-reads the project
' every time the host asks. A click re-reads it again, creates a frmSelectDatabase and calls Init
' with "ApexInputs" before showing the dialog modally.
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.SystemUI

''' <summary>
''' The ProgId differs from the class name. The host resolves the command by the ProgId and the
''' GUIDs, so these must stay unchanged.
''' </summary>
<ComClass("e9880279-6a27-48b1-afc5-0ff624511385", "1dd50694-9ca7-49ad-ab29-2124d40718ef", "0eb96d9e-f0a5-450b-bf95-0fcd8cc24154"), ProgId("APEX_Inputs.cmdEditApexInputs")> _
Public Class cmdEditApexInpts
    Implements ICommand

    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Edit APEX Inputs"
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
            ' Every query runs ReadProject, which reads the registry and queries MasterProgress,
            ' so the state follows DoneModelSetup in the project database. With no current project
            ' or a missing database file, ReadProject resets the flag to False and the command is
            ' disabled.
            ReadProject()
            If bDoneModelSetup = True Then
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
            Return "Edit APEX Inputs"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ReadProject()
        mGlobals_Input.frmSelectDatabaseForm = New frmSelectDatabase
        ' Init is called before ShowDialog, which blocks until the form closes.
        frmSelectDatabaseForm.Init("ApexInputs")
        frmSelectDatabaseForm.ShowDialog()

    End Sub

    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Return Nothing
        End Get
    End Property


End Class
