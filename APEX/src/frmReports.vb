' Dialog that lists reports and opens the chosen one's text file from the project's Watershed\text
' folder in Notepad, with OK enabled only while an item is selected.
Option Explicit On 
Imports ESRI.ArcGIS.Framework
Public Class frmReports
    Inherits System.Windows.Forms.Form
    Private m_pApp As IApplication

    ''' <summary>
    ''' Keeps the host application reference; any error is shown in a message box instead of being
    ''' raised.
    ''' </summary>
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
        ' Only the "Topographic Report" selection appends a file name (TopoRep.txt) to this folder
        ' path.
        Dim fname As String = mGlobals.m_wsnProject & "\Watershed\text\"
        If Me.lstReports.SelectedItem = "Topographic Report" Then
            fname = fname & "TopoRep.txt"
        End If

        ' Chr(34) wraps the path in double quotes so Notepad receives it as one argument even when
        ' the project path contains spaces.
        Process.Start("notepad.exe", Chr(34) & fname & Chr(34))

    End Sub

    Private Sub lstReports_SelectedValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstReports.SelectedValueChanged
        ' Keeps OK unusable until an item is chosen.
        If lstReports.SelectedItems.Count < 1 Then
            cmdOK.Enabled = False
        Else
            cmdOK.Enabled = True
        End If
    End Sub
End Class
