' Adds a "Watershed Reports" command to ArcMap's APEX category. ArcMap reads Caption, Category and
' Name to place the command in its interface. The command is listed in the mnuWD menu by its
' ProgId. OnClick builds a new frmReports form and shows it modally. OnCreate ignores the hook, so
' the command keeps no reference to the application.
Imports System
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Geodatabase
<ProgId("APEX.ComWdReports")> <ClassInterface(ClassInterfaceType.None)> _
<ComClass("DBB2AC65-E4B9-4B32-A138-3D4F7C26590F", "777B9007-5182-4140-9439-7A2687DB64C9", "DB86F3CC-666D-41AD-88E0-D5CCEA8B56A6")> _
<Guid("DBB2AC65-E4B9-4B32-A138-3D4F7C26590F")> _
Public Class ComWdReports
    Implements ESRI.ArcGIS.SystemUI.ICommand

    Public Sub New()

    End Sub
    ''' <summary>
    ''' A Get block with no Return gives the type's default value, so Bitmap returns 0. Checked
    ''' likewise returns False, and the string properties below return Nothing.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property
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
    Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            ' Menus find this command by its ProgId ("APEX.comWdReports" in mnuWD), not by this
            ' Name.
            Return "Reports"
        End Get
    End Property
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick

        ' Each click builds a new form and assigns it to frmReportForm, which is declared outside
        ' this class, so any earlier instance held there is replaced.
        frmReportForm = New frmReports
        ' ShowDialog blocks until the user closes the form, so OnClick returns only after the
        ' reports dialog is dismissed.
        frmReportForm.ShowDialog()

    End Sub
    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        Exit Sub


    End Sub
    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get

        End Get
    End Property
End Class
