''' <summary>
''' Edits the site record of an APEX project database: text boxes and a site list are bound to the
''' APEXSITE table, and a grid holds up to ten weather-station slots with their area fractions. Load
''' fills the site data from the project connection, then reads parameter limits, descriptions,
''' definitions and the station list from the parameter connection. The Leave, MouseEnter and
''' DoubleClick handlers find their parameter by stripping the three-character control prefix, so
''' control names must match column and Parameter names. Edit starts an edit on the current row,
''' Cancel Edit rolls it back, and Save commits the bound fields through the adapter before writing
''' the station slots with a separate UPDATE.
''' </summary>
Public Class frmSiteEdit

    ''' <summary>
    ''' Project database connection (built from m_wsnOutGDB) holding APEXSITE; it is opened by hand
    ''' only around the station-slot UPDATE in cmdSave_Click, while the adapter opens it for Fill
    ''' and Update.
    ''' </summary>
    Dim cnApexProj As System.Data.OleDb.OleDbConnection
    Dim dsApexProjDb As New dsApexProjDb
    ''' <summary>
    ''' Parameter database connection (built from m_wsnApexGDB), the source of tblAPEXSITE_Def
    ''' limits and the tblWPM1MO station list.
    ''' </summary>
    Dim cnApexParam As System.Data.OleDb.OleDbConnection
    Dim dsApexDb As New dsApexDb
    Private daSite As dsApexProjDbTableAdapters.APEXSITETableAdapter
    Private daSiteDef As dsApexDbTableAdapters.tblAPEXSITE_DefTableAdapter
    ''' <summary>
    ''' Shared binding source for the site list and every bound text box; its Current row is what
    ''' the Leave handlers read and what cmdEdit_Click begins editing.
    ''' </summary>
    Private bsSite As BindingSource
    Private frmLoaded As Boolean = False
    Private strCurrSite As String
    ''' <summary>
    ''' Holds the binding position across the reload in cmdSave_Click so the same site stays on
    ''' screen.
    ''' </summary>
    Private intCurrRow As Integer
    Private Const cntBindings As Integer = 11
    ''' <summary>
    ''' These four lookups are keyed by the Parameter column of tblAPEXSITE_Def and filled in Load;
    ''' a control such as txtELEV looks up the key "ELEV".
    ''' </summary>
    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable
    Dim adpApexGDB As OleDb.OleDbDataAdapter
    Dim cmdApexGDB As OleDb.OleDbCommand
    ''' <summary>
    ''' Station table with WID, STATE and STATION columns, kept for lookups by id when the grid is
    ''' rebuilt and by state plus name when a station is added.
    ''' </summary>
    Dim tbStations As DataTable
    ''' <summary>
    ''' Class-level counter; the "For Me.i" loops and the plain "For i" loops all use this same
    ''' field.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Runs the whole setup in order: connections, site data and bindings, lookup tables, station
    ''' list, weather grid, then view mode.
    ''' </summary>
    Private Sub frmSiteEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'create a connection to the APEX project database
        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        ' Both connections use the Jet OLE DB provider, so each path must point to an
        ' Access-format database file.
        cnApexProj = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)

        'Create a new SITE table adapter and set its connection.
        daSite = New APEX_Inputs.dsApexProjDbTableAdapters.APEXSITETableAdapter()
        daSite.Connection = cnApexProj

        'Bind the table to the control on the form.
        bsSite = New BindingSource(dsApexProjDb, "APEXSITE")
        ' Fill opens and closes the closed connection on its own, so no explicit Open is needed
        ' here.
        daSite.Fill(dsApexProjDb.APEXSITE)

        Dim SiteRow() As DataRow
        ' The ascending sort puts the largest SITE_ID in the last element, so the seed becomes
        ' that value and rows added to the table number on from it; at least one row with SITE_ID
        ' >= 0 must exist, since an empty result makes the index -1. Item(0) is read as SITE_ID,
        ' so SITE_ID must be the first column.
        SiteRow = dsApexProjDb.APEXSITE.Select("SITE_ID >= 0", "SITE_ID ASC")
        dsApexProjDb.APEXSITE.SITE_IDColumn.AutoIncrementSeed = SiteRow(SiteRow.Length - 1).Item(0)
        ' Selecting an entry in the site list moves the bsSite position, and every bound text box
        ' follows that position.
        lstSITE_ID.DataSource = bsSite
        lstSITE_ID.DisplayMember = "SITE_ID"

        'bind data to forms
        lstSITE_ID.DataBindings.Add("Text", bsSite, "Site_ID")
        ' Each box binds to the column named by its own suffix; the Leave and tooltip handlers
        ' depend on this naming when they strip the prefix.
        txtCmt2.DataBindings.Add("Text", bsSite, "Cmt2")
        txtCMT3.DataBindings.Add("Text", bsSite, "Cmt3")
        txtYLAT.DataBindings.Add("Text", bsSite, "YLAT")
        txtYLOG.DataBindings.Add("Text", bsSite, "YLOG")
        txtELEV.DataBindings.Add("Text", bsSite, "ELEV")
        txtAPM.DataBindings.Add("Text", bsSite, "APM")
        txtCO2X.DataBindings.Add("Text", bsSite, "CO2X")
        txtCQNX.DataBindings.Add("Text", bsSite, "CQNX")
        txtRFNX.DataBindings.Add("Text", bsSite, "RFNX")
        txtUPR.DataBindings.Add("Text", bsSite, "UPR")
        txtUNR.DataBindings.Add("Text", bsSite, "UNR")
        txtFPSO1.DataBindings.Add("Text", bsSite, "FPSO1")
        txtFIR0.DataBindings.Add("Text", bsSite, "FIR0")
        txtGWSP.DataBindings.Add("Text", bsSite, "GWSP")
        txtBCHL.DataBindings.Add("Text", bsSite, "BCHL")
        txtBCHS.DataBindings.Add("Text", bsSite, "BCHS")
        daSiteDef = New APEX_Inputs.dsApexDbTableAdapters.tblAPEXSITE_DefTableAdapter()
        daSiteDef.Connection = cnApexParam
        'Bind the table to the control on the form.
        daSiteDef.Fill(dsApexDb.tblAPEXSITE_Def)
        'Build hashtables for input validation
        For Me.i = 0 To dsApexDb.tblAPEXSITE_Def.Rows.Count - 1
            ' Hashtable.Add throws on a repeated key, so every Parameter value in tblAPEXSITE_Def
            ' must be unique or Load fails here.
            htMax.Add(dsApexDb.tblAPEXSITE_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXSITE_Def.Rows(i)("MAX"))
            htMin.Add(dsApexDb.tblAPEXSITE_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXSITE_Def.Rows(i)("MIN"))
            htDescription.Add(dsApexDb.tblAPEXSITE_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXSITE_Def.Rows(i)("Description"))
            htDef.Add(dsApexDb.tblAPEXSITE_Def.Rows(i)("Parameter"), dsApexDb.tblAPEXSITE_Def.Rows(i)("Def"))
        Next

        'get the list of weather stations
        Dim strStateAbb As String
        Dim strStation As String
        ' The ORDER BY makes the list below appear grouped by state and sorted by station name
        ' within each state.
        cmdApexGDB = New OleDb.OleDbCommand("Select WID, STATE, STATION FROM tblWPM1MO " & _
                                                "ORDER BY STATE, STATION;", cnApexParam)
        adpApexGDB = New OleDb.OleDbDataAdapter

        adpApexGDB.SelectCommand = cmdApexGDB
        tbStations = New DataTable
        adpApexGDB.Fill(tbStations)

        For Me.i = 0 To tbStations.Rows.Count - 1
            strStateAbb = tbStations.Rows(i).Item("STATE")
            strStation = tbStations.Rows(i).Item("STATION")
            ' Items take the form "STATE: STATION"; cmdAddSta_Click parses this text back by
            ' character position, so the format must stay as it is.
            lstStations.Items.Add(strStateAbb & ": " & strStation)
        Next

        Dim rowStations() As DataRow
        Dim intStationID As Integer
        Dim dblFrac As Double
        Dim strStationName As String

        ' Slots 1 to 10 are the column pairs IWPM_n (station id) and FWSA_n (area fraction); an id
        ' of 0 marks an empty slot and is skipped. The values come from Rows(0), the first row of
        ' the table, and each id must match a WID in tbStations, because the first match supplies
        ' the displayed name.
        For i = 1 To 10
            If dsApexProjDb.APEXSITE.Rows(0).Item("IWPM_" & i) <> 0 Then
                intStationID = CType(dsApexProjDb.APEXSITE.Rows(0).Item("IWPM_" & i), Integer)
                dblFrac = CType(dsApexProjDb.APEXSITE.Rows(0).Item("FWSA_" & i), Double)
                rowStations = tbStations.Select("WID = " & intStationID)
                strStationName = rowStations(0).Item("STATION")
                dgWeather.Rows.Add(intStationID, strStationName, dblFrac)
            End If
        Next

        ' The form opens in view mode, with the fields read-only and only Edit and Cancel active.
        SetEditMode(False)

        frmLoaded = True

    End Sub
    ''' <summary>
    ''' Switches between view and edit mode. The site list is disabled while editing, so the
    ''' position cannot move away from the row on which BeginEdit was called.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        lstSITE_ID.Enabled = Not IsEdit
        txtCMT3.ReadOnly = Not IsEdit
        txtYLAT.ReadOnly = Not IsEdit
        txtYLOG.ReadOnly = Not IsEdit
        txtELEV.ReadOnly = Not IsEdit
        txtAPM.ReadOnly = Not IsEdit
        txtCO2X.ReadOnly = Not IsEdit
        txtCQNX.ReadOnly = Not IsEdit
        txtRFNX.ReadOnly = Not IsEdit
        txtUPR.ReadOnly = Not IsEdit
        txtUNR.ReadOnly = Not IsEdit
        txtFPSO1.ReadOnly = Not IsEdit
        lstStations.Enabled = IsEdit
        dgWeather.Enabled = IsEdit
        txtFIR0.ReadOnly = Not IsEdit
        txtGWSP.ReadOnly = Not IsEdit
        txtBCHL.ReadOnly = Not IsEdit
        txtBCHS.ReadOnly = Not IsEdit
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdDelSta.Enabled = IsEdit
        ' Clearing the station selection means a station has to be picked again before it can be
        ' added after each mode switch.
        lstStations.ClearSelected()
    End Sub

    ''' <summary>
    ''' Even this button commits pending bound edits and writes them through the adapter before it
    ''' closes frmSiteEditForm.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        bsSite.EndEdit()
        daSite.Update(dsApexProjDb.APEXSITE)
        frmSiteEditForm.Close()

    End Sub

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click

        Dim rowIndex As Integer
        ' The loop stops at one row because the grid keeps its new-row placeholder, which cannot
        ' be removed; each pass removes the first displayed row.
        While dgWeather.Rows.Count > 1
            rowIndex = dgWeather.Rows.GetFirstRow(DataGridViewElementStates.Displayed)
            dgWeather.Rows.RemoveAt(rowIndex)
        End While

        Dim rowStations() As DataRow
        Dim intStationID As Integer
        Dim dblFrac As Double
        Dim strStationName As String
        ' Rebuilds the grid from the stored IWPM_n/FWSA_n slots in the same way as Load,
        ' discarding station changes made in the grid.
        For i = 1 To 10
            If dsApexProjDb.APEXSITE.Rows(0).Item("IWPM_" & i) <> 0 Then
                intStationID = CType(dsApexProjDb.APEXSITE.Rows(0).Item("IWPM_" & i), Integer)
                dblFrac = CType(dsApexProjDb.APEXSITE.Rows(0).Item("FWSA_" & i), Double)
                rowStations = tbStations.Select("WID = " & intStationID)
                strStationName = rowStations(0).Item("STATION")
                dgWeather.Rows.Add(intStationID, strStationName, dblFrac)
            End If
        Next

        ' Reverts the bound text-box values to those held when cmdEdit_Click called BeginEdit.
        bsSite.CancelEdit()

        SetEditMode(False)

    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click

        SetEditMode(True)
        ' Starting the edit on the current row view is what lets cmdCancelEdit_Click roll back
        ' with CancelEdit and cmdSave_Click commit with EndEdit.
        CType(bsSite.Current, DataRowView).BeginEdit()

    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Dim dblFracSum As Double
        Dim strFld As String
        ' A RowCount above 1 means at least one real station row besides the placeholder; with no
        ' stations the fraction check is skipped.
        If dgWeather.RowCount > 1 Then
            dblFracSum = 0
            ' Stopping at Count - 2 leaves out the placeholder row; column 2 holds the fraction.
            For Me.i = 0 To dgWeather.Rows.Count - 2
                dblFracSum = dblFracSum + dgWeather.Rows(i).Cells(2).Value
            Next
            ' The sum must be 1 within 1e-6: for example 0.6 + 0.4 passes, while 0.5 + 0.4 = 0.9
            ' fails and shows the message.
            If Math.Abs(dblFracSum - 1) > 0.000001 Then
                MsgBox("Weather station area fractions must sum to 1. Please correct and try again.", _
                        MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ArcAPEX")
                ' Leaving here keeps the form in edit mode, so the user can correct the fractions
                ' without losing the pending edit.
                Exit Sub
            End If
        End If

        SetEditMode(False)
        ' EndEdit commits bound field edits to the dataset, and daSite.Update writes them before
        ' the station slots are written below.
        bsSite.EndEdit()
        daSite.Update(dsApexProjDb.APEXSITE)
        cnApexProj.Open()
        Try
        strFld = "UPDATE APEXSITE SET "
        'add values to update for spatially distributed weather stations
        For i = 0 To 9
            If i > 0 Then strFld = strFld & ", "
            If Me.i <= dgWeather.Rows.Count - 2 Then
                strFld = strFld & "IWPM_" & i + 1 & " = ?, " & "FWSA_" & i + 1 & " = ?"
            Else
                strFld = strFld & "IWPM_" & i + 1 & " = 0, " & "FWSA_" & i + 1 & " = 0"
            End If
        Next
        strFld = strFld & ";"

        cmdApexGDB = New OleDb.OleDbCommand(strFld, cnApexProj)
        ' OLE DB parameters bind by position, so they must be added in the same IWPM then FWSA
        ' order as the ? marks. With no stations the upper bound is -1 and nothing is added; with
        ' more than ten rows Min caps the loop at the ten slots.
        For i = 0 To Math.Min(9, dgWeather.Rows.Count - 2)
            cmdApexGDB.Parameters.AddWithValue("IWPM_" & i + 1, dgWeather.Rows(i).Cells(0).Value)
            ' CDbl turns the grid cell value into a Double before it is stored as the fraction.
            cmdApexGDB.Parameters.AddWithValue("FWSA_" & i + 1, CDbl(dgWeather.Rows(i).Cells(2).Value))
        Next
        cmdApexGDB.ExecuteNonQuery()
        ' Reload so the dataset holds the station slots just written, staying on the shown site.
        intCurrRow = bsSite.Position
        daSite.Fill(dsApexProjDb.APEXSITE)
        bsSite.Position = intCurrRow
        Finally
        ' The connection is closed even when the UPDATE or the reload throws.
        cnApexProj.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The column name comes from the control name, so txtAPM gives "APM". The value is read from
    ''' the current bound row and converted to a string (a DBNull value gives an empty string), then
    ''' passed with the max and min lookups to InputValidation_Database.
    ''' </summary>
    Private Sub txtAPM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAPM.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub

    ''' <summary>
    ''' Same pattern as txtAPM_Leave, here for the CO2X column.
    ''' </summary>
    Private Sub txtCO2X_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCO2X.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub

    Private Sub txtCQNX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCQNX.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub

    ''' <summary>
    ''' Same pattern, for ELEV; the name of every handled control must equal its column name after
    ''' the three-character prefix.
    ''' </summary>
    Private Sub txtELEV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtELEV.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub

    Private Sub txtRFNX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFNX.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub


    Private Sub txtUNR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUNR.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub
    Private Sub txtUPR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPR.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub

    ''' <summary>
    ''' Same pattern, for YLAT.
    ''' </summary>
    Private Sub txtYLAT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLAT.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub
    Private Sub txtYLOG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLOG.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub

    ''' <summary>
    ''' Same pattern, for FIR0.
    ''' </summary>
    Private Sub txtFIR0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFIR0.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub

    Private Sub txtGWSP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWSP.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub
    Private Sub txtBCHL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCHL.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub
    ''' <summary>
    ''' Same pattern, for BCHS.
    ''' </summary>
    Private Sub txtBCHS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCHS.Leave

        Dim drSite As DataRowView
        Dim newValue As String
        drSite = bsSite.Current
        newValue = Convert.ToString(drSite.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, newValue)

    End Sub
    ''' <summary>
    ''' Cmd Add Sta is enabled only while a station is selected, so cmdAddSta_Click always has a
    ''' SelectedItem to parse.
    ''' </summary>
    Private Sub lstStations_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstStations.SelectedValueChanged

        If lstStations.SelectedItems.Count > 0 Then
            cmdAddSta.Enabled = True
        Else
            cmdAddSta.Enabled = False
        End If

    End Sub

    Private Sub cmdAddSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSta.Click

        Dim rowStations() As DataRow
        ' Parsing relies on the "STATE: STATION" text built in Load: the first two characters are
        ' the state, and dropping the first four (state, colon, space) leaves the station. For
        ' example, "AB: STATION1" has length 12 and gives "AB" and "STATION1".
        Dim strStateAbb As String = Microsoft.VisualBasic.Left(lstStations.SelectedItem, 2)
        Dim strstation As String = Microsoft.VisualBasic.Right(lstStations.SelectedItem, Len(lstStations.SelectedItem) - 4)

        ' Single quotes are doubled so that a station name containing an apostrophe stays valid
        ' inside the DataTable.Select filter.
        rowStations = tbStations.Select("STATE = '" & strStateAbb.Replace("'", "''") & "' AND STATION = '" & strstation.Replace("'", "''") & "'")

        ' A new station starts with fraction 1, so a single station passes the sum check in
        ' cmdSave_Click, while with several stations the user must lower the fractions until they
        ' total 1.
        dgWeather.Rows.Add(rowStations(0).Item("WID"), rowStations(0).Item("Station"), 1)

    End Sub

    Private Sub cmdDelSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelSta.Click
        ' Only a committed station row is removed; the trailing new-row placeholder cannot be.
        If dgWeather.CurrentRow IsNot Nothing AndAlso Not dgWeather.CurrentRow.IsNewRow Then
            dgWeather.Rows.RemoveAt(dgWeather.CurrentRow.Index)
        End If
    End Sub

    ''' <summary>
    ''' The tooltip shows the description, min and max for the parameter named by the control
    ''' suffix; a missing key returns Nothing from the Hashtable, so that part becomes empty text.
    ''' </summary>
    Private Sub txtAPM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAPM.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub
    Private Sub txtCO2X_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCO2X.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtCQNX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCQNX.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtELEV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtELEV.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtFPSO1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPSO1.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtRFNX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFNX.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    ''' <summary>
    ''' For the site list the prefix is "lst", so "lstSITE_ID" gives the key "SITE_ID".
    ''' </summary>
    Private Sub txtSITE_ID_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSITE_ID.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtUNR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUNR.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub
    Private Sub txtUPR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPR.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtYLAT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLAT.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub
    Private Sub txtYLOG_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLOG.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtFIR0_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFIR0.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtGWSP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWSP.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub
    Private Sub txtBCHL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCHL.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub
    Private Sub txtBCHS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCHS.MouseEnter

        Dim strFld As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(strFld) & ": " & _
                            "Min " & htMin(strFld) & _
                            " Max " & htMax(strFld) & _
                            ". Double-click for Parameter Detail.")

    End Sub

    ''' <summary>
    ''' Shows the parameter name and its definition text from tblAPEXSITE_Def in txtDef, for example
    ''' "APM:" followed by the Def value.
    ''' </summary>
    Private Sub txtAPM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAPM.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtCO2X_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCO2X.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtCQNX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCQNX.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtELEV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtELEV.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtFPSO1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPSO1.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtRFNX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFNX.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    ''' <summary>
    ''' Uses the "SITE_ID" key derived from the site list name in the same way as its tooltip.
    ''' </summary>
    Private Sub txtSITE_ID_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSITE_ID.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtUNR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUNR.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub
    Private Sub txtUPR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPR.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtYLAT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLAT.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub
    Private Sub txtYLOG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYLOG.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtFIR0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFIR0.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub

    Private Sub txtGWSP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWSP.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub
    Private Sub txtBCHL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCHL.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub
    Private Sub txtBCHS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCHS.DoubleClick

        Dim strFld As String = sender.Name.Substring(3)
        txtDef.Text = strFld & ":" & htDef(strFld)

    End Sub
End Class
