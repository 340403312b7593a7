' Exposes the always-enabled land use and soil definition command, which opens frmLULS as a modal
' dialog on each click. Caption and Category both read COMMAND_CAPTION. Unlike most commands here,
' it is therefore filed under its own category name rather than APEX. OnCreate ignores the hook.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic

Imports ESRI.ArcGIS.SystemUI
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

<ComClass("b6a24600-0759-40e4-b1c0-1961b61a41a8", "77220df0-2969-454c-96ec-1e258dd9541a", "53826ee4-10da-4320-8dc9-9f34684129a5"), ProgId("APEX.comApexLuSoils")> Partial Public Class comApexLuSoils
	Implements ESRI.ArcGIS.SystemUI.ICommand

	''' <summary>
	''' Bitmap, Checked, HelpContextID and HelpFile have empty getters, returning 0, False, 0 and
	''' Nothing.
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
			' Using the caption as the category sets where the host's customize dialog lists this
			' command, so renaming COMMAND_CAPTION also moves it to a different category.
			Category = COMMAND_CAPTION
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
			Message = "Define Land Use and Soil data"
		End Get
	End Property

	Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
		Get
			Name = "Land Use and Soil Definition"
		End Get
	End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' A fresh frmLULS replaces the reference in frmLuSoils on each click, and ShowDialog
        ' blocks until that form closes.
        frmLuSoils = New frmLULS()
        frmLuSoils.ShowDialog()
    End Sub

    Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
    End Sub

    Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
        Get
            Tooltip = "Define Land Use and Soil data"
        End Get
    End Property


    Private Const COMMAND_CAPTION As String = "Land Use and Soil Definition"

    ''' <summary>Always enabled, like the other commands of the toolbar.</summary>
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            Return True
        End Get
    End Property
End Class
