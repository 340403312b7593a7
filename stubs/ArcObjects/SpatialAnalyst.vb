' Stand-in for the host's object library (ArcObjects), namespace SpatialAnalyst: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; the classes are in DataRasterOps.vb.
Namespace Global.ESRI.ArcGIS.SpatialAnalyst
    Public Interface IConditionalOp
        Function Con(ByVal conditionalRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal trueRaster As Object, Optional ByRef falseRaster As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface IExtractionOp
        Function Attribute(ByVal RasterDescriptor As Global.ESRI.ArcGIS.GeoAnalyst.IRasterDescriptor) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function Raster(ByVal inRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal maskDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    ''' <summary>
    ''' Declares only these members, whereas the ArcObjects IHydrologyOp also has Basin, Sink and
    ''' SnapPourPoint.
    ''' </summary>
    Public Interface IHydrologyOp
        Function Fill(ByVal surfaceRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, Optional ByRef zLimit As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function FlowDirection(ByVal surfaceRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal forceFlowAtEdge As Boolean, ByVal createDrop As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function FlowAccumulation(ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, Optional ByRef weightRaster As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function FlowLength(ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal upstream As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function StreamLink(ByVal streamRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function StreamOrder(ByVal streamRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal orderType As esriGeoAnalysisStreamOrderEnum) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function Watershed(ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal sourceDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface ILocalOp
        Function Combine(ByVal rasters As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface ILogicalOp
        Function IsNull(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
    End Interface
    Public Interface IZonalOp
        Function ZonalStatistics(ByVal zoneDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal valueRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal statisticType As esriGeoAnalysisStatisticsEnum, ByVal ignoreNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Function ZonalStatisticsAsTable(ByVal zoneDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal valueRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal ignoreNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.ITable
    End Interface
    Public Enum esriGeoAnalysisStreamOrderEnum
        esriGeoAnalysisStreamOrderStrahler = 1
        esriGeoAnalysisStreamOrderShreve = 2
    End Enum
    ''' <summary>
    ''' Holds nine statistics, whereas the ArcObjects enum also has a Variety statistic.
    ''' </summary>
    Public Enum esriGeoAnalysisStatisticsEnum
        esriGeoAnalysisStatsMean = 0
        esriGeoAnalysisStatsMajority = 1
        esriGeoAnalysisStatsMaximum = 2
        esriGeoAnalysisStatsMedian = 3
        esriGeoAnalysisStatsMinimum = 4
        esriGeoAnalysisStatsMinority = 5
        esriGeoAnalysisStatsRange = 6
        esriGeoAnalysisStatsStd = 7
        esriGeoAnalysisStatsSum = 8
    End Enum
End Namespace
