' Adds a command in the APEX category that opens the watershed reports form as a modal dialog. A
' click builds a new frmReports, stores it in the shared frmReportForm and shows it. Apart from
' that shared reference the command keeps no state, and its Enabled property always returns True.
Imports ESRI.ArcGIS.ADF.BaseClasses
Imports ESRI.ArcGIS.ADF.CATIDs
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports System.Runtime.InteropServices

<ProgId("APEX.ComWdReports"), ComClass("DBB2AC65-E4B9-4B32-A138-3D4F7C26590F", "777B9007-5182-4140-9439-7A2687DB64C9", "DB86F3CC-666D-41AD-88E0-D5CCEA8B56A6")> _
Public Class ComWdReports
    Implements ESRI.ArcGIS.SystemUI.ICommand

#Region "Methods"
    ''' <summary>
    ''' Each click replaces frmReportForm with a fresh frmReports, so the reference points at the
    ''' latest dialog. ShowDialog blocks until the user closes it, so a second copy cannot be opened
    ''' from this command meanwhile.
    ''' </summary>
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        frmReportForm = New frmReports
        frmReportForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' The hook is not stored because OnClick uses no application object.
    ''' </summary>
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub

#End Region

#Region "Properties"
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
    ''' <summary>
    ''' Caption and Category set the text and the group under which ArcMap lists this command in its
    ''' Customize dialog.
    ''' </summary>
    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Return "Watershed Reports"
        End Get
    End Property
    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Return "APEX"
        End Get
    End Property
    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get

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
    ''' <summary>
    ''' mnuWD places this command on its menu by ProgId, not by this Name.
    ''' </summary>
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            Return "Reports"
        End Get
    End Property

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get

        End Get
    End Property
#End Region



    ''' <summary>Always enabled, like the other commands of the toolbar.</summary>
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property
End Class
