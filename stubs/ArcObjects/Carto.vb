' Stand-in for the host's object library (ArcObjects), namespace Carto: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls. The map, layers and the other
' classes are in HostCarto.vb. Nothing is drawn.
Namespace Global.ESRI.ArcGIS.Carto
    Public Interface IActiveView
        Sub PartialRefresh(ByVal phase As esriViewDrawPhase, ByVal data As Object, ByVal envelope As Global.ESRI.ArcGIS.Geometry.IEnvelope)
        Sub Refresh()
        ReadOnly Property ScreenDisplay() As Global.ESRI.ArcGIS.Display.IScreenDisplay
    End Interface
    Public Interface IBasicGeoprocessor
        Function Merge(ByVal tables As Global.ESRI.ArcGIS.esriSystem.IArray, ByVal outputTable As Global.ESRI.ArcGIS.Geodatabase.ITable, ByVal outputName As Global.ESRI.ArcGIS.Geodatabase.IFeatureClassName) As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass
    End Interface
    Public Interface IDataLayer2
        Sub Disconnect()
    End Interface
    Public Interface IDisplayRelationshipClass
        Sub DisplayRelationshipClass(ByVal relClass As Global.ESRI.ArcGIS.Geodatabase.IRelationshipClass, ByVal joinType As Global.ESRI.ArcGIS.Geodatabase.esriJoinType)
    End Interface
    Public Interface IDisplayTable
        ReadOnly Property DisplayTable() As Global.ESRI.ArcGIS.Geodatabase.ITable
    End Interface
    Public Interface IEnumElement
    End Interface
    Public Interface IEnumLayer
        Function [Next]() As Global.ESRI.ArcGIS.Carto.ILayer
        Sub Reset()
    End Interface
    Public Interface IFeatureCache
        Sub AddFeatures(ByVal featureClass As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass)
        Function Contains(ByVal point As Global.ESRI.ArcGIS.Geometry.IPoint) As Boolean
        ReadOnly Property Count() As Integer
        ReadOnly Property Feature(ByVal index As Integer) As Global.ESRI.ArcGIS.Geodatabase.IFeature
        Sub Initialize(ByVal point As Global.ESRI.ArcGIS.Geometry.IPoint, ByVal searchRadius As Double)
    End Interface
    Public Interface IFeatureLayer
        Property FeatureClass() As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass
        Property Name() As String
        Function Search(ByVal queryFilter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal recycling As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IFeatureCursor
        Property Selectable() As Boolean
    End Interface
    Public Interface IFeatureSelection
        Sub Clear()
        Sub SelectFeatures(ByVal filter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal method As esriSelectionResultEnum, ByVal justOne As Boolean)
        ReadOnly Property SelectionSet() As Global.ESRI.ArcGIS.Geodatabase.ISelectionSet
    End Interface
    Public Interface IGeoFeatureLayer
        Property Renderer() As IFeatureRenderer
    End Interface
    Public Interface IFeatureRenderer
    End Interface
    ''' <summary>Draws features by the values of a field: the values and their headings, no symbols.</summary>
    Public Interface IUniqueValueRenderer
        Property FieldCount() As Integer
        Property Field(ByVal index As Integer) As String
        ReadOnly Property ValueCount() As Integer
        ReadOnly Property Value(ByVal index As Integer) As String
        Sub AddValue(ByVal value As String, ByVal heading As String, ByVal symbol As Object)
    End Interface
    Public Class UniqueValueRenderer
        Implements IFeatureRenderer, IUniqueValueRenderer
        Private ReadOnly m_fields As New List(Of String)
        Private ReadOnly m_values As New List(Of String)
        Public Property FieldCount() As Integer Implements IUniqueValueRenderer.FieldCount
            Get
                Return m_fields.Count
            End Get
            Set(ByVal value As Integer)
                Do While m_fields.Count < value
                    m_fields.Add("")
                Loop
            End Set
        End Property
        Public Property Field(ByVal index As Integer) As String Implements IUniqueValueRenderer.Field
            Get
                Return m_fields(index)
            End Get
            Set(ByVal value As String)
                m_fields(index) = value
            End Set
        End Property
        Public ReadOnly Property ValueCount() As Integer Implements IUniqueValueRenderer.ValueCount
            Get
                Return m_values.Count
            End Get
        End Property
        Public ReadOnly Property Value(ByVal index As Integer) As String Implements IUniqueValueRenderer.Value
            Get
                Return m_values(index)
            End Get
        End Property
        ''' <summary>
        ''' Only the value is kept here: the heading and symbol arguments are dropped, unlike
        ''' ArcObjects, where the renderer stores both with the value and hands them back by value.
        ''' </summary>
        Public Sub AddValue(ByVal value As String, ByVal heading As String, ByVal symbol As Object) Implements IUniqueValueRenderer.AddValue
            m_values.Add(value)
        End Sub
    End Class
    Public Interface IRasterRenderer
        Property Raster() As Global.ESRI.ArcGIS.Geodatabase.IRaster
        Sub Update()
    End Interface
    ''' <summary>Draws a raster by the values of a field of its table: the field and the heading, no colours.</summary>
    Public Interface IRasterUniqueValueRenderer
        Property Field() As String
        Property Heading(ByVal index As Integer) As String
    End Interface
    Public Class RasterUniqueValueRenderer
        Implements IRasterRenderer, IRasterUniqueValueRenderer
        Private ReadOnly m_headings As New Dictionary(Of Integer, String)
        Public Property Raster() As Global.ESRI.ArcGIS.Geodatabase.IRaster Implements IRasterRenderer.Raster
        Public Property Field() As String Implements IRasterUniqueValueRenderer.Field
        Public Property Heading(ByVal index As Integer) As String Implements IRasterUniqueValueRenderer.Heading
            Get
                Return If(m_headings.ContainsKey(index), m_headings(index), "")
            End Get
            Set(ByVal value As String)
                m_headings(index) = value
            End Set
        End Property
        ''' <summary>
        ''' Empty in this stub, unlike ArcObjects, where Update recomputes the renderer from its
        ''' raster and settings.
        ''' </summary>
        Public Sub Update() Implements IRasterRenderer.Update
        End Sub
    End Class
    Public Interface ILayer
        Property Name() As String
    End Interface
    Public Interface IMap
        Sub AddLayer(ByVal layer As ILayer)
        Sub ClearSelection()
        Sub DeleteLayer(ByVal layer As ILayer)
        ReadOnly Property Layer(ByVal index As Integer) As ILayer
        ReadOnly Property LayerCount() As Integer
        ReadOnly Property Layers(Optional ByVal uid As Global.ESRI.ArcGIS.esriSystem.UID = Nothing, Optional ByVal recursive As Boolean = False) As IEnumLayer
        Sub MoveLayer(ByVal layer As ILayer, ByVal toIndex As Integer)
        Sub SelectByShape(ByVal shape As Global.ESRI.ArcGIS.Geometry.IGeometry, ByVal env As ISelectionEnvironment, ByVal justOne As Boolean)
        Property SpatialReference() As Global.ESRI.ArcGIS.Geometry.ISpatialReference
    End Interface
    Public Interface IRasterLayer
        ReadOnly Property AreaOfInterest() As Global.ESRI.ArcGIS.Geometry.IEnvelope
        ReadOnly Property ColumnCount() As Integer
        Sub CreateFromDataset(ByVal rasterDataset As Global.ESRI.ArcGIS.Geodatabase.IRasterDataset)
        Sub CreateFromFilePath(ByVal path As String)
        Sub CreateFromRaster(ByVal raster As Global.ESRI.ArcGIS.Geodatabase.IRaster)
        ReadOnly Property FilePath() As String
        Property Name() As String
        ReadOnly Property Raster() As Global.ESRI.ArcGIS.Geodatabase.IRaster
        ReadOnly Property RowCount() As Integer
        Property Renderer() As IRasterRenderer
    End Interface
    Public Interface ISelectionEnvironment
        Property CombinationMethod() As Global.ESRI.ArcGIS.Carto.esriSelectionResultEnum
    End Interface
    Public Interface IStandaloneTable
        Property Table() As Global.ESRI.ArcGIS.Geodatabase.ITable
    End Interface
    Public Interface ITableWindow
    End Interface
    Public Enum esriSelectionResultEnum
        esriSelectionResultNew = 0
        esriSelectionResultAdd = 1
    End Enum
    Public Enum esriViewDrawPhase
        esriViewGeoSelection
        esriViewGeography
    End Enum
End Namespace
