' Combines a set of raster grids into one merged GRID and registers it as the shared working
' raster, then builds an inlet point-source table and its input files from monitoring points.
' MergeGrids opens each named dataset from a personal geodatabase or a raster folder and appends
' its bands to one in-memory raster. It then merges that stack into the merge location and reloads
' the result into mGlobals.pGeneralRaster. SetUpInletInfo creates a "ppi" table in the output
' geodatabase, adds one default row per distinct subbasin found among the selected monitoring
' points, and writes a default data file for each. Both methods depend on shared values in
' mGlobals being set before they are called, such as the merge location and name, the DEM cell
' size, the analysis environment and the output geodatabase path.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.ConversionTools
Imports ESRI.ArcGIS.DataManagementTools
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SpatialAnalystTools
Imports Scripting

Partial Module LUGridShp
    ''' <summary>
    ''' Module file name placed in the text passed to HandleError, so a logged failure shows which
    ''' module raised it.
    ''' </summary>
    Private Const c_sModuleFileName As String = "LUGridShp.vb"
    ''' <summary>
    ''' Passed as the parent window handle when HandleError reports a failure.
    ''' </summary>
    Dim m_ParentHWND As Integer

    ''' <summary>
    ''' Reads strEnumName from index 1 through intLimit, so element 0 is ignored and the array needs
    ''' at least intLimit + 1 entries. Any runtime error jumps to ErrHandler, which shows
    ''' Err.Description in a message box and returns without raising.
    ''' </summary>
    Public Sub MergeGrids(ByVal strWorkspaceLocation As String, ByVal strEnumName() As String, ByVal intLimit As Integer)
        On Error GoTo ErrHandler

        Dim pRasteOutGDBWorkspaceFact As IWorkspaceFactory
        Dim pPropertset As IPropertySet
        Dim pRasterWorkspace As IRasterWorkspace
        Dim pRasterWorkspaceEx As IRasterWorkspaceEx

        ' The wait cursor stays up for the whole merge and is set back to the default just before
        ' the normal exit.
        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

        Dim pWorkspace As IWorkspace
        Dim pRasterProps As IRasterProps
        Dim pMapDoc As IMxDocument
        Dim intFileCnt As Integer
        Dim dMaxCellSize As Double
        Dim dCellSize As Double
        Dim pRaster As IRaster
        Dim pRasterTest As IRaster
        Dim pMosaicDS As IMosaicDataset
        Dim pRasterBandCol As IRasterBandCollection
        Dim pRRasterDS As IRasterDataset
        Dim pRasterDS As IRasterDataset
        Dim pPropSet As IPropertySet
        Dim pSpatRef As ISpatialReference
        Dim pRasterGeomProc As IRasterGeometryProc
        Dim pRasterLayer As IRasterLayer
        Dim pNewRasterLayer As IRasterLayer
        Dim strMergeInput As String
        Dim pBasinGeom As IGeometry
        Dim pBasinLayer As IGeoFeatureLayer
        Dim strBasinFile As String
        Dim strRASDescription As String

        pMapDoc = m_pApp.Document

        ' The workspace kind is chosen from the path suffix: ".mdb" opens an Access personal
        ' geodatabase and anything else opens a raster folder. The test is case-sensitive, so
        ' "grids.MDB" takes the raster folder branch.
        If (Right(strWorkspaceLocation, 4)) = ".mdb" Then
            pRasteOutGDBWorkspaceFact = New AccessWorkspaceFactory
        Else
            pRasteOutGDBWorkspaceFact = New RasterWorkspaceFactory
        End If

        ' The connection properties come from the location path itself. The same factory is reused
        ' later for the merge location, so that location must be of the same workspace kind.
        pPropertset = pRasteOutGDBWorkspaceFact.ReadConnectionPropertiesFromFile(strWorkspaceLocation)
        pWorkspace = pRasteOutGDBWorkspaceFact.Open(pPropertset, 0)

        ' Only one of the two raster workspace interfaces gets assigned. The loop checks whether
        ' pRasterWorkspace is Nothing to decide which one opens the datasets.
        If (Right(strWorkspaceLocation, 4)) = ".mdb" Then
            pRasterWorkspaceEx = pWorkspace
        Else
            pRasterWorkspace = pWorkspace
        End If

        pRasterGeomProc = New RasterGeometryProc

        ' An empty Raster serves as a band collection. Each input dataset's bands are appended to
        ' it, so Merge later receives all inputs together as one multi-band raster.
        Dim pRRaster As IRaster
        pRRaster = New Raster
        pRasterBandCol = pRRaster

        dCellSize = 0
        pNewRasterLayer = New RasterLayer
        ' Opens each named dataset in turn. A name missing from the workspace raises an error and
        ' ends the whole merge through ErrHandler.
        For intFileCnt = 1 To intLimit
            If Not pRasterWorkspace Is Nothing Then
                pRasterDS = pRasterWorkspace.OpenRasterDataset(strEnumName(intFileCnt))
            Else
                pRasterDS = pRasterWorkspaceEx.OpenRasterDataset(strEnumName(intFileCnt))
            End If

            ' The spatial reference is taken from the first dataset. Later datasets are read only
            ' while it is still Nothing.
            If intFileCnt = 1 Or pSpatRef Is Nothing Then
                pSpatRef = GetRasterSpatialReference(pRasterDS.CreateDefaultRaster)
            End If

            ' Keeps the largest mean X cell size seen across the inputs. For example, inputs of
            ' 30, 10 and 90 leave dCellSize at 90.
            dMaxCellSize = GetARasterProperty(pRasterDS.CreateDefaultRaster, "MEANCELLSIZE.X", "")
            If dMaxCellSize > dCellSize Then
                dCellSize = dMaxCellSize
            End If

            ' Appends this dataset's bands, so band order follows the order of strEnumName.
            pRasterBandCol.AppendBands(pRasterDS)
        Next intFileCnt

        'checkandaddfieldsarray
        mGlobals.arrayFields = LULSfunctions.CheckAndAddFieldsToArray(inputArray)

        ' Stops before any output is written when the global field array is empty or only one grid
        ' was given. For example, with intLimit = 1 the band is appended but no merge runs, and
        ' bResample and pGeneralRaster keep their earlier values.
        If (mGlobals.arrayFields.Count = 0 Or intLimit = 1) Then Exit Sub

        Dim pMergsPPropset As IPropertySet
        Dim pMergsPWorkspace As IWorkspace
        Dim sMergesWSpase As String

        ' The merge output location comes from shared state, not from strWorkspaceLocation, and is
        ' opened with the factory chosen above.
        sMergesWSpase = mGlobals.sMergesLocation

        pMergsPPropset = pRasteOutGDBWorkspaceFact.ReadConnectionPropertiesFromFile(sMergesWSpase)
        pMergsPWorkspace = pRasteOutGDBWorkspaceFact.Open(pMergsPPropset, 0) 'set workspace connection from the given output location

        ' The merge workspace is cast to IRasterWorkspaceEx for a .mdb location and to
        ' IRasterWorkspace otherwise.
        If (Right(strWorkspaceLocation, 4)) = ".mdb" Then
            pRasterWorkspaceEx = pMergsPWorkspace
            pWorkspace = pRasterWorkspaceEx
        Else
            pRasterWorkspace = pMergsPWorkspace
            pWorkspace = pRasterWorkspace
        End If

        ' Writes a GRID named sMergedGridsName into the merge workspace from the stacked bands.
        ' Its cell size and spatial reference come from the shared DEM cell size and the analysis
        ' environment's output spatial reference.
        pRasterGeomProc.Merge(mGlobals.sMergedGridsName, pWorkspace, "GRID", mGlobals.dDEMCellSize, mGlobals.pRasAnEnv.OutSpatialReference, pRasterBandCol)
        ' Records that a merge has been written, for code that reads bResample later.
        mGlobals.bResample = True

        pRasterGeomProc = Nothing
        pWorkspace = Nothing

        Dim strMergeRasFolder As String
        Dim pMosaicLayer As IRasterLayer

        pMosaicLayer = New RasterLayer
        ' The folder path and the grid name are joined with no separator, so sMergesLocation must
        ' end in a path separator. For example, "merges\" & "grid1" gives "merges\grid1".
        strMergeRasFolder = mGlobals.sMergesLocation & mGlobals.sMergedGridsName

        ' Loading the merged grid through a layer gives access to its raster. The layer itself is
        ' not added to the map.
        pMosaicLayer.CreateFromFilePath(strMergeRasFolder)

        ' Publishes the merged raster as the shared working raster for later steps.
        mGlobals.pGeneralRaster = pMosaicLayer.Raster

        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Exit Sub
ErrHandler:
        ' Errors end here after a message box. The wait cursor set at the start is not reset on
        ' this path.
        MsgBox(Err.Description)
    End Sub

    ''' <summary>
    ''' Builds the "ppi" table in the output geodatabase with one row per distinct SUBBASIN value
    ''' among monitoring points of TYPE 'I' or 'W'. It then writes a default point-source file for
    ''' each subbasin. Row edits go through one edit session, which is discarded if an error occurs.
    ''' </summary>
    Public Sub SetUpInletInfo()
        On Error GoTo ErrHandler

        Dim i As Integer
        Dim intValue As Integer
        Dim subbasin As Object

        Dim pInletFC As IFeatureClass
        Dim pAccDB As IWorkspaceFactory
        Dim pIFeatWorkSp As IFeatureWorkspace
        Dim pInletTable As ITable
        Dim pPPITable As ITable
        Dim pITabSt As IStandaloneTable
        Dim pSortedTable As ITableSort
        Dim pCursor As ICursor
        Dim pQF As IQueryFilter
        Dim pStatusBar As IStatusBar
        Dim pStepProg As IStepProgressor
        Dim pRow As IRow
        Dim intSubbasin As Integer
        Dim intnCnt As Integer
        Dim nextinlet As Integer
        Dim vSubbasin As Object

        Dim pFields As IFields
        Dim pFieldsEdit As IFieldsEdit
        Dim pField As IField
        Dim pFieldEdit As IFieldEdit
        Dim pSubBasinFields As IFields
        Dim blnFeaturesFound As Boolean

        Dim pWsedit As IWorkspaceEdit
        Dim pcnt As Integer

        Dim strFName As String

        pFields = New Fields
        pFieldsEdit = pFields

        ' Exactly 25 fields are defined, and positions 0 to 24 must all be assigned before the set
        ' is passed to CreatePGDBTable.
        pFieldsEdit.FieldCount = 25

        ' Position 0 is the object ID field. Row values written later start at index 1 because of
        ' it.
        strFName = "OID"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeOID
            .Length = 4
            .Precision = 0
            .Scale = 0
        End With
        pFieldsEdit.Field(0) = pField

        ' SUBBASIN is stored as a double with no decimal places, and holds the dictionary key
        ' written into each row.
        strFName = "SUBBASIN"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 11
            .Precision = 11
            .Scale = 0
        End With
        pFieldsEdit.Field(1) = pField


        ' Positions 2 through 19 all share this double definition (precision 11, scale 3). Each
        ' new row sets them to 0.0.
        strFName = "FLOCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(2) = pField

        strFName = "SEDCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(3) = pField

        strFName = "ORGNCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(4) = pField

        strFName = "ORGPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(5) = pField

        strFName = "NO3CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(6) = pField

        strFName = "NH3CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(7) = pField

        strFName = "NO2CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(8) = pField

        strFName = "MINPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(9) = pField

        strFName = "CBODCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(10) = pField

        strFName = "DISOXCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(11) = pField

        strFName = "CHLACNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(12) = pField

        strFName = "SOLPSTCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(13) = pField

        strFName = "SRBPSTCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(14) = pField

        strFName = "BACTPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(15) = pField

        strFName = "BACTLPCNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(16) = pField

        strFName = "CMTL1CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(17) = pField

        strFName = "CMTL2CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(18) = pField

        strFName = "CMTL3CNST"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeDouble
            .Length = 12
            .Precision = 11
            .Scale = 3
        End With
        pFieldsEdit.Field(19) = pField

        ' Positions 20 through 23 are 254-character text fields. New rows fill them with empty
        ' strings.
        strFName = "PCSIDS"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeString
            .Length = 254
            .Precision = 0
            .Scale = 0
        End With
        pFieldsEdit.Field(20) = pField

        strFName = "ANNUALREC"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeString
            .Length = 254
            .Precision = 0
            .Scale = 0
        End With
        pFieldsEdit.Field(21) = pField

        strFName = "MONTHLYREC"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeString
            .Length = 254
            .Precision = 0
            .Scale = 0
        End With
        pFieldsEdit.Field(22) = pField

        strFName = "DAILYREC"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeString
            .Length = 254
            .Precision = 0
            .Scale = 0
        End With
        pFieldsEdit.Field(23) = pField

        ' TYPE is an integer field. Every row written here gets the value 11.
        strFName = "TYPE"
        pField = New Field
        pFieldEdit = pField
        With pFieldEdit
            .Name = strFName
            .AliasName = strFName
            .Type = esriFieldType.esriFieldTypeInteger
        End With
        pFieldsEdit.Field(24) = pField

        ' The output location is opened as an Access personal geodatabase, so m_wsnOutGDB must
        ' point to an existing .mdb.
        pAccDB = New AccessWorkspaceFactory
        pIFeatWorkSp = pAccDB.OpenFromFile(mGlobals.m_wsnOutGDB, 0)

        pPPITable = LULSfunctions.CreatePGDBTable(pIFeatWorkSp, "ppi", pFields)

        ' Monitoring points are read through their table interface, because only attribute values
        ' are needed.
        pInletFC = pIFeatWorkSp.OpenFeatureClass("MonitoringPoint")
        pInletTable = CType(pInletFC, ITable)

        pQF = New QueryFilter
        ' Selects only monitoring points whose TYPE is 'I' or 'W'. Points of every other type are
        ' ignored.
        pQF.WhereClause = "TYPE= 'I' or TYPE= 'W'"

        ' Sorts the filtered rows by SUBBASIN. Dictionary keys are then added, and later iterated,
        ' in that sorted order.
        pSortedTable = LULSfunctions.pSortedTable(pInletTable, "SUBBASIN", True, False, pQF)

        Dim pCursor1 As ICursor
        intnCnt = pInletTable.RowCount(pQF)

        Dim i2 As Integer
        Dim pAOFIDDictionary As Scripting.Dictionary
        pAOFIDDictionary = New Scripting.Dictionary
        ' Keys are the SUBBASIN values as read from the rows, and binary comparison applies if a
        ' key arrives as text.
        pAOFIDDictionary.CompareMode = Scripting.CompareMethod.BinaryCompare

        pCursor1 = pSortedTable.Rows

        ''write all subbasins values to a dictionary from the inletpoints
        blnFeaturesFound = False

        pRow = pCursor1.NextRow
        Do While Not (pRow Is Nothing)
            ' Only the first row for each subbasin adds a key, so duplicate points in one subbasin
            ' yield one ppi row. For example, points in subbasins 3, 3 and 5 give the keys 3 and
            ' 5. The stored value "PS" is never read back here.
            If pAOFIDDictionary.Exists(pRow.Value(pRow.Fields.FindField("SUBBASIN"))) = False Then
                pAOFIDDictionary.Add((pRow.Value(pRow.Fields.FindField("SUBBASIN"))), "PS")
                blnFeaturesFound = True
            End If
            pRow = pCursor1.NextRow
        Loop
        ' Releases the cursor's COM object as soon as the scan ends, rather than waiting for
        ' garbage collection.
        System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor1)

        ' When no point matches, the method returns with the ppi table already created but empty,
        ' and writes no input files.
        If blnFeaturesFound = False Then Exit Sub

        pStatusBar = mGlobals.m_pApp.StatusBar
        pStepProg = pStatusBar.ProgressBar

        intValue = 1

        With pStepProg
            .MinRange = 0
            ' The progress bar spans one step per distinct subbasin.
            .MaxRange = pAOFIDDictionary.Count
            .StepValue = intValue
            .Message = "Building ppi Table"
        End With

        ' All row inserts share a single edit operation, which is saved only when
        ' StopEditing(True) runs after the loop.
        pWsedit = pIFeatWorkSp
        pWsedit.StartEditing(True)
        pWsedit.StartEditOperation()

        'put the subbasin as the first field
        Dim o As Integer
        o = 0
        ' The counter o drives both the progress position and the "n of total" message. It runs
        ' from 1 to the number of keys.
        For Each subbasin In pAOFIDDictionary.Keys

            'counter used for percentage
            o = o + 1

            'set the step value
            pStepProg.Position = o
            pStepProg.Message = "Building ppi Table Subbasin # " & o & " of " & pAOFIDDictionary.Count
            pStepProg.Step()
            pStepProg.Show()

            ' The value indexes match the field positions defined above: 1 is the subbasin, 2 to
            ' 19 are zero, 20 to 23 are empty text, and 24 is TYPE.
            pRow = pPPITable.CreateRow()
            With pRow
                .Value(1) = subbasin
                .Value(2) = 0.0
                .Value(3) = 0.0
                .Value(4) = 0.0
                .Value(5) = 0.0
                .Value(6) = 0.0
                .Value(7) = 0.0
                .Value(8) = 0.0
                .Value(9) = 0.0
                .Value(10) = 0.0
                .Value(11) = 0.0
                .Value(12) = 0.0
                .Value(13) = 0.0
                .Value(14) = 0.0
                .Value(15) = 0.0
                .Value(16) = 0.0
                .Value(17) = 0.0
                .Value(18) = 0.0
                .Value(19) = 0.0
                .Value(20) = ""
                .Value(21) = ""
                .Value(22) = ""
                .Value(23) = ""
                .Value(24) = 11
                .Store()

            End With

        Next
        ' Closes the edit operation and saves the edits, so every row is committed together.
        pWsedit.StopEditOperation()
        pWsedit.StopEditing(True)
        pStepProg.Hide()

        ''only create the dictionary if features are found to create from
        Dim pPSDictionary As Scripting.Dictionary
        ' Holds keys 1 through 13, each mapped to 0.
        pPSDictionary = New Scripting.Dictionary
        pPSDictionary.CompareMode = Scripting.CompareMethod.BinaryCompare
        For i = 1 To 13
            pPSDictionary.Add(i, 0)
        Next

        'create point source station input files
        For Each subbasin In pAOFIDDictionary.Keys
            ' CType turns the key into an Integer using banker's rounding, so a value of 4.5
            ' becomes 4. The SUBBASIN values are stored with zero scale, so this normally leaves
            ' them unchanged.
            intSubbasin = CType(subbasin, Integer)
            ' The shared point type is set to "INLET" before each file is written.
            mGlobals.sPointType = "INLET"
            WriteInputFiles.PrintPpDatFileDefault(intSubbasin)
        Next

        Exit Sub
ErrHandler:
        ' Failures are logged as fatal through HandleError, together with the module name and the
        ' error source and description.
        HandleError(True, "setupinletinfo " & c_sModuleFileName & " " & GetErrorLineNumberString(Erl), _
                    Err.Number, Err.Source, Err.Description, LogSeverity.FatalError, m_ParentHWND, 0, 0, 0)
        ' If the failure happened during the edit session, the open operation is closed and
        ' editing stops without saving, so partly written ppi rows are dropped.
        If Not pWsedit Is Nothing AndAlso pWsedit.IsBeingEdited() Then
            pWsedit.StopEditOperation()
            pWsedit.StopEditing(False)
        End If
        ' The progress bar and cursor are reset here only on the error path. The normal exit
        ' already hid the progress bar after the edits.
        If Not pStepProg Is Nothing Then pStepProg.Hide()
        System.Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        'MemoryManagement
        pInletTable = Nothing
        ' On the error path, references are cleared and a collection is forced so the runtime
        ' wrappers around the geodatabase objects can be freed.
        pPPITable = Nothing
        pITabSt = Nothing
        pSortedTable = Nothing
        pCursor1 = Nothing
        pCursor = Nothing
        pIFeatWorkSp = Nothing
        pQF = Nothing
        pRow = Nothing
        pStatusBar = Nothing
        pStepProg = Nothing

        pFields = Nothing
        pFieldsEdit = Nothing
        pField = Nothing
        pFieldEdit = Nothing
        pSubBasinFields = Nothing
        pInletFC = Nothing
        pWsedit = Nothing
        pAOFIDDictionary = Nothing
        pPSDictionary = Nothing

        System.GC.Collect()
    End Sub

End Module
