' Adds a command that saves the current ArcMap document. OnCreate keeps the application hook, and
' OnClick calls SaveDocument on it. The command therefore needs OnCreate to have run first. mnuPM
' lists it as the third item of the project setup menu.
Imports System
Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.SystemUI

<ComClass("5c3d6d5c-29b5-45ee-bb6d-dbe0bc32788d", "8b0c75ef-bfe6-4eae-9d70-8ba615a58518", "ca2a5179-1705-480b-85f1-d56330a364cf")> _
<ProgId("APEX.comSaveProj")> _
Public Class comSaveProj
    Implements ICommand


    ''' <summary>
    ''' Set in OnCreate and used by OnClick; it stays Nothing until ArcMap creates the command.
    ''' </summary>
    Private m_pApp As IApplication
    Public Sub New()

    End Sub
    Public ReadOnly Property Bitmap() As Integer Implements ICommand.Bitmap
        Get

        End Get
    End Property
    Public ReadOnly Property Caption() As String Implements ICommand.Caption
        Get
            Return "Save APEX Project ..."
        End Get
    End Property
    Public ReadOnly Property Category() As String Implements ICommand.Category
        Get
            Return "APEX"
        End Get
    End Property
    Public ReadOnly Property Checked() As Boolean Implements ICommand.Checked
        Get

        End Get
    End Property
    Public ReadOnly Property HelpContextID() As Integer Implements ICommand.HelpContextID
        Get

        End Get
    End Property
    Public ReadOnly Property HelpFile() As String Implements ICommand.HelpFile
        Get

        End Get
    End Property
    Public ReadOnly Property Message() As String Implements ICommand.Message
        Get
            ' ArcMap shows the Message text in the status bar when the pointer is over the
            ' command.
            Return "Save current ArcAPEX Map Doc"
        End Get
    End Property
    Public ReadOnly Property Name() As String Implements ICommand.Name
        Get
            Return "Save_Project"
        End Get
    End Property
    Public Sub OnClick() Implements ICommand.OnClick

        m_pApp.SaveDocument()

    End Sub
    Public Sub OnCreate(ByVal hook As Object) Implements ICommand.OnCreate
        ' The hook is the ArcMap application, assigned from Object through late binding.
        m_pApp = hook

    End Sub
    Public ReadOnly Property Tooltip() As String Implements ICommand.Tooltip
        Get

        End Get
    End Property

    ''' <summary>Always enabled, like the other commands of the toolbar.</summary>
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property
End Class
