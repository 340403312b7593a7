' Provides the always-enabled About ArcAPEX command in the APEX category. It builds a new
' frmAbout, hands it the application reference in m_pApp and shows it modally. This class never
' assigns m_pApp, because its OnCreate ignores the hook, so init gets whatever that variable holds
' when the click happens.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.SystemUI

<ComClass("9DDDB29E-24BF-4F16-9B3E-60B0A5BEB72F", "58F8F23D-CBC5-4787-BB5D-2501C2B4493E", "3143E891-FB8A-4659-9A9B-CCC637C59C9D"), System.Runtime.InteropServices.ProgId("APEX.comAbout")> Public Class comAbout
	Implements ESRI.ArcGIS.SystemUI.ICommand

	''' <summary>
	''' Bitmap, Checked, HelpContextID, HelpFile, Message and Tooltip all have empty getters and
	''' return 0, False or Nothing.
	''' </summary>
	Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
		Get
		End Get
	End Property

	Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
		Get
			Caption = "About ArcAPEX ..."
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
			Name = "About ArcAPEX"
		End Get
	End Property

	Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
		frmAboutForm = New frmAbout
		' init runs before ShowDialog, so the form has the application reference before it is
		' displayed.
		frmAboutForm.init(m_pApp)
		frmAboutForm.ShowDialog()
	End Sub

	Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
	End Sub

	Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
		Get
		End Get
	End Property
End Class
