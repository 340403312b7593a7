' Provides the command that lets the user pick an ArcMap .mxd file, opens it in the host
' application and then tries to load the APEX project database stored beside it. OnCreate must run
' first, because it stores the hook as the IApplication in m_pApp. OnClick uses that reference to
' open the document and to read the active document back into m_pMxDoc. The database path is
' derived from the map path by swapping the extension, and a failed OpenProject only produces an
' information message.
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices

<ComClass("72919ff6-980a-4fcf-bb44-6bbc548acf0e", "1c00897f-df3a-49c3-a455-b99defee2339", "ace47434-d90b-4c04-9ff8-819a22297de8"), ProgId("APEX.comMxdOpen")> Partial Public Class cmdMxdOpen
	Implements ESRI.ArcGIS.SystemUI.ICommand
	
	Public ReadOnly Property Bitmap() As Integer Implements ESRI.ArcGIS.SystemUI.ICommand.Bitmap
		Get
		End Get
	End Property
	
	Public ReadOnly Property Caption() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Caption
		Get
			Caption = "Open APEX Map Document ..."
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
			Message = "Open an existing ArcAPEX Map Doc"
		End Get
	End Property
	
	Public ReadOnly Property Name() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Name
		Get
			Name = "MapDocument_Open"
		End Get
	End Property
	
	
	Public Sub OnCreate(ByVal hook As Object) Implements ESRI.ArcGIS.SystemUI.ICommand.OnCreate
		' CType throws if the hook is not an IApplication, and a Nothing hook leaves m_pApp as
		' Nothing.
		m_pApp = CType(hook, IApplication)
	End Sub
	
	Public ReadOnly Property Tooltip() As String Implements ESRI.ArcGIS.SystemUI.ICommand.Tooltip
		Get
		End Get
	End Property

    ''' <summary>
    ''' Opens a project map document (.mxd) in the application and makes its project current:
    ''' the project database of the same name beside it (see frmProjectSetUp).
    ''' </summary>
    Public Sub OnClick() Implements ESRI.ArcGIS.SystemUI.ICommand.OnClick
        Dim pDlg As New System.Windows.Forms.OpenFileDialog
        pDlg.Title = "Open APEX Map Document"
        pDlg.Filter = "ArcMap documents (*.mxd)|*.mxd"
        ' Cancelling or closing the dialog exits before anything is opened or changed.
        If pDlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' Forward slashes become backslashes, so D:/work/farm.mxd becomes D:\work\farm.mxd, and
        ' ChangeExtension below then yields D:\work\farm.mdb.
        Dim strMxd As String = pDlg.FileName.Replace("/", "\")
        m_pApp.OpenDocument(strMxd)
        m_pMxDoc = m_pApp.Document
        ' The map document is already open when this check runs, so a missing database leaves the
        ' new map in place and only shows the message.
        If Not OpenProject(System.IO.Path.ChangeExtension(strMxd, ".mdb")) Then
            MsgBox("No APEX project database was found for " & strMxd & ".", MsgBoxStyle.Information, "ArcAPEX")
        End If
    End Sub
End Class
