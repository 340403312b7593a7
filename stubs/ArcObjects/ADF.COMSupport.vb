' Stand-in for the host's object library (ArcObjects), namespace ADF.COMSupport: only what the add-in calls.
' It is not the host's library: there is no COM library to release, so Shutdown does nothing.
Namespace Global.ESRI.ArcGIS.ADF.COMSupport
    Public Class AOUninitialize
        Public Shared Sub Shutdown()
        End Sub
    End Class
End Namespace
