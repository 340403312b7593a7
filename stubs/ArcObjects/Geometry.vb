' Stand-in for the host's object library (ArcObjects), namespace Geometry: only what the add-in calls.
Namespace Global.ESRI.ArcGIS.Geometry
    Public Class Envelope
    End Class
    Public Class GeometryBag
    End Class
    Public Interface IAngularUnit
        ReadOnly Property Name() As String
    End Interface
    Public Interface IArea
        Sub QueryLabelPoint(Optional a0 As Object = Nothing)
    End Interface
    Public Interface IDatum
        ReadOnly Property Name() As String
        ReadOnly Property Spheroid() As Global.ESRI.ArcGIS.Geometry.ISpheroid
    End Interface
    Public Interface IEnvelope
        ReadOnly Property Envelope() As Object
        Sub Expand(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        Sub Project(Optional a0 As Object = Nothing)
        Property XMax() As Integer
        Property XMin() As Integer
        Property YMax() As Integer
        Property YMin() As Integer
    End Interface
    Public Interface IGeographicCoordinateSystem
        ReadOnly Property CoordinateUnit() As Global.ESRI.ArcGIS.Geometry.IAngularUnit
        ReadOnly Property Datum() As Global.ESRI.ArcGIS.Geometry.IDatum
        ReadOnly Property Name() As String
        ReadOnly Property PrimeMeridian() As Global.ESRI.ArcGIS.Geometry.IPrimeMeridian
    End Interface
    Public Interface IGeometry
    End Interface
    Public Interface IGeometryBag
        ReadOnly Property Envelope() As Global.ESRI.ArcGIS.Geometry.IEnvelope
    End Interface
    Public Interface IGeometryCollection
        Sub AddGeometry(Optional a0 As Object = Nothing)
    End Interface
    Public Interface ILinearUnit
        ReadOnly Property ConversionFactor() As Object
        ReadOnly Property Name() As String
    End Interface
    Public Interface IParameter
        ReadOnly Property Name() As String
        ReadOnly Property Value() As Object
    End Interface
    Public Interface IPoint
        Sub Project(Optional a0 As Object = Nothing)
        Sub PutCoords(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Property X() As Double
        Property Y() As Double
    End Interface
    Public Interface IPointCollection
    End Interface
    Public Interface IPolygon
    End Interface
    Public Interface IPolyline
        ReadOnly Property Length() As Double
        Sub QueryPoint(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing)
    End Interface
    Public Interface IPrimeMeridian
        ReadOnly Property FactoryCode() As Object
        ReadOnly Property Longitude() As Object
        ReadOnly Property Name() As String
    End Interface
    Public Interface IProjectedCoordinateSystem
        ReadOnly Property GeographicCoordinateSystem() As Global.ESRI.ArcGIS.Geometry.IGeographicCoordinateSystem
    End Interface
    Public Interface IProjectedCoordinateSystem4GEN
        ReadOnly Property CoordinateUnit() As Global.ESRI.ArcGIS.Geometry.ILinearUnit
        ReadOnly Property FactoryCode() As Object
        ReadOnly Property FalseEasting() As Object
        ReadOnly Property FalseNorthing() As Object
        ReadOnly Property GeographicCoordinateSystem() As Global.ESRI.ArcGIS.Geometry.IGeographicCoordinateSystem
        Sub GetParameters(Optional a0 As Object = Nothing)
        ReadOnly Property Projection() As Global.ESRI.ArcGIS.Geometry.IProjection
    End Interface
    Public Interface IProjection
        ReadOnly Property Classification() As Object
        ReadOnly Property FactoryCode() As Object
        ReadOnly Property Name() As String
    End Interface
    Public Interface IProximityOperator
        Function ReturnDistance(Optional a0 As Object = Nothing) As Double
        Function ReturnNearestPoint(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing) As Global.ESRI.ArcGIS.Geometry.IPoint
    End Interface
    Public Interface ISpatialReference
        Sub GetDomain(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing)
        Sub GetFalseOriginAndUnits(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing)
        Sub GetMDomain(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Sub GetMFalseOriginAndUnits(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Sub GetZDomain(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        Sub GetZFalseOriginAndUnits(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
        ReadOnly Property HasMPrecision() As Boolean
        ReadOnly Property HasXYPrecision() As Boolean
        ReadOnly Property HasZPrecision() As Boolean
        ReadOnly Property Name() As String
        Sub SetDomain(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing)
    End Interface
    Public Interface ISpheroid
        ReadOnly Property Flattening() As Object
        ReadOnly Property Name() As String
        ReadOnly Property SemiMajorAxis() As Object
        ReadOnly Property SemiMinorAxis() As Object
    End Interface
    Public Interface ITopologicalOperator
        Function Buffer(Optional a0 As Object = Nothing) As Global.ESRI.ArcGIS.Geometry.IGeometry
    End Interface
    Public Interface ITransform2D
        Sub Move(Optional a0 As Object = Nothing, Optional a1 As Object = Nothing)
    End Interface
    Public Interface IUnknownCoordinateSystem
    End Interface
    Public Interface IZAware
        Sub DropZs()
        Property ZAware() As Boolean
    End Interface
    Public Class Point
    End Class
    Public Class PointClass
    End Class
    Public Enum esriGeometryHitPartType
        esriGeometryPartBoundary
    End Enum
    Public Enum esriGeometryType
        esriGeometryPoint
        esriGeometryPolygon
    End Enum
    Public Enum esriSegmentExtension
        esriExtendAtFrom
        esriExtendTangents
        esriNoExtension
    End Enum
End Namespace
