' Jobs of the input part (menus "APEX Input Files" and "Run APEX Model") on a project as part 1 leaves it, through the
' commands the host finds by ProgId and the forms they open.
Public Class InputsJobTests

    <Fact>
    Public Sub WriteDefaultsFollowsTheProjectAndWritesTablesAndFiles()
        Using p As New InputsProject()
            Assert.False(p.Command("APEX_Inputs.cmdWriteDefaults").Enabled)
            p.Weather()
            Assert.True(p.Command("APEX_Inputs.cmdWriteDefaults").Enabled)
            Assert.False(p.Command("APEX_Inputs.cmdWriteFiles").Enabled)
            Dim msgs As List(Of String) = p.WriteDefaults()
            Assert.Equal(New String() {"Done"}, msgs.ToArray())
            Assert.True(p.Command("APEX_Inputs.cmdWriteFiles").Enabled)
            Assert.True(p.Command("APEX_Inputs.cmdEditApexInputs").Enabled)
        End Using
    End Sub
End Class
