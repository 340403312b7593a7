' Lists the subarea land use and soils reports found in the project's Watershed\text folder and
' opens the chosen one in Notepad. On load the list is rebuilt from which report files exist. If
' only HRULandUseSoilsReport.txt exists, it is renamed to SubareaLandUseSoilsReport.txt so it
' appears under the same caption. The OK handler maps the displayed caption back to a file name,
' so captions there must match those added on load.
Option Explicit On 
Imports ESRI.ArcGIS.Framework
Imports Scripting
Public Class frmSAReports
    Inherits System.Windows.Forms.Form
    Private m_pApp As IApplication

    Public Sub init(ByVal pApp As IApplication)
        On Error GoTo L0
        m_pApp = pApp
        Exit Sub
L0:
        MsgBox("App:" & Err.Description)
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ActiveForm.Close()
    End Sub
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Dim xProc As New Process
        ' Caption-to-file mapping; it must stay in step with the captions the Load handler adds.
        Dim fname As String
        If Me.lstReports.SelectedItem = "Land Use, Soils, Slope Distribution" Then
            fname = "LandUseSoilsReport.txt"
        ElseIf Me.lstReports.SelectedItem = "Final Subarea Distribution" Then
            fname = "SubareaLandUseSoilsReport.txt"
        End If
        ' Quoted so a project path with spaces reaches Notepad as one argument.
        Process.Start("notepad.exe", Chr(34) & mGlobals.m_wsnProject & "\Watershed\text\" & fname & Chr(34))

    End Sub

    Private Sub lstReports_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstReports.SelectedValueChanged
        ' OK is enabled only while a report is selected.
        If lstReports.SelectedItems.Count < 1 Then
            cmdOK.Enabled = False
        Else
            cmdOK.Enabled = True
        End If
    End Sub

    Private Sub frmReports_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim fso As FileSystemObject
        fso = New FileSystemObject
        ' Cleared first so each load shows only the reports present now.
        lstReports.Items.Clear()
        If fso.FileExists(mGlobals.m_wsnProject & "\Watershed\text\" & "LandUseSoilsReport.txt") Then
            lstReports.Items.Add("Land Use, Soils, Slope Distribution")
        End If
        If fso.FileExists(mGlobals.m_wsnProject & "\Watershed\text\" & "SubareaLandUseSoilsReport.txt") Then
            lstReports.Items.Add("Final Subarea Distribution")
        End If
        ' The second test is needed because this branch adds the same caption as the previous
        ' check; when the subarea file already exists, the HRU file is left alone and the caption
        ' is not added twice.
        If fso.FileExists(mGlobals.m_wsnProject & "\Watershed\text\" & "HRULandUseSoilsReport.txt") AndAlso Not fso.FileExists(mGlobals.m_wsnProject & "\Watershed\text\" & "SubareaLandUseSoilsReport.txt") Then
            My.Computer.FileSystem.RenameFile(mGlobals.m_wsnProject & "\Watershed\text\" & "HRULandUseSoilsReport.txt", "SubareaLandUseSoilsReport.txt")
            lstReports.Items.Add("Final Subarea Distribution")
        End If
    End Sub
End Class
