' Stand-in for the host's object library (ArcObjects), namespace DataSourcesRaster: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.DataSourcesRaster
    Public Interface IMosaicDataset
    End Interface
    Public Interface IRasterBand
        ReadOnly Property AttributeTable() As Global.ESRI.ArcGIS.Geodatabase.ITable
        Sub HasTable(Optional a0 As Object = Nothing)
        ReadOnly Property Statistics() As Global.ESRI.ArcGIS.DataSourcesRaster.IRasterStatistics
    End Interface
    Public Interface IRasterBandCollection
        Sub AppendBands(Optional a0 As Object = Nothing)
        Function Item(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.DataSourcesRaster.IRasterBand
        Function SaveAs(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset
    End Interface
    Public Interface IRasterGeometryProc
        Sub Merge(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing)
    End Interface
    Public Interface IRasterProps
        ReadOnly Property Extent() As Global.ESRI.ArcGIS.Geometry.IEnvelope
        ReadOnly Property Height() As Object
        ReadOnly Property IsInteger() As Object
        ReadOnly Property MeanCellSize() As Global.ESRI.ArcGIS.Geodatabase.IPnt
        ReadOnly Property SpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
        ReadOnly Property Width() As Object
    End Interface
    Public Interface IRasterStatistics
        ReadOnly Property Maximum() As Object
        ReadOnly Property Mean() As Object
        ReadOnly Property Median() As Object
        ReadOnly Property Minimum() As Object
    End Interface
    Public Interface IRasterWorkspace
        Function OpenRasterDataset(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset
    End Interface
    Public Class Raster
    End Class
    Public Class RasterGeometryProc
    End Class
    Public Class RasterWorkspaceFactory
    End Class
End Namespace
