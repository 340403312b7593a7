Option Strict Off
Option Explicit On

''' <summary>
''' Help window: the user manual (Help\APEXManual.pdf beside APEX.dll) in the PDF viewer control
''' ASPDF_WD, opened at the section a form asks for. noclose is True while the window is open,
''' so the forms reuse it instead of opening another.
''' </summary>
Public Class frmHelpMain

    Public noclose As Boolean

    Public Sub New()
        InitializeComponent()
        ASPDF_WD.LoadFile(strAppPath & "Help\APEXManual.pdf")
        noclose = True
    End Sub

    Private Sub frmHelpMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        noclose = False
    End Sub

End Class
