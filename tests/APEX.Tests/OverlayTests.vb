Imports System.Reflection
Imports ArcMap
Imports Mono.Data.Sqlite
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile

''' <summary>
''' Test helper for jobs 12-14 (land use/soil/slope overlay, define subareas, subarea reports): the host started and a
''' delineated project in a temporary folder (project database with MasterProgress, raster database with the subarea
''' raster Watershed, Slope and ClipDem), plus the land use and soil grids with their join tables as the land use
''' and soil steps leave them in Watershed\Grid. 4 x 4 cells of 100 m (1 ha): subarea 1 = columns 0-1, 2 = columns 2-3;
''' land use 21 (USGS: CORN) but row 3 = 22 (PAST); soil 2 (USERCLAY) in column 3 and in cells (0,1) (1,1) (0,2),
''' else 1 (USERLOAM); slope 2 % but row 3 = 8 %.
''' </summary>
Public NotInheritable Class OverlayProject
    Implements IDisposable

    ''' <summary>
    ''' Started here in the constructor before anything else, since OpenProject at the end runs
    ''' inside this host; Dispose shuts it down before the folder is removed.
    ''' </summary>
    Public ReadOnly Host As Host
    ''' <summary>
    ''' A new folder under the temp path for each instance, named with eight hex characters of a
    ''' fresh GUID, so tests running side by side never share project files.
    ''' </summary>
    Public ReadOnly Folder As String
    ''' <summary>
    ''' The project database. Its MasterProgress row points at Folder and at the copied APEX.mdb,
    ''' and Rows and Lines query this file only.
    ''' </summary>
    Public ReadOnly Db As String
    ''' <summary>What the pickers are answered with, in turn (see Pick).</summary>
    Public ReadOnly Picks As New Queue(Of String)

    Public Sub New()
        ' OpenProject is invoked only at the end, after the host, the folder tree, both databases
        ' and the two class grids are in place, so it is handed a complete delineated project.
        Host = New Host(AppDomain.CurrentDomain.BaseDirectory)
        Host.Start()
        Folder = Path.Combine(Path.GetTempPath(), "apexoverlay" & Guid.NewGuid().ToString("N").Substring(0, 8))
        ' Watershed/Grid receives the class grids and their .dbf join tables, and Watershed/text
        ' receives the reports the tests read back; the other folders are created empty to
        ' complete the project layout.
        For Each d As String In New String() {"Watershed/Grid", "Watershed/Shapes", "Watershed/Tables", "Watershed/text", "Temp", "Scenarios/Default/TxtInOut"}
            Directory.CreateDirectory(Path.Combine(Folder, d))
        Next
        ' Each project gets its own copy of the packaged APEX.mdb, so tests that drop usersoil or
        ' insert into usgs change only this copy.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Databases", "APEX.mdb"), Path.Combine(Folder, "APEX.mdb"))
        Db = Folder & "\Demo.mdb"
        ' WorkDir is Folder, RasterGDB names DemoRaster (created next as Folder\DemoRaster.mdb),
        ' and ApexGDB is the copied APEX.mdb. DoneWSDDel = 1 marks delineation done, while
        ' NumLuClasses and the other Done flags start at 0; the tests check NumLuClasses against
        ' that 0.
        Exec(Db, "CREATE TABLE MasterProgress (OBJECTID INTEGER PRIMARY KEY, WorkDir TEXT, RasterGDB TEXT, ApexGDB TEXT, WPMOption TEXT, WNDOption TEXT, SoilOption TEXT, NumLuClasses INTEGER, DoneWSDDel INTEGER, SwatIntegrate INTEGER, DoneWeather INTEGER, DoneModelSetup INTEGER)",
             "INSERT INTO MasterProgress VALUES (1, '" & Folder & "', 'DemoRaster', '" & Folder & "\APEX.mdb', '', '', '', 0, 1, 0, 0, 0)")
        ' Each raster is one text value from Grid, keyed by the name in GDB_Raster. The first row
        ' string is the top row (y 300-400), as in ASCII grid layout, so the 8 % slopes of the
        ' last string lie at y 0-100.
        Exec(Folder & "\DemoRaster.mdb", "CREATE TABLE GDB_Raster (Name TEXT PRIMARY KEY, Data TEXT)",
             "INSERT INTO GDB_Raster VALUES ('Watershed', '" & Grid("1 1 2 2", "1 1 2 2", "1 1 2 2", "1 1 2 2") & "')",
             "INSERT INTO GDB_Raster VALUES ('Slope', '" & Grid("2.0 2.0 2.0 2.0", "2.0 2.0 2.0 2.0", "2.0 2.0 2.0 2.0", "8.0 8.0 8.0 8.0") & "')",
             "INSERT INTO GDB_Raster VALUES ('ClipDem', '" & Grid("300 300 300 300", "300 300 300 300", "300 300 300 300", "300 300 300 300") & "')")
        ' 12 cells of 21 and 4 of 22, so ClassGrid writes Areaper 75 and 25 to LUArea1.dbf; LUSwat
        ' is left empty.
        ClassGrid("LandUse1", "LUArea1.dbf", New String() {"ObjectID", "Areaper", "LUSwat"}, "21 21 21 21", "21 21 21 21", "21 21 21 21", "22 22 22 22")
        ' 9 cells of 1 and 7 of 2, so SoilsArea1.dbf gets Areaper 56.25 and 43.75 (9 / 16 * 100
        ' and 7 / 16 * 100). The six text fields are left empty.
        ClassGrid("LandSoils1", "SoilsArea1.dbf", New String() {"ObjectID", "Areaper", "Stmuid", "Muid", "Seqn", "S5id", "Name", "Soil"}, "1 2 2 2", "1 2 1 2", "1 1 1 2", "1 1 1 2")
        ' The project opened as part 1 opens it (mSWMain.OpenProject).
        Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
        Assert.True(CBool(apex.GetType("APEX.mSWMain").GetMethod("OpenProject").Invoke(Nothing, New Object() {Db})))
    End Sub

    Public ReadOnly Property GridFolder() As String
        Get
            ' Backslash form, as program paths are written here; code that touches the disk
            ' directly swaps in slashes, which are a separator on every platform.
            Return Folder & "\Watershed\Grid"
        End Get
    End Property

    ''' <summary>A raster of the stand-in's text form (4 x 4 cells of 100 m).</summary>
    Public Shared Function Grid(ByVal ParamArray rows() As String) As String
        ' The header is fixed at 4 x 4 cells of 100 with the lower left corner at 0,0, so every
        ' grid spans x and y 0-400, the same extent as AddWatershedPolygons with dx 0. Callers
        ' must pass four rows of four values. Rows are joined by LF and end with one.
        Return "ncols 4" & vbLf & "nrows 4" & vbLf & "xllcorner 0" & vbLf & "yllcorner 0" & vbLf & "cellsize 100" & vbLf & "NODATA_value -9999" & vbLf & String.Join(vbLf, rows) & vbLf
    End Function

    ''' <summary>
    ''' A class grid in Watershed\Grid and its join table as the land use and soil steps make them (ObjectID = Rowid of
    ''' the grid's attribute table, Areaper = share of the cells in %, the other fields empty).
    ''' </summary>
    Public Sub ClassGrid(ByVal name As String, ByVal joinTable As String, ByVal fields() As String, ByVal ParamArray rows() As String)
        ' One directory per grid, holding grid.asc. WriteAllText overwrites an earlier file, so
        ' ClassGrid can be called again for the same name, as the missing-land-use test does for
        ' LandUse1.
        Directory.CreateDirectory(Path.Combine(GridFolder.Replace("\", "/"), name))
        File.WriteAllText(Path.Combine(GridFolder.Replace("\", "/"), name, "grid.asc"), Grid(rows))
        ' Two workspaces on the same folder: the shapefile workspace holds the .dbf join tables,
        ' and the raster workspace opens the grid just written. The attribute table of its band 0
        ' supplies the Rowid and COUNT of each value.
        Dim ws As IFeatureWorkspace = CType(New ShapefileWorkspaceFactory().OpenFromFile(GridFolder, 0), IFeatureWorkspace)
        Dim vat As ITable = CType(CType(New ESRI.ArcGIS.DataSourcesRaster.RasterWorkspaceFactory().OpenFromFile(GridFolder, 0), ESRI.ArcGIS.DataSourcesRaster.IRasterWorkspace).OpenRasterDataset(name).CreateDefaultRaster(), ESRI.ArcGIS.DataSourcesRaster.IRasterBandCollection).Item(0).AttributeTable
        ' ObjectID is an integer and Areaper a double, and every other field name becomes a
        ' string, so the soil fields can later hold codes such as IA002.
        Dim flds As IFieldsEdit = New Fields()
        For Each f As String In fields
            Dim fe As IFieldEdit = New Field()
            fe.Name_2 = f
            fe.Type_2 = If(f = "ObjectID", esriFieldType.esriFieldTypeInteger, If(f = "Areaper", esriFieldType.esriFieldTypeDouble, esriFieldType.esriFieldTypeString))
            flds.AddField(fe)
        Next
        ' An existing join table of the same name is deleted first, so a second ClassGrid for
        ' LandUse1 replaces the constructor's LUArea1.dbf instead of colliding with it in
        ' CreateTable.
        If File.Exists(Path.Combine(GridFolder.Replace("\", "/"), joinTable)) Then CType(ws.OpenTable(joinTable), IDataset).Delete()
        Dim t As ITable = ws.CreateTable(joinTable, flds, Nothing, Nothing, "")
        ' Each attribute row gives one join row. Its ObjectID copies Rowid, which is the key
        ' AddJoinedLayer joins on.
        Dim cur As ICursor = vat.Search(Nothing, False)
        Dim r As IRow = cur.NextRow()
        Do Until r Is Nothing
            Dim nr As IRow = t.CreateRow()
            nr.Value(t.FindField("ObjectID")) = r.Value(vat.FindField("Rowid"))
            ' COUNT over the 16 cells of the 4 x 4 grid, in percent. For example, COUNT 12 gives
            ' 12 / 16.0 * 100 = 75. Dividing by 16.0 keeps the fraction, so 7 cells give 43.75.
            ' The divisor only fits grids made by Grid.
            nr.Value(t.FindField("Areaper")) = CInt(r.Value(vat.FindField("COUNT"))) / 16.0 * 100
            nr.Store()
            r = cur.NextRow()
        Loop
    End Sub

    ''' <summary>The grid as a map layer joined to its table, as the land use and soil steps leave it (frmChoose0).</summary>
    Public Sub AddJoinedLayer(ByVal name As String, ByVal joinTable As String)
        ' The raster layer is built from the dataset in Watershed\Grid and added to the document
        ' before JoinTables is called with it.
        Dim lyr As ESRI.ArcGIS.Carto.IRasterLayer = New ESRI.ArcGIS.Carto.RasterLayer()
        lyr.CreateFromDataset(CType(New ESRI.ArcGIS.DataSourcesRaster.RasterWorkspaceFactory().OpenFromFile(GridFolder, 0), ESRI.ArcGIS.DataSourcesRaster.IRasterWorkspace).OpenRasterDataset(name))
        CType(Host.Application, ESRI.ArcGIS.Framework.IApplication).Document.AddLayer(lyr)
        ' The join table is opened by file name, so ClassGrid must already have written it. The
        ' program's shared JoinTables is then called with the layer, the table and ObjectID as the
        ' key field.
        Dim t As ITable = CType(New ShapefileWorkspaceFactory().OpenFromFile(GridFolder, 0), IFeatureWorkspace).OpenTable(joinTable)
        Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
        apex.GetType("APEX.LULSfunctions").GetMethod("JoinTables").Invoke(Nothing, New Object() {lyr, t, "ObjectID"})
    End Sub

    ''' <summary>The subarea polygons (feature class watershed of the project database): subarea 1 x 0-200, 2 x 200-400 (y 0-400), moved by dx.</summary>
    Public Sub AddWatershedPolygons(Optional ByVal dx As Double = 0)
        ' The feature class watershed is created in the project database Db, with an OID field, a
        ' polygon Shape field and GRIDCODE for the subarea number.
        Dim ws As IFeatureWorkspace = CType(New ESRI.ArcGIS.DataSourcesGDB.AccessWorkspaceFactory().OpenFromFile(Db, 0), IFeatureWorkspace)
        Dim flds As IFieldsEdit = New Fields()
        Dim fe As IFieldEdit = New Field()
        fe.Name_2 = "OBJECTID"
        fe.Type_2 = esriFieldType.esriFieldTypeOID
        flds.AddField(fe)
        fe = New Field()
        fe.Name_2 = "Shape"
        fe.Type_2 = esriFieldType.esriFieldTypeGeometry
        Dim gd As IGeometryDefEdit = New GeometryDef()
        gd.GeometryType_2 = ESRI.ArcGIS.Geometry.esriGeometryType.esriGeometryPolygon
        fe.GeometryDef_2 = gd
        flds.AddField(fe)
        fe = New Field()
        fe.Name_2 = "GRIDCODE"
        fe.Type_2 = esriFieldType.esriFieldTypeInteger
        flds.AddField(fe)
        Dim fc As IFeatureClass = ws.CreateFeatureClass("watershed", flds, Nothing, Nothing, esriFeatureType.esriFTSimple, "Shape", "")
        ' Two rectangles, each 200 wide and 400 tall. x is offset by (n - 1) * 200 + dx, so with
        ' dx 0, n = 1 covers x 0-200 and n = 2 covers x 200-400. With dx 100000, both lie at x
        ' 100000-100400, well clear of the grids at 0-400. Each ring is closed by repeating 0,0.
        For n As Integer = 1 To 2
            Dim poly As ESRI.ArcGIS.Geometry.IPointCollection = New ESRI.ArcGIS.Geometry.Polygon()
            For Each xy As Double() In New Double()() {New Double() {0, 0}, New Double() {0, 400}, New Double() {200, 400}, New Double() {200, 0}, New Double() {0, 0}}
                Dim pt As ESRI.ArcGIS.Geometry.IPoint = New ESRI.ArcGIS.Geometry.Point()
                pt.PutCoords(xy(0) + (n - 1) * 200 + dx, xy(1))
                poly.AddPoint(pt)
            Next
            Dim feat As IFeature = fc.CreateFeature()
            feat.Shape = CType(poly, ESRI.ArcGIS.Geometry.IGeometry)
            ' GRIDCODE = n, matching the Watershed raster, where value 1 fills columns 0-1 (x
            ' 0-200) and value 2 fills columns 2-3.
            feat.Value(fc.FindField("GRIDCODE")) = n
            feat.Store()
        Next
    End Sub

    ''' <summary>
    ''' Each call opens its own SQLite connection to the given file and runs the statements in
    ''' order, with no transaction. A failing statement throws and leaves the earlier ones applied.
    ''' Being shared, it serves the constructor as well as tests that change APEX.mdb.
    ''' </summary>
    Public Shared Sub Exec(ByVal db As String, ByVal ParamArray sql() As String)
        Using cn As New SqliteConnection("Data Source=" & db.Replace("\", "/"))
            cn.Open()
            For Each s As String In sql
                Using cmd As New SqliteCommand(s, cn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The whole result is read into a DataTable before the connection closes, so the rows stay
    ''' usable afterwards. Select() with no filter returns them in table order, which is the query's
    ''' ORDER BY.
    ''' </summary>
    Public Function Rows(ByVal sql As String) As DataRow()
        Dim tb As New DataTable
        Using cn As New SqliteConnection("Data Source=" & Db.Replace("\", "/"))
            cn.Open()
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(tb)
            End Using
        End Using
        Return tb.Select()
    End Function

    ''' <summary>The rows of a query on the project database, each as its values joined by blanks.</summary>
    Public Function Lines(ByVal sql As String) As String()
        ' Each value is formatted with the invariant culture, so a fraction always prints with a
        ' point whatever the machine's culture. For example, the row 1, CORN_USERLOAM_0-5, 4
        ' becomes "1 CORN_USERLOAM_0-5 4".
        Return Rows(sql).Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(o) Convert.ToString(o, Globalization.CultureInfo.InvariantCulture)))).ToArray()
    End Function

    Public Shared Sub SetGlobal(ByVal name As String, ByVal value As Object)
        ' name must be a public shared field of APEX.mGlobals, and it is set without an instance.
        ' Tests use it for the join table and layer names that frmChoose0 would leave.
        Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
        apex.GetType("APEX.mGlobals").GetField(name).SetValue(Nothing, value)
    End Sub

    Public Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        ' Find with True also searches nested containers such as tab pages, and the first match is
        ' taken. A missing name throws IndexOutOfRangeException, and a control of another type
        ' throws InvalidCastException.
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Public Function Command(ByVal progId As String) As ESRI.ArcGIS.SystemUI.ICommand
        ' The tests read Enabled from the command returned here, and Click runs it.
        Return CType(Host.FindCommand(progId), ESRI.ArcGIS.SystemUI.ICommand)
    End Function

    ''' <summary>Clicks a command (see ModalAnswerer.Click); the pickers it opens are answered from Picks (see Pick).</summary>
    Public Function Click(ByVal progId As String, ByVal dialog As Action(Of Form), Optional ByVal answer As Func(Of String, DialogResult) = Nothing) As List(Of String)
        ' Every modal form is offered to Pick first, and only forms Pick doesn't know reach
        ' dialog. answer, which may be Nothing, is handed on with them, as LandUseFromDisk does
        ' for its Yes to the projected question. The tests search the returned list for the
        ' program's message texts.
        Return ModalAnswerer.Click(Command(progId), Sub(f) If Not Pick(f) Then dialog(f), answer)
    End Function

    ''' <summary>
    ''' Answers a picker as a person does, with the next of Picks: the land cover database crop (frmChoose1), then a land
    ''' cover by its code (frmChoose1_a) or a soil name (frmChoose3) of the list (else Cancel), a polygon layer of the map
    ''' (frmChoose0_a) and its field (frmChoose0_a_1). False for another form.
    ''' </summary>
    Private Function Pick(ByVal f As Form) As Boolean
        ' Every known picker ends with a button click and returns True, so Click does not pass it
        ' on to the test's callback.
        Select Case f.Name
            Case "frmChoose1"
                ' This picker takes nothing from Picks; the land cover itself is chosen in
                ' frmChoose1_a.
                Ctl(Of ComboBox)(f, "cmbLCDBF").SelectedItem = "crop"
                Ctl(Of Button)(f, "cmdOK2").PerformClick()
            Case "frmChoose1_a", "frmChoose3"
                Dim lst As ListBox = Ctl(Of ListBox)(f, "lstItems")
                ' Dequeue throws on an empty queue, so each picker that opens needs one queued
                ' answer. An entry matches when it equals the answer or ends in ">" plus the
                ' answer, so "CORN" matches an entry ending in ">CORN".
                Dim item As String = Picks.Dequeue()
                lst.SelectedItem = lst.Items.Cast(Of Object)().FirstOrDefault(Function(o) CStr(o) = item OrElse CStr(o).EndsWith(">" & item))
                ' Not in the list: nothing to pick, Cancel.
                Ctl(Of Button)(f, If(lst.SelectedItem Is Nothing, "cmdCancel3", "cmdOK3")).PerformClick()
            Case "frmChoose0_a"
                Dim lst As ListBox = Ctl(Of ListBox)(f, "ListBox2")
                ' optShp0 is clicked before the selection. The queued layer name must be in
                ' ListBox2, since IndexOf returns -1 for a missing name and SetSelected then
                ' throws.
                Ctl(Of RadioButton)(f, "optShp0").PerformClick()
                lst.SetSelected(lst.Items.IndexOf(Picks.Dequeue()), True)
                Ctl(Of Button)(f, "cmdOpen3").PerformClick()
            Case "frmChoose0_a_1"
                ' The next queued name, such as LU_CODE, must be one of the fields listed in
                ' cmbFields.
                Ctl(Of ComboBox)(f, "cmbFields").SelectedItem = Picks.Dequeue()
                Ctl(Of Button)(f, "cmdOK").PerformClick()
            Case Else
                ' Forms other than these pickers return False and go to the test's own dialog
                ' callback.
                Return False
        End Select
        Return True
    End Function

    ''' <summary>Double-clicks a cell of a grid of the program (a FlexGrid) as a person does: the pointer on it, a press, a double click.</summary>
    Public Shared Sub DoubleClickCell(ByVal flexGrid As Control, ByVal row As Integer, ByVal col As Integer)
        ' The FlexGrid draws through a DataGridView child, and the first one found is used.
        ' GetCellDisplayRectangle takes the column first, hence (col, row). The centre uses
        ' integer division.
        Dim grid As DataGridView = flexGrid.Controls.OfType(Of DataGridView)().First()
        Dim r As Drawing.Rectangle = grid.GetCellDisplayRectangle(col, row, False)
        Dim p As New Drawing.Point(r.X + r.Width \ 2, r.Y + r.Height \ 2)
        ' The screen pointer is moved over the cell too, so code that reads Cursor.Position
        ' instead of the event arguments finds the same cell. The press goes through
        ' DelineationTests.Mouse, and OnDoubleClick is protected, so it is invoked by reflection.
        Cursor.Position = grid.PointToScreen(p)
        DelineationTests.Mouse(grid, "OnMouseDown", p)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The grids on the map as frmChoose0 leaves them (joined to their tables), then the land use step: by VALUE, the
    ''' land cover of each value picked in the grid's own picker (21 CORN, 22 PAST), or with <paramref name="lookUp"/>
    ''' looked up in the USGS table (frmChoose2), reclassified. Returns the look-up form when it stays open.
    ''' </summary>
    Public Function LandUse(ByVal f As Form, Optional ByVal lookUp As Boolean = False) As Form
        ' Both joined layers and all four globals are set here, including the soil ones. Soils
        ' sets none of them, so it must follow LandUse on the same form, as Overlay does.
        AddJoinedLayer("LandUse1", "LUArea1.dbf")
        AddJoinedLayer("LandSoils1", "SoilsArea1.dbf")
        SetGlobal("sTableLUJoinName", "LUArea1.dbf")
        SetGlobal("sLandUseLyrName", "ApexLandUseClass(LandUse1)")
        SetGlobal("sTableLSJoinName", "SoilsArea1.dbf")
        SetGlobal("sLandSoilLyrName", "ApexSoilClass(LandSoils1)")
        Ctl(Of Label)(f, "lblLUGrid").Text = GridFolder & "\LandUse1"
        Ctl(Of Label)(f, "lblSoilsGrid").Text = GridFolder & "\LandSoils1"
        Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = Ctl(Of TabPage)(f, "TabLandUse")
        ' VALUE is added to the field list and selected, and cmdOK5 then fills FlexGridLU with the
        ' grid's values, one row each, which the double clicks below use.
        Ctl(Of ComboBox)(f, "cmbGFields").Items.Add("VALUE")
        Ctl(Of ComboBox)(f, "cmbGFields").SelectedItem = "VALUE"
        Ctl(Of Button)(f, "cmdOK5").PerformClick()
        If lookUp Then
            ' frmChoose2 is not returned by the click, so it is looked up among the open forms. It
            ' classifies by the USGS table, which per the test data gives 21 its crop; a value
            ' without one keeps the form open.
            Ctl(Of Button)(f, "cmdLookUpLU").PerformClick()
            Dim table As Form = Application.OpenForms.Cast(Of Form)().First(Function(x) x.Name = "frmChoose2")
            Ctl(Of RadioButton)(table, "optUSGS").Checked = True
            Ctl(Of Button)(table, "cmdOK4").PerformClick()
        Else
            ' Each answer is queued just before its double click, so the queue holds only the name
            ' that picker takes: row 1 (value 21) gets CORN and row 2 (value 22) gets PAST.
            Picks.Enqueue("CORN")
            DoubleClickCell(Ctl(Of Control)(f, "FlexGridLU"), 1, 2)
            Picks.Enqueue("PAST")
            DoubleClickCell(Ctl(Of Control)(f, "FlexGridLU"), 2, 2)
        End If
        ' Reclassify is clicked on both paths. FirstOrDefault then yields frmChoose2 only if it is
        ' still open, and Nothing otherwise.
        Ctl(Of Button)(f, "cmdReclassify").PerformClick()
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Name = "frmChoose2")
    End Function

    ''' <summary>The soil step: by VALUE, option Name, the names USERLOAM and USERCLAY picked in the grid's own picker, reclassified.</summary>
    Public Sub Soils(ByVal f As Form)
        ' The soil tab uses the layer and globals LandUse set. VALUE and cmdOK6 fill
        ' FlexGridSoils, and optName is chosen before the names are picked; the first test checks
        ' that SoilOption becomes "name".
        Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = Ctl(Of TabPage)(f, "TabSoilData")
        Ctl(Of ComboBox)(f, "cmbGFields2").Items.Add("VALUE")
        Ctl(Of ComboBox)(f, "cmbGFields2").SelectedItem = "VALUE"
        Ctl(Of Button)(f, "cmdOK6").PerformClick()
        Ctl(Of RadioButton)(f, "optName").PerformClick()
        ' Answered in frmChoose3 by Pick: row 1 (value 1) takes USERLOAM and row 2 (value 2) takes
        ' USERCLAY, each queued just before its double click.
        Picks.Enqueue("USERLOAM")
        DoubleClickCell(Ctl(Of Control)(f, "FlexGridSoils"), 1, 2)
        Picks.Enqueue("USERCLAY")
        DoubleClickCell(Ctl(Of Control)(f, "FlexGridSoils"), 2, 2)
        Ctl(Of Button)(f, "cmdReclassify2").PerformClick()
    End Sub

    ''' <summary>The slope step: two classes, 0-5 and 5-9999.</summary>
    Public Sub Slope(ByVal f As Form)
        ' Multi-class with 2 classes: class index 0 gets upper limit 5, and Add stores it; the
        ' tests expect the last class to run from 5 to 9999. The fixture's 2.0 % then falls in 0-5
        ' and the bottom row's 8.0 % in 5-9999.
        Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = Ctl(Of TabPage)(f, "TabSlope")
        Ctl(Of RadioButton)(f, "optMulti").PerformClick()
        Ctl(Of ComboBox)(f, "cboClasses").SelectedItem = "2"
        Ctl(Of ComboBox)(f, "cboClass").SelectedIndex = 0
        Ctl(Of TextBox)(f, "txtUpLimit").Text = "5"
        Ctl(Of Button)(f, "cmdAdd").PerformClick()
        Ctl(Of Button)(f, "cmdReclassSlp").PerformClick()
    End Sub

    ''' <summary>
    ''' Land use from disk: a GRID (the land use grid's values, src\lugrid), or the polygon <paramref name="shapefile"/>
    ''' made a grid by its field LU_CODE, picked in the catalog dialog of frmChoose0 (projected: Yes), clipped to the
    ''' subarea polygons; then <paramref name="after"/> on the land use form.
    ''' </summary>
    Public Function LandUseFromDisk(ByVal after As Action(Of Form), Optional ByVal shapefile As String = Nothing) As List(Of String)
        ' The same values as LandUse1 (12 cells of 21, 4 of 22), written under Folder/src outside
        ' Watershed\Grid. The program has to load it and clip it into the project, and its table
        ' then shows 75.00 and 25.00.
        Dim src As String = Folder.Replace("\", "/") & "/src/lugrid"
        Directory.CreateDirectory(src)
        File.WriteAllText(src & "/grid.asc", Grid("21 21 21 21", "21 21 21 21", "21 21 21 21", "22 22 22 22"))
        ' The catalog dialog opens where it was last left: on the grid.
        GetType(ESRI.ArcGIS.CatalogUI.GxDialog).GetField("s_lastFolder", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, src)
        ' Besides the pickers Pick answers, the callback gets the main form frmLULS and the
        ' catalog dialogs that cmdOpen2 opens, and it tells them apart by name.
        Return Click("APEX.comApexLuSoils",
                     Sub(f)
                         If f.Name <> "frmLULS" Then
                             ' PickType is given the type filter for the kind of source; when it
                             ' returns True, nothing more is done with that form.
                             If ProjectSession.PickType(f, If(shapefile Is Nothing, "Raster Datasets", "Polygon Feature Classes")) Then Return
                             If shapefile IsNot Nothing Then
                                 ' LU_CODE is queued before the file is picked, so it is waiting
                                 ' when Pick answers the field picker frmChoose0_a_1.
                                 Picks.Enqueue("LU_CODE")
                                 ProjectSession.PickFile(f, shapefile)
                                 Return
                             End If
                             ' The folder picker of the catalog dialog: OK on the grid.
                             f.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is Button, New Control() {c}, c.Controls.Cast(Of Control)())).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                             Return
                         End If
                         ' On the main form, cmdOpen1 opens frmChoose0, optDisk selects loading
                         ' from disk, and cmdOpen2 starts the load through the catalog dialog
                         ' handled above.
                         Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = Ctl(Of TabPage)(f, "TabLandUse")
                         Ctl(Of Button)(f, "cmdOpen1").PerformClick()
                         Dim choose As Form = Application.OpenForms.Cast(Of Form)().First(Function(x) x.Name = "frmChoose0")
                         Ctl(Of RadioButton)(choose, "optDisk").Checked = True
                         Ctl(Of Button)(choose, "cmdOpen2").PerformClick()
                         ' frmChoose0 may already be disposed after cmdOpen2, and closing a
                         ' disposed form throws ObjectDisposedException, so Close is called only
                         ' if it is not.
                         If Not choose.IsDisposed Then choose.Close()
                         ' after runs on the main form once the load is done. It may be Nothing,
                         ' as in the test where the grid lies outside the watershed.
                         If after IsNot Nothing Then after(f)
                     End Sub,
                     Function(m) If(m.StartsWith("Is the grid or the shapefile projected?"), DialogResult.Yes, DialogResult.OK))
    End Function

    ''' <summary>
    ''' Land use, soils and slope, then Overlay. <paramref name="beforeOverlay"/> may change the project before the
    ''' overlay runs.
    ''' </summary>
    Public Function Overlay(Optional ByVal beforeOverlay As Action = Nothing) As List(Of String)
        ' All three steps run in order on the one land use form, and Overlay must already be
        ' enabled after them. beforeOverlay runs after that check, just before the click, so it
        ' can change files the steps produced, as the refused-overlay test moves the soil grid.
        Return Click("APEX.comApexLuSoils", Sub(f)
                                                 LandUse(f)
                                                 Soils(f)
                                                 Slope(f)
                                                 Assert.True(Ctl(Of Button)(f, "cmdOverlay").Enabled, "Overlay is not enabled")
                                                 If beforeOverlay IsNot Nothing Then beforeOverlay()
                                                 Ctl(Of Button)(f, "cmdOverlay").PerformClick()
                                             End Sub)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The host is shut down before the folder is deleted. A failed deletion is caught and
        ' ignored, so leftover files never fail a finished test.
        Host.Shutdown()
        Try
            Directory.Delete(Folder.Replace("\", "/"), True)
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' Each test builds its own OverlayProject in a Using block, so it starts from the fixture's grids
''' and ends with Dispose.
''' </summary>
Public Class OverlayTests
    ''' <summary>
    ''' The overlay of the fixture gives combinations per subarea, the dominant one per subarea, the
    ''' slope classes, the class count, and a report the Subarea Reports command lists and shows.
    ''' </summary>
    <Fact>
    Public Sub OverlayWritesCombinationsDominantSubareasReportAndClassCount()
        Using p As New OverlayProject()
            Dim msgs As List(Of String) = p.Overlay()
            Assert.Contains("Overlay completed!", msgs)
            ' Subarea 1 (columns 0-1): soil 2 at column 1 of rows 0-1 gives CORN_USERCLAY_0-5 2
            ' ha. The rest of rows 0-2 gives CORN_USERLOAM_0-5 4. Row 3 (22, 8 %) gives
            ' PAST_USERLOAM_5-9999 2. Subarea 2: clay in row 0 and at column 3 of rows 1-2 makes
            ' 4, loam at column 2 of rows 1-2 makes 2, and row 3 splits into one PAST clay and one
            ' PAST loam.
            Dim unc As String() = p.Lines("SELECT SUBBASIN, uncomb, AREA FROM uncomb ORDER BY SUBBASIN, uncomb")
            Assert.Equal(New String() {"1 CORN_USERCLAY_0-5 2", "1 CORN_USERLOAM_0-5 4", "1 PAST_USERLOAM_5-9999 2",
                                       "2 CORN_USERCLAY_0-5 4", "2 CORN_USERLOAM_0-5 2", "2 PAST_USERCLAY_5-9999 1", "2 PAST_USERLOAM_5-9999 1"}, unc)
            ' Both tables hold one row per subarea with its largest combination, 4 of the 8 ha in
            ' each: CORN USERLOAM for subarea 1 and CORN USERCLAY for subarea 2.
            For Each t As String In New String() {"hru_temp", "hrus"}
                Dim h As String() = p.Lines("SELECT SUBBASIN, LANDUSE, SOIL, SLP FROM " & t & " ORDER BY SUBBASIN")
                Assert.Equal(New String() {"1 CORN USERLOAM 0-5", "2 CORN USERCLAY 0-5"}, h)
            Next
            ' Ordered by lower limit, the two classes the Slope step defined.
            Assert.Equal(New String() {"0-5", "5-9999"}, p.Lines("SELECT SlopeName FROM slope ORDER BY SlopeLo"))
            ' 0 in the fixture and 2 after the overlay; the refused-overlay test checks that it
            ' stays 0.
            Assert.Equal(New String() {"2"}, p.Lines("SELECT NumLuClasses FROM MasterProgress"))
            ' The soil option the input part's soil step reads.
            Assert.Equal(New String() {"name"}, p.Lines("SELECT SoilOption FROM MasterProgress"))
            ' Slashes are used because Folder holds backslashes. Subarea 2 and USERCLAY come from
            ' the overlay above.
            Dim report As String = File.ReadAllText(p.Folder.Replace("\", "/") & "/Watershed/text/LandUseSoilsReport.txt")
            Assert.Contains("Subarea 2", report)
            Assert.Contains("USERCLAY", report)
            ' Subarea reports are enabled by the land use classes and list the overlay report; OK shows it in the text viewer.
            Assert.True(p.Command("APEX.cmdSaReports1").Enabled)
            Dim items As New List(Of String)
            ' The list items and the selection are taken inside the callback, while the form is
            ' still open; index 0 is the only report.
            p.Click("APEX.cmdSaReports1", Sub(f)
                                              Dim lst As ListBox = OverlayProject.Ctl(Of ListBox)(f, "lstReports")
                                              items.AddRange(lst.Items.Cast(Of Object)().Select(Function(o) CStr(o)))
                                              lst.SelectedIndex = 0
                                              OverlayProject.Ctl(Of Button)(f, "cmdOK").PerformClick()
                                          End Sub)
            Assert.Equal(New String() {"Land Use, Soils, Slope Distribution"}, items.ToArray())
            ' ViewerFile may return Nothing, hence ?.; its backslashes are swapped so the path
            ' compares with the slash form.
            Assert.Equal(p.Folder & "/Watershed/text/LandUseSoilsReport.txt", ProjectSession.ViewerFile(p.Folder)?.Replace("\", "/"))
        End Using
    End Sub

    <Fact>
    Public Sub DefineSubareasDominantAndUserOptions()
        Using p As New OverlayProject()
            ' Define Subareas has to be enabled by the overlay before it can be clicked.
            p.Overlay()
            Assert.True(p.Command("APEX.comApexSA").Enabled, "Define Subareas is not enabled after the overlay")
            Dim msgs As List(Of String) = p.Click("APEX.comApexSA", Sub(f)
                                                                        ' optDom2 gives the same dominant rows the overlay
                                                                        ' already wrote to hrus.
                                                                        OverlayProject.Ctl(Of RadioButton)(f, "optDom2").Checked = True
                                                                        OverlayProject.Ctl(Of Button)(f, "cmdOk").PerformClick()
                                                                    End Sub)
            Assert.Contains("Subareas defined.", msgs)
            Assert.Equal(New String() {"1 CORN USERLOAM 0-5", "2 CORN USERCLAY 0-5"}, p.Lines("SELECT SUBBASIN, LANDUSE, SOIL, SLP FROM hrus ORDER BY SUBBASIN"))
            ' User-defined, Update with no subarea chosen: nothing is updated, and OK waits for an update.
            Dim okEnabled As Boolean = True
            ' okEnabled is read inside the callback, while the form is still open. Update with no
            ' subarea chosen must leave OK disabled and report no update.
            msgs = p.Click("APEX.comApexSA", Sub(f)
                                                 OverlayProject.Ctl(Of RadioButton)(f, "optUser").Checked = True
                                                 OverlayProject.Ctl(Of Button)(f, "cmdUpdate").PerformClick()
                                                 okEnabled = OverlayProject.Ctl(Of Button)(f, "cmdOk").Enabled
                                             End Sub)
            Assert.DoesNotContain("Subarea successfully updated.", msgs)
            Assert.False(okEnabled)
            ' User-defined: subarea 1 takes pasture, picked from the crop list (Choose Other), on its slope class 5-9999.
            p.Picks.Enqueue("PAST")
            msgs = p.Click("APEX.comApexSA", Sub(f)
                                                 OverlayProject.Ctl(Of RadioButton)(f, "optUser").Checked = True
                                                 ' The cboSub items are compared through CInt and the
                                                 ' matching item object itself is selected, so the
                                                 ' selection works whatever type the items hold.
                                                 OverlayProject.Ctl(Of ComboBox)(f, "cboSub").SelectedItem = OverlayProject.Ctl(Of ComboBox)(f, "cboSub").Items.Cast(Of Object)().First(Function(o) CInt(o) = 1)
                                                 OverlayProject.Ctl(Of ListBox)(f, "lstLandUse").SelectedItem = "Choose Other"
                                                 ' The slope entries carry more text after the class
                                                 ' name, so the one starting with "5-9999:" is taken.
                                                 OverlayProject.Ctl(Of ListBox)(f, "lstSlope").SelectedItem = OverlayProject.Ctl(Of ListBox)(f, "lstSlope").Items.Cast(Of Object)().First(Function(o) CStr(o).StartsWith("5-9999:"))
                                                 OverlayProject.Ctl(Of Button)(f, "cmdUpdate").PerformClick()
                                                 OverlayProject.Ctl(Of Button)(f, "cmdOk").PerformClick()
                                             End Sub)
            Assert.Contains("Subarea successfully updated.", msgs)
            ' Subarea 1 keeps its soil USERLOAM and takes the chosen land use and slope; subarea 2
            ' is unchanged.
            Assert.Equal(New String() {"1 PAST USERLOAM 5-9999", "2 CORN USERCLAY 0-5"}, p.Lines("SELECT SUBBASIN, LANDUSE, SOIL, SLP FROM hrus ORDER BY SUBBASIN"))
            Dim report As String = File.ReadAllText(p.Folder.Replace("\", "/") & "/Watershed/text/SubareaLandUseSoilsReport.txt")
            Assert.Contains("PAST", report)
        End Using
    End Sub

    ''' <summary>
    ''' Here ClassGrid rewrites LandUse1 with 99 in row 2, so the grid holds 21 (8 cells, 50 %), 99
    ''' (4) and 22 (4), and LUArea1.dbf is replaced.
    ''' </summary>
    <Fact>
    Public Sub LandUseMissingFromTheLookUpIsNotClassified()
        Using p As New OverlayProject()
            p.ClassGrid("LandUse1", "LUArea1.dbf", New String() {"ObjectID", "Areaper", "LUSwat"}, "21 21 21 21", "21 21 21 21", "99 99 99 99", "22 22 22 22")
            Dim stillOpen As Form = Nothing
            Dim openAgain As Boolean
            Dim msgs As List(Of String) = p.Click("APEX.comApexLuSoils", Sub(f)
                                                                               ' LandUse with the USGS look-up returns the look-up
                                                                               ' form if it stays open. If it has closed, the
                                                                               ' callback stops and the asserts below fail.
                                                                               stillOpen = p.LandUse(f, True)
                                                                               If stillOpen Is Nothing Then Return
                                                                               ' The table gives 22 the crop of 21 too: OK again, the name of 21 is doubled, 99 still has none.
                                                                               OverlayProject.Exec(p.Folder & "\APEX.mdb", "INSERT INTO usgs VALUES (4, 22, 'CORN')")
                                                                               OverlayProject.Ctl(Of Button)(stillOpen, "cmdOK4").PerformClick()
                                                                               ' Visible is read before Close, to show the form
                                                                               ' stayed open after the second OK.
                                                                               openAgain = stillOpen.Visible
                                                                               stillOpen.Close()
                                                                           End Sub)
            ' The look-up finds no crop for 99: it says so and stays open, also when another name is doubled;
            ' Reclassify finds the class undefined.
            Assert.Equal(2, msgs.Where(Function(m) m = "The land cover:  is not found in the crop database. Please fix and try again.").Count())
            Assert.NotNull(stillOpen)
            Assert.True(openAgain)
            ' The look-up leaves 99 unclassified, so Reclassify refuses the grid and never
            ' completes.
            Assert.Contains(msgs, Function(m) m.StartsWith("The grid value 99 has not been defined."))
            Assert.DoesNotContain("Land use reclassify completed!", msgs)
        End Using
    End Sub

    ' Slope classes: 3 classes, class 1 up to 5 and class 2 up to 10; class 1 then up to 15, above class 2, is refused.
    <Fact>
    Public Sub SlopeClassLimitAboveTheNextClassIsRefused()
        ' Each pair is a class index and an upper limit. Class 0 gets 5, then class 1 gets 10,
        ' then class 0 gets 15, which exceeds class 1's 10 and is refused. Class 0 keeps 5 and the
        ' last class runs from 10 to 9999.
        Using p As New OverlayProject()
            Dim rows As New List(Of String)
            Dim msgs As List(Of String) = p.Click("APEX.comApexLuSoils", Sub(f)
                                                                               OverlayProject.Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = OverlayProject.Ctl(Of TabPage)(f, "TabSlope")
                                                                               OverlayProject.Ctl(Of RadioButton)(f, "optMulti").PerformClick()
                                                                               OverlayProject.Ctl(Of ComboBox)(f, "cboClasses").SelectedItem = "3"
                                                                               For Each c As Integer() In New Integer()() {New Integer() {0, 5}, New Integer() {1, 10}, New Integer() {0, 15}}
                                                                                   OverlayProject.Ctl(Of ComboBox)(f, "cboClass").SelectedIndex = c(0)
                                                                                   OverlayProject.Ctl(Of TextBox)(f, "txtUpLimit").Text = CStr(c(1))
                                                                                   OverlayProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                               Next
                                                                               ' FlexGridSlope is used late bound through Object
                                                                               ' (Rows, get_TextMatrix). The rows are read from 1
                                                                               ' on, joining columns 1 and 2 with a dash.
                                                                               Dim grid As Object = OverlayProject.Ctl(Of Control)(f, "FlexGridSlope")
                                                                               For r As Integer = 1 To CInt(grid.Rows) - 1
                                                                                   rows.Add(CStr(grid.get_TextMatrix(r, 1)) & "-" & CStr(grid.get_TextMatrix(r, 2)))
                                                                               Next
                                                                           End Sub)
            Assert.Contains("The upper slope limit entered is higher than the upper limit for the next class ... please correct.", msgs)
            Assert.Equal(New String() {"0-5", "5-10", "10-9999"}, rows.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub SoilsWithoutTheSoilTableAreNotClassified()
        Using p As New OverlayProject()
            ' The soil table is dropped from this project's APEX.mdb copy only, before the command
            ' opens.
            OverlayProject.Exec(p.Folder & "\APEX.mdb", "DROP TABLE usersoil")
            Dim msgs As List(Of String) = p.Click("APEX.comApexLuSoils", Sub(f)
                                                                               p.LandUse(f)
                                                                               p.Soils(f)
                                                                           End Sub)
            ' Land use still completes, but soils does not, and a message names the missing table.
            Assert.Contains("Land use reclassify completed!", msgs)
            Assert.DoesNotContain("Soils reclassify completed!", msgs)
            Assert.Contains(msgs, Function(m) m.Contains("usersoil"))
        End Using
    End Sub

    <Fact>
    Public Sub SoilLookUpFileWithoutAGridValueFillsTheOthers()
        Using p As New OverlayProject()
            ' The look-up file gives the STMUID of soil class 2 only.
            File.WriteAllText(p.Folder.Replace("\", "/") & "/soilcodes.txt", "VALUE,STMUID" & vbLf & "2,19002" & vbLf)
            Dim rows As New List(Of String)
            ' The only other form here is the file dialog cmdLookUpLS opens, which PickFile
            ' answers with soilcodes.txt. Only the soil layer and global are set, since the land
            ' use tab is not used.
            p.Click("APEX.comApexLuSoils", Sub(f)
                                               If f.Name <> "frmLULS" Then
                                                   ProjectSession.PickFile(f, p.Folder & "\soilcodes.txt")
                                                   Return
                                               End If
                                               p.AddJoinedLayer("LandSoils1", "SoilsArea1.dbf")
                                               OverlayProject.SetGlobal("sTableLSJoinName", "SoilsArea1.dbf")
                                               OverlayProject.Ctl(Of Label)(f, "lblSoilsGrid").Text = p.GridFolder & "\LandSoils1"
                                               OverlayProject.Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = OverlayProject.Ctl(Of TabPage)(f, "TabSoilData")
                                               OverlayProject.Ctl(Of ComboBox)(f, "cmbGFields2").Items.Add("VALUE")
                                               OverlayProject.Ctl(Of ComboBox)(f, "cmbGFields2").SelectedItem = "VALUE"
                                               OverlayProject.Ctl(Of Button)(f, "cmdOK6").PerformClick()
                                               ' optStmuid is chosen before the look-up, so the
                                               ' file's STMUID column fills column 2 of
                                               ' FlexGridSoils, read next with the value from
                                               ' column 0.
                                               OverlayProject.Ctl(Of RadioButton)(f, "optStmuid").PerformClick()
                                               OverlayProject.Ctl(Of Button)(f, "cmdLookUpLS").PerformClick()
                                               Dim grid As Object = OverlayProject.Ctl(Of Control)(f, "FlexGridSoils")
                                               For r As Integer = 1 To CInt(grid.Rows) - 1
                                                   rows.Add(CStr(grid.get_TextMatrix(r, 0)) & " " & CStr(grid.get_TextMatrix(r, 2)))
                                               Next
                                           End Sub)
            ' Class 1 stays open and class 2 takes its STMUID.
            Assert.Equal(New String() {"1 ", "2 19002"}, rows.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub OverlayOfAGridOutsideTheSubareasIsRefused()
        Using p As New OverlayProject()
            ' The soil grid moved away from the subareas after its classification.
            Dim msgs As List(Of String) = p.Overlay(Sub() File.WriteAllText(p.GridFolder.Replace("\", "/") & "/LandSoils1/grid.asc",
                                                                            OverlayProject.Grid("1 2 2 2", "1 2 1 2", "1 1 1 2", "1 1 1 2").Replace("xllcorner 0", "xllcorner 5000")))
            Assert.Contains("The land use, soil and slope grids do not overlap the subareas.", msgs)
            ' The refused overlay leaves no uncomb table, keeps NumLuClasses at the fixture's 0,
            ' and leaves the subarea reports disabled.
            Assert.Empty(p.Rows("SELECT name FROM sqlite_master WHERE name = 'uncomb'"))
            Assert.Equal(New String() {"0"}, p.Lines("SELECT NumLuClasses FROM MasterProgress"))
            Assert.False(p.Command("APEX.cmdSaReports1").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LandUseGridFromDiskAndShapefileFromTheMapAreClippedToTheWatershedAndTabulated()
        Using p As New OverlayProject()
            ' The polygons cover x and y 0-400, the whole extent of both land use sources, so
            ' clipping keeps every cell.
            p.AddWatershedPolygons()
            ' A land use shapefile on the map (as Add Data puts it there): LU_CODE 22 below y = 100, 21 above.
            Directory.CreateDirectory(p.Folder.Replace("\", "/") & "/shp")
            ' LU_CODE 21 for y 100-400 and 22 for y 0-100, which is exactly the bottom row of
            ' cells, so the grid made from it has the same 75/25 split as the disk grid. The
            ' layer's name, landuse, is what frmChoose0_a is answered with.
            File.WriteAllText(p.Folder.Replace("\", "/") & "/shp/landuse.shp", String.Join(vbLf, "#STANDIN-TABLE", "#SHAPE 4", "#SR ", "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "LU_CODE:1:0",
                                                                                "0" & vbTab & "POLYGON ((0 100, 0 400, 400 400, 400 100, 0 100))" & vbTab & "21", "1" & vbTab & "POLYGON ((0 0, 0 100, 400 100, 400 0, 0 0))" & vbTab & "22") & vbLf)
            Dim shp As ESRI.ArcGIS.Carto.IFeatureLayer = New ESRI.ArcGIS.Carto.FeatureLayer()
            shp.FeatureClass = CType(New ShapefileWorkspaceFactory().OpenFromFile(p.Folder & "\shp", 0), IFeatureWorkspace).OpenFeatureClass("landuse")
            shp.Name = "landuse"
            CType(p.Host.Application, ESRI.ArcGIS.Framework.IApplication).Document.AddLayer(shp)
            Dim rows As New List(Of String)
            Dim msgs As List(Of String) = p.LandUseFromDisk(Sub(f)
                                                                ' table() selects VALUE, fills FlexGridLU, and
                                                                ' records the grid label and then each row's value
                                                                ' and share. It runs once after each load.
                                                                Dim table As Action = Sub()
                                                                                          OverlayProject.Ctl(Of ComboBox)(f, "cmbGFields").SelectedItem = "VALUE"
                                                                                          OverlayProject.Ctl(Of Button)(f, "cmdOK5").PerformClick()
                                                                                          Dim grid As Object = OverlayProject.Ctl(Of Control)(f, "FlexGridLU")
                                                                                          rows.Add(OverlayProject.Ctl(Of Label)(f, "lblLUGrid").Text)
                                                                                          For r As Integer = 1 To CInt(grid.Rows) - 1
                                                                                              rows.Add(CStr(grid.get_TextMatrix(r, 0)) & " " & CStr(grid.get_TextMatrix(r, 1)))
                                                                                          Next
                                                                                      End Sub
                                                                table()
                                                                ' Then the shapefile from the map, made a grid by its field LU_CODE (frmChoose0_a, frmChoose0_a_1).
                                                                p.Picks.Enqueue("landuse")
                                                                p.Picks.Enqueue("LU_CODE")
                                                                OverlayProject.Ctl(Of Button)(f, "cmdOpen1").PerformClick()
                                                                Dim choose As Form = Application.OpenForms.Cast(Of Form)().First(Function(x) x.Name = "frmChoose0")
                                                                ' optView takes the source from a layer on the map
                                                                ' instead of from disk.
                                                                OverlayProject.Ctl(Of RadioButton)(choose, "optView").Checked = True
                                                                OverlayProject.Ctl(Of Button)(choose, "cmdOpen2").PerformClick()
                                                                table()
                                                            End Sub)
            ' One loaded-and-clipped message for each of the two loads.
            Assert.Equal(2, msgs.Where(Function(m) m.StartsWith("The landuse data have been succesfully loaded and clipped to")).Count())
            ' The land use grids of the project (LandUse1 is the fixture's), their values with their share of the watershed (%).
            Assert.Equal(New String() {p.GridFolder & "\LandUse", "21 75.00", "22 25.00", p.GridFolder & "\LandUse2", "21 75.00", "22 25.00"}, rows.ToArray())
            ' The land use grid loaded first is taken off the map when the next one is loaded.
            Dim map As ESRI.ArcGIS.Carto.IMap = p.Host.Application.MxDocument.FocusMap
            ' Only LandUse2 remains of the layers named LandUse. The fixture's LandUse1 was never
            ' put on the map in this test.
            Assert.Equal(New String() {"LandUse2"}, Enumerable.Range(0, map.LayerCount).Select(Function(i) map.Layer(i).Name).Where(Function(n) n.StartsWith("LandUse")).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub LandUseShapefileFromDiskIsOverlaidWithSoilsAndSlope()
        Using p As New OverlayProject()
            p.AddWatershedPolygons()
            ' A land use shapefile on disk: LU_CODE 22 (PAST) in column 0 (x 0-100), 21 (CORN) east of it.
            Directory.CreateDirectory(p.Folder.Replace("\", "/") & "/shp")
            ' LU_CODE 22 covers column 0 (x 0-100) and 21 covers x 100-400, both across the full
            ' height.
            File.WriteAllText(p.Folder.Replace("\", "/") & "/shp/landuse.shp", String.Join(vbLf, "#STANDIN-TABLE", "#SHAPE 4", "#SR ", "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "LU_CODE:1:0",
                                                                                "0" & vbTab & "POLYGON ((100 0, 100 400, 400 400, 400 0, 100 0))" & vbTab & "21", "1" & vbTab & "POLYGON ((0 0, 0 400, 100 400, 100 0, 0 0))" & vbTab & "22") & vbLf)
            Dim msgs As List(Of String) = p.LandUseFromDisk(Sub(f)
                                                                OverlayProject.Ctl(Of ComboBox)(f, "cmbGFields").SelectedItem = "VALUE"
                                                                OverlayProject.Ctl(Of Button)(f, "cmdOK5").PerformClick()
                                                                ' The same picks as LandUse, on the grid made from
                                                                ' the shapefile: row 1 (21) gets CORN and row 2 (22)
                                                                ' gets PAST.
                                                                p.Picks.Enqueue("CORN")
                                                                OverlayProject.DoubleClickCell(OverlayProject.Ctl(Of Control)(f, "FlexGridLU"), 1, 2)
                                                                p.Picks.Enqueue("PAST")
                                                                OverlayProject.DoubleClickCell(OverlayProject.Ctl(Of Control)(f, "FlexGridLU"), 2, 2)
                                                                OverlayProject.Ctl(Of Button)(f, "cmdReclassify").PerformClick()
                                                                ' The soil grid of the fixture, as the soil step leaves it.
                                                                p.AddJoinedLayer("LandSoils1", "SoilsArea1.dbf")
                                                                OverlayProject.SetGlobal("sTableLSJoinName", "SoilsArea1.dbf")
                                                                OverlayProject.SetGlobal("sLandSoilLyrName", "ApexSoilClass(LandSoils1)")
                                                                OverlayProject.Ctl(Of Label)(f, "lblSoilsGrid").Text = p.GridFolder & "\LandSoils1"
                                                                p.Soils(f)
                                                                p.Slope(f)
                                                                OverlayProject.Ctl(Of Button)(f, "cmdOverlay").PerformClick()
                                                            End Sub, p.Folder & "\shp\landuse.shp")
            Assert.Contains("Land use reclassify completed!", msgs)
            Assert.Contains("Overlay completed!", msgs)
            ' Subarea 1: PAST column 0 gives loam 0-5 in rows 0-2 (3) and loam 5-9999 in row 3
            ' (1). CORN column 1 gives clay in rows 0-1 (2), loam in row 2 (1) and loam at 8 % in
            ' row 3 (1). Subarea 2 is all CORN: clay 0-5 4, clay 5-9999 1 (row 3, column 3), loam
            ' 0-5 2, and loam 5-9999 1.
            Assert.Equal(New String() {"1 CORN_USERCLAY_0-5 2", "1 CORN_USERLOAM_0-5 1", "1 CORN_USERLOAM_5-9999 1", "1 PAST_USERLOAM_0-5 3", "1 PAST_USERLOAM_5-9999 1",
                                       "2 CORN_USERCLAY_0-5 4", "2 CORN_USERCLAY_5-9999 1", "2 CORN_USERLOAM_0-5 2", "2 CORN_USERLOAM_5-9999 1"},
                         p.Lines("SELECT SUBBASIN, uncomb, AREA FROM uncomb ORDER BY SUBBASIN, uncomb"))
        End Using
    End Sub

    ''' <summary>
    ''' With the US soils source on frmChoose0, the clipped grid's table shows value, share and map
    ''' unit, and Reclassify writes the map unit into the join table.
    ''' </summary>
    <Fact>
    Public Sub UsSoilsGridIsClippedToTheWatershedAndTakesTheStmuids()
        Using p As New OverlayProject()
            p.AddWatershedPolygons()
            Dim rows As New List(Of String)
            Dim msgs As List(Of String) = p.Click("APEX.comApexLuSoils",
                                                  Sub(f)
                                                      OverlayProject.Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = OverlayProject.Ctl(Of TabPage)(f, "TabSoilData")
                                                      OverlayProject.Ctl(Of Button)(f, "cmdOpen4").PerformClick()
                                                      Dim choose As Form = Application.OpenForms.Cast(Of Form)().First(Function(x) x.Name = "frmChoose0")
                                                      Assert.True(OverlayProject.Ctl(Of RadioButton)(choose, "optStatsgo").Visible)
                                                      OverlayProject.Ctl(Of RadioButton)(choose, "optStatsgo").Checked = True
                                                      OverlayProject.Ctl(Of Button)(choose, "cmdOpen2").PerformClick()
                                                      Dim grid As Object = OverlayProject.Ctl(Of Control)(f, "FlexGridSoils")
                                                      For r As Integer = 1 To CInt(grid.Rows) - 1
                                                          rows.Add(CStr(grid.get_TextMatrix(r, 0)) & " " & CStr(grid.get_TextMatrix(r, 1)) & " " & CStr(grid.get_TextMatrix(r, 2)))
                                                      Next
                                                      OverlayProject.Ctl(Of Button)(f, "cmdReclassify2").PerformClick()
                                                  End Sub)
            Assert.Contains(msgs, Function(m) m.StartsWith("The soils data have been succesfully loaded and clipped to"))
            ' The watershed lies in the grid cell of value 2, the map unit IA002 of the US soils database.
            Assert.Equal(New String() {"2 100.00 IA002"}, rows.ToArray())
            Assert.Contains("Soils reclassify completed!", msgs)
            ' The soil class of the grid value in its join table: Stmuid, Muid and Soil.
            Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
            ' The join table name is read back from mGlobals, whatever name the load gave it. Only
            ' its first row is read, since the clipped grid has the one value.
            Dim t As ITable = CType(New ShapefileWorkspaceFactory().OpenFromFile(p.GridFolder, 0), IFeatureWorkspace).OpenTable(CStr(apex.GetType("APEX.mGlobals").GetField("sTableLSJoinName").GetValue(Nothing)))
            Dim row As IRow = t.Search(Nothing, False).NextRow()
            Assert.Equal("IA002 IA002 IA002", row.Value(t.FindField("Stmuid")) & " " & row.Value(t.FindField("Muid")) & " " & row.Value(t.FindField("Soil")))
        End Using
    End Sub

    <Fact>
    Public Sub SoilGridFromDiskWithStmuidAndMuidTakesTheMuidsName()
        Using p As New OverlayProject()
            p.AddWatershedPolygons()
            ' A soil grid on disk whose attribute table holds both an Stmuid and a Muid per value.
            Dim src As String = p.Folder.Replace("\", "/") & "/src/soilgrid"
            Directory.CreateDirectory(src)
            File.WriteAllText(src & "/grid.asc", OverlayProject.Grid("1 1 2 2", "1 1 2 2", "1 1 2 2", "1 1 2 2") &
                              String.Join(vbLf, "#STANDIN-TABLE", "#SHAPE 0", "#SR ", "#FIELDS Rowid:6:0" & vbTab & "VALUE:1:0" & vbTab & "COUNT:1:0" & vbTab & "STMUID:4:0" & vbTab & "MUID:4:0",
                                          "1" & vbTab & "1" & vbTab & "8" & vbTab & "IA001" & vbTab & "IA001", "2" & vbTab & "2" & vbTab & "8" & vbTab & "IA001" & vbTab & "IA002") & vbLf)
            ' As in LandUseFromDisk, the catalog dialog opens on src, its type is picked, and OK
            ' is clicked on the grid.
            GetType(ESRI.ArcGIS.CatalogUI.GxDialog).GetField("s_lastFolder", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, src)
            Dim msgs As List(Of String) = p.Click("APEX.comApexLuSoils",
                                                  Sub(f)
                                                      If f.Name <> "frmLULS" Then
                                                          If ProjectSession.PickType(f, "Raster Datasets") Then Return
                                                          f.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is Button, New Control() {c}, c.Controls.Cast(Of Control)())).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                                          Return
                                                      End If
                                                      OverlayProject.Ctl(Of TabControl)(f, "SSTabl1").SelectedTab = OverlayProject.Ctl(Of TabPage)(f, "TabSoilData")
                                                      OverlayProject.Ctl(Of Button)(f, "cmdOpen4").PerformClick()
                                                      Dim choose As Form = Application.OpenForms.Cast(Of Form)().First(Function(x) x.Name = "frmChoose0")
                                                      ' optDisk loads from disk, and frmChoose0 is closed
                                                      ' only if it is not already disposed.
                                                      OverlayProject.Ctl(Of RadioButton)(choose, "optDisk").Checked = True
                                                      OverlayProject.Ctl(Of Button)(choose, "cmdOpen2").PerformClick()
                                                      If Not choose.IsDisposed Then choose.Close()
                                                  End Sub,
                                                  Function(m) If(m.StartsWith("Is the grid or the shapefile projected?"), DialogResult.Yes, DialogResult.OK))
            Assert.Contains(msgs, Function(m) m.StartsWith("The soils data have been succesfully loaded and clipped to"))
            ' The Muid's state code and map unit (IA = 19) make the name of each value.
            Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
            Dim t As ITable = CType(New ShapefileWorkspaceFactory().OpenFromFile(p.GridFolder, 0), IFeatureWorkspace).OpenTable(CStr(apex.GetType("APEX.mGlobals").GetField("sTableLSJoinName").GetValue(Nothing)))
            Dim rows As New List(Of String)
            Dim cur As ICursor = t.Search(Nothing, False)
            Dim row As IRow = cur.NextRow()
            Do Until row Is Nothing
                rows.Add(row.Value(t.FindField("Stmuid")) & " " & row.Value(t.FindField("Muid")))
                row = cur.NextRow()
            Loop
            ' In table order, value 1 gets 19001 and value 2 gets 19002, following the MUIDs
            ' although both STMUIDs are equal.
            Assert.Equal(New String() {"19001 IA001", "19002 IA002"}, rows.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub LandUseGridOutsideTheWatershedIsNotLoaded()
        Using p As New OverlayProject()
            ' The polygons are moved to x 100000-100400, so the land use grid at 0-400 cannot
            ' overlap them; no after callback is passed.
            p.AddWatershedPolygons(100000)
            Dim msgs As List(Of String) = p.LandUseFromDisk(Nothing)
            Assert.Contains("There is no overlap with the watershed grid", msgs)
            ' The refused load creates no LandUse grid folder in Watershed\Grid.
            Assert.False(Directory.Exists(p.GridFolder.Replace("\", "/") & "/LandUse"))
        End Using
    End Sub
End Class
