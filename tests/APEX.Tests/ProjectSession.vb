Imports System.Reflection
Imports ArcMap
Imports Microsoft.Win32
Imports Mono.Data.Sqlite

''' <summary>
''' Test helper for the project jobs of part 1: the host started as a new user starts it, a temporary folder for the
''' projects, and the clicks on the commands with their windows answered as a person would.
''' </summary>
Public NotInheritable Class ProjectSession
    Implements IDisposable

    Public ReadOnly Host As Host
    ''' <summary>An empty temporary folder; the projects are made in folders below it.</summary>
    Public ReadOnly Root As String

    Public Sub New()
        Host = New Host(AppDomain.CurrentDomain.BaseDirectory)
        Host.Start()
        Root = Path.Combine(Path.GetTempPath(), "apexprj" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(Root)
    End Sub

    ''' <summary>Clicks a command of the host (see ModalAnswerer.Click); message boxes get <paramref name="answer"/>.</summary>
    Public Function Click(ByVal progId As String, Optional ByVal dialog As Action(Of Form) = Nothing, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Return ModalAnswerer.Click(CType(Host.FindCommand(progId), ESRI.ArcGIS.SystemUI.ICommand), dialog, Function(t) answer)
    End Function

    ''' <summary>
    ''' A new project as a user makes it: New APEX Project, the project folder picked (which names the project
    ''' database), the raster database named in the folder, the installed parameter database picked, OK.
    ''' Returns the texts of the message boxes.
    ''' </summary>
    Public Function NewProject(ByVal folder As String, Optional ByVal rasterName As String = "RasterStore") As List(Of String)
        Dim files As New Queue(Of String)({folder & "/" & rasterName & ".mdb", ParamDb})
        Return Click("APEX.comProjectNew", Sub(f)
                                               If f.Name = "frmProjectSetUp" Then
                                                   Ctl(Of Button)(f, "cmdBrowseOpenPath").PerformClick()
                                                   Ctl(Of Button)(f, "cmdBrowseRasterGDB").PerformClick()
                                                   Ctl(Of Button)(f, "cmdBrowseSwatGDB").PerformClick()
                                                   Ctl(Of Button)(f, "cmdOk").PerformClick()
                                                   If f.Visible Then f.Close()
                                               ElseIf f.Text = "Browse For Folder" Then
                                                   PickFolder(f, folder)
                                               Else
                                                   PickFile(f, files.Dequeue())
                                               End If
                                           End Sub)
    End Function

    ''' <summary>The installed parameter database.</summary>
    Public ReadOnly Property ParamDb() As String
        Get
            Return Path.Combine(Host.Folder, "Databases", "APEX.mdb")
        End Get
    End Property

    ''' <summary>Types a file path into a file window of the host and presses its Open/Save button.</summary>
    Public Shared Sub PickFile(ByVal f As Form, ByVal file As String)
        f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
    End Sub

    ''' <summary>
    ''' Picks a type in the catalog dialog's list of types (shown where rasters stand beside file kinds) and presses OK;
    ''' False for another window.
    ''' </summary>
    Public Shared Function PickType(ByVal f As Form, ByVal type As String) As Boolean
        Dim types As ListBox = f.Controls.OfType(Of ListBox)().FirstOrDefault()
        If types Is Nothing Then Return False
        types.SelectedItem = type
        f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
        Return True
    End Function

    ''' <summary>Selects a folder in the folder window (Mono's folder dialog) and presses OK.</summary>
    Public Shared Sub PickFolder(ByVal f As Form, ByVal folder As String)
        Dim tree As TreeView = f.Controls.OfType(Of TreeView)().First()
        Dim dlg As FolderBrowserDialog = CType(tree.GetType().GetField("parentDialog", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(tree), FolderBrowserDialog)
        dlg.SelectedPath = folder
        f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
    End Sub

    ''' <summary>A control of a form by name (designer field).</summary>
    Public Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The current-project key that part 1 writes ("(none)" when absent; Nothing deletes it).</summary>
    Public Shared Property ProjectKey() As String
        Get
            Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\ArcGISAPEX")
                If k Is Nothing Then Return "(none)"
                Return CStr(k.GetValue("CurrentProject", "(none)")).Replace("\", "/")
            End Using
        End Get
        Set(ByVal value As String)
            Using k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ArcGISAPEX")
                If value Is Nothing Then k.DeleteValue("CurrentProject", False) Else k.SetValue("CurrentProject", value)
            End Using
        End Set
    End Property

    ''' <summary>A value that part 1 writes into the user's application registry (ApexAppPath, ApexProjDB).</summary>
    Public Shared Function AppValue(ByVal name As String) As String
        Return CStr(System.Windows.Forms.Application.UserAppDataRegistry.GetValue(name, "")).Replace("\", "/")
    End Function

    ''' <summary>The rows of a query on a database (a SQLite file named .mdb).</summary>
    Public Shared Function Rows(ByVal db As String, ByVal sql As String) As DataRow()
        Dim tb As New DataTable
        Using cn As New SqliteConnection("Data Source=" & db)
            cn.Open()
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(tb)
            End Using
        End Using
        Return tb.Select()
    End Function

    ''' <summary>
    ''' What the text viewer (notepad.exe, stubs/Programs/Notepad) that a report button starts was given, read from its
    ''' command line as the viewer joins its arguments; the viewer whose command line names <paramref name="folder"/> is
    ''' closed again. Nothing when none starts within 10 s.
    ''' </summary>
    Public Shared Function ViewerFile(ByVal folder As String) As String
        Dim t As Date = Now
        Do While (Now - t).TotalSeconds < 10
            For Each d As String In Directory.GetDirectories("/proc")
                Dim args As New List(Of String)
                Try
                    args.AddRange(File.ReadAllText(d & "/cmdline").TrimEnd(ChrW(0)).Split(ChrW(0)))
                Catch
                End Try
                Dim i As Integer = args.FindIndex(Function(a) a.EndsWith("NotepadViewer.exe"))
                If i >= 0 AndAlso String.Join(" ", args).Contains(folder) Then
                    Process.GetProcessById(CInt(Path.GetFileName(d))).Kill()
                    Return String.Join(" ", args.Skip(i + 1))
                End If
            Next
            Threading.Thread.Sleep(100)
        Loop
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Shutdown()
        SqliteConnection.ClearAllPools()
        Try
            Directory.Delete(Root, True)
        Catch
        End Try
    End Sub
End Class
