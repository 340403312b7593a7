' About dialog for the add-in. init hands it the ArcGIS application object, and three click
' handlers open fixed web addresses through Process.Start.
Imports ESRI.ArcGIS.Framework


Public Class frmAbout
    Dim m_pApp As IApplication
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()


    End Sub

    ''' <summary>
    ''' Stores the caller's application reference. Call it after New and before any code that relies
    ''' on m_pApp being set.
    ''' </summary>
    Public Sub init(ByRef pApp As IApplication)
        m_pApp = pApp
    End Sub

    Private Sub btnSSLWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sSSLweb As String
        sSSLweb = "http://www.lab.example/"
        ' Process.Start with a web address uses shell execution, so the page opens in the user's
        ' default browser.
        System.Diagnostics.Process.Start(sSSLweb)
    End Sub


    Private Sub btnSEIWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sSEIweb As String
        sSEIweb = "http://www.consulting.example"
        System.Diagnostics.Process.Start(sSEIweb)
    End Sub

    Private Sub lblArcSWAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sArcSWATweb As String
        sArcSWATweb = "http://www.research.example/swat/arcswat.html"
        System.Diagnostics.Process.Start(sArcSWATweb)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
