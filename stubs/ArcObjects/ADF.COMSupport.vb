' Stand-in for the host's object library (ArcObjects), namespace ADF.COMSupport: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.ADF.COMSupport
    Public Class AOUninitialize
        Public Shared Sub Shutdown()
        End Sub
    End Class
End Namespace
