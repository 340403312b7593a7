' Stand-in for the host's object library (ArcObjects), namespace SpatialAnalyst: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.SpatialAnalyst
    Public Interface IConditionalOp
        Function Con(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface IExtractionOp
        Function Attribute(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRaster
        Function Raster(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface IHydrologyOp
    End Interface
    Public Interface ILogicalOp
        Function IsNull(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Class RasterConditionalOp
    End Class
    Public Class RasterExtractionOp
    End Class
    Public Class RasterMathOps
    End Class
End Namespace
