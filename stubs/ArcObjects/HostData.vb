' Stand-in for the host's object library (ArcObjects): how the host half reaches the data of its layers (opening a
' layer listed in a map document, naming a layer's source, object ids, a raster's attribute table), through the
' data classes of the Geodatabase and DataSources namespaces.
' It is not the host's library: a plain replacement written from the add-in's calls.
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase

Namespace Global.ESRI.ArcGIS
Friend Module HostData

    ''' <summary>The workspace factory for a path: .mdb = personal geodatabase, else shapefiles (kind F/T) or rasters (kind R).</summary>
    Friend Function FactoryFor(ByVal wsPath As String, ByVal kind As String) As IWorkspaceFactory
        If wsPath.EndsWith(".mdb", StringComparison.OrdinalIgnoreCase) Then Return New Global.ESRI.ArcGIS.DataSourcesGDB.AccessWorkspaceFactory
        If kind = "R" Then Return New Global.ESRI.ArcGIS.DataSourcesRaster.RasterWorkspaceFactory
        Return New Global.ESRI.ArcGIS.DataSourcesFile.ShapefileWorkspaceFactory
    End Function

    Friend Function OpenRasterDataset(ByVal wsPath As String, ByVal name As String) As IRasterDataset
        Dim ws As Object = FactoryFor(wsPath, "R").OpenFromFile(wsPath, 0)
        For Each iface As String In New String() {"IRasterWorkspace", "IRasterWorkspaceEx"}
            Try
                Return CType(HostGeometry.CallInterface(ws, iface, "OpenRasterDataset", name), IRasterDataset)
            Catch ex As MissingMemberException
            End Try
        Next
        Return Nothing
    End Function

    ''' <summary>A layer of a kind (F feature, R raster, T table) opened from its workspace and dataset.</summary>
    Friend Function OpenLayer(ByVal kind As String, ByVal name As String, ByVal wsPath As String, ByVal dsName As String) As ILayer
        Select Case kind
            Case "F"
                Dim fws As IFeatureWorkspace = CType(FactoryFor(wsPath, kind).OpenFromFile(wsPath, 0), IFeatureWorkspace)
                Dim fl As New FeatureLayer()
                fl.FeatureClass = fws.OpenFeatureClass(dsName)
                fl.Name = name
                Return fl
            Case "R"
                Dim rl As New RasterLayer()
                rl.CreateFromDataset(OpenRasterDataset(wsPath, dsName))
                rl.Name = name
                Return rl
        End Select
        Return Nothing
    End Function

    ''' <summary>A layer whose data could not be opened: it keeps its name and kind.</summary>
    Friend Function BrokenLayer(ByVal kind As String, ByVal name As String) As ILayer
        If kind = "R" Then
            Dim rl As New RasterLayer()
            rl.Name = name
            Return rl
        End If
        Dim fl As New FeatureLayer()
        fl.Name = name
        Return fl
    End Function

    ''' <summary>Kind, layer name, workspace path and dataset name of a layer, as a map document lists them.</summary>
    Friend Function LayerSource(ByVal lyr As ILayer) As String()
        Dim kind As String = "T"
        Dim data As Object = Nothing
        If TypeOf lyr Is FeatureLayer Then
            kind = "F"
            data = CType(lyr, FeatureLayer).FeatureClass
        ElseIf TypeOf lyr Is RasterLayer Then
            kind = "R"
            Dim fp As String = CType(lyr, RasterLayer).FilePath.Replace("/", "\")
            Dim i As Integer = fp.LastIndexOf("\"c)
            If i > 0 Then Return New String() {kind, lyr.Name, fp.Substring(0, i), fp.Substring(i + 1)}
            Return New String() {kind, lyr.Name, "", fp}
        End If
        Dim src() As String = DatasetSource(data)
        Return New String() {kind, lyr.Name, src(0), src(1)}
    End Function

    ''' <summary>The workspace path and the name of a dataset ("" when it has none).</summary>
    Friend Function DatasetSource(ByVal data As Object) As String()
        Dim ds As IDataset = TryCast(data, IDataset)
        If ds Is Nothing Then Return New String() {"", ""}
        Dim ws As String = ""
        Try
            ws = ds.Workspace.PathName
        Catch
        End Try
        Return New String() {If(ws, ""), If(ds.Name, "")}
    End Function

    Friend Function DatasetName(ByVal data As Object) As String
        Return DatasetSource(data)(1)
    End Function

    ''' <summary>The object id of a row: the value of its OID field (or OBJECTID/FID/OID).</summary>
    Friend Function ObjectId(ByVal row As Object) As Integer
        Dim fields As IFields = CType(HostGeometry.CallInterface(row, "IRow", "get_Fields"), IFields)
        Dim idx As Integer = -1
        For i As Integer = 0 To fields.FieldCount - 1
            If fields.Field(i).Type.ToString() = "esriFieldTypeOID" Then idx = i : Exit For
        Next
        If idx < 0 Then
            For Each n As String In New String() {"OBJECTID", "FID", "OID"}
                idx = fields.FindField(n)
                If idx >= 0 Then Exit For
            Next
        End If
        If idx < 0 Then idx = 0
        Return CInt(HostGeometry.CallInterface(row, "IRow", "get_Value", idx))
    End Function

    ''' <summary>The value attribute table of a raster's first band; Nothing when it has none.</summary>
    Friend Function AttributeTable(ByVal raster As Object) As ITable
        If raster Is Nothing Then Return Nothing
        Try
            Dim band As Object = HostGeometry.CallInterface(raster, "IRasterBandCollection", "Item", 0)
            Return CType(HostGeometry.CallInterface(band, "IRasterBand", "get_AttributeTable"), ITable)
        Catch ex As MissingMemberException
            Return Nothing
        End Try
    End Function
End Module
End Namespace
