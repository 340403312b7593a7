' Stand-in for the host's object library (ArcObjects), namespace DataSourcesGDB: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.DataSourcesGDB
    Public Class AccessWorkspaceFactory
    End Class
    Public Class AccessWorkspaceFactoryClass
    End Class
End Namespace
