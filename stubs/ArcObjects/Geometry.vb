' Stand-in for the host's object library (ArcObjects), namespace Geometry: only what the add-in calls.
' It is not the host's library: a plain replacement written from the add-in's calls; the classes are in DataGeometry.vb.
Namespace Global.ESRI.ArcGIS.Geometry
    Public Interface IAngularUnit
        ReadOnly Property Name() As String
    End Interface
    Public Interface IArea
        ReadOnly Property Area() As Double
        Sub QueryLabelPoint(ByVal LabelPoint As IPoint)
    End Interface
    Public Interface IDatum
        ReadOnly Property Name() As String
        ReadOnly Property Spheroid() As Global.ESRI.ArcGIS.Geometry.ISpheroid
    End Interface
    Public Interface IEnvelope
        Inherits IGeometry
        Sub Expand(ByVal dx As Double, ByVal dy As Double, ByVal asRatio As Boolean)
        Sub PutCoords(ByVal XMin As Double, ByVal YMin As Double, ByVal XMax As Double, ByVal YMax As Double)
        Property XMax() As Double
        Property XMin() As Double
        Property YMax() As Double
        Property YMin() As Double
    End Interface
    Public Interface IGeographicCoordinateSystem
        Inherits ISpatialReference
        ReadOnly Property CoordinateUnit() As IAngularUnit
        ReadOnly Property Datum() As IDatum
        ReadOnly Property PrimeMeridian() As IPrimeMeridian
    End Interface
    Public Interface IGeometry
        ReadOnly Property GeometryType() As esriGeometryType
        ReadOnly Property Envelope() As IEnvelope
        Property SpatialReference() As ISpatialReference
        Sub Project(ByVal newReferenceSystem As ISpatialReference)
    End Interface
    Public Interface IGeometryBag
        Inherits IGeometry
    End Interface
    Public Interface IGeometryCollection
        Sub AddGeometry(ByVal inGeometry As IGeometry, Optional ByRef before As Object = Nothing, Optional ByRef after As Object = Nothing)
    End Interface
    Public Interface ILinearUnit
        ReadOnly Property ConversionFactor() As Double
        ReadOnly Property Name() As String
    End Interface
    Public Interface IParameter
        ReadOnly Property Name() As String
        Property Value() As Double
    End Interface
    Public Interface IPoint
        Inherits IGeometry
        Sub PutCoords(ByVal X As Double, ByVal Y As Double)
        Property X() As Double
        Property Y() As Double
    End Interface
    Public Interface IPointCollection
        Sub AddPoint(ByVal inPoint As IPoint, Optional ByRef before As Object = Nothing, Optional ByRef after As Object = Nothing)
    End Interface
    ''' <summary>
    ''' Here IPolygon adds nothing to IGeometry, whereas in the host it extends IPolycurve and
    ''' ICurve and so has members such as Length.
    ''' </summary>
    Public Interface IPolygon
        Inherits IGeometry
    End Interface
    ''' <summary>
    ''' Here IPolyline extends IGeometry directly and declares Length and QueryPoint itself, whereas
    ''' in the host both come from ICurve, which IPolyline extends through IPolycurve.
    ''' </summary>
    Public Interface IPolyline
        Inherits IGeometry
        ReadOnly Property Length() As Double
        Sub QueryPoint(ByVal extension As esriSegmentExtension, ByVal DistanceAlongCurve As Double, ByVal asRatio As Boolean, ByVal outPoint As IPoint)
    End Interface
    Public Interface IPrimeMeridian
        ReadOnly Property FactoryCode() As Integer
        ReadOnly Property Longitude() As Double
        ReadOnly Property Name() As String
    End Interface
    Public Interface IProjectedCoordinateSystem
        Inherits ISpatialReference
        ReadOnly Property GeographicCoordinateSystem() As IGeographicCoordinateSystem
    End Interface
    Public Interface IProjectedCoordinateSystem4GEN
        Inherits IProjectedCoordinateSystem
        ReadOnly Property CoordinateUnit() As ILinearUnit
        ReadOnly Property FactoryCode() As Integer
        ReadOnly Property FalseEasting() As Double
        ReadOnly Property FalseNorthing() As Double
        Sub GetParameters(ByRef parameters() As IParameter)
        ReadOnly Property Projection() As IProjection
    End Interface
    Public Interface IProjection
        ReadOnly Property Classification() As String
        ReadOnly Property FactoryCode() As Integer
        ReadOnly Property Name() As String
    End Interface
    Public Interface IProximityOperator
        Function ReturnDistance(ByVal other As IGeometry) As Double
        Function ReturnNearestPoint(ByVal p As IPoint, ByVal extension As esriSegmentExtension) As IPoint
    End Interface
    Public Interface ISpatialReference
        Sub GetDomain(ByRef XMin As Double, ByRef XMax As Double, ByRef YMin As Double, ByRef YMax As Double)
        Sub GetFalseOriginAndUnits(ByRef falseX As Double, ByRef falseY As Double, ByRef xyUnits As Double)
        Sub GetMDomain(ByRef outMMin As Double, ByRef outMMax As Double)
        Sub GetMFalseOriginAndUnits(ByRef falseM As Double, ByRef mUnits As Double)
        Sub GetZDomain(ByRef outZMin As Double, ByRef outZMax As Double)
        Sub GetZFalseOriginAndUnits(ByRef falseZ As Double, ByRef zUnits As Double)
        Function HasMPrecision() As Boolean
        Function HasXYPrecision() As Boolean
        Function HasZPrecision() As Boolean
        ReadOnly Property Name() As String
        Sub SetDomain(ByVal XMin As Double, ByVal XMax As Double, ByVal YMin As Double, ByVal YMax As Double)
    End Interface
    Public Interface ISpheroid
        ReadOnly Property Flattening() As Double
        ReadOnly Property Name() As String
        ReadOnly Property SemiMajorAxis() As Double
        ReadOnly Property SemiMinorAxis() As Double
    End Interface
    Public Interface ITopologicalOperator
        Function Buffer(ByVal distance As Double) As IGeometry
    End Interface
    Public Interface ITransform2D
        Sub Move(ByVal dx As Double, ByVal dy As Double)
    End Interface
    Public Interface IUnknownCoordinateSystem
        Inherits ISpatialReference
    End Interface
    Public Interface IZAware
        Sub DropZs()
        Property ZAware() As Boolean
    End Interface
    Public Enum esriGeometryHitPartType
        esriGeometryPartBoundary
    End Enum
    ''' <summary>
    ''' Only seven geometry types are declared here, whereas the host's enum has more, such as
    ''' esriGeometryRing and esriGeometryLine.
    ''' </summary>
    Public Enum esriGeometryType
        esriGeometryNull = 0
        esriGeometryPoint = 1
        esriGeometryMultipoint = 2
        esriGeometryPolyline = 3
        esriGeometryPolygon = 4
        esriGeometryEnvelope = 5
        esriGeometryBag = 17
    End Enum
    Public Enum esriSegmentExtension
        esriNoExtension = 0
        esriExtendAtFrom = 2
        esriExtendTangents = 5
    End Enum
End Namespace
