' Edit reference databases for the reference-database editors the other editor tests leave out (operation schedules, tillage,
' fertilizer, user soils), each opened as a user opens it: Edit Databases and the database picked in the selection
' window, or the editor's own command from the customize list.
Public Class InputsReferenceEditorTests

    ' Operation schedules: a schedule added with the first schedule selected takes the name and description
    ' typed into the two input boxes and a copy of that schedule's operations; Close leaves both in the parameter
    ' database.
    <Fact>
    Public Sub OpscEditorAddsAScheduleWithTheOperationsOfTheSelectedOne()
        Using p As New InputsProject()
            Dim answers As New Queue(Of String)(New String() {"MYOPS", "My schedule"})
            p.Edit("APEX_Inputs.cmdEditDatabases", "Operation Schedules", Sub(f)
                                                                              If f.Name = "frmOpscEdit" Then
                                                                                  InputsProject.Ctl(Of ListBox)(f, "lstOPS_ID").SelectedIndex = 0
                                                                                  InputsProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                                  InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                              Else
                                                                                  ' An input box: the answer typed, then OK.
                                                                                  Dim box As TextBox = AllControls(f).OfType(Of TextBox)().First()
                                                                                  box.Text = answers.Dequeue()
                                                                                  f.DialogResult = DialogResult.OK
                                                                              End If
                                                                          End Sub)
            Dim ops As DataRow = p.Rows("SELECT * FROM tblOPSCCOM WHERE NAME = 'MYOPS'", p.ParamDb)(0)
            Assert.Equal("My schedule", CStr(ops("DESC")))
            Dim copied() As DataRow = p.Rows("SELECT JX1, JX2, JX3, JX4 FROM tblAPEXOPSC WHERE OPS_ID = " & CInt(ops("OPS_ID")) & " ORDER BY OPID", p.ParamDb)
            Dim first() As DataRow = p.Rows("SELECT JX1, JX2, JX3, JX4 FROM tblAPEXOPSC WHERE OPS_ID = 1 ORDER BY OPID", p.ParamDb)
            Assert.NotEmpty(first)
            Assert.Equal(first.Select(Function(r) String.Join(",", r.ItemArray)).ToArray(), copied.Select(Function(r) String.Join(",", r.ItemArray)).ToArray())
        End Using
    End Sub

    ' Tillage database (from the customize list): an edited value is written to the parameter database when
    ' the editor closes.
    <Fact>
    Public Sub TillageEditorWritesTheParameterDatabaseOnClose()
        Using p As New InputsProject()
            Dim tnum As String = Nothing
            p.Click("APEX_Inputs.cmdTillEdit", Sub(f)
                                                  tnum = InputsProject.Ctl(Of TextBox)(f, "txtTNUM").Text
                                                  InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                  InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtPRIC"), "12.5")
                                                  InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                  InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                              End Sub)
            Assert.Equal(12.5, CDbl(p.Rows("SELECT PRIC FROM tblTILLCOM WHERE TNUM = " & tnum, p.ParamDb)(0)(0)))
        End Using
    End Sub

    ' Fertilizer database: an edited value is written to the parameter database when the editor closes.
    <Fact>
    Public Sub FertilizerEditorWritesTheParameterDatabaseOnClose()
        Using p As New InputsProject()
            Dim fert As String = Nothing
            p.Edit("APEX_Inputs.cmdEditDatabases", "Fertilizer", Sub(f)
                                                                     fert = InputsProject.Ctl(Of ListBox)(f, "lstFTNM").Text
                                                                     InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                     InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtFCST"), "2.5")
                                                                     InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                     InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                 End Sub)
            Assert.Equal(2.5, CDbl(p.Rows("SELECT FCST FROM tblFERTCOM WHERE FTNM = '" & fert & "'", p.ParamDb)(0)(0)))
        End Using
    End Sub

    ' User soils: a value edited for the soil picked is written to the usersoil table of the parameter
    ' database by Save, which says so; the other soil keeps its value. A new soil saved under its template's
    ' name (Cancel restores it) is refused. A new soil saved from the prompt when another soil is clicked
    ' goes in, and the soil clicked is the one shown and edited next (answers Yes).
    ' Then (answers No): a new soil added while layer 2 of an edited soil is shown copies the template's
    ' stored layer 1, and a soil clicked after a new one is dropped is updated by Save, not added again.
    <Fact>
    Public Sub UserSoilEditorSavesTheEditedSoil()
        Using p As New InputsProject()
            Dim msgs As List(Of String) = p.Edit("APEX_Inputs.cmdEditDatabases", "User Soil", Sub(f)
                                                                                             InputsProject.Ctl(Of ListBox)(f, "lstSoils").SelectedItem = "USERCLAY"
                                                                                             InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtSOL_ZMX"), "1800")
                                                                                             InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                             InputsProject.Ctl(Of ListBox)(f, "lstSoils").SelectedItem = "USERCLAY"
                                                                                             InputsProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                                             InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                                             InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                             InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtSNAM"), "AAA")
                                                                                             InputsProject.Ctl(Of ListBox)(f, "lstSoils").SelectedItem = "USERLOAM"
                                                                                             InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtSOL_ZMX"), "1700")
                                                                                             InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                             InputsProject.Ctl(Of Button)(f, "cmdExit").PerformClick()
                                                                                         End Sub, DialogResult.Yes)
            Assert.Equal(New String() {"Edits Saved!", "The soil name: USERCLAY already exists in the database.", "Values have been modified, do you want to save new values?", "Edits Saved!", "Edits Saved!"}, msgs.ToArray())
            Dim soils() As DataRow = p.Rows("SELECT SNAM, SOL_ZMX FROM usersoil ORDER BY SNAM", p.ParamDb)
            Assert.Equal(New String() {"AAA 1800", "USERCLAY 1800", "USERLOAM 1700"}, soils.Select(Function(r) CStr(r(0)) & " " & CDbl(r(1))).ToArray())

            p.Edit("APEX_Inputs.cmdEditDatabases", "User Soil", Sub(f)
                                                                    InputsProject.Ctl(Of ListBox)(f, "lstSoils").SelectedItem = "USERLOAM"
                                                                    InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtSOL_Z1"), "210")
                                                                    InputsProject.Ctl(Of ComboBox)(f, "cboLayer").SelectedIndex = 1
                                                                    InputsProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                    InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtSNAM"), "MYLOAM")
                                                                    InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                    InputsProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                    InputsProject.Ctl(Of ListBox)(f, "lstSoils").SelectedItem = "USERCLAY"
                                                                    InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtSOL_ZMX"), "1300")
                                                                    InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                    InputsProject.Ctl(Of Button)(f, "cmdExit").PerformClick()
                                                                End Sub, DialogResult.No)
            soils = p.Rows("SELECT SNAM, SOL_Z1, SOL_ZMX FROM usersoil ORDER BY SNAM", p.ParamDb)
            Assert.Equal(New String() {"AAA 250 1800", "MYLOAM 200 1700", "USERCLAY 250 1300", "USERLOAM 200 1700"}, soils.Select(Function(r) CStr(r(0)) & " " & CDbl(r(1)) & " " & CDbl(r(2))).ToArray())
        End Using
    End Sub

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) New Control() {x}.Concat(AllControls(x)))
    End Function
End Class
