Imports ArcMap

' The host starts the extension and builds the toolbar with the five root menus of both parts.
Public Class StartTests
    <Fact>
    Public Sub HostStartLoadsExtensionAndTheFiveMenusWithTheirItems()
        Dim host As New Host(AppDomain.CurrentDomain.BaseDirectory)
        host.Start()
        Try
            Assert.Empty(host.Errors)
            ' Assert.Equal compares the arrays element by element, so both assemblies must load
            ' and in exactly this order.
            Assert.Equal(New String() {"APEX.dll", "APEX_Inputs.dll"}, host.LoadedAssemblies.ToArray())
            Dim menus As List(Of HostMenu) = host.RootMenus()
            ' The captions are likewise compared in order, so reordering the menus fails the test.
            Assert.Equal(New String() {"APEX Project Setup", "APEX Subarea Delineation", "Subarea Analysis", "APEX Input Files", "Run APEX Model"},
                         menus.Select(Function(m) m.Caption).ToArray())
            For Each m As HostMenu In menus
                Assert.NotEmpty(m.Items)
                For Each it As HostMenuItem In m.Items
                    ' The message carries the menu caption, ProgId and LoadError, so an item whose
                    ' object was never created reports why.
                    Assert.True(it.Item IsNot Nothing, m.Caption & ": " & it.ProgId & " " & it.LoadError)
                Next
            Next
        Finally
            ' Being in Finally, Shutdown runs even when an assertion above throws.
            host.Shutdown()
        End Try
    End Sub
End Class
