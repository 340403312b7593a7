' Stand-in for the host's object library (ArcObjects), namespace DataSourcesRaster: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; the classes are in DataRaster.vb.
Namespace Global.ESRI.ArcGIS.DataSourcesRaster
    ''' <summary>
    ''' This stub declares no members for IMosaicDataset, whereas the ArcObjects interface of that
    ''' name has members, so an object cast to it offers nothing to call here.
    ''' </summary>
    Public Interface IMosaicDataset
    End Interface
    Public Interface IRasterBand
        ReadOnly Property AttributeTable() As Global.ESRI.ArcGIS.Geodatabase.ITable
        Sub HasTable(ByRef HasTable As Boolean)
        ReadOnly Property Statistics() As IRasterStatistics
        ReadOnly Property RasterDataset() As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset
    End Interface
    Public Interface IRasterBandCollection
        Sub AppendBands(ByVal Bands As IRasterBandCollection)
        ReadOnly Property Count() As Integer
        Function Item(ByVal Index As Integer) As IRasterBand
        Function SaveAs(ByVal Name As String, ByVal Workspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace, ByVal Format As String) As Global.ESRI.ArcGIS.Geodatabase.IDataset
    End Interface
    Public Interface IRasterGeometryProc
        Function Merge(ByVal outName As String, ByVal outWorkspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace, ByVal Format As String, ByVal cellSize As Double, ByVal SpatialReference As Global.ESRI.ArcGIS.Geometry.ISpatialReference, ByVal Raster As Object) As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset
    End Interface
    Public Interface IRasterProps
        ReadOnly Property Extent() As Global.ESRI.ArcGIS.Geometry.IEnvelope
        ReadOnly Property Height() As Integer
        ReadOnly Property IsInteger() As Boolean
        Function MeanCellSize() As Global.ESRI.ArcGIS.Geodatabase.IPnt
        ReadOnly Property SpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
        ReadOnly Property Width() As Integer
    End Interface
    Public Interface IRasterStatistics
        ReadOnly Property Maximum() As Double
        ReadOnly Property Mean() As Double
        ReadOnly Property Median() As Double
        ReadOnly Property Minimum() As Double
    End Interface
    Public Interface IRasterWorkspace
        Function OpenRasterDataset(ByVal Name As String) As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset
    End Interface
End Namespace
