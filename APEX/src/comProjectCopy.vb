' Supplies the always-enabled APEX command for copying an existing APEX project, which opens
' frmProjectCopy modally. The host must call OnCreate before OnClick. OnCreate casts the hook to
' IApplication and keeps it in m_pApp, and OnClick passes that reference to the form's init before
' showing it.
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports System.Runtime.InteropServices

<ComClass("3726d118-9ec3-48c5-89eb-f057e0d780c4", "36653d00-f81b-4219-8f23-17dee5287286", "2c9002c2-941e-4741-a917-ba879adfe07a"), ProgId("APEX.comProjectCopy")> Partial Public Class comProjectCopy
    Implements ESRI.ArcGIS.SystemUI.ICommand

    ''' <summary>
    ''' Bitmap, Checked, HelpContextID, HelpFile and Tooltip all have empty getters and return 0,
    ''' False, 0, Nothing and Nothing.
    ''' </summary>
    Public ReadOnly Property ICommand_Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            ICommand_Caption = "Copy APEX Project ..."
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
            ICommand_Message = "Copy/Save As an existing APEX Project"
        End Get
    End Property

    Public ReadOnly Property ICommand_Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            ICommand_Name = "Project_Copy"
        End Get
    End Property

    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get

        End Get
    End Property

    '
    ' Called when user selects the tool on the toolbar or menu
    '
    Public Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        frmProjectCopyForm = New frmProjectCopy
        ' init must come before ShowDialog, because ShowDialog does not return until the user
        ' closes the form. A call placed after it would reach a form that has already been closed.
        frmProjectCopyForm.init(m_pApp)
        frmProjectCopyForm.ShowDialog()
    End Sub

    '
    ' Called when the tool is created on the toolbar or menu
    '
    Public Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
        ' CType throws here if the hook is not an IApplication, and a Nothing hook passes through
        ' as Nothing.
        m_pApp = CType(hook, IApplication)
    End Sub

    ''' <summary>Always enabled, like the other commands of the toolbar.</summary>
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property
End Class
