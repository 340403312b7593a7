' Provides the Define Subareas command, which opens frmApexDef as a modal dialog on each click. As
' with the land use and soil command, its Caption and Category both come from COMMAND_CAPTION, so
' it is filed under that name instead of APEX. Whether it can be used depends on the count in
' lNumberOfLUClasses, which the host rechecks through Enabled.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic

Imports ESRI.ArcGIS.SystemUI
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

<ComClass("5665d3ce-808a-4f67-8d20-1628c14850e5", "13bee9e9-0601-4238-9419-608dbd37ba06", "926a6639-e00f-47fd-b068-31d053892d50"), ProgId("APEX.comApexSA")> Partial Public Class comApexSA
	Implements ESRI.ArcGIS.SystemUI.ICommand

	''' <summary>
	''' Bitmap, Checked, HelpContextID and HelpFile have empty getters and return their type
	''' defaults.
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
			Message = "Define Subareas"
		End Get
	End Property

	Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
		Get
			Name = "Define Subareas"
		End Get
	End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' Each click makes a new frmApexDef and stores it in frmApexDefForm. ShowDialog keeps the
        ' host blocked until the dialog is closed.
        frmApexDefForm = New frmApexDef()
        frmApexDefForm.ShowDialog()
    End Sub

	Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
	End Sub

	Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
		Get
			Tooltip = "Define Subareas"
		End Get
	End Property


    Private Const COMMAND_CAPTION As String = "Define Subareas"

    ''' <summary>Enabled once land-use classes are defined (the overlay), as the subarea reports command is.</summary>
    Public ReadOnly Property ICommand_Enabled() As Boolean Implements ESRI.ArcGIS.SystemUI.ICommand.Enabled
        Get
            ' A count of zero or below gives False. For example, 0 classes disables the button and
            ' 3 enables it.
            Return lNumberOfLUClasses > 0
        End Get
    End Property
End Class
