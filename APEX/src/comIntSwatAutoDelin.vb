' Defines the always-enabled APEX command that opens the window for combining APEX with SWAT
' watersheds. Each click constructs a new frmMainSwatApex, stores it in frmMainSwatApexForm and
' shows it modelessly, so the host stays usable while it is open. Caption and Name hold the same
' text, the first through COMMAND_CAPTION and the second as a literal, so a rename must touch
' both.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic

Imports ESRI.ArcGIS.SystemUI
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

<ComClass("0ec76856-40c4-49b1-a76c-91315c4aca21", "0a70dc21-505a-4bf9-affa-859abf7953dd", "e73b5368-e8b4-4d74-a230-f3eab8a46476"), ProgId("APEX.comIntSwatAutoDelin")> Partial Public Class comIntSwatAutoDelin
	Implements ESRI.ArcGIS.SystemUI.ICommand

	''' <summary>
	''' Bitmap, Checked, HelpContextID and HelpFile have empty getters, so they return 0, False, 0
	''' and Nothing.
	''' </summary>
	Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
		Get
		End Get
	End Property

	Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
		Get
            Caption = COMMAND_CAPTION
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
			Message = "Intergate APEX with SWAT watersheds"
		End Get
	End Property

	Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
		Get
			Name = "Integrate with SWAT Model"
		End Get
	End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' Unlike the modal subarea and land use dialogs, Show returns at once. A second click
        ' creates another window, and this code does not close the first.
        frmMainSwatApexForm = New frmMainSwatApex()
        frmMainSwatApexForm.Show()
    End Sub

	Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
	End Sub

	Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
		Get
            Tooltip = "Integrate APEX model with SWAT watersheds"
		End Get
	End Property


    Private Const COMMAND_CAPTION As String = "Integrate with SWAT Model"

    ''' <summary>Always enabled, like the other commands of the toolbar.</summary>
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property
End Class
