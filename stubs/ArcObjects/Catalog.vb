' Stand-in for the host's object library (ArcObjects), namespace Catalog: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls (the dialog and its catalog objects are in
' HostCatalogUI.vb).
Namespace Global.ESRI.ArcGIS.Catalog
    Public Class GxFilterCoveragesClass
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Coverages")
        End Sub
    End Class
    Public Class GxFilterPGDBFeatureClassesClass
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Personal Geodatabase Feature classes")
        End Sub
    End Class
    Public Class GxFilterPGDBTables
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Personal Geodatabase tables")
        End Sub
    End Class
    Public Class GxFilterPolygonFeatureClassesClass
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Polygon Feature Classes")
        End Sub
    End Class
    Public Class GxFilterPolylineFeatureClasses
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Polyline feature classes")
        End Sub
    End Class
    Public Class GxFilterRasterDatasetsClass
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Raster Datasets")
        End Sub
    End Class
    Public Class GxFilterTables
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Tables")
        End Sub
    End Class
    Public Class GxFilterTextFiles
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Text files")
        End Sub
    End Class
    Public Class GxFilterdBASEFiles
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("dBASE files")
        End Sub
    End Class
    Public Class GxFilterdBASEFilesClass
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("dBASE files")
        End Sub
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
    ''' <summary>A catalog filter: its name; the dialog (CatalogUI) picks files or folders by the filter's class.</summary>
    Public MustInherit Class GxFilterBase
        Implements IGxObjectFilter
        Private ReadOnly m_name As String

        Protected Sub New(ByVal name As String)
            m_name = name
        End Sub

        ''' <summary>
        ''' Only the name is kept in this stub, unlike ArcObjects, whose filters also answer whether
        ''' a catalog object may be shown or chosen (CanDisplayObject, CanChooseObject).
        ''' </summary>
        Public ReadOnly Property Name() As String Implements IGxObjectFilter.Name
            Get
                Return m_name
            End Get
        End Property
    End Class
    Public Class GxFilterPersonalGeodatabases
        Inherits GxFilterBase
        Public Sub New()
            MyBase.New("Personal Geodatabases")
        End Sub
    End Class
End Namespace
