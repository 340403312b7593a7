Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.SpatialAnalyst

Partial Friend Class frmLULS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Overlays the land use, soil and slope class grids on the subareas (raster Watershed of the
    ''' raster GDB): the area of each land use/soil/slope combination ("LU_SOIL_SLP") of each
    ''' subarea goes to the table uncomb, the dominant combination of each subarea to hru_temp and
    ''' hrus, the slope classes to slope; the distribution is written to
    ''' Watershed\text\LandUseSoilsReport.txt and the number of land use classes to
    ''' MasterProgress.NumLuClasses.
    ''' </summary>
    Private Sub cmdOverlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOverlay.Click
        ' Each click rebuilds the uncomb, hru_temp, hrus and slope tables from scratch. It returns
        ' early, before any table is dropped, if the grids do not overlap or a grid value has no
        ' class name.
        Dim pRWS As IRasterWorkspace
        Dim pBands As IRasterBandCollection
        Dim pCombined As IRasterBandCollection
        Dim pLocalOp As ILocalOp
        Dim pVat As ITable
        Dim pRow As IRow
        Dim pCursor As ICursor
        Dim htLU, htSoil, htSlope As Hashtable
        Dim sName As String
        Dim dCell, dArea, dTotal As Double
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        '*** class names of the grid values: land use and soil join tables (ObjectID = Rowid of the
        '*** grid's attribute table), slope SlopeRemap
        pRWS = New RasterWorkspaceFactory().OpenFromFile(sTablesLocation, 0)
        ' The raster name is the text after the last backslash of the label, e.g. "...\lugrid"
        ' opens "lugrid". The result maps each grid VALUE to its non-blank LUSwat name.
        htLU = ClassNames(pRWS.OpenRasterDataset(Mid(lblLUGrid.Text, InStrRev(lblLUGrid.Text, "\") + 1)), sTableLUJoinName, "LUSwat")
        htSoil = ClassNames(pRWS.OpenRasterDataset(Mid(lblSoilsGrid.Text, InStrRev(lblSoilsGrid.Text, "\") + 1)), sTableLSJoinName, "Soil")
        ' Slope classes come straight from SlopeRemap, keyed by the integer SlopeClass, so no join
        ' table is needed for them.
        htSlope = New Hashtable
        pVat = CType(openAccessWorkspace(m_wsnOutGDB), IFeatureWorkspace).OpenTable("SlopeRemap")
        pCursor = pVat.Search(Nothing, False)
        pRow = pCursor.NextRow
        Do Until pRow Is Nothing
            htSlope(CInt(pRow.Value(pVat.FindField("SlopeClass")))) = CStr(pRow.Value(pVat.FindField("SlopeName")))
            pRow = pCursor.NextRow
        Loop

        '*** combine subareas, land use, soil and slope classes
        pBands = New Raster
        ' The append order fixes the field layout of the combined attribute table. Subarea, land
        ' use, soil and slope are read below as row fields 3, 4, 5 and 6, so reordering these
        ' calls would put values in the wrong columns.
        pBands.AppendBands(OpenGDBRasterDataset(m_wsnRasGDB & ".mdb", m_wsnWshdGrid))
        pBands.AppendBands(pRWS.OpenRasterDataset(Mid(lblLUGrid.Text, InStrRev(lblLUGrid.Text, "\") + 1)))
        pBands.AppendBands(pRWS.OpenRasterDataset(Mid(lblSoilsGrid.Text, InStrRev(lblSoilsGrid.Text, "\") + 1)))
        ' The slope raster name sits inside the parentheses of the layer name, e.g. "Slope
        ' (slpgrd)" gives "slpgrd)" here and "slpgrd" after the last character is dropped.
        sName = Mid(sLandSlopeLyrName, InStr(sLandSlopeLyrName, "(") + 1)
        pBands.AppendBands(pRWS.OpenRasterDataset(Strings.Left(sName, Len(sName) - 1)))
        ' Only the X cell size is taken, and it is squared below, so cells are treated as square.
        dCell = CType(pBands, IRasterProps).MeanCellSize.X
        pLocalOp = New RasterLocalOp
        pCombined = pLocalOp.Combine(pBands)
        pVat = pCombined.Item(0).AttributeTable
        ' A missing or empty attribute table means no cell has all four inputs. Nothing in the
        ' project database has been changed at this point.
        If pVat Is Nothing OrElse pVat.RowCount(Nothing) = 0 Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            MsgBox("The land use, soil and slope grids do not overlap the subareas.", MsgBoxStyle.Critical, "ArcAPEX")
            Exit Sub
        End If

        '*** area (ha) of each combination of each subarea
        Dim tbUncomb As New DataTable
        tbUncomb.Columns.Add("SUBBASIN", GetType(Integer))
        tbUncomb.Columns.Add("LANDUSE", GetType(String))
        tbUncomb.Columns.Add("SOIL", GetType(String))
        tbUncomb.Columns.Add("SLP", GetType(String))
        tbUncomb.Columns.Add("AREA", GetType(Double))
        pCursor = pVat.Search(Nothing, False)
        pRow = pCursor.NextRow
        Do Until pRow Is Nothing
            ' Cell area in square meters (dblAreaFactor: map units to meters, set with the DEM
            ' environment) to hectares.
            dArea = pRow.Value(pVat.FindField("COUNT")) * dCell * dCell * IIf(dblAreaFactor > 0, dblAreaFactor, 1) / 10000
            ' Every combination must resolve all three names before any database work starts. The
            ' first unmapped value aborts the whole overlay and leaves the old tables intact.
            If Not htLU.ContainsKey(CInt(pRow.Value(4))) Or Not htSoil.ContainsKey(CInt(pRow.Value(5))) Or Not htSlope.ContainsKey(CInt(pRow.Value(6))) Then
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                MsgBox("The grid value " & pRow.Value(4) & "/" & pRow.Value(5) & "/" & pRow.Value(6) & " has no land use, soil or slope class. Please reclassify first.", MsgBoxStyle.Critical, "ArcAPEX")
                Exit Sub
            End If
            tbUncomb.Rows.Add(CInt(pRow.Value(3)), htLU(CInt(pRow.Value(4))), htSoil(CInt(pRow.Value(5))), htSlope(CInt(pRow.Value(6))), dArea)
            pRow = pCursor.NextRow
        Loop

        '*** tables of the project database
        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        cn.Open()
        ' Each drop error is swallowed, so a table that does not exist yet, as on a first run,
        ' does not stop the rebuild.
        For Each sName In New String() {"uncomb", "hru_temp", "hrus", "slope"}
            Try
                cmd = New OleDbCommand("DROP TABLE " & sName & ";", cn)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        Next
        cmd = New OleDbCommand("CREATE TABLE uncomb (SUBBASIN INTEGER, uncomb TEXT(100), AREA DOUBLE);", cn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("CREATE TABLE hru_temp (SUBBASIN INTEGER, LANDUSE TEXT(50), SOIL TEXT(50), SLP TEXT(50));", cn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("CREATE TABLE hrus (SUBBASIN INTEGER, LANDUSE TEXT(50), SOIL TEXT(50), SLP TEXT(50));", cn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("CREATE TABLE slope (SlopeClass INTEGER, SlopeLo DOUBLE, SlopeHi DOUBLE, SlopeName TEXT(12));", cn)
        cmd.ExecuteNonQuery()
        ' The slope table is a full copy of SlopeRemap. The report and later steps then see the
        ' same class boundaries used for the overlay.
        cmd = New OleDbCommand("INSERT INTO slope (SlopeClass, SlopeLo, SlopeHi, SlopeName) SELECT SlopeClass, SlopeLo, SlopeHi, SlopeName FROM SlopeRemap;", cn)
        cmd.ExecuteNonQuery()

        Dim htDom As New Hashtable
        Dim row As DataRow
        ' Sorting by SUBBASIN and then AREA descending makes the first row met for each subarea
        ' its largest combination. That row is the one recorded as dominant. Ties keep whichever
        ' row the sort places first.
        For Each row In tbUncomb.Select("", "SUBBASIN, AREA DESC")
            cmd = New OleDbCommand("INSERT INTO uncomb (SUBBASIN, uncomb, AREA) VALUES (?, ?, ?);", cn)
            cmd.Parameters.AddWithValue("@SUBBASIN", row.Item("SUBBASIN"))
            ' The combination is stored as one text key "landuse_soil_slope" with its area, one
            ' row per combination per subarea.
            cmd.Parameters.AddWithValue("@uncomb", row.Item("LANDUSE") & "_" & row.Item("SOIL") & "_" & row.Item("SLP"))
            cmd.Parameters.AddWithValue("@AREA", row.Item("AREA"))
            cmd.ExecuteNonQuery()
            ' Only the first row per subarea passes this test, so hru_temp and hrus each get
            ' exactly one identical row per subarea.
            If Not htDom.ContainsKey(row.Item("SUBBASIN")) Then
                htDom(row.Item("SUBBASIN")) = row
                For Each sName In New String() {"hru_temp", "hrus"}
                    cmd = New OleDbCommand("INSERT INTO " & sName & " (SUBBASIN, LANDUSE, SOIL, SLP) VALUES (?, ?, ?, ?);", cn)
                    cmd.Parameters.AddWithValue("@SUBBASIN", row.Item("SUBBASIN"))
                    cmd.Parameters.AddWithValue("@LANDUSE", row.Item("LANDUSE"))
                    cmd.Parameters.AddWithValue("@SOIL", row.Item("SOIL"))
                    cmd.Parameters.AddWithValue("@SLP", row.Item("SLP"))
                    cmd.ExecuteNonQuery()
                Next
            End If
        Next

        '*** number of land use classes
        Dim tbLU As DataTable = tbUncomb.DefaultView.ToTable(True, "LANDUSE")
        lNumberOfLUClasses = tbLU.Rows.Count
        ' The UPDATE has no WHERE clause, so every row of MasterProgress gets these two values.
        cmd = New OleDbCommand("UPDATE MasterProgress SET NumLuClasses = ?, SoilOption = ?;", cn)
        cmd.Parameters.AddWithValue("@NumLuClasses", lNumberOfLUClasses)
        cmd.Parameters.AddWithValue("@SoilOption", sSoilOption)
        cmd.ExecuteNonQuery()
        cn.Close()

        '*** land use, soil and slope distribution report
        If Not System.IO.Directory.Exists(m_wsnText) Then System.IO.Directory.CreateDirectory(m_wsnText)
        ' The report file is overwritten on each run.
        Dim sw As New System.IO.StreamWriter(m_wsnText & "\LandUseSoilsReport.txt")
        ' dTotal is the whole watershed area. Every "%Wat.Area" column in the report is a share of
        ' it.
        dTotal = tbUncomb.Compute("Sum(AREA)", "")
        sw.WriteLine("Land Use, Soils, Slope Distribution")
        sw.WriteLine()
        WriteDistribution(sw, "Watershed", tbUncomb.Select(""), dTotal)
        ' A watershed block is written first, then one block per distinct subarea in ascending
        ' order.
        For Each row In tbUncomb.DefaultView.ToTable(True, "SUBBASIN").Select("", "SUBBASIN")
            WriteDistribution(sw, "Subarea " & row.Item("SUBBASIN"), tbUncomb.Select("SUBBASIN = " & row.Item("SUBBASIN")), dTotal)
        Next
        sw.Close()

        ' The flag is set only after the tables and the report are all written.
        bFinishedOverlay = True
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        MsgBox("Overlay completed!", MsgBoxStyle.Information, "ArcAPEX")
    End Sub

    ''' <summary>Grid value -> class name, from a join table (ObjectID = Rowid of the grid's attribute table).</summary>
    Private Function ClassNames(ByVal pRDS As IRasterDataset, ByVal sJoinTable As String, ByVal sField As String) As Hashtable
        Dim htRowid As New Hashtable
        Dim htNames As New Hashtable
        Dim pVat, pTable As ITable
        Dim pCursor As ICursor
        Dim pRow As IRow
        ' Rowid -> VALUE comes from the default raster's band attribute table. The join table
        ' links to grid values only through this Rowid.
        pVat = CType(pRDS.CreateDefaultRaster, IRasterBandCollection).Item(0).AttributeTable
        pCursor = pVat.Search(Nothing, False)
        pRow = pCursor.NextRow
        Do Until pRow Is Nothing
            htRowid(CInt(pRow.Value(pVat.FindField("Rowid")))) = CInt(pRow.Value(pVat.FindField("VALUE")))
            pRow = pCursor.NextRow
        Loop
        ' The join table is opened as a dBASE table in the tables folder, through the shapefile
        ' workspace factory.
        pTable = CType(New ShapefileWorkspaceFactory().OpenFromFile(sTablesLocation, 0), IFeatureWorkspace).OpenTable(sJoinTable)
        pCursor = pTable.Search(Nothing, False)
        pRow = pCursor.NextRow
        Do Until pRow Is Nothing
            ' Join rows whose ObjectID matches no Rowid, or whose class field is blank, are
            ' skipped. Their grid values then have no name and trigger the reclassify message in
            ' the overlay. If two rows map to the same value, the later one wins.
            If htRowid.ContainsKey(CInt(pRow.Value(pTable.FindField("ObjectID")))) And Trim(pRow.Value(pTable.FindField(sField)) & "") <> "" Then
                htNames(htRowid(CInt(pRow.Value(pTable.FindField("ObjectID"))))) = Trim(pRow.Value(pTable.FindField(sField)) & "")
            End If
            pRow = pCursor.NextRow
        Loop
        Return htNames
    End Function

    ''' <summary>Area (ha) and shares of the land uses, soils and slope classes of the given rows.</summary>
    Private Sub WriteDistribution(ByVal sw As System.IO.StreamWriter, ByVal sTitle As String, ByVal rows() As DataRow, ByVal dTotal As Double)
        Dim dArea As Double = 0
        Dim row As DataRow
        For Each row In rows
            ' dArea is the area of just these rows. For the watershed block it equals dTotal, so
            ' both percentages there match.
            dArea += row.Item("AREA")
        Next
        sw.WriteLine(String.Format("{0,-30}{1,14}{2,14}", sTitle, "Area [ha]", "%Wat.Area"))
        sw.WriteLine(String.Format("{0,-30}{1,14:0.00}{2,14:0.00}", "", dArea, dArea / dTotal * 100))
        Dim sTitles() As String = {"LANDUSE:", "SOILS:", "SLOPE:"}
        Dim k As Integer
        For k = 0 To 2
            ' Choose is 1-based, hence k + 1, giving the column that matches sTitles(k).
            Dim sCol As String = Choose(k + 1, "LANDUSE", "SOIL", "SLP")
            sw.WriteLine(String.Format("{0,-30}{1,14}{2,14}{3,14}", sTitles(k), "", "", "%Sub.Area"))
            ' SortedDictionary lists each class once, in sorted name order, with its areas summed
            ' over all given rows.
            Dim ht As New SortedDictionary(Of String, Double)
            For Each row In rows
                If ht.ContainsKey(row.Item(sCol)) Then ht(row.Item(sCol)) += row.Item("AREA") Else ht(row.Item(sCol)) = row.Item("AREA")
            Next
            For Each kv As KeyValuePair(Of String, Double) In ht
                ' Columns are area in ha, percent of the whole watershed, and percent of this
                ' block's area.
                sw.WriteLine(String.Format("{0,-30}{1,14:0.00}{2,14:0.00}{3,14:0.00}", "    " & kv.Key, kv.Value, kv.Value / dTotal * 100, kv.Value / dArea * 100))
            Next
        Next
        sw.WriteLine()
    End Sub
End Class
