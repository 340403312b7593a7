' Stand-in for the host's object library (ArcObjects), namespace ADF.CATIDs: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.ADF.CATIDs
    Public Class MxCommandBars
        Public Shared Sub Register(Optional a0 As Object = Nothing)
        End Sub
        Public Shared Sub Unregister(Optional a0 As Object = Nothing)
        End Sub
    End Class
    Public Class MxCommands
        Public Shared Sub Register(Optional a0 As Object = Nothing)
        End Sub
        Public Shared Sub Unregister(Optional a0 As Object = Nothing)
        End Sub
    End Class
    Public Class MxExtension
        Public Shared Sub Register(Optional a0 As Object = Nothing)
        End Sub
        Public Shared Sub Unregister(Optional a0 As Object = Nothing)
        End Sub
    End Class
End Namespace
