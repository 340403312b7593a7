Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster

''' <summary>
''' Routines of the land use / soil / slope steps: workspaces and names on disk, tables, joins,
''' renderers of the class layers and the state codes of the US soils data.
''' </summary>
Module LULSfunctions

    ''' <summary>Opens a personal geodatabase (.mdb).</summary>
    Public Function openAccessWorkspace(ByVal strPath As String) As IWorkspace
        Dim pWSF As IWorkspaceFactory = New AccessWorkspaceFactory
        Return pWSF.OpenFromFile(strPath, 0)
    End Function

    ''' <summary>Folder part of a path, without the trailing "\".</summary>
    Public Function FileDir(ByVal strPath As String) As String
        Return ws_fileDir(strPath)
    End Function

    ''' <summary>File part of a path; bNoExt drops its extension (a database keeps it: False).</summary>
    Public Function FileName(ByVal strPath As String, ByVal bNoExt As Boolean) As String
        Return ws_filename(strPath, Not bNoExt)
    End Function

    ''' <summary>Folder part of a path; the file part is left in StrFileName.</summary>
    Public Function strWorkspacePath(ByVal strPath As String) As String
        StrFileName = ws_filename(strPath, True)
        Return ws_fileDir(strPath)
    End Function

    ''' <summary>A dataset name not yet used in the folder: name, name1, name2 ...</summary>
    Public Function sGetUniqueName(ByVal strName As String, ByVal strFolder As String) As String
        Dim strBase As String = ws_filename(strName, False)
        Dim strFolder2 As String = strFolder
        If Right(strFolder2, 1) <> "\" Then strFolder2 = strFolder2 & "\"
        Dim strNew As String = strBase
        Dim n As Integer = 0
        Do While System.IO.Directory.Exists(strFolder2 & strNew) Or System.IO.File.Exists(strFolder2 & strNew & ".shp") Or System.IO.File.Exists(strFolder2 & strNew & ".dbf")
            n = n + 1
            strNew = strBase & Trim(Str(n))
        Loop
        Return strNew
    End Function

    ''' <summary>
    ''' Deletes the raster ("IRasterDataset") or shapefile ("IFeatureLayer") of that name in the
    ''' folder, if any, so the name can be written again. strComment tells what the file is for.
    ''' </summary>
    Public Sub DeleteExistentFile(ByVal strFolder As String, ByVal strName As String, ByVal strType As String, ByVal strComment As String)
        Try
            Dim pDS As IDataset = Nothing
            If strType = "IRasterDataset" Then
                If Not System.IO.Directory.Exists(strFolder & "\" & strName) Then Exit Sub
                Dim pRWS As IRasterWorkspace = CType(New RasterWorkspaceFactory, IWorkspaceFactory).OpenFromFile(strFolder, 0)
                pDS = pRWS.OpenRasterDataset(strName)
            Else
                Dim strBase As String = ws_filename(strName, False)
                If Not System.IO.File.Exists(strFolder & "\" & strBase & ".shp") Then Exit Sub
                Dim pFWS As IFeatureWorkspace = CType(New ShapefileWorkspaceFactory, IWorkspaceFactory).OpenFromFile(strFolder, 0)
                pDS = pFWS.OpenFeatureClass(strBase)
            End If
            If pDS.CanDelete Then pDS.Delete()
        Catch ex As Exception
            MsgBox(strName & ": " & strComment & vbCrLf & ex.Message, MsgBoxStyle.Information, "ArcAPEX")
        End Try
    End Sub

    ''' <summary>Joins a table to a raster layer's attribute table: the table's field to the Rowid of the attribute table.</summary>
    Public Sub JoinTables(ByVal pLayer As IRasterLayer, ByVal pTable As ITable, ByVal strField As String)
        Dim pDisplayTable As IDisplayTable = pLayer
        Dim pLayerTable As ITable = pDisplayTable.DisplayTable
        pMemRelFact = New MemoryRelationshipClassFactory
        pRelClass = pMemRelFact.Open("TabletoLayer", pTable, strField, pLayerTable, "Rowid", "forward", "backward", esriRelCardinality.esriRelCardinalityOneToMany)
        pDispRC = pLayer
        pDispRC.DisplayRelationshipClass(pRelClass, esriJoinType.esriLeftOuterJoin)
    End Sub

    ''' <summary>
    ''' The fields (IField) of the first table that every table of the array holds; Counter is set to
    ''' their number (the callers go on to the field picker frmChoose0_a_1 only when it is above 0).
    ''' </summary>
    Public Function CheckAndAddFieldsToArray(ByVal pTables As IArray) As IArray
        Dim pResult As IArray = New ESRI.ArcGIS.esriSystem.Array
        If pTables Is Nothing Then Return pResult
        If pTables.Count = 0 Then Return pResult
        Dim pFirst As ITable = pTables.Element(0)
        Dim i, t As Integer
        For i = 0 To pFirst.Fields.FieldCount - 1
            Dim pField As IField = pFirst.Fields.Field(i)
            If pField.Type <> esriFieldType.esriFieldTypeGeometry Then
                Dim bAll As Boolean = True
                For t = 1 To pTables.Count - 1
                    If CType(pTables.Element(t), ITable).FindField(pField.Name) < 0 Then bAll = False
                Next
                If bAll Then pResult.Add(pField)
            End If
        Next
        Counter = pResult.Count
        Return pResult
    End Function

    ''' <summary>(Re)creates a table with the given fields in a personal geodatabase.</summary>
    Public Function CreatePGDBTable(ByVal pFWS As IFeatureWorkspace, ByVal strName As String, ByVal pFields As IFields) As ITable
        Try
            CType(pFWS.OpenTable(strName), IDataset).Delete()
        Catch
        End Try
        Return pFWS.CreateTable(strName, pFields, Nothing, Nothing, "")
    End Function

    ''' <summary>The rows of a table sorted on a field.</summary>
    Public Function pSortedTable(ByVal pTable As ITable, ByVal strField As String, ByVal bAscending As Boolean, ByVal bCaseSensitive As Boolean, ByVal pQF As IQueryFilter) As ITableSort
        Dim pSort As ITableSort = New TableSort
        pSort.Table = pTable
        pSort.Fields = strField
        pSort.Ascending(strField) = bAscending
        pSort.QueryFilter = pQF
        pSort.Sort(Nothing)
        Return pSort
    End Function

    ''' <summary>
    ''' Area of all features of a polygon feature class in hectares (map units to meters with dblAreaFactor): ClipRaster
    ''' compares it, times 10000, with the overlap area in square meters.
    ''' </summary>
    Public Function dFeatureClassArea(ByVal pFC As IFeatureClass) As Double
        Dim dArea As Double = 0
        Dim pCursor As IFeatureCursor = pFC.Search(Nothing, False)
        Dim pFeat As IFeature = pCursor.NextFeature
        Do Until pFeat Is Nothing
            dArea = dArea + CType(pFeat.Shape, IArea).Area
            pFeat = pCursor.NextFeature
        Loop
        Return dArea * dblAreaFactor / 10000
    End Function

    ''' <summary>Multiplier turning the map units of the raster's coordinate system into meters.</summary>
    Public Function unit_XYFactor(ByVal pObject As Object) As Double
        Dim pSR As ISpatialReference = CType(pObject, IGeoDataset).SpatialReference
        If TypeOf pSR Is IProjectedCoordinateSystem4GEN Then
            Return CType(pSR, IProjectedCoordinateSystem4GEN).CoordinateUnit.ConversionFactor
        End If
        Return 1
    End Function

    ''' <summary>Opens a raster dataset of a personal geodatabase.</summary>
    Public Function OpenGDBRasterDataset(ByVal strGDB As String, ByVal strName As String) As IRasterDataset
        Dim pRWS As IRasterWorkspaceEx = openAccessWorkspace(strGDB)
        Return pRWS.OpenRasterDataset(strName)
    End Function

    ''' <summary>Opens a feature class ("polygon", "arc", "point") of a coverage in a folder.</summary>
    Public Function OpenCoverage(ByVal strWorkspace As String, ByVal strCoverage As String, ByVal strFeatureClass As String) As IFeatureClass
        Dim pFWS As IFeatureWorkspace = CType(New ShapefileWorkspaceFactory, IWorkspaceFactory).OpenFromFile(strWorkspace, 0)
        Return pFWS.OpenFeatureClass(strCoverage & ":" & strFeatureClass)
    End Function

    ''' <summary>Draws a raster layer by its unique cell values.</summary>
    Public Sub ChangeToUVRenderer(ByVal pRasterLayer As IRasterLayer)
        Dim pRender As IRasterUniqueValueRenderer = New RasterUniqueValueRenderer
        CType(pRender, IRasterRenderer).Raster = pRasterLayer.Raster
        pRender.Field = "Value"
        CType(pRender, IRasterRenderer).Update()
        pRasterLayer.Renderer = pRender
    End Sub

    ''' <summary>
    ''' Draws the map layer named strLayerName by the unique values of a (joined) field under a
    ''' heading; strTable names the table the field comes from.
    ''' </summary>
    Public Sub ChangeRenderToUVRenderer(ByVal strTable As String, ByVal strField As String, ByVal strHeading As String, ByVal strLayerName As String)
        Dim pMxDoc As IMxDocument = m_pApp.Document
        Dim pRasterLayer As IRasterLayer = Nothing
        Dim i As Integer
        For i = 0 To pMxDoc.FocusMap.LayerCount - 1
            If pMxDoc.FocusMap.Layer(i).Name = strLayerName Then pRasterLayer = pMxDoc.FocusMap.Layer(i)
        Next
        If pRasterLayer Is Nothing Then Exit Sub
        Dim pRender As IRasterUniqueValueRenderer = New RasterUniqueValueRenderer
        CType(pRender, IRasterRenderer).Raster = pRasterLayer.Raster
        pRender.Field = strField
        pRender.Heading(0) = strHeading
        CType(pRender, IRasterRenderer).Update()
        pRasterLayer.Renderer = pRender
        pMxDoc.UpdateContents()
    End Sub

    ''' <summary>
    ''' US state codes of the soils data. StateDictionary(abbreviation, x) gives the two-digit
    ''' code of a state abbreviation (a code given is returned as it is); StateDictionary("", code)
    ''' gives the abbreviation of a code (an abbreviation given is returned as it is). Unknown
    ''' values give "".
    ''' </summary>
    Public Function StateDictionary(ByVal strAbbr As String, ByVal strCode As String) As String
        Dim states() As String = {"01AL", "02AK", "04AZ", "05AR", "06CA", "08CO", "09CT", "10DE", "11DC", "12FL", "13GA", "15HI", "16ID", "17IL", "18IN", "19IA", "20KS", "21KY", "22LA", "23ME", "24MD", "25MA", "26MI", "27MN", "28MS", "29MO", "30MT", "31NE", "32NV", "33NH", "34NJ", "35NM", "36NY", "37NC", "38ND", "39OH", "40OK", "41OR", "42PA", "44RI", "45SC", "46SD", "47TN", "48TX", "49UT", "50VT", "51VA", "53WA", "54WV", "55WI", "56WY", "72PR"}
        Dim s As String
        If strAbbr <> "" Then
            For Each s In states
                If UCase(strAbbr) = Mid(s, 3) Or strAbbr = Left(s, 2) Then Return Left(s, 2)
            Next
        Else
            For Each s In states
                If strCode = Left(s, 2) Or UCase(strCode) = Mid(s, 3) Then Return Mid(s, 3)
            Next
        End If
        Return ""
    End Function

End Module
