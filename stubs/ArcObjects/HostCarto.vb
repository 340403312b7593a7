' Stand-in for the host's object library (ArcObjects), namespace Carto: the map (the table of contents) and its
' layers. A layer holds its data (feature class, raster, table) and a selection; nothing is drawn.
' It is not the host's library: a plain replacement written from the add-in's calls.
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Display

Namespace Global.ESRI.ArcGIS.Carto

    ''' <summary>The map: an ordered list of layers (index 0 = top), a selection and a screen display.</summary>
    Public Class Map
        Implements IMap
        Implements IActiveView
        Private ReadOnly m_layers As New List(Of ILayer)
        Private ReadOnly m_display As New ScreenDisplay()
        Private m_sr As ISpatialReference

        ''' <summary>Raised when layers are added, removed or moved.</summary>
        Public Event LayersChanged As EventHandler
        ''' <summary>Raised when the view is refreshed.</summary>
        Public Event Refreshed As EventHandler
        ''' <summary>Raised when a selection by shape changed the selected features.</summary>
        Public Event SelectionChanged As EventHandler

        Public Sub New()
            m_display.ExtentSource = AddressOf FullExtent
        End Sub

        Public ReadOnly Property HostDisplay() As ScreenDisplay
            Get
                Return m_display
            End Get
        End Property

        Public Sub AddLayer(ByVal layer As ILayer) Implements IMap.AddLayer
            If layer Is Nothing Then Return
            m_layers.Insert(0, layer)
            If m_sr Is Nothing AndAlso TypeOf layer Is IGeoDataset Then
                Try
                    m_sr = CType(layer, IGeoDataset).SpatialReference
                Catch
                End Try
            End If
            RaiseEvent LayersChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub DeleteLayer(ByVal layer As ILayer) Implements IMap.DeleteLayer
            If m_layers.Remove(layer) Then RaiseEvent LayersChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub ClearLayers()
            m_layers.Clear()
            m_sr = Nothing
            RaiseEvent LayersChanged(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Layer(ByVal index As Integer) As ILayer Implements IMap.Layer
            Get
                Return m_layers(index)
            End Get
        End Property

        Public ReadOnly Property LayerCount() As Integer Implements IMap.LayerCount
            Get
                Return m_layers.Count
            End Get
        End Property

        Public ReadOnly Property Layers(Optional ByVal uid As Global.ESRI.ArcGIS.esriSystem.UID = Nothing, Optional ByVal recursive As Boolean = False) As IEnumLayer Implements IMap.Layers
            Get
                ' The uid and recursive arguments are ignored, so every layer in the list comes
                ' back. In ArcObjects, a uid limits the enumeration to layers that support that
                ' interface, and recursive descends into group layers.
                Return New LayerEnum(m_layers)
            End Get
        End Property

        Public Sub MoveLayer(ByVal layer As ILayer, ByVal toIndex As Integer) Implements IMap.MoveLayer
            If Not m_layers.Remove(layer) Then Return
            m_layers.Insert(Math.Max(0, Math.Min(toIndex, m_layers.Count)), layer)
            RaiseEvent LayersChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Selects the features of the selectable feature layers that intersect the shape.</summary>
        Public Sub SelectByShape(ByVal shape As IGeometry, ByVal env As ISelectionEnvironment, ByVal justOne As Boolean) Implements IMap.SelectByShape
            Dim method As esriSelectionResultEnum = esriSelectionResultEnum.esriSelectionResultNew
            If env IsNot Nothing Then method = env.CombinationMethod
            For Each lyr As ILayer In m_layers.ToArray()
                Dim fl As FeatureLayer = TryCast(lyr, FeatureLayer)
                If fl Is Nothing OrElse Not fl.Selectable OrElse fl.FeatureClass Is Nothing Then Continue For
                Dim sf As ISpatialFilter = New SpatialFilter
                sf.Geometry = shape
                sf.GeometryField = "Shape"
                sf.SpatialRel = CType([Enum].Parse(GetType(esriSpatialRelEnum), "esriSpatialRelIntersects"), esriSpatialRelEnum)
                fl.SelectFeatures(CType(sf, IQueryFilter), method, justOne)
            Next
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub ClearSelection() Implements IMap.ClearSelection
            For Each lyr As ILayer In m_layers
                If TypeOf lyr Is FeatureLayer Then CType(lyr, FeatureLayer).Clear()
            Next
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Public Property SpatialReference() As ISpatialReference Implements IMap.SpatialReference
            Get
                Return m_sr
            End Get
            Set(ByVal value As ISpatialReference)
                m_sr = value
            End Set
        End Property

        Public Sub Refresh() Implements IActiveView.Refresh
            RaiseEvent Refreshed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' The phase, data and envelope arguments are ignored. Nothing is drawn, and this raises
        ''' the same Refreshed event as a full Refresh. In ArcObjects, a partial refresh redraws
        ''' only the given phase within the envelope.
        ''' </summary>
        Public Sub PartialRefresh(ByVal phase As esriViewDrawPhase, ByVal data As Object, ByVal envelope As IEnvelope) Implements IActiveView.PartialRefresh
            RaiseEvent Refreshed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property ScreenDisplay() As IScreenDisplay Implements IActiveView.ScreenDisplay
            Get
                Return m_display
            End Get
        End Property

        ''' <summary>The union of the layers' extents (xmin, ymin, xmax, ymax); Nothing when no layer has one.</summary>
        Public Function FullExtent() As Double()
            Dim r() As Double = Nothing
            For Each lyr As ILayer In m_layers
                Dim e() As Double = HostGeometry.ExtentOf(lyr)
                If e Is Nothing Then Continue For
                If r Is Nothing Then
                    r = e
                Else
                    r = New Double() {Math.Min(r(0), e(0)), Math.Min(r(1), e(1)), Math.Max(r(2), e(2)), Math.Max(r(3), e(3))}
                End If
            Next
            Return r
        End Function
    End Class

    Public Class LayerEnum
        Implements IEnumLayer
        Private ReadOnly m_items As ILayer()
        Private m_pos As Integer
        Public Sub New(ByVal items As IEnumerable(Of ILayer))
            m_items = items.ToArray()
        End Sub
        Public Function [Next]() As ILayer Implements IEnumLayer.Next
            If m_pos >= m_items.Length Then Return Nothing
            m_pos += 1
            Return m_items(m_pos - 1)
        End Function
        Public Sub Reset() Implements IEnumLayer.Reset
            m_pos = 0
        End Sub
    End Class

    ''' <summary>A layer of a feature class, with a selection (object ids) and an optional joined table.</summary>
    Public Class FeatureLayer
        Implements ILayer, IFeatureLayer, IFeatureSelection, IGeoDataset, IDataLayer2, IDisplayTable, IDisplayRelationshipClass, IGeoFeatureLayer, ITable
        Private m_name As String = ""
        Private m_fc As IFeatureClass
        Private m_selectable As Boolean = True
        Private ReadOnly m_selected As New HashSet(Of Integer)
        Private m_join As IRelationshipClass

        Public Property Name() As String Implements ILayer.Name, IFeatureLayer.Name
            Get
                Return m_name
            End Get
            Set(ByVal value As String)
                m_name = value
            End Set
        End Property

        Public Property Renderer() As IFeatureRenderer Implements IGeoFeatureLayer.Renderer

        Public Property FeatureClass() As IFeatureClass Implements IFeatureLayer.FeatureClass
            Get
                Return m_fc
            End Get
            Set(ByVal value As IFeatureClass)
                m_fc = value
                m_selected.Clear()
                If m_name = "" AndAlso value IsNot Nothing Then m_name = HostData.DatasetName(value)
            End Set
        End Property

        Public Property Selectable() As Boolean Implements IFeatureLayer.Selectable
            Get
                Return m_selectable
            End Get
            Set(ByVal value As Boolean)
                m_selectable = value
            End Set
        End Property

        Public Function Search(ByVal queryFilter As IQueryFilter, ByVal recycling As Boolean) As IFeatureCursor Implements IFeatureLayer.Search
            Return m_fc.Search(queryFilter, recycling)
        End Function

        ''' <summary>The object ids of the selected features.</summary>
        Public ReadOnly Property SelectedIds() As ICollection(Of Integer)
            Get
                Return m_selected
            End Get
        End Property

        Public Sub SelectFeatures(ByVal filter As IQueryFilter, ByVal method As esriSelectionResultEnum, ByVal justOne As Boolean) Implements IFeatureSelection.SelectFeatures
            ' Only esriSelectionResultNew is handled apart from the rest. Every other combination
            ' method, including Subtract and And, adds the found ids to the selection. In
            ' ArcObjects, Subtract removes the found features and And keeps only those already
            ' selected.
            If method = esriSelectionResultEnum.esriSelectionResultNew Then m_selected.Clear()
            If m_fc Is Nothing Then Return
            Dim cur As IFeatureCursor = m_fc.Search(filter, False)
            Dim f As IFeature = cur.NextFeature
            Do Until f Is Nothing
                m_selected.Add(HostData.ObjectId(f))
                If justOne Then Exit Do
                f = cur.NextFeature
            Loop
        End Sub

        Public Sub Clear() Implements IFeatureSelection.Clear
            m_selected.Clear()
        End Sub

        Public ReadOnly Property SelectionSet() As ISelectionSet Implements IFeatureSelection.SelectionSet
            Get
                Return New LayerSelectionSet(m_fc, m_selected)
            End Get
        End Property

        Public ReadOnly Property Extent() As IEnvelope Implements IGeoDataset.Extent
            Get
                If TypeOf m_fc Is IGeoDataset Then Return CType(m_fc, IGeoDataset).Extent
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements IGeoDataset.SpatialReference
            Get
                If TypeOf m_fc Is IGeoDataset Then Return CType(m_fc, IGeoDataset).SpatialReference
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' The body is empty, so the layer keeps its feature class. In ArcObjects, Disconnect
        ''' releases the layer's connection to its data.
        ''' </summary>
        Public Sub Disconnect() Implements IDataLayer2.Disconnect
        End Sub

        ''' <summary>The feature class's table, or the joined table while a relationship class is joined.</summary>
        Public ReadOnly Property DisplayTable() As ITable Implements IDisplayTable.DisplayTable
            Get
                If m_join IsNot Nothing AndAlso TypeOf m_join Is ITable Then Return CType(m_join, ITable)
                Return TryCast(m_fc, ITable)
            End Get
        End Property

        ''' <summary>
        ''' The joinType argument is ignored, and the join is kept as the relationship class itself.
        ''' DisplayTable gives it only when it also implements ITable. In ArcObjects, displaying a
        ''' relationship class yields a joined table of the layer's data and the related table.
        ''' </summary>
        Public Sub DisplayRelationshipClass(ByVal relClass As IRelationshipClass, ByVal joinType As esriJoinType) Implements IDisplayRelationshipClass.DisplayRelationshipClass
            m_join = relClass
        End Sub

        ''' <summary>The feature class as a table.</summary>
        Private ReadOnly Property DataTable() As ITable
            Get
                Return CType(m_fc, ITable)
            End Get
        End Property

#Region "ITable: the layer's feature class"
        Private Function ITable_CreateRow() As IRow Implements ITable.CreateRow
            Return DataTable.CreateRow()
        End Function
        Private ReadOnly Property ITable_Fields() As IFields Implements ITable.Fields
            Get
                Return DataTable.Fields
            End Get
        End Property
        Private Function ITable_FindField(ByVal name As String) As Integer Implements ITable.FindField
            Return DataTable.FindField(name)
        End Function
        Private Function ITable_GetRow(ByVal OID As Integer) As IRow Implements ITable.GetRow
            Return DataTable.GetRow(OID)
        End Function
        Private Function ITable_RowCount(ByVal queryFilter As IQueryFilter) As Integer Implements ITable.RowCount
            Return DataTable.RowCount(queryFilter)
        End Function
        Private Function ITable_Search(ByVal queryFilter As IQueryFilter, ByVal recycling As Boolean) As ICursor Implements ITable.Search
            Return DataTable.Search(queryFilter, recycling)
        End Function
        Private Function ITable_Select(ByVal queryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet Implements ITable.Select
            Return DataTable.Select(queryFilter, selType, selOption, selectionContainer)
        End Function
        Private Sub ITable_AddField(ByVal field As IField) Implements ITable.AddField
            DataTable.AddField(field)
        End Sub
#End Region
    End Class

    ''' <summary>A layer of a raster; as a table it is the raster's value attribute table.</summary>
    Public Class RasterLayer
        Implements ILayer, IRasterLayer, IGeoDataset, IDataLayer2, IDisplayTable, IDisplayRelationshipClass, ITable
        Private m_name As String = ""
        Private m_raster As IRaster
        Private m_path As String = ""
        Private m_join As IRelationshipClass

        Public Property Name() As String Implements ILayer.Name, IRasterLayer.Name
            Get
                Return m_name
            End Get
            Set(ByVal value As String)
                m_name = value
            End Set
        End Property

        Public Sub CreateFromDataset(ByVal rasterDataset As IRasterDataset) Implements IRasterLayer.CreateFromDataset
            m_raster = rasterDataset.CreateDefaultRaster()
            Dim src() As String = HostData.DatasetSource(rasterDataset)
            m_name = src(1)
            m_path = If(src(0) = "", src(1), src(0).TrimEnd("\"c, "/"c) & "\" & src(1))
        End Sub

        Public Sub CreateFromFilePath(ByVal path As String) Implements IRasterLayer.CreateFromFilePath
            Dim p As String = path.Replace("/", "\").TrimEnd("\"c)
            Dim i As Integer = p.LastIndexOf("\"c)
            CreateFromDataset(HostData.OpenRasterDataset(If(i < 0, ".", p.Substring(0, i)), p.Substring(i + 1)))
            m_path = path
        End Sub

        Public Sub CreateFromRaster(ByVal raster As IRaster) Implements IRasterLayer.CreateFromRaster
            m_raster = raster
            ' A raster read from a saved dataset keeps that dataset as the layer's source (its file path).
            Dim src As Object = Nothing
            Dim fi As Reflection.FieldInfo = If(raster Is Nothing, Nothing, raster.GetType().GetField("Source", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic))
            If fi IsNot Nothing Then src = fi.GetValue(raster)
            Dim ds() As String = HostData.DatasetSource(src)
            If ds(1) <> "" Then
                m_name = ds(1)
                m_path = If(ds(0) = "", ds(1), ds(0).TrimEnd("\"c, "/"c) & "\" & ds(1))
            End If
        End Sub

        Public ReadOnly Property FilePath() As String Implements IRasterLayer.FilePath
            Get
                Return m_path
            End Get
        End Property

        Public ReadOnly Property Raster() As IRaster Implements IRasterLayer.Raster
            Get
                Return m_raster
            End Get
        End Property

        Public Property Renderer() As IRasterRenderer Implements IRasterLayer.Renderer

        Public ReadOnly Property AreaOfInterest() As IEnvelope Implements IRasterLayer.AreaOfInterest
            Get
                Return Extent
            End Get
        End Property

        Public ReadOnly Property RowCount() As Integer Implements IRasterLayer.RowCount
            Get
                Return CInt(HostGeometry.CallInterface(m_raster, "IRasterProps", "get_Height"))
            End Get
        End Property

        Public ReadOnly Property ColumnCount() As Integer Implements IRasterLayer.ColumnCount
            Get
                Return CInt(HostGeometry.CallInterface(m_raster, "IRasterProps", "get_Width"))
            End Get
        End Property

        Public ReadOnly Property Extent() As IEnvelope Implements IGeoDataset.Extent
            Get
                If TypeOf m_raster Is IGeoDataset Then Return CType(m_raster, IGeoDataset).Extent
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements IGeoDataset.SpatialReference
            Get
                If TypeOf m_raster Is IGeoDataset Then Return CType(m_raster, IGeoDataset).SpatialReference
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' As in FeatureLayer, the body is empty and the raster stays attached. In ArcObjects,
        ''' Disconnect releases the layer's connection to its data.
        ''' </summary>
        Public Sub Disconnect() Implements IDataLayer2.Disconnect
        End Sub

        ''' <summary>The value attribute table of the raster's first band (Nothing when it has none), or the joined table.</summary>
        Public ReadOnly Property DisplayTable() As ITable Implements IDisplayTable.DisplayTable
            Get
                If m_join IsNot Nothing AndAlso TypeOf m_join Is ITable Then Return CType(m_join, ITable)
                Return HostData.AttributeTable(m_raster)
            End Get
        End Property

        Public Sub DisplayRelationshipClass(ByVal relClass As IRelationshipClass, ByVal joinType As esriJoinType) Implements IDisplayRelationshipClass.DisplayRelationshipClass
            m_join = relClass
        End Sub

        ''' <summary>The raster's value attribute table.</summary>
        Private ReadOnly Property DataTable() As ITable
            Get
                Return HostData.AttributeTable(m_raster)
            End Get
        End Property

#Region "ITable: the layer's raster's value attribute table"
        Private Function ITable_CreateRow() As IRow Implements ITable.CreateRow
            Return DataTable.CreateRow()
        End Function
        Private ReadOnly Property ITable_Fields() As IFields Implements ITable.Fields
            Get
                Return DataTable.Fields
            End Get
        End Property
        Private Function ITable_FindField(ByVal name As String) As Integer Implements ITable.FindField
            Return DataTable.FindField(name)
        End Function
        Private Function ITable_GetRow(ByVal OID As Integer) As IRow Implements ITable.GetRow
            Return DataTable.GetRow(OID)
        End Function
        Private Function ITable_RowCount(ByVal queryFilter As IQueryFilter) As Integer Implements ITable.RowCount
            Return DataTable.RowCount(queryFilter)
        End Function
        Private Function ITable_Search(ByVal queryFilter As IQueryFilter, ByVal recycling As Boolean) As ICursor Implements ITable.Search
            Return DataTable.Search(queryFilter, recycling)
        End Function
        Private Function ITable_Select(ByVal queryFilter As IQueryFilter, ByVal selType As esriSelectionType, ByVal selOption As esriSelectionOption, ByVal selectionContainer As IWorkspace) As ISelectionSet Implements ITable.Select
            Return DataTable.Select(queryFilter, selType, selOption, selectionContainer)
        End Function
        Private Sub ITable_AddField(ByVal field As IField) Implements ITable.AddField
            DataTable.AddField(field)
        End Sub
#End Region
    End Class

    Public Class StandaloneTable
        Implements IStandaloneTable
        Private m_table As ITable
        Public Property Table() As ITable Implements IStandaloneTable.Table
            Get
                Return m_table
            End Get
            Set(ByVal value As ITable)
                m_table = value
            End Set
        End Property
    End Class

    Public Class SelectionEnvironment
        Implements ISelectionEnvironment
        Private m_method As esriSelectionResultEnum = esriSelectionResultEnum.esriSelectionResultNew
        Public Property CombinationMethod() As esriSelectionResultEnum Implements ISelectionEnvironment.CombinationMethod
            Get
                Return m_method
            End Get
            Set(ByVal value As esriSelectionResultEnum)
                m_method = value
            End Set
        End Property
    End Class

    ''' <summary>Merges feature classes (or feature layers) into a new feature class with the fields of a template table.</summary>
    Public Class BasicGeoprocessor
        Implements IBasicGeoprocessor

        Public Function Merge(ByVal tables As Global.ESRI.ArcGIS.esriSystem.IArray, ByVal outputTable As ITable, ByVal outputName As IFeatureClassName) As IFeatureClass Implements IBasicGeoprocessor.Merge
            Dim template As IFeatureClass = FeatureClassOf(outputTable)
            Dim dsName As IDatasetName = CType(CObj(outputName), IDatasetName)
            Dim wsPath As String = dsName.WorkspaceName.PathName
            Dim fws As IFeatureWorkspace = CType(HostData.FactoryFor(wsPath, "F").OpenFromFile(wsPath, 0), IFeatureWorkspace)
            Dim outFc As IFeatureClass = fws.CreateFeatureClass(dsName.Name, template.Fields, Nothing, Nothing, outputName.FeatureType, outputName.ShapeFieldName, "")
            Dim outFields As IFields = outFc.Fields
            For i As Integer = 0 To tables.Count - 1
                Dim fc As IFeatureClass = FeatureClassOf(tables.Element(i))
                If fc Is Nothing Then Continue For
                Dim cur As IFeatureCursor = fc.Search(Nothing, False)
                Dim f As IFeature = cur.NextFeature
                Do Until f Is Nothing
                    Dim nf As IFeature = outFc.CreateFeature
                    nf.Shape = f.ShapeCopy
                    For j As Integer = 0 To outFields.FieldCount - 1
                        Dim fld As IField = outFields.Field(j)
                        Dim t As String = fld.Type.ToString()
                        If t = "esriFieldTypeOID" OrElse t = "esriFieldTypeGeometry" Then Continue For
                        Dim k As Integer = f.Fields.FindField(fld.Name)
                        If k >= 0 Then nf.Value(j) = f.Value(k)
                    Next
                    nf.Store()
                    f = cur.NextFeature
                Loop
            Next
            Return outFc
        End Function

        Private Shared Function FeatureClassOf(ByVal obj As Object) As IFeatureClass
            If TypeOf obj Is IFeatureLayer Then Return CType(obj, IFeatureLayer).FeatureClass
            Return TryCast(obj, IFeatureClass)
        End Function
    End Class

    ''' <summary>The features of feature classes that lie within a radius of a point.</summary>
    Public Class FeatureCache
        Implements IFeatureCache
        Private m_point As IPoint
        Private m_radius As Double
        Private ReadOnly m_features As New List(Of IFeature)

        Public Sub Initialize(ByVal point As IPoint, ByVal searchRadius As Double) Implements IFeatureCache.Initialize
            m_point = point
            m_radius = searchRadius
            m_features.Clear()
        End Sub

        Public Sub AddFeatures(ByVal featureClass As IFeatureClass) Implements IFeatureCache.AddFeatures
            Dim cur As IFeatureCursor = featureClass.Search(Nothing, False)
            Dim f As IFeature = cur.NextFeature
            Do Until f Is Nothing
                Dim d As Double = CDbl(HostGeometry.CallInterface(m_point, "IProximityOperator", "ReturnDistance", f.Shape))
                If d <= m_radius Then m_features.Add(f)
                f = cur.NextFeature
            Loop
        End Sub

        Public Function Contains(ByVal point As IPoint) As Boolean Implements IFeatureCache.Contains
            If m_point Is Nothing OrElse point Is Nothing Then Return False
            Return Math.Abs(point.X - m_point.X) <= m_radius AndAlso Math.Abs(point.Y - m_point.Y) <= m_radius
        End Function

        Public ReadOnly Property Count() As Integer Implements IFeatureCache.Count
            Get
                Return m_features.Count
            End Get
        End Property

        Public ReadOnly Property Feature(ByVal index As Integer) As IFeature Implements IFeatureCache.Feature
            Get
                Return m_features(index)
            End Get
        End Property
    End Class
End Namespace
