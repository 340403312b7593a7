' Stand-in for the host's object library (ArcObjects): namespaces the add-in imports that hold nothing it calls.
' It is not the host's library: a plain replacement written from the add-in's calls.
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
    ''' <summary>Copies a feature class (full path) into a workspace (out_path) under a new name; run by the Geoprocessor (DataTools.vb).</summary>
    Public Class FeatureClassToFeatureClass
        Public Property in_features() As Object
        Public Property out_path() As Object
        Public Property out_name() As Object
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.Geoprocessing
    Friend Class NsPlaceholder__
    End Class
End Namespace
Namespace Global.ESRI.ArcGIS.SpatialAnalystTools
    ''' <summary>Stream raster to polylines (one per stretch of equal stream values, in flow order); run by the Geoprocessor (DataTools.vb).</summary>
    Public Class StreamToFeature
        Public Property in_stream_raster() As Object
        Public Property in_flow_direction_raster() As Object
        Public Property out_polyline_features() As Object
        Public Property simplify() As Object
    End Class
End Namespace
