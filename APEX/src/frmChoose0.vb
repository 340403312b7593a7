' Lets the user choose a land-use or soil source and turns it into a grid that frmLuSoils works
' with. The source can be a map layer chosen through another dialog, one or more datasets from
' disk, or the soils grid in the bundled Access database. For disk rasters and the bundled grid,
' the raster is clipped to the watershed boundary and saved as a GRID in the tables folder. Disk
' coverages, shapefiles and geodatabase feature classes are merged when several are picked and
' then passed to frmChoose0_a_1. The steps share module-level state: inputArray, AttTablesArray,
' arrayFields, pGeneralRaster, bFlag2 and sCaseType. Once the form closes, the saved grid is
' reopened, its fields go into frmLuSoils, and an analysis table is joined to the grid's map
' layer.
Option Strict Off
Option Explicit On
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geoprocessor
Public Class frmChoose0

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs the whole selection in one pass: pick and check the input, then convert it, then close
    ''' the form, then fill frmLuSoils. An early Exit Sub before the form closes leaves this form
    ''' open and skips the frmLuSoils steps.
    ''' </summary>
    Private Sub cmdOpen2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen2.Click
        ' Errors not handled further down jump to errHand, which shows the error text and the
        ' handler's name. Work already done, such as grids saved or layers added, is not undone.
        On Error GoTo errHand

        'booleans
        bPGDBdisk = False

        'array
        inputArray = New ESRI.ArcGIS.esriSystem.Array

        AttTablesArray = New ESRI.ArcGIS.esriSystem.Array 'attribute tables' array

        bResample = False

        'other variables
        Dim k, m, N As Integer
        Dim pVATTable0 As ITable
        Dim pField As IField
        Dim pRaster As IRaster
        Dim pRDataset As IRasterDataset
        Dim sFieldName As String
        Dim pRBandColl As IRasterBandCollection
        Dim pLUraster As IRaster
        Dim pRasterBand As IRasterBand
        Dim pVATTable As ITable
        Dim pArray As IArray
        Dim pRWorkspace As IRasterWorkspace
        Dim pMxDoc As ESRI.ArcGIS.ArcMapUI.IMxDocument
        Dim pShpWF As IWorkspaceFactory
        Dim pFWS As IFeatureWorkspace
        Dim pWS As IWorkspace
        Dim LocationMerges As String
        ' Slots are filled from index 1 because k is incremented before it is used, so index 0 is
        ' never set. At most 50 datasets fit; a 51st selection raises an index error that ends in
        ' errHand.
        Dim sShapefilesName(50) As String
        Dim pEnumGxObj As IEnumGxObject
        Dim bResult As Boolean
        Dim sLoc As String
        Dim pLULayer As IRasterLayer
        Dim pTableLU As ITable


        ' bFlag2 is set to False here, so the grid steps after the form closes are skipped and
        ' frmChoose0_a does all the work.
        If optView.Checked = True Then
            bFlag2 = False
            frmChoose0aForm = New frmChoose0_a
            frmChoose0aForm.ShowDialog()
            frmChoose0aForm.Dispose()
        ElseIf optDisk.Checked = True Then 'from disk
            Dim pGxDialog As IGxDialog

            ' bFlag2 = True makes the code after Me.Close reopen the grid named sLandName from
            ' sTablesLocation.
            bFlag2 = True

            Dim msg As Object
            Dim response As Object
            Dim title As Object
            Dim MsgBox1 As Object

            msg = "Is the grid or the shapefile projected?" & Chr(13) & "(It should be projected before continuing)"   ' Define message.
            response = (vbYesNo + vbExclamation)
            title = "Before opening the files..."

            ' Any answer other than Yes closes this form and stops, so unprojected data never
            ' reaches the merge or clip steps.
            MsgBox1 = MsgBox(msg, response, title)
            If MsgBox1 = MsgBoxResult.Yes Then   ' User chose Yes.
                ' Nothing
            Else
                MsgBox("Please go back and project the grid or shapefile before continuing.", MsgBoxStyle.Information, "ArcAPEX")
                Me.Hide()
                Me.Close()
                Exit Sub
            End If

            'Open Path
            pGxDialog = New GxDialogClass

            Dim pGxObjFilters As ESRI.ArcGIS.Catalog.IGxObjectFilterCollection

            Dim sFileLocation As String

            ' Create the filters
            Dim pFilter1 As ESRI.ArcGIS.Catalog.IGxObjectFilter = New ESRI.ArcGIS.Catalog.GxFilterCoveragesClass
            Dim pFilter2 As ESRI.ArcGIS.Catalog.IGxObjectFilter = New ESRI.ArcGIS.Catalog.GxFilterPGDBFeatureClassesClass
            Dim pFilter3 As ESRI.ArcGIS.Catalog.IGxObjectFilter = New ESRI.ArcGIS.Catalog.GxFilterPolygonFeatureClassesClass
            Dim pFilter4 As ESRI.ArcGIS.Catalog.IGxObjectFilter = New ESRI.ArcGIS.Catalog.GxFilterRasterDatasetsClass

            ' add the filters
            pGxObjFilters = pGxDialog
            ' Clears the dialog's default filters so that only the four filters below are offered;
            ' the raster filter is selected by default.
            pGxObjFilters.RemoveAllFilters()
            pGxObjFilters.AddFilter(pFilter4, True) 'rasters
            pGxObjFilters.AddFilter(pFilter3, False)
            pGxObjFilters.AddFilter(pFilter2, False)
            pGxObjFilters.AddFilter(pFilter1, False)

            ' Set the properties of the Open Item dialog

            pGxDialog.Title = "Select the file(s)"
            pGxDialog.ButtonCaption = "Select"
            ' Several datasets may be picked, but the loop below rejects a pick unless every item
            ' maps to the same category.
            pGxDialog.AllowMultiSelect = True ' Allow multiple selects
            pGxDialog.RememberLocation = True

            'Show the dialog

            bResult = pGxDialog.DoModalOpen(0, pEnumGxObj)

            ' Read before the cancel check. For coverages it is replaced later by the folder that
            ' holds the coverage.
            sLoc = (pGxDialog.FinalLocation.FullName)

            ' Cancelling the dialog leaves this form open and changes nothing else.
            If Not bResult Then Exit Sub

            ' Loop through the returned objects

            pEnumGxObj.Reset()

            ' The name of the filter active when the dialog closed. The Case labels below rename
            ' each item's category to this wording so that the check after the Select can compare
            ' them. For example, with "Raster Datasets" active, a shapefile becomes "Polygon
            ' Feature Classes", which does not match, and the click stops with an error.
            sFileLocation = pGxDialog.ObjectFilter.Name

            k = 0
            Dim pGxFile As IGxObject

            Dim sCategory As String

            Do

                pGxFile = pEnumGxObj.Next()

                If pGxFile Is Nothing Then
                    Exit Do 'need this line
                End If

                ' k is the 1-based slot in sShapefilesName, and after the loop it is the number of
                ' datasets, which the merge steps use.
                k = k + 1

                sCategory = pGxFile.Category

                Dim bExplored As Boolean
                bExplored = False

                Select Case sCategory

                    Case "Coverage" 'coverage

                        sCategory = "Coverages"

                    Case "Shapefile" 'polygon feature class

                        sCategory = "Polygon Feature Classes"

                    Case "Raster Dataset" 'raster 

                        sCategory = "Raster Datasets"

                        ' The raster is wrapped in a layer so that CheckVAT can inspect it. A
                        ' False result ends the click with the form still open.
                        Dim pInRDataset As IRasterDataset = pGxFile.InternalObjectName.Open
                        Dim pDataLayer As IRasterLayer = New RasterLayer
                        pDataLayer.CreateFromDataset(pInRDataset)

                        Dim bCancelClipGrid As Boolean
                        bCancelClipGrid = CheckVAT(pDataLayer)

                        If Not bCancelClipGrid Then Exit Sub 'jump out of it

                        ' Overwritten for each raster picked, so after the loop it holds the
                        ' default raster of the last one.
                        pGeneralRaster = pInRDataset.CreateDefaultRaster

                        If sCaseType = "landsoil" Then
                            ' Casting the raster layer to ITable gives its attribute table. The
                            ' table is kept only for soil input.
                            pVATTable0 = pDataLayer
                            AttTablesArray.Add(pVATTable0)
                        End If

                    ' Geodatabase rasters are renamed to the same "Raster Datasets" category, so
                    ' they can be mixed with file rasters in one pick.
                    Case "Personal Geodatabase Raster Dataset" 'raster 

                        sCategory = "Raster Datasets"

                        Dim pInRDataset As IRasterDataset = pGxFile.InternalObjectName.Open

                        Dim pDataLayer As IRasterLayer = New RasterLayer
                        pDataLayer.CreateFromDataset(pInRDataset)

                        Dim bCancelClipGrid As Boolean
                        bCancelClipGrid = CheckVAT(pDataLayer)

                        If Not bCancelClipGrid Then Exit Sub 'jump out of it

                        pGeneralRaster = pInRDataset.CreateDefaultRaster

                        If sCaseType = "landsoil" Then
                            pVATTable0 = pDataLayer
                            AttTablesArray.Add(pVATTable0)
                        End If

                    ' An item inside a coverage. sFileLocation is forced to "Coverages", so the
                    ' category check always passes for it. bExplored makes the stored name and
                    ' location come from the parent coverage.
                    Case "Polygon Feature Class" 'coverage file as shapefile

                        sFileLocation = "Coverages"
                        sCategory = "Coverages"
                        bExplored = True

                    ' Unlike the other types, this case is handled inside the loop. The feature
                    ' class is added to inputArray as a table and becomes pPolygonFeatClass and
                    ' pMergeFClass. Its fields are checked here, and the later "PGDBFC" case only
                    ' merges and opens frmChoose0_a_1.
                    Case "Personal Geodatabase Feature Class" 'personal geodatabase feature class

                        '#####################################
                        'If we have a personal geodatabase feature class, we won't need
                        'the IDs contained in the dbf. For this reason,
                        'We can start the execution from here!
                        '#############################
                        bPGDBdisk = True

                        sCategory = "PGDBFC"
                        sFileLocation = "PGDBFC"

                        Dim pPGDBPolygonFClass As IFeatureClass = pGxFile.InternalObjectName.Open
                        Dim pFLayer As IFeatureLayer
                        pFLayer = New FeatureLayer
                        pFLayer.FeatureClass = pPGDBPolygonFClass

                        Dim pTable As ITable
                        pTable = pFLayer

                        inputArray.Add(pTable)

                        pPolygonFeatClass = pPGDBPolygonFClass

                        pMergeFClass = pPolygonFeatClass

                        'eliminating non-selected csvs
                        arrayFields = CheckAndAddFieldsToArray(inputArray)

                        ' No usable fields ends the click with the form still open.
                        If arrayFields Is Nothing OrElse arrayFields.Count = 0 Then Exit Sub

                        If sCaseType = "landsoil" Then
                            ' AttTablesArray now refers to the same array object as inputArray, so
                            ' later additions to one appear in the other.
                            AttTablesArray = inputArray
                        End If

                End Select

                ' A category that matches none of the Case labels keeps its raw name, so it never
                ' matches and stops the click.
                If sCategory = sFileLocation Then
                    sShapefilesName(k) = pGxFile.BaseName
                Else
                    MsgBox("You have to choose datasets of the same type", MsgBoxStyle.Critical, "ERROR")
                    Exit Sub
                End If

                If bExplored Then
                    ' The name comes from the coverage that owns the feature class, and the
                    ' location from the folder that holds that coverage.
                    sShapefilesName(k) = pGxFile.Parent.BaseName
                    sLoc = pGxFile.Parent.Parent.FullName
                End If

            Loop

            pGxDialog = Nothing


            ' Dispatches on sFileLocation, which the last loop item may have forced to "Coverages"
            ' or "PGDBFC".
            Select Case sFileLocation

                Case "Coverages"

                    ' Receives the folder, the 1-based names and their count k.
                    CovDisk(sLoc, sShapefilesName, k)

                    'eliminating non-selected csvs
                    arrayFields = CheckAndAddFieldsToArray(inputArray)

                    If arrayFields Is Nothing OrElse arrayFields.Count = 0 Then Exit Sub

                    If sCaseType = "landsoil" Then
                        AttTablesArray = inputArray
                    End If

                    ' Both Counter and the field count must be positive. Otherwise no merge or
                    ' follow-up dialog runs, and the form still closes and goes on to the grid
                    ' steps.
                    If arrayFields.Count > 0 And Counter > 0 Then

                        ' Merging happens only for more than one dataset. Any earlier merged
                        ' output is removed first so MergeShp can write its result.
                        If k > 1 Then

                            LocationMerges = "This file is used for storing the result of merging shapefiles"
                            DeleteExistentFile(sMergesLocation, sMergedShpName, "IFeatureLayer", LocationMerges)

                            MergeShp(inputArray)

                        Else
                            'no need of merging shapefiles
                        End If

                        frmChoose0a1Form = New frmChoose0_a_1
                        frmChoose0a1Form.ShowDialog()
                        frmChoose0a1Form.Dispose()

                    Else

                    End If

                ' Handled like coverages, except that the files are opened through Shpdisk.
                Case "Polygon Feature Classes"

                    'This is going to have the same treatment as the coverage polygon feature class
                    'This assumption needs to be proven in the tool validations

                    'openning shapefiles
                    Shpdisk(sLoc, sShapefilesName, k)

                    'eliminating non-selected csvs
                    arrayFields = CheckAndAddFieldsToArray(inputArray)

                    If arrayFields Is Nothing OrElse arrayFields.Count = 0 Then Exit Sub

                    If sCaseType = "landsoil" Then
                        AttTablesArray = inputArray
                    End If

                    If arrayFields.Count > 0 And Counter > 0 Then

                        If k > 1 Then

                            LocationMerges = "This file is used for storing the result of merging shapefiles"
                            DeleteExistentFile(sMergesLocation, sMergedShpName, "IFeatureLayer", LocationMerges)

                            MergeShp(inputArray)

                        Else
                            'no need of merging shapefiles
                        End If

                        frmChoose0a1Form = New frmChoose0_a_1
                        frmChoose0a1Form.ShowDialog()
                        frmChoose0a1Form.Dispose()

                    Else

                    End If

                ' An old merged grid is deleted only when several grids were picked, but
                ' MergeGrids is called even for a single grid.
                Case "Raster Datasets"

                    If k > 1 Then 'First you need to merge the rasters (if any)

                        LocationMerges = "This file is used for storing the result of merging grids"
                        DeleteExistentFile(sMergesLocation, sMergedGridsName, "IRasterDataset", LocationMerges)

                    Else
                        'no need of merging
                    End If

                    MergeGrids(sLoc, sShapefilesName, k)
                    Dim pRasterWorkspace As IRasterWorkspace

                    Dim pWrkspFact2 As IWorkspaceFactory
                    Dim pRDataset2 As IRasterDataset
                    Dim pRasterBandCol As IRasterBandCollection
                    Dim FolderLocation3 As String

                    Dim pWorkspace2 As IWorkspace

                    Dim pFeatureWorkspace2 As IFeatureWorkspace

                    '########################################
                    'Need to clip GRID AND TABLE together
                    'CANNOT LET THE USER CLIP THE PROJECT EXTENT BECAUSE SOME SHAPEFILES COULD BE OUTSIDE THE EXTENT
                    'A GOOD IDEA WOULD BE TO JUST MERGE THEM BEFORE PERFORMING THE CLIPPING PROCESS
                    '#######################################

                    '#######################################################################################################
                    'Workspace for personal geodatabase
                    '#######################################################################################################

                    pWorkspace2 = openAccessWorkspace(m_wsnOutGDB) ' I'm assuming a geodatabase is supported here

                    ' The output geodatabase holds the watershed boundary feature class, whose
                    ' extent is used to clip the raster.
                    pFeatureWorkspace2 = pWorkspace2


                    'Opening and declaring temporary feature classes for personal geodatabase
                    '#######################################################################################################
                    Dim pBoundFClass As IFeatureClass
                    ' sWshdShpName must already exist in m_wsnOutGDB, or OpenFeatureClass raises
                    ' an error that ends in errHand.
                    pBoundFClass = pFeatureWorkspace2.OpenFeatureClass(sWshdShpName)

                    Dim pFeatureBclass As IFeatureClass
                    pFeatureBclass = pBoundFClass

                    Dim pFeatureGeoDataset As IGeoDataset
                    pFeatureGeoDataset = pFeatureBclass

                    Dim pGeoDataset As IGeoDataset

                    pGeoDataset = pGeneralRaster

                    Dim bCancelClipGrid As Boolean = True

                    If Not bCancelClipGrid Then Exit Sub 'jump out of it

                    ' Clip grids with Commons subbasins
                    pRaster = ClipRaster(pGeneralRaster, pFeatureGeoDataset)

                    ' A failed clip ends the click with the form still open and nothing saved.
                    If pRaster Is Nothing Then
                        Exit Sub
                    Else
                    End If

                    FolderLocation3 = sTablesLocation

                    pWrkspFact2 = New RasterWorkspaceFactory
                    ' The clipped grid is written to the tables folder, the same place the code
                    ' after Me.Close reads it from.
                    pRasterWorkspace = pWrkspFact2.OpenFromFile(FolderLocation3, 0)

                    pRasterBandCol = pRaster

                    'create the grid to store
                    '##############################################################################
                    'ADDING THE NEW CLIPPED TABLE GRID

                    'FOLDER LOCATION CANNOT EXIST
                    Dim LoclandGrid As String
                    LoclandGrid = "This file is used for storing the primary Land Use / Land Soil grid"

                    ' Removes an earlier grid with this name so that SaveAs can create it again.
                    DeleteExistentFile(sTablesLocation, sLandName, "IRasterDataset", LoclandGrid)

                    ' Writes the clipped raster's bands as an ESRI GRID named sLandName.
                    pRDataset2 = pRasterBandCol.SaveAs(sLandName, pRasterWorkspace, "GRID")

                    Dim pRasterLayer As IRasterLayer
                    pRasterLayer = New RasterLayer

                    Dim pDSet2 As IDataset
                    ' The saved grid is reopened by name and added to the map, so the layer search
                    ' after the form closes can find it under sLandName.
                    pDSet2 = pRasterWorkspace.OpenRasterDataset(sLandName)

                    pRasterLayer.CreateFromDataset(pDSet2)
                    pMxDoc = m_pApp.Document

                    pMxDoc.AddLayer(pRasterLayer)

                Case "PGDBFC"

                    If arrayFields.Count > 0 And Counter > 0 Then

                        If k > 1 Then

                            LocationMerges = "This file is used for storing the result of merging shapefiles"
                            DeleteExistentFile(sMergesLocation, sMergedShpName, "IFeatureLayer", LocationMerges)

                            MergeShp(inputArray)

                        Else
                            'no need of merging shapefiles
                        End If

                        frmChoose0a1Form = New frmChoose0_a_1
                        frmChoose0a1Form.ShowDialog()
                        frmChoose0a1Form.Dispose()

                    Else

                    End If

            End Select


        ElseIf optStatsgo.Checked = True Then 'from disk

            bFlag2 = True

            Dim pAccessFact As IWorkspaceFactory

            pAccessFact = New ESRI.ArcGIS.DataSourcesGDB.AccessWorkspaceFactory
            Dim soilsPropset As ESRI.ArcGIS.esriSystem.IPropertySet

            ' Connection properties are read from the bundled soils database under the application
            ' folder.
            soilsPropset = pAccessFact.ReadConnectionPropertiesFromFile(strAppPath & "\Databases\SWAT_US_Soils.mdb")

            Dim pAccessWSpace As IWorkspace
            pAccessWSpace = pAccessFact.Open(soilsPropset, 0)

            Dim pAccessRWSpace As IRasterWorkspaceEx
            pAccessRWSpace = pAccessWSpace
            Dim pRasterDatasetST As IRasterDataset
            pRasterDatasetST = pAccessRWSpace.OpenRasterDataset("statsgo_grd")

            ' Create raster layer
            Dim pRasterLayerST As ESRI.ArcGIS.Carto.IRasterLayer = New RasterLayer
            pRasterLayerST.CreateFromDataset(pRasterDatasetST)

            ' The bundled grid's attribute table is kept whatever sCaseType is.
            pVATTable0 = pRasterLayerST
            AttTablesArray.Add(pVATTable0)

            pGeneralRaster = pRasterDatasetST.CreateDefaultRaster

            Dim pWrkspFact2 As IWorkspaceFactory
            Dim pRDataset2 As IRasterDataset
            Dim pRasterBandCol As IRasterBandCollection
            Dim pRasterWorkspace As IRasterWorkspace
            Dim FolderLocation3 As String

            Dim pWorkspace2 As ESRI.ArcGIS.Geodatabase.IWorkspace

            Dim pFeatureWorkspace2 As IFeatureWorkspace

            '########################################
            'Need to clip GRID AND TABLE together
            'CANNOT LET THE USER CLIP THE PROJECT EXTENT BECAUSE SOME SHAPEFILES COULD BE OUTSIDE THE EXTENT
            'A GOOD IDEA WOULD BE TO JUST MERGE THEM BEFORE PERFORMING THE CLIPPING PROCESS
            '#######################################

            '#######################################################################################################
            'Workspace for personal geodatabase
            '#######################################################################################################

            pWorkspace2 = openAccessWorkspace(m_wsnOutGDB) ' I'm assuming a geodatabase is supported here

            ' From here the steps match the disk raster case: clip to the watershed boundary, save
            ' as sLandName and add the layer to the map.
            pFeatureWorkspace2 = pWorkspace2


            'Opening and declaring temporary feature classes for personal geodatabase
            '#######################################################################################################
            Dim pBoundFClass As IFeatureClass
            pBoundFClass = pFeatureWorkspace2.OpenFeatureClass(sWshdShpName)

            Dim pFeatureBclass As IFeatureClass
            pFeatureBclass = pBoundFClass

            Dim pFeatureGeoDataset As IGeoDataset
            pFeatureGeoDataset = pFeatureBclass

            Dim pGeoDataset As IGeoDataset

            pGeoDataset = pGeneralRaster

            Dim bCancelClipGrid As Boolean = True

            If Not bCancelClipGrid Then Exit Sub 'jump out of it

            ' Clip grids with Commons subbasins
            pRaster = ClipRaster(pGeneralRaster, pFeatureGeoDataset)

            If pRaster Is Nothing Then
                Exit Sub
            Else
            End If

            FolderLocation3 = sTablesLocation

            pWrkspFact2 = New RasterWorkspaceFactory
            pRasterWorkspace = pWrkspFact2.OpenFromFile(FolderLocation3, 0)

            pRasterBandCol = pRaster

            'create the grid to store
            '##############################################################################
            'ADDING THE NEW CLIPPED TABLE GRID

            'FOLDER LOCATION CANNOT EXIST
            Dim LoclandGrid As String
            LoclandGrid = "This file is used for storing the primary Land Use / Land Soil grid"

            DeleteExistentFile(sTablesLocation, sLandName, "IRasterDataset", LoclandGrid)

            pRDataset2 = pRasterBandCol.SaveAs(sLandName, pRasterWorkspace, "GRID")

            Dim pRasterLayer As IRasterLayer
            pRasterLayer = New RasterLayer

            Dim pDSet2 As IDataset
            pDSet2 = pRasterWorkspace.OpenRasterDataset(sLandName)

            pRasterLayer.CreateFromDataset(pDSet2)
            pMxDoc = m_pApp.Document

            pMxDoc.AddLayer(pRasterLayer)


        End If

        ' The rest of the handler no longer uses this form's controls except the option buttons,
        ' and works through module state and frmLuSoils.
        Me.Hide()
        Me.Close()

        ' Only the map-layer path clears bFlag2, so only that path stops here.
        If Not bFlag2 Then Exit Sub

        Select Case sCaseType
            Case "landuse"
                ' sTablesLocation is joined to the name without a separator, so it is expected to
                ' end with one. Only land use updates g_LUPath.
                frmLuSoils.lblLUGrid.Text = sTablesLocation & sLandName
                g_LUPath = frmLuSoils.lblLUGrid.Text
            Case "landsoil"
                frmLuSoils.lblSoilsGrid.Text = sTablesLocation & sLandName
        End Select

        'The following section is to give it another chance to know which are the attributes
        'even after removing the ID <20080818>

        Dim pWorkspaceFactory As IWorkspaceFactory
        ' Reopens the grid saved under sLandName and reads the attribute table of its first band,
        ' whichever input path produced it.
        pWorkspaceFactory = New ESRI.ArcGIS.DataSourcesRaster.RasterWorkspaceFactory
        pRWorkspace = pWorkspaceFactory.OpenFromFile(sTablesLocation, 0)
        pRDataset = pRWorkspace.OpenRasterDataset(sLandName)
        pLUraster = pRDataset.CreateDefaultRaster
        pRBandColl = pLUraster
        pRasterBand = pRBandColl.Item(0)
        pVATTable = pRasterBand.AttributeTable
        pArray = New ESRI.ArcGIS.esriSystem.Array
        pArray.Add(pVATTable)
        arrayFields = CheckAndAddFieldsToArray(pArray)

        ' With an empty field list N is -1, and the loops below add nothing.
        N = arrayFields.Count - 1

        Select Case sCaseType
            Case "landuse"
                frmLuSoils.cmbGFields.Items.Clear()
                ' Fields are listed by alias name, and the alias "count" is left out.
                For m = 0 To N
                    pField = CType(arrayFields.Element(m), IField)
                    sFieldName = pField.AliasName
                    If sFieldName <> "count" Then frmLuSoils.cmbGFields.Items.Add(sFieldName)
                Next
            Case "landsoil"
                frmLuSoils.cmbGFields2.Items.Clear()
                For m = 0 To N
                    pField = CType(arrayFields.Element(m), IField)
                    sFieldName = pField.AliasName
                    If sFieldName <> "count" Then frmLuSoils.cmbGFields2.Items.Add(sFieldName)
                Next
        End Select

        'Default table creation
        CreateOutPutFilesDbase(sTablesLocation, pVATTable)

        ' Finds the grid's layer by name. If several layers share the name the last one wins; if
        ' none does, pLULayer stays Nothing.
        pMxDoc = m_pApp.Document
        For k = 0 To pMxDoc.FocusMap.LayerCount - 1
            If pMxDoc.FocusMap.Layer(k).Name = sLandName Then
                pLULayer = CType(pMxDoc.FocusMap.Layer(k), IRasterLayer)
            End If
        Next k

        '###########################################################################

        'now it's time to work with the major datasets (reclassified + default table)
        pShpWF = New ShapefileWorkspaceFactory
        'be carefull with the location
        pWS = pShpWF.OpenFromFile(sTablesLocation, 0)
        ' A shapefile workspace on the tables folder opens the dBASE analysis tables stored there.
        pFWS = pWS

        Select Case sCaseType
            Case "landuse"
                'and openning it
                pTableLU = pFWS.OpenTable(sTableLUJoinName) 'with the analysis table
            Case "landsoil"
                'and openning it
                pTableLU = pFWS.OpenTable(sTableLSJoinName) 'with the analysis table
        End Select

        ' The analysis table for the current case type is joined to the grid layer on ObjectID,
        ' and the map contents are then refreshed.
        JoinTables(pLULayer, pTableLU, "ObjectID")
        pMxDoc.UpdateContents()

        System.Windows.Forms.Cursor.Current = Cursors.Default

        'freeing memory
        pGeneralRaster = Nothing
        ' Releases module-level references held across this handler so that the next click starts
        ' clean.
        inputArray = Nothing
        arrayFields = Nothing
        pTableLU = Nothing

        ' For the bundled soils grid, frmLuSoils is driven by code. The field is set to "Value"
        ' and its handlers are called directly with Nothing arguments, as if clicked.
        If optStatsgo.Checked = True Then

            frmLuSoils.cmbGFields2.Text = "Value"
            frmLuSoils.cmdOK6_Click(Nothing, Nothing)


            frmLuSoils.optStmuid.Checked = True
            frmLuSoils.optStmuid_Click(Nothing, Nothing)

            Dim FieldIdName As String
            Dim FieldIdIndex As Integer
            Dim CurrentCount As Integer
            Dim FieldLand As String = ""
            Dim FieldCovera As String
            Dim sMUIDindex As Integer
            Dim nGridValue As Integer
            Dim pRecordset As ICursor

            'We understand that there is a rule which is not been validated.
            'The Undersigned understands that sMUIDs and other important fields' names in table STATSGO_GRD_LU
            'must NOT be changed by the user

            'This tool will rely on the standar names of such fields
            Dim pWorkspaceST As IWorkspace
            pWorkspaceST = openAccessWorkspace(strAppPath & "\Databases\SWAT_US_Soils.mdb")
            Dim pFeatWorkspaceST As IFeatureWorkspace
            pFeatWorkspaceST = pWorkspaceST
            ' pSWTable is module-level, so other code can use this lookup table after this handler
            ' ends.
            pSWTable = pFeatWorkspaceST.OpenTable("Stats_grd_lu")

            ' Field positions depend on whether the first field is OBJECTID. With four fields
            ' starting with OBJECTID, FieldCovera is the alias of field 2 and FieldLand of field
            ' 3. Without OBJECTID, each position moves down by one. Any other field count shows an
            ' error but carries on.
            FieldIdName = pSWTable.Fields.Field(0).Name
            Dim FlexIr As Integer
            ' The loop starts at row 1, so row 0 of the grid is not read, and FlexIr is the last
            ' row index.
            FlexIr = frmLuSoils.FlexGridSoils.Rows - 1

            Dim DimTable As Integer
            DimTable = pSWTable.Fields.FieldCount

            If FieldIdName = "OBJECTID" Then
                If DimTable = 3 Then
                    FieldCovera = pSWTable.Fields.Field(2).AliasName
                ElseIf DimTable = 4 Then
                    FieldCovera = pSWTable.Fields.Field(2).AliasName
                    FieldLand = pSWTable.Fields.Field(3).AliasName
                Else
                    MsgBox("Invalid dimension of table", MsgBoxStyle.Critical, "ERROR")
                End If
            Else
                If DimTable = 2 Then
                    FieldCovera = pSWTable.Fields.Field(1).AliasName
                ElseIf DimTable = 3 Then
                    FieldCovera = pSWTable.Fields.Field(1).AliasName
                    FieldLand = pSWTable.Fields.Field(2).AliasName
                Else
                    MsgBox("Invalid dimension of table", MsgBoxStyle.Critical, "ERROR")
                End If
                ' here we have a problem, don't know where objectid falls.  Program as is fails otherwise.
            End If

            FieldIdIndex = pSWTable.FindField("STMUID")

            sMUIDindex = -1

            ' "VALUE" is tried first and "VALUE_" only if it is not found (FindField gives -1).
            ' After On Error GoTo 0, later errors no longer go to errHand and pass to the caller
            ' instead.
            On Error Resume Next
            sMUIDindex = pSWTable.FindField("VALUE")

            On Error GoTo 0

            If sMUIDindex = -1 Then
                sMUIDindex = pSWTable.FindField("VALUE_")
            End If

            Dim pBarST As IStatusBar
            pBarST = m_pApp.StatusBar

            ' For each row, the grid value in column 0 is looked up in htGridStmuid, and the
            ' result goes into column 2. With 11 rows, rows 1 to 10 are filled and the status bar
            ' shows "Reading row 3 of 10".
            For CurrentCount = 1 To FlexIr

                nGridValue = frmLuSoils.FlexGridSoils.get_TextMatrix(CurrentCount, 0)
                ' Any result that is not exactly five characters long stops the loop at that row,
                ' and rows already written keep their values.
                If Len(htGridStmuid.Item(nGridValue)) > 5 Or _
                    Len(htGridStmuid.Item(nGridValue)) < 5 Then
                    MsgBox("Wrong format!", MsgBoxStyle.Critical, "ERROR")
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    Exit Sub
                End If
                frmLuSoils.FlexGridSoils.set_TextMatrix(CurrentCount, 2, htGridStmuid.Item(nGridValue))
                pBarST.Message(0) = "Reading row " & CurrentCount & " of " & FlexIr

            Next
            ' Clears the progress message and shows frmLuSoils with the filled rows.
            pBarST.Message(0) = ""

            frmLuSoils.Show()

            pRecordset = Nothing

            ' Forces a garbage collection so that the released objects can be finalized.
            GC.Collect()


        End If

        Exit Sub
' Err.Description and Err.Erl are shown along with the handler's name.
errHand:
        MsgBox(Err.Description & " in frmChoose0.cmdOPen2 " & Err.Erl, MsgBoxStyle.Exclamation, "ArcAPEX")
    End Sub
End Class
