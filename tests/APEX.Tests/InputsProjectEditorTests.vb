' Edit APEX inputs for the project-input editors the other editor tests leave out (soils, print, parm), each opened as a user
' opens it: Edit APEX Inputs and the table picked in the selection window, after Write Default Inputs.
Public Class InputsProjectEditorTests

    ' Soils editor: a component value and a layer value of the first soil, edited and saved, are in
    ' APEXSOIL_COMP and APEXSOIL_LAYER when the editor closes.
    <Fact>
    Public Sub SoilsEditorWritesTheComponentAndLayerTables()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            Dim snam As String = Nothing
            p.Edit("APEX_Inputs.cmdEditApexInputs", "APEX Soils", Sub(f)
                                                                      snam = InputsProject.Ctl(Of ListBox)(f, "lstSNAM").Text
                                                                      InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                      InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtSALB"), "0.33")
                                                                      InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtBD"), "1.44")
                                                                      InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                      InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                  End Sub)
            Dim comp As DataRow = p.Rows("SELECT SID, SALB FROM APEXSOIL_COMP WHERE SNAM = '" & snam & "'")(0)
            Assert.Equal(0.33, CDbl(comp("SALB")))
            Assert.Equal(1.44, CDbl(p.Rows("SELECT BD FROM APEXSOIL_LAYER WHERE SID = " & CInt(comp("SID")) & " ORDER BY LAYER")(0)(0)))
        End Using
    End Sub

    ' Print editor: an output file added to the KFL list is a KFL row of tblAPEXPRNT after Save, with its
    ' file number and the next ID.
    <Fact>
    Public Sub PrintEditorAddsAnOutputFileToThePrintTable()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            p.Exec("DELETE FROM tblAPEXPRNT WHERE PARM = 'KFL' AND VarName = 'RCH'")
            p.Edit("APEX_Inputs.cmdEditApexInputs", "APEX Print", Sub(f)
                                                                      InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                      InputsProject.Ctl(Of ListBox)(f, "lstOutfile").SelectedItem = "RCH"
                                                                      InputsProject.Ctl(Of Button)(f, "cmdAddKFL").PerformClick()
                                                                      InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                      InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                  End Sub)
            Dim kfl As DataRow = p.Rows("SELECT ID, VarNum FROM tblAPEXPRNT WHERE PARM = 'KFL' AND VarName = 'RCH'")(0)
            Assert.Equal(2, CInt(kfl("VarNum")))
            Assert.Equal(CInt(p.Rows("SELECT MAX(ID) FROM tblAPEXPRNT")(0)(0)), CInt(kfl("ID")))
        End Using
    End Sub

    ' Print editor: Cancel Edits ends editing, so Remove, pressed then for the entry picked while editing,
    ' leaves the print table as it is.
    <Fact>
    Public Sub PrintEditorRemovesNothingAfterCancelEdits()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            p.Edit("APEX_Inputs.cmdEditApexInputs", "APEX Print", Sub(f)
                                                                      InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                      InputsProject.Ctl(Of ListBox)(f, "lstKFL").SelectedItem = "RCH"
                                                                      InputsProject.Ctl(Of Button)(f, "cmdCancelEdit").PerformClick()
                                                                      InputsProject.Ctl(Of Button)(f, "cmdRmKFL").PerformClick()
                                                                      InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                  End Sub)
            Assert.Single(p.Rows("SELECT ID FROM tblAPEXPRNT WHERE PARM = 'KFL' AND VarName = 'RCH'"))
        End Using
    End Sub
End Class
