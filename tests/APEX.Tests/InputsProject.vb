Imports System.Reflection
Imports ArcMap
Imports Microsoft.Win32
Imports Mono.Data.Sqlite

''' <summary>
''' Test helper for the jobs of the input part: the host started, and a project in a temporary folder as part 1 leaves
''' it after delineation, the land use/soil overlay and the subarea definition (its folder tree, the project database
''' with MasterProgress, Watershed, Reach, MonitoringPoint, hrus, pp and the empty TSType and TimeSeries, a copy of the parameter database APEX.mdb) and opens
''' it (ApexProjDB in the user registry and the project key, as part 1's OpenProject writes them). The paths are
''' stored as the folder picker gives them (with \ for /) and the project folder's name holds a dot.
''' Two outlets: subbasin 1 drains into 2 (outlet), subbasin 3 is an outlet of its own.
''' </summary>
Public NotInheritable Class InputsProject
    Implements IDisposable

    Public ReadOnly Host As Host
    ''' <summary>The project folder, and the project database as part 1 names it (folder\name.mdb).</summary>
    Public ReadOnly Folder As String
    Public ReadOnly Db As String
    Public ReadOnly ParamDb As String

    Public Sub New(Optional ByVal doneWeather As Integer = 0, Optional ByVal doneModelSetup As Integer = 0)
        Host = New Host(AppDomain.CurrentDomain.BaseDirectory)
        Host.Start()
        Folder = Path.Combine(Path.GetTempPath(), "apex.inputs" & Guid.NewGuid().ToString("N").Substring(0, 8))
        For Each d As String In New String() {"Watershed/Grid", "Watershed/Shapes", "Watershed/Tables", "Watershed/text", "Watershed/Temp", "Temp",
                                              "Scenarios/Default/Scen", "Scenarios/Default/TablesIn", "Scenarios/Default/TablesOut", "Scenarios/Default/TxtInOut"}
            Directory.CreateDirectory(Path.Combine(Folder, d))
        Next
        Dim picked As String = Folder.Replace("/", "\")
        ParamDb = picked & "\APEX.mdb"
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Databases", "APEX.mdb"), Path.Combine(Folder, "APEX.mdb"))
        Db = picked & "\Demo.mdb"
        Exec("CREATE TABLE MasterProgress (OBJECTID INTEGER PRIMARY KEY, WorkDir TEXT, RasterGDB TEXT, ApexGDB TEXT, WPMOption TEXT, WNDOption TEXT, SoilOption TEXT, NumLuClasses INTEGER, DoneWSDDel INTEGER, SwatIntegrate INTEGER, DoneWeather INTEGER, DoneModelSetup INTEGER)",
             "INSERT INTO MasterProgress VALUES (1, '" & picked & "', 'DemoRaster', '" & ParamDb & "', 'tblWPM1MO_US', 'tblWINDMO_US', 'name', 3, 1, 0, " & doneWeather & ", " & doneModelSetup & ")",
             "CREATE TABLE Watershed (OBJECTID INTEGER PRIMARY KEY, Shape TEXT, GRIDCODE INTEGER, Subbasin INTEGER, Area REAL, Slo1 REAL, Len1 REAL, Sll REAL, Csl REAL, Wid1 REAL, Dep1 REAL, Lat REAL, Long_ REAL, Elev REAL, ElevMin REAL, ElevMax REAL)",
             "INSERT INTO Watershed VALUES (1, NULL, 1, 1, 30.0, 2.0, 1200.0, 60.0, 1.5, 3.0, 0.4, 42.1, -93.5, 310.0, 290.0, 330.0)",
             "INSERT INTO Watershed VALUES (2, NULL, 2, 2, 10.0, 3.0, 800.0, 40.0, 1.0, 4.0, 0.5, 41.9, -93.7, 300.0, 280.0, 320.0)",
             "INSERT INTO Watershed VALUES (3, NULL, 3, 3, 20.0, 4.0, 900.0, 50.0, 2.0, 2.0, 0.3, 31.2, -97.2, 210.0, 190.0, 230.0)",
             "CREATE TABLE Reach (OBJECTID INTEGER PRIMARY KEY, Shape TEXT, ARCID INTEGER, GRID_CODE INTEGER, FROM_NODE INTEGER, TO_NODE INTEGER, Subbasin INTEGER, SubbasinR INTEGER, AreaC REAL, Len2 REAL, Slo2 REAL, Wid2 REAL, Dep2 REAL, MinEl REAL, MaxEl REAL)",
             "INSERT INTO Reach VALUES (1, NULL, 1, 1, 1, 2, 1, 2, 3000.0, 1500.0, 0.8, 5.0, 0.6, 300.0, 320.0)",
             "INSERT INTO Reach VALUES (2, NULL, 2, 2, 2, 0, 2, 0, 4000.0, 900.0, 0.5, 6.0, 0.7, 290.0, 300.0)",
             "INSERT INTO Reach VALUES (3, NULL, 3, 3, 3, 0, 3, 0, 2000.0, 1100.0, 1.2, 4.0, 0.5, 200.0, 220.0)",
             "CREATE TABLE MonitoringPoint (OBJECTID INTEGER PRIMARY KEY, Shape TEXT, Xpr REAL, Ypr REAL, Lat REAL, Long_ REAL, Elev REAL, Name TEXT, Type TEXT, Subbasin INTEGER, HydroID INTEGER)",
             "INSERT INTO MonitoringPoint VALUES (1, NULL, 0, 0, 41.9, -93.7, 300.0, 'Outlet 2', 'L', 2, 400001)",
             "INSERT INTO MonitoringPoint VALUES (2, NULL, 0, 0, 42.1, -93.5, 310.0, 'Plant 1', 'P', 1, 400002)",
             "CREATE TABLE pp (OBJECTID INTEGER PRIMARY KEY, SUBAREA REAL, PESTID REAL)",
             "INSERT INTO pp VALUES (1, 1, 0)",
             "CREATE TABLE TSType (OBJECTID INTEGER PRIMARY KEY, TSTypeID INTEGER)",
             "CREATE TABLE TimeSeries (OBJECTID INTEGER PRIMARY KEY, FeatureID INTEGER, TSTypeID INTEGER, TSDateTime DATETIME, TSValue REAL)",
             "CREATE TABLE hrus (OBJECTID INTEGER PRIMARY KEY, SUBBASIN INTEGER, HRU INTEGER, LANDUSE TEXT, SOIL TEXT, SLOPE_CD TEXT, AREA REAL)",
             "INSERT INTO hrus VALUES (1, 1, 1, 'CORN', 'USERLOAM', '0-2', 30.0)",
             "INSERT INTO hrus VALUES (2, 2, 1, 'PAST', 'USERCLAY', '0-2', 10.0)",
             "INSERT INTO hrus VALUES (3, 3, 1, 'URBN', 'USERLOAM', '2-5', 20.0)")
        ' Part 1 keeps the soil option of its land use and soil step in memory (frmLULS sets it).
        ' What part 1 writes when the project is opened (mSWMain.OpenProject).
        System.Windows.Forms.Application.UserAppDataRegistry.SetValue("ApexProjDB", Db)
        Using k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ArcGISAPEX")
            k.SetValue("CurrentProject", Db)
        End Using
    End Sub

    Public ReadOnly Property TxtInOut() As String
        Get
            Return Path.Combine(Folder, "Scenarios", "Default", "TxtInOut")
        End Get
    End Property

    ''' <summary>Runs SQL on the project database (a SQLite file named .mdb).</summary>
    Public Sub Exec(ByVal ParamArray sql() As String)
        Using cn As New SqliteConnection("Data Source=" & Db.Replace("\", "/"))
            cn.Open()
            For Each s As String In sql
                Using cmd As New SqliteCommand(s, cn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>The rows of a query on a database of the project (the project database when none is named).</summary>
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

    ''' <summary>
    ''' The command as the host shows it: an item of the toolbar's menus, else an entry of the customize list (where
    ''' the single edit commands are).
    ''' </summary>
    Public Function Command(ByVal progId As String) As ESRI.ArcGIS.SystemUI.ICommand
        Dim menus As New Queue(Of HostMenu)(Host.RootMenus())
        While menus.Count > 0
            For Each it As HostMenuItem In menus.Dequeue().Items
                If it.SubMenu IsNot Nothing Then menus.Enqueue(it.SubMenu)
                If String.Equals(it.ProgId, progId, StringComparison.OrdinalIgnoreCase) AndAlso it.Item IsNot Nothing Then Return CType(it.Item.Command, ESRI.ArcGIS.SystemUI.ICommand)
            Next
        End While
        For Each item As ESRI.ArcGIS.Framework.CommandItem In Host.CommandsByCategory().Values.SelectMany(Function(l) l)
            If String.Equals(item.ID, progId, StringComparison.OrdinalIgnoreCase) Then Return CType(item.Command, ESRI.ArcGIS.SystemUI.ICommand)
        Next
        Throw New Exception(progId & " is not in the host's menus or customize list")
    End Function

    ''' <summary>Clicks a command as a user does: it must be enabled (see ModalAnswerer.Click).</summary>
    Public Function Click(ByVal progId As String, ByVal dialog As Action(Of Form), Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim cmd As ESRI.ArcGIS.SystemUI.ICommand = Command(progId)
        Assert.True(cmd.Enabled, progId & " is not enabled")
        Return ModalAnswerer.Click(cmd, dialog, Function(t) answer)
    End Function

    ''' <summary>A control of a form by name (designer field).</summary>
    Public Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Weather inputs with the US monthly stations and no daily stations (the job before Write Default Inputs).</summary>
    Public Function Weather() As List(Of String)
        Return Click("APEX_Inputs.cmdWeatherInputs", Sub(f) Ctl(Of Button)(f, "cmdOK").PerformClick())
    End Function

    ''' <summary>
    ''' Point-source loadings for the point source of subbasin 1: a delimited text file of daily loadings with two dates
    ''' (1/1/2000: 1 ... 18, 1/2/2000: 101 ... 118 in the 18 columns after DATE), picked through Browse's file window, no pesticide.
    ''' </summary>
    Public Function PointSourceLoadings() As List(Of String)
        Dim cols As IEnumerable(Of Integer) = Enumerable.Range(1, 18)
        File.WriteAllLines(Path.Combine(Folder, "Temp", "load.txt"), New String() {"DATE," & String.Join(",", cols.Select(Function(i) "C" & i)),
                                                                                    "01/01/2000," & String.Join(",", cols.Select(Function(i) CStr(i))),
                                                                                    "01/02/2000," & String.Join(",", cols.Select(Function(i) CStr(100 + i)))})
        Return Click("APEX_Inputs.cmdPointSourceApex", Sub(f)
                                                           If f.Name <> "frmSelPtSrc" Then
                                                               ProjectSession.PickFile(f, Path.Combine(Folder, "Temp", "load.txt"))
                                                               Return
                                                           End If
                                                           Ctl(Of Button)(f, "cmdBrowseFile").PerformClick()
                                                           Ctl(Of ComboBox)(f, "cboSubbasin").SelectedIndex = 0
                                                           Ctl(Of ComboBox)(f, "cboPest").SelectedItem = "None"
                                                           Ctl(Of Button)(f, "cmdOK").PerformClick()
                                                           f.Close()
                                                       End Sub)
    End Function

    ''' <summary>Write Default Inputs with every step selected, as the job before the file, run and output jobs.</summary>
    Public Function WriteDefaults() As List(Of String)
        Return Click("APEX_Inputs.cmdWriteDefaults", Sub(f)
                                                         Ctl(Of Button)(f, "cmdSelAll").PerformClick()
                                                         Ctl(Of Button)(f, "cmdOK").PerformClick()
                                                         f.Close()
                                                     End Sub)
    End Function

    ''' <summary>Write APEX Input Files with every file selected.</summary>
    Public Function WriteFiles() As List(Of String)
        Return Click("APEX_Inputs.cmdWriteFiles", Sub(f)
                                                      Ctl(Of Button)(f, "cmdSelAll").PerformClick()
                                                      Ctl(Of Button)(f, "cmdOK").PerformClick()
                                                      f.Close()
                                                  End Sub)
    End Function

    ''' <summary>Run APEX with the runs the dialog lists (one per site).</summary>
    Public Function RunApex() As List(Of String)
        Return Click("APEX_Inputs.cmdRunApex", Sub(f)
                                                   Ctl(Of Button)(f, "cmdOK").PerformClick()
                                                   f.Close()
                                               End Sub)
    End Function

    ''' <summary>The lines of a file in TxtInOut.</summary>
    Public Function Lines(ByVal fileName As String) As String()
        Return File.ReadAllLines(Path.Combine(TxtInOut, fileName))
    End Function

    ''' <summary>
    ''' The field of a parameter in a record of a written file, where its *_Def row puts it (Line counted from the
    ''' record's first line, ColMin..ColMax).
    ''' </summary>
    Public Function DefField(ByVal fileLines() As String, ByVal defTable As String, ByVal parameter As String, Optional ByVal firstLine As Integer = 0) As String
        Dim d As DataRow = Rows("SELECT Line, ColMin, ColMax FROM " & defTable & " WHERE Parameter = '" & parameter & "'", ParamDb)(0)
        Dim line As String = fileLines(firstLine + CInt(d("Line")) - 1).PadRight(CInt(d("ColMax")))
        Return line.Substring(CInt(d("ColMin")) - 1, CInt(d("ColMax")) - CInt(d("ColMin")) + 1)
    End Function

    ''' <summary>
    ''' Opens an editor as a user does: the command's selection window, the item picked, OK; <paramref name="editor"/>
    ''' fills in the editor and closes it (its other modal windows, such as pick lists, come to it as well).
    ''' </summary>
    Public Function Edit(ByVal progId As String, ByVal item As String, ByVal editor As Action(Of Form), Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Return Click(progId, Sub(f)
                                 If f.Name = "frmSelectDatabase" Then
                                     Ctl(Of ListBox)(f, "lstDatabases").SelectedItem = item
                                     Ctl(Of Button)(f, "cmdOK").PerformClick()
                                     f.Close()
                                 Else
                                     editor(f)
                                 End If
                             End Sub, answer)
    End Function

    ''' <summary>
    ''' Types into a box and moves on, as a user does: the text is set, then the box's Leave handlers run (the
    ''' editors' range checks) and its validation pushes the text into the bound row.
    ''' </summary>
    Public Shared Sub TypeInto(ByVal c As Control, ByVal text As String)
        c.Text = text
        Raise(c, "OnLeave", EventArgs.Empty)
        Raise(c, "OnValidating", New System.ComponentModel.CancelEventArgs())
        Raise(c, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>Clicks a check box or option as a user does (Mono raises CheckStateChanged only for a click).</summary>
    Public Shared Sub UserClick(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(c, New Object() {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Shutdown()
        SqliteConnection.ClearAllPools()
        Try
            Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub
End Class
