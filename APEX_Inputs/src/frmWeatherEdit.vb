Imports System.Data.OleDb

''' <summary>
''' Edits the monthly weather stations of tblWPM1MO: the station values above, the monthly values
''' on one tab per month. Ranges and text come from tblWPM1MO_Def, restore values from
''' tblWPM1MO_Default.
''' </summary>
Public Class frmWeatherEdit

    Private cnApexParam As OleDbConnection

    Private dsApexDb As New dsApexDb
    Private daData As dsApexDbTableAdapters.tblWPM1MOTableAdapter
    Private daDef As dsApexDbTableAdapters.tblWPM1MO_DefTableAdapter
    Private daDefault As dsApexDbTableAdapters.tblWPM1MO_DefaultTableAdapter
    Private bsData As BindingSource
    ''' <summary>
    ''' Holds the 168 generated monthly boxes, 14 parameters times 12 months, plus the five station
    ''' boxes, 173 in all.
    ''' </summary>
    Private colBoxes As New List(Of TextBox)

    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private Sub frmWeatherEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A Jet 4.0 provider is used, and the path comes from mGlobals_Input.m_wsnApexGDB.
        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mGlobals_Input.m_wsnApexGDB)

        daData = New dsApexDbTableAdapters.tblWPM1MOTableAdapter
        daData.Connection = cnApexParam
        bsData = New BindingSource(dsApexDb, "tblWPM1MO")
        daData.Fill(dsApexDb.tblWPM1MO)

        Dim drFind() As DataRow
        drFind = dsApexDb.tblWPM1MO.Select("WID >= 0", "WID ASC")
        ' Ascending sort makes the last row the highest WID, e.g. WIDs 2, 5 and 9 give a seed of
        ' 9.
        If drFind.Length > 0 Then dsApexDb.tblWPM1MO.Columns("WID").AutoIncrementSeed = drFind(drFind.Length - 1)("WID")

        lstSTATION.DataSource = bsData
        lstSTATION.DisplayMember = "STATION"
        lstSTATION.DataBindings.Add("Text", bsData, "STATION")
        txtWID.DataBindings.Add("Text", bsData, "WID")
        ' Must run before the loop below, which binds and wires every box in colBoxes, including
        ' the generated ones.
        AddMonthBoxes()
        colBoxes.Add(txtSTATE)
        colBoxes.Add(txtLAT)
        colBoxes.Add(txtLON)
        colBoxes.Add(txtELEV)
        colBoxes.Add(txtFNAME)
        For Each txt As TextBox In colBoxes
            ' A generated box such as txtOBMX_01 binds to column OBMX_01.
            txt.DataBindings.Add("Text", bsData, txt.Name.Substring(3))
            AddHandler txt.Leave, AddressOf txt_Leave
            AddHandler txt.MouseEnter, AddressOf txt_MouseEnter
            AddHandler txt.DoubleClick, AddressOf txt_DoubleClick
        Next

        daDef = New dsApexDbTableAdapters.tblWPM1MO_DefTableAdapter
        daDef.Connection = cnApexParam
        daDef.Fill(dsApexDb.tblWPM1MO_Def)
        For Each dr As DataRow In dsApexDb.tblWPM1MO_Def.Rows
            ' A monthly parameter gives its range to the boxes of all twelve months.
            If dsApexDb.tblWPM1MO.Columns.Contains(dr("Parameter") & "_01") Then
                For m As Integer = 1 To 12
                    ' Format(m, "00") gives 01 to 12, matching both the column names and the
                    ' generated box names.
                    AddDef(dr("Parameter") & "_" & Format(m, "00"), dr)
                Next
            Else
                AddDef(dr("Parameter"), dr)
            End If
        Next

        daDefault = New dsApexDbTableAdapters.tblWPM1MO_DefaultTableAdapter
        daDefault.Connection = cnApexParam
        daDefault.Fill(dsApexDb.tblWPM1MO_Default)

        SetEditMode(False)

    End Sub

    Private Sub AddDef(ByVal strKey As String, ByVal dr As DataRow)
        ' The first definition row for a key wins; without this check Hashtable.Add would throw on
        ' the repeat.
        If htMax.ContainsKey(strKey) Then Exit Sub
        htMax.Add(strKey, dr("MAX"))
        htMin.Add(strKey, dr("MIN"))
        htDescription.Add(strKey, dr("Description"))
        htDef.Add(strKey, dr("Def"))
    End Sub

    ''' <summary>
    ''' One box per monthly value on the tab of its month (tab 0 is January), named txt plus its
    ''' column, e.g. txtOBMX_01.
    ''' </summary>
    Private Sub AddMonthBoxes()
        Dim strParms() As String = {"OBMX", "OBMN", "SDTMX", "SDTMN", "RMO", "RST2", "RST3", "PRW1", "PRW2", "DAYP", "WI", "OBSL", "RH", "UAV"}
        Dim lbl As Label
        Dim txt As TextBox
        For m As Integer = 1 To 12
            For i As Integer = 0 To strParms.Length - 1
                lbl = New Label
                lbl.Text = strParms(i) & ":"
                ' Three pairs per row, 180 pixels apart and 26 pixels down: RMO at index 4 sits in
                ' column 1, row 1, its label at (188, 37) and its box at (260, 34).
                lbl.Location = New Point(8 + (i Mod 3) * 180, 11 + (i \ 3) * 26)
                lbl.AutoSize = True
                txt = New TextBox
                txt.Name = "txt" & strParms(i) & "_" & Format(m, "00")
                txt.Location = New Point(80 + (i Mod 3) * 180, 8 + (i \ 3) * 26)
                txt.Size = New Size(90, 20)
                ' TabControl1 needs at least twelve pages, page m - 1 holding month m.
                TabControl1.TabPages(m - 1).Controls.Add(lbl)
                TabControl1.TabPages(m - 1).Controls.Add(txt)
                ' Being in colBoxes is what gets the box bound, wired and switched read-only by
                ' SetEditMode.
                colBoxes.Add(txt)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Edit mode locks the list so the current row cannot change mid-edit, and Exit until the
    ''' edits are saved or cancelled.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        For Each txt As TextBox In colBoxes
            ' Covers the monthly boxes on every tab, not just the visible one.
            txt.ReadOnly = Not IsEdit
        Next
        lstSTATION.Enabled = Not IsEdit
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim strNew As String
        Dim drvCurr As DataRowView
        Dim drvWork As DataRowView

        strNew = InputBox("Enter the new Weather Station name:", "Weather Station Name", "NewWeather")
        If Len(strNew) = 0 Then Exit Sub

        ' The new row copies every column of the current one but the key, which counts on.
        drvCurr = bsData.Current
        bsData.AddNew()
        bsData.Position = bsData.Count - 1
        drvWork = bsData.Current
        For Each col As DataColumn In dsApexDb.tblWPM1MO.Columns
            If col.ColumnName <> "WID" Then drvWork.Item(col.ColumnName) = drvCurr.Item(col.ColumnName)
        Next
        drvWork("STATION") = strNew
        bsData.ResetCurrentItem()
        bsData.EndEdit()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        bsData.EndEdit()
        ' Adds, deletes and saved edits reach the database only here. The adapter's update command
        ' holds the columns up to DAYP_12; WriteSecondPart writes the WI, OBSL, RH and UAV months of
        ' each changed row.
        Dim drChanged() As DataRow = dsApexDb.tblWPM1MO.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        daData.Update(dsApexDb.tblWPM1MO)
        WriteSecondPart(drChanged)
        mGlobals_Input.frmWeatherEditForm.Close()
    End Sub

    Private Sub WriteSecondPart(ByVal drChanged() As DataRow)
        Dim strCols As New List(Of String)
        For Each strParm As String In New String() {"WI", "OBSL", "RH", "UAV"}
            For m As Integer = 1 To 12
                strCols.Add(strParm & "_" & Format(m, "00"))
            Next
        Next
        ' Builds "UPDATE tblWPM1MO SET WI_01 = ?, ..., UAV_12 = ? WHERE WID = ?;", 48 placeholders
        ' plus the key.
        Dim cmd As New OleDbCommand("UPDATE tblWPM1MO SET " & String.Join(" = ?, ", strCols.ToArray) & " = ? WHERE WID = ?;", cnApexParam)
        ' The connection is opened once for all rows and closed after the loop.
        cnApexParam.Open()
        For Each dr As DataRow In drChanged
            ' The same command is reused for each row, so the previous row's parameters are
            ' cleared first.
            cmd.Parameters.Clear()
            For Each strCol As String In strCols
                ' OLE DB parameters bind by position, not name, so they are added in strCols order
                ' to match the SET list.
                cmd.Parameters.AddWithValue("@" & strCol, dr(strCol))
            Next
            ' Added last to fill the final placeholder in the WHERE clause.
            cmd.Parameters.AddWithValue("@WID", dr("WID"))
            cmd.ExecuteNonQuery()
        Next
        cnApexParam.Close()
    End Sub

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        bsData.CancelEdit()
        SetEditMode(False)
    End Sub

    ''' <summary>
    ''' Puts the values of the default row with the same STATION into the boxes.
    ''' </summary>
    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click
        Dim drfind() As DataRow
        ' Single quotes are doubled so a station name containing one still forms a valid filter.
        drfind = dsApexDb.tblWPM1MO_Default.Select("STATION = '" & Replace(lstSTATION.Text, "'", "''") & "'")
        If drfind.Length >= 1 Then
            For Each txt As TextBox In colBoxes
                If dsApexDb.tblWPM1MO_Default.Columns.Contains(txt.Name.Substring(3)) Then
                    txt.Text = drfind(0)(txt.Name.Substring(3)).ToString
                    ' A month's boxes are bound only once its tab has been shown, so the row takes the value too.
                    CType(bsData.Current, DataRowView)(txt.Name.Substring(3)) = drfind(0)(txt.Name.Substring(3))
                End If
            Next
        Else
            MsgBox("The weather station " & lstSTATION.Text & " does not exist in the default database.", MsgBoxStyle.Information, "ArcAPEX")
        End If
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim drFind() As DataRow
        If MsgBox("Are you sure you want to delete the current Weather Station?", MsgBoxStyle.YesNo, "ArcAPEX") = vbYes Then
            bsData.RemoveCurrent()
            drFind = dsApexDb.tblWPM1MO.Select("WID >= 0", "WID ASC")
            ' Deleted rows drop out of Select, so the seed is taken from the stations that remain.
            If drFind.Length > 0 Then dsApexDb.tblWPM1MO.Columns("WID").AutoIncrementSeed = drFind(drFind.Length - 1)("WID")
            bsData.EndEdit()
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        SetEditMode(True)
        ' Opens an edit on the row that CancelEdit can roll back, covering values set by
        ' cmdDefault too.
        CType(bsData.Current, DataRowView).BeginEdit()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SetEditMode(False)
        ' Bindings on the default update mode write their Text to the row during this validation,
        ' ahead of EndEdit.
        Me.ValidateChildren()
        bsData.EndEdit()
    End Sub

    Private Sub txt_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim drv As DataRowView = bsData.Current
        ' Passes the raw field value as Object; a generated box reads its own month column, e.g.
        ' RH_07.
        InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txt_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmpStr As String = sender.Name.Substring(3)
        ' A key missing from the tables gives Nothing, which shows as empty text in the tooltip.
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txt_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmpStr As String = sender.Name.Substring(3)
        ' Monthly boxes share one definition, so txtRH_03 shows "RH_03:" followed by the RH Def
        ' text.
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub

End Class
