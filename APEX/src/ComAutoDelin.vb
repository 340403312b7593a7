' Exposes a toolbar command in the APEX category that opens the watershed delineation main window.
' The host reads the descriptive properties to label the button and polls Enabled, which here
' always answers True. A click builds a fresh frmMain, keeps it in frmMainForm and shows it
' without blocking. OnCreate ignores the hook, so this class stores nothing from the host.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic

Imports ESRI.ArcGIS.SystemUI
Imports System.Runtime.InteropServices

<ComClass("55943CBE-AC2A-4C78-B219-3B61FBF4BE5C", "086581F4-27B7-459D-9E3A-61FEA5FEDB37", "1BAB7F03-D8DB-425C-BBDF-61181FFB5AFA"), ProgId("APEX.ComAutoDelin")> Partial Public Class ComAutoDelin
    Implements ESRI.ArcGIS.SystemUI.ICommand

    ''' <summary>
    ''' The getter is empty, so it returns 0, the Integer default. Checked, HelpContextID and
    ''' HelpFile below likewise return False, 0 and Nothing.
    ''' </summary>
    Public ReadOnly Property ICommand_Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get

        End Get
    End Property

    Public ReadOnly Property ICommand_Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            ' Assigning to the property name sets the Get's return value. The text comes from
            ' COMMAND_CAPTION, while Tooltip holds the same words as a separate literal, so
            ' changing one leaves the other as it was.
            ICommand_Caption = COMMAND_CAPTION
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
            ICommand_Message = "Create watershed"
        End Get
    End Property

    Public ReadOnly Property ICommand_Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
        Get
            ICommand_Name = "WatershedDelineation"
        End Get
    End Property

    '
    ' Called when user selects the tool on the toolbar or menu
    '
    Public Sub ICommand_OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' A new form is built on every click and replaces the reference in frmMainForm. Show is
        ' modeless, so ArcMap stays usable, and this code does not close a window left from an
        ' earlier click.
        frmMainForm = New frmMain()
        frmMainForm.Show()
    End Sub

    '
    ' Called when the tool is created on the toolbar or menu
    '
    Public Sub ICommand_OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property ICommand_Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            ICommand_Tooltip = "Watershed Delineation"
        End Get
    End Property



    Private Const COMMAND_CAPTION As String = "Watershed Delineation"

    ''' <summary>Always enabled, like the other commands of the toolbar.</summary>
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property
End Class
