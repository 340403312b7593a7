' The user-data steps of the delineation form (frmMain): a mask grid and burn-in streams picked from disk, user
' watersheds and user streams ("Pre-defined streams and watersheds"), on the session and DEM of DelineationTests (this is
' part of that class, so its session and steps serve here too).
Partial Public Class DelineationTests

    ''' <summary>The cells of a GRID of the project's grid workspace (NaN = NoData), row 0 the top row.</summary>
    Private Shared Function GridCells(ByVal s As Session, ByVal name As String) As Double(,)
        Dim lines() As String = File.ReadAllLines(s.Folder & "/prj/Watershed/Grid/" & name & "/grid.asc")
        Dim head As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim k As Integer = 0
        Do While k < lines.Length AndAlso lines(k) <> "" AndAlso Char.IsLetter(lines(k)(0))
            Dim p As Integer = lines(k).IndexOf(" "c)
            head(lines(k).Substring(0, p)) = lines(k).Substring(p + 1).Trim()
            k += 1
        Loop
        Dim nc As Integer = CInt(head("ncols")), nr As Integer = CInt(head("nrows"))
        Dim nd As Double = Double.Parse(head("NODATA_value"), Globalization.CultureInfo.InvariantCulture)
        Dim v(nr - 1, nc - 1) As Double
        For r As Integer = 0 To nr - 1
            Dim parts() As String = lines(k + r).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            For c As Integer = 0 To nc - 1
                Dim x As Double = Double.Parse(parts(c), Globalization.CultureInfo.InvariantCulture)
                v(r, c) = If(x = nd, Double.NaN, x)
            Next
        Next
        Return v
    End Function

    ''' <summary>The names of the map's layers.</summary>
    Private Shared Function LayerNames(ByVal s As Session) As List(Of String)
        Dim names As New List(Of String)
        Dim e As ESRI.ArcGIS.Carto.IEnumLayer = s.Host.Application.MxDocument.FocusMap.Layers(Nothing, True)
        e.Reset()
        Dim l As ESRI.ArcGIS.Carto.ILayer = e.Next
        Do Until l Is Nothing
            names.Add(l.Name)
            l = e.Next
        Loop
        Return names
    End Function

    ''' <summary>A mask grid from disk (columns 1 to 5 of the DEM): the Mask grid and layer, and a smaller watershed.</summary>
    <Fact>
    Public Sub MaskGridFromDiskLimitsTheWatershed()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            Dim lines As New List(Of String) From {"ncols 7", "nrows 7", "xllcorner 500000", "yllcorner 4000000", "cellsize 30", "NODATA_value -9999", "projection " & Utm}
            For r As Integer = 0 To 6
                lines.Add("-9999 1 1 1 1 1 -9999")
            Next
            Directory.CreateDirectory(Path.Combine(s.Folder, "mask"))
            File.WriteAllLines(Path.Combine(s.Folder, "mask", "grid.asc"), lines)
            s.Press("cmdOpenMask", Sub(f) If Not ProjectSession.PickType(f, "Raster Datasets") Then Session.PickFolder(f, s.Folder & "\mask"), DialogResult.No)
            Assert.EndsWith("mask", s.Ctl(Of TextBox)("txtMask").Text)
            s.Ctl(Of CheckBox)("chkMask").CheckState = CheckState.Checked
            Assert.Empty(s.Press("cmdFlowDirAndAcc"))
            Dim m(,) As Double = GridCells(s, "Mask")
            Assert.True(Double.IsNaN(m(3, 0)) AndAlso m(3, 1) = 1)
            Dim acc(,) As Double = GridCells(s, "FlowAcc")
            Assert.True(Double.IsNaN(acc(3, 0)) AndAlso Double.IsNaN(acc(3, 6)) AndAlso Not Double.IsNaN(acc(3, 3)))
            Assert.Contains(LayerNames(s), Function(n) n = "Mask")
            Delineate(s, False)
            Assert.True(CDbl(s.Rows("SELECT Area FROM Watershed")(0)("Area")) <= 35 * 0.09 + 0.001)
        End Using
    End Sub

    ''' <summary>Raises a mouse event of a control (OnMouseDown, OnMouseDoubleClick) at a pixel, as a left press there does.</summary>
    Friend Shared Sub Mouse(ByVal c As Control, ByVal onEvent As String, ByVal p As Drawing.Point)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)})
    End Sub

    ''' <summary>
    ''' Draws the mask on the host window's map (Yes to cmdOpenMask's question): a rectangle over columns 1 to 5 of the DEM,
    ''' started by a press at its first corner (under the cursor), a click at each other corner, a double click; returns the mask form.
    ''' </summary>
    Private Shared Function DrawMask(ByVal s As Session) As Form
        Assert.Single(s.Press("cmdOpenMask", answer:=DialogResult.Yes))
        Dim disp As ESRI.ArcGIS.Display.ScreenDisplay = s.Host.Application.MxDocument.Map.HostDisplay
        Dim a() As Double = disp.ToMapXY(0, 0), b() As Double = disp.ToMapXY(100, 100)
        Dim px = Function(x As Double, y As Double) New Drawing.Point(CInt((x - a(0)) * 100 / (b(0) - a(0))), CInt((y - a(1)) * 100 / (b(1) - a(1))))
        Dim corners() As Drawing.Point = {px(500032, 4000208), px(500178, 4000208), px(500178, 4000002), px(500032, 4000002)}
        Cursor.Position = disp.Control.PointToScreen(corners(0))
        For Each p As Drawing.Point In corners.Skip(1)
            disp.Control.BeginInvoke(New MethodInvoker(Sub() Mouse(disp.Control, "OnMouseDown", p)))
        Next
        disp.Control.BeginInvoke(New MethodInvoker(Sub() Mouse(disp.Control, "OnMouseDoubleClick", corners(3))))
        Using m As New ModalAnswerer()
            Mouse(disp.Control, "OnMouseDown", corners(0))
            Assert.True(m.Messages.Count = 0, String.Join(" / ", m.Messages))
        End Using
        Dim f As Form = Application.OpenForms("frmMask")
        Assert.True(f.Visible)
        Return f
    End Function

    ''' <summary>A mask drawn on the map and taken with OK: the Mask grid (columns 1 to 5), and a smaller watershed.</summary>
    <Fact>
    Public Sub MaskDrawnOnTheMapLimitsTheWatershed()
        Using s As New Session(), w As New ArcMap.MainForm(s.Host)
            w.Show()
            s.OpenDem(s.MakeDem("dem", Utm))
            Session.Ctl(Of Button)(DrawMask(s), "cmdOK").PerformClick()
            Assert.True(s.Ctl(Of CheckBox)("chkMask").Checked)
            Assert.Contains(LayerNames(s), Function(n) n = "mask")
            Assert.Empty(s.Press("cmdFlowDirAndAcc"))
            Dim mk(,) As Double = GridCells(s, "Mask")
            For r As Integer = 0 To 6
                For c As Integer = 0 To 6
                    Assert.Equal(c = 0 OrElse c = 6, Double.IsNaN(mk(r, c)))
                Next
            Next
            Dim acc(,) As Double = GridCells(s, "FlowAcc")
            Assert.True(Double.IsNaN(acc(3, 0)) AndAlso Double.IsNaN(acc(3, 6)) AndAlso Not Double.IsNaN(acc(3, 3)))
            Delineate(s, False)
            Assert.True(CDbl(s.Rows("SELECT Area FROM Watershed")(0)("Area")) <= 35 * 0.09 + 0.001)
        End Using
    End Sub

    ''' <summary>The mask form's other buttons: Edit hides it until editing stops; Cancel removes the drawn mask, and a mask drawn again gets a new shapefile.</summary>
    <Fact>
    Public Sub DrawnMaskEditedThenCancelledThenDrawnAgain()
        Using s As New Session(), w As New ArcMap.MainForm(s.Host)
            w.Show()
            s.OpenDem(s.MakeDem("dem", Utm))
            Dim f As Form = DrawMask(s)
            Session.Ctl(Of Button)(f, "cmdEdit").PerformClick()
            Assert.False(f.Visible)
            s.StopEditing()
            Assert.True(f.Visible)
            Session.Ctl(Of Button)(f, "cmdCancel").PerformClick()
            Assert.DoesNotContain(LayerNames(s), Function(n) n = "mask")
            Assert.False(s.Ctl(Of CheckBox)("chkMask").Checked)
            DrawMask(s)
            Assert.Contains(LayerNames(s), Function(n) n = "mask1")
        End Using
    End Sub

    ''' <summary>A mask drawing given up (a double click at its first corner) leaves no shapefile: the mask drawn next is "mask".</summary>
    <Fact>
    Public Sub MaskGivenUpLeavesNoShapefile()
        Using s As New Session(), w As New ArcMap.MainForm(s.Host)
            w.Show()
            s.OpenDem(s.MakeDem("dem", Utm))
            Assert.Single(s.Press("cmdOpenMask", answer:=DialogResult.Yes))
            Dim disp As ESRI.ArcGIS.Display.ScreenDisplay = s.Host.Application.MxDocument.Map.HostDisplay
            Dim p As New Drawing.Point(50, 50)
            Cursor.Position = disp.Control.PointToScreen(p)
            disp.Control.BeginInvoke(New MethodInvoker(Sub() Mouse(disp.Control, "OnMouseDoubleClick", p)))
            Using m As New ModalAnswerer()
                Mouse(disp.Control, "OnMouseDown", p)
                Assert.Empty(m.Messages)
            End Using
            Assert.DoesNotContain(LayerNames(s), Function(n) n.StartsWith("mask"))
            DrawMask(s)
            Assert.Equal({"mask"}, LayerNames(s).Where(Function(n) n.StartsWith("mask")).ToArray())
        End Using
    End Sub

    ''' <summary>Burn-in streams from disk (a line down column 1): the target DEM lowered by 1000 along it (BurnDem).</summary>
    <Fact>
    Public Sub BurnInStreamsLowerTheTargetDem()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            Dim shp As String = Path.Combine(s.Folder, "burn.shp")
            File.WriteAllLines(shp, New String() {"#STANDIN-TABLE", "#SHAPE 3", "#SR " & Utm, "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "Id:1:0",
                                                  "0" & vbTab & "MULTILINESTRING ((500045 4000195, 500045 4000165, 500045 4000135, 500045 4000105, 500045 4000075, 500045 4000045, 500045 4000015))" & vbTab & "1"})
            s.Press("cmdOpenBurnIn", Sub(f) Session.PickFile(f, shp))
            Assert.NotEqual("", s.Ctl(Of TextBox)("txtBurnIn").Text)
            s.Ctl(Of CheckBox)("chkBurnIn").CheckState = CheckState.Checked
            Assert.Empty(s.Press("cmdFlowDirAndAcc"))
            Dim t(,) As Double = GridCells(s, "TargetDem")
            For r As Integer = 0 To 6
                Assert.Equal(100 + 20 + 5 * (6 - r) - 1000, t(r, 1), 3)
                Assert.Equal(100 + 30 + 5 * (6 - r), t(r, 0), 3)
            Next
            Assert.Contains(LayerNames(s), Function(n) n = "BurnedDem")
        End Using
    End Sub

    ''' <summary>Answers the option dialog (frmDialogBox: "Load from disk") and then the file window with a path (Nothing: Cancel).</summary>
    Private Shared Sub FromDisk(ByVal f As Form, ByVal filePath As String)
        If f.Controls.Find("lstItems", True).Length > 0 Then
            Session.Ctl(Of ListBox)(f, "lstItems").SelectedIndex = 0
            Session.Ctl(Of Button)(f, "cmdOK").PerformClick()
        ElseIf filePath Is Nothing Then
            f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
        Else
            Session.PickFile(f, filePath)
        End If
    End Sub

    ''' <summary>
    ''' Pre-defined streams and watersheds: the file window cancelled leaves the form and the host usable; user watershed
    ''' polygons from disk, copied into the project database; the user streams next.
    ''' </summary>
    <Fact>
    Public Sub UserWatershedsAreCopiedIntoTheProject()
        Using s As New Session(), hostWindow As New ArcMap.MainForm(s.Host)
            hostWindow.Show()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Ctl(Of RadioButton)("_optStreamDef_1").Checked = True
            Assert.False(s.Ctl(Of Button)("cmdOpenSt").Enabled)
            s.Press("cmdOpenWs", Sub(f) FromDisk(f, Nothing))
            Assert.True(s.Main.Visible AndAlso s.Main.Enabled AndAlso hostWindow.Enabled, "the delineation form or the host is left disabled")
            Assert.Equal("", s.Ctl(Of TextBox)("txtUserWs").Text)
            Dim ws As String = Path.Combine(s.Folder, "userws.shp")
            File.WriteAllLines(ws, New String() {"#STANDIN-TABLE", "#SHAPE 4", "#SR " & Utm, "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "GRIDCODE:1:0",
                                                 "0" & vbTab & "POLYGON ((500000 4000000, 500000 4000210, 500210 4000210, 500210 4000000, 500000 4000000))" & vbTab & "1"})
            Dim wm As List(Of String) = s.Press("cmdOpenWs", Sub(f) FromDisk(f, ws))
            Assert.True(wm.Count = 0, String.Join(" / ", wm))
            Assert.True(s.Main.Visible AndAlso s.Main.Enabled AndAlso hostWindow.Enabled, "the delineation form or the host is left disabled")
            Assert.EndsWith("userws.shp", s.Ctl(Of TextBox)("txtUserWs").Text)
            Dim w() As DataRow = s.Rows("SELECT GRIDCODE, Shape FROM Watershed")
            Assert.Single(w)
            Assert.StartsWith("POLYGON", CStr(w(0)("Shape")))
            Assert.Contains(LayerNames(s), Function(n) n = "Watershed")
            Assert.True(s.Ctl(Of Button)("cmdOpenSt").Enabled)
        End Using
    End Sub

    ''' <summary>User streams with a field missing (no SubbasinR) are refused and nothing is copied; after the refusal, and after the option dialog cancelled, the form is shown again.</summary>
    <Fact>
    Public Sub UserStreamsWithoutSubbasinRAreRefused()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Ctl(Of RadioButton)("_optStreamDef_1").Checked = True
            Dim ws As String = Path.Combine(s.Folder, "userws.shp")
            File.WriteAllLines(ws, New String() {"#STANDIN-TABLE", "#SHAPE 4", "#SR " & Utm, "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "GRIDCODE:1:0",
                                                 "0" & vbTab & "POLYGON ((500000 4000000, 500000 4000210, 500210 4000210, 500210 4000000, 500000 4000000))" & vbTab & "1"})
            s.Press("cmdOpenWs", Sub(f) FromDisk(f, ws))
            Dim st As String = Path.Combine(s.Folder, "userst.shp")
            File.WriteAllLines(st, New String() {"#STANDIN-TABLE", "#SHAPE 3", "#SR " & Utm,
                                                 "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "ARCID:1:0" & vbTab & "GRID_CODE:1:0" & vbTab & "FROM_NODE:1:0" & vbTab & "TO_NODE:1:0" & vbTab & "Subbasin:1:0",
                                                 "0" & vbTab & "MULTILINESTRING ((500105 4000195, 500105 4000015))" & vbTab & "1" & vbTab & "1" & vbTab & "1" & vbTab & "2" & vbTab & "1"})
            Dim msgs As List(Of String) = s.Press("cmdOpenSt", Sub(f) FromDisk(f, st))
            Assert.Contains(msgs, Function(m) m.Contains("'SubbasinR' in field position 7"))
            Assert.Empty(s.Rows("SELECT name FROM sqlite_master WHERE name = 'WDREACH'"))
            Assert.True(s.Main.Visible, "the delineation form is left hidden after the refusal")
            s.Press("cmdOpenSt", Sub(f) Session.Ctl(Of Button)(f, "cmdCancel").PerformClick())
            Assert.True(s.Main.Visible, "the delineation form is left hidden after the option dialog's Cancel")
        End Using
    End Sub

    ''' <summary>
    ''' Pre-defined streams and watersheds run whole: two user watersheds (GRIDCODE 1 below, 2 above) and their reaches with
    ''' every field (SubbasinR too) from disk, copied as Watershed and WDREACH (layer Reach); the stream step makes an outlet at
    ''' the end of each reach; the subbasin parameters keep the user's routing (2 into 1) and add a point source to each subarea.
    ''' </summary>
    <Fact>
    Public Sub PreDefinedStreamsAndWatershedsRunToTheSubbasinParameters()
        Using s As New Session()
            s.OpenDem(s.MakeDem("dem", Utm))
            s.Ctl(Of RadioButton)("_optStreamDef_1").Checked = True
            Dim ws As String = Path.Combine(s.Folder, "userws.shp")
            File.WriteAllLines(ws, New String() {"#STANDIN-TABLE", "#SHAPE 4", "#SR " & Utm, "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "GRIDCODE:1:0",
                                                 "0" & vbTab & "POLYGON ((500000 4000000, 500000 4000090, 500210 4000090, 500210 4000000, 500000 4000000))" & vbTab & "1",
                                                 "1" & vbTab & "POLYGON ((500000 4000090, 500000 4000210, 500210 4000210, 500210 4000090, 500000 4000090))" & vbTab & "2"})
            s.Press("cmdOpenWs", Sub(f) FromDisk(f, ws))
            Dim st As String = Path.Combine(s.Folder, "userst.shp")
            File.WriteAllLines(st, New String() {"#STANDIN-TABLE", "#SHAPE 3", "#SR " & Utm,
                                                 "#FIELDS FID:6:0" & vbTab & "Shape:7:0" & vbTab & "ARCID:1:0" & vbTab & "GRID_CODE:1:0" & vbTab & "FROM_NODE:1:0" & vbTab & "TO_NODE:1:0" & vbTab & "Subbasin:1:0" & vbTab & "SubbasinR:1:0",
                                                 "0" & vbTab & "MULTILINESTRING ((500105 4000075, 500105 4000015))" & vbTab & "1" & vbTab & "1" & vbTab & "2" & vbTab & "3" & vbTab & "1" & vbTab & "0",
                                                 "1" & vbTab & "MULTILINESTRING ((500105 4000195, 500105 4000105))" & vbTab & "2" & vbTab & "2" & vbTab & "1" & vbTab & "2" & vbTab & "2" & vbTab & "1"})
            Dim msgs As List(Of String) = s.Press("cmdOpenSt", Sub(f) FromDisk(f, st))
            Assert.True(msgs.Count = 0, String.Join(" / ", msgs))
            Assert.True(s.Main.Visible AndAlso s.Main.Enabled)
            Assert.EndsWith("userst", s.Ctl(Of TextBox)("txtUserSt").Text)
            Assert.Equal(New String() {"1:1:2:3:1:0:MULTILINESTRING", "2:2:1:2:2:1:MULTILINESTRING"}, s.Rows("SELECT ARCID, GRID_CODE, FROM_NODE, TO_NODE, Subbasin, SubbasinR, Shape FROM WDREACH ORDER BY ARCID").Select(Function(x) String.Join(":", x.ItemArray.Take(6)) & ":" & Split(CStr(x("Shape")), " ")(0)).ToArray())
            Assert.Contains(LayerNames(s), Function(n) n = "Reach")
            s.Press("cmdOpenSt", Sub(f) FromDisk(f, st))
            Assert.Single(LayerNames(s).Where(Function(n) n = "Reach"))
            msgs = s.Press("cmdStream")
            Assert.True(msgs.Count = 0, String.Join(" / ", msgs))
            Assert.Equal("Number of Outlets: 2", s.Ctl(Of Label)("lblOutlets").Text)
            Assert.Equal(2, s.Rows("SELECT * FROM Watershed").Length)
            Assert.False(s.Ctl(Of Button)("cmdDelineateWatershed").Enabled)
            s.Ctl(Of CheckBox)("chkAllPntSrc").Checked = True
            Assert.Equal(New String() {"Subbasin parameters calculated."}, s.Press("cmdCalSubbainParam"))
            Assert.Equal(New String() {"1:1.89", "2:2.52"}, s.Rows("SELECT Subbasin, Area FROM Watershed ORDER BY Subbasin").Select(Function(x) x(0) & ":" & Format(CDbl(x(1)), "0.00")).ToArray())
            Assert.Equal(New String() {"1:0", "2:1"}, s.Rows("SELECT Subbasin, SubbasinR FROM Reach ORDER BY Subbasin").Select(Function(x) x(0) & ":" & x(1)).ToArray())
            Assert.Equal(New String() {"L:1", "L:2", "P:1", "P:2"}, s.Rows("SELECT Type, SUBBASIN FROM MonitoringPoint ORDER BY Type, SUBBASIN").Select(Function(x) x(0) & ":" & x(1)).ToArray())
            Assert.NotEmpty(s.Rows("SELECT * FROM GDB_Raster WHERE Name = 'Watershed'", s.Folder & "/prj/prjRaster.mdb"))
        End Using
    End Sub
End Class
