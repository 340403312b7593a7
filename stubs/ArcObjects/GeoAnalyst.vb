' Stand-in for the host's object library (ArcObjects), namespace GeoAnalyst: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; the classes are in DataRasterOps.vb.
Namespace Global.ESRI.ArcGIS.GeoAnalyst
    Public Interface IConversionOp
        Function RasterDataToPointFeatureData(ByVal inRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal outWorkspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace, ByVal outName As String) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function RasterDataToPolygonFeatureData(ByVal inRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal outWorkspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace, ByVal outName As String, ByVal simplify As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface IFeatureClassDescriptor
        Sub Create(ByVal FeatureClass As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass, ByVal QueryFilter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal FieldName As String)
    End Interface
    Public Interface IMathSupportOp
        Function Minus(ByVal inRaster1 As Object, ByVal inRaster2 As Object) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface INumberRemap
        Sub MapValue(ByVal inValue As Double, ByVal outValue As Double)
        Sub MapRange(ByVal fromValue As Double, ByVal toValue As Double, ByVal outValue As Double)
    End Interface
    Public Interface IRasterAnalysisEnvironment
        Property Mask() As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Property OutSpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
        Property OutWorkspace() As Global.ESRI.ArcGIS.Geodatabase.IWorkspace
        Sub Reset()
        Sub RestoreToPreviousDefaultEnvironment()
        Sub SetAsNewDefaultEnvironment()
        Sub SetCellSize(ByVal envType As esriRasterEnvSettingEnum, Optional ByRef cellSizeProvider As Object = Nothing)
        Sub SetExtent(ByVal envType As esriRasterEnvSettingEnum, Optional ByRef extentProvider As Object = Nothing, Optional ByRef snapRasterData As Object = Nothing)
    End Interface
    Public Interface IRasterConvertHelper
        Function ToRaster1(ByVal inGeoData As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal rasterFormat As String, ByVal env As IRasterAnalysisEnvironment) As Global.ESRI.ArcGIS.Geodatabase.IRaster
    End Interface
    Public Interface IRasterDescriptor
        Sub Create(ByVal Raster As Object, ByVal QueryFilter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal FieldName As String)
    End Interface
    Public Interface IRasterMakerOp
        Function MakeConstant(ByVal constantValue As Double, ByVal isInteger As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface IReclassOp
        Function Reclass(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal remapTable As Global.ESRI.ArcGIS.Geodatabase.ITable, ByVal fromField As String, ByVal toField As String, ByVal outField As String, ByVal noDataToNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function ReclassByRemap(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal remap As INumberRemap, ByVal missingToNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    ''' <summary>
    ''' Only esriRasterEnvValue is declared here, whereas the host's enum also has other settings
    ''' such as esriRasterEnvMinOf and esriRasterEnvMaxOf.
    ''' </summary>
    Public Enum esriRasterEnvSettingEnum
        esriRasterEnvValue = 3
    End Enum
    ''' <summary>
    ''' Only Slope is declared here, whereas the host's ISurfaceOp also offers other surface tools
    ''' such as Aspect and HillShade.
    ''' </summary>
    Public Interface ISurfaceOp
        Function Slope(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal outMeasurement As esriGeoAnalysisSlopeEnum, Optional ByRef zFactor As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Enum esriGeoAnalysisSlopeEnum
        esriGeoAnalysisSlopeDegrees = 1
        esriGeoAnalysisSlopePercentrise = 2
    End Enum
End Namespace
