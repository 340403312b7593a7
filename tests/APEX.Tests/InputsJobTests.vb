' Jobs of the input part (menus "APEX Input Files" and "Run APEX Model") on a project as part 1 leaves it, through the
' commands the host finds by ProgId and the forms they open.
Public Class InputsJobTests

    ' The command follows MasterProgress (weather done); the tables come from the Def tables and the GIS tables,
    ' one site and one subarea file per outlet, and the files have each field where its Def row puts it.
    <Fact>
    Public Sub WriteDefaultsBuildsTheInputTablesAndFiles()
        Using p As New InputsProject()
            Assert.False(p.Command("APEX_Inputs.cmdWriteDefaults").Enabled)
            p.Weather()
            Assert.True(p.Command("APEX_Inputs.cmdWriteDefaults").Enabled)
            Assert.False(p.Command("APEX_Inputs.cmdWriteFiles").Enabled)

            Assert.Equal(New String() {"Done"}, p.WriteDefaults().ToArray())

            Assert.True(p.Command("APEX_Inputs.cmdWriteFiles").Enabled)
            Assert.True(p.Command("APEX_Inputs.cmdEditApexInputs").Enabled)
            Assert.Equal(1, CInt(p.Rows("SELECT DoneModelSetup FROM MasterProgress")(0)(0)))
            ' Site of outlet 2: the area-weighted latitude of subbasins 1 (30 ha at 42.1) and 2 (10 ha at 41.9).
            Dim site As DataRow = p.Rows("SELECT * FROM APEXSITE WHERE SITE_ID = 2")(0)
            Assert.Equal(42.05, CDbl(site("YLAT")), 6)
            Assert.Equal("SIT0002.SIT", site("Cmt2"))
            ' Subareas: one file per outlet; routed area negative; soil by SID of the HRU soil; a land use with no
            ' crop gets the BERM schedule; the point source of subbasin 1.
            Dim subs() As DataRow = p.Rows("SELECT * FROM SUBAREA ORDER BY SNUM")
            Assert.Equal(New String() {"SUB0002.SUB", "SUB0002.SUB", "SUB0003.SUB"}, subs.Select(Function(r) CStr(r("SUBFILE"))).ToArray())
            Assert.Equal(New Double() {30, -10, 20}, subs.Select(Function(r) CDbl(r("WSA"))).ToArray())
            Assert.Equal(2, CInt(subs(0)("INPS")))
            Assert.Equal(4, CInt(subs(2)("IOPS")))
            Assert.Equal(1, CInt(subs(0)("IPTS")))
            Assert.Equal(New String() {"    1 SUB0002.SUB", "    2 SUB0003.SUB"}, p.Lines("SUBACOM.DAT"))
            Dim sub2() As String = p.Lines("SUB0002.SUB")
            Dim block As Integer = sub2.Length \ 2
            Assert.Equal("       2", p.DefField(sub2, "tblSUBAREA_Def", "SNUM", block))
            Assert.Equal("  -10.00", p.DefField(sub2, "tblSUBAREA_Def", "WSA", block))
            Assert.Equal("   42.0500", p.DefField(p.Lines("SIT0002.SIT"), "tblAPEXSITE_Def", "YLAT").PadLeft(10))
            Assert.Equal("      30", p.DefField(p.Lines("APEXCONT.DAT"), "tblAPEXCONT_Def", "NBYR"))
            For Each f As String In New String() {"SOILCOM.DAT", "SOL0001.SOL", "OPSCCOM.DAT", "BERM.OPC", "HERD1501.DAT", "PRNT1501.DAT", "APEXFILE.DAT"}
                Assert.True(File.Exists(Path.Combine(p.TxtInOut, f)), f)
            Next
        End Using
    End Sub

    ' Write default inputs without the US soils database, which only the soil options by map unit read: with soils named from the
    ' usersoil table, Write Default Inputs runs every step.
    <Fact>
    Public Sub WriteDefaultsRunsWithoutTheUsSoilsDatabase()
        Dim soils As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Databases", "SWAT_US_Soils.mdb")
        File.Move(soils, soils & ".away")
        Try
            Using p As New InputsProject()
                p.Weather()
                Assert.Equal(New String() {"Done"}, p.WriteDefaults().ToArray())
                Assert.True(File.Exists(Path.Combine(p.TxtInOut, "SOL0001.SOL")))
            End Using
        Finally
            File.Move(soils & ".away", soils)
        End Try
    End Sub

    ' Jobs 21-23: the files of the reference databases are written, the model runs on the written inputs (with the
    ' point-source loadings imported before, and a second point source that has none), and its output is imported and
    ' saved as a named scenario.
    <Fact>
    Public Sub WriteFilesRunAndSaveOutput()
        Using p As New InputsProject()
            p.Exec("INSERT INTO MonitoringPoint VALUES (3, NULL, 0, 0, 31.2, -97.2, 210.0, 'Plant 3', 'P', 3, 400003)", "INSERT INTO pp VALUES (2, 3, 0)")
            p.Weather()
            p.WriteDefaults()
            Assert.False(p.Command("APEX_Inputs.cmdApexOutput").Enabled)
            p.PointSourceLoadings()

            Assert.Equal(New String() {"APEX file writing completed."}, p.WriteFiles().ToArray())
            Dim crop() As String = p.Lines("CROPCOM.DAT")
            Assert.Equal("CORN", p.DefField(crop, "tblCROP_Def", "CPNM").Trim())

            Assert.Equal(New String() {"APEX run successful."}, p.RunApex().ToArray())
            Dim run() As String = p.Lines("APEXRUN.DAT")
            Assert.Equal("SITE2           1      0      0      1      0      0", run(0))
            Assert.StartsWith("XXXXXXXXXX", run(2))
            Assert.True(File.Exists(Path.Combine(p.TxtInOut, "SITE2.SAO")))
            ' The point source of subarea 1 (IPTS 1): its loadings of the simulated years, one line of the 18 values
            ' per day (day of year, year), with its pesticide; that of subarea 3 has no loadings, so no day.
            Assert.Equal(New String() {"    1 1p.PSO", "    3 3p.PSO"}, p.Lines("PSOCOM.DAT"))
            Assert.Equal(6, p.Lines("3p.PSO").Length)
            Assert.EndsWith(" .PSO file Daily Record Subbasin  3in ArcAPEX  interface", p.Lines("3p.PSO")(0))
            Dim pso() As String = p.Lines("1p.PSO")
            Assert.Equal(8, pso.Length)
            Assert.StartsWith(" DAY YEAR        FLOCNST", pso(5))
            Assert.Equal("   1 2000   " & String.Concat(Enumerable.Range(1, 18).Select(Function(i) " " & Format(i, "0.00000E+00"))) & "  1", pso(6))
            Assert.Equal("   2 2000   " & String.Concat(Enumerable.Range(101, 18).Select(Function(i) " " & Format(i, "0.00000E+00"))) & "  1", pso(7))

            Assert.True(p.Command("APEX_Inputs.cmdApexOutput").Enabled)
            Dim msgs As List(Of String) = p.Click("APEX_Inputs.cmdApexOutput", Sub(f)
                                                                                  InputsProject.Ctl(Of CheckBox)(f, "chkSAO").Checked = True
                                                                                  InputsProject.Ctl(Of CheckBox)(f, "chkRch").Checked = True
                                                                                  InputsProject.Ctl(Of Button)(f, "cmdImport").PerformClick()
                                                                                  InputsProject.Ctl(Of TextBox)(f, "txtName").Text = "Run1"
                                                                                  InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                  f.Close()
                                                                              End Sub)
            Assert.Equal("Import of APEX files complete.", msgs(0))
            Dim outDb As String = Path.Combine(p.Folder, "Scenarios", "Default", "TablesOut", "APEXOutput.mdb")
            Assert.NotEmpty(p.Rows("SELECT * FROM sub", outDb))
            Assert.NotEmpty(p.Rows("SELECT * FROM rch", outDb))
            Assert.Equal("APEX0604", p.Lines("output.sub")(1))
            Assert.True(File.Exists(Path.Combine(p.Folder, "Scenarios", "Run1", "TablesIn", "Demo.mdb")))
            Assert.True(File.Exists(Path.Combine(p.Folder, "Scenarios", "Run1", "TxtInOut", "SITE2.SAO")))
            ' Saving under the Default scenario's own name, answering Yes to overwrite: the name is refused and the
            ' Default scenario, the copy's source, stays.
            msgs = p.Click("APEX_Inputs.cmdApexOutput", Sub(f)
                                                            InputsProject.Ctl(Of TextBox)(f, "txtName").Text = "Default"
                                                            InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                            f.Close()
                                                        End Sub, DialogResult.Yes)
            Assert.Equal(New String() {"Please select a different name."}, msgs.ToArray())
            Assert.True(File.Exists(Path.Combine(p.TxtInOut, "SITE2.SAO")))
        End Using
    End Sub
End Class
