Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Editor
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.ConversionTools
Imports ESRI.ArcGIS.SpatialAnalyst

''' <summary>
''' Host utility routines of the delineation forms, tools and editor sink: workspaces, layers,
''' rasters, units, selections, editor, symbology, features, browse dialogs and progress.
''' </summary>
Module mAGUtil

    ''' <summary>Kind of workspace ws_openWorkspace opens.</summary>
    Public Enum mxeWSType
        mxeWSTypeFGDB
        mxeWSTypeRaster
        mxeWSTypeShape
    End Enum

    ''' <summary>Form of a data source name lyr_dataSource returns.</summary>
    Public Enum mxeDTNameType
        mxeDTNameTypeFullName
        mxeDTNameTypeName
        mxeDTNameTypePath
    End Enum

    '------------------------------------------------------------------------------ workspaces
    ''' <summary>Folder part of a path, without the trailing "\".</summary>
    Public Function ws_fileDir(ByVal strPath As String) As String
        Dim i As Integer = InStrRev(strPath, "\")
        If i = 0 Then Return ""
        Return Left(strPath, i - 1)
    End Function

    ''' <summary>File part of a path, with or without its extension.</summary>
    Public Function ws_filename(ByVal strPath As String, ByVal bWithExt As Boolean) As String
        Dim s As String = Mid(strPath, InStrRev(strPath, "\") + 1)
        If Not bWithExt AndAlso InStrRev(s, ".") > 0 Then s = Left(s, InStrRev(s, ".") - 1)
        Return s
    End Function

    ''' <summary>
    ''' The first free name base, base1, base2 ... in a folder (a file base &amp; ext, or a grid
    ''' folder or a shapefile of that name when ext is empty).
    ''' </summary>
    Public Function ws_uniqueFilename(ByVal strDir As String, ByVal strBase As String, ByVal strExt As String) As String
        Dim strFolder As String = strDir
        If Right(strFolder, 1) <> "\" Then strFolder = strFolder & "\"
        Dim strName As String = strBase
        Dim n As Integer = 0
        Do While System.IO.File.Exists(strFolder & strName & strExt) Or System.IO.Directory.Exists(strFolder & strName & strExt) Or (strExt = "" And System.IO.File.Exists(strFolder & strName & ".shp"))
            n = n + 1
            strName = strBase & Trim(Str(n))
        Loop
        Return strName
    End Function

    ''' <summary>Opens a personal geodatabase (.mdb), a raster folder or a shapefile folder.</summary>
    Public Function ws_openWorkspace(ByVal strPath As String, ByVal eType As mxeWSType) As IWorkspace
        Dim pWSF As IWorkspaceFactory
        Select Case eType
            Case mxeWSType.mxeWSTypeFGDB
                pWSF = New AccessWorkspaceFactory
            Case mxeWSType.mxeWSTypeRaster
                pWSF = New RasterWorkspaceFactory
            Case Else
                pWSF = New ShapefileWorkspaceFactory
        End Select
        Return pWSF.OpenFromFile(strPath, 0)
    End Function

    Public Function ws_OpenAccessDatabase(ByVal strPath As String) As IFeatureWorkspace
        Return ws_openWorkspace(strPath, mxeWSType.mxeWSTypeFGDB)
    End Function

    ''' <summary>
    ''' Opens a table, feature class or raster named strName in the workspace strDir (an .mdb or a
    ''' folder); Nothing when there is none.
    ''' </summary>
    Public Function ws_opendataset(ByVal strDir As String, ByVal strName As String) As Object
        Try
            If LCase(Right(strDir, 4)) = ".mdb" Then
                Dim pFWS As IFeatureWorkspace = ws_openWorkspace(strDir, mxeWSType.mxeWSTypeFGDB)
                Try
                    Return pFWS.OpenFeatureClass(strName)
                Catch
                    Return pFWS.OpenTable(strName)
                End Try
            End If
            If System.IO.Directory.Exists(strDir & "\" & strName) Then
                Dim pRWS As IRasterWorkspace = ws_openWorkspace(strDir, mxeWSType.mxeWSTypeRaster)
                Return pRWS.OpenRasterDataset(strName)
            End If
            Dim pSWS As IFeatureWorkspace = ws_openWorkspace(strDir, mxeWSType.mxeWSTypeShape)
            Dim strBase As String = ws_filename(strName, False)
            If System.IO.File.Exists(strDir & "\" & strBase & ".shp") Then Return pSWS.OpenFeatureClass(strBase)
            Return pSWS.OpenTable(strName)
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>True when a grid (raster folder) exists at the full path given.</summary>
    Public Function ws_RasterDatasetExist(ByVal strFullPath As String) As Boolean
        Return System.IO.Directory.Exists(strFullPath)
    End Function

    ''' <summary>Creates a shapefile of one geometry type in a shapefile workspace.</summary>
    Public Function ws_createShapefile3(ByVal pWorkspace As IWorkspace, ByVal strName As String, ByVal eGeomType As esriGeometryType, ByVal pSR As ISpatialReference, ByVal pExtraFields As IFields, ByVal pCLSID As UID) As IFeatureClass
        Dim pFields As IFields = New Fields
        Dim pFieldsEdit As IFieldsEdit = pFields
        Dim pField As IField = New Field
        Dim pFieldEdit As IFieldEdit = pField
        pFieldEdit.Name_2 = "Shape"
        pFieldEdit.Type_2 = esriFieldType.esriFieldTypeGeometry
        Dim pGeomDef As IGeometryDef = New GeometryDef
        Dim pGeomDefEdit As IGeometryDefEdit = pGeomDef
        pGeomDefEdit.GeometryType_2 = eGeomType
        pGeomDefEdit.SpatialReference_2 = pSR
        pFieldEdit.GeometryDef_2 = pGeomDef
        pFieldsEdit.AddField(pField)
        pField = New Field
        pFieldEdit = pField
        pFieldEdit.Name_2 = "Id"
        pFieldEdit.Type_2 = esriFieldType.esriFieldTypeInteger
        pFieldsEdit.AddField(pField)
        Return CType(pWorkspace, IFeatureWorkspace).CreateFeatureClass(strName, pFields, pCLSID, Nothing, esriFeatureType.esriFTSimple, "Shape", "")
    End Function

    '------------------------------------------------------------------------------ layers
    ''' <summary>Adds a raster dataset to the focus map as a raster layer.</summary>
    Public Function lyr_create(ByVal pApp As IApplication, ByVal pDataset As Object, ByVal strName As String, ByVal bVisible As Boolean, ByVal bExpanded As Boolean) As IRasterLayer
        Dim pRL As IRasterLayer = New RasterLayer
        If TypeOf pDataset Is IRasterDataset Then
            pRL.CreateFromDataset(pDataset)
        Else
            pRL.CreateFromRaster(pDataset)
        End If
        pRL.Name = strName
        Dim pMxDoc As IMxDocument = pApp.Document
        pMxDoc.FocusMap.AddLayer(pRL)
        pMxDoc.UpdateContents()
        Return pRL
    End Function

    Public Function lyr_SpatRef(ByVal pLayer As ILayer) As ISpatialReference
        Return CType(pLayer, IGeoDataset).SpatialReference
    End Function

    ''' <summary>The data source of a feature layer as a full path, a name or a folder.</summary>
    Public Function lyr_dataSource(ByVal pFL As IFeatureLayer, ByVal eType As mxeDTNameType) As String
        Dim pDS As IDataset = pFL.FeatureClass
        Select Case eType
            Case mxeDTNameType.mxeDTNameTypeName
                Return pDS.Name
            Case mxeDTNameType.mxeDTNameTypePath
                Return pDS.Workspace.PathName
            Case Else
                Return pDS.Workspace.PathName & "\" & pDS.Name
        End Select
    End Function

    Public Function lyr_getByLayerName(ByVal strName As String, ByVal pApp As IApplication) As ILayer
        Dim pMap As IMap = CType(pApp.Document, IMxDocument).FocusMap
        Dim i As Integer
        For i = 0 To pMap.LayerCount - 1
            If pMap.Layer(i).Name = strName Then Return pMap.Layer(i)
        Next
        Return Nothing
    End Function

    '------------------------------------------------------------------------------ rasters
    Public Function ras_cellSize(ByVal pRaster As IRaster) As Double
        Dim pProps As IRasterProps = pRaster
        Return pProps.MeanCellSize.X
    End Function

    Public Function ras_ColCount(ByVal pRaster As IRaster) As Integer
        Return CType(pRaster, IRasterProps).Width
    End Function

    Public Function ras_RowCount(ByVal pRaster As IRaster) As Integer
        Return CType(pRaster, IRasterProps).Height
    End Function

    ''' <summary>Opens a raster dataset (a grid) in a folder or a personal geodatabase.</summary>
    Public Function ras_openrds(ByVal strDir As String, ByVal strName As String, ByVal bMessage As Boolean) As IRasterDataset
        Try
            If LCase(Right(strDir, 4)) = ".mdb" Then
                Dim pRWSEx As IRasterWorkspaceEx = ws_openWorkspace(strDir, mxeWSType.mxeWSTypeFGDB)
                Return pRWSEx.OpenRasterDataset(strName)
            End If
            Dim pRWS As IRasterWorkspace = ws_openWorkspace(strDir, mxeWSType.mxeWSTypeRaster)
            Return pRWS.OpenRasterDataset(strName)
        Catch ex As Exception
            If bMessage Then MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
            Return Nothing
        End Try
    End Function

    ''' <summary>The raster dataset a raster belongs to.</summary>
    Public Function cvs_r2rds(ByVal pRaster As IRaster) As IRasterDataset
        Dim pBands As IRasterBandCollection = pRaster
        Return pBands.Item(0).RasterDataset
    End Function

    '------------------------------------------------------------------------------ units
    ''' <summary>Multiplier of the elevation values: they are taken in the map's linear unit.</summary>
    Public Function unit_ZFactor(ByVal pApp As IApplication, ByVal pRaster As IRaster) As Double
        Return unit_XYFactor(pRaster)
    End Function

    '------------------------------------------------------------------------------ selection / spatial reference
    ''' <summary>Clears the selection of every feature layer but the one named.</summary>
    Public Sub sel_QueryGetOnlyOneFeatureLayerSelected(ByVal pApp As IApplication, ByVal strLayerName As String)
        Dim pMap As IMap = CType(pApp.Document, IMxDocument).FocusMap
        Dim i As Integer
        For i = 0 To pMap.LayerCount - 1
            If TypeOf pMap.Layer(i) Is IFeatureLayer AndAlso pMap.Layer(i).Name <> strLayerName Then
                CType(pMap.Layer(i), IFeatureSelection).Clear()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Selection set of a feature class (or feature layer): the features the filter and where
    ''' clause give (all when both are empty).
    ''' </summary>
    Public Function sel_fselset(ByVal pSource As Object, ByVal pFilter As IQueryFilter, ByVal eResult As esriSelectionResultEnum, ByVal bJustOne As Boolean, ByVal strWhere As String, ByVal pWS As IWorkspace) As ISelectionSet
        Dim pFC As IFeatureClass
        If TypeOf pSource Is IFeatureLayer Then
            pFC = CType(pSource, IFeatureLayer).FeatureClass
        Else
            pFC = pSource
        End If
        If pFilter Is Nothing Then pFilter = New QueryFilter
        If strWhere <> "" Then pFilter.WhereClause = strWhere
        Dim eOption As esriSelectionOption = esriSelectionOption.esriSelectionOptionNormal
        If bJustOne Then eOption = esriSelectionOption.esriSelectionOptionOnlyOne
        Return pFC.Select(pFilter, esriSelectionType.esriSelectionTypeIDSet, eOption, pWS)
    End Function

    ''' <summary>The geographic coordinate system under a layer's spatial reference.</summary>
    Public Function sr_gcs(ByVal pLayer As ILayer) As IGeographicCoordinateSystem
        If pLayer Is Nothing Then Return Nothing
        Dim pSR As ISpatialReference = CType(pLayer, IGeoDataset).SpatialReference
        If TypeOf pSR Is IProjectedCoordinateSystem Then Return CType(pSR, IProjectedCoordinateSystem).GeographicCoordinateSystem
        If TypeOf pSR Is IGeographicCoordinateSystem Then Return pSR
        Return Nothing
    End Function

    '------------------------------------------------------------------------------ features
    ''' <summary>
    ''' Adds a point feature with its Type, the point's own (projected) coordinates in XPR/YPR and the geographic values
    ''' the caller gives (dblX longitude, dblY latitude) in LONG_/LAT, as for the points added on the map.
    ''' </summary>
    Public Sub feat_AddPoint(ByVal pFC As IFeatureClass, ByVal pPoint As IPoint, ByVal dblX As Double, ByVal dblY As Double, ByVal strType As Object)
        Dim pFeat As IFeature = pFC.CreateFeature
        pFeat.Shape = pPoint
        Dim i As Integer
        i = pFC.FindField("Type")
        If i >= 0 Then pFeat.Value(i) = strType
        i = pFC.FindField("XPR")
        If i >= 0 Then pFeat.Value(i) = pPoint.X
        i = pFC.FindField("YPR")
        If i >= 0 Then pFeat.Value(i) = pPoint.Y
        i = pFC.FindField("LONG_")
        If i >= 0 Then pFeat.Value(i) = dblX
        i = pFC.FindField("LAT")
        If i >= 0 Then pFeat.Value(i) = dblY
        pFeat.Store()
        ' the point's id, as the editor gives it to the points it adds
        i = pFC.FindField("POINTID")
        If i >= 0 Then
            pFeat.Value(i) = pFeat.Value(0)
            pFeat.Store()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the features of a feature class after its first lngKeep, in the class's own order, where new features come
    ''' last: the points an import added since the class held lngKeep go again.
    ''' </summary>
    Public Sub feat_DeleteAfter(ByVal pFC As IFeatureClass, ByVal lngKeep As Integer)
        Dim pCursor As IFeatureCursor = pFC.Update(Nothing, False)
        Dim i As Integer
        Do Until pCursor.NextFeature Is Nothing
            If i >= lngKeep Then pCursor.DeleteFeature()
            i = i + 1
        Loop
    End Sub

    ''' <summary>The feature of a layer that lies at the point, within a tolerance of the cell size.</summary>
    Public Function feat_findSamePoint(ByVal pFL As IFeatureLayer, ByVal pPoint As IPoint) As IFeature
        Return ExtractFeatureFromOnePointBuff(pFL, pPoint, 0.001)
    End Function

    Public Function ExtractFeatureFromOnePoint(ByVal pFL As IFeatureLayer, ByVal pPoint As IPoint) As IFeature
        Return ExtractFeatureFromOnePointBuff(pFL, pPoint, 0)
    End Function

    ''' <summary>The first feature of a layer within dblBuffer map units of the point; Nothing if none.</summary>
    Public Function ExtractFeatureFromOnePointBuff(ByVal pFL As IFeatureLayer, ByVal pPoint As IPoint, ByVal dblBuffer As Double) As IFeature
        If pFL Is Nothing Or pPoint Is Nothing Then Return Nothing
        Dim pSF As ISpatialFilter = New SpatialFilter
        If dblBuffer > 0 Then
            pSF.Geometry = CType(pPoint, ITopologicalOperator).Buffer(dblBuffer)
        Else
            pSF.Geometry = pPoint
        End If
        pSF.SpatialRel = esriSpatialRelEnum.esriSpatialRelIntersects
        Dim pCursor As IFeatureCursor = pFL.FeatureClass.Search(pSF, False)
        Return pCursor.NextFeature
    End Function

    ''' <summary>True when the point lies inside the extent of the raster layer.</summary>
    Public Function CheckTablePoint(ByVal pGeom As IGeometry, ByVal pRL As IRasterLayer) As Boolean
        If pRL Is Nothing Or pGeom Is Nothing Then Return False
        Dim pPoint As IPoint = pGeom
        Dim pEnv As IEnvelope = CType(pRL, IGeoDataset).Extent
        Return pPoint.X >= pEnv.XMin And pPoint.X <= pEnv.XMax And pPoint.Y >= pEnv.YMin And pPoint.Y <= pEnv.YMax
    End Function

    ''' <summary>
    ''' Moves each selected point of the point layer onto the nearest stream line within the
    ''' tolerance, deletes the points that find none, and leaves the count of points in
    ''' g_valSnapCnt.
    ''' </summary>
    Public Sub DistributeOutletsToStream2(ByVal pApp As IApplication, ByVal pStreamFL As IFeatureLayer, ByVal pPointFL As IFeatureLayer, ByVal pCov As Object, ByVal pQF As IQueryFilter, ByVal dblTol As Double)
        Dim pCursor As IFeatureCursor = pPointFL.FeatureClass.Update(pQF, False)
        Dim pFeat As IFeature = pCursor.NextFeature
        Do Until pFeat Is Nothing
            Dim pPoint As IPoint = pFeat.ShapeCopy
            Dim pStream As IFeature = ExtractFeatureFromOnePointBuff(pStreamFL, pPoint, dblTol)
            If pStream Is Nothing Then
                pCursor.DeleteFeature()
            Else
                Dim pProx As IProximityOperator = pStream.ShapeCopy
                pFeat.Shape = pProx.ReturnNearestPoint(pPoint, esriSegmentExtension.esriNoExtension)
                pCursor.UpdateFeature(pFeat)
            End If
            pFeat = pCursor.NextFeature
        Loop
        g_valSnapCnt = pPointFL.FeatureClass.FeatureCount(Nothing)
        CType(pApp.Document, IMxDocument).ActiveView.Refresh()
    End Sub

    ''' <summary>
    ''' Copies a feature class (full path: a shapefile, or a feature class of a .mdb) into a
    ''' personal geodatabase under a new name, replacing a feature class of that name.
    ''' </summary>
    Public Function FeatureClass2FeatureClass(ByVal strInput As String, ByVal strOutGDB As String, ByVal strOutName As String) As Boolean
        Try
            Dim strDir As String = ws_fileDir(strInput)
            Dim pSrcWS As IFeatureWorkspace
            If LCase(Right(strDir, 4)) = ".mdb" Then
                pSrcWS = ws_openWorkspace(strDir, mxeWSType.mxeWSTypeFGDB)
            Else
                pSrcWS = ws_openWorkspace(strDir, mxeWSType.mxeWSTypeShape)
            End If
            Dim pFC As IFeatureClass = pSrcWS.OpenFeatureClass(ws_filename(strInput, LCase(Right(strDir, 4)) = ".mdb"))
            Dim pOutWS As IFeatureWorkspace = ws_openWorkspace(strOutGDB, mxeWSType.mxeWSTypeFGDB)
            fc_CopyFeatures(pFC, pFC.Search(Nothing, False), pOutWS, strOutName)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ArcAPEX")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Creates a feature class of the fields of pFC in a workspace (replacing one of that name)
    ''' and copies the features of the cursor into it.
    ''' </summary>
    Public Function fc_CopyFeatures(ByVal pFC As IFeatureClass, ByVal pCursor As ICursor, ByVal pOutWS As IFeatureWorkspace, ByVal strName As String) As IFeatureClass
        Try
            CType(pOutWS.OpenFeatureClass(strName), IDataset).Delete()
        Catch
        End Try
        Dim pOut As IFeatureClass = pOutWS.CreateFeatureClass(strName, pFC.Fields, Nothing, Nothing, esriFeatureType.esriFTSimple, pFC.ShapeFieldName, "")
        Dim pFCursor As IFeatureCursor = pCursor
        Dim pFeat As IFeature = pFCursor.NextFeature
        Dim i As Integer
        Do Until pFeat Is Nothing
            Dim pNew As IFeature = pOut.CreateFeature
            For i = 0 To pFC.Fields.FieldCount - 1
                Dim pField As IField = pFC.Fields.Field(i)
                If pField.Type <> esriFieldType.esriFieldTypeOID And pField.Type <> esriFieldType.esriFieldTypeGeometry Then
                    If pOut.FindField(pField.Name) >= 0 Then pNew.Value(pOut.FindField(pField.Name)) = pFeat.Value(i)
                End If
            Next
            pNew.Shape = pFeat.ShapeCopy
            pNew.Store()
            pFeat = pFCursor.NextFeature
        Loop
        Return pOut
    End Function

    ''' <summary>Adds a field to a table or feature class unless it exists.</summary>
    Public Sub Table_AddField(ByVal pTable As Object, ByVal strName As String, ByVal bNullable As Boolean, ByVal eType As esriFieldType, ByVal iLength As Integer, ByVal iPrecision As Integer, ByVal iScale As Integer)
        Dim pClass As IClass = pTable
        If pClass.FindField(strName) >= 0 Then Exit Sub
        Dim pField As IField = New Field
        Dim pFieldEdit As IFieldEdit = pField
        pFieldEdit.Name_2 = strName
        pFieldEdit.Type_2 = eType
        pFieldEdit.IsNullable_2 = bNullable
        pFieldEdit.Length_2 = iLength
        pFieldEdit.Precision_2 = iPrecision
        pFieldEdit.Scale_2 = iScale
        pClass.AddField(pField)
    End Sub

    '------------------------------------------------------------------------------ editor
    Public Function Editor_GetEditor(ByVal pApp As IApplication) As IEditor
        Dim pUID As New UID
        pUID.Value = "esriEditor.Editor"
        Return pApp.FindExtensionByCLSID(pUID)
    End Function

    ''' <summary>Starts editing the workspace of the layer, with the layer as target; False if it cannot.</summary>
    Public Function Editor_StartEditing(ByVal pFL As IFeatureLayer, ByVal eGeomType As esriGeometryType, ByVal pEditor As IEditor, ByVal pApp As IApplication) As Boolean
        If pFL Is Nothing Or pEditor Is Nothing Then Return False
        If pFL.FeatureClass.ShapeType <> eGeomType Then Return False
        If pEditor.EditState = esriEditState.esriStateNotEditing Then
            pEditor.StartEditing(CType(pFL.FeatureClass, IDataset).Workspace)
        End If
        Editor_SetSketchLayer(pEditor, pFL)
        Return pEditor.EditState = esriEditState.esriStateEditing
    End Function

    ''' <summary>Stops the editing session; returns True when one was running.</summary>
    Public Function Editor_StopEditing(ByVal pMap As IMap, ByVal bSave As Boolean, ByVal bAsk As Boolean) As Boolean
        Dim pEditor As IEditor = Editor_GetEditor(m_pApp)
        If pEditor Is Nothing Then Return False
        If pEditor.EditState = esriEditState.esriStateNotEditing Then Return False
        pEditor.StopEditing(bSave)
        Return True
    End Function

    ''' <summary>Stops editing when the layer is the one being edited.</summary>
    Public Sub Editor_CheckStopEdits(ByVal pFL As IFeatureLayer, ByVal bSave As Boolean)
        Dim pEditor As IEditor = Editor_GetEditor(m_pApp)
        If pEditor Is Nothing Or pFL Is Nothing Then Exit Sub
        If pEditor.EditState = esriEditState.esriStateNotEditing Then Exit Sub
        If pEditor.EditWorkspace Is CType(pFL.FeatureClass, IDataset).Workspace Then pEditor.StopEditing(bSave)
    End Sub

    Public Sub Editor_SetSketchLayer(ByVal pEditor As IEditor, ByVal pFL As IFeatureLayer)
        Dim pEditLayers As IEditLayers = pEditor
        pEditLayers.SetCurrentLayer(pFL, 0)
    End Sub

    ''' <summary>Makes the editor snap to the boundary of the features of a layer within a tolerance.</summary>
    Public Sub Editor_SetSnapAgent(ByVal pApp As IApplication, ByVal pEditor As IEditor, ByVal pFL As IFeatureLayer, ByVal eHitType As esriGeometryHitPartType, ByVal eUnits As esriSnapToleranceUnits, ByVal dblTol As Double)
        Dim pSnapEnv As ISnapEnvironment = pEditor
        pSnapEnv.ClearSnapAgents()
        Dim pAgent As IFeatureSnapAgent = New FeatureSnap
        pAgent.FeatureClass = pFL.FeatureClass
        pAgent.HitType = eHitType
        pSnapEnv.AddSnapAgent(pAgent)
        pSnapEnv.SnapToleranceUnits = eUnits
        pSnapEnv.SnapTolerance = dblTol
    End Sub

    ''' <summary>Makes the command or tool of the UID the current tool of the application.</summary>
    Public Sub Editor_ExecuteTool(ByVal pApp As IApplication, ByVal pUID As UID)
        Dim pItem As ICommandItem = CType(pApp.Document, IMxDocument).CommandBars.Find(pUID, False, False)
        If pItem Is Nothing Then Exit Sub
        pApp.CurrentTool = pItem
    End Sub

    '------------------------------------------------------------------------------ symbology
    ''' <summary>Draws a feature layer by the unique values of a field.</summary>
    Public Sub Rend_CreateAndApplyUVRenderer(ByVal pApp As IApplication, ByVal pFL As IFeatureLayer, ByVal strField As String)
        Dim pRender As IUniqueValueRenderer = New UniqueValueRenderer
        pRender.FieldCount = 1
        pRender.Field(0) = strField
        Dim pCursor As IFeatureCursor = pFL.FeatureClass.Search(Nothing, False)
        Dim iField As Integer = pFL.FeatureClass.FindField(strField)
        ' A layer without the field (user streams have no Type) has no values to draw by.
        Dim pFeat As IFeature = If(iField < 0, Nothing, pCursor.NextFeature)
        Do Until pFeat Is Nothing
            Dim v As String = pFeat.Value(iField) & ""
            Dim bFound As Boolean = False
            Dim k As Integer
            For k = 0 To pRender.ValueCount - 1
                If pRender.Value(k) = v Then bFound = True
            Next
            If Not bFound Then pRender.AddValue(v, strField, Nothing)
            pFeat = pCursor.NextFeature
        Loop
        CType(pFL, IGeoFeatureLayer).Renderer = pRender
        CType(pApp.Document, IMxDocument).UpdateContents()
        CType(pApp.Document, IMxDocument).ActiveView.Refresh()
    End Sub

    ''' <summary>
    ''' Symbology of a layer file (.lyr): the installed layer files draw the layer by the unique
    ''' values of the field, which is what is applied.
    ''' </summary>
    Public Sub Rend_ApplyLyrFile(ByVal pApp As IApplication, ByVal pFL As IFeatureLayer, ByVal strField As String, ByVal strLyrPath As String)
        Rend_CreateAndApplyUVRenderer(pApp, pFL, strField)
    End Sub

    '------------------------------------------------------------------------------ dialogs / progress
    ''' <summary>The folder the last browse dialog ended in.</summary>
    Public Function GetLastBrowseLocation() As String
        If gm_startBrowseLoc = "" Then Return ""
        If System.IO.Directory.Exists(gm_startBrowseLoc) Then Return gm_startBrowseLoc
        Return ws_fileDir(gm_startBrowseLoc)
    End Function

    Public Function GetTempDirectory() As String
        Return System.IO.Path.GetTempPath()
    End Function

    ''' <summary>Folder picker; the chosen folder comes back in strLocation (with \ as the program joins paths).</summary>
    Public Function Dialogs_BrowseForBasicFolder(ByRef strLocation As String, ByVal iType As Integer) As Boolean
        Dim pDlg As New System.Windows.Forms.FolderBrowserDialog
        pDlg.SelectedPath = strLocation
        If pDlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return False
        strLocation = pDlg.SelectedPath.Replace("/", "\")
        Return True
    End Function

    ''' <summary>Folder picker returning the chosen folder ("" on cancel); lngFolderName is not used.</summary>
    Public Function Dialogs_BrowseForBasicFolder_Path(ByRef strLocation As String, ByRef lngFolderName As Integer) As String
        If Dialogs_BrowseForBasicFolder(strLocation, 0) Then Return strLocation
        Return ""
    End Function

    ''' <summary>
    ''' Picks or names a personal geodatabase (.mdb; it need not exist yet); the chosen path
    ''' comes back in strLocation (with \ as the program joins paths).
    ''' </summary>
    Public Function Dialogs_BrowseToPickData(ByRef strLocation As String, ByVal eType As mshDATATYPE_OPENLAYER) As Boolean
        Dim pDlg As New System.Windows.Forms.SaveFileDialog
        pDlg.Title = "Select Personal Geodatabase"
        pDlg.Filter = "Personal geodatabase (*.mdb)|*.mdb"
        pDlg.OverwritePrompt = False
        pDlg.CheckFileExists = False
        If System.IO.Directory.Exists(strLocation) Then pDlg.InitialDirectory = strLocation
        If pDlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return False
        strLocation = pDlg.FileName.Replace("/", "\")
        Return True
    End Function

    ''' <summary>The step progressor of the host's status bar, set for lSteps steps.</summary>
    Public Function setupProgressor(ByVal pApp As IApplication, ByVal lSteps As Integer) As IStepProgressor
        Dim pPrg As IStepProgressor = pApp.StatusBar.ProgressBar
        pPrg.MinRange = 0
        pPrg.MaxRange = lSteps
        pPrg.StepValue = 1
        pPrg.Position = 0
        pPrg.Show()
        Return pPrg
    End Function

    ''' <summary>Sets up frmDialogBox for the next ShowDialog.</summary>
    Public Sub dialogBoxSetting(ByVal eDlg As mxeDlg, ByVal strMsg As String, ByVal strCaption As String, ByVal eListBox As mxeListBox)
        frmDialogBox.DefInstance.Setup(eDlg, strMsg, strCaption, eListBox)
    End Sub

    ''' <summary>The zonal statistics of a value raster over a zone raster, by zone value.</summary>
    Public Function ZoneStats(ByVal pZones As IGeoDataset, ByVal pValues As IGeoDataset) As Hashtable
        Dim pZonalOp As IZonalOp = New RasterZonalOp
        Dim pTable As ITable = pZonalOp.ZonalStatisticsAsTable(pZones, pValues, True)
        Dim ht As New Hashtable
        Dim pCur As ICursor = pTable.Search(Nothing, False)
        Dim pRow As IRow = pCur.NextRow
        Do Until pRow Is Nothing
            ht(CInt(pRow.Value(pTable.FindField("VALUE")))) = pRow
            pRow = pCur.NextRow
        Loop
        Return ht
    End Function

    Public Function StatValue(ByVal ht As Hashtable, ByVal iZone As Integer, ByVal strStat As String) As Double
        If Not ht.ContainsKey(iZone) Then Return 0
        Dim pRow As IRow = ht(iZone)
        Return Val(pRow.Value(pRow.Fields.FindField(strStat)) & "")
    End Function

    ''' <summary>Slope length [m] of a subbasin estimated from its mean slope [%] by slope class.</summary>
    Public Function SlopeLength(ByVal dblSlope As Double) As Double
        If dblSlope < 2 Then Return 121.9
        If dblSlope < 5 Then Return 91.4
        If dblSlope < 8 Then Return 61.0
        If dblSlope < 12 Then Return 30.5
        If dblSlope < 16 Then Return 24.4
        Return 15.2
    End Function

End Module
