' Jobs of the input part that edit tables (weather stations, the reference databases and the project's input tables)
' and the rules they rest on, through the commands the host finds by ProgId and the forms they open.
Public Class InputsEditorTests

    ' Weather inputs and the nearest-station rule: each subbasin gets the monthly weather and wind station nearest to it, the
    ' files hold just those stations, and MasterProgress records the step.
    <Fact>
    Public Sub WeatherInputsPickTheNearestStations()
        ' The project is built inside Using so it is disposed when the test ends, even when an
        ' assert throws part way.
        Using p As New InputsProject()
            ' The whole message list is compared as an array, so an extra message fails the test
            ' as surely as a missing one.
            Assert.Equal(New String() {"Weather stations successfully imported."}, p.Weather().ToArray())
            ' Ordering by Subbasin lines the rows up with the positional arrays below: index 0 is
            ' subbasin 1, index 2 is subbasin 3.
            Dim sw() As DataRow = p.Rows("SELECT * FROM SubWeather ORDER BY Subbasin")
            ' Subbasins 1 and 2 lie near station 1 (42.0, -93.6), subbasin 3 near station 2 (31.1, -97.3).
            Assert.Equal(New Integer() {1, 1, 2}, sw.Select(Function(r) CInt(r("WpmID"))).ToArray())
            ' The wind station is picked by the same nearest rule, so WindID follows the same 1,
            ' 1, 2 pattern as WpmID.
            Assert.Equal(New Integer() {1, 1, 2}, sw.Select(Function(r) CInt(r("WindID"))).ToArray())
            Dim mp As DataRow = p.Rows("SELECT * FROM MasterProgress")(0)
            ' DoneWeather is 1 once the step has gone through; the test that stops at a missing
            ' daily file expects it to stay 0.
            Assert.Equal(1, CInt(mp("DoneWeather")))
            Assert.Equal("tblWPM1MO_US", mp("WPMOption"))
            ' WPM10604.DAT, read as lines, should hold only the two stations the subbasins were
            ' given above.
            Dim wpm() As String = p.Lines("WPM10604.DAT")
            ' DefField reads the WID field of the first station record, using the field layout
            ' listed in tblWPM1MO_Def.
            Assert.Equal("1", p.DefField(wpm, "tblWPM1MO_Def", "WID").Trim())
            ' The second station's record is read from the line at half the file's length (integer
            ' division), so the test takes the two station records to be equally long: with 2n
            ' lines, station 2 starts at line n.
            Assert.Equal("2", p.DefField(wpm, "tblWPM1MO_Def", "WID", wpm.Length \ 2).Trim())
        End Using
    End Sub

    ' The missing-input rules of job 17: with an observed-data box ticked, an empty Locations Table is not imported, and
    ' a daily station whose file is not beside the station list stops the step with a message, before the daily list
    ' is written.
    <Fact>
    Public Sub WeatherInputsStopAtAMissingStationListOrDailyFile()
        Using p As New InputsProject()
            ' A one-station list with its header row; IA7.DLY is named in it but never written
            ' beside it, so the daily file is missing.
            File.WriteAllText(Path.Combine(p.Folder, "stations.txt"), "WID,FILENAME,LAT,LON,STYR,STMO,STDY,ENYR" & vbLf & "7,IA7.DLY,42.0,-93.6,1990,1,1,2000" & vbLf)
            ' weather reruns the command with a given station list path, so both cases below go
            ' through the same form steps and each returns its own message list.
            Dim weather = Function(stationList As String) p.Click("APEX_Inputs.cmdWeatherInputs", Sub(f)
                                                                                                     ' Ticking chkPcp turns on the observed-data path,
                                                                                                     ' which reads the list named in txtObs.
                                                                                                     InputsProject.UserClick(InputsProject.Ctl(Of CheckBox)(f, "chkPcp"))
                                                                                                     InputsProject.Ctl(Of TextBox)(f, "txtObs").Text = stationList
                                                                                                     InputsProject.Ctl(Of Button)(f, "cmdOK").PerformClick()
                                                                                                     ' The form is closed after OK so Click returns
                                                                                                     ' whatever OK did to the form.
                                                                                                     f.Close()
                                                                                                 End Sub)
            ' With no list path only the last message is checked; earlier messages of the step are
            ' allowed.
            Assert.Equal("Weather Station locations file NOT imported.", weather("").Last())
            Dim msgs As List(Of String) = weather(p.Folder & "\stations.txt")
            ' Exactly one message: the step stops at the missing file and reports nothing after
            ' it.
            Assert.Equal(New String() {"The file IA7.DLY is not found in the APEX project folder."}, msgs.ToArray())
            ' The station list itself was read into tblUserDly before the stop, so WID 7 is there
            ' even though the step failed.
            Assert.Equal(7, CInt(p.Rows("SELECT WID FROM tblUserDly")(0)(0)))
            ' WDLSTCOM.DAT is absent and DoneWeather stays 0, showing the stop came before the
            ' daily list was written and before the step was marked done.
            Assert.False(File.Exists(Path.Combine(p.TxtInOut, "WDLSTCOM.DAT")))
            Assert.Equal(0, CInt(p.Rows("SELECT DoneWeather FROM MasterProgress")(0)(0)))
        End Using
    End Sub

    ' Control editor and the Min/Max rule: a value out of its Def range is refused with a message and the old
    ' value put back; a value in range stays and is written when the editor closes.
    <Fact>
    Public Sub ControlEditorRefusesAValueOutOfItsRange()
        Using p As New InputsProject()
            ' The editor is opened on a project that has run the weather step and then Write
            ' Default Inputs, in that order, as the later editor tests also do.
            p.Weather()
            p.WriteDefaults()
            ' imo and ida are read back from the boxes after typing, to see what each box holds
            ' once the range check has run.
            Dim imo, ida As String
            Dim msgs As List(Of String) = p.Edit("APEX_Inputs.cmdEditApexInputs", "APEX Control", Sub(f)
                                                                                                   ' Edit is pressed first so the boxes take input
                                                                                                   ' before anything is typed.
                                                                                                   InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                                                   ' Tab index 1 holds the IMO and IDA boxes.
                                                                                                   InputsProject.Ctl(Of TabControl)(f, "TabControl1").SelectedIndex = 1
                                                                                                   ' 13 is one past the IMO maximum of 12, so it is
                                                                                                   ' refused and the box shows the old value 1 again.
                                                                                                   InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtIMO"), "13")
                                                                                                   imo = InputsProject.Ctl(Of TextBox)(f, "txtIMO").Text
                                                                                                   ' 15 is in range for IDA and stays in the box.
                                                                                                   InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtIDA"), "15")
                                                                                                   ida = InputsProject.Ctl(Of TextBox)(f, "txtIDA").Text
                                                                                                   InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                                   ' Save comes before Cancel; the table read after
                                                                                                   ' Edit returns shows IMO still 1 and IDA 15.
                                                                                                   InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                                               End Sub)
            ' Only the IMO message appears; the in-range IDA raises none.
            Assert.Equal(New String() {"IMO must be between 1 and 12."}, msgs.ToArray())
            Assert.Equal("1", imo)
            Assert.Equal("15", ida)
            Dim cont As DataRow = p.Rows("SELECT IMO, IDA FROM APEXCONT")(0)
            Assert.Equal(New Integer() {1, 15}, New Integer() {CInt(cont("IMO")), CInt(cont("IDA"))})
            ' A project whose control table has no record yet: the editor opens and closes.
            p.Exec("DELETE FROM APEXCONT")
            ' An empty message list means opening and cancelling with no APEXCONT record shows no
            ' message.
            Assert.Empty(p.Edit("APEX_Inputs.cmdEditApexInputs", "APEX Control", Sub(f) InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()))
        End Using
    End Sub

    ' Crop database, rows read from the parameter database after Exit: a saved value is replaced by the default
    ' table's through Set Default + Save Edits, Cancel Edits undoes an edit, and Add adds a crop with the shown crop's
    ' values, which keeps its name and code.
    <Fact>
    Public Sub CropEditorSetsDefaultsCancelsEditsAndAdds()
        Using p As New InputsProject()
            ' crop captures the name of the crop first shown, which the test does not choose.
            Dim crop As String = Nothing
            ' The queue answers the two InputBoxes of Add in order: the first Dequeue gives the
            ' name, the second the code.
            Dim typed As New Queue(Of String)(New String() {"Winter Wheat", "WWHT"})
            ' The crop count is taken from the parameter database before editing; Add must raise
            ' it by exactly one.
            Dim count As Integer = p.Rows("SELECT * FROM tblCROPCOM", p.ParamDb).Length
            p.Edit("APEX_Inputs.cmdEditDatabases", "Crop", Sub(f)
                                                               ' The lambda is handed every form that opens,
                                                               ' including the InputBoxes, so the form name tells
                                                               ' the editor apart from a prompt.
                                                               If f.Name <> "frmCropEdit" Then
                                                                   ' An InputBox of Add: the name, then the code.
                                                                   InputsProject.TypeInto(f.Controls.OfType(Of TextBox)().Single(), typed.Dequeue())
                                                                   f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                                                                   Return
                                                               End If
                                                               crop = InputsProject.Ctl(Of TextBox)(f, "txtCPNM").Text
                                                               ' Entries starting with cmd are button presses, the
                                                               ' rest are typed into txtWA. Traced: WA is saved as
                                                               ' 41.5, then Set Default and Save replace it with
                                                               ' the default table's value, then 99 is typed and
                                                               ' dropped by Cancel Edit, then Add copies the crop,
                                                               ' and Cancel closes the editor.
                                                               For Each act As String In New String() {"cmdEdit", "41.5", "cmdSave", "cmdEdit", "cmdDefault", "cmdSave", "cmdEdit", "99", "cmdCancelEdit", "cmdAdd", "cmdCancel"}
                                                                   If act.StartsWith("cmd") Then InputsProject.Ctl(Of Button)(f, act).PerformClick() Else InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtWA"), act)
                                                               Next
                                                           End Sub)
            ' Rows are read after Edit returns, that is after the editor's Exit has written them.
            Dim rows() As DataRow = p.Rows("SELECT * FROM tblCROPCOM ORDER BY CNUM", p.ParamDb)
            ' Single demands exactly one row by name, so a duplicate name made by Add would fail
            ' here.
            Dim shown As DataRow = rows.Single(Function(r) CStr(r("CPNM")) = crop)
            Dim added As DataRow = rows.Single(Function(r) CStr(r("CPNM")) = "WWHT")
            Assert.Equal(count + 1, rows.Length)
            ' WA equal to the default table's value shows neither 41.5 nor 99 survived.
            Assert.Equal(CDbl(p.Rows("SELECT WA FROM tblCROPCOM_Default WHERE CPNM = '" & crop & "'", p.ParamDb)(0)(0)), CDbl(shown("WA")))
            ' The crop first shown is Corn, and the added crop keeps the name typed at the first
            ' prompt.
            Assert.Equal(New String() {"Corn", "Winter Wheat"}, New String() {shown("CROPNAME"), added("CROPNAME")})
            ' copied names every column except CNUM, CPNM and CROPNAME, the columns that differ
            ' between the two crops.
            Dim copied = rows(0).Table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).Except({"CNUM", "CPNM", "CROPNAME"})
            ' The values of those columns, in column order, must match between the shown and the
            ' added crop, so Add copied each one, including WA's default.
            Assert.Equal(copied.Select(Function(c) shown(c)), copied.Select(Function(c) added(c)))
        End Using
    End Sub

    ' Crop database: a value typed into a field the crop has blank is saved (leaving the box reads the blank
    ' old value for the range check).
    <Fact>
    Public Sub CropEditorSavesAValueTypedIntoABlankField()
        Using p As New InputsProject()
            ' The parameter database is opened directly, with its path's backslashes turned into
            ' slashes for the Data Source.
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & p.ParamDb.Replace("\", "/"))
                cn.Open()
                ' FTO is blanked for all crops, so whichever crop shows first has the field blank.
                Call New Mono.Data.Sqlite.SqliteCommand("UPDATE tblCROPCOM SET FTO = NULL", cn).ExecuteNonQuery()
            End Using
            Dim crop As String = Nothing
            p.Edit("APEX_Inputs.cmdEditDatabases", "Crop", Sub(f)
                                                               crop = InputsProject.Ctl(Of TextBox)(f, "txtCPNM").Text
                                                               InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                               ' 0.5 must pass the check against the blank old
                                                               ' value and then reach the database through Save and
                                                               ' the editor's close.
                                                               InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtFTO"), "0.5")
                                                               InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                               InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                           End Sub)
            ' The crop's name is put straight into the SQL text between quotes, so the row read is
            ' the crop that was shown.
            Assert.Equal(0.5, CDbl(p.Rows("SELECT FTO FROM tblCROPCOM WHERE CPNM = '" & crop & "'", p.ParamDb)(0)(0)))
        End Using
    End Sub

    ' Subarea editor (from the customize list): choosing a site shows the subareas of the file Write Default
    ' Inputs wrote for it.
    <Fact>
    Public Sub SubareaEditorShowsTheSubareasOfTheChosenSite()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            Dim shown As New List(Of String)
            ' This editor is opened straight from its own command, so Click is used rather than
            ' Edit.
            p.Click("APEX_Inputs.cmdSubAreaEdit", Sub(f)
                                                      Dim lst As ListBox = InputsProject.Ctl(Of ListBox)(f, "lstSNUM")
                                                      For Each site As String In New String() {"Outlet 3", "Outlet 2"}
                                                          ' Outlet 3 is chosen first and Outlet 2 after it, so
                                                          ' a list left over from the first site would show up
                                                          ' in the second reading.
                                                          InputsProject.Ctl(Of ComboBox)(f, "cboSite").SelectedItem = site
                                                          ' GetItemText gives the text each item shows, joined
                                                          ' by commas into one string per site.
                                                          shown.Add(String.Join(",", Enumerable.Range(0, lst.Items.Count).Select(Function(i) lst.GetItemText(lst.Items(i)))))
                                                      Next
                                                      InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                  End Sub)
            ' Outlet 2 showing just 1 and 2 proves the list is refilled for each site rather than
            ' added to.
            Assert.Equal(New String() {"3", "1,2"}, shown.ToArray())
        End Using
    End Sub

    ' Subarea editor: Cancel Edit puts back the herds of the shown subarea, not those of another one.
    <Fact>
    Public Sub SubareaEditorCancelEditShowsTheSubareasOwnHerds()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            ' Each subarea gets herds SNUM and SNUM + 10, so subarea 2's are 2 and 12 and any
            ' other subarea's differ.
            p.Exec("UPDATE SUBAREA SET NY_1 = SNUM, XTP_1 = 0.5, NY_2 = SNUM + 10, XTP_2 = 0.5")
            Dim shown As New List(Of Integer)
            p.Click("APEX_Inputs.cmdSubAreaEdit", Sub(f)
                                                      InputsProject.Ctl(Of ComboBox)(f, "cboSite").SelectedItem = "Outlet 2"
                                                      ' Outlet 2 holds subareas 1 and 2, so index 1 is
                                                      ' subarea 2.
                                                      InputsProject.Ctl(Of ListBox)(f, "lstSNUM").SelectedIndex = 1
                                                      InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                      InputsProject.Ctl(Of Button)(f, "cmdCancelEdit").PerformClick()
                                                      ' The first cell of each herd row is read after
                                                      ' Cancel Edit has refilled the grid.
                                                      For Each r As DataGridViewRow In InputsProject.Ctl(Of DataGridView)(f, "dgHerds").Rows
                                                          shown.Add(CInt(r.Cells(0).Value))
                                                      Next
                                                      InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                  End Sub)
            ' 2 and 12 are subarea 2's herds; subarea 1's would read 1 and 11.
            Assert.Equal(New Integer() {2, 12}, shown.ToArray())
        End Using
    End Sub

    ' A saved scenario becomes the default one: its TxtInOut replaces Default's and its project database the
    ' project's.
    <Fact>
    Public Sub SetDefaultSimulationCopiesTheScenarioBack()
        Using p As New InputsProject()
            ' The scenario is laid out as Scenarios\Run1 with a TxtInOut and a TablesIn folder
            ' beside each other.
            Dim run1 As String = Path.Combine(p.Folder, "Scenarios", "Run1")
            Directory.CreateDirectory(Path.Combine(run1, "TxtInOut"))
            Directory.CreateDirectory(Path.Combine(run1, "TablesIn"))
            File.WriteAllText(Path.Combine(run1, "TxtInOut", "APEXCONT.DAT"), "run1")
            ' OLD.DAT in the default TxtInOut checks that the folder is replaced, not merged with
            ' the scenario's.
            File.WriteAllText(Path.Combine(p.TxtInOut, "OLD.DAT"), "old")
            ' Demo.mdb is copied into the scenario before DoneWeather is set to 1, so the
            ' scenario's copy still holds the earlier value.
            File.Copy(Path.Combine(p.Folder, "Demo.mdb"), Path.Combine(run1, "TablesIn", "Demo.mdb"))
            ' DoneWeather 1 in the project database; the final 0 can only come from the scenario's
            ' copy of the database.
            p.Exec("UPDATE MasterProgress SET DoneWeather = 1")
            Dim msgs As List(Of String) = p.Click("APEX_Inputs.cmdSetDefaultApexSim", Sub(f)
                                                                                         Dim lst As ListBox = InputsProject.Ctl(Of ListBox)(f, "lstSims")
                                                                                         ' Run1 is the only simulation listed.
                                                                                         Assert.Equal(New Object() {"Run1"}, lst.Items.Cast(Of Object)().ToArray())
                                                                                         lst.SelectedIndex = 0
                                                                                         InputsProject.Ctl(Of Button)(f, "cmdCopy").PerformClick()
                                                                                         f.Close()
                                                                                     End Sub, DialogResult.Yes)
            Assert.Equal("Simulation 'Run1' copied to default simulation.", msgs.Last())
            Assert.Equal("run1", File.ReadAllText(Path.Combine(p.TxtInOut, "APEXCONT.DAT")))
            ' OLD.DAT is gone, so the default TxtInOut now holds just the scenario's files.
            Assert.False(File.Exists(Path.Combine(p.TxtInOut, "OLD.DAT")))
            ' 0 here shows the project database was replaced by the scenario's copy.
            Assert.Equal(0, CInt(p.Rows("SELECT DoneWeather FROM MasterProgress")(0)(0)))
        End Using
    End Sub

    ' Point-source loadings and the empty-table rule: with no point sources in the project's pp table the dialog says so and lists none.
    <Fact>
    Public Sub PointSourcesWithAnEmptyTableSaySo()
        Using p As New InputsProject()
            ' Emptying pp leaves the project with no point sources.
            p.Exec("DELETE FROM pp")
            Dim msgs As List(Of String) = p.Click("APEX_Inputs.cmdPointSourceApex", Sub(f)
                                                                                       Assert.Empty(InputsProject.Ctl(Of ComboBox)(f, "cboSubbasin").Items)
                                                                                       f.Close()
                                                                                   End Sub)
            ' Exactly one message, and the subbasin list was empty when the form opened.
            Assert.Equal(New String() {"There are no point sources in the watershed."}, msgs.ToArray())
        End Using
    End Sub

    ' A delimited text file of daily loadings with two dates, for the point source of subbasin 1, goes into
    ' TimeSeries under the point's HydroID, 18 rows per date (types 1, 3, ..., 35 from the 18 columns after DATE).
    <Fact>
    Public Sub PointSourceLoadingsImportADelimitedTextFile()
        Using p As New InputsProject()
            ' cols is 1 to 18; the expected values show the file holds 1 to 18 on the first date
            ' and 101 to 118 on the second.
            Dim cols As IEnumerable(Of Integer) = Enumerable.Range(1, 18)
            Dim msgs As List(Of String) = p.PointSourceLoadings()
            Assert.Equal(New String() {"Point source loading complete."}, msgs.ToArray())
            Dim ts() As DataRow = p.Rows("SELECT * FROM TimeSeries ORDER BY TSDateTime, TSTypeID")
            ' 36 rows: 2 dates times 18 loadings per date.
            Assert.Equal(36, ts.Length)
            ' Every row carries one FeatureID, the HydroID of subbasin 1's point.
            Assert.True(ts.All(Function(r) CInt(r("FeatureID")) = 400002))
            ' Sorted by date then type, the first 18 rows are the first date, with TSTypeID 2i + 1
            ' for i from 0 to 17: 1, 3, up to 35.
            Assert.Equal(Enumerable.Range(0, 18).Select(Function(i) 2 * i + 1).ToArray(), ts.Take(18).Select(Function(r) CInt(r("TSTypeID"))).ToArray())
            ' Distinct keeps first-seen order, and the rows are sorted by date, so the two dates
            ' appear in order.
            Assert.Equal(New Date() {#1/1/2000#, #1/2/2000#}, ts.Select(Function(r) CDate(r("TSDateTime"))).Distinct().ToArray())
            ' Values run 1 to 18 then 101 to 118 in type order, so column k after DATE goes to
            ' type 2k − 1: column 18 becomes type 35.
            Assert.Equal(cols.Select(Function(i) CDbl(i)).Concat(cols.Select(Function(i) CDbl(100 + i))).ToArray(), ts.Select(Function(r) CDbl(r("TSValue"))).ToArray())
            ' After loading, the point of subarea 1 carries PESTID 1.
            Assert.Equal(1, CInt(p.Rows("SELECT PESTID FROM pp WHERE SUBAREA = 1")(0)(0)))
        End Using
    End Sub
    ' Site editor (from the customize list) and its rule that the station fractions sum to 1: a grid summing to
    ' 2 is refused; halved, the stations are written into every site.
    <Fact>
    Public Sub SiteEditorWritesTheWeatherStationsWhenTheFractionsSumToOne()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            Dim msgs As List(Of String) = p.Click("APEX_Inputs.cmdSiteEdit", Sub(f)
                                                                                InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                                Dim lst As ListBox = InputsProject.Ctl(Of ListBox)(f, "lstStations")
                                                                                ' The two stations are added in this order, so IA is
                                                                                ' grid row 0 and TX grid row 1.
                                                                                For Each station As String In New String() {"IA: CENTRAL IA", "TX: CENTRAL TX"}
                                                                                    lst.SelectedItem = station
                                                                                    InputsProject.Ctl(Of Button)(f, "cmdAddSta").PerformClick()
                                                                                Next
                                                                                ' The first Save meets the fractions as added, which
                                                                                ' sum to 2, and is refused with the one message.
                                                                                InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                Dim grid As DataGridView = InputsProject.Ctl(Of DataGridView)(f, "dgWeather")
                                                                                ' 0.25 and 0.75 sum to 1, so the second Save goes
                                                                                ' through.
                                                                                grid.Rows(0).Cells(2).Value = 0.25
                                                                                grid.Rows(1).Cells(2).Value = 0.75
                                                                                InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                            End Sub)
            Assert.Equal(New String() {"Weather station area fractions must sum to 1. Please correct and try again."}, msgs.ToArray())
            ' Every site row gets station 1 at 0.25 and station 2 at 0.75, and the third slot
            ' reads 0, left empty.
            For Each site As DataRow In p.Rows("SELECT IWPM_1, FWSA_1, IWPM_2, FWSA_2, IWPM_3 FROM APEXSITE")
                Assert.Equal(New Double() {1, 0.25, 2, 0.75, 0}, site.ItemArray.Select(Function(v) CDbl(v)).ToArray())
            Next
        End Using
    End Sub
    ' Site editor: a site value and a station saved together are both in APEXSITE after Exit, which writes the
    ' site rows again.
    <Fact>
    Public Sub SiteEditorKeepsSavedStationsOnExit()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            Dim msgs As List(Of String) = p.Click("APEX_Inputs.cmdSiteEdit", Sub(f)
                                                                                InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                                ' One station and an ELEV value are put in before a
                                                                                ' single Save.
                                                                                InputsProject.Ctl(Of ListBox)(f, "lstStations").SelectedItem = "IA: CENTRAL IA"
                                                                                InputsProject.Ctl(Of Button)(f, "cmdAddSta").PerformClick()
                                                                                InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtELEV"), "300")
                                                                                InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                            End Sub)
            ' No message: a lone station's fraction already sums to 1.
            Assert.Empty(msgs)
            ' The first site by SITE_ID shows ELEV 300 and station 1 at fraction 1, both kept
            ' after Exit.
            Dim site As DataRow = p.Rows("SELECT ELEV, IWPM_1, FWSA_1 FROM APEXSITE ORDER BY SITE_ID")(0)
            Assert.Equal(New Double() {300, 1, 1}, site.ItemArray.Select(Function(v) CDbl(v)).ToArray())
        End Using
    End Sub
    ' Herd editor: an edited herd is written to the project database when the editor closes; the last parameter of the
    ' definition table (I4) is range-checked; a herd picked by its number (herd 1 of a second owner) is the one edited;
    ' an Add whose owner prompt is cancelled adds no herd; with no herd left, leaving a box, Delete, Edit Herd and Add
    ' throw nothing and add nothing.
    <Fact>
    Public Sub HerdEditorWritesTheProjectDatabaseOnClose()
        Using p As New InputsProject()
            p.Weather()
            p.WriteDefaults()
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & p.ParamDb.Replace("\", "/"))
                cn.Open()
                ' I4 is given a range of 0 to 10, so the 11 typed below is out of range.
                Call New Mono.Data.Sqlite.SqliteCommand("UPDATE tblAPEXHERD_Def SET Min = 0, Max = 10 WHERE Parameter = 'I4'", cn).ExecuteNonQuery()
            End Using
            ' prompts counts the InputBoxes: the first Add is answered with Smith, the second is
            ' cancelled.
            Dim prompts As Integer = 0
            Dim msgs As List(Of String) = p.Edit("APEX_Inputs.cmdEditApexInputs", "APEX Herd", Sub(f)
                                                                                                If f.Name <> "frmHerdEdit" Then
                                                                                                    ' The InputBox of Add: the new owner; the second Add's is cancelled.
                                                                                                    prompts += 1
                                                                                                    If prompts = 2 Then
                                                                                                        f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Cancel").PerformClick()
                                                                                                        Return
                                                                                                    End If
                                                                                                    InputsProject.TypeInto(f.Controls.OfType(Of TextBox)().Single(), "Smith")
                                                                                                    f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                                                                                                    Return
                                                                                                End If
                                                                                                InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                                                InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtNCOW"), "25")
                                                                                                ' 11 is refused and I4 keeps its old 0, while NCOW
                                                                                                ' 25 is kept.
                                                                                                InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtI4"), "11")
                                                                                                InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                                InputsProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                                                ' Index 1 is the herd Add just made, herd 1 of owner
                                                                                                ' Smith.
                                                                                                InputsProject.Ctl(Of ListBox)(f, "lstID_HD2").SelectedIndex = 1
                                                                                                InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                                                InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtNCOW"), "30")
                                                                                                InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                                                ' This Add's prompt is cancelled, so no third herd
                                                                                                ' is added.
                                                                                                InputsProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                                                InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                                            End Sub)
            Assert.Equal(New String() {"I4 must be between 0 and 10."}, msgs.ToArray())
            Dim herds() As DataRow = p.Rows("SELECT OWNER, ID_OWHD, NCOW, I4 FROM APEXHERD ORDER BY ID_HD")
            ' Two herds: the first edited one and Smith's.
            Assert.Equal(2, herds.Length)
            ' Database integers come back as Long, so the expected values are written as Long; I4
            ' is 0, not the refused 11.
            Assert.Equal(New Object() {"Owner 1", 1L, 25L, 0L}, herds(0).ItemArray)
            ' Smith's herd is also numbered 1, so ID_OWHD counts herds within each owner.
            Assert.Equal(New Object() {"Smith", 1L, 30L, 0L}, herds(1).ItemArray)
            ' With APEXHERD empty the editor opens with no herd to show.
            p.Exec("DELETE FROM APEXHERD")
            p.Edit("APEX_Inputs.cmdEditApexInputs", "APEX Herd", Sub(f)
                                                                     ' Selecting cmdAdd moves focus, so whatever box had
                                                                     ' it is left with no herd loaded.
                                                                     InputsProject.Ctl(Of Button)(f, "cmdAdd").Select()
                                                                     InputsProject.Ctl(Of Button)(f, "cmdDelete").PerformClick()
                                                                     InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                     InputsProject.Ctl(Of Button)(f, "cmdAdd").PerformClick()
                                                                     InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                 End Sub, DialogResult.Yes)
            ' No herd is left after the presses, so neither Add nor Edit Herd added one.
            Assert.Empty(p.Rows("SELECT ID_HD FROM APEXHERD"))
        End Using
    End Sub
    ' Monthly wind database: a station value and a monthly value past the first update command's columns
    ' (DIR10 of January) are written to the parameter database when the editor closes.
    <Fact>
    Public Sub WindEditorWritesTheParameterDatabaseOnClose()
        Using p As New InputsProject()
            Dim wid As String = Nothing
            p.Edit("APEX_Inputs.cmdEditDatabases", "User Monthly Wind", Sub(f)
                                                                            ' wid is the shown station's WID, used unquoted in
                                                                            ' the WHERE clause below.
                                                                            wid = InputsProject.Ctl(Of TextBox)(f, "txtWID").Text
                                                                            InputsProject.Ctl(Of Button)(f, "cmdEdit").PerformClick()
                                                                            ' ELEV is a station value; DIR10_01 is a monthly
                                                                            ' value, and both go in one Save.
                                                                            InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtELEV"), "333")
                                                                            InputsProject.TypeInto(InputsProject.Ctl(Of TextBox)(f, "txtDIR10_01"), "7.5")
                                                                            InputsProject.Ctl(Of Button)(f, "cmdSave").PerformClick()
                                                                            InputsProject.Ctl(Of Button)(f, "cmdCancel").PerformClick()
                                                                        End Sub)
            ' Both values are read from the parameter database after the editor has closed.
            Dim row As DataRow = p.Rows("SELECT ELEV, DIR10_01 FROM tblWINDMO WHERE WID = " & wid, p.ParamDb)(0)
            Assert.Equal(New Double() {333, 7.5}, New Double() {CDbl(row("ELEV")), CDbl(row("DIR10_01"))})
        End Using
    End Sub
    ' Weather inputs with daily stations: the stations of a text list go into tblUserDly, their files into TxtInOut, each
    ' subbasin gets the nearest daily station, and the daily list file and the weather code follow.
    <Fact>
    Public Sub WeatherInputsTakeDailyStationsFromATextList()
        Using p As New InputsProject()
            ' IA7 is at station 1's spot (42.0, -93.6) and TX8 at 31.0, -97.0, near station 2.
            File.WriteAllText(Path.Combine(p.Folder, "stations.txt"), "WID,FILENAME,LAT,LON,STYR,STMO,STDY,ENYR" & vbLf &
                              "7,IA7.DLY,42.0,-93.6,1990,1,1,2000" & vbLf & "8,TX8.DLY,31.0,-97.0,1990,1,1,2000" & vbLf)
            ' Each daily file holds a short text so its copy in TxtInOut can be checked by
            ' content.
            File.WriteAllText(Path.Combine(p.Folder, "IA7.DLY"), "ia")
            File.WriteAllText(Path.Combine(p.Folder, "TX8.DLY"), "tx")
            Dim msgs As List(Of String) = p.Click("APEX_Inputs.cmdWeatherInputs", Sub(f)
                                                                                     InputsProject.UserClick(InputsProject.Ctl(Of CheckBox)(f, "chkPcp"))
                                                                                     InputsProject.Ctl(Of TextBox)(f, "txtObs").Text = p.Folder & "\stations.txt"
                                                                                     InputsProject.Ctl(Of Button)(f, "cmdOK").PerformClick()
                                                                                 End Sub)
            ' The whole message list is compared, so any warning along the daily path fails the
            ' test.
            Assert.Equal(New String() {"Weather stations successfully imported."}, msgs.ToArray())
            Dim sw() As DataRow = p.Rows("SELECT * FROM SubWeather ORDER BY Subbasin")
            ' Daily stations 7, 7, 8 follow the same nearest pattern as the monthly 1, 1, 2.
            Assert.Equal(New Integer() {7, 7, 8}, sw.Select(Function(r) CInt(r("WDayID"))).ToArray())
            ' NGN of subbasin 1 reads 1 once daily stations are in use.
            Assert.Equal("1", CStr(sw(0)("NGN")))
            ' TX8.DLY is copied unchanged into TxtInOut.
            Assert.Equal("tx", File.ReadAllText(Path.Combine(p.TxtInOut, "TX8.DLY")))
            Dim lst() As String = p.Lines("WDLSTCOM.DAT")
            ' WDLSTCOM.DAT has one line per station.
            Assert.Equal(2, lst.Length)
            ' Each line starts with the WID right-aligned in five characters, three spaces, then
            ' the file name.
            Assert.StartsWith("    7   IA7.DLY", lst(0))
        End Using
    End Sub
End Class
