Imports System.Reflection
Imports ArcMap

' Jobs 1-8 and 15 of part 1 (menu "APEX Project Setup"): projects made, opened, saved, copied and deleted in a temporary
' folder through the commands the host finds by ProgId and the windows they open; help, about and the installers.
Public Class ProjectTests

    ' Start-up writes the install folder (ApexAppPath); shut-down clears the current-project key.
    <Fact>
    Public Sub StartUpWritesTheAppPathAndShutDownClearsTheProjectKey()
        ProjectSession.ProjectKey = "/somewhere/Old.mdb"
        Dim host As New Host(AppDomain.CurrentDomain.BaseDirectory)
        host.Start()
        Assert.Equal(host.Folder.TrimEnd("/"c) & "/", ProjectSession.AppValue("ApexAppPath"))
        host.Shutdown()
        Assert.Equal("", ProjectSession.ProjectKey)
    End Sub

    ' The folder tree, the project database with its MasterProgress row, the raster database, the map document,
    ' and the project made current (project key, ApexProjDB).
    <Fact>
    Public Sub NewProjectMakesFoldersDatabasesAndMapDocument()
        Using s As New ProjectSession()
            Dim dir As String = s.Root & "/Basin1"
            Directory.CreateDirectory(dir)
            Assert.Equal(New String() {"Save current document?", "Project setup is done."}, s.NewProject(dir).ToArray())
            For Each d As String In New String() {"Watershed/Grid", "Watershed/Shapes", "Watershed/Tables", "Watershed/text", "Watershed/Temp", "Temp",
                                                  "Scenarios/Default/Scen", "Scenarios/Default/TablesIn", "Scenarios/Default/TablesOut", "Scenarios/Default/TxtInOut"}
                Assert.True(Directory.Exists(Path.Combine(dir, d)), d)
            Next
            Dim row As DataRow = ProjectSession.Rows(dir & "/Basin1.mdb", "SELECT * FROM MasterProgress")(0)
            Assert.Equal(dir, CStr(row("WorkDir")).Replace("\", "/"))
            Assert.Equal("RasterStore", row("RasterGDB"))
            Assert.Equal(s.ParamDb, CStr(row("ApexGDB")).Replace("\", "/"))
            Assert.Equal(0, CInt(row("DoneWSDDel")))
            Assert.True(File.Exists(dir & "/RasterStore.mdb"))
            Assert.True(File.Exists(dir & "/Basin1.mxd"))
            Assert.Equal(dir & "/Basin1.mdb", ProjectSession.ProjectKey)
            Assert.Equal(dir & "/Basin1.mdb", ProjectSession.AppValue("ApexProjDB"))
        End Using
    End Sub

    ' Error path: OK with no folder or database names is refused and nothing is made.
    <Fact>
    Public Sub NewProjectWithoutAFolderIsRefused()
        Using s As New ProjectSession()
            Dim messages As List(Of String) = s.Click("APEX.comProjectNew", Sub(f)
                                                                                ProjectSession.Ctl(Of Button)(f, "cmdOk").PerformClick()
                                                                                ProjectSession.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                            End Sub)
            Assert.StartsWith("Please specify project directory", messages(1))
            Assert.Empty(Directory.GetFileSystemEntries(s.Root))
        End Using
    End Sub

    ' Error path: a second project in a folder that holds one is refused; the first stays as it was.
    <Fact>
    Public Sub NewProjectWhereOneExistsIsRefused()
        Using s As New ProjectSession()
            Dim dir As String = s.Root & "/Basin1"
            Directory.CreateDirectory(dir)
            s.NewProject(dir)
            Dim messages As List(Of String) = s.NewProject(dir, "OtherRaster")
            Assert.Contains("already exists", messages(1))
            Assert.False(File.Exists(dir & "/OtherRaster.mdb"))
            Assert.Equal("RasterStore", ProjectSession.Rows(dir & "/Basin1.mdb", "SELECT RasterGDB FROM MasterProgress")(0)(0))
        End Using
    End Sub

    ' The picked map document is opened in the host and its project becomes the current one.
    <Fact>
    Public Sub OpenProjectMakesItCurrent()
        Using s As New ProjectSession()
            Dim dir1 As String = s.Root & "/Basin1", dir2 As String = s.Root & "/Basin2"
            Directory.CreateDirectory(dir1)
            Directory.CreateDirectory(dir2)
            s.NewProject(dir1)
            s.NewProject(dir2)
            Assert.Equal(dir2 & "/Basin2.mdb", ProjectSession.ProjectKey)
            Using answerer As New ModalAnswerer(Sub(f) ProjectSession.PickFile(f, dir1 & "/Basin1.mxd"))
                CType(s.Host.FindCommand("APEX.comMxdOpen"), ESRI.ArcGIS.SystemUI.ICommand).OnClick()
                Assert.Empty(answerer.Messages)
            End Using
            Assert.Equal(dir1 & "/Basin1.mxd", CType(s.Host.Application.Document, ESRI.ArcGIS.ArcMapUI.MxDocument).FilePath.Replace("\", "/"))
            Assert.Equal(dir1 & "/Basin1.mdb", ProjectSession.ProjectKey)
            Assert.Equal(dir1 & "/Basin1.mdb", ProjectSession.AppValue("ApexProjDB"))
        End Using
    End Sub

    ' The project's map document is written again.
    <Fact>
    Public Sub SaveProjectWritesTheMapDocument()
        Using s As New ProjectSession()
            Dim dir As String = s.Root & "/Basin1"
            Directory.CreateDirectory(dir)
            s.NewProject(dir)
            File.Delete(dir & "/Basin1.mxd")
            Assert.Empty(s.Click("APEX.comSaveProj"))
            Assert.True(File.Exists(dir & "/Basin1.mxd"))
        End Using
    End Sub

    ' The current project (the form's default source) is copied to the picked folder, and the copy's
    ' MasterProgress names its own folder. A destination already holding a file of the project (its raster database) is
    ' first refused before anything is copied.
    <Fact>
    Public Sub CopyProjectCopiesFoldersAndFiles()
        Using s As New ProjectSession()
            Dim dir As String = s.Root & "/Basin1", dest As String = s.Root & "/Copy1"
            Directory.CreateDirectory(dir)
            Directory.CreateDirectory(dest)
            File.WriteAllText(dest & "/RasterStore.mdb", "")
            s.NewProject(dir)
            Dim copyToDest As Action(Of Form) = Sub(f)
                                                    If f.Name = "frmProjectCopy" Then
                                                        ProjectSession.Ctl(Of Button)(f, "cmdBrowseDestinationGDB").PerformClick()
                                                        ProjectSession.Ctl(Of Button)(f, "cmdCopy").PerformClick()
                                                    Else
                                                        ProjectSession.PickFolder(f, dest)
                                                    End If
                                                End Sub
            Dim messages As List(Of String) = s.Click("APEX.comProjectCopy", copyToDest)
            Assert.Contains("already contains ""RasterStore.mdb""", messages(0))
            Assert.Equal(New String() {dest & "/RasterStore.mdb"}, Directory.GetFileSystemEntries(dest))
            File.Delete(dest & "/RasterStore.mdb")
            messages = s.Click("APEX.comProjectCopy", copyToDest)
            Assert.Equal(New String() {"Project Copy Completed!"}, messages.ToArray())
            Assert.True(Directory.Exists(dest & "/Watershed/Grid"))
            Assert.True(Directory.Exists(dest & "/Scenarios/Default/TxtInOut"))
            Assert.True(File.Exists(dest & "/Basin1.mxd"))
            Assert.True(File.Exists(dest & "/RasterStore.mdb"))
            Assert.Equal(dest, CStr(ProjectSession.Rows(dest & "/Basin1.mdb", "SELECT WorkDir FROM MasterProgress")(0)(0)).Replace("\", "/"))
            Assert.Equal(dir, CStr(ProjectSession.Rows(dir & "/Basin1.mdb", "SELECT WorkDir FROM MasterProgress")(0)(0)).Replace("\", "/"))
        End Using
    End Sub

    ''' <summary>
    ''' Delete APEX Project from the host's window on the picked folder and project database, OK, and Cancel when the form
    ''' stays open (no folder or project database picked when <paramref name="dir"/> or <paramref name="db"/> is Nothing);
    ''' returns the texts of the message boxes. The host's window answers again afterwards.
    ''' </summary>
    Private Shared Function DeleteProject(ByVal s As ProjectSession, ByVal dir As String, ByVal db As String) As List(Of String)
        Using w As New MainForm(s.Host)
            w.Show()
            Dim messages As List(Of String) = s.Click("APEX.comProjectDelete", Sub(f)
                                                                                   Select Case f.Name
                                                                                       Case "frmProjectDelete"
                                                                                           If dir IsNot Nothing Then ProjectSession.Ctl(Of Button)(f, "cmdBrowsePrjDir").PerformClick()
                                                                                           If db IsNot Nothing Then ProjectSession.Ctl(Of Button)(f, "cmdBrowseOutGDB").PerformClick()
                                                                                           ProjectSession.Ctl(Of Button)(f, "cmdOk").PerformClick()
                                                                                           If f.Visible Then ProjectSession.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                                       Case Else
                                                                                           If f.Text = "Browse For Folder" Then ProjectSession.PickFolder(f, dir) Else ProjectSession.PickFile(f, db)
                                                                                   End Select
                                                                               End Sub)
            Assert.True(w.Enabled, "The host's window stays disabled.")
            Return messages
        End Using
    End Function

    ' With no current project (no key: a user who never opened one), the project's databases, map document
    ' and folders are deleted.
    <Fact>
    Public Sub DeleteProjectRemovesItsDatabasesDocumentAndFolders()
        Using s As New ProjectSession()
            Dim dir As String = s.Root & "/Basin1"
            Directory.CreateDirectory(dir)
            s.NewProject(dir)
            ProjectSession.ProjectKey = Nothing
            ' No project folder picked: nothing is deleted, and no deletion is reported.
            Assert.Empty(DeleteProject(s, Nothing, dir & "/Basin1.mdb"))
            Assert.Equal(New String() {"Project Deleted!"}, DeleteProject(s, dir, dir & "/Basin1.mdb").ToArray())
            Assert.Empty(Directory.GetFileSystemEntries(dir))
        End Using
    End Sub

    ' Error path: the open project is not deleted.
    <Fact>
    Public Sub DeleteTheOpenProjectIsRefused()
        Using s As New ProjectSession()
            Dim dir As String = s.Root & "/Basin1"
            Directory.CreateDirectory(dir)
            s.NewProject(dir)
            ' The project database box left empty: OK says the project can't be deleted.
            Assert.Equal(New String() {"You do not have proper permissions to delete this APEX project."}, DeleteProject(s, dir, Nothing).ToArray())
            Dim messages As List(Of String) = DeleteProject(s, dir, dir & "/Basin1.mdb")
            Assert.Equal(1, messages.Count)
            Assert.StartsWith("The project you have selcted is already open.", messages(0))
            Assert.True(File.Exists(dir & "/Basin1.mdb"))
            Assert.True(Directory.Exists(dir & "/Watershed/Grid"))
        End Using
    End Sub

    ' The help window opens (the manual is not installed) at the start of the document.
    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        Using s As New ProjectSession()
            Assert.Empty(s.Click("APEX.cmdHelp"))
            Dim help As Form = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "frmHelpMain")
            Try
                Assert.True(help.Visible)
                Assert.Equal("ArcAPEX Help", help.Text)
                Assert.Contains("Start of the document", help.Controls(0).Controls(0).Text)
            Finally
                help.Close()
            End Try
        End Using
    End Sub

    ' The about box opens as a dialog.
    <Fact>
    Public Sub AboutShowsTheAboutBox()
        Using s As New ProjectSession()
            Dim shown As New List(Of String)
            Using answerer As New ModalAnswerer(Sub(f)
                                                    shown.Add(f.Name)
                                                    f.Close()
                                                End Sub)
                CType(s.Host.FindCommand("APEX.comAbout"), ESRI.ArcGIS.SystemUI.ICommand).OnClick()
            End Using
            Assert.Equal(New String() {"frmAbout"}, shown.ToArray())
        End Using
    End Sub

    ' Both installers run to their look-up of the host's registration tool and report that it is missing.
    <Theory>
    <InlineData("APEX", "APEX.ApexInstaller")>
    <InlineData("APEX_Inputs", "APEX_Inputs.Apex_InputsInstaller")>
    Public Sub InstallerReportsTheMissingRegistrationTool(ByVal assemblyName As String, ByVal typeName As String)
        Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, assemblyName & ".dll")
        Dim installer As Object = Activator.CreateInstance(Assembly.LoadFrom(file).GetType(typeName))
        Using answerer As New ModalAnswerer()
            installer.Install(New System.Collections.Hashtable())
            Assert.Single(answerer.Messages)
            Assert.StartsWith("Unable to find 'ESRIRegAsm.exe'", answerer.Messages(0))
        End Using
    End Sub
End Class
