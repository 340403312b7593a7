' Writes comma-separated lookup tables that pair each record of a raster's value attribute table
' with its share of the overlap area and, for land/soil runs, with soil identifiers taken from
' attribute tables. CreateOutPutFiles picks its output from sCaseType. "landuse" writes one row
' per VAT record with a fixed "No Data" land use. "landsoil" either queries a raster layer joined
' in memory to the merged feature class or searches AttTablesArray table by table. Both cases
' report progress on the application's status bar and share one writer reference, so the error
' handler can close whatever file is open.
#Region "Imports"
Imports System
Imports System.Runtime.InteropServices
Imports System.Data
Imports System.Math
Imports System.IO
Imports Microsoft.Win32
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS
Imports ESRI.ArcGIS.geoanalyst
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.esriSystem.ISetGrowable
Imports ESRI.ArcGIS.Geometry
Imports System.Drawing.Bitmap
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.Geoprocessor
Imports ESRI.ArcGIS.Catalog
Imports ESRI.ArcGIS.CatalogUI
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.DataSourcesRaster
Imports System.Drawing
Imports System.Configuration.Assemblies
Imports ESRI.ArcGIS.SpatialAnalyst
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.edit
#End Region
Partial Module LUGridShp
    ''' <summary>
    ''' sPathName is joined directly to the table name, so it must already end with a path
    ''' separator. pVAT columns are read by position: column 0 is written as ObjectID, column 1 is
    ''' the raster value used for lookups, and column 2 is the cell count. An sCaseType other than
    ''' the two handled values writes no file.
    ''' </summary>
    Public Sub CreateOutPutFiles(ByVal sPathName As String, ByVal pVAT As ITable)
        'This sub creates the landuse and landuse/soil output file - lookup table for apex landuse and some soil information
        On Error GoTo ErrorHandler

        Dim pRasTabRow As IRow
        Dim iRow As Integer
        Dim iStmuid As Integer
        Dim iCount As Integer
        Dim dblAreaPer As Double
        Dim iTotPix As Integer
        Dim pStatusBar As IStatusBar
        Dim pProgressBar As IStepProgressor
        ' Holds whichever writer the chosen case opened so ErrorHandler can close it; it stays
        ' Nothing until a file is created.
        Dim swOut As StreamWriter = Nothing

        ' The VAT row count sizes the progress bar and bounds every row loop below.
        iTotPix = pVAT.RowCount(Nothing)
        pStatusBar = m_pApp.StatusBar
        pProgressBar = pStatusBar.ProgressBar
        With pProgressBar
            .MinRange = 0
            .MaxRange = iTotPix
            .StepValue = 1
        End With

        Dim sOLine As String
        Select Case sCaseType
            Case "landuse"

                Dim sOutLUJoinPath As String
                Dim sw As StreamWriter

                sOutLUJoinPath = sPathName & sTableLUJoinName
                ' File.CreateText overwrites any existing file at this path.
                sw = File.CreateText(sOutLUJoinPath)
                swOut = sw
                sOLine = "ObjectID, Areaper, LandUseApex"
                sw.WriteLine(sOLine)

                ' Rows are fetched by object id from 0 to RowCount-1, so every record is read
                ' exactly once only if the VAT's ids run contiguously from 0.
                For iRow = 0 To iTotPix - 1
                    With pProgressBar
                        .Position = iRow
                        .Message = "Reading record " & Str(iRow) & " of " & Str(iTotPix)
                        .Step()
                        .Show()
                    End With
                    pRasTabRow = pVAT.GetRow(iRow)
                    iStmuid = pRasTabRow.Value(0)
                    iCount = pRasTabRow.Value(2)
                    'switched to OverlapArea based percentage and real cell size acres based area calc 06/30/11
                    dblAreaPer = dblAreaFactor * iCount * dDEMCellSize ^ 2 / dOverlapArea * 100 'real coverage area.
                    ' The area above works out as ((dblAreaFactor * count * cell size squared) /
                    ' dOverlapArea) * 100, because ^ is applied first. For example, a factor of 1
                    ' and 50 cells of size 30 over an overlap of 90000 give 50 * 900 / 90000 * 100
                    ' = 50. A zero dOverlapArea gives Infinity rather than an error, since the
                    ' division is on Doubles.
                    sOLine = iStmuid & "," & dblAreaPer & "," & "No Data"
                    sw.WriteLine(sOLine)
                Next
                sw.Close()
                pProgressBar.Hide()

            Case "landsoil"

                Dim sOutLSJoinPath As String
                Dim sw As StreamWriter

                sOutLSJoinPath = sPathName & sTableLSJoinName
                Dim iRasValue As Integer
                Dim iREFRow As Integer
                Dim iCountRef As Integer
                Dim iFieldCount As Integer
                Dim pTableRef As ITable
                Dim pTable As ITable
                Dim TransFeatGrid As Boolean
                Dim i As Integer
                Dim iTab As Integer
                Dim pRecordsSearch As ICursor
                Dim iFoundFieldV As Integer
                Dim pQueryFilter As IQueryFilter
                Dim pRecord As IRow
                Dim sFieldName As String
                Dim sStmuid As String
                Dim sMuid As String
                Dim sSeqn As String
                Dim sLUName As String
                Dim sFieldVal As String
                Dim iAANRecCount As Integer
                Dim pDisplayRelClass As IDisplayRelationshipClass

                sStmuid = ""
                sMuid = ""
                sSeqn = ""
                sLUName = ""
                sFieldVal = ""

                Dim pMemRelFactory As IMemoryRelationshipClassFactory
                Dim pRasterLayer As IRasterLayer
                Dim pDisplayTable As IDisplayTable
                Dim pRelClass As IRelationshipClass
                Dim pConvTable As ITable


                ' The conversion-table path runs only when the global flag is set and the last
                ' table in AttTablesArray has exactly four fields; the local TransFeatGrid holds
                ' that combined result. AttTablesArray must not be empty here, or Element(-1)
                ' fails into ErrorHandler.
                If bTransFeatGrid = True Then
                    TransFeatGrid = False
                    iAANRecCount = AttTablesArray.Count
                    pTableRef = AttTablesArray.Element(iAANRecCount - 1)
                    If pTableRef.Fields.FieldCount = 4 Then
                        TransFeatGrid = True
                        'could have just tested the beginning field name but t he aannot only one cComp field
                    End If
                End If

                ' The in-memory join is built whenever bTransFeatGrid is set, even if the
                ' four-field test failed; in that case the table-by-table search below is used
                ' instead.
                If bTransFeatGrid = True Then
                    pMemRelFactory = New MemoryRelationshipClassFactory
                    'join the Conversion Table to the Merged Feature Attribute Table
                    pRasterLayer = pConversionLayer
                    pDisplayTable = pRasterLayer
                    pConvTable = pDisplayTable.DisplayTable

                    pMemRelFact = New MemoryRelationshipClassFactory
                    ' Relates the merged feature class to the conversion layer's display table
                    ' one-to-many on the sSelected field in both; the relationship exists only in
                    ' memory.
                    pRelClass = pMemRelFactory.Open("LayertoLayer", pMergeFClass, sSelected, _
                    pConvTable, sSelected, "forward", "backward", esriRelCardinality.esriRelCardinalityOneToMany)
                    'add the join to the table
                    pDisplayRelClass = pRasterLayer
                    ' A left outer join keeps every conversion-layer row even without a feature
                    ' match, and pTable then reads the layer's table with the joined fields
                    ' attached.
                    pDisplayRelClass.DisplayRelationshipClass(pRelClass, esriJoinType.esriLeftOuterJoin)

                    pTable = pConversionLayer
                End If

                sw = File.CreateText(sOutLSJoinPath)
                swOut = sw
                sOLine = "ObjectID, Areaper, Stmuid, Muid, Seqn, S5id, Name, Soil"
                sw.WriteLine(sOLine)
                If TransFeatGrid Then
                    For iRow = 0 To iTotPix - 1
                        With pProgressBar
                            .Position = iRow
                            .Message = "Reading record " & Str(iRow) & " of " & Str(iTotPix)
                            .Step()
                            .Show()
                        End With
                        pRasTabRow = pVAT.GetRow(iRow)
                        iStmuid = pRasTabRow.Value(0)
                        iCount = pRasTabRow.Value(2)
                        iRasValue = pRasTabRow.Value(1)

                        pTableRef = pTable  'the join of the raster to the aggr table is required to be contained first in pTable
                        iCountRef = pTableRef.RowCount(Nothing)
                        iFieldCount = pTableRef.Fields.FieldCount
                        iREFRow = pTableRef.FindField("value")
                        iFoundFieldV = pTableRef.FindField(sSelected)

                        pQueryFilter = New QueryFilter
                        ' Finds the joined row whose VALUE equals this VAT record's raster value;
                        ' only the first match is used.
                        pQueryFilter.WhereClause = "VALUE = " & iRasValue
                        pRecordsSearch = pTableRef.Search(pQueryFilter, False)
                        pRecord = pRecordsSearch.NextRow
                        ' Search was called non-recycling, so pRecord stays usable after the
                        ' cursor is released here. If no row matched, pRecord is Nothing and the
                        ' field loop below fails into ErrorHandler.
                        Marshal.ReleaseComObject(pRecordsSearch)
                        'have a record join from the conversion table add in the field values
                        'in the print line.
                        For i = 0 To iFieldCount - 1
                            ' Matching tests whether the upper-cased alias contains a name, and
                            ' the first true test wins. The order of the tests therefore decides
                            ' which variable a longer alias feeds; for example, STMUID is tested
                            ' before MUID, which it contains.
                            sFieldName = UCase(pRecord.Fields.Field(i).AliasName)
                            If InStr(sFieldName, "STMUID") Then
                                sStmuid = pRecord.Value(i) & ""
                            ElseIf InStr(sFieldName, "MUID") Then
                                sMuid = pRecord.Value(i) & ""
                                ' A five-character MUID rebuilds sStmuid from StateDictionary's
                                ' result for its first two characters and key "1", plus its last
                                ' three characters; for example, "AB123" gives
                                ' StateDictionary("AB", "1") & "123". A three-character MUID
                                ' ending in W takes "000" as the suffix instead, and other lengths
                                ' leave sStmuid unchanged.
                                If Len(sMuid) = 5 Then
                                    sStmuid = StateDictionary(Left(sMuid, 2), "1") & Right(sMuid, 3) & ""
                                ElseIf Len(sMuid) = 3 Then
                                    If UCase(Right(sMuid, 1)) = "W" Then
                                        'Get the waterbody statsgo identifier
                                        sStmuid = StateDictionary(Left(sMuid, 2), "1") & "000"
                                    End If
                                End If
                            ElseIf InStr(sFieldName, "SEQN") Then
                                sSeqn = pRecord.Value(i) & ""
                            ElseIf InStr(sFieldName, "SEQ") Then
                                sSeqn = pRecord.Value(i) & ""
                            ElseIf InStr(sFieldName, "SEQNUM") Then
                                sSeqn = pRecord.Value(i) & ""
                            ElseIf InStr(sFieldName, "S5ID") Then
                                sLUName = pRecord.Value(i) & ""
                            ElseIf InStr(sFieldName, "NAME") Then
                                sFieldVal = pRecord.Value(i) & ""
                            ElseIf InStr(sFieldName, "COMPNAME") Then
                                sFieldVal = pRecord.Value(i) & ""
                            End If
                        Next

                        'switched to OverlapArea based percentage and real cell size acres based area calc 06/30/11
                        dblAreaPer = dblAreaFactor * iCount * dDEMCellSize ^ 2 / dOverlapArea * 100 'real coverage area.
                        ' The s-variables are set to empty once before the loop and never reset,
                        ' so a field missing from this row's record leaves an earlier row's value
                        ' in the line.
                        sOLine = iStmuid & "," & dblAreaPer & "," & sStmuid & "," & sMuid & "," & sSeqn & "," & sLUName & "," & sFieldVal & "," & "No Data"
                        sw.WriteLine(sOLine)
                    Next
                    pProgressBar.Hide()
                Else
                    ' Without the join, each raster value is looked up in the attribute tables in
                    ' array order, and the first table holding a match supplies the fields.
                    For iRow = 0 To iTotPix - 1
                        With pProgressBar
                            .Position = iRow
                            .Message = "Reading record " & Str(iRow) & " of " & Str(iTotPix)
                            .Step()
                            .Show()
                        End With
                        pRasTabRow = pVAT.GetRow(iRow)
                        iStmuid = pRasTabRow.Value(0)
                        iCount = pRasTabRow.Value(2)
                        iRasValue = pRasTabRow.Value(1)

                        iAANRecCount = AttTablesArray.Count
                        For iTab = 0 To iAANRecCount - 1
                            pTableRef = AttTablesArray.Element(iTab)
                            iCountRef = pTableRef.RowCount(Nothing)
                            iFieldCount = pTableRef.Fields.FieldCount
                            iREFRow = pTableRef.FindField("value")
                            sFieldName = "VALUE"
                            ' FindField returns -1 when a field is absent, so a table without a
                            ' VALUE field is searched on the sSelected field instead.
                            If iREFRow = -1 Then
                                iREFRow = pTableRef.FindField(sSelected)
                                sFieldName = sSelected
                            End If
                            pQueryFilter = New QueryFilter
                            pQueryFilter.WhereClause = sFieldName & " = " & iRasValue
                            pRecordsSearch = pTableRef.Search(pQueryFilter, False)
                            pRecord = pRecordsSearch.NextRow
                            Marshal.ReleaseComObject(pRecordsSearch)
                            If Not pRecord Is Nothing Then
                                For i = 0 To iFieldCount - 1
                                    ' Here aliases must match a name exactly, unlike the substring
                                    ' tests of the joined path.
                                    Select Case UCase(pRecord.Fields.Field(i).AliasName)
                                        Case "STMUID"
                                            sStmuid = pRecord.Value(i) & ""
                                        Case "MUID"
                                            sMuid = pRecord.Value(i) & ""
                                            If Len(sMuid) = 5 Then
                                                sStmuid = StateDictionary(Left(sMuid, 2), "1") & Right(sMuid, 3) & ""
                                            ElseIf Len(sMuid) = 3 Then
                                                If UCase(Right(sMuid, 1)) = "W" Then
                                                    'Get the waterbody statsgo identifier
                                                    sStmuid = StateDictionary(Left(sMuid, 2), "1") & "000"
                                                End If
                                            End If
                                        Case "SEQN"
                                            sSeqn = pRecord.Value(i) & ""
                                        Case "SEQ"
                                            sSeqn = pRecord.Value(i) & ""
                                        Case "SEQNUM"
                                            sSeqn = pRecord.Value(i) & ""
                                        Case "S5ID"
                                            sLUName = pRecord.Value(i) & ""
                                        Case "NAME"
                                            sFieldVal = pRecord.Value(i) & ""
                                        Case "COMPNAME"
                                            sFieldVal = pRecord.Value(i) & ""
                                    End Select
                                Next
                                dblAreaPer = dblAreaFactor * iCount * dDEMCellSize ^ 2 / dOverlapArea * 100 'real coverage area.
                                sOLine = iStmuid & "," & dblAreaPer & "," & sStmuid & "," & sMuid & "," & sSeqn & "," & sLUName & "," & sFieldVal & "," & "No Data"
                                sw.WriteLine(sOLine)
                                ' This exits only the table loop and moves on to the next VAT
                                ' record. A raster value found in no table produces no output
                                ' line.
                                Exit For
                            End If
                        Next
                    Next
                    pProgressBar.Hide()
                    pRecordsSearch = Nothing
                End If
                sw.Close()
        End Select

        ' Reached only when no error occurred; the error path ends without this collection.
        GC.Collect()
        Exit Sub

ErrorHandler:
        ' Closing the writer first releases the file handle, though the partly written file stays
        ' on disk.
        If Not swOut Is Nothing Then swOut.Close()
        HandleError(True, "CreateOutputFiles " & "LUGridShp.vb " & GetErrorLineNumberString(Erl()), Err.Number, Err.Source, Err.Description, 4, 0, 0, 0, 0)

    End Sub


End Module
