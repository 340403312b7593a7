' Fills the land-use grid on frmLuSoils with crop names and, where several land codes share one
' name, merges those codes in the land-use raster. The OK handler first looks up a name for each
' code in grid column 0, from a built-in table in the Access database or from a dBASE, text or
' personal geodatabase table the user picks, and writes it into column 2. Every name must then
' exist in tblCROPCOM, or the handler stops. If any name repeats, the raster is reclassified and
' saved as a new GRID with a joined area table, and the names are looked up again from the same
' source. Module-level values such as pSWTable, pStTable, sLandName and sTablesLocation carry
' state between the two lookup passes and the other forms.
Option Strict Off
Option Explicit On 

Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Drawing2D
Imports System.Drawing.Rectangle
Imports DrawFunctions
Imports System.Drawing.Color
Imports VB = Microsoft.VisualBasic
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.GeoAnalyst
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.ADF
Imports ESRI.ArcGIS.ADF.CATIDs

Public Class frmChoose2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Passed to LuErrorHandling.HandleError as the parent window handle when the OK handler fails.
    ''' </summary>
    Private m_ParentHWND As Integer

    ''' <summary>
    ''' Runs in two phases: it fills grid column 2 with names, checks them against the crop
    ''' database, and merges duplicate names in the raster only when at least one name repeats. Any
    ''' runtime error jumps to CancelErrHandler, which closes an open text reader and reports the
    ''' failing line.
    ''' </summary>
    Private Sub cmdOK4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK4.Click
        On Error GoTo CancelErrHandler
        Dim pFilter As ESRI.ArcGIS.Geodatabase.IQueryFilter
        Dim DaFsLU As OleDbDataAdapter
        Dim ShowTxt As Boolean, AddRecord As Boolean, ValExist As Boolean
        Dim CropSoil As String
        Dim texTurbo As String
        Dim cnnString As String
        Dim i As Integer, j As Integer, k As Integer, mm As Integer, rowsCrop As Integer
        Dim nfil As Integer
        Dim sCpnm As String
        Dim ThisFile As String
        Dim tblName As String
        Dim sPath, searchCriteria As String
        Dim inputFC As IGeoDataset
        Dim inputRasterLayer As IRasterLayer
        Dim TurboReplace As Boolean, dummychar As Boolean
        Dim pTable As ITable, pTableQi As ITable
        Dim pTmpLayer As ILayer, pInLayer As ILayer
        Dim dTable As New DataTable
        Dim strSql1 As String, strSql2 As String
        Dim LyrTableJoinNam As String
        Dim pGxDialog As IGxDialog = New GxDialog
        Dim pCategoryExtFilter As IGxObjectFilterCollection
        Dim pUserDefined As Boolean
        Dim pFilterTable As IGxObjectFilter
        Dim pFilterText As IGxObjectFilter
        Dim pFilterPGDB As IGxObjectFilter
        Dim pEnumGxObject As IEnumGXObject
        Dim pGXObject As IGxObject
        Dim pProgress As Integer
        Dim pRow As IRow
        Dim pCursor As ICursor
        Dim SWName As String
        Dim DialogFilterNam As String
        Dim DeciNum As String
        Dim OName(50) As String
        pFilterTable = New GxFilterTables
        pFilterText = New GxFilterTextFiles
        pFilterPGDB = New GxFilterPGDBTables
        Dim TmpCrpName As String, TmpCrpAux As String
        Dim crd As System.Data.DataRow()
        Dim MyConnection As System.Data.OleDb.OleDbConnection
        Dim DaFs As System.Data.OleDb.OleDbDataAdapter
        Dim SqlSelect As System.Data.OleDb.OleDbCommand
        Dim pMap As IMap
        Dim pMxDoc As IMxDocument
        Dim pNumberRemap As INumberRemap
        Dim pRaster As IRaster
        Dim pInRasterBandCol As IRasterBandCollection
        Dim pInRasterBand As IRasterBand
        Dim pReclassOp As IReclassOp
        Dim InRasDesc As IRasterDescriptor
        Dim pInRas As IRaster
        Dim pRasWks As IRasterWorkspace
        Dim pSortedList As SortedList
        Dim v As Integer
        Dim lw As Integer, UpValue As Integer
        Dim pTarWS As IWorkspace
        Dim pTarWSF As IWorkspaceFactory
        Dim DeleteTable As Boolean
        Dim IDname As String
        Dim ReadText As String, TextLine As String, TextUno As String, TextDos As String
        Dim SWtFile As StreamReader
        Dim RecordCount As Integer
        Dim RowsCounter As Integer
        Dim ColsCounter As Integer
        Dim pRasBandCol As IRasterBandCollection
        Dim pRasDs As IRasterDataset
        Dim TableCyc As Boolean
        Dim pRasLayer As IRasterLayer
        Dim pTable2 As ITable
        Dim pFWS As IFeatureWorkspace
        Dim pWks As IWorkspace
        Dim pFc As IFeatureClass
        Dim pWSF As IWorkspaceFactory
        Dim pLUJoinTable As ITable

        ' The StandaloneTable keeps the dBASE table chosen in the dialog, so the second lookup
        ' pass after the merge can read it again without reopening the dialog.
        pStTable = New StandaloneTable
        ' The three option buttons select a lookup table inside the Access database at
        ' m_wsnApexGDB. All three branches use the same matching logic: field 1 holds the numeric
        ' code and field 2 the name.
        If optUSGS.Checked = True Then
            Cursor.Current = Cursors.WaitCursor
            Dim pLUFWSFac As IWorkspaceFactory
            Dim pLUFWS As IFeatureWorkspace
            pLUFWSFac = New AccessWorkspaceFactory
            ' The workspace is opened as an Access personal geodatabase, so m_wsnApexGDB must be
            ' the path of that database file.
            pLUFWS = CType(pLUFWSFac.OpenFromFile(m_wsnApexGDB, 0), IFeatureWorkspace)
            pSWTable = pLUFWS.OpenTable("usgs")
            rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
            k = 1
            ' Grid row 0 is the header, so rows 1 through Rows - 1 are scanned. Rows are fetched
            ' by object ID, from 1 to the row count. No Exit For follows a match, so the last
            ' matching row wins.
            For i = 1 To rowsCrop
                nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                For j = 1 To pSWTable.RowCount(Nothing)
                    If (pSWTable.GetRow(j).Value(1) = nfil) Then
                        frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr((pSWTable.GetRow(j).Value(2)))

                    End If
                Next
            Next
            Cursor.Current = Cursors.Default
        ElseIf optNLCD.Checked = True Then
            Cursor.Current = Cursors.WaitCursor
            Dim pLUFWSFac As IWorkspaceFactory
            Dim pLUFWS As IFeatureWorkspace
            pLUFWSFac = New AccessWorkspaceFactory
            pLUFWS = CType(pLUFWSFac.OpenFromFile(m_wsnApexGDB, 0), IFeatureWorkspace)
            pSWTable = pLUFWS.OpenTable("nlcd_lu")
            rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
            k = 1
            For i = 1 To rowsCrop
                nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                For j = 1 To pSWTable.RowCount(Nothing)
                    If (pSWTable.GetRow(j).Value(1) = nfil) Then
                        frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr((pSWTable.GetRow(j).Value(2)))
                    End If
                Next
            Next
            Cursor.Current = Cursors.Default

        ElseIf optNLCD2001.Checked = True Then
            Cursor.Current = Cursors.WaitCursor
            Dim pLUFWSFac As IWorkspaceFactory
            Dim pLUFWS As IFeatureWorkspace
            pLUFWSFac = New AccessWorkspaceFactory
            pLUFWS = CType(pLUFWSFac.OpenFromFile(m_wsnApexGDB, 0), IFeatureWorkspace)
            pSWTable = pLUFWS.OpenTable("nlcd2001_lu")
            rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
            k = 1
            For i = 1 To rowsCrop
                nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                For j = 1 To pSWTable.RowCount(Nothing)
                    If (pSWTable.GetRow(j).Value(1) = nfil) Then
                        frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr((pSWTable.GetRow(j).Value(2)))
                    End If
                Next
            Next
            Cursor.Current = Cursors.Default
        Else
            ' No built-in option is checked, so the user picks a table. The text, personal
            ' geodatabase and table filters are added, and the table filter is made the default.
            pCategoryExtFilter = pGxDialog
            pCategoryExtFilter.RemoveAllFilters()
            pCategoryExtFilter.AddFilter(pFilterText, False)
            pCategoryExtFilter.AddFilter(pFilterPGDB, False)
            pCategoryExtFilter.AddFilter(pFilterTable, True)
            pGxDialog.Title = "Select the table (*.dbf , *.txt or PGDB tables)"
            pGxDialog.ButtonCaption = "Select"
            pGxDialog.AllowMultiSelect = False
            pGxDialog.RememberLocation = True
            ' Only one object can be chosen because AllowMultiSelect is False, so the Do loop
            ' below normally runs once.
            pUserDefined = pGxDialog.DoModalOpen(0, pEnumGxObject)
            sPath = pGxDialog.FinalLocation.FullName
            pEnumGxObject.Reset()
            DialogFilterNam = pGxDialog.ObjectFilter.Name
            Cursor.Current = Cursors.WaitCursor
            pProgress = 0
            Do
                pGXObject = pEnumGxObject.Next
                If pGXObject Is Nothing Then Exit Do
                pProgress += 1
                ' The catalog category string of the chosen object decides how its rows are
                ' parsed. SWName keeps this value for the second pass after the merge.
                SWName = pGXObject.Category
                Select Case SWName
                    Case "dBASE Table"
                        pStTable.Table = pGXObject.InternalObjectName.Open()
                        rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                        For i = 1 To rowsCrop
                            nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                            ' A dBASE table opened this way is read from row 0 to RowCount - 1,
                            ' matching field 1 against the grid code and copying field 2.
                            For j = 0 To pStTable.Table.RowCount(Nothing) - 1
                                If pStTable.Table.GetRow(j).Value(1) = nfil Then
                                    frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr(pStTable.Table.GetRow(j).Value(2))
                                End If
                            Next
                        Next
                    Case "Text File"
                        pStTable.Table = pGXObject.InternalObjectName.Open()
                        rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                        ' The file path is kept in ThisFile so the second pass can read the same
                        ' text file again.
                        ThisFile = pGXObject.FullName
                        For i = 1 To rowsCrop
                            nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                            ' The file is reopened for every grid row, so each code is searched
                            ' from the start. The first ReadLine skips a header line.
                            SWtFile = New StreamReader(ThisFile)
                            TextLine = SWtFile.ReadLine()
                            Do
                                TextLine = SWtFile.ReadLine()
                                If TextLine Is Nothing Then Exit Do
                                ' Each line is split at its first comma. For example, "41, Forest"
                                ' gives TextUno "41" and TextDos "Forest", so grid code 41 gets
                                ' "Forest". The first matching line ends the search.
                                TextUno = VB.Left(TextLine, InStr(TextLine, ",", CompareMethod.Binary) - 1)
                                TextUno = Trim(TextUno)
                                TextDos = Mid(TextLine, InStr(TextLine, ",", CompareMethod.Binary) + 1)
                                TextDos = Trim(TextDos)
                                If CDbl(TextUno) = nfil Then
                                    frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr(TextDos)
                                    Exit Do
                                End If
                            Loop
                            SWtFile.Close()
                        Next
                    ' In a personal geodatabase table, the second-to-last field is taken as the
                    ' code and the last field as the name, whatever the other fields are.
                    Case "Personal Geodatabase Table"
                        pSWTable = pGXObject.InternalObjectName.Open
                        rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                        For i = 1 To rowsCrop
                            ' Any cursor left from the previous grid row is released and a new one
                            ' is opened, so each code is scanned from the first row. Exit For
                            ' stops at the first match.
                            If pCursor IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor)
                            pCursor = pSWTable.Search(Nothing, False)
                            pRow = pCursor.NextRow
                            nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)

                            For j = 1 To pSWTable.RowCount(Nothing)
                                If pRow.Value(pSWTable.Fields.FieldCount - 2) = nfil Then
                                    frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr(pRow.Value(pSWTable.Fields.FieldCount - 1))
                                    Exit For
                                Else
                                    pRow = pCursor.NextRow
                                End If
                            Next

                        Next

                End Select

            Loop
            Cursor.Current = Cursors.Default
        End If
        ' The cursor is cleared here so the release check in the second pass does not touch a
        ' cursor from this pass.
        pCursor = Nothing

        Dim FsLU As OleDbConnection
        ' A separate OLE DB connection to the same Access file is used to read the crop names. It
        ' must be closed on every exit path, including the early exit for an unknown name.
        FsLU = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        FsLU.Open()

        Dim SqlCr As OleDbCommand
        ' All CPNM values are loaded into a DataTable once, so each grid name can be checked in
        ' memory instead of by a new query.
        SqlCr = New OleDbCommand("SELECT CPNM FROM tblCROPCOM;", FsLU)
        SqlCr.CommandTimeout = 30

        DaFsLU = New OleDbDataAdapter()
        DaFsLU.SelectCommand = SqlCr

        Dim DsLU As DataTable
        Dim rowsLU As Integer

        DsLU = New DataTable()
        DaFsLU.Fill(DsLU)

        Dim dupLU As Boolean
        Dim numdup As Integer
        Dim strSearchCrit As String

        dupLU = False
        For kk As Integer = 1 To frmLuSoils.FlexGridLU.Rows - 1
            numdup = 0
            strSearchCrit = frmLuSoils.FlexGridLU.TextMatrix(kk, 2)
            ' Single quotes are doubled before the name is placed in the filter. For example, a
            ' name O'X becomes the literal 'O''X', so the filter expression stays valid.
            crd = DsLU.Select("CPNM = '" & Replace(strSearchCrit, "'", "''") & "'")
            If crd.Length = 0 Then
                ' One name that is not in tblCROPCOM stops the whole handler. The grid keeps the
                ' names already written, and the form stays open so the user can correct them.
                MsgBox("The land cover: " & strSearchCrit & " is not found in the crop database. Please fix and try again.", MsgBoxStyle.Information, "ArcAPEX")
                FsLU.Close()
                Exit Sub
            Else
                ' If a name appears on more than one row, the grid needs merging. The scan goes
                ' on, so rows after it are still checked against the crop database.
                For k = 1 To frmLuSoils.FlexGridLU.Rows - 1
                    If strSearchCrit = frmLuSoils.FlexGridLU.TextMatrix(k, 2) Then
                        numdup = numdup + 1
                    End If
                Next
                If numdup > 1 Then
                    dupLU = True
                End If
            End If

        Next

        ' The raster is rebuilt only when at least one name appears on two or more rows. If every
        ' name is unique, the handler skips straight to closing the connection and the form.
        If dupLU Then

            pNumberRemap = New NumberRemap
            Dim AppRootDir As String
            Dim LUDesc As String

            'Create sorting list
            pSortedList = New SortedList(100)
            ' Builds an old-code to new-code map. The first unmarked row maps its code to itself,
            ' and each row with the same name maps to that first row's code. For example, codes
            ' 41, 42, 43 named FRST, FRST, PAST give 41→41, 42→41, 43→43. Processed rows are
            ' overwritten with "X" so they are not grouped twice. The same code on two rows would
            ' make SortedList.Add raise an error.
            For v = 1 To frmLuSoils.FlexGridLU.Rows - 1
                LUDesc = frmLuSoils.FlexGridLU.TextMatrix(v, 2)
                If Not frmLuSoils.FlexGridLU.TextMatrix(v, 2) = "X" Then
                    Dim key As Integer, value As Integer
                    key = CDbl(frmLuSoils.FlexGridLU.TextMatrix(v, 0))
                    value = CDbl(frmLuSoils.FlexGridLU.TextMatrix(v, 0))
                    pSortedList.Add(key, value)
                    frmLuSoils.FlexGridLU.TextMatrix(v, 2) = "X"
                    ' The inner scan starts at row 1, but row v is already marked "X", so it does
                    ' not add its own code a second time.
                    For w As Integer = 1 To frmLuSoils.FlexGridLU.Rows - 1
                        If LUDesc = frmLuSoils.FlexGridLU.TextMatrix(w, 2) And frmLuSoils.FlexGridLU.TextMatrix(w, 2) <> "X" Then
                            key = CDbl(frmLuSoils.FlexGridLU.TextMatrix(w, 0))
                            value = CDbl(frmLuSoils.FlexGridLU.TextMatrix(v, 0))
                            pSortedList.Add(key, value)
                            frmLuSoils.FlexGridLU.TextMatrix(w, 2) = "X"
                        End If
                    Next
                End If
            Next

            'ReClass remaping
            For v = 0 To pSortedList.Count - 1
                ' Each grid code becomes one remap entry from the old raster value to its group's
                ' first code.
                pNumberRemap.MapValue(pSortedList.GetKey(v), pSortedList(pSortedList.GetKey(v)))
            Next

            'Apply Reclasification to grid
            pMxDoc = m_pApp.Document
            pMap = pMxDoc.FocusMap
            ' The raster to reclassify is the map layer whose name equals sLandName. The first
            ' match is used.
            For lw = 0 To pMxDoc.FocusMap.LayerCount - 1
                If pMxDoc.FocusMap.Layer(lw).Name = sLandName Then
                    pInLayer = pMxDoc.FocusMap.Layer(lw)
                    inputRasterLayer = pInLayer
                    inputFC = inputRasterLayer.Raster
                    Exit For
                End If
            Next lw

            pReclassOp = New RasterReclassOp

            InRasDesc = New RasterDescriptor
            InRasDesc.Create(inputFC, Nothing, "Value")

            ' With the last argument False, raster values that have no remap entry keep their
            ' value instead of becoming NoData. The source layer is then removed from the map
            ' because the saved result replaces it.
            pRaster = pReclassOp.ReclassByRemap(CType(InRasDesc, IGeoDataset), pNumberRemap, False)
            pMap.DeleteLayer(pInLayer)

            'Save the reclass grid in the tables location and work with it
            pTarWSF = New RasterWorkspaceFactory
            pTarWS = pTarWSF.OpenFromFile(sTablesLocation, 0)

            pInRasterBandCol = pRaster
            sLandName = "LandUse"
            sLandUseLyrName = "ApexLandUseClass"
            sTableLUJoinName = "LUArea"
            ' New names are made unique within sTablesLocation, so earlier outputs are not
            ' overwritten. The join table name gets a .dbf extension, and the layer name shows the
            ' grid name in parentheses.
            sLandName = LULSfunctions.sGetUniqueName(sLandName, sTablesLocation)
            sTableLUJoinName = LULSfunctions.sGetUniqueName(sTableLUJoinName, sTablesLocation) & ".dbf"
            sLandUseLyrName = sLandUseLyrName & "(" & sLandName & ")"
            frmLuSoils.lblLUGrid.Text = sTablesLocation & sLandName
            g_LUPath = frmLuSoils.lblLUGrid.Text
            ' Any existing raster with the chosen name is deleted before SaveAs writes the
            ' reclassified raster there as an ESRI GRID.
            LULSfunctions.DeleteExistentFile(sTablesLocation, sLandName, "IRasterDataset", "")
            pRasDs = CType(pInRasterBandCol.SaveAs(sLandName, pTarWS, "GRID"), IRasterDataset)
            inputRasterLayer = New RasterLayer
            inputRasterLayer.CreateFromDataset(pRasDs)

            pMxDoc.AddLayer(inputRasterLayer)

            ' The attribute table is read from the saved dataset's first band, not from the
            ' in-memory reclass result. This gives the table of the GRID on disk, which is passed
            ' to CreateOutPutFilesDbase.
            pRaster = pRasDs.CreateDefaultRaster
            pInRasterBandCol = CType(pRaster, IRasterBandCollection)
            pInRasterBand = pInRasterBandCol.Item(0)
            pTable = pInRasterBand.AttributeTable

            'Obtaining the attribute table to create DBF File
            LUGridShp.CreateOutPutFilesDbase(sTablesLocation, pTable)


            ' The tables folder is opened as a shapefile workspace so the .dbf join table in it
            ' can be opened as an ITable.
            pWSF = New ShapefileWorkspaceFactory
            pWks = pWSF.OpenFromFile(sTablesLocation, 0)
            pFWS = CType(pWks, IFeatureWorkspace)

            'Create Table to obtain Area Use
            Select Case sCaseType
                Case "landuse"
                    pLUJoinTable = pFWS.OpenTable((sTableLUJoinName))
                Case "landsoil"
                    pLUJoinTable = pFWS.OpenTable((sTableLSJoinName))
            End Select

            ' The join table is attached to the new raster layer on ObjectID, and the table of
            ' contents is refreshed so the joined layer appears.
            LULSfunctions.JoinTables(inputRasterLayer, pLUJoinTable, "ObjectID")

            pMxDoc.UpdateContents()

            ' Runs the next step on frmLuSoils directly, with no sender or event arguments.
            frmLuSoils.cmdOK5_Click(Nothing, Nothing)


            ' The merge loop overwrote grid column 2 with "X", so the names are looked up again.
            ' The same source as the first pass is used: the built-in table, or the dialog result
            ' kept in pSWTable, pStTable, ThisFile and SWName.
            If optUSGS.Checked = True Then
                Cursor.Current = Cursors.WaitCursor
                rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                k = 1
                For i = 1 To rowsCrop
                    nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                    For j = 1 To pSWTable.RowCount(Nothing)
                        If (pSWTable.GetRow(j).Value(1) = nfil) Then
                            frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr((pSWTable.GetRow(j).Value(2)))
                        End If
                    Next
                Next
                Cursor.Current = Cursors.Default
            ElseIf optNLCD.Checked = True Then
                rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                k = 1
                For i = 1 To rowsCrop
                    nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                    For j = 1 To pSWTable.RowCount(Nothing)
                        If (pSWTable.GetRow(j).Value(1) = nfil) Then
                            frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr((pSWTable.GetRow(j).Value(2)))
                        End If
                    Next
                Next
                Cursor.Current = Cursors.Default
            ElseIf optNLCD2001.Checked = True Then
                rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                k = 1
                For i = 1 To rowsCrop
                    nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                    For j = 1 To pSWTable.RowCount(Nothing)
                        If (pSWTable.GetRow(j).Value(1) = nfil) Then
                            frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr((pSWTable.GetRow(j).Value(2)))
                        End If
                    Next
                Next
                Cursor.Current = Cursors.Default
            Else
                'User Defined tables
                DialogFilterNam = pGxDialog.ObjectFilter.Name
                Cursor.Current = Cursors.WaitCursor

                ' SWName still holds the category from the first pass. The matching rules are the
                ' same as in the first pass, and only the already opened table or file is read
                ' again.
                Select Case SWName
                    Case "dBASE Table"
                        rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                        For i = 1 To rowsCrop
                            nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                            For j = 0 To pStTable.Table.RowCount(Nothing) - 1
                                If pStTable.Table.GetRow(j).Value(1) = nfil Then
                                    frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr(pStTable.Table.GetRow(j).Value(2))
                                End If
                            Next
                        Next
                    Case "Text File"
                        rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                        For i = 1 To rowsCrop
                            nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                            ' As in the first pass, the file is reopened for every grid row and
                            ' its header line is skipped.
                            SWtFile = New StreamReader(ThisFile)
                            TextLine = SWtFile.ReadLine()
                            Do
                                TextLine = SWtFile.ReadLine()
                                If TextLine Is Nothing Then Exit Do
                                TextUno = VB.Left(TextLine, InStr(TextLine, ",", CompareMethod.Binary) - 1)
                                TextUno = Trim(TextUno)
                                TextDos = Mid(TextLine, InStr(TextLine, ",", CompareMethod.Binary) + 1)
                                TextDos = Trim(TextDos)
                                If CDbl(TextUno) = nfil Then
                                    frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr(TextDos)
                                    Exit Do
                                End If
                            Loop
                            SWtFile.Close()
                        Next
                    Case "Personal Geodatabase Table"
                        rowsCrop = frmLuSoils.FlexGridLU.Rows - 1
                        For i = 1 To rowsCrop
                            ' A cursor from an earlier grid row is released before a new
                            ' full-table search, so every code is matched from the first row.
                            If pCursor IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(pCursor)
                            pCursor = pSWTable.Search(Nothing, False)
                            pRow = pCursor.NextRow
                            nfil = frmLuSoils.FlexGridLU.TextMatrix(i, 0)
                            For j = 1 To pSWTable.RowCount(Nothing)
                                If pRow.Value(pSWTable.Fields.FieldCount - 2) = nfil Then
                                    frmLuSoils.FlexGridLU.TextMatrix(i, 2) = CStr(pRow.Value(pSWTable.Fields.FieldCount - 1))
                                    Exit For
                                Else
                                    pRow = pCursor.NextRow
                                End If
                            Next

                        Next

                End Select

                Cursor.Current = Cursors.Default

            End If
            ' The cursor is cleared, but only the release calls above free an active cursor.
            pCursor = Nothing

        End If

        ' The crop-name connection is closed on the normal exit path. The early return for an
        ' unknown name closes it separately.
        FsLU.Close()
        pGxDialog = Nothing

        ' The form is hidden and then closed only when every step succeeded. On an error, it stays
        ' open after the handler reports the problem.
        Me.Hide()
        Me.Close()

        Exit Sub
CancelErrHandler:
        ' A text reader left open by a failure during a lookup is closed before the error is
        ' reported, so the file is not left locked.
        If SWtFile IsNot Nothing Then SWtFile.Close()
        ' Erl gives the line where the error occurred, which is added to the message passed to the
        ' shared land-use error handler.
        LuErrorHandling.HandleError(True, "frmChoose2" & "LUSoilsfunctions.vb " & GetErrorLineNumberString(Erl), Err.Number, Err.Source, Err.Description, 4, m_ParentHWND, 0, 0, 0)
    End Sub
    ''' <summary>
    ''' Dismisses the dialog without changing the grid or the map. Any error while closing is shown
    ''' in a plain message box.
    ''' </summary>
    Private Sub cmdCancel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel4.Click
        On Error GoTo L0
        Me.Hide()
        Me.Close()
        Exit Sub
L0:
        MsgBox(Err.Description)
    End Sub

End Class
