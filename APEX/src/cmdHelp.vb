' Supplies the always-enabled ArcAPEX Help command in the APEX category, which opens or reuses the
' help window held in frmHelpFormCmd, a variable outside this class. The form's noclose flag
' decides whether a click reuses the existing window or replaces it with a new one. Either way the
' window is raised and shown, and its ASPDF_WD viewer is handed an empty named destination.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.SystemUI

<ComClass("F6226136-F57D-44C2-9D57-884BBB59F204", "C84F6233-7C6B-4A79-835B-C489EA4B4BC6", "83667D99-764E-45CA-97D2-0C9CEE83FEB7"), System.Runtime.InteropServices.ProgId("APEX.cmdHelp")> Public Class cmdHelp
    Implements ESRI.ArcGIS.SystemUI.ICommand

    ''' <summary>
    ''' Bitmap, Checked, HelpContextID, HelpFile, Message and Tooltip have empty getters and so
    ''' return 0, False or Nothing, the defaults of their types.
    ''' </summary>
    Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
        Get
        End Get
    End Property

    Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
        Get
            Caption = "ArcAPEX Help ..."
        End Get
    End Property

    Public ReadOnly Property Category() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Category
        Get
            Category = "APEX"
        End Get
    End Property

    Public ReadOnly Property Checked() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Checked
        Get
        End Get
    End Property

    Public ReadOnly Property Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Enabled = True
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
            Name = "ArcAPEX Help"
        End Get
    End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick

        ' There are three cases. With no form yet, one is created. A form whose noclose is True is
        ' kept and reused. Any other form is replaced by a fresh frmHelpMain, and this code does
        ' not close the old one.
        If frmHelpFormCmd Is Nothing Then
            frmHelpFormCmd = New frmHelpMain
        ElseIf frmHelpFormCmd.noclose Then

        Else
            frmHelpFormCmd = New frmHelpMain
        End If

        frmHelpFormCmd.BringToFront()
        frmHelpFormCmd.Show()

        ' This runs on every click, for new and reused forms alike, after Show has been called.
        frmHelpFormCmd.ASPDF_WD.setNamedDest("")

    End Sub

    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
        End Get
    End Property
End Class
