' Stand-in for the host's object library (ArcObjects): namespaces the add-in imports that hold nothing it calls.
Namespace Global.ESRI.ArcGIS.ADF
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.ADF.BaseClasses
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.CartoUI
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.Controls
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.ConversionTools
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.Geoprocessing
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.SpatialAnalystTools
    Friend Class NsPlaceholder__
    End Class
End Namespace
