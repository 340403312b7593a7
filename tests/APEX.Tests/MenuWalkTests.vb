Imports System.Reflection
Imports ArcMap
Imports ESRI.ArcGIS.SystemUI
Imports Mono.Data.Sqlite

' Issues 5 and 6: every menu item of both parts, walked as the host shows it (toolbar -> menu -> submenu -> item),
' opens its form when clicked. Each form is noted and closed; modal forms are closed from inside their own modal loop,
' modeless ones (Application.OpenForms) after the click returns. A step that another item needs is done as a user does
' it (the new project, its map document opened, the weather and default inputs, the model run).
Public Class MenuWalkTests
    Implements IDisposable

    ''' <summary>What one click showed: the forms (by Name, or the title of a host dialog), the message boxes, and the
    ''' exceptions thrown by the click or by the handlers of its windows.</summary>
    Public Class Shown
        Public ReadOnly Forms As New List(Of String)
        Public ReadOnly Messages As New List(Of String)
        Public ReadOnly Errors As New List(Of String)
    End Class

    ''' <summary>
    ''' Clicks a command. Each modal window (the topmost first) goes to <paramref name="dialog"/> when it returns True
    ''' for it, else it is closed; message boxes get <paramref name="answer"/>. A window that stays open is closed again
    ''' and at last disposed, so that a fault ends the click instead of hanging it. Modeless forms the click leaves open
    ''' are noted and closed.
    ''' </summary>
    Public Shared Function Click(ByVal cmd As ICommand, Optional ByVal dialog As Func(Of Form, Boolean) = Nothing, Optional ByVal answer As DialogResult = DialogResult.OK) As Shown
        Dim shown As New Shown
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim ticks As New Dictionary(Of Form, Integer)
        Dim onThread As Threading.ThreadExceptionEventHandler = Sub(s, e) shown.Errors.Add(e.Exception.GetType().Name & ": " & e.Exception.Message & " at " & TopFrame(e.Exception))
        AddHandler Application.ThreadException, onThread
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse()
                                       If Not f.Modal OrElse Not f.Visible Then Continue For
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If text IsNot Nothing Then
                                           shown.Messages.Add(CStr(text.GetValue(f)))
                                           f.DialogResult = answer
                                       Else
                                           Dim n As Integer = If(ticks.ContainsKey(f), ticks(f) + 1, 0)
                                           ticks(f) = n
                                           If n = 0 Then shown.Forms.Add(If(f.Name = "", f.Text, f.Name))
                                           ' Answered at once; a file window of the host again after 1 s (one that
                                           ' first reported its start folder missing takes the path only then).
                                           If n = 0 OrElse (n = 20 AndAlso f.Name = "") Then
                                               f.BeginInvoke(New MethodInvoker(Sub()
                                                                                   Try
                                                                                       If dialog Is Nothing OrElse Not dialog(f) Then f.Close()
                                                                                   Catch ex As Exception
                                                                                       shown.Errors.Add(If(f.Name = "", f.Text, f.Name) & ": " & ex.GetType().Name & ": " & ex.Message & " at " & TopFrame(ex))
                                                                                   End Try
                                                                               End Sub))
                                           ElseIf n = 200 Then
                                               shown.Errors.Add(If(f.Name = "", f.Text, f.Name) & ": still open 10 s after it was answered")
                                               f.DialogResult = DialogResult.Cancel
                                           ElseIf n = 300 Then
                                               f.Dispose()
                                           End If
                                       End If
                                       Return
                                   Next
                               End Sub
        timer.Start()
        Try
            cmd.OnClick()
        Catch ex As Exception
            shown.Errors.Add(ex.GetType().Name & ": " & ex.Message & " at " & TopFrame(ex))
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If before.Contains(f) Then Continue For
            If f.Visible Then shown.Forms.Add(f.Name)
            Try
                f.Close()
            Catch ex As Exception
                shown.Errors.Add(f.Name & " closing: " & ex.GetType().Name & ": " & ex.Message & " at " & TopFrame(ex))
            End Try
            If Not f.IsDisposed Then f.Dispose()
        Next
        Application.DoEvents()
        RemoveHandler Application.ThreadException, onThread
        Return shown
    End Function

    ''' <summary>The first frame of the program's own code in an exception's stack (file:line when known).</summary>
    Private Shared Function TopFrame(ByVal ex As Exception) As String
        Dim st As New Diagnostics.StackTrace(ex, True)
        For Each fr As Diagnostics.StackFrame In st.GetFrames()
            Dim m As MethodBase = fr.GetMethod()
            If m Is Nothing OrElse m.DeclaringType Is Nothing Then Continue For
            Dim asm As String = m.DeclaringType.Assembly.GetName().Name
            If asm = "APEX" OrElse asm = "APEX_Inputs" OrElse asm = "ESRI.ArcGIS" Then
                Return m.DeclaringType.FullName & "." & m.Name & If(fr.GetFileName() Is Nothing, "", " (" & Path.GetFileName(fr.GetFileName()) & ":" & fr.GetFileLineNumber() & ")")
            End If
        Next
        Return "(no frame of the program)"
    End Function

    ''' <summary>The items of a menu and its submenus, in the order the host shows them.</summary>
    Private Shared Function Leaves(ByVal m As HostMenu) As List(Of HostMenuItem)
        Dim list As New List(Of HostMenuItem)
        For Each it As HostMenuItem In m.Items
            If it.SubMenu IsNot Nothing Then list.AddRange(Leaves(it.SubMenu)) Else list.Add(it)
        Next
        Return list
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Types the folder into the host's file window and presses Open (it goes there), then the file name.</summary>
    Private Shared Sub PickFile(ByVal f As Form, ByVal file As String)
        Dim box As ComboBox = f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        Dim open As Button = f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save")
        box.Text = Path.GetDirectoryName(file)
        open.PerformClick()
        box.Text = Path.GetFileName(file)
        open.PerformClick()
    End Sub

    ''' <summary>
    ''' The project as part 1 leaves it open (ApexProjDB and the project key), written again before each click: the
    ''' user's registry is shared by every program the user runs, and part 2 reads it at each click.
    ''' </summary>
    Private Shared Sub Reopen(ByVal p As InputsProject)
        Application.UserAppDataRegistry.SetValue("ApexProjDB", p.Db)
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\ArcGISAPEX")
            k.SetValue("CurrentProject", p.Db)
        End Using
    End Sub

    Private Shared Sub Exec(ByVal db As String, ByVal ParamArray sql() As String)
        Using cn As New SqliteConnection("Data Source=" & db.Replace("\", "/"))
            cn.Open()
            For Each s As String In sql
                Using c As New SqliteCommand(s, cn)
                    c.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ' The three menus of part 1. The walk starts with New APEX Project (folder, raster database name and the
    ' installed parameter database typed in, OK). Before Open APEX Map Document opens the new project's .mxd, the
    ' project is given what the delineation and the overlay leave in it (the Slope raster; the land use class count in
    ' MasterProgress, which enables Define Subareas and Subarea Analysis Reports; the slope and hru_temp tables), so that
    ' Land Use and Soil Definition, Define Subareas and the reports load. Save APEX Project opens no form: it writes the project's .mxd.
    <Fact>
    Public Sub EveryItemOfThe001MenusOpensItsForm()
        Dim host As New Host(AppDomain.CurrentDomain.BaseDirectory)
        host.Start()
        Dim root As String = Path.Combine(Path.GetTempPath(), "apexwalk" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim dir As String = root & "/Walk"
        Directory.CreateDirectory(dir)
        Dim db As String = dir & "/Walk.mdb"
        Dim mxd As String = dir & "/Walk.mxd"
        Try
            Dim menus As List(Of HostMenu) = host.RootMenus().Take(3).ToList()
            Assert.Equal(New String() {"APEX Project Setup", "APEX Subarea Delineation", "Subarea Analysis"}, menus.Select(Function(m) m.Caption).ToArray())
            Dim expected As New Dictionary(Of String, String()) From {
                {"APEX.comProjectNew", {"frmProjectSetUp"}},
                {"APEX.comMxdOpen", {"Open APEX Map Document"}},
                {"APEX.comSaveProj", {}},
                {"APEX.comProjectCopy", {"frmProjectCopy"}},
                {"APEX.comProjectDelete", {"frmProjectDelete"}},
                {"APEX.cmdHelp", {"frmHelpMain"}},
                {"APEX.comAbout", {"frmAbout"}},
                {"APEX.comAutoDelin", {"frmMain"}},
                {"APEX.comIntSwatAutoDelin", {"frmMainSwatApex"}},
                {"APEX.comWdReports", {"frmReports"}},
                {"APEX.comApexLUSoils", {"frmLULS"}},
                {"APEX.comApexSA", {"frmApexDef"}},
                {"APEX.cmdSaReports1", {"frmSAReports"}}}
            Dim items As List(Of HostMenuItem) = menus.SelectMany(Function(m) Leaves(m)).ToList()
            Assert.Equal(expected.Keys.ToArray(), items.Select(Function(i) i.ProgId).ToArray())
            For Each it As HostMenuItem In items
                Dim cmd As ICommand = CType(it.Item.Command, ICommand)
                Dim dialog As Func(Of Form, Boolean) = Nothing
                Select Case it.ProgId
                    Case "APEX.comProjectNew"
                        dialog = Function(f)
                                     If f.Name <> "frmProjectSetUp" Then Return False
                                     Ctl(Of TextBox)(f, "txtOpenPath").Text = dir.Replace("/", "\")
                                     Ctl(Of TextBox)(f, "txtRasterGDB").Text = "RasterStore"
                                     Ctl(Of TextBox)(f, "txtAPEXGDB").Text = Path.Combine(host.Folder, "Databases", "APEX.mdb")
                                     Ctl(Of Button)(f, "cmdOk").PerformClick()
                                     Return True
                                 End Function
                    Case "APEX.comMxdOpen"
                        Assert.False(items.First(Function(i) i.ProgId = "APEX.cmdSaReports1").IsEnabled(), "Subarea Analysis Reports is enabled before the overlay")
                        Assert.False(items.First(Function(i) i.ProgId = "APEX.comApexSA").IsEnabled(), "Define Subareas is enabled before the overlay")
                        ' What the delineation (Slope raster) and the overlay (class count, slope classes, subarea choices)
                        ' leave in the project, as frmLULS writes them, so that the forms that read them load.
                        Exec(db, "UPDATE MasterProgress SET NumLuClasses = 3, DoneWSDDel = 1",
                             "CREATE TABLE hru_temp (SUBBASIN INTEGER, LANDUSE TEXT(50), SOIL TEXT(50), SLP TEXT(50))",
                             "INSERT INTO hru_temp VALUES (1, 'CORN', 'USERLOAM', '0-2')",
                             "CREATE TABLE slope (SlopeClass INTEGER, SlopeLo DOUBLE, SlopeHi DOUBLE, SlopeName TEXT(12))",
                             "INSERT INTO slope VALUES (1, 0, 2, '0-2')")
                        Exec(dir & "/RasterStore.mdb", "CREATE TABLE IF NOT EXISTS GDB_Raster (Name TEXT PRIMARY KEY, Data TEXT)",
                             "INSERT INTO GDB_Raster VALUES ('Slope', 'ncols 2" & vbLf & "nrows 2" & vbLf & "xllcorner 0" & vbLf & "yllcorner 0" & vbLf & "cellsize 100" & vbLf & "NODATA_value -9999" & vbLf & "1.0 2.0" & vbLf & "1.5 0.5" & vbLf & "')")
                        dialog = Function(f)
                                     If f.Text <> "Open APEX Map Document" Then Return False
                                     PickFile(f, mxd)
                                     Return True
                                 End Function
                    Case "APEX.comSaveProj"
                        File.Delete(mxd)
                End Select
                Assert.True(it.IsEnabled(), it.ProgId & " is not enabled")
                Dim s As Shown = Click(cmd, dialog)
                Assert.True(expected(it.ProgId).SequenceEqual(s.Forms), it.ProgId & " opened " & String.Join(", ", s.Forms) & " (errors: " & String.Join(" | ", s.Errors) & ")")
                Assert.True(s.Errors.Count = 0, it.ProgId & ": " & String.Join(" | ", s.Errors) & " (messages: " & String.Join(" | ", s.Messages) & ")")
                If it.ProgId = "APEX.comProjectNew" Then
                    Assert.Equal(New String() {"Save current document?", "Project setup is done."}, s.Messages.ToArray())
                    Assert.True(File.Exists(db), "no project database")
                Else
                    ' (The host's file window may first say that the folder it last showed is gone.)
                    Assert.True(s.Messages.All(Function(m) it.ProgId = "APEX.comMxdOpen" AndAlso m.EndsWith("does not exist. Please verify that you have entered the correct directory name.")), it.ProgId & ": " & String.Join(" | ", s.Messages))
                End If
                If it.ProgId = "APEX.comSaveProj" Then Assert.True(File.Exists(mxd), "the project map document was not saved")
            Next
        Finally
            host.Shutdown()
            SqliteConnection.ClearAllPools()
            Try
                Directory.Delete(root, True)
            Catch
            End Try
        End Try
    End Sub

    ' The two menus of part 2 and the single edit commands that only the host's customize list shows, on a
    ' project as part 1 leaves it (InputsProject) with the point-source table its subarea definition writes. Weather
    ' Inputs, Write Default Inputs, Write APEX Input Files and Run APEX Model are answered with OK (every item selected),
    ' which enables the items that wait for them.
    <Fact>
    Public Sub EveryItemOfThe002MenusAndEveryEditCommandOpensItsForm()
        Using p As New InputsProject()
            p.Exec("CREATE TABLE IF NOT EXISTS pp (OID INTEGER PRIMARY KEY, SUBAREA DOUBLE, PESTID DOUBLE)",
                   "INSERT OR IGNORE INTO pp VALUES (1, 1, 0)")
            Dim menus As List(Of HostMenu) = p.Host.RootMenus().Skip(3).ToList()
            Assert.Equal(New String() {"APEX Input Files", "Run APEX Model"}, menus.Select(Function(m) m.Caption).ToArray())
            Dim items As List(Of HostMenuItem) = menus.SelectMany(Function(m) Leaves(m)).ToList()
            Dim onMenus As New HashSet(Of Object)(items.Select(Function(i) i.Item.Command))
            Dim expected As New Dictionary(Of String, String) From {
                {"APEX_Inputs.cmdEditDatabases", "frmSelectDatabase"},
                {"APEX_Inputs.cmdWeatherInputs", "frmWeather"},
                {"APEX_Inputs.cmdPointSourceApex", "frmSelPtSrc"},
                {"APEX_Inputs.cmdWriteDefaults", "frmWriteDefaults"},
                {"APEX_Inputs.cmdEditApexInputs", "frmSelectDatabase"},
                {"APEX_Inputs.cmdWriteFiles", "frmWriteApexFiles"},
                {"APEX_Inputs.cmdRunApex", "frmRunApex"},
                {"APEX_Inputs.cmdApexOutput", "frmApexOutput"},
                {"APEX_Inputs.cmdSetDefaultApexSim", "frmSetDefaultSim"}}
            Assert.Equal(expected.Keys.ToArray(), items.Select(Function(i) i.ProgId).ToArray())
            ' The items that wait for a step of the project.
            For Each id As String In New String() {"APEX_Inputs.cmdWriteDefaults", "APEX_Inputs.cmdEditApexInputs", "APEX_Inputs.cmdWriteFiles"}
                Assert.False(items.First(Function(i) i.ProgId = id).IsEnabled(), id & " is enabled before its step")
            Next
            ' The message each step ends with.
            Dim done As New Dictionary(Of String, String) From {
                {"APEX_Inputs.cmdWeatherInputs", "Weather stations successfully imported."},
                {"APEX_Inputs.cmdWriteDefaults", "Done"},
                {"APEX_Inputs.cmdWriteFiles", "APEX file writing completed."},
                {"APEX_Inputs.cmdRunApex", "APEX run successful."}}
            For Each it As HostMenuItem In items
                Dim dialog As Func(Of Form, Boolean) = Nothing
                Select Case it.ProgId
                    Case "APEX_Inputs.cmdWeatherInputs"
                        dialog = Function(f)
                                     If f.Name <> "frmWeather" Then Return False
                                     Ctl(Of Button)(f, "cmdOK").PerformClick()
                                     Return True
                                 End Function
                    Case "APEX_Inputs.cmdWriteDefaults", "APEX_Inputs.cmdWriteFiles"
                        dialog = Function(f)
                                     If f.Name <> expected(it.ProgId) Then Return False
                                     Ctl(Of Button)(f, "cmdSelAll").PerformClick()
                                     Ctl(Of Button)(f, "cmdOK").PerformClick()
                                     f.Close()
                                     Return True
                                 End Function
                    Case "APEX_Inputs.cmdRunApex"
                        dialog = Function(f)
                                     If f.Name <> "frmRunApex" Then Return False
                                     Ctl(Of Button)(f, "cmdOK").PerformClick()
                                     f.Close()
                                     Return True
                                 End Function
                End Select
                Reopen(p)
                Assert.True(it.IsEnabled(), it.ProgId & " is not enabled")
                Dim s As Shown = Click(CType(it.Item.Command, ICommand), dialog)
                Assert.True(New String() {expected(it.ProgId)}.SequenceEqual(s.Forms), it.ProgId & " opened " & String.Join(", ", s.Forms) & " (errors: " & String.Join(" | ", s.Errors) & ")")
                Assert.True(s.Errors.Count = 0, it.ProgId & ": " & String.Join(" | ", s.Errors) & " (messages: " & String.Join(" | ", s.Messages) & ")")
                ' The project has a point source without loadings: the run says so (its own message) and goes on.
                Assert.Equal(If(done.ContainsKey(it.ProgId), {done(it.ProgId)}, New String() {}), s.Messages.Where(Function(m) m <> "Index was outside the bounds of the array.").ToArray())
            Next
            ' The single edit commands: every command of part 2 that no menu holds.
            Dim edits As List(Of ESRI.ArcGIS.Framework.CommandItem) = p.Host.CommandsByCategory().Values.SelectMany(Function(l) l).Where(Function(c) c.Command.GetType().Assembly.GetName().Name = "APEX_Inputs" AndAlso Not onMenus.Contains(c.Command)).ToList()
            Dim editors As New Dictionary(Of String, String) From {
                {"cmdContEdit", "frmContEdit"}, {"cmdCropEdit", "frmCropEdit"}, {"cmdFertEdit", "frmFertEdit"},
                {"cmdHerdEdit", "frmHerdEdit"}, {"cmdSiteEdit", "frmSiteEdit"}, {"cmdSoilsEdit", "frmSoilsEdit"},
                {"cmdSubAreaEdit", "frmSubAreaEdit"}, {"cmdTillEdit", "frmTillEdit"}, {"cmdWeatherEdit", "frmWeatherEdit"},
                {"cmdWindEdit", "frmWindEdit"}}
            Assert.Equal(editors.Keys.OrderBy(Function(k) k).ToArray(), edits.Select(Function(c) c.Command.GetType().Name).OrderBy(Function(k) k).ToArray())
            For Each c In edits
                Reopen(p)
                Dim name As String = c.Command.GetType().Name
                Assert.True(CType(c.Command, ICommand).Enabled, name & " is not enabled")
                Dim s As Shown = Click(CType(c.Command, ICommand))
                Assert.True(New String() {editors(name)}.SequenceEqual(s.Forms), name & " opened " & String.Join(", ", s.Forms) & " (errors: " & String.Join(" | ", s.Errors) & ")")
                Assert.True(s.Errors.Count = 0, name & ": " & String.Join(" | ", s.Errors) & " (messages: " & String.Join(" | ", s.Messages) & ")")
                Assert.True(s.Messages.Count = 0, name & ": " & String.Join(" | ", s.Messages))
            Next
        End Using
    End Sub

    ' Part 2 stays loaded for the tests that follow: its run flag goes back to its value at the program's start, so
    ' that Save APEX Model Output waits for a run of their own.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim inputs As Assembly = AppDomain.CurrentDomain.GetAssemblies().FirstOrDefault(Function(a) a.GetName().Name = "APEX_Inputs")
        If inputs IsNot Nothing Then inputs.GetType("APEX_Inputs.mGlobals_Input").GetField("bApexRun").SetValue(Nothing, False)
    End Sub
End Class
