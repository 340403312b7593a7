' Stand-in for the host's object library (ArcObjects), namespace Carto: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Carto
    Public Class BasicGeoprocessor
    End Class
    Public Class FeatureCache
    End Class
    Public Class FeatureLayer
    End Class
    Public Interface IActiveView
        Sub PartialRefresh(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        Sub Refresh()
        ReadOnly Property ScreenDisplay() As Global.ESRI.ArcGIS.Display.IScreenDisplay
    End Interface
    Public Interface IBasicGeoprocessor
        Function Merge(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass
    End Interface
    Public Interface IDataLayer2
        Sub Disconnect()
    End Interface
    Public Interface IDisplayRelationshipClass
        Sub DisplayRelationshipClass(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
    End Interface
    Public Interface IDisplayTable
        ReadOnly Property DisplayTable() As Global.ESRI.ArcGIS.Geodatabase.ITable
    End Interface
    Public Interface IEnumElement
    End Interface
    Public Interface IEnumLayer
        ReadOnly Property [Next]() As Global.ESRI.ArcGIS.Carto.ILayer
        Sub Reset()
    End Interface
    Public Interface IFeatureCache
        Sub AddFeatures(Optional a0 As Object = Nothing)
        Function Contains(Optional a0 As Object = Nothing) As Object
        ReadOnly Property Count() As Integer
        Function Feature(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IFeature
        Sub Initialize(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
    End Interface
    Public Interface IFeatureLayer
        Property FeatureClass() As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass
        Property Name() As String
        Function Search(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IFeatureCursor
        Property Selectable() As Boolean
    End Interface
    Public Interface IFeatureSelection
        Sub Clear()
        Sub SelectFeatures(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        ReadOnly Property SelectionSet() As Global.ESRI.ArcGIS.Geodatabase.ISelectionSet
    End Interface
    Public Interface IGeoFeatureLayer
    End Interface
    Public Interface ILayer
        ReadOnly Property Name() As String
    End Interface
    Public Interface IMap
        Sub AddLayer(Optional a0 As Object = Nothing)
        Sub ClearSelection()
        Sub DeleteLayer(Optional a0 As Object = Nothing)
        Function Layer(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Carto.ILayer
        ReadOnly Property LayerCount() As Integer
        Function Layers(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Carto.IEnumLayer
        Sub MoveLayer(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Sub SelectByShape(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        ReadOnly Property SpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
    End Interface
    Public Interface IRasterLayer
        ReadOnly Property AreaOfInterest() As Global.ESRI.ArcGIS.Geometry.IEnvelope
        ReadOnly Property ColumnCount() As Double
        Sub CreateFromDataset(Optional a0 As Object = Nothing)
        Sub CreateFromFilePath(Optional a0 As Object = Nothing)
        Sub CreateFromRaster(Optional a0 As Object = Nothing)
        ReadOnly Property FilePath() As String
        Property Name() As String
        ReadOnly Property Raster() As Global.ESRI.ArcGIS.Geodatabase.IRaster
        ReadOnly Property RowCount() As Double
    End Interface
    Public Interface ISelectionEnvironment
        Property CombinationMethod() As Global.ESRI.ArcGIS.Carto.esriSelectionResultEnum
    End Interface
    Public Interface IStandaloneTable
        Property Table() As Global.ESRI.ArcGIS.Geodatabase.ITable
    End Interface
    Public Interface ITableWindow
    End Interface
    Public Class RasterLayer
    End Class
    Public Class SelectionEnvironment
    End Class
    Public Class StandaloneTable
    End Class
    Public Enum esriSelectionResultEnum
        esriSelectionResultAdd
        esriSelectionResultNew
    End Enum
    Public Enum esriViewDrawPhase
        esriViewGeoSelection
        esriViewGeography
    End Enum
End Namespace
