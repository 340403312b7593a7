' Stand-in for the host's object library (ArcObjects), namespace GeoDatabaseUI: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.GeoDatabaseUI
    Public Class ExportOperation
    End Class
    Public Interface IExportOperation
        Sub ExportFeatureClass(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing)
    End Interface
End Namespace
