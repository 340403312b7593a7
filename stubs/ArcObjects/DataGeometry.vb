' Stand-in for the host's object library (ArcObjects), namespace Geometry: points, multipoints, polylines, polygons,
' envelopes, geometry bags and spatial references. It is not the host's library: a plain replacement written from the
' add-in's calls. Geometries are lists of parts of (x, y) points; relational tests are plain (point in polygon, segment
' crossing, distances); a buffer is the envelope grown by the distance; Project hands the points on to the ProjNET
' package. Spatial references are kept as their WKT text ("PROJCS[...]", "GEOGCS[...]").
Imports System.Globalization
Imports ProjNet.CoordinateSystems
Imports ProjNet.CoordinateSystems.Transformations

Namespace Global.ESRI.ArcGIS.Geometry

    ''' <summary>What all geometries share: parts of points, spatial reference, envelope, buffer, distance, move.</summary>
    Public MustInherit Class GeometryBase
        Implements IGeometry, ITopologicalOperator, IProximityOperator, ITransform2D, IZAware
        Friend Parts As New List(Of List(Of Double()))
        Private m_sr As ISpatialReference
        Private m_zAware As Boolean

        Friend MustOverride Function Kind() As esriGeometryType

        Private ReadOnly Property GeometryType() As esriGeometryType Implements IGeometry.GeometryType
            Get
                Return Kind()
            End Get
        End Property

        Friend Function AllPoints() As IEnumerable(Of Double())
            Dim l As New List(Of Double())
            For Each p As List(Of Double()) In Parts
                l.AddRange(p)
            Next
            Return l
        End Function

        Public ReadOnly Property Envelope() As IEnvelope Implements IGeometry.Envelope
            Get
                Dim e() As Double = GeoUtil.Bounds(Me)
                Dim env As New Envelope()
                If e IsNot Nothing Then env.PutCoords(e(0), e(1), e(2), e(3))
                env.SpatialReference = m_sr
                Return env
            End Get
        End Property

        Public Overridable ReadOnly Property IsEmpty() As Boolean
            Get
                For Each p As List(Of Double()) In Parts
                    If p.Count > 0 Then Return False
                Next
                Return True
            End Get
        End Property

        Public Property SpatialReference() As ISpatialReference Implements IGeometry.SpatialReference
            Get
                Return m_sr
            End Get
            Set(ByVal value As ISpatialReference)
                m_sr = value
            End Set
        End Property

        ''' <summary>
        ''' The points carried from the geometry's reference to the new one by ProjNET (from the WKT of both); a geometry
        ''' without a reference (or of the same one) keeps its coordinates and takes the new reference.
        ''' </summary>
        Public Sub Project(ByVal newReferenceSystem As ISpatialReference) Implements IGeometry.Project
            Dim fromWkt As String = SpatialReferenceBase.ToText(m_sr), toWkt As String = SpatialReferenceBase.ToText(newReferenceSystem)
            If fromWkt <> "" AndAlso toWkt <> "" AndAlso fromWkt <> toWkt Then
                Dim f As New CoordinateSystemFactory()
                Dim t As MathTransform = New CoordinateTransformationFactory().CreateFromCoordinateSystems(f.CreateFromWkt(fromWkt), f.CreateFromWkt(toWkt)).MathTransform
                For Each p As List(Of Double()) In Parts
                    For Each xy As Double() In p
                        Dim r() As Double = t.Transform(New Double() {xy(0), xy(1)})
                        xy(0) = r(0)
                        xy(1) = r(1)
                    Next
                Next
                PartsChanged()
            End If
            m_sr = newReferenceSystem
        End Sub

        ''' <summary>The envelope grown by the distance, as a polygon.</summary>
        Public Function Buffer(ByVal distance As Double) As IGeometry Implements ITopologicalOperator.Buffer
            Dim e() As Double = GeoUtil.Bounds(Me)
            Dim pg As New Polygon()
            pg.SpatialReference = m_sr
            If e Is Nothing Then Return pg
            pg.Parts.Add(GeoUtil.RectRing(e(0) - distance, e(1) - distance, e(2) + distance, e(3) + distance))
            Return pg
        End Function

        Public Function ReturnDistance(ByVal other As IGeometry) As Double Implements IProximityOperator.ReturnDistance
            Return GeoUtil.Distance(Me, CType(other, GeometryBase))
        End Function

        ''' <summary>
        ''' The extension argument is ignored: the result always lies on the geometry's own
        ''' segments, or is the input point when it falls inside an area. ArcObjects' extension
        ''' values can put it on the extended end segments instead.
        ''' </summary>
        Public Function ReturnNearestPoint(ByVal p As IPoint, ByVal extension As esriSegmentExtension) As IPoint Implements IProximityOperator.ReturnNearestPoint
            Dim n() As Double = GeoUtil.NearestOnGeometry(Me, p.X, p.Y)
            Dim r As New Point()
            r.PutCoords(n(0), n(1))
            r.SpatialReference = m_sr
            Return r
        End Function

        Public Sub Move(ByVal dx As Double, ByVal dy As Double) Implements ITransform2D.Move
            For Each p As List(Of Double()) In Parts
                For Each xy As Double() In p
                    xy(0) += dx
                    xy(1) += dy
                Next
            Next
            PartsChanged()
        End Sub

        ''' <summary>Called after the points were changed in place.</summary>
        Friend Overridable Sub PartsChanged()
        End Sub

        Public Property ZAware() As Boolean Implements IZAware.ZAware
            Get
                Return m_zAware
            End Get
            Set(ByVal value As Boolean)
                m_zAware = value
            End Set
        End Property

        Public Sub DropZs() Implements IZAware.DropZs
        End Sub

        ''' <summary>A deep copy (same class, same points, same reference).</summary>
        Friend Function Copy() As GeometryBase
            Dim g As GeometryBase = CType(Activator.CreateInstance(Me.GetType()), GeometryBase)
            g.Parts.Clear()
            For Each p As List(Of Double()) In Parts
                Dim np As New List(Of Double())
                For Each xy As Double() In p
                    np.Add(New Double() {xy(0), xy(1)})
                Next
                g.Parts.Add(np)
            Next
            g.m_sr = m_sr
            g.m_zAware = m_zAware
            g.PartsChanged()
            Return g
        End Function
    End Class

    Public Class Point
        Inherits GeometryBase
        Implements IPoint

        Public Sub New()
            Parts.Add(New List(Of Double()) From {New Double() {Double.NaN, Double.NaN}})
        End Sub

        Friend Overrides Function Kind() As esriGeometryType
            Return esriGeometryType.esriGeometryPoint
        End Function

        Public Overrides ReadOnly Property IsEmpty() As Boolean
            Get
                Return Double.IsNaN(X)
            End Get
        End Property

        Public Sub PutCoords(ByVal X As Double, ByVal Y As Double) Implements IPoint.PutCoords
            Parts(0)(0)(0) = X
            Parts(0)(0)(1) = Y
        End Sub

        Public Property X() As Double Implements IPoint.X
            Get
                Return Parts(0)(0)(0)
            End Get
            Set(ByVal value As Double)
                Parts(0)(0)(0) = value
            End Set
        End Property

        Public Property Y() As Double Implements IPoint.Y
            Get
                Return Parts(0)(0)(1)
            End Get
            Set(ByVal value As Double)
                Parts(0)(0)(1) = value
            End Set
        End Property
    End Class

    Public Class PointClass
        Inherits Point
    End Class

    ''' <summary>Geometries built from points in parts: multipoint (one part), polyline (paths), polygon (rings).</summary>
    Public MustInherit Class PointsGeometry
        Inherits GeometryBase
        Implements IPointCollection, IGeometryCollection

        ''' <summary>
        ''' before and after are ignored, so the point always goes at the end of the last part.
        ''' ArcObjects inserts it before or after the given index instead.
        ''' </summary>
        Public Sub AddPoint(ByVal inPoint As IPoint, Optional ByRef before As Object = Nothing, Optional ByRef after As Object = Nothing) Implements IPointCollection.AddPoint
            If Parts.Count = 0 Then Parts.Add(New List(Of Double()))
            Parts(Parts.Count - 1).Add(New Double() {inPoint.X, inPoint.Y})
        End Sub

        ''' <summary>Adds the parts of another geometry (a path, ring, polyline or polygon) as parts of this one.</summary>
        Public Sub AddGeometry(ByVal inGeometry As IGeometry, Optional ByRef before As Object = Nothing, Optional ByRef after As Object = Nothing) Implements IGeometryCollection.AddGeometry
            ' before and after are ignored here, so the copied parts always go at the end.
            ' ArcObjects places them before or after the given index instead.
            For Each p As List(Of Double()) In CType(inGeometry, GeometryBase).Copy().Parts
                Parts.Add(p)
            Next
        End Sub
    End Class

    Public Class Multipoint
        Inherits PointsGeometry
        Friend Overrides Function Kind() As esriGeometryType
            Return esriGeometryType.esriGeometryMultipoint
        End Function
    End Class

    Public Class Polyline
        Inherits PointsGeometry
        Implements IPolyline

        Friend Overrides Function Kind() As esriGeometryType
            Return esriGeometryType.esriGeometryPolyline
        End Function

        Public ReadOnly Property Length() As Double Implements IPolyline.Length
            Get
                Dim l As Double = 0
                For Each p As List(Of Double()) In Parts
                    For i As Integer = 1 To p.Count - 1
                        l += GeoUtil.Dist(p(i - 1), p(i))
                    Next
                Next
                Return l
            End Get
        End Property

        ''' <summary>The point at a distance (or ratio of the length) along the line; past the ends on the end segment's tangent when extended.</summary>
        Public Sub QueryPoint(ByVal extension As esriSegmentExtension, ByVal DistanceAlongCurve As Double, ByVal asRatio As Boolean, ByVal outPoint As IPoint) Implements IPolyline.QueryPoint
            outPoint.SpatialReference = SpatialReference
            ' All parts are walked as one chain of points, so the gap from one part's last point
            ' to the next part's first point counts as a segment. ArcObjects measures only along
            ' the parts themselves. For example, two one-segment parts (0,0)-(3,0) and
            ' (10,0)-(14,0) at distance 5 give a point on the gap (3,0)-(10,0), not on the second
            ' part.
            Dim pts As New List(Of Double())(AllPoints())
            If pts.Count = 0 Then Return
            Dim d As Double = If(asRatio, DistanceAlongCurve * Length, DistanceAlongCurve)
            If pts.Count = 1 Then outPoint.PutCoords(pts(0)(0), pts(0)(1)) : Return
            Dim i As Integer = 1
            Do While i < pts.Count - 1
                Dim sl As Double = GeoUtil.Dist(pts(i - 1), pts(i))
                If d <= sl Then Exit Do
                d -= sl
                i += 1
            Loop
            Dim a() As Double = pts(i - 1), b() As Double = pts(i)
            Dim segLen As Double = GeoUtil.Dist(a, b)
            Dim t As Double = If(segLen = 0, 0, d / segLen)
            ' Any extension value other than esriNoExtension lets t go below 0 or above 1, so the
            ' line is extended at both ends. In ArcObjects the extension value chooses which end
            ' is extended.
            If extension = esriSegmentExtension.esriNoExtension Then t = Math.Max(0, Math.Min(1, t))
            outPoint.PutCoords(a(0) + t * (b(0) - a(0)), a(1) + t * (b(1) - a(1)))
        End Sub

    End Class

    Public Class Polygon
        Inherits PointsGeometry
        Implements IPolygon, IArea

        Friend Overrides Function Kind() As esriGeometryType
            Return esriGeometryType.esriGeometryPolygon
        End Function

        ''' <summary>Sum of the rings' areas; rings are taken clockwise as outer rings and counter-clockwise as holes.</summary>
        Public ReadOnly Property Area() As Double Implements IArea.Area
            Get
                Dim a As Double = 0
                For Each r As List(Of Double()) In Parts
                    a -= GeoUtil.SignedArea(r)
                Next
                Return Math.Abs(a)
            End Get
        End Property

        ''' <summary>A point inside the polygon: the centroid when inside, else the middle of the widest inside run across it.</summary>
        Public Sub QueryLabelPoint(ByVal LabelPoint As IPoint) Implements IArea.QueryLabelPoint
            LabelPoint.SpatialReference = SpatialReference
            Dim c() As Double = GeoUtil.Centroid(Parts)
            If Not GeoUtil.InRings(Parts, c(0), c(1)) Then c = GeoUtil.InsidePoint(Parts, c(1))
            LabelPoint.PutCoords(c(0), c(1))
        End Sub
    End Class

    Public Class Envelope
        Inherits GeometryBase
        Implements IEnvelope, IArea
        Private m_xmin As Double = Double.NaN, m_ymin As Double = Double.NaN, m_xmax As Double = Double.NaN, m_ymax As Double = Double.NaN

        Friend Overrides Function Kind() As esriGeometryType
            Return esriGeometryType.esriGeometryEnvelope
        End Function

        Friend Overrides Sub PartsChanged()
            Dim e() As Double = GeoUtil.Bounds(Me)
            If e IsNot Nothing Then m_xmin = e(0) : m_ymin = e(1) : m_xmax = e(2) : m_ymax = e(3)
        End Sub

        Private Sub Sync()
            Parts.Clear()
            If Not Double.IsNaN(m_xmin) AndAlso Not Double.IsNaN(m_ymin) AndAlso Not Double.IsNaN(m_xmax) AndAlso Not Double.IsNaN(m_ymax) Then
                Parts.Add(GeoUtil.RectRing(m_xmin, m_ymin, m_xmax, m_ymax))
            End If
        End Sub

        Public Sub PutCoords(ByVal XMin As Double, ByVal YMin As Double, ByVal XMax As Double, ByVal YMax As Double) Implements IEnvelope.PutCoords
            m_xmin = XMin : m_ymin = YMin : m_xmax = XMax : m_ymax = YMax
            Sync()
        End Sub

        Public Sub Expand(ByVal dx As Double, ByVal dy As Double, ByVal asRatio As Boolean) Implements IEnvelope.Expand
            If asRatio Then
                Dim w As Double = (m_xmax - m_xmin) * (dx - 1) / 2, h As Double = (m_ymax - m_ymin) * (dy - 1) / 2
                PutCoords(m_xmin - w, m_ymin - h, m_xmax + w, m_ymax + h)
            Else
                PutCoords(m_xmin - dx, m_ymin - dy, m_xmax + dx, m_ymax + dy)
            End If
        End Sub

        Public Property XMin() As Double Implements IEnvelope.XMin
            Get
                Return m_xmin
            End Get
            Set(ByVal value As Double)
                m_xmin = value : Sync()
            End Set
        End Property

        Public Property XMax() As Double Implements IEnvelope.XMax
            Get
                Return m_xmax
            End Get
            Set(ByVal value As Double)
                m_xmax = value : Sync()
            End Set
        End Property

        Public Property YMin() As Double Implements IEnvelope.YMin
            Get
                Return m_ymin
            End Get
            Set(ByVal value As Double)
                m_ymin = value : Sync()
            End Set
        End Property

        Public Property YMax() As Double Implements IEnvelope.YMax
            Get
                Return m_ymax
            End Get
            Set(ByVal value As Double)
                m_ymax = value : Sync()
            End Set
        End Property

        Public ReadOnly Property Width() As Double
            Get
                Return m_xmax - m_xmin
            End Get
        End Property

        Public ReadOnly Property Height() As Double
            Get
                Return m_ymax - m_ymin
            End Get
        End Property

        Public ReadOnly Property Area() As Double Implements IArea.Area
            Get
                Return Width * Height
            End Get
        End Property

        Public Sub QueryLabelPoint(ByVal LabelPoint As IPoint) Implements IArea.QueryLabelPoint
            LabelPoint.PutCoords((m_xmin + m_xmax) / 2, (m_ymin + m_ymax) / 2)
        End Sub
    End Class

    ''' <summary>A collection of whole geometries.</summary>
    Public Class GeometryBag
        Inherits GeometryBase
        Implements IGeometryBag, IGeometryCollection
        Friend ReadOnly Items As New List(Of GeometryBase)

        Friend Overrides Function Kind() As esriGeometryType
            Return esriGeometryType.esriGeometryBag
        End Function

        ''' <summary>
        ''' before and after are ignored, so the geometry always goes at the end of the bag.
        ''' ArcObjects inserts it before or after the given index instead.
        ''' </summary>
        Public Sub AddGeometry(ByVal inGeometry As IGeometry, Optional ByRef before As Object = Nothing, Optional ByRef after As Object = Nothing) Implements IGeometryCollection.AddGeometry
            Dim g As GeometryBase = CType(inGeometry, GeometryBase)
            Items.Add(g)
            Parts.AddRange(g.Parts)
        End Sub

    End Class

    ''' <summary>Plain planar geometry: bounds, areas, point in polygon, crossings, distances, and the text form.</summary>
    Friend Module GeoUtil
        Friend Function Dist(ByVal a() As Double, ByVal b() As Double) As Double
            Return Math.Sqrt((a(0) - b(0)) ^ 2 + (a(1) - b(1)) ^ 2)
        End Function

        Friend Function RectRing(ByVal x0 As Double, ByVal y0 As Double, ByVal x1 As Double, ByVal y1 As Double) As List(Of Double())
            ' clockwise, closed
            Return New List(Of Double()) From {New Double() {x0, y0}, New Double() {x0, y1}, New Double() {x1, y1}, New Double() {x1, y0}, New Double() {x0, y0}}
        End Function

        ''' <summary>xmin, ymin, xmax, ymax; Nothing when empty.</summary>
        Friend Function Bounds(ByVal g As GeometryBase) As Double()
            Dim e() As Double = Nothing
            For Each xy As Double() In g.AllPoints()
                If Double.IsNaN(xy(0)) Then Continue For
                If e Is Nothing Then
                    e = New Double() {xy(0), xy(1), xy(0), xy(1)}
                Else
                    e(0) = Math.Min(e(0), xy(0)) : e(1) = Math.Min(e(1), xy(1))
                    e(2) = Math.Max(e(2), xy(0)) : e(3) = Math.Max(e(3), xy(1))
                End If
            Next
            Return e
        End Function

        Friend Function SignedArea(ByVal r As List(Of Double())) As Double
            Dim a As Double = 0
            For i As Integer = 0 To r.Count - 1
                Dim p() As Double = r(i), q() As Double = r((i + 1) Mod r.Count)
                a += p(0) * q(1) - q(0) * p(1)
            Next
            Return a / 2
        End Function

        Friend Function Centroid(ByVal rings As List(Of List(Of Double()))) As Double()
            Dim ax As Double = 0, ay As Double = 0, at As Double = 0
            For Each r As List(Of Double()) In rings
                For i As Integer = 0 To r.Count - 1
                    Dim p() As Double = r(i), q() As Double = r((i + 1) Mod r.Count)
                    Dim c As Double = p(0) * q(1) - q(0) * p(1)
                    at += c
                    ax += (p(0) + q(0)) * c
                    ay += (p(1) + q(1)) * c
                Next
            Next
            If Math.Abs(at) < 1.0E-30 Then
                Dim n As Integer = 0
                ax = 0 : ay = 0
                For Each r As List(Of Double()) In rings
                    For Each p As Double() In r
                        ax += p(0) : ay += p(1) : n += 1
                    Next
                Next
                If n = 0 Then Return New Double() {Double.NaN, Double.NaN}
                Return New Double() {ax / n, ay / n}
            End If
            Return New Double() {ax / (3 * at), ay / (3 * at)}
        End Function

        ''' <summary>Even-odd rule over all rings.</summary>
        Friend Function InRings(ByVal rings As List(Of List(Of Double())), ByVal x As Double, ByVal y As Double) As Boolean
            Dim inside As Boolean = False
            For Each r As List(Of Double()) In rings
                Dim n As Integer = r.Count
                For i As Integer = 0 To n - 1
                    Dim p() As Double = r(i), q() As Double = r((i + 1) Mod n)
                    If (p(1) > y) <> (q(1) > y) Then
                        Dim xc As Double = p(0) + (y - p(1)) * (q(0) - p(0)) / (q(1) - p(1))
                        If x < xc Then inside = Not inside
                    End If
                Next
            Next
            Return inside
        End Function

        ''' <summary>The middle of the widest inside run on the horizontal line at y.</summary>
        Friend Function InsidePoint(ByVal rings As List(Of List(Of Double())), ByVal y As Double) As Double()
            Dim xs As New List(Of Double)
            For Each r As List(Of Double()) In rings
                For i As Integer = 0 To r.Count - 1
                    Dim p() As Double = r(i), q() As Double = r((i + 1) Mod r.Count)
                    If (p(1) > y) <> (q(1) > y) Then xs.Add(p(0) + (y - p(1)) * (q(0) - p(0)) / (q(1) - p(1)))
                Next
            Next
            xs.Sort()
            Dim best() As Double = Nothing, w As Double = -1
            For i As Integer = 0 To xs.Count - 2 Step 2
                If xs(i + 1) - xs(i) > w Then w = xs(i + 1) - xs(i) : best = New Double() {(xs(i) + xs(i + 1)) / 2, y}
            Next
            If best Is Nothing Then Return Centroid(rings)
            Return best
        End Function

        Private Function Segments(ByVal g As GeometryBase) As List(Of Double()())
            Dim s As New List(Of Double()())
            For Each p As List(Of Double()) In g.Parts
                For i As Integer = 1 To p.Count - 1
                    s.Add(New Double()() {p(i - 1), p(i)})
                Next
            Next
            Return s
        End Function

        Private Function Cross(ByVal o() As Double, ByVal a() As Double, ByVal b() As Double) As Double
            Return (a(0) - o(0)) * (b(1) - o(1)) - (a(1) - o(1)) * (b(0) - o(0))
        End Function

        Private Function SegCross(ByVal a() As Double, ByVal b() As Double, ByVal c() As Double, ByVal d() As Double) As Boolean
            Dim d1 As Double = Cross(c, d, a), d2 As Double = Cross(c, d, b), d3 As Double = Cross(a, b, c), d4 As Double = Cross(a, b, d)
            If ((d1 > 0 AndAlso d2 < 0) OrElse (d1 < 0 AndAlso d2 > 0)) AndAlso ((d3 > 0 AndAlso d4 < 0) OrElse (d3 < 0 AndAlso d4 > 0)) Then Return True
            Return SegDist(a, c, d) < 1.0E-9 OrElse SegDist(b, c, d) < 1.0E-9 OrElse SegDist(c, a, b) < 1.0E-9 OrElse SegDist(d, a, b) < 1.0E-9
        End Function

        Friend Function NearestOnSeg(ByVal p() As Double, ByVal a() As Double, ByVal b() As Double) As Double()
            Dim dx As Double = b(0) - a(0), dy As Double = b(1) - a(1)
            Dim l2 As Double = dx * dx + dy * dy
            Dim t As Double = If(l2 = 0, 0, ((p(0) - a(0)) * dx + (p(1) - a(1)) * dy) / l2)
            t = Math.Max(0, Math.Min(1, t))
            Return New Double() {a(0) + t * dx, a(1) + t * dy}
        End Function

        Private Function SegDist(ByVal p() As Double, ByVal a() As Double, ByVal b() As Double) As Double
            Return Dist(p, NearestOnSeg(p, a, b))
        End Function

        Private Function IsArea(ByVal g As GeometryBase) As Boolean
            Return TypeOf g Is Polygon OrElse TypeOf g Is Envelope
        End Function

        Friend Function NearestOnGeometry(ByVal g As GeometryBase, ByVal x As Double, ByVal y As Double) As Double()
            Dim p() As Double = {x, y}
            If IsArea(g) AndAlso InRings(g.Parts, x, y) Then Return p
            Dim best() As Double = Nothing, bd As Double = Double.MaxValue
            Dim segs As List(Of Double()()) = Segments(g)
            If segs.Count = 0 Then
                For Each q As Double() In g.AllPoints()
                    If Dist(p, q) < bd Then bd = Dist(p, q) : best = q
                Next
            Else
                For Each s As Double()() In segs
                    Dim q() As Double = NearestOnSeg(p, s(0), s(1))
                    If Dist(p, q) < bd Then bd = Dist(p, q) : best = q
                Next
            End If
            If best Is Nothing Then Return p
            Return New Double() {best(0), best(1)}
        End Function

        ''' <summary>Planar distance between two geometries (0 when they touch or overlap).</summary>
        Friend Function Distance(ByVal a As GeometryBase, ByVal b As GeometryBase) As Double
            If Intersects(a, b) Then Return 0
            Dim d As Double = Double.MaxValue
            For Each p As Double() In a.AllPoints()
                d = Math.Min(d, Dist(p, NearestOnGeometry(b, p(0), p(1))))
            Next
            For Each p As Double() In b.AllPoints()
                d = Math.Min(d, Dist(p, NearestOnGeometry(a, p(0), p(1))))
            Next
            Return d
        End Function

        Friend Function Intersects(ByVal a As GeometryBase, ByVal b As GeometryBase) As Boolean
            Dim ea() As Double = Bounds(a), eb() As Double = Bounds(b)
            If ea Is Nothing OrElse eb Is Nothing Then Return False
            If ea(0) > eb(2) + 1.0E-9 OrElse eb(0) > ea(2) + 1.0E-9 OrElse ea(1) > eb(3) + 1.0E-9 OrElse eb(1) > ea(3) + 1.0E-9 Then Return False
            If IsArea(b) Then
                For Each p As Double() In a.AllPoints()
                    If InRings(b.Parts, p(0), p(1)) Then Return True
                Next
            End If
            If IsArea(a) Then
                For Each p As Double() In b.AllPoints()
                    If InRings(a.Parts, p(0), p(1)) Then Return True
                Next
            End If
            Dim sa As List(Of Double()()) = Segments(a), sb As List(Of Double()()) = Segments(b)
            For Each s As Double()() In sa
                For Each t As Double()() In sb
                    If SegCross(s(0), s(1), t(0), t(1)) Then Return True
                Next
            Next
            ' points against lines or points
            For Each p As Double() In If(sa.Count = 0, a.AllPoints(), New List(Of Double()))
                For Each t As Double()() In sb
                    If SegDist(p, t(0), t(1)) < 1.0E-9 Then Return True
                Next
                If sb.Count = 0 Then
                    For Each q As Double() In b.AllPoints()
                        If Dist(p, q) < 1.0E-9 Then Return True
                    Next
                End If
            Next
            For Each p As Double() In If(sb.Count = 0, b.AllPoints(), New List(Of Double()))
                For Each t As Double()() In sa
                    If SegDist(p, t(0), t(1)) < 1.0E-9 Then Return True
                Next
            Next
            Return False
        End Function

        ''' <summary>a lies inside b: every vertex of a in (or on) b's area, or on b when b is not an area.</summary>
        Friend Function Within(ByVal a As GeometryBase, ByVal b As GeometryBase) As Boolean
            Dim any As Boolean = False
            For Each p As Double() In a.AllPoints()
                any = True
                If IsArea(b) Then
                    If Not InRings(b.Parts, p(0), p(1)) AndAlso Dist(p, NearestOnGeometry(b, p(0), p(1))) > 1.0E-9 Then Return False
                Else
                    Dim pt As New Point()
                    pt.PutCoords(p(0), p(1))
                    If Not Intersects(pt, b) Then Return False
                End If
            Next
            Return any
        End Function

        ' ---- text form (WKT-like): POINT (x y), MULTIPOINT ((x y), ...), MULTILINESTRING ((x y, ...), ...), POLYGON ((x y, ...), ...)
        Private Function N(ByVal d As Double) As String
            Return d.ToString("R", CultureInfo.InvariantCulture)
        End Function

        Private Function PartText(ByVal p As List(Of Double())) As String
            Dim s As New List(Of String)
            For Each xy As Double() In p
                s.Add(N(xy(0)) & " " & N(xy(1)))
            Next
            Return "(" & String.Join(", ", s) & ")"
        End Function

        Friend Function ToText(ByVal g As Object) As String
            Dim gb As GeometryBase = TryCast(g, GeometryBase)
            If gb Is Nothing OrElse gb.IsEmpty Then Return Nothing
            Dim ps As New List(Of String)
            Select Case gb.Kind()
                Case esriGeometryType.esriGeometryPoint
                    Return "POINT (" & N(gb.Parts(0)(0)(0)) & " " & N(gb.Parts(0)(0)(1)) & ")"
                Case esriGeometryType.esriGeometryMultipoint
                    For Each xy As Double() In gb.AllPoints()
                        ps.Add("(" & N(xy(0)) & " " & N(xy(1)) & ")")
                    Next
                    Return "MULTIPOINT (" & String.Join(", ", ps) & ")"
                Case esriGeometryType.esriGeometryPolyline
                    For Each p As List(Of Double()) In gb.Parts
                        ps.Add(PartText(p))
                    Next
                    Return "MULTILINESTRING (" & String.Join(", ", ps) & ")"
                Case Else
                    For Each p As List(Of Double()) In gb.Parts
                        ps.Add(PartText(p))
                    Next
                    Return "POLYGON (" & String.Join(", ", ps) & ")"
            End Select
        End Function

        Friend Function FromText(ByVal s As Object) As GeometryBase
            If s Is Nothing OrElse IsDBNull(s) Then Return Nothing
            Dim t As String = CStr(s).Trim()
            If t = "" Then Return Nothing
            Dim k As Integer = t.IndexOf("("c)
            If k < 0 Then Return Nothing
            Dim kind As String = t.Substring(0, k).Trim().ToUpperInvariant()
            Dim g As GeometryBase
            Select Case kind
                Case "POINT" : g = New Point()
                Case "MULTIPOINT" : g = New Multipoint()
                Case "MULTILINESTRING", "LINESTRING" : g = New Polyline()
                Case Else : g = New Polygon()
            End Select
            g.Parts.Clear()
            ' parts = innermost parenthesised lists
            Dim depth As Integer = 0, start As Integer = -1
            Dim body As String = t.Substring(k)
            For i As Integer = 0 To body.Length - 1
                Dim c As Char = body(i)
                If c = "("c Then
                    depth += 1 : start = i
                ElseIf c = ")"c Then
                    If start >= 0 Then
                        Dim part As New List(Of Double())
                        For Each xy As String In body.Substring(start + 1, i - start - 1).Split(","c)
                            Dim v() As String = xy.Trim().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                            If v.Length >= 2 Then part.Add(New Double() {Double.Parse(v(0), CultureInfo.InvariantCulture), Double.Parse(v(1), CultureInfo.InvariantCulture)})
                        Next
                        If kind = "MULTIPOINT" AndAlso g.Parts.Count = 1 Then
                            g.Parts(0).AddRange(part)
                        Else
                            g.Parts.Add(part)
                        End If
                        start = -1
                    End If
                    depth -= 1
                End If
            Next
            If TypeOf g Is Point AndAlso g.Parts.Count = 0 Then g.Parts.Add(New List(Of Double()) From {New Double() {Double.NaN, Double.NaN}})
            Return g
        End Function
    End Module

    ' ---- spatial references ------------------------------------------------------------------------------------------

    ''' <summary>A node of WKT text: NAME[arg, arg, ...]; an argument is a quoted or plain string or a node.</summary>
    Friend Class WktNode
        Friend Name As String = ""
        Friend Args As New List(Of Object)
        ''' <summary>The node's own text, NAME[...].</summary>
        Friend Source As String = ""

        Friend Shared Function Parse(ByVal s As String) As WktNode
            Dim pos As Integer = 0
            Return ParseNode(If(s, ""), pos)
        End Function

        Private Shared Function ParseNode(ByVal s As String, ByRef pos As Integer) As WktNode
            Dim n As New WktNode()
            Dim st As Integer = pos
            Do While pos < s.Length AndAlso s(pos) <> "["c AndAlso s(pos) <> "("c
                pos += 1
            Loop
            n.Name = s.Substring(st, pos - st).Trim().ToUpperInvariant()
            If pos >= s.Length Then Return n
            pos += 1
            Do While pos < s.Length
                Dim c As Char = s(pos)
                If c = "]"c OrElse c = ")"c Then pos += 1 : Exit Do
                If c = ","c OrElse Char.IsWhiteSpace(c) Then pos += 1 : Continue Do
                If c = """"c Then
                    Dim e As Integer = s.IndexOf(""""c, pos + 1)
                    If e < 0 Then e = s.Length
                    n.Args.Add(s.Substring(pos + 1, e - pos - 1))
                    pos = e + 1
                Else
                    Dim e As Integer = pos
                    Do While e < s.Length AndAlso ",[]()".IndexOf(s(e)) < 0
                        e += 1
                    Loop
                    If e < s.Length AndAlso (s(e) = "["c OrElse s(e) = "("c) Then
                        n.Args.Add(ParseNode(s, pos))
                    Else
                        n.Args.Add(s.Substring(pos, e - pos).Trim())
                        pos = e
                    End If
                End If
            Loop
            n.Source = s.Substring(st, pos - st).Trim()
            Return n
        End Function

        Friend Function Child(ByVal name As String) As WktNode
            For Each a As Object In Args
                If TypeOf a Is WktNode AndAlso CType(a, WktNode).Name = name Then Return CType(a, WktNode)
            Next
            Return Nothing
        End Function

        Friend Function Children(ByVal name As String) As List(Of WktNode)
            Dim l As New List(Of WktNode)
            For Each a As Object In Args
                If TypeOf a Is WktNode AndAlso CType(a, WktNode).Name = name Then l.Add(CType(a, WktNode))
            Next
            Return l
        End Function

        Friend Function Text(ByVal i As Integer) As String
            If i < Args.Count AndAlso TypeOf Args(i) Is String Then Return CStr(Args(i))
            Return ""
        End Function

        Friend Function Num(ByVal i As Integer) As Double
            Dim d As Double
            If Double.TryParse(Text(i), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
            Return 0
        End Function
    End Class

    ''' <summary>Named items of a spatial reference (datum, spheroid, prime meridian, units, projection, parameters).</summary>
    Public Class SpatialReferenceItem
        Implements IDatum, ISpheroid, IPrimeMeridian, IAngularUnit, ILinearUnit, IProjection, IParameter
        Friend Node As WktNode
        Private m_value As Double

        Friend Sub New(ByVal n As WktNode)
            Node = If(n, New WktNode())
            m_value = Node.Num(1)
        End Sub

        Public ReadOnly Property Name() As String Implements IDatum.Name, ISpheroid.Name, IPrimeMeridian.Name, IAngularUnit.Name, ILinearUnit.Name, IProjection.Name, IParameter.Name
            Get
                Return Node.Text(0)
            End Get
        End Property

        Public ReadOnly Property Spheroid() As ISpheroid Implements IDatum.Spheroid
            Get
                Return New SpatialReferenceItem(Node.Child("SPHEROID"))
            End Get
        End Property

        Public ReadOnly Property SemiMajorAxis() As Double Implements ISpheroid.SemiMajorAxis
            Get
                Return Node.Num(1)
            End Get
        End Property

        ''' <summary>From the inverse flattening given in the text.</summary>
        Public ReadOnly Property Flattening() As Double Implements ISpheroid.Flattening
            Get
                Return If(Node.Num(2) = 0, 0, 1 / Node.Num(2))
            End Get
        End Property

        Public ReadOnly Property SemiMinorAxis() As Double Implements ISpheroid.SemiMinorAxis
            Get
                Return SemiMajorAxis * (1 - Flattening)
            End Get
        End Property

        Public ReadOnly Property Longitude() As Double Implements IPrimeMeridian.Longitude
            Get
                Return Node.Num(1)
            End Get
        End Property

        Public ReadOnly Property FactoryCode() As Integer Implements IPrimeMeridian.FactoryCode, IProjection.FactoryCode
            Get
                Dim a As WktNode = Node.Child("AUTHORITY")
                If a Is Nothing Then Return 0
                Return CInt(a.Num(1))
            End Get
        End Property

        Public ReadOnly Property ConversionFactor() As Double Implements ILinearUnit.ConversionFactor
            Get
                Return Node.Num(1)
            End Get
        End Property

        Public ReadOnly Property Classification() As String Implements IProjection.Classification
            Get
                Return Node.Text(0)
            End Get
        End Property

        Public Property Value() As Double Implements IParameter.Value
            Get
                Return m_value
            End Get
            Set(ByVal v As Double)
                m_value = v
            End Set
        End Property
    End Class

    ''' <summary>What every spatial reference holds: its text and an XY domain.</summary>
    Public MustInherit Class SpatialReferenceBase
        Implements ISpatialReference
        Friend Wkt As String
        Friend Root As WktNode
        Private m_domain() As Double = {-1.0E+15, 1.0E+15, -1.0E+15, 1.0E+15}

        Friend Sub Init(ByVal wkt As String)
            Me.Wkt = wkt
            Root = WktNode.Parse(wkt)
        End Sub

        ''' <summary>The reference for a text: PROJCS = projected, GEOGCS = geographic, anything else unknown.</summary>
        Friend Shared Function FromText(ByVal wkt As String) As ISpatialReference
            Dim t As String = If(wkt, "").Trim()
            Dim sr As SpatialReferenceBase
            If t.StartsWith("PROJCS", StringComparison.OrdinalIgnoreCase) Then
                sr = New ProjectedCoordinateSystem()
            ElseIf t.StartsWith("GEOGCS", StringComparison.OrdinalIgnoreCase) Then
                sr = New GeographicCoordinateSystem()
            Else
                sr = New UnknownCoordinateSystem()
            End If
            sr.Init(t)
            Return sr
        End Function

        Friend Shared Function ToText(ByVal sr As ISpatialReference) As String
            Dim b As SpatialReferenceBase = TryCast(sr, SpatialReferenceBase)
            If b Is Nothing Then Return ""
            Return b.Wkt
        End Function

        Public ReadOnly Property Name() As String Implements ISpatialReference.Name
            Get
                If Root.Args.Count = 0 Then Return "Unknown"
                Return Root.Text(0)
            End Get
        End Property

        Public Sub SetDomain(ByVal XMin As Double, ByVal XMax As Double, ByVal YMin As Double, ByVal YMax As Double) Implements ISpatialReference.SetDomain
            m_domain = New Double() {XMin, XMax, YMin, YMax}
        End Sub

        Public Sub GetDomain(ByRef XMin As Double, ByRef XMax As Double, ByRef YMin As Double, ByRef YMax As Double) Implements ISpatialReference.GetDomain
            XMin = m_domain(0) : XMax = m_domain(1) : YMin = m_domain(2) : YMax = m_domain(3)
        End Sub

        Public Sub GetFalseOriginAndUnits(ByRef falseX As Double, ByRef falseY As Double, ByRef xyUnits As Double) Implements ISpatialReference.GetFalseOriginAndUnits
            ' xyUnits is fixed at 1 here, whatever the domain. In ArcObjects the units follow the
            ' spatial reference's XY precision.
            falseX = m_domain(0) : falseY = m_domain(2) : xyUnits = 1
        End Sub

        Public Sub GetZDomain(ByRef outZMin As Double, ByRef outZMax As Double) Implements ISpatialReference.GetZDomain
            outZMin = 0 : outZMax = 0
        End Sub

        Public Sub GetZFalseOriginAndUnits(ByRef falseZ As Double, ByRef zUnits As Double) Implements ISpatialReference.GetZFalseOriginAndUnits
            falseZ = 0 : zUnits = 1
        End Sub

        Public Sub GetMDomain(ByRef outMMin As Double, ByRef outMMax As Double) Implements ISpatialReference.GetMDomain
            outMMin = 0 : outMMax = 0
        End Sub

        Public Sub GetMFalseOriginAndUnits(ByRef falseM As Double, ByRef mUnits As Double) Implements ISpatialReference.GetMFalseOriginAndUnits
            falseM = 0 : mUnits = 1
        End Sub

        Public Function HasXYPrecision() As Boolean Implements ISpatialReference.HasXYPrecision
            Return True
        End Function

        Public Function HasZPrecision() As Boolean Implements ISpatialReference.HasZPrecision
            Return False
        End Function

        Public Function HasMPrecision() As Boolean Implements ISpatialReference.HasMPrecision
            Return False
        End Function
    End Class

    Public Class UnknownCoordinateSystem
        Inherits SpatialReferenceBase
        Implements IUnknownCoordinateSystem
    End Class

    Public Class GeographicCoordinateSystem
        Inherits SpatialReferenceBase
        Implements IGeographicCoordinateSystem

        Public ReadOnly Property CoordinateUnit() As IAngularUnit Implements IGeographicCoordinateSystem.CoordinateUnit
            Get
                Return New SpatialReferenceItem(Root.Child("UNIT"))
            End Get
        End Property

        Public ReadOnly Property Datum() As IDatum Implements IGeographicCoordinateSystem.Datum
            Get
                Return New SpatialReferenceItem(Root.Child("DATUM"))
            End Get
        End Property

        Public ReadOnly Property PrimeMeridian() As IPrimeMeridian Implements IGeographicCoordinateSystem.PrimeMeridian
            Get
                Return New SpatialReferenceItem(Root.Child("PRIMEM"))
            End Get
        End Property
    End Class

    Public Class ProjectedCoordinateSystem
        Inherits SpatialReferenceBase
        Implements IProjectedCoordinateSystem4GEN

        Public ReadOnly Property GeographicCoordinateSystem() As IGeographicCoordinateSystem Implements IProjectedCoordinateSystem.GeographicCoordinateSystem
            Get
                Dim g As New GeographicCoordinateSystem()
                Dim n As WktNode = Root.Child("GEOGCS")
                g.Init(If(n Is Nothing, "", n.Source))
                Return g
            End Get
        End Property

        ''' <summary>The linear unit: the UNIT of the PROJCS itself (meters when none is given).</summary>
        Public ReadOnly Property CoordinateUnit() As ILinearUnit Implements IProjectedCoordinateSystem4GEN.CoordinateUnit
            Get
                Dim u As WktNode = Root.Child("UNIT")
                If u Is Nothing Then u = WktNode.Parse("UNIT[""Meter"",1.0]")
                Return New SpatialReferenceItem(u)
            End Get
        End Property

        Public ReadOnly Property FactoryCode() As Integer Implements IProjectedCoordinateSystem4GEN.FactoryCode
            Get
                Return New SpatialReferenceItem(Root).FactoryCode
            End Get
        End Property

        Private Function Param(ByVal name As String) As Double
            For Each p As WktNode In Root.Children("PARAMETER")
                If String.Equals(p.Text(0), name, StringComparison.OrdinalIgnoreCase) Then Return p.Num(1)
            Next
            Return 0
        End Function

        Public ReadOnly Property FalseEasting() As Double Implements IProjectedCoordinateSystem4GEN.FalseEasting
            Get
                Return Param("False_Easting")
            End Get
        End Property

        Public ReadOnly Property FalseNorthing() As Double Implements IProjectedCoordinateSystem4GEN.FalseNorthing
            Get
                Return Param("False_Northing")
            End Get
        End Property

        ''' <summary>Fills the given slots with the PARAMETERs in order; slots past them stay Nothing.</summary>
        Public Sub GetParameters(ByRef parameters() As IParameter) Implements IProjectedCoordinateSystem4GEN.GetParameters
            Dim ps As List(Of WktNode) = Root.Children("PARAMETER")
            If parameters Is Nothing Then ReDim parameters(ps.Count - 1)
            For i As Integer = 0 To Math.Min(ps.Count, parameters.Length) - 1
                parameters(i) = New SpatialReferenceItem(ps(i))
            Next
        End Sub

        Public ReadOnly Property Projection() As IProjection Implements IProjectedCoordinateSystem4GEN.Projection
            Get
                Return New SpatialReferenceItem(Root.Child("PROJECTION"))
            End Get
        End Property
    End Class
End Namespace
