' Stand-in for the host's object library (ArcObjects): what the geoprocessing tools and the export operation do with
' datasets named by full path ("<folder>\<grid or shapefile>" or "<file>.mdb\<name>").
' It is not the host's library: a plain replacement written from the add-in's calls.
Imports System.IO

Namespace Global.ESRI.ArcGIS.Geodatabase

    Friend Module GpTools
        ''' <summary>Runs a tool object; returns Nothing (the add-in reads no result).</summary>
        Friend Function Run(ByVal tool As Object, ByVal overwrite As Boolean) As Object
            If TypeOf tool Is Global.ESRI.ArcGIS.DataManagementTools.Delete Then
                DeletePath(CStr(CType(tool, Global.ESRI.ArcGIS.DataManagementTools.Delete).in_data))
            ElseIf TypeOf tool Is Global.ESRI.ArcGIS.DataManagementTools.CopyRaster Then
                Dim t As Global.ESRI.ArcGIS.DataManagementTools.CopyRaster = CType(tool, Global.ESRI.ArcGIS.DataManagementTools.CopyRaster)
                Dim src() As Object = Split(CStr(t.in_raster))
                Dim dst() As Object = Split(CStr(t.out_rasterdataset))
                Dim g As Grid = RasterStore.Read(CType(src(0), Workspace), CStr(src(1)))
                ' The output is refused whenever it already exists, whatever the overwrite
                ' argument says, while the host's geoprocessor replaces an existing output when
                ' its OverwriteOutput setting is on.
                If RasterStore.Find(CType(dst(0), Workspace), CStr(dst(1))) IsNot Nothing Then Throw New IOException("The raster " & CStr(t.out_rasterdataset) & " already exists.")
                RasterStore.Write(CType(dst(0), Workspace), CStr(dst(1)), g)
            ElseIf TypeOf tool Is Global.ESRI.ArcGIS.ConversionTools.FeatureClassToFeatureClass Then
                Dim t As Global.ESRI.ArcGIS.ConversionTools.FeatureClassToFeatureClass = CType(tool, Global.ESRI.ArcGIS.ConversionTools.FeatureClassToFeatureClass)
                Dim src() As Object = Split(CStr(t.in_features))
                Dim outPath As String = CStr(t.out_path)
                Dim ws As Workspace = WorkspaceFactoryBase.OpenPath(outPath, If(outPath.EndsWith(".mdb", StringComparison.OrdinalIgnoreCase), WorkspaceKind.Gdb, WorkspaceKind.Shape))
                ' Every feature of the input is copied with all its fields, so a where clause or
                ' field mapping set on the tool has no effect here; the host's tool applies both.
                CopyFeatures(CType(CType(src(0), Workspace).OpenFeatureClass(CStr(src(1))), FeatureClass), Nothing, ws, CStr(t.out_name), overwrite)
            ElseIf TypeOf tool Is Global.ESRI.ArcGIS.SpatialAnalystTools.StreamToFeature Then
                Dim t As Global.ESRI.ArcGIS.SpatialAnalystTools.StreamToFeature = CType(tool, Global.ESRI.ArcGIS.SpatialAnalystTools.StreamToFeature)
                Dim dst() As Object = Split(CStr(t.out_polyline_features))
                StreamLines(GridIn(t.in_stream_raster), GridIn(t.in_flow_direction_raster), CType(dst(0), Workspace), CStr(dst(1)), overwrite)
            Else
                ' Any other tool object throws in this stub, while the host's geoprocessor runs
                ' any tool it is given.
                Throw New NotSupportedException("Tool " & tool.GetType().Name & " is not part of this stand-in.")
            End If
            Return Nothing
        End Function

        ''' <summary>The cells of a tool's raster input: a raster object, or a full path.</summary>
        Private Function GridIn(ByVal o As Object) As Grid
            If TypeOf o Is String Then
                Dim p() As Object = Split(CStr(o))
                Return RasterStore.Read(CType(p(0), Workspace), CStr(p(1)))
            End If
            Return RasterOps.GridOf(o)
        End Function

        ''' <summary>
        ''' Stream lines: each stretch of stream cells of one value, from a cell with no upstream cell of that value down
        ''' the flow directions while the value stays (and the cell is not taken yet), becomes a polyline through the cell
        ''' centres (ARCID, GRID_CODE = the value, FROM_NODE = node of its first cell, TO_NODE = node of the cell below
        ''' its last one, or a new node where the flow leaves the streams).
        ''' </summary>
        Private Sub StreamLines(ByVal s As Grid, ByVal dirIn As Grid, ByVal ws As Workspace, ByVal name As String, ByVal overwrite As Boolean)
            Dim dir As Grid = RasterOps.OnGrid(dirIn, s)
            If ws.Exists(name) Then
                If Not overwrite Then Throw New IOException("The feature class " & name & " already exists.")
                ws.DeleteDataset(name, True)
            End If
            Dim flds As New Fields()
            Dim shape As Field = Field.Make("Shape", esriFieldType.esriFieldTypeGeometry)
            Dim gd As New GeometryDef()
            gd.GeometryType_2 = Global.ESRI.ArcGIS.Geometry.esriGeometryType.esriGeometryPolyline
            gd.SpatialReference_2 = Global.ESRI.ArcGIS.Geometry.SpatialReferenceBase.FromText(s.Sr)
            shape.GeometryDef_2 = gd
            flds.AddField(shape)
            For Each n As String In New String() {"ARCID", "GRID_CODE", "FROM_NODE", "TO_NODE"}
                flds.AddField(Field.Make(n, esriFieldType.esriFieldTypeInteger))
            Next
            Dim fc As FeatureClass = CType(ws.CreateFeatureClass(name, flds, Nothing, Nothing, esriFeatureType.esriFTSimple, "Shape", ""), FeatureClass)
            Dim isS = Function(i As Integer) i >= 0 AndAlso Not Double.IsNaN(s.V(i)) AndAlso s.V(i) <> 0
            Dim down = Function(i As Integer) As Integer
                           Dim j As Integer = RasterOps.Downstream(dir, i)
                           Return If(isS(j), j, -1)
                       End Function
            Dim upSame(s.V.Length - 1) As Boolean
            For i As Integer = 0 To s.V.Length - 1
                Dim j As Integer = If(isS(i), down(i), -1)
                If j >= 0 AndAlso s.V(j) = s.V(i) Then upSame(j) = True
            Next
            Dim nodes As New Dictionary(Of Integer, Integer)
            Dim node = Function(i As Integer) As Integer
                           If Not nodes.ContainsKey(i) Then nodes(i) = nodes.Count + 1
                           Return nodes(i)
                       End Function
            Dim taken(s.V.Length - 1) As Boolean
            Dim arc As Integer = 0
            For i As Integer = 0 To s.V.Length - 1
                If Not isS(i) OrElse upSame(i) OrElse taken(i) Then Continue For
                arc += 1
                Dim line As New Global.ESRI.ArcGIS.Geometry.Polyline()
                Dim pts As New List(Of Double())
                Dim j As Integer = i
                Do
                    taken(j) = True
                    pts.Add(New Double() {s.CX(j Mod s.NCols), s.CY(j \ s.NCols)})
                    j = down(j)
                Loop While j >= 0 AndAlso s.V(j) = s.V(i) AndAlso Not taken(j)
                If pts.Count = 1 Then pts.Add(New Double() {pts(0)(0), pts(0)(1)})
                line.Parts.Add(pts)
                line.PartsChanged()
                Dim f As IFeature = fc.CreateFeature()
                f.Shape = line
                f.Value(fc.FindField("ARCID")) = arc
                f.Value(fc.FindField("GRID_CODE")) = CInt(s.V(i))
                f.Value(fc.FindField("FROM_NODE")) = node(i)
                f.Value(fc.FindField("TO_NODE")) = If(j >= 0, node(j), node(-arc - 1))
                f.Store()
            Next
        End Sub

        ''' <summary>Workspace and dataset name of a full path.</summary>
        Friend Function Split(ByVal path As String) As Object()
            Dim p As String = path.Replace("/", "\").TrimEnd("\"c)
            Dim k As Integer = p.ToLowerInvariant().IndexOf(".mdb\")
            If k >= 0 Then Return New Object() {WorkspaceFactoryBase.OpenPath(p.Substring(0, k + 4), WorkspaceKind.Gdb), p.Substring(k + 5)}
            Dim i As Integer = p.LastIndexOf("\"c)
            Return New Object() {WorkspaceFactoryBase.OpenPath(p.Substring(0, Math.Max(i, 0)), WorkspaceKind.Shape), p.Substring(i + 1)}
        End Function

        Friend Sub DeletePath(ByVal path As String)
            Dim fs As String = Workspace.Fs(path.TrimEnd("\"c, "/"c))
            If path.EndsWith(".mdb", StringComparison.OrdinalIgnoreCase) AndAlso File.Exists(fs) Then File.Delete(fs) : Return
            Dim parts() As Object = Split(path)
            Dim ws As Workspace = CType(parts(0), Workspace)
            Dim name As String = CStr(parts(1))
            If RasterStore.Find(ws, name) IsNot Nothing Then
                RasterStore.Delete(ws, name)
            ElseIf ws.Exists(name) Then
                ws.DeleteDataset(name, True)
            ElseIf Directory.Exists(fs) Then
                Directory.Delete(fs, True)
            Else
                Throw Workspace.NotFound("Dataset " & path)
            End If
        End Sub

        ''' <summary>Copies the features that meet the filter into a new feature class of the workspace (same fields).</summary>
        Friend Function CopyFeatures(ByVal src As FeatureClass, ByVal filter As IQueryFilter, ByVal ws As Workspace, ByVal name As String, ByVal overwrite As Boolean) As FeatureClass
            If ws.Exists(name) Then
                If Not overwrite Then Throw New IOException("The feature class " & name & " already exists.")
                ws.DeleteDataset(name, True)
            End If
            Dim flds As New Fields()
            For i As Integer = 0 To src.Store.Fields.FieldCount - 1
                Dim f As IField = src.Store.Fields.Field(i)
                If f.Type = esriFieldType.esriFieldTypeOID Then Continue For
                Dim nf As Field = Field.Make(f.Name, f.Type, f.Length)
                If f.Type = esriFieldType.esriFieldTypeGeometry Then
                    Dim gd As New GeometryDef()
                    gd.GeometryType_2 = src.Store.ShapeType
                    gd.SpatialReference_2 = src.SpatialReference
                    nf.GeometryDef_2 = gd
                End If
                flds.AddField(nf)
            Next
            Dim outFc As FeatureClass = CType(ws.CreateFeatureClass(name, flds, Nothing, Nothing, esriFeatureType.esriFTSimple, src.ShapeFieldName, ""), FeatureClass)
            For Each r As Object() In src.QueryRows(filter)
                Dim row As IRow = outFc.CreateRow()
                For i As Integer = 0 To src.Store.Fields.FieldCount - 1
                    If i = src.Store.OidIndex Then Continue For
                    Dim j As Integer = outFc.FindField(src.Store.Fields.Field(i).Name)
                    If j >= 0 Then row.Value(j) = r(i)
                Next
                row.Store()
            Next
            Return outFc
        End Function
    End Module
End Namespace
