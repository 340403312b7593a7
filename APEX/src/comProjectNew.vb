' Starts a new APEX project. It optionally saves the current map document, opens a new document
' from the host's first template, clears gxdic and then runs the frmProjectSetUp dialog. OnCreate
' here does not store the hook, so m_pApp must already hold the application when OnClick runs. The
' command is in the APEX category and is always enabled.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic

Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

<ComClass("9EB46390-BCBE-44FE-A995-CCAF1771324A", "BA17B12C-18FF-40A3-86DF-3A6C839E54EA", "5E165972-1A7B-4E3E-86A0-B936476F1098"), ProgId("APEX.comProjectNew")> Public Class comProjectNew
    Implements ESRI.ArcGIS.SystemUI.ICommand

    ''' <summary>
    ''' Bitmap, Checked, HelpContextID, HelpFile and Tooltip return 0, False, 0, Nothing and Nothing
    ''' from their empty getters.
    ''' </summary>
    Public ReadOnly Property ICommand_Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            ICommand_Caption = "New APEX Project ..."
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
            ICommand_Message = "Create a new APEX project"
        End Get
    End Property

    Public ReadOnly Property ICommand_Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            ICommand_Name = "Project_New"
        End Get
    End Property

    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ICommand_Enabled = True
        End Get
    End Property

    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get

        End Get
    End Property

    Public Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        Dim aTemplate As String
        ' The template path is read before the save prompt, from the first entry of the host's
        ' Templates list, and is used unchanged for the new document.
        aTemplate = m_pApp.Templates.Item(0)

        ' Only Yes saves. No goes straight on to replacing the document, with no save call from
        ' this code.
        If MsgBox("Save current document?", MsgBoxStyle.YesNo, "ArcAPEX") = MsgBoxResult.Yes Then
            m_pApp.SaveDocument(Nothing)
        End If

        ' The False argument skips the template picker, so aTemplate is used directly. gxdic is
        ' emptied only after the new document exists, so the setup form starts with gxdic empty.
        m_pApp.NewDocument(False, aTemplate)
        gxdic.RemoveAll()
        frmProjectNewForm = New frmProjectSetUp()
        ' ShowDialog blocks until the setup form is closed, so the command returns only after
        ' project setup ends.
        frmProjectNewForm.ShowDialog()
    End Sub

    Public Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate

    End Sub

End Class
