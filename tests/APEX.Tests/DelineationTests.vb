Imports System.Reflection
Imports ArcMap
Imports Mono.Data.Sqlite

''' <summary>
''' Watershed delineation from a DEM (APEX.comAutoDelin -> frmMain) on a project made by the new-project job.
''' The DEM is a 7 x 7 grid of 30 m cells (UTM) with a valley along its middle column draining south.
''' </summary>
Public Class DelineationTests

    Private Const Utm As String = "PROJCS[""NAD_1983_UTM_Zone_15N"",GEOGCS[""GCS_North_American_1983"",DATUM[""D_North_American_1983"",SPHEROID[""GRS_1980"",6378137.0,298.257222101]],PRIMEM[""Greenwich"",0.0],UNIT[""Degree"",0.0174532925199433]],PROJECTION[""Transverse_Mercator""],PARAMETER[""False_Easting"",500000.0],PARAMETER[""False_Northing"",0.0],PARAMETER[""Central_Meridian"",-93.0],PARAMETER[""Scale_Factor"",0.9996],PARAMETER[""Latitude_Of_Origin"",0.0],UNIT[""Meter"",1.0]]"

    ''' <summary>The host started, a new project made through comProjectNew, and the delineation form opened.</summary>
    Private NotInheritable Class Session
        Implements IDisposable
        Public ReadOnly Host As Host
        Public ReadOnly Folder As String
        Public Db As String
        Public Main As Form

        Public Sub New(Optional ByVal openForm As Boolean = True)
            Host = New Host(AppDomain.CurrentDomain.BaseDirectory)
            Host.Start()
            Folder = Path.Combine(Path.GetTempPath(), "apexdelin" & Guid.NewGuid().ToString("N").Substring(0, 8))
            Directory.CreateDirectory(Folder)
            NewProject("prj")
            If Not openForm Then Return
            Main = Open("APEX.comAutoDelin", "frmMainForm")
        End Sub

        ''' <summary>A new project in Folder\name through comProjectNew (project database name.mdb, raster database nameRaster).</summary>
        Public Sub NewProject(ByVal name As String)
            Dim appDir As String = AppDomain.CurrentDomain.BaseDirectory
            Using a As New ModalAnswerer(Sub(f) f.BeginInvoke(New MethodInvoker(Sub()
                                                                                    Ctl(Of TextBox)(f, "txtOpenPath").Text = Folder & "\" & name
                                                                                    Ctl(Of TextBox)(f, "txtRasterGDB").Text = name & "Raster"
                                                                                    Ctl(Of TextBox)(f, "txtAPEXGDB").Text = Path.Combine(appDir, "Databases", "APEX.mdb")
                                                                                    Ctl(Of Button)(f, "cmdOk").PerformClick()
                                                                                End Sub)))
                a.MessageAnswer = DialogResult.No
                CType(Host.FindCommand("APEX.comProjectNew"), ESRI.ArcGIS.SystemUI.ICommand).OnClick()
            End Using
            Db = Folder & "\" & name & "\" & name & ".mdb"
            Assert.True(File.Exists(Db), "no project database")
        End Sub

        ''' <summary>Clicks a delineation command and returns the form it opens (the global that holds it).</summary>
        Public Function Open(ByVal progId As String, ByVal formGlobal As String) As Form
            CType(Host.FindCommand(progId), ESRI.ArcGIS.SystemUI.ICommand).OnClick()
            Main = CType(Part1Global(formGlobal), Form)
            Assert.True(Main.Visible)
            Return Main
        End Function

        Public Shared Function Part1Global(ByVal name As String) As Object
            Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
            Return apex.GetType("APEX.mGlobals").GetField(name).GetValue(Nothing)
        End Function

        Public Function Ctl(Of T As Control)(ByVal name As String) As T
            Return Ctl(Of T)(Main, name)
        End Function

        Public Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
            Return CType(f.Controls.Find(name, True)(0), T)
        End Function

        ''' <summary>Presses an enabled button of the form; modal forms go to <paramref name="dialog"/>. Returns the message box texts.</summary>
        Public Function Press(ByVal button As String, Optional ByVal dialog As Action(Of Form) = Nothing, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
            Dim b As Button = Ctl(Of Button)(button)
            Assert.True(b.Enabled, button & " is not enabled")
            Using a As New ModalAnswerer(dialog)
                a.MessageAnswer = answer
                b.PerformClick()
                Return a.Messages
            End Using
        End Function

        ''' <summary>Answers the host's folder picker (a raster dataset is a folder) with a path, or cancels it.</summary>
        Public Shared Sub PickFolder(ByVal f As Form, ByVal folderPath As String)
            Dim owner As Object = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
            If folderPath Is Nothing Then
                f.DialogResult = DialogResult.Cancel
                Return
            End If
            owner.GetType().GetField("selectedPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(owner, folderPath)
            f.DialogResult = DialogResult.OK
        End Sub

        ''' <summary>A DEM grid (folder with grid.asc): a valley along column 3 falling 5 m a row to the south.</summary>
        Public Function MakeDem(ByVal name As String, ByVal projection As String, Optional ByVal yll As Integer = 4000000) As String
            Dim lines As New List(Of String) From {"ncols 7", "nrows 7", "xllcorner 500000", "yllcorner " & yll, "cellsize 30", "NODATA_value -9999"}
            If projection <> "" Then lines.Add("projection " & projection)
            For r As Integer = 0 To 6
                Dim row As New List(Of String)
                For c As Integer = 0 To 6
                    row.Add(CStr(100 + 10 * Math.Abs(c - 3) + 5 * (6 - r)))
                Next
                lines.Add(String.Join(" ", row))
            Next
            Directory.CreateDirectory(Path.Combine(Folder, name))
            File.WriteAllLines(Path.Combine(Folder, name, "grid.asc"), lines)
            Return Folder & "\" & name
        End Function

        ''' <summary>Types a file path into a file window and presses its Open/Save button.</summary>
        Public Shared Sub PickFile(ByVal f As Form, ByVal filePath As String)
            f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = filePath
            f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
        End Sub

        Public Function OpenDem(ByVal demPath As String) As List(Of String)
            Return Press("cmdOpenDem", Sub(f) PickFolder(f, demPath))
        End Function

        ''' <summary>
        ''' Clicks the current map tool at a map point (pixels of the host's map panel); given a second point, drags there
        ''' (the host passes the move between press and release).
        ''' </summary>
        Public Sub ClickMap(ByVal x As Double, ByVal y As Double, Optional ByVal shift As Integer = 0, Optional ByVal toX As Double = Double.NaN, Optional ByVal toY As Double = Double.NaN)
            Dim disp As ESRI.ArcGIS.Display.ScreenDisplay = Host.Application.MxDocument.Map.HostDisplay
            Dim a() As Double = disp.ToMapXY(0, 0), b() As Double = disp.ToMapXY(100, 100)
            Dim px As Integer = CInt((x - a(0)) / ((b(0) - a(0)) / 100)), py As Integer = CInt((y - a(1)) / ((b(1) - a(1)) / 100))
            Dim tool As ESRI.ArcGIS.SystemUI.ITool = CType(Host.Application.CurrentTool.Command, ESRI.ArcGIS.SystemUI.ITool)
            tool.OnMouseDown(1, shift, px, py)
            If Not Double.IsNaN(toX) Then
                px = CInt((toX - a(0)) / ((b(0) - a(0)) / 100))
                py = CInt((toY - a(1)) / ((b(1) - a(1)) / 100))
                tool.OnMouseMove(1, shift, px, py)
            End If
            tool.OnMouseUp(1, shift, px, py)
        End Sub

        ''' <summary>Clicks the host's Editor > Stop Editing and saves the edits (SWEditor acts on it); message boxes are answered Yes.</summary>
        Public Sub StopEditing()
            Dim item As HostMenuItem = Host.EditorMenu.Items.First(Function(i) i.Caption = "Stop Editing")
            Assert.True(item.IsEnabled(), "Stop Editing is not enabled")
            Using a As New ModalAnswerer()
                a.MessageAnswer = DialogResult.Yes
                item.Item.Execute()
            End Using
        End Sub

        Public Function Rows(ByVal sql As String, Optional ByVal dbPath As String = Nothing) As DataRow()
            Dim tb As New DataTable
            Using cn As New SqliteConnection("Data Source=" & If(dbPath, Db).Replace("\", "/"))
                cn.Open()
                Using da As New SqliteDataAdapter(sql, cn)
                    da.Fill(tb)
                End Using
            End Using
            Return tb.Select()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            If Main IsNot Nothing Then
                Main.Close()
                Main.Dispose()
            End If
            Host.Shutdown()
            Try
                Directory.Delete(Folder, True)
            Catch
            End Try
        End Sub
    End Class

    ''' <summary>Flow direction and accumulation, streams, the outlet selected (after an undo), delineation, subbasin parameters.</summary>
    Private Shared Sub Delineate(ByVal s As Session, Optional ByVal flowDirAndAcc As Boolean = True, Optional ByVal yll As Integer = 4000000)
        If flowDirAndAcc Then s.Press("cmdFlowDirAndAcc")
        s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
        s.Press("cmdStream")
        Assert.Equal("Number of Outlets: 1", s.Ctl(Of Label)("lblOutlets").Text)
        Assert.False(s.Ctl(Of Button)("cmdDelineateWatershed").Enabled)
        ' the outlet at the lowest cell of the valley (the select tool takes the point nearest to the click)
        s.Press("cmdSelect")
        Using a As New ModalAnswerer()
            s.ClickMap(500095, yll + 25)
            Assert.Contains("1 outlets selected.", a.Messages)
        End Using
        Assert.True(s.Ctl(Of Button)("cmdDelineateWatershed").Enabled)
        ' undo: no outlet selected, no delineation
        s.Press("cmdUndo")
        Assert.False(s.Ctl(Of Button)("cmdDelineateWatershed").Enabled)
        s.Press("cmdSelect")
        Using a As New ModalAnswerer()
            s.ClickMap(500105, yll + 15)
            Assert.Contains("1 outlets selected.", a.Messages)
        End Using
        s.Press("cmdDelineateWatershed")
        Assert.Equal("Number of Sub-areas: 1", s.Ctl(Of Label)("lblSubs").Text)
        Assert.Contains("Subbasin parameters calculated.", s.Press("cmdCalSubbainParam"))
    End Sub

    ''' <summary>
    ''' The DEM lies in central Iowa; Weather Inputs (job 17) then gives the subarea the nearest monthly weather and wind
    ''' station of the shipped database.
    ''' </summary>
    <Fact>
    Public Sub DelineateFromDemWritesSubbasinsReachesAndOutlets()
        Using s As New Session()
            Dim msgs As List(Of String) = s.OpenDem(s.MakeDem("dem", Utm, 4650000))
            Assert.Empty(msgs)
            Delineate(s, True, 4650000)

            Dim w() As DataRow = s.Rows("SELECT Subbasin, Area, Slo1, Len1, Dep1, Elev, Lat, Long_ FROM Watershed")
            Assert.Single(w)
            Assert.Equal(1L, CLng(w(0)("Subbasin")))
            Assert.True(CDbl(w(0)("Area")) > 0.09 AndAlso CDbl(w(0)("Area")) <= 49 * 0.09)
            Assert.True(CDbl(w(0)("Slo1")) > 0 AndAlso CDbl(w(0)("Dep1")) > 0)
            ' the longest flow path: two cells down the side diagonally, then three down the valley
            Assert.Equal(60 * Math.Sqrt(2) + 90, CDbl(w(0)("Len1")), 3)
            ' the label point (500105, 4650106.25) of the subarea in degrees (inverse Transverse Mercator, GRS 1980, by hand)
            Assert.Equal(42.00297, CDbl(w(0)("Lat")), 4)
            Assert.Equal(-92.99873, CDbl(w(0)("Long_")), 4)
            Dim r() As DataRow = s.Rows("SELECT Subbasin, SubbasinR, Len2, Dep2, MinEl, MaxEl FROM Reach")
            Assert.Single(r)
            Assert.Equal(1L, CLng(r(0)("Subbasin")))
            Assert.Equal(0L, CLng(r(0)("SubbasinR")))
            Assert.True(CDbl(r(0)("Len2")) >= 30 AndAlso CDbl(r(0)("MaxEl")) > CDbl(r(0)("MinEl")))
            Dim p() As DataRow = s.Rows("SELECT Type, Subbasin FROM MonitoringPoint")
            Assert.Single(p)
            Assert.Equal("L", CStr(p(0)("Type")))
            Assert.Equal(1L, CLng(p(0)("Subbasin")))
            Assert.Equal(1L, CLng(s.Rows("SELECT DoneWSDDel FROM MasterProgress")(0)("DoneWSDDel")))
            Assert.True(File.Exists(s.Folder & "/prj/Watershed/text/TopoRep.txt"))
            Assert.NotEmpty(s.Rows("SELECT * FROM GDB_Raster WHERE Name = 'Slope'", s.Folder & "/prj/prjRaster.mdb"))

            ' station 1 (42.0, -93.6): 0.6013 degrees away, the others (41.2, -96.0) and (31.1, -97.3) 3.1 and 11.7
            Assert.Contains("Weather stations successfully imported.", ModalAnswerer.Click(CType(s.Host.FindCommand("APEX_Inputs.cmdWeatherInputs"), ESRI.ArcGIS.SystemUI.ICommand), Sub(f) Session.Ctl(Of Button)(f, "cmdOK").PerformClick()))
            Dim sw As DataRow = s.Rows("SELECT * FROM SubWeather")(0)
            Assert.Equal(1L, CLng(sw("WpmID")))
            Assert.Equal(1L, CLng(sw("WindID")))
            Assert.Equal(0.6013, CDbl(sw("WpmDist")), 4)
        End Using
    End Sub

    ''' <summary>
    ''' An outlet added with the editor in the middle of the valley: two subbasins, the upper one draining into the lower; a
    ''' reservoir added after it in the upper one is kept (the outlet's SWEditor no longer handles the later edits).
    ''' </summary>
    <Fact>
    Public Sub AddedOutletSplitsTheWatershed()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Press("cmdFlowDirAndAcc")
            s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
            s.Press("cmdStream")
            Assert.True(s.Ctl(Of RadioButton)("optOutlet").Checked)
            s.Press("cmdAdd")
            Assert.False(s.Main.Visible)
            s.ClickMap(500105, 4000075)
            s.StopEditing()
            Assert.True(s.Main.Visible)
            Assert.Equal("Number of Outlets: 2", s.Ctl(Of Label)("lblOutlets").Text)
            s.Press("cmdSelect")
            Using a As New ModalAnswerer()
                s.ClickMap(500105, 4000015)
                s.Press("cmdSelect")
                s.ClickMap(500105, 4000075, 1)
                Assert.Contains("2 outlets selected.", a.Messages)
            End Using
            s.Press("cmdDelineateWatershed")
            Assert.Equal("Number of Sub-areas: 2", s.Ctl(Of Label)("lblSubs").Text)
            s.Press("cmdResvAdd")
            Using a As New ModalAnswerer()
                s.ClickMap(500105, 4000105)
                Assert.Empty(a.Messages)
            End Using
            s.StopEditing()
            Assert.True(s.Main.Visible)
            Assert.Contains("Subbasin parameters calculated.", s.Press("cmdCalSubbainParam"))
            Dim r() As DataRow = s.Rows("SELECT Subbasin, SubbasinR FROM Reach ORDER BY SubbasinR")
            Assert.Equal(2, r.Length)
            Assert.Equal(0L, CLng(r(0)("SubbasinR")))
            Assert.Equal(CLng(r(0)("Subbasin")), CLng(r(1)("SubbasinR")))
            Assert.Equal(2, s.Rows("SELECT * FROM Watershed").Length)
            Assert.Equal(New String() {"L", "R", "T"}, s.Rows("SELECT Type FROM MonitoringPoint ORDER BY Type").Select(Function(x) CStr(x("Type"))).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' An outlet from a table (Type O) in the middle of the valley, snapped to the stream: two subbasins. The table places it
    ''' projected (Xpr/Ypr) or by Lat/Long alone: 36.14535 N 92.99878 W is (500109.75, 4000070.09) in the zone (Transverse
    ''' Mercator on GRS 1980, by hand); the snap keeps the northing. A table of Xpr/Ypr alone stores that point's Lat/Long.
    ''' </summary>
    <Theory>
    <InlineData("Xpr:3:0" & vbTab & "Ypr:3:0" & vbTab & "Lat:3:0" & vbTab & "Long:3:0", "500110" & vbTab & "4000070" & vbTab & "36.14535" & vbTab & "-92.99878", "POINT (500105 4000070)")>
    <InlineData("Lat:3:0" & vbTab & "Long:3:0", "36.14535" & vbTab & "-92.99878", "POINT (500105 4000070.089")>
    <InlineData("Xpr:3:0" & vbTab & "Ypr:3:0", "500110" & vbTab & "4000070", "POINT (500105 4000070)")>
    Public Sub OutletFromTableSplitsTheWatershed(ByVal xyFields As String, ByVal xy As String, ByVal shape As String)
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Press("cmdFlowDirAndAcc")
            s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
            s.Press("cmdStream")
            Dim table As String = Path.Combine(s.Folder, "outlets.dbf")
            ' a valid row, then a row of a type outlet mode refuses: none of the table's points stays in the layer
            File.WriteAllLines(table, New String() {"#STANDIN-TABLE", "#SHAPE 0", "#FIELDS OID:6:0" & vbTab & "Type:4:1" & vbTab & xyFields,
                                                    "0" & vbTab & "O" & vbTab & xy, "1" & vbTab & "D" & vbTab & xy})
            Assert.Contains(s.Press("cmdOpenTable", Sub(f) Session.PickFile(f, table)), Function(m) m.EndsWith("None of the imported points will be added."))
            Assert.Single(s.Rows("SELECT * FROM MonitoringPoint"))
            File.WriteAllLines(table, New String() {"#STANDIN-TABLE", "#SHAPE 0", "#FIELDS OID:6:0" & vbTab & "Type:4:1" & vbTab & xyFields,
                                                    "0" & vbTab & "O" & vbTab & xy})
            Dim msgs As List(Of String) = s.Press("cmdOpenTable", Sub(f) Session.PickFile(f, table))
            Assert.Contains("Outlets added to current set.", msgs)
            Assert.Equal("Number of Outlets: 2", s.Ctl(Of Label)("lblOutlets").Text)
            ' snapped to the stream; XPR/YPR the point as the table placed it, LAT/LONG_ the table's geographic values
            Dim p As DataRow = s.Rows("SELECT XPR, YPR, LAT, LONG_, Shape FROM MonitoringPoint WHERE Type = 'O'")(0)
            Assert.StartsWith(shape, CStr(p("Shape")))
            ' REAL columns come back as Single (Mono.Data.Sqlite): XPR/YPR to the metre
            Assert.Equal(500110, CDbl(p("XPR")), 0)
            Assert.Equal(4000070, CDbl(p("YPR")), 0)
            ' LAT/LONG_ to the five decimals of the table (a Single's seven digits)
            Assert.Equal("36.14535 -92.99878", String.Join(" ", p.ItemArray.Skip(2).Take(2).Select(Function(v) Convert.ToString(Math.Round(CDbl(v), 5), Globalization.CultureInfo.InvariantCulture))))
            s.Press("cmdSelect")
            Using a As New ModalAnswerer()
                s.ClickMap(500105, 4000015)
                s.Press("cmdSelect")
                s.ClickMap(500105, 4000070, 1)
                Assert.Contains("2 outlets selected.", a.Messages)
            End Using
            s.Press("cmdDelineateWatershed")
            Assert.Equal("Number of Sub-areas: 2", s.Ctl(Of Label)("lblSubs").Text)
        End Using
    End Sub

    ''' <summary>Remove: the outlet picked with the editor is deleted after the question is answered.</summary>
    <Fact>
    Public Sub RemovedOutletIsDeleted()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Press("cmdFlowDirAndAcc")
            s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
            s.Press("cmdStream")
            s.Press("cmdRemove")
            Using a As New ModalAnswerer()
                s.ClickMap(500105, 4000015)
                Assert.Contains("Delete (1) outlet(s)/inlet(s)?", a.Messages)
            End Using
            Assert.True(s.Main.Visible)
            Assert.Equal("Number of Outlets: 0", s.Ctl(Of Label)("lblOutlets").Text)
            Assert.Empty(s.Rows("SELECT * FROM MonitoringPoint"))
        End Using
    End Sub

    ''' <summary>Redefine: the outlet picked becomes the inlet of a draining watershed (Type W).</summary>
    <Fact>
    Public Sub RedefinedOutletBecomesAnInlet()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Press("cmdFlowDirAndAcc")
            s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
            s.Press("cmdStream")
            s.Press("cmdRedefine")
            Using a As New ModalAnswerer()
                ' A drag over no outlet first: nothing to redefine, and the tool stays on.
                s.ClickMap(500010, 4000150, 0, 500050, 4000190)
                Assert.Equal({"None is selected"}, a.Messages)
                s.ClickMap(500105, 4000015)
                Assert.Contains("Switch to Inlet of discharging Watershed", a.Messages)
            End Using
            Assert.Equal("W", CStr(s.Rows("SELECT Type FROM MonitoringPoint")(0)("Type")))
        End Using
    End Sub

    ''' <summary>
    ''' A point source added with the editor and an added outlet redefined as an inlet (W), up the valley above the selected
    ''' outlet: after the subbasin parameters, their subbasin and HydroID (the key of the loadings), their rows in pp (SUBAREA) and
    ''' ppi and the inlet's default point-source file.
    ''' </summary>
    <Fact>
    Public Sub PointSourceAndInletGoIntoThePpTables()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Press("cmdFlowDirAndAcc")
            s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
            s.Press("cmdStream")
            For Each opt As String In New String() {"optPntSource", "optOutlet"}
                s.Ctl(Of RadioButton)(opt).Checked = True
                s.Press("cmdAdd")
                s.ClickMap(500105, If(opt = "optOutlet", 4000105, 4000075))
                s.StopEditing()
            Next
            s.Press("cmdRedefine")
            Using a As New ModalAnswerer()
                s.ClickMap(500105, 4000105)
                s.Press("cmdSelect")
                s.ClickMap(500105, 4000015)
                Assert.Contains("1 outlets selected.", a.Messages)
            End Using
            s.Press("cmdDelineateWatershed")
            Assert.Equal(New String() {"Subbasin parameters calculated."}, s.Press("cmdCalSubbainParam"))
            Assert.Equal(New String() {"L:1:400001", "P:1:400002", "W:1:400003"}, s.Rows("SELECT Type, SUBBASIN, HydroID FROM MonitoringPoint ORDER BY Type").Select(Function(x) x("Type") & ":" & x("SUBBASIN") & ":" & x("HydroID")).ToArray())
            Assert.Equal(New Double() {1}, s.Rows("SELECT SUBAREA FROM pp").Select(Function(x) CDbl(x(0))).ToArray())
            Assert.Equal(New Double() {1}, s.Rows("SELECT SUBBASIN FROM ppi").Select(Function(x) CDbl(x(0))).ToArray())
            Dim dat() As String = File.ReadAllLines(s.Folder & "/prj/Scenarios/Default/TxtInOut/00001p.dat")
            Assert.Equal("INLET 1", dat(0))
            Assert.Equal(2, dat.Length)
        End Using
    End Sub

    ''' <summary>A reservoir added with the editor after the delineation: a point of Type R and its row in res.</summary>
    <Fact>
    Public Sub ReservoirAddedGoesIntoTheResTable()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Press("cmdFlowDirAndAcc")
            s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
            s.Press("cmdStream")
            s.Press("cmdSelect")
            Using a As New ModalAnswerer()
                s.ClickMap(500105, 4000015)
            End Using
            s.Press("cmdDelineateWatershed")
            s.Press("cmdResvAdd")
            s.ClickMap(500105, 4000105)
            s.StopEditing()
            Assert.True(s.Main.Visible)
            Assert.Contains("Subbasin parameters calculated.", s.Press("cmdCalSubbainParam"))
            Assert.Single(s.Rows("SELECT * FROM MonitoringPoint WHERE Type = 'R'"))
            Assert.Equal(1L, CLng(s.Rows("SELECT SUBBASIN FROM res")(0)("SUBBASIN")))
        End Using
    End Sub

    ''' <summary>Map units: elevations in feet (frmMapInfo) give the subbasin elevations in metres.</summary>
    <Fact>
    Public Sub MapUnitsInFeetScaleTheElevations()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Press("cmdMapInfo")
            Assert.False(s.Main.Visible)
            Dim info As Form = Application.OpenForms.Cast(Of Form)().First(Function(f) f.Name = "frmMapInfo" AndAlso f.Visible)
            Session.Ctl(Of ComboBox)(info, "cboZUnit").SelectedIndex = 1
            Session.Ctl(Of Button)(info, "cmdOk").PerformClick()
            Assert.True(s.Main.Visible)
            Delineate(s)
            Dim w As DataRow = s.Rows("SELECT ElevMin, ElevMax FROM Watershed")(0)
            Assert.Equal(100 * 0.3048, CDbl(w("ElevMin")), 3)
            Assert.Equal(145 * 0.3048, CDbl(w("ElevMax")), 3)
        End Using
    End Sub

    ''' <summary>
    ''' A delineated project of this program as the SWAT project of a new project "apx": frmMainSwatApex opened (DEM step off until
    ''' a SWAT project is open), the SWAT project opened, the subbasin mask checked; returns the subbasin selection form.
    ''' </summary>
    Private Shared Function OpenSwatProject(ByVal s As Session) As Form
        s.OpenDem(s.MakeDem("dem", Utm))
        Delineate(s)
        Dim swatDb As String = s.Db
        s.Main.Close()
        s.NewProject("apx")
        s.Open("APEX.comIntSwatAutoDelin", "frmMainSwatApexForm")
        Assert.False(s.Ctl(Of Button)("cmdOpenDem").Enabled)
        Assert.Empty(s.Press("cmdOpenSWAT", Sub(f) Session.PickFile(f, swatDb)))
        Assert.True(s.Ctl(Of CheckBox)("chkSubbasinMask").Enabled)
        s.Ctl(Of CheckBox)("chkSubbasinMask").CheckState = CheckState.Checked
        Return CType(Session.Part1Global("frmSelSubbasinsForm"), Form)
    End Function

    ''' <summary>
    ''' Delineation integrated with a SWAT project (APEX.comIntSwatAutoDelin -> frmMainSwatApex): the SWAT project is
    ''' a delineated project of this program (its project and raster databases), its subbasin 1 the mask of a new DEM.
    ''' </summary>
    <Fact>
    Public Sub IntegrateWithSwatWritesTheSwatSubbasinOfTheOutlet()
        Using s As New Session()
            Dim sel As Form = OpenSwatProject(s)
            ' subbasin 1 picked on the map with the tool APEX.SelectApexSubs
            Session.Ctl(Of Button)(sel, "cmdSelect").PerformClick()
            Using a As New ModalAnswerer()
                s.ClickMap(500105, 4000105)
                Assert.Empty(a.Messages)
            End Using
            Assert.Equal(0, Session.Ctl(Of ListBox)(sel, "lstSubs").SelectedIndex)
            Session.Ctl(Of Button)(sel, "cmdOK").PerformClick()
            Using a As New ModalAnswerer()
                a.MessageAnswer = DialogResult.Yes
                s.Ctl(Of RadioButton)("optNew").Checked = True
                Assert.Contains("Done importing rasters to APEX.", a.Messages)
            End Using
            Assert.Empty(s.OpenDem(s.Folder & "\dem"))
            Delineate(s)
            Dim r() As DataRow = s.Rows("SELECT Subbasin, SubbasinR, SwatOutSub FROM Reach")
            Assert.Single(r)
            Assert.Equal(1L, CLng(r(0)("SwatOutSub")))
            Assert.Equal(1L, CLng(s.Rows("SELECT SwatIntegrate FROM MasterProgress")(0)("SwatIntegrate")))
            Assert.Single(s.Rows("SELECT * FROM Watershed"))
        End Using
    End Sub

    ''' <summary>
    ''' Picking on the map: a click beside the SWAT subbasins selects none and says so; a drag whose ends are both
    ''' beside the DEM selects subbasin 1 by the envelope from press to release.
    ''' </summary>
    <Fact>
    Public Sub SelectApexSubsMissSaysNoneAndDragSelectsByEnvelope()
        Using s As New Session()
            Dim sel As Form = OpenSwatProject(s)
            Session.Ctl(Of Button)(sel, "cmdSelect").PerformClick()
            Using a As New ModalAnswerer()
                s.ClickMap(499900, 4000100)
                Assert.Equal({"None is selected"}, a.Messages)
                Assert.Equal(-1, Session.Ctl(Of ListBox)(sel, "lstSubs").SelectedIndex)
                s.ClickMap(499900, 4000100, 0, 500300, 4000110)
                Assert.Single(a.Messages)
            End Using
            Assert.Equal(0, Session.Ctl(Of ListBox)(sel, "lstSubs").SelectedIndex)
        End Using
    End Sub

    ''' <summary>The SWAT DEM: the DEM, flow direction and accumulation of the SWAT project within its subbasin 1.</summary>
    <Fact>
    Public Sub IntegrateWithSwatDemUsesTheSwatRasters()
        Using s As New Session()
            Dim sel As Form = OpenSwatProject(s)
            Session.Ctl(Of ListBox)(sel, "lstSubs").SelectedIndex = 0
            Session.Ctl(Of Button)(sel, "cmdOK").PerformClick()
            Using a As New ModalAnswerer()
                a.MessageAnswer = DialogResult.Yes
                s.Ctl(Of RadioButton)("optCurr").Checked = True
                Assert.Contains("Done importing rasters to APEX.", a.Messages)
            End Using
            Assert.False(s.Ctl(Of Button)("cmdFlowDirAndAcc").Enabled)
            Delineate(s, False)
            Assert.Equal(1L, CLng(s.Rows("SELECT SwatOutSub FROM Reach")(0)("SwatOutSub")))
            Assert.True(CDbl(s.Rows("SELECT Area FROM Watershed")(0)("Area")) > 0)
        End Using
    End Sub

    ''' <summary>An outlet from a table of Xpr/Ypr alone in the SWAT-integrated delineation: added and snapped, with its Lat/Long.</summary>
    <Fact>
    Public Sub IntegrateWithSwatOutletFromTableStoresItsLatLong()
        Using s As New Session()
            Dim sel As Form = OpenSwatProject(s)
            Session.Ctl(Of ListBox)(sel, "lstSubs").SelectedIndex = 0
            Session.Ctl(Of Button)(sel, "cmdOK").PerformClick()
            Using a As New ModalAnswerer()
                a.MessageAnswer = DialogResult.Yes
                s.Ctl(Of RadioButton)("optCurr").Checked = True
            End Using
            s.Ctl(Of TextBox)("txtThresholdArea").Text = "0.45"
            s.Press("cmdStream")
            Dim table As String = Path.Combine(s.Folder, "outlets.dbf")
            ' a valid row, then a row of a type outlet mode refuses: the layer keeps the points it had
            Dim before As Integer = s.Rows("SELECT * FROM MonitoringPoint").Length
            File.WriteAllLines(table, New String() {"#STANDIN-TABLE", "#SHAPE 0", "#FIELDS OID:6:0" & vbTab & "Type:4:1" & vbTab & "Xpr:3:0" & vbTab & "Ypr:3:0", "0" & vbTab & "O" & vbTab & "500110" & vbTab & "4000070", "1" & vbTab & "D" & vbTab & "500110" & vbTab & "4000070"})
            Assert.Contains(s.Press("cmdOpenTable", Sub(f) Session.PickFile(f, table)), Function(m) m.EndsWith("None of the imported points will be added."))
            Assert.Equal(before, s.Rows("SELECT * FROM MonitoringPoint").Length)
            File.WriteAllLines(table, New String() {"#STANDIN-TABLE", "#SHAPE 0", "#FIELDS OID:6:0" & vbTab & "Type:4:1" & vbTab & "Xpr:3:0" & vbTab & "Ypr:3:0", "0" & vbTab & "O" & vbTab & "500110" & vbTab & "4000070"})
            Assert.Contains("Outlets added to current set.", s.Press("cmdOpenTable", Sub(f) Session.PickFile(f, table)))
            Dim p As DataRow = s.Rows("SELECT LAT, LONG_ FROM MonitoringPoint WHERE Type = 'O' AND YPR > 4000060")(0)
            Assert.Equal(36.14535, CDbl(p("LAT")), 5)
            Assert.Equal(-92.99878, CDbl(p("LONG_")), 5)
        End Using
    End Sub

    ''' <summary>Watershed Reports shows TopoRep.txt of the project in the text viewer (closed again by the test).</summary>
    <Fact>
    Public Sub WatershedReportOpensTopoRepInTheViewer()
        Using s As New Session(False)
            Dim report As String = s.Folder & "/prj/Watershed/text/TopoRep.txt"
            File.WriteAllText(report, "Topographic Report")
            Using a As New ModalAnswerer(Sub(f)
                                             Session.Ctl(Of ListBox)(f, "lstReports").SelectedItem = "Topographic Report"
                                             Session.Ctl(Of Button)(f, "cmdOK").PerformClick()
                                             f.Close()
                                         End Sub)
                CType(s.Host.FindCommand("APEX.comWdReports"), ESRI.ArcGIS.SystemUI.ICommand).OnClick()
            End Using
            ' the viewer got the whole path of the report
            Assert.Equal(report, ProjectSession.ViewerFile(s.Folder)?.Replace("\", "/"))
        End Using
    End Sub

    <Fact>
    Public Sub OpenDemCancelledLeavesTheStepsOff()
        Using s As New Session()
            s.Press("cmdOpenDem", Sub(f) Session.PickFolder(f, Nothing))
            Assert.False(s.Ctl(Of Button)("cmdFlowDirAndAcc").Enabled)
            Assert.False(Directory.Exists(s.Folder & "/prj/Watershed/Grid/SourceDem"))
            ' exit: the form goes and the tools no longer serve it
            s.Press("cmdExit")
            Assert.False(s.Main.Visible)
            Assert.Null(Session.Part1Global("frmMainForm"))
        End Using
    End Sub

    <Fact>
    Public Sub OpenDemWithoutProjectedCoordinateSystemIsRefused()
        Using s As New Session()
            Dim msgs As List(Of String) = s.OpenDem(s.MakeDem("demnosr", ""))
            Assert.Contains(msgs, Function(m) m.Contains("must have a projected coordinate system"))
            Assert.False(s.Ctl(Of Button)("cmdFlowDirAndAcc").Enabled)
        End Using
    End Sub
End Class
