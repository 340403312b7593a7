' Exposes the always-enabled APEX command for deleting an existing project's files and folders
' through the frmProjectDelete dialog, which opens modally. OnCreate stores the host application,
' cast to IApplication, in m_pApp. OnClick later hands that reference to the new form's init, so
' OnCreate must have run first. Each click builds a fresh form.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports System.Runtime.InteropServices

<ComClass("22d6f873-e2a6-4120-8496-410bc1e045b7", "a377777e-d798-4192-b7de-2dcf4299e3a9", "d4c81465-fa11-4438-abb6-32d583033ea5"), ProgId("APEX.comProjectDelete")> Partial Public Class comProjectDelete
    Implements ESRI.ArcGIS.SystemUI.ICommand

    ''' <summary>
    ''' Bitmap, Checked, HelpContextID, HelpFile and Tooltip have empty getters and so return the
    ''' defaults of their types.
    ''' </summary>
    Public ReadOnly Property ICommand_Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            ICommand_Caption = "Delete APEX Project..."
        End Get
    End Property

    Public ReadOnly Property ICommand_Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            ICommand_Category = "APEX"
        End Get
    End Property

    Public ReadOnly Property ICommand_Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_HelpContextID() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.HelpContextID
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_HelpFile() As String Implements ESRI.ArcGIS.SystemUI.ICommand.HelpFile
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Message() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Message
        Get
            ICommand_Message = "Delete files and folders of an existing APEX project"
        End Get
    End Property

    Public ReadOnly Property ICommand_Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            ICommand_Name = "Project_Delete"
        End Get
    End Property

    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ' Assigning to the property name inside Get sets its return value. This always reports
            ' True and does not check whether any project exists.
            ICommand_Enabled = True
        End Get
    End Property

    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get

        End Get
    End Property

    Public Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        frmProjectDeleteForm = New frmProjectDelete
        ' The form receives the application before it is shown, and ShowDialog then blocks until
        ' the dialog closes.
        frmProjectDeleteForm.init(m_pApp)
        frmProjectDeleteForm.ShowDialog()
    End Sub

    Public Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        m_pApp = CType(hook, IApplication)
    End Sub

End Class
