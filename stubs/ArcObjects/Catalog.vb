' Stand-in for the host's object library (ArcObjects), namespace Catalog: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Catalog
    Public Class GxFilterCoveragesClass
    End Class
    Public Class GxFilterPGDBFeatureClassesClass
    End Class
    Public Class GxFilterPGDBTables
    End Class
    Public Class GxFilterPolygonFeatureClassesClass
    End Class
    Public Class GxFilterPolylineFeatureClasses
    End Class
    Public Class GxFilterRasterDatasetsClass
    End Class
    Public Class GxFilterTables
    End Class
    Public Class GxFilterTextFiles
    End Class
    Public Class GxFilterdBASEFiles
    End Class
    Public Class GxFilterdBASEFilesClass
    End Class
    Public Interface IEnumGxObject
        ReadOnly Property [Next]() As Global.ESRI.ArcGIS.Catalog.IGxObject
        Sub Reset()
    End Interface
    Public Interface IGxDataset
        ReadOnly Property Dataset() As Global.ESRI.ArcGIS.Geodatabase.IDataset
        ReadOnly Property DatasetName() As Global.ESRI.ArcGIS.Geodatabase.IDatasetName
    End Interface
    Public Interface IGxObject
        ReadOnly Property BaseName() As String
        ReadOnly Property Category() As String
        ReadOnly Property FullName() As String
        ReadOnly Property InternalObjectName() As Global.ESRI.ArcGIS.esriSystem.IName
        ReadOnly Property Name() As String
        ReadOnly Property Parent() As Global.ESRI.ArcGIS.Catalog.IGxObject
    End Interface
    Public Interface IGxObjectFilter
        ReadOnly Property Name() As String
    End Interface
    Public Interface IGxObjectFilterCollection
        Sub AddFilter(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Sub RemoveAllFilters()
    End Interface
End Namespace
