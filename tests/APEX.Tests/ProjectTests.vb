Imports ArcMap

' Jobs 1-8 of part 1 (menu "APEX Project Setup"): projects made, opened, saved, copied and deleted in a temporary folder
' through the commands the host finds by ProgId and the windows they open.
Public Class ProjectTests

    ' Job 2: the folder tree, the project database with its MasterProgress row, the raster database, the map document,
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
End Class
