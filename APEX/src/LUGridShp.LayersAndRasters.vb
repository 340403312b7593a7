Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.OleDb
Imports System.IO
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.GeoDatabaseUI
Imports ESRI.ArcGIS.esriSystem
Imports System.Environment
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Geoprocessing
Imports ESRI.ArcGIS.ArcMapUI
Imports Microsoft.VisualBasic

Partial Module LUGridShp


    'create a map from a shape file within a workspace, for the 2 land use condition
   Public Sub Shpdisk(ByVal strWorkspaceName As String, ByVal strEnumName2() As String, ByVal intLimit2 As Integer)
        ' Names in strEnumName2 are read from index 1 to intLimit2, so index 0 is never used and
        ' the array needs at least intLimit2 + 1 elements.
        Dim fClass As ESRI.ArcGIS.Geodatabase.IFeatureClass
        Dim pFeatureLayer2 As ESRI.ArcGIS.Carto.IFeatureLayer
        On Error GoTo ErrorHandler
        Dim heads As Integer
        Dim pFeatureClassName As ESRI.ArcGIS.Geodatabase.IFeatureClassName
        Dim pDatasetName As ESRI.ArcGIS.Geodatabase.IDatasetName
        Dim pGeoDataset As ESRI.ArcGIS.Geodatabase.IGeoDataset
        Dim pLayer As ESRI.ArcGIS.Carto.ILayer
        Dim m_pMxDoc As IMxDocument = m_pApp.Document
        '
        ' //create a new name object for the feature class and use the factory to create a generic name
        Dim pName As IName
        Dim pNameFactory As INameFactory = New NameFactory
        ' //create a name for a feature class, and set its workspace
        Dim pWorkspaceName As IWorkspaceName = New WorkspaceName
        ' // Create the Feature Class Name
        pFeatureClassName = New FeatureClassName
        ' //create a DatasetName and set its name and workspace name
        pDatasetName = pFeatureClassName
        '
        ' Create the input array
        inputArray = New ESRI.ArcGIS.esriSystem.Array
        ' // Loop through file and store the data
        For heads = 1 To intLimit2
            ' Set the workspace properties
            pWorkspaceName.PathName = strWorkspaceName
            ' One FeatureClassName object is reused for every file. Each pass repoints it at the
            ' current shapefile before opening it.
            pWorkspaceName.WorkspaceFactoryProgID = "esriDataSourcesFile.ShapefileWorkspaceFactory.1"
            ' // Set the Name of the feature class
            pDatasetName.Name = strEnumName2(heads)
            ' // Set the workspace name
            pDatasetName.WorkspaceName = pWorkspaceName
            ' // Create a generic name for the feature class and open it
            pName = CType(pFeatureClassName, IName)
            ' // OpenFeatureClass is used to open the feature class

            If TypeOf pName Is IFeatureClassName Then
                fClass = CType(pName.Open, ESRI.ArcGIS.Geodatabase.IFeatureClass)
                pGeoDataset = CType(fClass, IGeoDataset)
            End If
            ' create a feature layer
            pFeatureLayer2 = New ESRI.ArcGIS.Carto.FeatureLayer
            pLayer = CType(pFeatureLayer2, ESRI.ArcGIS.Carto.ILayer)
            ' // Set the name of the feature layer and assign it with the feature class
            pFeatureLayer2.Name = pDatasetName.Name
            pFeatureLayer2.FeatureClass = fClass
            '
            '
            Dim pTable As ESRI.ArcGIS.Geodatabase.ITable
            ' The FeatureLayer itself is stored as the table, so later readers of inputArray can
            ' cast the entries back to ILayer, as MergeShp does.
            pTable = CType(pLayer, ESRI.ArcGIS.Geodatabase.ITable)

            '
            If pTable Is Nothing Then
                ' This stops at the first entry that cannot be cast. inputArray keeps only the
                ' tables added before it, and pMergeFClass is left unchanged.
                Exit Sub
            End If
            ' // Add the table to the input array - iArray2 is used for relationship

            inputArray.Add(pTable)


        Next

        ' merge shapes
        pPolygonFeatClass = pFeatureLayer2.FeatureClass
        ' pMergeFClass ends up as the feature class of the last layer opened. If intLimit2 is
        ' below 1, no layer was created, and this raises an error that the handler shows in a
        ' message box.
        pMergeFClass = pPolygonFeatClass
        '
        ' Release COM Objects
        m_pMxDoc = Nothing
        pName = Nothing
        pNameFactory = Nothing
        pWorkspaceName = Nothing

        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
    End Sub
    'add shape files to a Arcview TOC
    Public Sub AddItemFromView(ByVal lstBox As System.Windows.Forms.ListBox, ByVal strTypeOfLayer As String)
        ' strTypeOfLayer must be exactly "IRasterLayer" or "IFeatureLayer". Any other value leaves
        ' the list box empty. Only top-level layers of the focus map are checked, so layers inside
        ' a group layer are not listed.
        On Error GoTo ErrorHandler

        'setting the map with the view , the "focus map" and reseting the map layer position to 0
        Dim m_pMxDoc As IMxDocument = m_pApp.Document
        Dim fClass As ESRI.ArcGIS.Geodatabase.IFeatureClass
        Dim pFeatureLayer2 As IFeatureLayer
        Dim pLayer As ILayer
        Dim pMap As IMap = m_pMxDoc.FocusMap
        lstBox.Items.Clear()
        ' reset the number and position of item in the list box to 0
        Dim LayerCount2 As Integer
        Dim lPosition As Integer
        LayerCount2 = pMap.LayerCount
        'check if there shape file available
        If LayerCount2 > 0 Then
            For lPosition = 0 To LayerCount2 - 1
                pLayer = pMap.Layer(lPosition)
                Select Case strTypeOfLayer
                    Case "IRasterLayer" 'grid  layers
                        If TypeOf pLayer Is IRasterLayer Then
                            lstBox.Items.Add(pLayer.Name)
                            Dim pRasterLayer As IRasterLayer
                            pRasterLayer = pLayer

                        End If
                    Case "IFeatureLayer" 'shape layers
                        If TypeOf pLayer Is IFeatureLayer Then



                            pFeatureLayer2 = pLayer

                            fClass = pFeatureLayer2.FeatureClass
                            ' Feature layers whose ShapeType is not 4 are skipped without notice.
                            If fClass.ShapeType = 4 Then
                                lstBox.Items.Add(pLayer.Name)
                            Else
                            End If

                        End If

                End Select
            Next lPosition
        End If

        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
    End Sub
    'shape file variable
    Public Sub Shpview(ByVal strArrayOfSelectedLayers() As String, ByVal intNumberOfSelectedItems As Integer)
        ' strArrayOfSelectedLayers is read from index 1 to intNumberOfSelectedItems. Matching is
        ' by exact layer name.
        On Error GoTo ErrorHandler
        'setting the view of the arcgis as in IMxdocument wich will be applied on pMap
        Dim pFeatureLayer2 As IFeatureLayer
        Dim pLayer As ILayer


        Dim m_pMxDoc As IMxDocument = m_pApp.Document
        Dim strTableName As String
        Dim LayerCount2 As Integer
        Dim lPosition As Integer
        Dim x As Integer
        Dim y As Integer
        Dim pMap As IMap
        Dim t_table_Layer As ITable
        'Reset the input array to 0
        inputArray = New ESRI.ArcGIS.esriSystem.Array
        'getting the map view selection
        pMap = m_pMxDoc.FocusMap
        'looping to find the layer count that is called layer2
        LayerCount2 = pMap.LayerCount

        For x = 0 To LayerCount2 - 1

            For y = 1 To intNumberOfSelectedItems
                ' A layer is added once for every selected entry that matches its name. Duplicate
                ' names in the selection therefore add the same layer more than once, and every
                ' map layer sharing a selected name is added.
                If pMap.Layer(x).Name = strArrayOfSelectedLayers(y) Then

                    'and we select then layer that is selected in the list box.
                    pLayer = pMap.Layer(x)


                    t_table_Layer = CType(pLayer, ESRI.ArcGIS.Geodatabase.ITable)

                    If t_table_Layer Is Nothing Then
                        ' Exits with inputArray holding only the layers matched so far.
                        Exit Sub
                    End If
                    '' Add the table to the input array - iArray2 is used for relationship
                    inputArray.Add(t_table_Layer)

                    pFeatureLayer2 = pLayer
                    pPolygonFeatClass = pFeatureLayer2.FeatureClass
                    pMergeFClass = pPolygonFeatClass

                End If
            Next
        Next
        m_pMxDoc = Nothing
        t_table_Layer = Nothing
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
    End Sub
    'merge shape files
    Public Sub MergeShp(ByVal TableArray As ESRI.ArcGIS.esriSystem.IArray)
        ' TableArray entries must be feature layers, such as those stored by Shpdisk or Shpview.
        ' IArray is zero-based, so Element(1) is the second entry, and the array needs at least
        ' two entries.
        On Error GoTo ErrorHandler
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim pMergeFeatClass As IFeatureClass
        Dim TempTable As ITable
        Dim pCloneTable As IClone
        Dim Job As System.Threading.Thread
        Dim m_pMxDoc As IMxDocument = m_pApp.Document
        Dim pLayer As ILayer

        ' The second entry sets the output shape type here and is also passed to Merge as the
        ' table whose fields shape the output.
        pLayer = TableArray.Element(1)

        Dim pFeatureLayer2 As IFeatureLayer
        pFeatureLayer2 = pLayer

        Dim pFeatureClass As IFeatureClass
        pFeatureClass = pFeatureLayer2.FeatureClass
        '

        ' Specify output location and name
        Dim pOutpFeatClassName As IDatasetName
        Dim pOutputLocation As IWorkspaceName

        Dim pRegionOutputFCName As IFeatureClassName

        ' Set up the output FeatureClass properties
        pRegionOutputFCName = New FeatureClassName
        With pRegionOutputFCName
            .FeatureType = esriFeatureType.esriFTSimple
            .ShapeFieldName = "Shape"
            .ShapeType = pFeatureClass.ShapeType
        End With
        ' Specify output location
        pOutputLocation = New WorkspaceName
        With pOutputLocation
            .WorkspaceFactoryProgID = "esriDataSourcesFile.ShapefileWorkspaceFactory.1"
            .PathName = sMergesLocation
        End With
        '
        ' Set workspace
        pOutpFeatClassName = CType(pRegionOutputFCName, IDatasetName)
        pOutpFeatClassName.Name = sMergedShpName
        pOutpFeatClassName.WorkspaceName = pOutputLocation

        ' Merging the currently selected features together with the selected polygon
        Dim pMergeTool As IBasicGeoprocessor
        pMergeTool = New BasicGeoprocessor
        ' The result is written as shapefile sMergedShpName in sMergesLocation. It becomes
        ' pPolygonFeatClass and pMergeFClass, and the layer built below is not added to the map.
        pMergeFeatClass = pMergeTool.Merge(TableArray, TableArray.Element(1), pRegionOutputFCName)
        ' Add the merged featureclass to the map
        Dim pRegionOutputFLayer As IFeatureLayer
        pRegionOutputFLayer = New FeatureLayer
        pRegionOutputFLayer.FeatureClass = pMergeFeatClass
        pPolygonFeatClass = pMergeFeatClass
        pRegionOutputFLayer.Name = pMergeFeatClass.AliasName

        pMergeFClass = pRegionOutputFLayer.FeatureClass
        '
        ' Release COM Objects
        pFeatureLayer2 = Nothing
        pOutpFeatClassName = Nothing
        pRegionOutputFCName = Nothing
        pOutputLocation = Nothing
        pMergeTool = Nothing
        pMergeFeatClass = Nothing
        pFeatureClass = Nothing
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
    End Sub

    ' INPUTS:  A reference to the raster object.
    ' OUTPUTS: A reference to the raster's spatial reference. 
    Public Function GetRasterSpatialReference(ByVal pRaster As ESRI.ArcGIS.Geodatabase.IRaster) As ESRI.ArcGIS.Geometry.ISpatialReference

        On Error GoTo ErrorHandler
        ' Returns Nothing when no raster is given. Otherwise Return exits before the handler,
        ' which runs only on an error.
        If pRaster Is Nothing Then
            Exit Function
        End If

        Dim raster_prop_h As IRasterProps
        raster_prop_h = CType(pRaster, IRasterProps)
        Return raster_prop_h.SpatialReference


ErrorHandler:
        MsgBox("GetRasterSpatialReference_ERR: " & Err.Description)

    End Function
    ' INPUTS:  A reference to the raster object,
    '          a string containing the requested raster property 
    '          and the raster name
    ' OUTPUTS: An object containing the requested property
    ' NOTES:   Unsupported properties are "VecCount", "VertexCount"
    '                 "HasColormap" and "ColorCount"
    Public Function GetARasterProperty(ByVal pRaster As ESRI.ArcGIS.Geodatabase.IRaster, ByVal sProperty As String, Optional ByVal sRasterName As String = "") As Object

        ' Property names are matched without regard to case. A name not handled below, or a
        ' missing raster, returns Nothing.
        On Error GoTo ErrorHandler
        If pRaster Is Nothing Then
            Exit Function
        End If

        'a reference to the raster properties interface
        Dim raster_prop As IRasterProps
        Dim raster_prop_h As IRasterProps
        raster_prop_h = CType(pRaster, IRasterProps)

        'the raster cellsize reference
        Dim pnt As IPnt
        pnt = raster_prop_h.MeanCellSize()

        'find out the requested property value from the raster properties
        Select Case (UCase(sProperty))

            Case "MEANCELLSIZE.X"
                GetARasterProperty = pnt.X

            Case "MEANCELLSIZE.Y"
                GetARasterProperty = pnt.Y

            Case "HEIGHT"
                GetARasterProperty = raster_prop_h.Height

            Case "WIDTH"
                GetARasterProperty = raster_prop_h.Width

            Case "ISINTEGER"
                GetARasterProperty = raster_prop_h.IsInteger


        End Select

        raster_prop_h = Nothing
        pRaster = Nothing
        Exit Function

ErrorHandler:
        MsgBox("GetARasterProperty_ERR: " & Err.Description)

    End Function

    ' INPUTS:  An array of workspace locations
    '          An array of grid names
    '          integer that indicates the number of grids to be merged.
    Public Sub MergeGridsFromView(ByVal WorkspaceLocations() As String, ByVal strEnumName() As String, ByVal intLimit As Integer)

        ' Workspace and grid names are read from index 1 to intLimit, so both arrays need at least
        ' intLimit + 1 elements.
        On Error GoTo ErrorHandler

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


        Dim m_pMxDoc As IMxDocument = m_pApp.Document
        Dim heads As Integer
        Dim pRasterProps As ESRI.ArcGIS.DataSourcesRaster.IRasterProps
        Dim pRaster As ESRI.ArcGIS.Geodatabase.IRaster
        Dim DBConnProps As IPropertySet
        Dim DBConnProps2 As IPropertySet
        Dim DBWorkspace As IWorkspaceFactory
        Dim pRasterWorkspace As IRasterWorkspace
        Dim pSWorkspace As IWorkspace
        Dim pGeoProc As IRasterGeometryProc
        Dim pRasterBandColl As IRasterBandCollection
        Dim pRaster2 As IRaster
        Dim pRasterDs As IRasterDataset
        Dim tableLayer As IRasterLayer
        Dim pRGLayer As IRasterLayer
        Dim newRaster As IRaster
        Dim pWSource As IWorkspace
        Dim dCellSize As Double
        Dim strMergesLocation As String

        DBWorkspace = New RasterWorkspaceFactory
        pGeoProc = New RasterGeometryProc ' used to merge raster together.
        pRaster2 = New ESRI.ArcGIS.DataSourcesRaster.Raster
        pRasterBandColl = pRaster2
        'this is the initial cell size before the C2V process.
        dCellSize = 0

        ' Every band of every grid is appended to the single band collection pRaster2. The merge
        ' then takes all the grids as one multiband raster.
        For heads = 1 To intLimit
            'setting each layer property in Arc
            DBConnProps = DBWorkspace.ReadConnectionPropertiesFromFile(WorkspaceLocations(heads))
            pWSource = DBWorkspace.Open(DBConnProps, 0)
            pRasterWorkspace = pWSource
            'each layer is loaded into raster dataset and given a specific file extension for a raster
            pRasterDs = pRasterWorkspace.OpenRasterDataset(strEnumName(heads))
            ' then the properties are loaded into
            newRaster = pRasterDs.CreateDefaultRaster
            pRasterProps = newRaster
            'now that the pre-defined attributes were set , we can go further and merge them.
            pRasterBandColl.AppendBands(CType(pRasterDs, IRasterBandCollection))
        Next


        ' Merge the rasters together
        strMergesLocation = sMergesLocation
        ' The merge reads dDEMCellSize and pRasAnEnv.OutSpatialReference, so both must be set
        ' before this sub runs.
        DBConnProps2 = DBWorkspace.ReadConnectionPropertiesFromFile(strMergesLocation)
        pWSource = DBWorkspace.Open(DBConnProps2, 0)
        pRasterWorkspace = pWSource
        pSWorkspace = pRasterWorkspace
        'merging all the grids into one grid which will be stored in a spesific location.
        pGeoProc.Merge(sMergedGridsName, pSWorkspace, "GRID", dDEMCellSize, pRasAnEnv.OutSpatialReference, CType(pRasterBandColl, IRaster))
        ' bResample is set once the merge has finished. An earlier error leaves it unchanged.
        bResample = True

        'setting the general raster equal to the merged raster.
        pGeneralRaster = CType(pRasterBandColl, ESRI.ArcGIS.Geodatabase.IRaster)
        tableLayer = New RasterLayer

        Dim st As String
        'lastly we display the grid in the arcmap total layer
        st = sMergesLocation + sMergedGridsName
        ' The path is built by plain string joining, so sMergesLocation must end with a path
        ' separator. For example, "C:\out\" + "merged" gives "C:\out\merged".
        tableLayer.CreateFromFilePath(st)
        pGeneralRaster = tableLayer.Raster

        ' Dispose of COM references
        pRasterWorkspace = Nothing
        pGeoProc = Nothing
        pSWorkspace = Nothing
        pRasterBandColl = Nothing
        pSWorkspace = Nothing
        DBConnProps = Nothing
        DBConnProps2 = Nothing
        pWSource = Nothing
        pRasterDs = Nothing
        pRasterProps = Nothing
        newRaster = Nothing
        ' pRasAnEnv is cleared here, so it must be assigned again before another merge.
        pRasAnEnv = Nothing
        tableLayer = Nothing

        ' Set the current env to the merged grid.
        SetEnvironmentToDEM()

        System.Windows.Forms.Cursor.Current = Cursors.Default
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
    End Sub
    ' INPUTS:  A reference to a raster layer.
    ' OUTPUTS: A boolean to represent if the raster has an attribute table.
    Public Function CheckVAT(ByVal RasterLayer As IRasterLayer) As Boolean

        On Error GoTo ErrorHandler


        Dim pRasterBandCol = CType(RasterLayer.Raster, IRasterBandCollection)
        Dim pRasterBand As IRasterBand
        pRasterBand = pRasterBandCol.Item(0)
        ' The result starts as True and is set to False when band 1 has no table or an error occurs.
        CheckVAT = True
        'Determine if band 1 has a VAT
        Dim bHasTable As Boolean
        pRasterBand.HasTable(bHasTable)

        Dim pVAT As ITable

        ' The table is appended to inputArray without clearing it first, so repeated calls add to
        ' the same list.
        If bHasTable Then
            pVAT = pRasterBand.AttributeTable
            'used for acre_info list
            inputArray.Add(pVAT)
        Else
            pVAT = Nothing
            MsgBox("the raster layer: " & RasterLayer.Name & " doesn't have attribute table", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ERROR")
            CheckVAT = False
        End If

        Exit Function
ErrorHandler:
        CheckVAT = False
        MsgBox(Err.Description)
    End Function
    'load coverages as source for grid at later stage
    Public Sub CovDisk(ByVal strWorkspaceName As String, ByVal strEnumName2() As String, ByVal intLimit2 As Integer)

        ' Unlike the other loaders, this one clears inputArray before loading. Coverage names are
        ' read from index 1 to intLimit2 and opened as polygon feature classes.
        On Error GoTo ErrorHandler
        'DECLARATIONS
        Dim heads As Integer
        inputArray = Nothing
        inputArray = New ESRI.ArcGIS.esriSystem.ArrayClass
        Dim fClass As IFeatureClass
        ' // Loop through file and store the data
        Dim TempTable As ITable
        Dim pFeatureLayer2 As IFeatureLayer
        Dim pLayer As ILayer

        For heads = 1 To intLimit2
            ' create a feature layer
            pFeatureLayer2 = New ESRI.ArcGIS.Carto.FeatureLayer
            pLayer = pFeatureLayer2
            fClass = OpenCoverage(strWorkspaceName, strEnumName2(heads), "polygon")

            pFeatureLayer2.FeatureClass = fClass

            '
            pMergeFClass = fClass
            '
            ' Table Layer
            TempTable = pLayer
            '
            If TempTable Is Nothing Then
                Exit Sub
            End If
            ' // Add the table to the input array - iArray2 is used for relationship
            inputArray.Add(TempTable)

        Next
        'transfer attributes
        For heads = 0 To inputArray.Count - 1
            ' This pass only casts each entry to ITable. An entry that cannot be cast raises an
            ' error, which the handler reports.
            TempTable = CType(inputArray.Element(heads), ITable)
        Next

        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
    End Sub

    ' INPUTS:  A reference to a featureclass table.
    '         A string as a fieldname to use for the values of the grid
    ' OUTPUTS: A reference to an integer grid.
    Public Function FeatureToGrid(ByVal PolygonFeatureClass As IFeatureClass, ByVal FieldNameForValue As String) As ESRI.ArcGIS.Geodatabase.IRaster

        ' The grid's cell size comes from the DEM. Its extent comes from the watershed feature
        ' class sWshdShpName in the output geodatabase, not from the input polygons.
        On Error GoTo ErrorHandler

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


        Dim FtrClsDesc As ESRI.ArcGIS.GeoAnalyst.IFeatureClassDescriptor
        FtrClsDesc = New ESRI.ArcGIS.GeoAnalyst.FeatureClassDescriptor
        Dim CellSize As Object
        Dim queryFilter As IQueryFilter
        Dim fClass As IFeatureClass
        queryFilter = New QueryFilter
        ' Only the value field is requested, and that field supplies the cell values of the grid.
        queryFilter.SubFields = FieldNameForValue
        FtrClsDesc.Create(PolygonFeatureClass, queryFilter, FieldNameForValue)
        Dim FtrClsDescGeoData As IGeoDataset
        FtrClsDescGeoData = FtrClsDesc
        Dim FtrClsToRasConverter As ESRI.ArcGIS.GeoAnalyst.IRasterConvertHelper
        FtrClsToRasConverter = New ESRI.ArcGIS.GeoAnalyst.RasterConvertHelper
        Dim eraBase As ESRI.ArcGIS.GeoAnalyst.IRasterAnalysisEnvironment
        Dim bEnvSet As Boolean = False
        eraBase = New ESRI.ArcGIS.GeoAnalyst.RasterAnalysis
        CellSize = dDEMCellSize

        Dim FattureWorkspace As IWorkspace = openAccessWorkspace(m_wsnOutGDB)
        Dim fws As IFeatureWorkspace = CType(FattureWorkspace, IFeatureWorkspace)
        fClass = fws.OpenFeatureClass(sWshdShpName)
        Dim pGeoData As IGeoDataset
        pGeoData = fClass
        eraBase.SetCellSize(ESRI.ArcGIS.GeoAnalyst.esriRasterEnvSettingEnum.esriRasterEnvValue, CellSize)
        eraBase.SetExtent(ESRI.ArcGIS.GeoAnalyst.esriRasterEnvSettingEnum.esriRasterEnvValue, pGeoData.Extent.Envelope)
        ' The cell size and extent become the default analysis environment only for the conversion
        ' below.
        eraBase.SetAsNewDefaultEnvironment()
        bEnvSet = True


        FeatureToGrid = FtrClsToRasConverter.ToRaster1(FtrClsDescGeoData, "GRID", eraBase)


        ' The default is restored right after conversion so that later raster analysis keeps its
        ' earlier settings. An error in ToRaster1 jumps to the handler before this line.
        eraBase.RestoreToPreviousDefaultEnvironment()
        bEnvSet = False

        Dim MyRasterLayer As IRasterLayer = New RasterLayer
        MyRasterLayer.CreateFromRaster(FeatureToGrid)
        Dim TempTable As ESRI.ArcGIS.Geodatabase.ITable
        TempTable = MyRasterLayer
        AttTablesArray.Add(TempTable)
        pConversionLayer = MyRasterLayer
        bTransFeatGrid = True

        System.Windows.Forms.Cursor.Current = Cursors.Default
        Exit Function

ErrorHandler:
        If bEnvSet Then eraBase.RestoreToPreviousDefaultEnvironment()
        MsgBox(Err.Description)


    End Function

End Module
