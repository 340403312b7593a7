Public Class InputsDebugTests
    <Fact>
    Public Sub Dbg()
        Dim log As String = "/tmp/jobs002/dbg.txt"
        File.WriteAllText(log, "")
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            For Each it In New String() {"Crop", "Fertilizer", "Pesticide", "Tillage", "Operation Schedules", "User Monthly Weather", "User Monthly Wind", "User Soil"}
                Try
                    Dim m = p.Edit("APEX_Inputs.cmdEditDatabases", it, Sub(f)
                                                                           File.AppendAllText(log, it & ": opened " & f.Name & vbLf)
                                                                           f.Close()
                                                                       End Sub)
                    File.AppendAllText(log, it & ": msgs " & String.Join("|", m) & vbLf)
                Catch ex As Exception
                    File.AppendAllText(log, it & ": FAIL " & ex.Message.Split(vbLf)(0) & vbLf)
                End Try
            Next
            For Each it In New String() {"APEX Control", "APEX Site", "APEX Subarea", "APEX Herd", "APEX Soils", "APEX Print"}
                Try
                    Dim m = p.Edit("APEX_Inputs.cmdEditApexInputs", it, Sub(f)
                                                                            File.AppendAllText(log, it & ": opened " & f.Name & vbLf)
                                                                            f.Close()
                                                                        End Sub)
                    File.AppendAllText(log, it & ": msgs " & String.Join("|", m) & vbLf)
                Catch ex As Exception
                    File.AppendAllText(log, it & ": FAIL " & ex.Message.Split(vbLf)(0) & vbLf)
                End Try
            Next
            For Each c In New String() {"cmdContEdit", "cmdCropEdit", "cmdFertEdit", "cmdHerdEdit", "cmdSiteEdit", "cmdSoilsEdit", "cmdSubAreaEdit", "cmdTillEdit", "cmdWeatherEdit", "cmdWindEdit", "cmdSetDefaultApexSim", "cmdPointSourceApex"}
                Try
                    Dim m = p.Click("APEX_Inputs." & c, Sub(f)
                                                            File.AppendAllText(log, c & ": opened " & f.Name & vbLf)
                                                            f.Close()
                                                        End Sub)
                    File.AppendAllText(log, c & ": msgs " & String.Join("|", m) & vbLf)
                Catch ex As Exception
                    File.AppendAllText(log, c & ": FAIL " & ex.Message.Split(vbLf)(0) & vbLf)
                End Try
            Next
        End Using
    End Sub
End Class
