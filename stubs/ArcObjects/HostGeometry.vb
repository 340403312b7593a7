' Stand-in for the host's object library (ArcObjects): the few geometries the host half makes (points clicked on the
' map panel, envelopes and polygons dragged on it, map extents), built from the Geometry namespace's classes.
' It is not the host's library: a plain replacement written from the add-in's calls.
Imports System.Reflection

Namespace Global.ESRI.ArcGIS
Friend Module HostGeometry

    Friend Function MakePoint(ByVal x As Double, ByVal y As Double) As Global.ESRI.ArcGIS.Geometry.IPoint
        Dim p As Global.ESRI.ArcGIS.Geometry.IPoint = New Global.ESRI.ArcGIS.Geometry.Point
        p.PutCoords(x, y)
        Return p
    End Function

    Friend Function MakeEnvelope(ByVal xmin As Double, ByVal ymin As Double, ByVal xmax As Double, ByVal ymax As Double) As Global.ESRI.ArcGIS.Geometry.IEnvelope
        Dim env As Global.ESRI.ArcGIS.Geometry.IEnvelope = New Global.ESRI.ArcGIS.Geometry.Envelope
        env.PutCoords(xmin, ymin, xmax, ymax)
        Return env
    End Function

    ''' <summary>A closed polygon through the points (x, y pairs).</summary>
    Friend Function MakePolygon(ByVal pts As List(Of Double())) As Global.ESRI.ArcGIS.Geometry.IGeometry
        Dim pc As Global.ESRI.ArcGIS.Geometry.IPointCollection = New Global.ESRI.ArcGIS.Geometry.Polygon
        For Each xy As Double() In pts
            pc.AddPoint(MakePoint(xy(0), xy(1)))
        Next
        Return CType(pc, Global.ESRI.ArcGIS.Geometry.IGeometry)
    End Function

    ''' <summary>The extent (xmin, ymin, xmax, ymax) of a dataset or layer that is an IGeoDataset; Nothing when it has none.</summary>
    Friend Function ExtentOf(ByVal obj As Object) As Double()
        Try
            Dim gd As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset = TryCast(obj, Global.ESRI.ArcGIS.Geodatabase.IGeoDataset)
            If gd Is Nothing Then Return Nothing
            Dim env As Global.ESRI.ArcGIS.Geometry.IEnvelope = gd.Extent
            If env Is Nothing Then Return Nothing
            Dim e() As Double = {CDbl(env.XMin), CDbl(env.YMin), CDbl(env.XMax), CDbl(env.YMax)}
            If Double.IsNaN(e(0)) OrElse e(2) < e(0) OrElse e(3) < e(1) Then Return Nothing
            Return e
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>Calls a member of one of the object's interfaces by the interface's and member's names.</summary>
    Friend Function CallInterface(ByVal obj As Object, ByVal iface As String, ByVal member As String, ByVal ParamArray args() As Object) As Object
        For Each it As Type In obj.GetType().GetInterfaces()
            If it.Name <> iface Then Continue For
            For Each m As MethodInfo In it.GetMethods()
                If m.Name <> member Then Continue For
                Dim ps() As ParameterInfo = m.GetParameters()
                Dim a(ps.Length - 1) As Object
                For i As Integer = 0 To ps.Length - 1
                    If i < args.Length AndAlso args(i) IsNot Missing.Value Then
                        a(i) = args(i)
                    ElseIf ps(i).IsOptional Then
                        a(i) = ps(i).DefaultValue
                    Else
                        a(i) = Nothing
                    End If
                    If a(i) IsNot Nothing AndAlso a(i) IsNot DBNull.Value AndAlso Not ps(i).ParameterType.IsInstanceOfType(a(i)) AndAlso (ps(i).ParameterType.IsPrimitive OrElse ps(i).ParameterType Is GetType(String)) Then
                        a(i) = Convert.ChangeType(a(i), ps(i).ParameterType)
                    End If
                Next
                Return m.Invoke(obj, a)
            Next
        Next
        Throw New MissingMemberException(iface, member)
    End Function
End Module
End Namespace
