' Stand-in for the host's object library (ArcObjects), namespace ADF.CATIDs: only what the add-in calls.
' It is not the host's library. The host stand-in finds add-in classes by ProgId in the assemblies beside it, so
' there is no component category to register a class in: registering and unregistering change nothing.
Namespace Global.ESRI.ArcGIS.ADF.CATIDs
    Public Class MxCommandBars
        Public Shared Sub Register(ByVal regKey As String)
        End Sub
        Public Shared Sub Unregister(ByVal regKey As String)
        End Sub
    End Class
    Public Class MxCommands
        Public Shared Sub Register(ByVal regKey As String)
        End Sub
        Public Shared Sub Unregister(ByVal regKey As String)
        End Sub
    End Class
    Public Class MxExtension
        Public Shared Sub Register(ByVal regKey As String)
        End Sub
        Public Shared Sub Unregister(ByVal regKey As String)
        End Sub
    End Class
End Namespace
