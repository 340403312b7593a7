' Stand-in for the host's object library (ArcObjects), namespace GeoAnalyst: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.GeoAnalyst
    Public Class FeatureClassDescriptor
    End Class
    Public Interface IConversionOp
        Function RasterDataToPointFeatureData(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass
    End Interface
    Public Interface IFeatureClassDescriptor
        Sub Create(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
    End Interface
    Public Interface IMathSupportOp
        Function Minus(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface INumberRemap
        Sub MapValue(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
    End Interface
    Public Interface IRasterAnalysisEnvironment
        Property Mask() As Global.ESRI.ArcGIS.Geodatabase.IRaster
        Property OutSpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
        Sub Reset()
        Sub RestoreToPreviousDefaultEnvironment()
        Sub SetAsNewDefaultEnvironment()
        Sub SetCellSize(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Sub SetExtent(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
    End Interface
    Public Interface IRasterConvertHelper
        Function ToRaster1(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRaster
    End Interface
    Public Interface IRasterDescriptor
        Sub Create(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
    End Interface
    Public Interface IRasterMakerOp
        Function MakeConstant(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Object
    End Interface
    Public Interface IReclassOp
        Function Reclass(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function ReclassByRemap(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRaster
    End Interface
    Public Class NumberRemap
    End Class
    Public Class RasterAnalysis
    End Class
    Public Class RasterAnalysisClass
    End Class
    Public Class RasterConversionOp
    End Class
    Public Class RasterConvertHelper
    End Class
    Public Class RasterDescriptor
    End Class
    Public Class RasterDescriptorClass
    End Class
    Public Class RasterMakerOp
    End Class
    Public Class RasterMathSupportOp
    End Class
    Public Class RasterReclassOp
    End Class
    Public Enum esriRasterEnvSettingEnum
        esriRasterEnvValue
    End Enum
End Namespace
