' Stand-in for the host's object library (ArcObjects), namespace DataSourcesFile: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.DataSourcesFile
    Public Class ShapefileWorkspaceFactory
    End Class
    Public Class ShapefileWorkspaceFactoryClass
    End Class
End Namespace
