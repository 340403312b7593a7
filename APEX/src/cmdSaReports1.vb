' Defines the Subarea Analysis Reports command in the APEX category, which opens the frmSAReports
' dialog modally. It stays disabled until lNumberOfLUClasses, a count kept outside this class, is
' above zero. The reports can therefore be reached only while that count is positive.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic

Imports ESRI.ArcGIS.SystemUI

<ComClass("39d44306-11f2-46e9-ac9d-accfc5233509", "b3f46618-dba9-418a-9a42-acb65e64e7d1", "8e6d46cb-9de6-4673-8406-08e049146205"), System.Runtime.InteropServices.ProgId("APEX.cmdSaReports1")> Public Class cmdSaReports1
	Implements ESRI.ArcGIS.SystemUI.ICommand

	''' <summary>
	''' Empty getters here and in Checked, HelpContextID, HelpFile, Message and Tooltip return their
	''' type defaults: 0, False or Nothing.
	''' </summary>
	Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
		Get
		End Get
	End Property

	Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
		Get
			Caption = "Subarea Analysis Reports"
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
            ' The host polls this value, so the button turns on as soon as the count rises above
            ' zero. A count of zero or below keeps it off.
            If lNumberOfLUClasses > 0 Then
                Enabled = True
            Else
                Enabled = False
            End If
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
			Name = "Subarea Analysis Reports"
		End Get
	End Property

    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        ' A new dialog is created on every click. ShowDialog blocks until the user closes it, so
        ' this command can have only one open at a time.
        frmSAReportForm = New frmSAReports()
        frmSAReportForm.ShowDialog()
    End Sub

	Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
	End Sub

	Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
		Get
		End Get
	End Property

End Class
