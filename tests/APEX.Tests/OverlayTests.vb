Imports System.Reflection
Imports ArcMap
Imports Mono.Data.Sqlite
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesFile

''' <summary>
''' Test helper for jobs 12-14 (land use/soil/slope overlay, define subareas, subarea reports): the host started and a
''' delineated project in a temporary folder (project database with MasterProgress, raster database with the subarea
''' raster Watershed, Slope and ClipDem), plus the land use and soil class grids with their join tables as the land use
''' and soil steps leave them in Watershed\Grid. 4 x 4 cells of 100 m (1 ha): subarea 1 = columns 0-1, 2 = columns 2-3;
''' land use 11 (CORN) but row 3 = 21 (PAST); soil 2 (SOILB) in column 3 and in cells (0,1) (1,1) (0,2), else 1
''' (SOILA); slope 2 % but row 3 = 8 %.
''' </summary>
Public NotInheritable Class OverlayProject
    Implements IDisposable

    Public ReadOnly Host As Host
    Public ReadOnly Folder As String
    Public ReadOnly Db As String

    Public Sub New()
        Host = New Host(AppDomain.CurrentDomain.BaseDirectory)
        Host.Start()
        Folder = Path.Combine(Path.GetTempPath(), "apexoverlay" & Guid.NewGuid().ToString("N").Substring(0, 8))
        For Each d As String In New String() {"Watershed/Grid", "Watershed/Shapes", "Watershed/Tables", "Watershed/text", "Temp", "Scenarios/Default/TxtInOut"}
            Directory.CreateDirectory(Path.Combine(Folder, d))
        Next
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Databases", "APEX.mdb"), Path.Combine(Folder, "APEX.mdb"))
        Db = Folder & "\Demo.mdb"
        Exec(Db, "CREATE TABLE MasterProgress (OBJECTID INTEGER PRIMARY KEY, WorkDir TEXT, RasterGDB TEXT, ApexGDB TEXT, WPMOption TEXT, WNDOption TEXT, NumLuClasses INTEGER, DoneWSDDel INTEGER, SwatIntegrate INTEGER, DoneWeather INTEGER, DoneModelSetup INTEGER)",
             "INSERT INTO MasterProgress VALUES (1, '" & Folder & "', 'DemoRaster', '" & Folder & "\APEX.mdb', '', '', 0, 1, 0, 0, 0)")
        Exec(Folder & "\DemoRaster.mdb", "CREATE TABLE GDB_Raster (Name TEXT PRIMARY KEY, Data TEXT)",
             "INSERT INTO GDB_Raster VALUES ('Watershed', '" & Grid("1 1 2 2", "1 1 2 2", "1 1 2 2", "1 1 2 2") & "')",
             "INSERT INTO GDB_Raster VALUES ('Slope', '" & Grid("2.0 2.0 2.0 2.0", "2.0 2.0 2.0 2.0", "2.0 2.0 2.0 2.0", "8.0 8.0 8.0 8.0") & "')",
             "INSERT INTO GDB_Raster VALUES ('ClipDem', '" & Grid("300 300 300 300", "300 300 300 300", "300 300 300 300", "300 300 300 300") & "')")
        ClassGrid("LandUse1", "LUArea1.dbf", "LUSwat", New Dictionary(Of Integer, String) From {{11, "CORN"}, {21, "PAST"}},
                  "11 11 11 11", "11 11 11 11", "11 11 11 11", "21 21 21 21")
        ClassGrid("LandSoils1", "SoilsArea1.dbf", "Soil", New Dictionary(Of Integer, String) From {{1, "SOILA"}, {2, "SOILB"}},
                  "1 2 2 2", "1 2 1 2", "1 1 1 2", "1 1 1 2")
        ' The project opened as part 1 opens it (mSWMain.OpenProject).
        Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
        Assert.True(CBool(apex.GetType("APEX.mSWMain").GetMethod("OpenProject").Invoke(Nothing, New Object() {Db})))
    End Sub

    Public ReadOnly Property GridFolder() As String
        Get
            Return Folder & "\Watershed\Grid"
        End Get
    End Property

    ''' <summary>A raster of the stand-in's text form (4 x 4 cells of 100 m).</summary>
    Public Shared Function Grid(ByVal ParamArray rows() As String) As String
        Return "ncols 4" & vbLf & "nrows 4" & vbLf & "xllcorner 0" & vbLf & "yllcorner 0" & vbLf & "cellsize 100" & vbLf & "NODATA_value -9999" & vbLf & String.Join(vbLf, rows) & vbLf
    End Function

    ''' <summary>A class grid in Watershed\Grid and its join table (ObjectID = Rowid of the grid's attribute table, class field).</summary>
    Public Sub ClassGrid(ByVal name As String, ByVal joinTable As String, ByVal field As String, ByVal classes As Dictionary(Of Integer, String), ByVal ParamArray rows() As String)
        Directory.CreateDirectory(Path.Combine(GridFolder.Replace("\", "/"), name))
        File.WriteAllText(Path.Combine(GridFolder.Replace("\", "/"), name, "grid.asc"), Grid(rows))
        Dim ws As IFeatureWorkspace = CType(New ShapefileWorkspaceFactory().OpenFromFile(GridFolder, 0), IFeatureWorkspace)
        Dim vat As ITable = CType(CType(ws, ESRI.ArcGIS.DataSourcesRaster.IRasterWorkspace).OpenRasterDataset(name).CreateDefaultRaster(), ESRI.ArcGIS.DataSourcesRaster.IRasterBandCollection).Item(0).AttributeTable
        Dim flds As IFieldsEdit = New Fields()
        For Each f As String() In New String()() {New String() {"ObjectID", "I"}, New String() {"Areaper", "D"}, New String() {field, "S"}}
            Dim fe As IFieldEdit = New Field()
            fe.Name_2 = f(0)
            fe.Type_2 = If(f(1) = "I", esriFieldType.esriFieldTypeInteger, If(f(1) = "D", esriFieldType.esriFieldTypeDouble, esriFieldType.esriFieldTypeString))
            flds.AddField(fe)
        Next
        Dim t As ITable = ws.CreateTable(joinTable, flds, Nothing, Nothing, "")
        Dim cur As ICursor = vat.Search(Nothing, False)
        Dim r As IRow = cur.NextRow()
        Do Until r Is Nothing
            Dim nr As IRow = t.CreateRow()
            nr.Value(t.FindField("ObjectID")) = r.Value(vat.FindField("Rowid"))
            nr.Value(t.FindField(field)) = classes(CInt(r.Value(vat.FindField("VALUE"))))
            nr.Store()
            r = cur.NextRow()
        Loop
    End Sub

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

    Public Shared Sub SetGlobal(ByVal name As String, ByVal value As Object)
        Dim apex As Assembly = AppDomain.CurrentDomain.GetAssemblies().First(Function(a) a.GetName().Name = "APEX")
        apex.GetType("APEX.mGlobals").GetField(name).SetValue(Nothing, value)
    End Sub

    Public Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Public Function Command(ByVal progId As String) As ESRI.ArcGIS.SystemUI.ICommand
        Return CType(Host.FindCommand(progId), ESRI.ArcGIS.SystemUI.ICommand)
    End Function

    ''' <summary>Clicks a command; its modal forms go to <paramref name="dialog"/> (from their own message loop), message boxes are answered OK. Returns their texts.</summary>
    Public Function Click(ByVal progId As String, ByVal dialog As Action(Of Form)) As List(Of String)
        Dim failure As Exception = Nothing
        Dim messages As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse()
                                       If Not f.Modal OrElse Not f.Visible Then Continue For
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If text IsNot Nothing Then
                                           messages.Add(CStr(text.GetValue(f)))
                                           f.DialogResult = DialogResult.OK
                                       ElseIf seen.Add(f) Then
                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                               Try
                                                                                   dialog(f)
                                                                               Catch ex As Exception
                                                                                   If failure Is Nothing Then failure = ex
                                                                               End Try
                                                                               f.Close()
                                                                           End Sub))
                                       End If
                                       Return
                                   Next
                               End Sub
        timer.Start()
        Try
            Command(progId).OnClick()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception(progId & ": " & failure.ToString() & vbLf & String.Join(vbLf, messages))
        Return messages
    End Function

    ''' <summary>
    ''' Land use and soils marked reclassified (their grids and join tables are in place), two slope classes
    ''' (0-5, 5-9999) reclassified on the Slope tab, then Overlay.
    ''' </summary>
    Public Function Overlay() As List(Of String)
        Return Click("APEX.comApexLuSoils", Sub(f)
                                                 Ctl(Of Label)(f, "lblLUGrid").Text = GridFolder & "\LandUse1"
                                                 Ctl(Of Label)(f, "lblSoilsGrid").Text = GridFolder & "\LandSoils1"
                                                 SetGlobal("sTableLUJoinName", "LUArea1.dbf")
                                                 SetGlobal("sTableLSJoinName", "SoilsArea1.dbf")
                                                 f.GetType().GetField("bReclassLU").SetValue(f, True)
                                                 f.GetType().GetField("bReclassLS").SetValue(f, True)
                                                 Ctl(Of RadioButton)(f, "optMulti").PerformClick()
                                                 Ctl(Of ComboBox)(f, "cboClasses").SelectedItem = "2"
                                                 Ctl(Of ComboBox)(f, "cboClass").SelectedItem = "1"
                                                 Ctl(Of TextBox)(f, "txtUpLimit").Text = "5"
                                                 Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                 Ctl(Of Button)(f, "cmdReclassSlp").PerformClick()
                                                 Assert.True(Ctl(Of Button)(f, "cmdOverlay").Enabled)
                                                 Ctl(Of Button)(f, "cmdOverlay").PerformClick()
                                             End Sub)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Shutdown()
        Try
            Directory.Delete(Folder.Replace("\", "/"), True)
        Catch
        End Try
    End Sub
End Class

Public Class OverlayTests
    <Fact>
    Public Sub OverlayWritesCombinationsDominantSubareasReportAndClassCount()
        Using p As New OverlayProject()
            Dim msgs As List(Of String) = p.Overlay()
            Assert.Contains("Overlay completed!", msgs)
            Dim unc As String() = p.Rows("SELECT SUBBASIN, uncomb, AREA FROM uncomb ORDER BY SUBBASIN, uncomb").Select(Function(r) r(0) & " " & r(1) & " " & CDbl(r(2))).ToArray()
            Assert.Equal(New String() {"1 CORN_SOILA_0-5 4", "1 CORN_SOILB_0-5 2", "1 PAST_SOILA_5-9999 2",
                                       "2 CORN_SOILA_0-5 2", "2 CORN_SOILB_0-5 4", "2 PAST_SOILA_5-9999 1", "2 PAST_SOILB_5-9999 1"}, unc)
            For Each t As String In New String() {"hru_temp", "hrus"}
                Dim h As String() = p.Rows("SELECT SUBBASIN, LANDUSE, SOIL, SLP FROM " & t & " ORDER BY SUBBASIN").Select(Function(r) r(0) & " " & r(1) & " " & r(2) & " " & r(3)).ToArray()
                Assert.Equal(New String() {"1 CORN SOILA 0-5", "2 CORN SOILB 0-5"}, h)
            Next
            Assert.Equal(New String() {"0-5", "5-9999"}, p.Rows("SELECT SlopeName FROM slope ORDER BY SlopeLo").Select(Function(r) CStr(r(0))).ToArray())
            Assert.Equal(2L, CLng(p.Rows("SELECT NumLuClasses FROM MasterProgress")(0)(0)))
            Dim report As String = File.ReadAllText(p.Folder.Replace("\", "/") & "/Watershed/text/LandUseSoilsReport.txt")
            Assert.Contains("Subarea 2", report)
            Assert.Contains("SOILB", report)
            ' Subarea reports are enabled by the land use classes and list the overlay report.
            Assert.True(p.Command("APEX.cmdSaReports1").Enabled)
            Dim items As New List(Of String)
            p.Click("APEX.cmdSaReports1", Sub(f) items.AddRange(OverlayProject.Ctl(Of ListBox)(f, "lstReports").Items.Cast(Of Object)().Select(Function(o) CStr(o))))
            Assert.Equal(New String() {"Land Use, Soils, Slope Distribution"}, items.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub DefineSubareasDominantAndUserOptions()
        Using p As New OverlayProject()
            p.Overlay()
            Dim msgs As List(Of String) = p.Click("APEX.comApexSA", Sub(f)
                                                                        OverlayProject.Ctl(Of RadioButton)(f, "optDom2").Checked = True
                                                                        OverlayProject.Ctl(Of Button)(f, "cmdOk").PerformClick()
                                                                    End Sub)
            Assert.Contains("Subareas defined.", msgs)
            Assert.Equal(New String() {"1 CORN SOILA 0-5", "2 CORN SOILB 0-5"}, p.Rows("SELECT SUBBASIN, LANDUSE, SOIL, SLP FROM hrus ORDER BY SUBBASIN").Select(Function(r) r(0) & " " & r(1) & " " & r(2) & " " & r(3)).ToArray())
            ' User-defined: subarea 1 takes pasture on its slope class 5-9999.
            msgs = p.Click("APEX.comApexSA", Sub(f)
                                                 OverlayProject.Ctl(Of RadioButton)(f, "optUser").Checked = True
                                                 OverlayProject.Ctl(Of ComboBox)(f, "cboSub").SelectedItem = OverlayProject.Ctl(Of ComboBox)(f, "cboSub").Items.Cast(Of Object)().First(Function(o) CInt(o) = 1)
                                                 OverlayProject.Ctl(Of ListBox)(f, "lstLandUse").SelectedItem = OverlayProject.Ctl(Of ListBox)(f, "lstLandUse").Items.Cast(Of Object)().First(Function(o) CStr(o).StartsWith("PAST:"))
                                                 OverlayProject.Ctl(Of ListBox)(f, "lstSlope").SelectedItem = OverlayProject.Ctl(Of ListBox)(f, "lstSlope").Items.Cast(Of Object)().First(Function(o) CStr(o).StartsWith("5-9999:"))
                                                 OverlayProject.Ctl(Of Button)(f, "cmdUpdate").PerformClick()
                                                 OverlayProject.Ctl(Of Button)(f, "cmdOk").PerformClick()
                                             End Sub)
            Assert.Contains("Subarea successfully updated.", msgs)
            Assert.Equal(New String() {"1 PAST SOILA 5-9999", "2 CORN SOILB 0-5"}, p.Rows("SELECT SUBBASIN, LANDUSE, SOIL, SLP FROM hrus ORDER BY SUBBASIN").Select(Function(r) r(0) & " " & r(1) & " " & r(2) & " " & r(3)).ToArray())
            Dim report As String = File.ReadAllText(p.Folder.Replace("\", "/") & "/Watershed/text/SubareaLandUseSoilsReport.txt")
            Assert.Contains("PAST", report)
        End Using
    End Sub
End Class
