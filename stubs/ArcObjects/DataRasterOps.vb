' Stand-in for the host's object library (ArcObjects), namespaces GeoAnalyst and SpatialAnalyst: the raster operations
' (reclass, con/isnull, minus, constant, extraction by attribute or mask, raster to points or polygons, features to
' raster, mosaic, slope, fill, D8 flow direction, flow accumulation and length, stream link and order, watershed from pour cells,
' zonal statistics) and the analysis environment. It is not the host's library: a plain replacement written from the
' add-in's calls. Each operation computes its result from the input cells in the plainest way; results are rasters in
' memory (SaveAs writes them). Inputs on other grids are read at the result's cell centres. The environment's mask
' (NoData outside it) is applied to every result; its extent and cell size are used by the feature-to-raster step and
' the extraction by mask.
' D8 directions: 1 E, 2 SE, 4 S, 8 SW, 16 W, 32 NW, 64 N, 128 NE (0 = none, e.g. a pit).
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geodatabase

Namespace Global.ESRI.ArcGIS.Geodatabase

    Friend Module RasterOps
        Friend ReadOnly DR() As Integer = {0, 1, 1, 1, 0, -1, -1, -1}
        Friend ReadOnly DC() As Integer = {1, 1, 0, -1, -1, -1, 0, 1}
        Friend ReadOnly Code() As Integer = {1, 2, 4, 8, 16, 32, 64, 128}

        ''' <summary>The cells behind a raster-like input (raster, dataset, band collection, layer, descriptor, number).</summary>
        Friend Function GridOf(ByVal o As Object) As Grid
            If o Is Nothing Then Return Nothing
            If TypeOf o Is Grid Then Return CType(o, Grid)
            If TypeOf o Is Global.ESRI.ArcGIS.DataSourcesRaster.Raster Then Return CType(o, Global.ESRI.ArcGIS.DataSourcesRaster.Raster).Grid()
            If TypeOf o Is RasterDataset Then Return CType(o, RasterDataset).Grid()
            If TypeOf o Is Global.ESRI.ArcGIS.GeoAnalyst.RasterDescriptor Then Return CType(o, Global.ESRI.ArcGIS.GeoAnalyst.RasterDescriptor).Cells()
            If TypeOf o Is Global.ESRI.ArcGIS.Carto.IRasterLayer Then Return GridOf(CType(o, Global.ESRI.ArcGIS.Carto.IRasterLayer).Raster)
            If TypeOf o Is Double OrElse TypeOf o Is Integer OrElse TypeOf o Is Single OrElse TypeOf o Is Short OrElse TypeOf o Is Long Then
                Return Grid.Constant(CDbl(o), Not (TypeOf o Is Double OrElse TypeOf o Is Single))
            End If
            Throw New ArgumentException("Not a raster: " & o.GetType().Name)
        End Function

        ''' <summary>The grid read at the cell centres of the target grid (itself when it is on the same grid).</summary>
        Friend Function OnGrid(ByVal src As Grid, ByVal target As Grid) As Grid
            If src.IsConst OrElse (src.NCols = target.NCols AndAlso src.NRows = target.NRows AndAlso src.XMin = target.XMin AndAlso src.YMin = target.YMin AndAlso src.Cell = target.Cell) Then Return src
            Dim g As Grid = target.Blank(src.IsInt)
            For r As Integer = 0 To g.NRows - 1
                For c As Integer = 0 To g.NCols - 1
                    g.V(r * g.NCols + c) = src.At(g.CX(c), g.CY(r))
                Next
            Next
            Return g
        End Function

        ''' <summary>The first non-constant grid of the inputs (the shape of a result).</summary>
        Friend Function ShapeOf(ByVal ParamArray grids() As Grid) As Grid
            For Each g As Grid In grids
                If g IsNot Nothing AndAlso Not g.IsConst Then Return g
            Next
            Return grids(0)
        End Function

        Friend Function Mosaic(ByVal bands As List(Of Grid), ByVal cellSize As Double) As Grid
            Dim x0 As Double = Double.MaxValue, y0 As Double = Double.MaxValue, x1 As Double = Double.MinValue, y1 As Double = Double.MinValue
            Dim cell As Double = Double.MaxValue
            Dim allInt As Boolean = True
            For Each b As Grid In bands
                x0 = Math.Min(x0, b.XMin) : y0 = Math.Min(y0, b.YMin) : x1 = Math.Max(x1, b.XMax) : y1 = Math.Max(y1, b.YMax)
                cell = Math.Min(cell, b.Cell)
                allInt = allInt AndAlso b.IsInt
            Next
            If cellSize > 0 Then cell = cellSize
            Dim g As New Grid()
            g.XMin = x0 : g.YMin = y0 : g.Cell = cell : g.IsInt = allInt : g.Sr = bands(0).Sr
            g.NCols = Math.Max(1, CInt(Math.Ceiling((x1 - x0) / cell - 0.000001)))
            g.NRows = Math.Max(1, CInt(Math.Ceiling((y1 - y0) / cell - 0.000001)))
            g.YMin = y1 - g.NRows * cell
            ReDim g.V(g.NCols * g.NRows - 1)
            For r As Integer = 0 To g.NRows - 1
                For c As Integer = 0 To g.NCols - 1
                    Dim v As Double = Double.NaN
                    For Each b As Grid In bands
                        v = b.At(g.CX(c), g.CY(r))
                        If Not Double.IsNaN(v) Then Exit For
                    Next
                    g.V(r * g.NCols + c) = v
                Next
            Next
            Return g
        End Function

        Friend Function Inside(ByVal g As Grid, ByVal r As Integer, ByVal c As Integer) As Boolean
            Return r >= 0 AndAlso c >= 0 AndAlso r < g.NRows AndAlso c < g.NCols
        End Function

        ''' <summary>Fills pits: each cell is raised to the lowest level at which water can leave the grid (priority flood).</summary>
        Friend Function Fill(ByVal dem As Grid) As Grid
            Dim g As Grid = dem.Blank(dem.IsInt)
            Dim n As Integer = dem.V.Length
            Dim done(n - 1) As Boolean
            Dim q As New SortedSet(Of Tuple(Of Double, Integer))()
            For r As Integer = 0 To dem.NRows - 1
                For c As Integer = 0 To dem.NCols - 1
                    Dim i As Integer = r * dem.NCols + c
                    If Double.IsNaN(dem.V(i)) Then Continue For
                    Dim edge As Boolean = False
                    For k As Integer = 0 To 7
                        If Double.IsNaN(dem.Item(r + DR(k), c + DC(k))) Then edge = True : Exit For
                    Next
                    If edge Then
                        g.V(i) = dem.V(i)
                        done(i) = True
                        q.Add(Tuple.Create(dem.V(i), i))
                    End If
                Next
            Next
            While q.Count > 0
                Dim t As Tuple(Of Double, Integer) = q.Min
                q.Remove(t)
                Dim r As Integer = t.Item2 \ dem.NCols, c As Integer = t.Item2 Mod dem.NCols
                For k As Integer = 0 To 7
                    Dim rr As Integer = r + DR(k), cc As Integer = c + DC(k)
                    If Not Inside(dem, rr, cc) Then Continue For
                    Dim j As Integer = rr * dem.NCols + cc
                    If done(j) OrElse Double.IsNaN(dem.V(j)) Then Continue For
                    g.V(j) = Math.Max(dem.V(j), g.V(t.Item2))
                    done(j) = True
                    q.Add(Tuple.Create(g.V(j), j))
                Next
            End While
            Return g
        End Function

        ''' <summary>D8 flow direction: the steepest drop; edge cells without a drop flow out of the grid; flats drain towards their outlet.</summary>
        Friend Function FlowDirection(ByVal dem As Grid, ByVal forceEdge As Boolean) As Grid
            Dim g As Grid = dem.Blank(True)
            Dim nc As Integer = dem.NCols
            Dim pending As New List(Of Integer)
            For r As Integer = 0 To dem.NRows - 1
                For c As Integer = 0 To nc - 1
                    Dim i As Integer = r * nc + c
                    Dim z As Double = dem.V(i)
                    If Double.IsNaN(z) Then Continue For
                    Dim best As Integer = -1, bestDrop As Double = 0, outK As Integer = -1
                    For k As Integer = 0 To 7
                        Dim zn As Double = dem.Item(r + DR(k), c + DC(k))
                        If Double.IsNaN(zn) Then
                            If outK < 0 OrElse (k Mod 2 = 0 AndAlso outK Mod 2 = 1) Then outK = k
                            Continue For
                        End If
                        Dim drop As Double = (z - zn) / (dem.Cell * If(k Mod 2 = 1, Math.Sqrt(2), 1))
                        If drop > bestDrop Then bestDrop = drop : best = k
                    Next
                    If outK >= 0 AndAlso (forceEdge OrElse best < 0) Then best = outK
                    If best >= 0 Then
                        g.V(i) = Code(best)
                    Else
                        pending.Add(i)
                    End If
                Next
            Next
            ' flats: spread directions from the cells that have one, over cells of the same height
            Dim queue As New Queue(Of Integer)
            For i As Integer = 0 To g.V.Length - 1
                If Not Double.IsNaN(g.V(i)) Then queue.Enqueue(i)
            Next
            Dim undirected As New HashSet(Of Integer)(pending)
            While queue.Count > 0 AndAlso undirected.Count > 0
                Dim i As Integer = queue.Dequeue()
                Dim r As Integer = i \ nc, c As Integer = i Mod nc
                For k As Integer = 0 To 7
                    Dim rr As Integer = r + DR(k), cc As Integer = c + DC(k)
                    If Not Inside(dem, rr, cc) Then Continue For
                    Dim j As Integer = rr * nc + cc
                    If Not undirected.Contains(j) OrElse dem.V(j) <> dem.V(i) Then Continue For
                    g.V(j) = Code((k + 4) Mod 8)
                    undirected.Remove(j)
                    queue.Enqueue(j)
                Next
            End While
            For Each i As Integer In undirected
                g.V(i) = 0
            Next
            Return g
        End Function

        ''' <summary>The cell a cell drains to; -1 when it leaves the grid or has no direction.</summary>
        Friend Function Downstream(ByVal dir As Grid, ByVal i As Integer) As Integer
            Dim d As Double = dir.V(i)
            If Double.IsNaN(d) Then Return -1
            Dim k As Integer = Array.IndexOf(Code, CInt(d))
            If k < 0 Then Return -1
            Dim r As Integer = i \ dir.NCols + DR(k), c As Integer = i Mod dir.NCols + DC(k)
            If Not Inside(dir, r, c) OrElse Double.IsNaN(dir.V(r * dir.NCols + c)) Then Return -1
            Return r * dir.NCols + c
        End Function

        ''' <summary>Cells in upstream-to-downstream order (each cell after every cell draining to it).</summary>
        Friend Function TopoOrder(ByVal dir As Grid) As List(Of Integer)
            Dim n As Integer = dir.V.Length
            Dim indeg(n - 1) As Integer
            For i As Integer = 0 To n - 1
                Dim d As Integer = Downstream(dir, i)
                If d >= 0 Then indeg(d) += 1
            Next
            Dim order As New List(Of Integer)
            Dim q As New Queue(Of Integer)
            For i As Integer = 0 To n - 1
                If Not Double.IsNaN(dir.V(i)) AndAlso indeg(i) = 0 Then q.Enqueue(i)
            Next
            While q.Count > 0
                Dim i As Integer = q.Dequeue()
                order.Add(i)
                Dim d As Integer = Downstream(dir, i)
                If d >= 0 Then
                    indeg(d) -= 1
                    If indeg(d) = 0 Then q.Enqueue(d)
                End If
            End While
            Return order
        End Function

        ''' <summary>For each cell the number (or weight sum) of the cells that drain through it, itself not counted.</summary>
        Friend Function FlowAccumulation(ByVal dir As Grid, ByVal weight As Grid) As Grid
            Dim g As Grid = dir.Blank(weight Is Nothing)
            For i As Integer = 0 To g.V.Length - 1
                If Not Double.IsNaN(dir.V(i)) Then g.V(i) = 0
            Next
            Dim w As Grid = If(weight Is Nothing, Nothing, OnGrid(weight, dir))
            For Each i As Integer In TopoOrder(dir)
                Dim d As Integer = Downstream(dir, i)
                If d < 0 Then Continue For
                Dim wi As Double = 1
                If w IsNot Nothing Then
                    wi = If(w.IsConst, w.V(0), w.V(i))
                    If Double.IsNaN(wi) Then wi = 0
                End If
                g.V(d) += g.V(i) + wi
            Next
            Return g
        End Function

        ''' <summary>Length of the D8 path of each cell [map units]: downstream to where it leaves the grid, or upstream the longest path draining to it.</summary>
        Friend Function FlowLength(ByVal dir As Grid, ByVal upstream As Boolean) As Grid
            Dim g As Grid = dir.Blank(False)
            Dim order As List(Of Integer) = TopoOrder(dir)
            For Each i As Integer In order
                g.V(i) = 0
            Next
            If Not upstream Then order.Reverse()
            For Each i As Integer In order
                Dim d As Integer = Downstream(dir, i)
                If d < 0 Then Continue For
                Dim s As Double = dir.Cell * If(i \ dir.NCols <> d \ dir.NCols AndAlso i Mod dir.NCols <> d Mod dir.NCols, Math.Sqrt(2), 1)
                If upstream Then g.V(d) = Math.Max(g.V(d), g.V(i) + s) Else g.V(i) = g.V(d) + s
            Next
            Return g
        End Function

        Private Function IsStream(ByVal s As Grid, ByVal i As Integer) As Boolean
            Return Not Double.IsNaN(s.V(i)) AndAlso s.V(i) <> 0
        End Function

        ''' <summary>Numbers of upstream stream cells of each stream cell.</summary>
        Private Function UpstreamCounts(ByVal s As Grid, ByVal dir As Grid) As Integer()
            Dim up(s.V.Length - 1) As Integer
            For i As Integer = 0 To s.V.Length - 1
                If Not IsStream(s, i) Then Continue For
                Dim d As Integer = Downstream(dir, i)
                If d >= 0 AndAlso IsStream(s, d) Then up(d) += 1
            Next
            Return up
        End Function

        ''' <summary>Stream links: each stretch between a source or junction and the next junction gets its own number (1, 2, ...).</summary>
        Friend Function StreamLink(ByVal stream As Grid, ByVal dir As Grid) As Grid
            Dim s As Grid = OnGrid(stream, dir)
            Dim g As Grid = dir.Blank(True)
            Dim up() As Integer = UpstreamCounts(s, dir)
            Dim id As Integer = 0
            For i As Integer = 0 To s.V.Length - 1
                If Not IsStream(s, i) OrElse up(i) = 1 OrElse Not Double.IsNaN(g.V(i)) Then Continue For
                id += 1
                Dim j As Integer = i
                Do
                    g.V(j) = id
                    j = Downstream(dir, j)
                Loop While j >= 0 AndAlso IsStream(s, j) AndAlso up(j) = 1 AndAlso Double.IsNaN(g.V(j))
            Next
            Return g
        End Function

        ''' <summary>Strahler (or Shreve) order of the stream cells.</summary>
        Friend Function StreamOrder(ByVal stream As Grid, ByVal dir As Grid, ByVal shreve As Boolean) As Grid
            Dim s As Grid = OnGrid(stream, dir)
            Dim g As Grid = dir.Blank(True)
            Dim ups As New Dictionary(Of Integer, List(Of Double))
            For Each i As Integer In TopoOrder(dir)
                If Not IsStream(s, i) Then Continue For
                Dim o As Double = 1
                Dim l As List(Of Double) = Nothing
                If ups.TryGetValue(i, l) Then
                    If shreve Then
                        o = l.Sum()
                    Else
                        o = l.Max()
                        If l.Count > 1 AndAlso l.Where(Function(x) x = o).Count() > 1 Then o += 1
                    End If
                End If
                g.V(i) = o
                Dim d As Integer = Downstream(dir, i)
                If d >= 0 AndAlso IsStream(s, d) Then
                    If Not ups.ContainsKey(d) Then ups(d) = New List(Of Double)
                    ups(d).Add(o)
                End If
            Next
            Return g
        End Function

        ''' <summary>Each cell takes the value of the first source cell it drains to (NoData when it drains to none).</summary>
        Friend Function Watershed(ByVal dir As Grid, ByVal src As Grid) As Grid
            Dim s As Grid = OnGrid(src, dir)
            Dim g As Grid = dir.Blank(True)
            Dim state(dir.V.Length - 1) As Byte ' 0 unknown, 1 done
            For i As Integer = 0 To s.V.Length - 1
                If Not Double.IsNaN(s.V(i)) AndAlso Not Double.IsNaN(dir.V(i)) Then g.V(i) = s.V(i) : state(i) = 1
            Next
            Dim path As New List(Of Integer)
            For i As Integer = 0 To dir.V.Length - 1
                If state(i) = 1 OrElse Double.IsNaN(dir.V(i)) Then Continue For
                path.Clear()
                Dim j As Integer = i
                Dim v As Double = Double.NaN
                Do While j >= 0
                    If state(j) = 1 Then v = g.V(j) : Exit Do
                    If path.Count > dir.V.Length Then Exit Do
                    path.Add(j)
                    state(j) = 2
                    j = Downstream(dir, j)
                    If j >= 0 AndAlso state(j) = 2 Then Exit Do
                Loop
                For Each p As Integer In path
                    g.V(p) = v
                    state(p) = 1
                Next
            Next
            Return g
        End Function

        ''' <summary>Slope by the 3x3 finite differences (Horn); missing neighbours take the centre's height.</summary>
        Friend Function Slope(ByVal dem As Grid, ByVal degrees As Boolean, ByVal zFactor As Double) As Grid
            Dim g As Grid = dem.Blank(False)
            For r As Integer = 0 To dem.NRows - 1
                For c As Integer = 0 To dem.NCols - 1
                    Dim z0 As Double = dem.Item(r, c)
                    If Double.IsNaN(z0) Then Continue For
                    Dim z(8) As Double
                    For dr As Integer = -1 To 1
                        For dc As Integer = -1 To 1
                            Dim v As Double = dem.Item(r + dr, c + dc)
                            z((dr + 1) * 3 + dc + 1) = If(Double.IsNaN(v), z0, v) * zFactor
                        Next
                    Next
                    Dim dzdx As Double = ((z(2) + 2 * z(5) + z(8)) - (z(0) + 2 * z(3) + z(6))) / (8 * dem.Cell)
                    Dim dzdy As Double = ((z(6) + 2 * z(7) + z(8)) - (z(0) + 2 * z(1) + z(2))) / (8 * dem.Cell)
                    Dim rise As Double = Math.Sqrt(dzdx * dzdx + dzdy * dzdy)
                    g.V(r * dem.NCols + c) = If(degrees, Math.Atan(rise) * 180 / Math.PI, rise * 100)
                Next
            Next
            Return g
        End Function

        ''' <summary>A point feature class of the data cells (POINTID, GRID_CODE) in the workspace.</summary>
        Friend Function ToPoints(ByVal g As Grid, ByVal ws As IWorkspace, ByVal name As String) As FeatureClass
            Dim fc As FeatureClass = NewFeatureClass(ws, name, esriGeometryType.esriGeometryPoint, g.Sr, New String() {"POINTID", "GRID_CODE"}, New esriFieldType() {esriFieldType.esriFieldTypeInteger, If(g.IsInt, esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeDouble)})
            Dim id As Integer = 0
            For r As Integer = 0 To g.NRows - 1
                For c As Integer = 0 To g.NCols - 1
                    Dim v As Double = g.Item(r, c)
                    If Double.IsNaN(v) Then Continue For
                    id += 1
                    Dim p As New Point()
                    p.PutCoords(g.CX(c), g.CY(r))
                    AddFeature(fc, p, id, v)
                Next
            Next
            Return fc
        End Function

        ''' <summary>A polygon feature class with one feature per cell value (ID, GRIDCODE): the outlines of its cells.</summary>
        Friend Function ToPolygons(ByVal g As Grid, ByVal ws As IWorkspace, ByVal name As String) As FeatureClass
            Dim fc As FeatureClass = NewFeatureClass(ws, name, esriGeometryType.esriGeometryPolygon, g.Sr, New String() {"ID", "GRIDCODE"}, New esriFieldType() {esriFieldType.esriFieldTypeInteger, esriFieldType.esriFieldTypeInteger})
            Dim values As New SortedSet(Of Double)
            For Each d As Double In g.V
                If Not Double.IsNaN(d) Then values.Add(Math.Round(d))
            Next
            Dim id As Integer = 0
            For Each v As Double In values
                id += 1
                ' directed cell edges (clockwise round the cells of value v) between corner points (col, row)
                Dim edges As New Dictionary(Of Long, List(Of Long))
                Dim count As Integer = 0
                Dim addEdge = Sub(c0 As Integer, r0 As Integer, c1 As Integer, r1 As Integer)
                                  Dim k As Long = CLng(r0) * 1000003L + c0
                                  If Not edges.ContainsKey(k) Then edges(k) = New List(Of Long)
                                  edges(k).Add(CLng(r1) * 1000003L + c1)
                                  count += 1
                              End Sub
                For r As Integer = 0 To g.NRows - 1
                    For c As Integer = 0 To g.NCols - 1
                        If Math.Round(g.Item(r, c)) <> v OrElse Double.IsNaN(g.Item(r, c)) Then Continue For
                        If Not Same(g, r - 1, c, v) Then addEdge(c, r, c + 1, r)
                        If Not Same(g, r, c + 1, v) Then addEdge(c + 1, r, c + 1, r + 1)
                        If Not Same(g, r + 1, c, v) Then addEdge(c + 1, r + 1, c, r + 1)
                        If Not Same(g, r, c - 1, v) Then addEdge(c, r + 1, c, r)
                    Next
                Next
                Dim pg As New Polygon()
                Do While count > 0
                    Dim start As Long = -1
                    For Each kv As KeyValuePair(Of Long, List(Of Long)) In edges
                        If kv.Value.Count > 0 Then start = kv.Key : Exit For
                    Next
                    Dim ring As New List(Of Double())
                    Dim cur As Long = start
                    Do
                        ring.Add(New Double() {g.XMin + (cur Mod 1000003L) * g.Cell, g.YMax - (cur \ 1000003L) * g.Cell})
                        Dim nx As List(Of Long) = edges(cur)
                        Dim nxt As Long = nx(nx.Count - 1)
                        nx.RemoveAt(nx.Count - 1)
                        count -= 1
                        cur = nxt
                    Loop Until cur = start
                    ring.Add(New Double() {ring(0)(0), ring(0)(1)})
                    pg.Parts.Add(Straighten(ring))
                Loop
                AddFeature(fc, pg, id, v)
            Next
            Return fc
        End Function

        Private Function Same(ByVal g As Grid, ByVal r As Integer, ByVal c As Integer, ByVal v As Double) As Boolean
            Dim x As Double = g.Item(r, c)
            Return Not Double.IsNaN(x) AndAlso Math.Round(x) = v
        End Function

        ''' <summary>Drops the points in the middle of straight runs.</summary>
        Private Function Straighten(ByVal ring As List(Of Double())) As List(Of Double())
            Dim l As New List(Of Double()) From {ring(0)}
            For i As Integer = 1 To ring.Count - 2
                Dim a() As Double = l(l.Count - 1), b() As Double = ring(i), c() As Double = ring(i + 1)
                If (b(0) - a(0)) * (c(1) - b(1)) - (b(1) - a(1)) * (c(0) - b(0)) <> 0 Then l.Add(b)
            Next
            l.Add(ring(ring.Count - 1))
            Return l
        End Function

        Private Function NewFeatureClass(ByVal ws As IWorkspace, ByVal name As String, ByVal t As esriGeometryType, ByVal sr As String, ByVal names() As String, ByVal types() As esriFieldType) As FeatureClass
            Dim f As New Fields()
            Dim shape As Field = Field.Make("Shape", esriFieldType.esriFieldTypeGeometry)
            Dim gd As New GeometryDef()
            gd.GeometryType_2 = t
            gd.SpatialReference_2 = SpatialReferenceBase.FromText(sr)
            shape.GeometryDef_2 = gd
            f.AddField(shape)
            For i As Integer = 0 To names.Length - 1
                f.AddField(Field.Make(names(i), types(i)))
            Next
            Return CType(CType(ws, IFeatureWorkspace).CreateFeatureClass(name, f, Nothing, Nothing, esriFeatureType.esriFTSimple, "Shape", ""), FeatureClass)
        End Function

        Private Sub AddFeature(ByVal fc As FeatureClass, ByVal shape As IGeometry, ByVal id As Integer, ByVal v As Double)
            Dim f As IFeature = fc.CreateFeature()
            f.Shape = shape
            f.Value(fc.Store.Fields.FieldCount - 2) = id
            f.Value(fc.Store.Fields.FieldCount - 1) = v
            f.Store()
        End Sub

        ''' <summary>Features to cells: a cell takes the field value of the first polygon holding its centre (or of a point in it).</summary>
        Friend Function FromFeatures(ByVal fc As FeatureClass, ByVal filter As IQueryFilter, ByVal field As String, ByVal cell As Double, ByVal ext() As Double) As Grid
            Dim fi As Integer = fc.FindField(field)
            Dim feats As New List(Of Object())
            Dim isInt As Boolean = True
            For Each r As Object() In fc.QueryRows(filter)
                feats.Add(r)
                If fi >= 0 AndAlso Not (TypeOf r(fi) Is Integer) AndAlso Not IsDBNull(r(fi)) Then isInt = False
            Next
            If ext Is Nothing Then
                Dim e As IEnvelope = fc.Extent
                ext = New Double() {e.XMin, e.YMin, e.XMax, e.YMax}
            End If
            If Not (cell > 0) Then cell = Math.Max(ext(2) - ext(0), ext(3) - ext(1)) / 250
            Dim g As New Grid()
            g.XMin = ext(0) : g.Cell = cell : g.IsInt = isInt : g.Sr = fc.Store.SrText
            g.NCols = Math.Max(1, CInt(Math.Ceiling((ext(2) - ext(0)) / cell - 0.000001)))
            g.NRows = Math.Max(1, CInt(Math.Ceiling((ext(3) - ext(1)) / cell - 0.000001)))
            g.YMin = ext(3) - g.NRows * cell
            ReDim g.V(g.NCols * g.NRows - 1)
            For i As Integer = 0 To g.V.Length - 1
                g.V(i) = Double.NaN
            Next
            Dim si As Integer = fc.Store.ShapeIndex
            For Each f As Object() In feats
                Dim s As GeometryBase = TryCast(f(si), GeometryBase)
                If s Is Nothing Then Continue For
                Dim v As Double = Double.NaN
                Dim d As Double
                If fi >= 0 AndAlso StoreUtil.IsNum(f(fi), d) Then v = d Else If fi >= 0 AndAlso TypeOf f(fi) Is String AndAlso Double.TryParse(CStr(f(fi)), d) Then v = d
                If TypeOf s Is Polygon OrElse TypeOf s Is Envelope Then
                    Dim b() As Double = GeoUtil.Bounds(s)
                    Dim c0 As Integer = Math.Max(0, CInt(Math.Floor((b(0) - g.XMin) / cell))), c1 As Integer = Math.Min(g.NCols - 1, CInt(Math.Floor((b(2) - g.XMin) / cell)))
                    Dim r0 As Integer = Math.Max(0, CInt(Math.Floor((g.YMax - b(3)) / cell))), r1 As Integer = Math.Min(g.NRows - 1, CInt(Math.Floor((g.YMax - b(1)) / cell)))
                    For r As Integer = r0 To r1
                        For c As Integer = c0 To c1
                            Dim i As Integer = r * g.NCols + c
                            If Double.IsNaN(g.V(i)) AndAlso GeoUtil.InRings(s.Parts, g.CX(c), g.CY(r)) Then g.V(i) = v
                        Next
                    Next
                Else
                    For Each p As Double() In s.AllPoints()
                        Dim c As Integer = CInt(Math.Floor((p(0) - g.XMin) / cell)), r As Integer = CInt(Math.Floor((g.YMax - p(1)) / cell))
                        If Inside(g, r, c) AndAlso Double.IsNaN(g.V(r * g.NCols + c)) Then g.V(r * g.NCols + c) = v
                    Next
                End If
            Next
            Return g
        End Function

        ''' <summary>Statistics of the value cells in each zone (zone = integer cell value).</summary>
        Friend Function ZoneValues(ByVal zone As Grid, ByVal value As Grid) As SortedDictionary(Of Integer, List(Of Double))
            Dim v As Grid = OnGrid(value, zone)
            Dim d As New SortedDictionary(Of Integer, List(Of Double))
            For i As Integer = 0 To zone.V.Length - 1
                If Double.IsNaN(zone.V(i)) Then Continue For
                Dim z As Integer = CInt(Math.Round(zone.V(i)))
                If Not d.ContainsKey(z) Then d(z) = New List(Of Double)
                Dim x As Double = If(v.IsConst, v.V(0), v.V(i))
                If Not Double.IsNaN(x) Then d(z).Add(x)
            Next
            Return d
        End Function

        Friend Function Stat(ByVal l As List(Of Double), ByVal kind As Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum) As Double
            If l.Count = 0 Then Return Double.NaN
            Dim s As New List(Of Double)(l)
            s.Sort()
            Select Case kind
                Case Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMaximum : Return s(s.Count - 1)
                Case Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMinimum : Return s(0)
                Case Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsRange : Return s(s.Count - 1) - s(0)
                Case Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsSum : Return s.Sum()
                Case Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMedian : Return s(s.Count \ 2)
                Case Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsStd
                    Dim m As Double = s.Average()
                    Return Math.Sqrt(s.Sum(Function(x) (x - m) * (x - m)) / s.Count)
                Case Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMajority, Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMinority
                    Dim groups = s.GroupBy(Function(x) x).OrderBy(Function(gr) gr.Count()).ToList()
                    Return If(kind = Global.ESRI.ArcGIS.SpatialAnalyst.esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMajority, groups(groups.Count - 1).Key, groups(0).Key)
                Case Else : Return s.Average()
            End Select
        End Function
    End Module
End Namespace

Namespace Global.ESRI.ArcGIS.GeoAnalyst

    ''' <summary>Settings of the raster analysis environment.</summary>
    Friend Class EnvSettings
        Friend Mask As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Friend OutSr As ISpatialReference
        Friend OutWs As Global.ESRI.ArcGIS.Geodatabase.IWorkspace
        Friend CellSize As Double = Double.NaN
        Friend Extent() As Double

        Friend Function Copy() As EnvSettings
            Return CType(MemberwiseClone(), EnvSettings)
        End Function
    End Class

    ''' <summary>What every raster operation shares: the analysis environment (a default one can be pushed and popped).</summary>
    Public MustInherit Class RasterAnalysisBase
        Implements IRasterAnalysisEnvironment
        Private Shared s_default As New EnvSettings()
        Private Shared ReadOnly s_stack As New Stack(Of EnvSettings)
        Friend Env As EnvSettings = s_default.Copy()

        Public Property Mask() As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IRasterAnalysisEnvironment.Mask
            Get
                Return Env.Mask
            End Get
            Set(ByVal value As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset)
                Env.Mask = value
            End Set
        End Property

        Public Property OutSpatialReference() As ISpatialReference Implements IRasterAnalysisEnvironment.OutSpatialReference
            Get
                Return Env.OutSr
            End Get
            Set(ByVal value As ISpatialReference)
                Env.OutSr = value
            End Set
        End Property

        Public Property OutWorkspace() As Global.ESRI.ArcGIS.Geodatabase.IWorkspace Implements IRasterAnalysisEnvironment.OutWorkspace
            Get
                Return Env.OutWs
            End Get
            Set(ByVal value As Global.ESRI.ArcGIS.Geodatabase.IWorkspace)
                Env.OutWs = value
            End Set
        End Property

        Public Sub Reset() Implements IRasterAnalysisEnvironment.Reset
            Env = New EnvSettings()
        End Sub

        Public Sub SetAsNewDefaultEnvironment() Implements IRasterAnalysisEnvironment.SetAsNewDefaultEnvironment
            s_stack.Push(s_default)
            s_default = Env.Copy()
        End Sub

        Public Sub RestoreToPreviousDefaultEnvironment() Implements IRasterAnalysisEnvironment.RestoreToPreviousDefaultEnvironment
            If s_stack.Count > 0 Then s_default = s_stack.Pop()
        End Sub

        ''' <summary>The defaults last as long as the host's process: the host's shutdown drops them.</summary>
        Friend Shared Sub ClearDefaults()
            s_default = New EnvSettings()
            s_stack.Clear()
        End Sub

        ''' <summary>The cell size: a number, or the cell size of a raster.</summary>
        Public Sub SetCellSize(ByVal envType As esriRasterEnvSettingEnum, Optional ByRef cellSizeProvider As Object = Nothing) Implements IRasterAnalysisEnvironment.SetCellSize
            ' envType is ignored, so only a number or a raster's cell size is taken, and a missing
            ' provider leaves the setting unchanged; in Spatial Analyst, envType can also ask for
            ' the maximum or minimum cell size of the inputs.
            If cellSizeProvider Is Nothing Then Return
            Dim d As Double
            If Global.ESRI.ArcGIS.Geodatabase.StoreUtil.IsNum(cellSizeProvider, d) Then
                Env.CellSize = d
            Else
                Env.CellSize = Global.ESRI.ArcGIS.Geodatabase.RasterOps.GridOf(cellSizeProvider).Cell
            End If
        End Sub

        ''' <summary>The extent: an envelope, or the extent of a dataset.</summary>
        Public Sub SetExtent(ByVal envType As esriRasterEnvSettingEnum, Optional ByRef extentProvider As Object = Nothing, Optional ByRef snapRasterData As Object = Nothing) Implements IRasterAnalysisEnvironment.SetExtent
            ' envType and snapRasterData are ignored, so only an envelope or a dataset's extent is
            ' taken and nothing is snapped; in Spatial Analyst, envType can ask for the union or
            ' intersection of the inputs, and a snap raster aligns the extent to its cells.
            If extentProvider Is Nothing Then Return
            Dim e As IEnvelope = TryCast(extentProvider, IEnvelope)
            If e Is Nothing AndAlso TypeOf extentProvider Is Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Then e = CType(extentProvider, Global.ESRI.ArcGIS.Geodatabase.IGeoDataset).Extent
            If e IsNot Nothing Then Env.Extent = New Double() {e.XMin, e.YMin, e.XMax, e.YMax}
        End Sub

        Friend Function Cells(ByVal o As Object) As Global.ESRI.ArcGIS.Geodatabase.Grid
            Return Global.ESRI.ArcGIS.Geodatabase.RasterOps.GridOf(o)
        End Function

        ''' <summary>A result raster (in memory) after the environment's mask.</summary>
        Friend Function Result(ByVal g As Global.ESRI.ArcGIS.Geodatabase.Grid) As Global.ESRI.ArcGIS.DataSourcesRaster.Raster
            If Env.Mask IsNot Nothing AndAlso Not g.IsConst Then
                Dim m As Global.ESRI.ArcGIS.Geodatabase.Grid
                If TypeOf Env.Mask Is Global.ESRI.ArcGIS.Geodatabase.FeatureClass Then
                    m = PolygonMask(CType(Env.Mask, Global.ESRI.ArcGIS.Geodatabase.FeatureClass), g)
                Else
                    m = Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(Cells(Env.Mask), g)
                End If
                For i As Integer = 0 To g.V.Length - 1
                    If Double.IsNaN(If(m.IsConst, m.V(0), m.V(i))) Then g.V(i) = Double.NaN
                Next
            End If
            If Env.OutSr IsNot Nothing AndAlso g.Sr = "" Then g.Sr = SpatialReferenceBase.ToText(Env.OutSr)
            Return New Global.ESRI.ArcGIS.DataSourcesRaster.Raster(g, New Global.ESRI.ArcGIS.Geodatabase.RasterDataset(g))
        End Function

        ''' <summary>1 in the cells whose centre lies in a polygon of the feature class, else NoData.</summary>
        Private Function PolygonMask(ByVal fc As Global.ESRI.ArcGIS.Geodatabase.FeatureClass, ByVal g As Global.ESRI.ArcGIS.Geodatabase.Grid) As Global.ESRI.ArcGIS.Geodatabase.Grid
            Dim m As Global.ESRI.ArcGIS.Geodatabase.Grid = g.Blank(True)
            Dim shapes As New List(Of GeometryBase)
            For Each r As Object() In fc.QueryRows(Nothing)
                If TypeOf r(fc.Store.ShapeIndex) Is GeometryBase Then shapes.Add(CType(r(fc.Store.ShapeIndex), GeometryBase))
            Next
            For rr As Integer = 0 To g.NRows - 1
                For c As Integer = 0 To g.NCols - 1
                    For Each s As GeometryBase In shapes
                        If GeoUtil.InRings(s.Parts, g.CX(c), g.CY(rr)) Then m.V(rr * g.NCols + c) = 1 : Exit For
                    Next
                Next
            Next
            Return m
        End Function
    End Class

    Public Class RasterAnalysis
        Inherits RasterAnalysisBase
    End Class

    Public Class RasterAnalysisClass
        Inherits RasterAnalysisBase
    End Class

    ''' <summary>Exact values (MapValue) or ranges (MapRange) mapped to new values.</summary>
    Public Class NumberRemap
        Implements INumberRemap
        Friend ReadOnly Ranges As New List(Of Double())

        Public Sub MapValue(ByVal inValue As Double, ByVal outValue As Double) Implements INumberRemap.MapValue
            Ranges.Add(New Double() {inValue, inValue, outValue})
        End Sub

        Public Sub MapRange(ByVal fromValue As Double, ByVal toValue As Double, ByVal outValue As Double) Implements INumberRemap.MapRange
            Ranges.Add(New Double() {fromValue, toValue, outValue})
        End Sub
    End Class

    Public Class RasterReclassOp
        Inherits RasterAnalysisBase
        Implements IReclassOp

        Private Function Apply(ByVal src As Global.ESRI.ArcGIS.Geodatabase.Grid, ByVal ranges As List(Of Double()), ByVal missingToNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.Grid
            Dim allInt As Boolean = ranges.All(Function(x) x(2) = Math.Floor(x(2)))
            ' Reclassed rasters are integer rasters when the new values are whole numbers (values kept are read as whole numbers).
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = src.Blank(allInt)
            For i As Integer = 0 To src.V.Length - 1
                Dim v As Double = src.V(i)
                If Double.IsNaN(v) Then Continue For
                Dim o As Double = If(missingToNoData, Double.NaN, v)
                For Each rg As Double() In ranges
                    If v >= rg(0) AndAlso v <= rg(1) Then o = rg(2) : Exit For
                Next
                g.V(i) = o
            Next
            Return g
        End Function

        Public Function ReclassByRemap(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal remap As INumberRemap, ByVal missingToNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IReclassOp.ReclassByRemap
            Return Result(Apply(Cells(geoDataset), CType(remap, NumberRemap).Ranges, missingToNoData))
        End Function

        ''' <summary>Ranges from a table: a cell between fromField and toField takes outField; others keep their value unless noDataToNoData.</summary>
        Public Function Reclass(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal remapTable As Global.ESRI.ArcGIS.Geodatabase.ITable, ByVal fromField As String, ByVal toField As String, ByVal outField As String, ByVal noDataToNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IReclassOp.Reclass
            Dim ranges As New List(Of Double())
            Dim fi As Integer = remapTable.FindField(fromField), ti As Integer = remapTable.FindField(toField), oi As Integer = remapTable.FindField(outField)
            Dim cur As Global.ESRI.ArcGIS.Geodatabase.ICursor = remapTable.Search(Nothing, False)
            Dim row As Global.ESRI.ArcGIS.Geodatabase.IRow = cur.NextRow()
            Do Until row Is Nothing
                If Not IsDBNull(row.Value(fi)) AndAlso Not IsDBNull(row.Value(ti)) AndAlso Not IsDBNull(row.Value(oi)) Then
                    ranges.Add(New Double() {CDbl(row.Value(fi)), CDbl(row.Value(ti)), CDbl(row.Value(oi))})
                End If
                row = cur.NextRow()
            Loop
            Return Result(Apply(Cells(geoDataset), ranges, noDataToNoData))
        End Function
    End Class

    Public Class RasterMakerOp
        Inherits RasterAnalysisBase
        Implements IRasterMakerOp

        ''' <summary>
        ''' The constant is returned as a grid without extent or cell size, and the environment's
        ''' mask, extent and cell size are not applied; in Spatial Analyst, the constant raster is
        ''' made on the analysis extent and cell size.
        ''' </summary>
        Public Function MakeConstant(ByVal constantValue As Double, ByVal isInteger As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IRasterMakerOp.MakeConstant
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.Grid.Constant(constantValue, isInteger)
            Return New Global.ESRI.ArcGIS.DataSourcesRaster.Raster(g, New Global.ESRI.ArcGIS.Geodatabase.RasterDataset(g))
        End Function
    End Class

    Public Class RasterMathSupportOp
        Inherits RasterAnalysisBase
        Implements IMathSupportOp

        Public Function Minus(ByVal inRaster1 As Object, ByVal inRaster2 As Object) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IMathSupportOp.Minus
            Dim a As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(inRaster1), b As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(inRaster2)
            Dim shape As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.ShapeOf(a, b)
            Dim aa As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(a, shape), bb As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(b, shape)
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = shape.Blank(a.IsInt AndAlso b.IsInt)
            If shape.IsConst Then g = Global.ESRI.ArcGIS.Geodatabase.Grid.Constant(0, g.IsInt)
            For i As Integer = 0 To g.V.Length - 1
                g.V(i) = If(aa.IsConst, aa.V(0), aa.V(i)) - If(bb.IsConst, bb.V(0), bb.V(i))
            Next
            Return Result(g)
        End Function
    End Class

    ''' <summary>A raster seen through one field of its attribute table, limited to the rows a filter selects.</summary>
    Public Class RasterDescriptor
        Implements IRasterDescriptor, Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Private m_raster As Object
        Private m_filter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter
        Private m_field As String = "Value"

        Public Sub Create(ByVal Raster As Object, ByVal QueryFilter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal FieldName As String) Implements IRasterDescriptor.Create
            m_raster = Raster
            m_filter = QueryFilter
            m_field = If(FieldName, "Value")
        End Sub

        ''' <summary>Cells whose attribute row meets the filter take the field's value; the others are NoData.</summary>
        Friend Function Cells() As Global.ESRI.ArcGIS.Geodatabase.Grid
            Dim src As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.GridOf(m_raster)
            Dim hasWhere As Boolean = m_filter IsNot Nothing AndAlso m_filter.WhereClause.Trim() <> ""
            If Not hasWhere AndAlso String.Equals(m_field, "Value", StringComparison.OrdinalIgnoreCase) Then Return src
            Dim vat As Global.ESRI.ArcGIS.Geodatabase.Table = src.AttributeTable("VAT")
            If vat Is Nothing Then Throw New InvalidOperationException("The raster has no attribute table.")
            Dim vi As Integer = vat.FindField("VALUE"), fi As Integer = vat.FindField(m_field)
            Dim map As New Dictionary(Of Integer, Double)
            For Each r As Object() In vat.QueryRows(m_filter)
                Dim d As Double = Double.NaN
                If fi >= 0 AndAlso Not IsDBNull(r(fi)) Then d = CDbl(r(fi))
                map(CInt(r(vi))) = d
            Next
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = src.Blank(src.IsInt)
            For i As Integer = 0 To src.V.Length - 1
                If Double.IsNaN(src.V(i)) Then Continue For
                Dim d As Double
                If map.TryGetValue(CInt(Math.Round(src.V(i))), d) Then g.V(i) = d
            Next
            Return g
        End Function

        Public ReadOnly Property Extent() As IEnvelope Implements Global.ESRI.ArcGIS.Geodatabase.IGeoDataset.Extent
            Get
                Return Global.ESRI.ArcGIS.Geodatabase.RasterStore.Envelope(Global.ESRI.ArcGIS.Geodatabase.RasterOps.GridOf(m_raster))
            End Get
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements Global.ESRI.ArcGIS.Geodatabase.IGeoDataset.SpatialReference
            Get
                Return SpatialReferenceBase.FromText(Global.ESRI.ArcGIS.Geodatabase.RasterOps.GridOf(m_raster).Sr)
            End Get
        End Property
    End Class

    Public Class RasterDescriptorClass
        Inherits RasterDescriptor
    End Class

    ''' <summary>A feature class seen through one field, limited to the features a filter selects.</summary>
    Public Class FeatureClassDescriptor
        Implements IFeatureClassDescriptor, Global.ESRI.ArcGIS.Geodatabase.IGeoDataset
        Friend FC As Global.ESRI.ArcGIS.Geodatabase.FeatureClass
        Friend Filter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter
        Friend FieldName As String = ""

        Public Sub Create(ByVal FeatureClass As Global.ESRI.ArcGIS.Geodatabase.IFeatureClass, ByVal QueryFilter As Global.ESRI.ArcGIS.Geodatabase.IQueryFilter, ByVal FieldName As String) Implements IFeatureClassDescriptor.Create
            FC = CType(FeatureClass, Global.ESRI.ArcGIS.Geodatabase.FeatureClass)
            Filter = QueryFilter
            Me.FieldName = FieldName
        End Sub

        Public ReadOnly Property Extent() As IEnvelope Implements Global.ESRI.ArcGIS.Geodatabase.IGeoDataset.Extent
            Get
                Return FC.Extent
            End Get
        End Property

        Public ReadOnly Property SpatialReference() As ISpatialReference Implements Global.ESRI.ArcGIS.Geodatabase.IGeoDataset.SpatialReference
            Get
                Return FC.SpatialReference
            End Get
        End Property
    End Class

    Public Class RasterConvertHelper
        Implements IRasterConvertHelper

        ''' <summary>Features to a raster with the environment's cell size and extent.</summary>
        Public Function ToRaster1(ByVal inGeoData As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal rasterFormat As String, ByVal env As IRasterAnalysisEnvironment) As Global.ESRI.ArcGIS.Geodatabase.IRaster Implements IRasterConvertHelper.ToRaster1
            ' rasterFormat is ignored and the raster is always kept in memory; in Spatial Analyst,
            ' the format string picks the output raster format. The environment's mask is not
            ' applied here either.
            Dim e As EnvSettings = If(TypeOf env Is RasterAnalysisBase, CType(env, RasterAnalysisBase).Env, New EnvSettings())
            Dim d As FeatureClassDescriptor = TryCast(inGeoData, FeatureClassDescriptor)
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid
            If d IsNot Nothing Then
                g = Global.ESRI.ArcGIS.Geodatabase.RasterOps.FromFeatures(d.FC, d.Filter, d.FieldName, e.CellSize, e.Extent)
            Else
                Dim fc As Global.ESRI.ArcGIS.Geodatabase.FeatureClass = CType(inGeoData, Global.ESRI.ArcGIS.Geodatabase.FeatureClass)
                g = Global.ESRI.ArcGIS.Geodatabase.RasterOps.FromFeatures(fc, Nothing, fc.Store.Fields.Field(Math.Max(0, fc.Store.OidIndex)).Name, e.CellSize, e.Extent)
            End If
            Return New Global.ESRI.ArcGIS.DataSourcesRaster.Raster(g, New Global.ESRI.ArcGIS.Geodatabase.RasterDataset(g))
        End Function
    End Class

    Public Class RasterConversionOp
        Inherits RasterAnalysisBase
        Implements IConversionOp

        Public Function RasterDataToPointFeatureData(ByVal inRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal outWorkspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace, ByVal outName As String) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IConversionOp.RasterDataToPointFeatureData
            Return Global.ESRI.ArcGIS.Geodatabase.RasterOps.ToPoints(Cells(inRaster), outWorkspace, outName)
        End Function

        ''' <summary>
        ''' simplify is ignored, so outlines always follow the cell edges, with only collinear
        ''' corner points dropped; in Spatial Analyst, simplify smooths the outlines. Each distinct
        ''' rounded value also becomes one multipart feature here, where Spatial Analyst writes one
        ''' polygon per connected region.
        ''' </summary>
        Public Function RasterDataToPolygonFeatureData(ByVal inRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal outWorkspace As Global.ESRI.ArcGIS.Geodatabase.IWorkspace, ByVal outName As String, ByVal simplify As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IConversionOp.RasterDataToPolygonFeatureData
            Return Global.ESRI.ArcGIS.Geodatabase.RasterOps.ToPolygons(Cells(inRaster), outWorkspace, outName)
        End Function
    End Class

    Public Class RasterSurfaceOp
        Inherits RasterAnalysisBase
        Implements ISurfaceOp

        Public Function Slope(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal outMeasurement As esriGeoAnalysisSlopeEnum, Optional ByRef zFactor As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements ISurfaceOp.Slope
            Dim z As Double = 1
            If zFactor IsNot Nothing Then z = CDbl(zFactor)
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.Slope(Cells(geoDataset), outMeasurement = esriGeoAnalysisSlopeEnum.esriGeoAnalysisSlopeDegrees, z))
        End Function
    End Class
End Namespace

Namespace Global.ESRI.ArcGIS.SpatialAnalyst

    Public Class RasterConditionalOp
        Inherits Global.ESRI.ArcGIS.GeoAnalyst.RasterAnalysisBase
        Implements IConditionalOp

        ''' <summary>Where the condition is true (not 0) the true value, where false the false value (NoData when none).</summary>
        Public Function Con(ByVal conditionalRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal trueRaster As Object, Optional ByRef falseRaster As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IConditionalOp.Con
            Dim c As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(conditionalRaster)
            Dim t As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(trueRaster)
            Dim f As Global.ESRI.ArcGIS.Geodatabase.Grid = If(falseRaster Is Nothing, Nothing, Cells(falseRaster))
            Dim shape As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.ShapeOf(c, t, If(f, t))
            Dim cc As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(c, shape)
            Dim tt As Global.ESRI.ArcGIS.Geodatabase.Grid = Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(t, shape)
            Dim ff As Global.ESRI.ArcGIS.Geodatabase.Grid = If(f Is Nothing, Nothing, Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(f, shape))
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = shape.Blank(t.IsInt AndAlso (f Is Nothing OrElse f.IsInt))
            For i As Integer = 0 To g.V.Length - 1
                Dim cv As Double = If(cc.IsConst, cc.V(0), cc.V(i))
                If Double.IsNaN(cv) Then Continue For
                If cv <> 0 Then
                    g.V(i) = If(tt.IsConst, tt.V(0), tt.V(i))
                ElseIf ff IsNot Nothing Then
                    g.V(i) = If(ff.IsConst, ff.V(0), ff.V(i))
                End If
            Next
            Return Result(g)
        End Function
    End Class

    Public Class RasterExtractionOp
        Inherits Global.ESRI.ArcGIS.GeoAnalyst.RasterAnalysisBase
        Implements IExtractionOp

        ''' <summary>The cells whose attribute row meets the descriptor's filter keep their value; the others are NoData.</summary>
        Public Function Attribute(ByVal RasterDescriptor As Global.ESRI.ArcGIS.GeoAnalyst.IRasterDescriptor) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IExtractionOp.Attribute
            Return Result(CType(RasterDescriptor, Global.ESRI.ArcGIS.GeoAnalyst.RasterDescriptor).Cells())
        End Function

        ''' <summary>The cells inside the mask (raster cells with data, or polygons) keep their value; with a cell size and an
        ''' extent in the environment the input is read at the cell centres of that frame (nearest cell).</summary>
        Public Function Raster(ByVal inRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal maskDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IExtractionOp.Raster
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(inRaster)
            If Not Double.IsNaN(Env.CellSize) AndAlso Env.Extent IsNot Nothing AndAlso Not g.IsConst Then
                Dim t As New Global.ESRI.ArcGIS.Geodatabase.Grid()
                t.Cell = Env.CellSize : t.XMin = Env.Extent(0) : t.YMin = Env.Extent(1) : t.Sr = g.Sr
                t.NCols = Math.Max(1, CInt(Math.Round((Env.Extent(2) - Env.Extent(0)) / t.Cell)))
                t.NRows = Math.Max(1, CInt(Math.Round((Env.Extent(3) - Env.Extent(1)) / t.Cell)))
                g = Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(g, t)
            End If
            Dim saved As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset = Env.Mask
            Env.Mask = maskDataset
            Try
                Dim copy As Global.ESRI.ArcGIS.Geodatabase.Grid = g.Blank(g.IsInt)
                Array.Copy(g.V, copy.V, g.V.Length)
                Return Result(copy)
            Finally
                Env.Mask = saved
            End Try
        End Function
    End Class

    ''' <summary>Logical operations: IsNull gives 1 on NoData cells and 0 elsewhere.</summary>
    Public Class RasterMathOps
        Inherits Global.ESRI.ArcGIS.GeoAnalyst.RasterAnalysisBase
        Implements ILogicalOp

        Public Function IsNull(ByVal geoDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements ILogicalOp.IsNull
            Dim src As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(geoDataset)
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = src.Blank(True)
            For i As Integer = 0 To g.V.Length - 1
                g.V(i) = If(Double.IsNaN(src.V(i)), 1, 0)
            Next
            Return Result(g)
        End Function
    End Class

    Public Class RasterHydrologyOp
        Inherits Global.ESRI.ArcGIS.GeoAnalyst.RasterAnalysisBase
        Implements IHydrologyOp

        ''' <summary>
        ''' zLimit is ignored, so every sink is filled to its spill level; in Spatial Analyst,
        ''' zLimit caps the depth of the sinks that get filled, and deeper sinks are left as they
        ''' are.
        ''' </summary>
        Public Function Fill(ByVal surfaceRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, Optional ByRef zLimit As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IHydrologyOp.Fill
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.Fill(Cells(surfaceRaster)))
        End Function

        ''' <summary>
        ''' createDrop is ignored, so flow directions are always returned; in Spatial Analyst, a
        ''' true createDrop asks for the drop raster instead.
        ''' </summary>
        Public Function FlowDirection(ByVal surfaceRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal forceFlowAtEdge As Boolean, ByVal createDrop As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IHydrologyOp.FlowDirection
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.FlowDirection(Cells(surfaceRaster), forceFlowAtEdge))
        End Function

        Public Function FlowAccumulation(ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, Optional ByRef weightRaster As Object = Nothing) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IHydrologyOp.FlowAccumulation
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.FlowAccumulation(Cells(directionRaster), If(weightRaster Is Nothing, Nothing, Cells(weightRaster))))
        End Function

        Public Function FlowLength(ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal upstream As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IHydrologyOp.FlowLength
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.FlowLength(Cells(directionRaster), upstream))
        End Function

        Public Function StreamLink(ByVal streamRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IHydrologyOp.StreamLink
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.StreamLink(Cells(streamRaster), Cells(directionRaster)))
        End Function

        Public Function StreamOrder(ByVal streamRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal orderType As esriGeoAnalysisStreamOrderEnum) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IHydrologyOp.StreamOrder
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.StreamOrder(Cells(streamRaster), Cells(directionRaster), orderType = esriGeoAnalysisStreamOrderEnum.esriGeoAnalysisStreamOrderShreve))
        End Function

        ''' <summary>Watersheds of the source cells (a raster), or of source points (a feature class: value = object id).</summary>
        Public Function Watershed(ByVal directionRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal sourceDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IHydrologyOp.Watershed
            Dim dir As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(directionRaster)
            Dim src As Global.ESRI.ArcGIS.Geodatabase.Grid
            If TypeOf sourceDataset Is Global.ESRI.ArcGIS.Geodatabase.FeatureClass Then
                Dim fc As Global.ESRI.ArcGIS.Geodatabase.FeatureClass = CType(sourceDataset, Global.ESRI.ArcGIS.Geodatabase.FeatureClass)
                src = Global.ESRI.ArcGIS.Geodatabase.RasterOps.FromFeatures(fc, Nothing, fc.Store.Fields.Field(Math.Max(0, fc.Store.OidIndex)).Name, dir.Cell, New Double() {dir.XMin, dir.YMin, dir.XMax, dir.YMax})
            Else
                src = Cells(sourceDataset)
            End If
            Return Result(Global.ESRI.ArcGIS.Geodatabase.RasterOps.Watershed(dir, src))
        End Function
    End Class

    Public Class RasterZonalOp
        Inherits Global.ESRI.ArcGIS.GeoAnalyst.RasterAnalysisBase
        Implements IZonalOp

        ''' <summary>
        ''' ignoreNoData is ignored, so NoData value cells are always skipped; in Spatial Analyst, a
        ''' false ignoreNoData makes any zone that holds a NoData value cell NoData in the output.
        ''' </summary>
        Public Function ZonalStatistics(ByVal zoneDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal valueRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal statisticType As esriGeoAnalysisStatisticsEnum, ByVal ignoreNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements IZonalOp.ZonalStatistics
            Dim zone As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(zoneDataset)
            Dim stats As New Dictionary(Of Integer, Double)
            For Each kv As KeyValuePair(Of Integer, List(Of Double)) In Global.ESRI.ArcGIS.Geodatabase.RasterOps.ZoneValues(zone, Cells(valueRaster))
                stats(kv.Key) = Global.ESRI.ArcGIS.Geodatabase.RasterOps.Stat(kv.Value, statisticType)
            Next
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = zone.Blank(False)
            For i As Integer = 0 To g.V.Length - 1
                If Not Double.IsNaN(zone.V(i)) Then g.V(i) = stats(CInt(Math.Round(zone.V(i))))
            Next
            Return Result(g)
        End Function

        ''' <summary>One row per zone: VALUE, COUNT, AREA, MIN, MAX, RANGE, MEAN, STD, SUM.</summary>
        Public Function ZonalStatisticsAsTable(ByVal zoneDataset As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal valueRaster As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset, ByVal ignoreNoData As Boolean) As Global.ESRI.ArcGIS.Geodatabase.ITable Implements IZonalOp.ZonalStatisticsAsTable
            ' ignoreNoData is ignored here too, so each row is built only from the zone's value
            ' cells that have data; in Spatial Analyst, a false ignoreNoData gives NoData
            ' statistics for a zone that holds any NoData value cell.
            Dim zone As Global.ESRI.ArcGIS.Geodatabase.Grid = Cells(zoneDataset)
            Dim st As New Global.ESRI.ArcGIS.Geodatabase.MemoryStore()
            st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make("Rowid", Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeOID))
            st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make("VALUE", Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger))
            st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make("COUNT", Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger))
            For Each n As String In New String() {"AREA", "MIN", "MAX", "RANGE", "MEAN", "STD", "SUM"}
                st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make(n, Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeDouble))
            Next
            st.Setup(esriGeometryType.esriGeometryNull, "", 0)
            For Each kv As KeyValuePair(Of Integer, List(Of Double)) In Global.ESRI.ArcGIS.Geodatabase.RasterOps.ZoneValues(zone, Cells(valueRaster))
                Dim l As List(Of Double) = kv.Value
                Dim S = Function(k As esriGeoAnalysisStatisticsEnum) As Object
                            Dim d As Double = Global.ESRI.ArcGIS.Geodatabase.RasterOps.Stat(l, k)
                            Return If(Double.IsNaN(d), CObj(DBNull.Value), d)
                        End Function
                st.Load(New Object() {DBNull.Value, kv.Key, l.Count, l.Count * zone.Cell * zone.Cell,
                    S(esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMinimum), S(esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMaximum),
                    S(esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsRange), S(esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsMean),
                    S(esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsStd), S(esriGeoAnalysisStatisticsEnum.esriGeoAnalysisStatsSum)})
            Next
            Return New Global.ESRI.ArcGIS.Geodatabase.Table(Nothing, "ZonalStatistics", st)
        End Function
    End Class

    Public Class RasterLocalOp
        Inherits Global.ESRI.ArcGIS.GeoAnalyst.RasterAnalysisBase
        Implements ILocalOp

        ''' <summary>
        ''' One value per distinct combination of the input bands' values (on the first band's cells; NoData where any
        ''' input has none), numbered in the order met; its attribute table holds VALUE, COUNT and one field per input
        ''' (BAND1, BAND2... in band order) with that input's value.
        ''' </summary>
        Public Function Combine(ByVal rasters As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset) As Global.ESRI.ArcGIS.Geodatabase.IGeoDataset Implements ILocalOp.Combine
            Dim inputs As New List(Of Global.ESRI.ArcGIS.Geodatabase.Grid)
            If TypeOf rasters Is Global.ESRI.ArcGIS.DataSourcesRaster.Raster Then inputs.AddRange(CType(rasters, Global.ESRI.ArcGIS.DataSourcesRaster.Raster).Bands) Else inputs.Add(Cells(rasters))
            Dim shape As Global.ESRI.ArcGIS.Geodatabase.Grid = inputs(0)
            For i As Integer = 1 To inputs.Count - 1
                inputs(i) = Global.ESRI.ArcGIS.Geodatabase.RasterOps.OnGrid(inputs(i), shape)
            Next
            Dim g As Global.ESRI.ArcGIS.Geodatabase.Grid = shape.Blank(True)
            Dim codes As New Dictionary(Of String, Integer)
            Dim combos As New List(Of Integer())
            Dim counts As New List(Of Integer)
            For i As Integer = 0 To g.V.Length - 1
                Dim vals(inputs.Count - 1) As Integer
                Dim ok As Boolean = True
                For k As Integer = 0 To inputs.Count - 1
                    Dim v As Double = If(inputs(k).IsConst, inputs(k).V(0), inputs(k).V(i))
                    If Double.IsNaN(v) Then ok = False : Exit For
                    vals(k) = CInt(Math.Round(v))
                Next
                If Not ok Then Continue For
                Dim key As String = String.Join(",", vals)
                Dim code As Integer
                If Not codes.TryGetValue(key, code) Then
                    combos.Add(vals)
                    counts.Add(0)
                    code = combos.Count
                    codes(key) = code
                End If
                counts(code - 1) += 1
                g.V(i) = code
            Next
            Dim st As New Global.ESRI.ArcGIS.Geodatabase.MemoryStore()
            st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make("Rowid", Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeOID))
            st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make("VALUE", Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger))
            st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make("COUNT", Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger))
            For k As Integer = 1 To inputs.Count
                st.Fields.AddField(Global.ESRI.ArcGIS.Geodatabase.Field.Make("BAND" & k, Global.ESRI.ArcGIS.Geodatabase.esriFieldType.esriFieldTypeInteger))
            Next
            st.Setup(esriGeometryType.esriGeometryNull, "", 0)
            For c As Integer = 0 To combos.Count - 1
                Dim row As New List(Of Object) From {DBNull.Value, c + 1, counts(c)}
                For Each v As Integer In combos(c)
                    row.Add(v)
                Next
                st.Load(row.ToArray())
            Next
            Dim res As Global.ESRI.ArcGIS.DataSourcesRaster.Raster = Result(g)
            g.Vat = New Global.ESRI.ArcGIS.Geodatabase.Table(Nothing, "Combine", st)
            Return res
        End Function
    End Class
End Namespace
