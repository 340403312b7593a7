Imports System.Data.OleDb

''' <summary>
''' Edits the monthly wind stations of tblWINDMO: the station values above, the monthly values on
''' one tab per month (tab index 0 to 11 is Jan to Dec). Ranges and text come from tblWINDMO_Def,
''' restore values from tblWINDMO_Default.
''' </summary>
Public Class frmWindEdit

    ''' <summary>
    ''' One connection serves all three table adapters; it is built in the Load handler from the Jet
    ''' 4.0 provider and the database path kept in mGlobals_Input.
    ''' </summary>
    Private cnApexParam As OleDbConnection

    Private dsApexDb As New dsApexDb
    Private daData As dsApexDbTableAdapters.tblWINDMOTableAdapter
    Private daDef As dsApexDbTableAdapters.tblWINDMO_DefTableAdapter
    Private daDefault As dsApexDbTableAdapters.tblWINDMO_DefaultTableAdapter
    Private bsData As BindingSource
    ''' <summary>
    ''' Every editable box: the month boxes first, then the station boxes. This list drives binding,
    ''' the handlers, read-only mode and restoring defaults.
    ''' </summary>
    Private colBoxes As New List(Of TextBox)

    ''' <summary>
    ''' These four tables are keyed by column name, which is the box name without its "txt" prefix
    ''' (e.g. WVL_03). They are filled from tblWINDMO_Def in the Load handler and read by the
    ''' tooltip, double-click and validation handlers.
    ''' </summary>
    Private htMax As New Hashtable
    Private htMin As New Hashtable
    Private htDescription As New Hashtable
    Private htDef As New Hashtable

    Private Sub frmWindEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mGlobals_Input.m_wsnApexGDB)

        daData = New dsApexDbTableAdapters.tblWINDMOTableAdapter
        daData.Connection = cnApexParam
        bsData = New BindingSource(dsApexDb, "tblWINDMO")
        daData.Fill(dsApexDb.tblWINDMO)

        Dim drFind() As DataRow
        ' WIDs come back in ascending order, so the last element holds the largest one; e.g. WIDs
        ' 2, 5, 9 seed the WID auto-increment column with 9.
        drFind = dsApexDb.tblWINDMO.Select("WID >= 0", "WID ASC")
        If drFind.Length > 0 Then dsApexDb.tblWINDMO.Columns("WID").AutoIncrementSeed = drFind(drFind.Length - 1)("WID")

        lstSTATION.DataSource = bsData
        lstSTATION.DisplayMember = "STATION"
        lstSTATION.DataBindings.Add("Text", bsData, "STATION")
        txtWID.DataBindings.Add("Text", bsData, "WID")
        ' The month boxes must be in colBoxes before the loop below, so that they are bound and
        ' get the same handlers as the station boxes.
        AddMonthBoxes()
        colBoxes.Add(txtSTATE)
        colBoxes.Add(txtLAT)
        colBoxes.Add(txtLON)
        colBoxes.Add(txtELEV)
        colBoxes.Add(txtFNAME)
        For Each txt As TextBox In colBoxes
            ' Binds each box to the column named by its name without "txt", e.g. txtLAT to LAT and
            ' txtDIR4_07 to DIR4_07.
            txt.DataBindings.Add("Text", bsData, txt.Name.Substring(3))
            AddHandler txt.Leave, AddressOf txt_Leave
            AddHandler txt.MouseEnter, AddressOf txt_MouseEnter
            AddHandler txt.DoubleClick, AddressOf txt_DoubleClick
        Next

        daDef = New dsApexDbTableAdapters.tblWINDMO_DefTableAdapter
        daDef.Connection = cnApexParam
        daDef.Fill(dsApexDb.tblWINDMO_Def)
        For Each dr As DataRow In dsApexDb.tblWINDMO_Def.Rows
            ' A monthly parameter gives its range to the boxes of all twelve months.
            If dsApexDb.tblWINDMO.Columns.Contains(dr("Parameter") & "_01") Then
                For m As Integer = 1 To 12
                    ' E.g. the parameter DIR3 gives the keys DIR3_01 to DIR3_12, all sharing one
                    ' MAX, MIN, Description and Def.
                    AddDef(dr("Parameter") & "_" & Format(m, "00"), dr)
                Next
            Else
                AddDef(dr("Parameter"), dr)
            End If
        Next

        daDefault = New dsApexDbTableAdapters.tblWINDMO_DefaultTableAdapter
        daDefault.Connection = cnApexParam
        daDefault.Fill(dsApexDb.tblWINDMO_Default)

        ' The form opens in view mode: the boxes are read-only and the station list is free to
        ' move.
        SetEditMode(False)

    End Sub

    Private Sub AddDef(ByVal strKey As String, ByVal dr As DataRow)
        ' The first definition of a key wins. Without this check, Hashtable.Add would throw on a
        ' duplicate key.
        If htMax.ContainsKey(strKey) Then Exit Sub
        htMax.Add(strKey, dr("MAX"))
        htMin.Add(strKey, dr("MIN"))
        htDescription.Add(strKey, dr("Description"))
        htDef.Add(strKey, dr("Def"))
    End Sub

    ''' <summary>
    ''' One box per monthly value on the tab of its month (tab 0 is January), named txt plus its
    ''' column, e.g. txtWVL_01.
    ''' </summary>
    Private Sub AddMonthBoxes()
        Dim strParms() As String = {"WVL", "DIR1", "DIR2", "DIR3", "DIR4", "DIR5", "DIR6", "DIR7", "DIR8", "DIR9", "DIR10", "DIR11", "DIR12", "DIR13", "DIR14", "DIR15", "DIR16"}
        Dim lbl As Label
        Dim txt As TextBox
        For m As Integer = 1 To 12
            For i As Integer = 0 To strParms.Length - 1
                lbl = New Label
                lbl.Text = strParms(i) & ":"
                ' i Mod 3 picks the column and i \ 3 the row, so the 17 parameters fill six rows.
                ' E.g. DIR4 (i=4) has its label at (188, 37) and its box at (260, 34), three
                ' pixels higher to line up the text.
                lbl.Location = New Point(8 + (i Mod 3) * 180, 11 + (i \ 3) * 26)
                lbl.AutoSize = True
                txt = New TextBox
                txt.Name = "txt" & strParms(i) & "_" & Format(m, "00")
                txt.Location = New Point(80 + (i Mod 3) * 180, 8 + (i \ 3) * 26)
                txt.Size = New Size(90, 20)
                ' Needs TabControl1 to hold at least twelve tab pages, one for each value of m - 1
                ' from 0 to 11.
                TabControl1.TabPages(m - 1).Controls.Add(lbl)
                TabControl1.TabPages(m - 1).Controls.Add(txt)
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
            ' The boxes stay enabled when read-only, so tooltips and double-click still work
            ' outside edit mode.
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

        strNew = InputBox("Enter the new Wind Station name:", "Wind Station Name", "NewWind")
        ' InputBox returns an empty string when cancelled, so both Cancel and an empty name add
        ' nothing.
        If Len(strNew) = 0 Then Exit Sub

        ' The new row copies every column of the current one but the key, which counts on.
        drvCurr = bsData.Current
        ' The new row is taken to be the last item, so moving to Count - 1 makes it current before
        ' values are copied into it.
        bsData.AddNew()
        bsData.Position = bsData.Count - 1
        drvWork = bsData.Current
        For Each col As DataColumn In dsApexDb.tblWINDMO.Columns
            If col.ColumnName <> "WID" Then drvWork.Item(col.ColumnName) = drvCurr.Item(col.ColumnName)
        Next
        drvWork("STATION") = strNew
        ' Refreshes the bound boxes so they show the copied values and the new name.
        bsData.ResetCurrentItem()
        ' Commits the new row to tblWINDMO as Added, which is how the save in cmdCancel_Click
        ' finds it.
        bsData.EndEdit()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Commits any pending edit on the current row before the changes are collected.
        bsData.EndEdit()
        ' Adds, deletes and saved edits reach the database only here. The adapter's update command
        ' holds the columns up to DIR9_12; UpdateSecond writes DIR10_01 to DIR16_12 and FNAME of
        ' each changed row.
        Dim drChanged() As DataRow = dsApexDb.tblWINDMO.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        daData.Update(dsApexDb.tblWINDMO)
        For Each dr As DataRow In drChanged
                ' NDec and NStr turn DBNull into Nothing, so empty cells go to the query as null
                ' parameters rather than failing conversion.
                daData.UpdateSecond(dr("WID"), NDec(dr("DIR10_01")), NDec(dr("DIR10_02")), NDec(dr("DIR10_03")), _
                    NDec(dr("DIR10_04")), NDec(dr("DIR10_05")), NDec(dr("DIR10_06")), NDec(dr("DIR10_07")), _
                    NDec(dr("DIR10_08")), NDec(dr("DIR10_09")), NDec(dr("DIR10_10")), NDec(dr("DIR10_11")), _
                    NDec(dr("DIR10_12")), NDec(dr("DIR11_01")), NDec(dr("DIR11_02")), NDec(dr("DIR11_03")), _
                    NDec(dr("DIR11_04")), NDec(dr("DIR11_05")), NDec(dr("DIR11_06")), NDec(dr("DIR11_07")), _
                    NDec(dr("DIR11_08")), NDec(dr("DIR11_09")), NDec(dr("DIR11_10")), NDec(dr("DIR11_11")), _
                    NDec(dr("DIR11_12")), NDec(dr("DIR12_01")), NDec(dr("DIR12_02")), NDec(dr("DIR12_03")), _
                    NDec(dr("DIR12_04")), NDec(dr("DIR12_05")), NDec(dr("DIR12_06")), NDec(dr("DIR12_07")), _
                    NDec(dr("DIR12_08")), NDec(dr("DIR12_09")), NDec(dr("DIR12_10")), NDec(dr("DIR12_11")), _
                    NDec(dr("DIR12_12")), NDec(dr("DIR13_01")), NDec(dr("DIR13_02")), NDec(dr("DIR13_03")), _
                    NDec(dr("DIR13_04")), NDec(dr("DIR13_05")), NDec(dr("DIR13_06")), NDec(dr("DIR13_07")), _
                    NDec(dr("DIR13_08")), NDec(dr("DIR13_09")), NDec(dr("DIR13_10")), NDec(dr("DIR13_11")), _
                    NDec(dr("DIR13_12")), NDec(dr("DIR14_01")), NDec(dr("DIR14_02")), NDec(dr("DIR14_03")), _
                    NDec(dr("DIR14_04")), NDec(dr("DIR14_05")), NDec(dr("DIR14_06")), NDec(dr("DIR14_07")), _
                    NDec(dr("DIR14_08")), NDec(dr("DIR14_09")), NDec(dr("DIR14_10")), NDec(dr("DIR14_11")), _
                    NDec(dr("DIR14_12")), NDec(dr("DIR15_01")), NDec(dr("DIR15_02")), NDec(dr("DIR15_03")), _
                    NDec(dr("DIR15_04")), NDec(dr("DIR15_05")), NDec(dr("DIR15_06")), NDec(dr("DIR15_07")), _
                    NDec(dr("DIR15_08")), NDec(dr("DIR15_09")), NDec(dr("DIR15_10")), NDec(dr("DIR15_11")), _
                    NDec(dr("DIR15_12")), NDec(dr("DIR16_01")), NDec(dr("DIR16_02")), NDec(dr("DIR16_03")), _
                    NDec(dr("DIR16_04")), NDec(dr("DIR16_05")), NDec(dr("DIR16_06")), NDec(dr("DIR16_07")), _
                    NDec(dr("DIR16_08")), NDec(dr("DIR16_09")), NDec(dr("DIR16_10")), NDec(dr("DIR16_11")), _
                    NDec(dr("DIR16_12")), NStr(dr("FNAME")), dr("WID"))
        Next
        ' Closes the form through the instance kept in mGlobals_Input, not through Me.
        mGlobals_Input.frmWindEditForm.Close()
    End Sub

    Private Function NDec(ByVal value As Object) As Decimal?
        ' E.g. DBNull gives a Decimal? with no value, and "2.5" gives 2.5D. A value CDec cannot
        ' convert raises an exception.
        If IsDBNull(value) Then Return Nothing
        Return CDec(value)
    End Function

    Private Function NStr(ByVal value As Object) As String
        If IsDBNull(value) Then Return Nothing
        Return CStr(value)
    End Function

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        ' Reverts the row to its state at the BeginEdit call in cmdEdit_Click, undoing typed
        ' values and restored defaults alike.
        bsData.CancelEdit()
        SetEditMode(False)
    End Sub

    ''' <summary>
    ''' Puts the values of the default row with the same STATION into the boxes.
    ''' </summary>
    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click
        Dim drfind() As DataRow
        ' Doubles each single quote so that a name with an apostrophe stays one string literal,
        ' e.g. St. John's becomes 'St. John''s'. Only the first match is used.
        drfind = dsApexDb.tblWINDMO_Default.Select("STATION = '" & Replace(lstSTATION.Text, "'", "''") & "'")
        If drfind.Length >= 1 Then
            For Each txt As TextBox In colBoxes
                ' Boxes whose column is absent from the default table keep their current text.
                If dsApexDb.tblWINDMO_Default.Columns.Contains(txt.Name.Substring(3)) Then
                    txt.Text = drfind(0)(txt.Name.Substring(3)).ToString
                    ' A month's boxes are bound only once its tab has been shown, so the row takes the value too.
                    CType(bsData.Current, DataRowView)(txt.Name.Substring(3)) = drfind(0)(txt.Name.Substring(3))
                End If
            Next
        Else
            MsgBox("The wind station " & lstSTATION.Text & " does not exist in the default database.", MsgBoxStyle.Information, "ArcAPEX")
        End If
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim drFind() As DataRow
        If MsgBox("Are you sure you want to delete the current Wind Station?", MsgBoxStyle.YesNo, "ArcAPEX") = vbYes Then
            ' Removes the current row. A row that exists in the database stays marked Deleted
            ' until the save in cmdCancel_Click.
            bsData.RemoveCurrent()
            drFind = dsApexDb.tblWINDMO.Select("WID >= 0", "WID ASC")
            ' Reseeds WID from the largest WID left after the removal, as in the Load handler.
            If drFind.Length > 0 Then dsApexDb.tblWINDMO.Columns("WID").AutoIncrementSeed = drFind(drFind.Length - 1)("WID")
            bsData.EndEdit()
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        SetEditMode(True)
        ' Opens an edit on the current row so that cmdCancelEdit_Click can roll back everything
        ' typed since.
        CType(bsData.Current, DataRowView).BeginEdit()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SetEditMode(False)
        ' Validating each child pushes the text of its bound boxes into the row. EndEdit then
        ' commits the row in memory only, and the database is written in cmdCancel_Click.
        Me.ValidateChildren()
        bsData.EndEdit()
    End Sub

    Private Sub txt_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim drv As DataRowView = bsData.Current
        ' Hands the box, the range tables and the current row's value for the box's column to
        ' InputValidation_Database.
        InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txt_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmpStr As String = sender.Name.Substring(3)
        ' E.g. for txtWVL_03 this reads as the WVL_03 description, then ": Min", MIN, "Max", MAX.
        ' A key missing from the tables adds nothing, because Nothing concatenates as empty text.
        ToolTip1.SetToolTip(sender, htDescription(tmpStr) & ": Min " & htMin(tmpStr) & " Max " & htMax(tmpStr) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txt_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmpStr As String = sender.Name.Substring(3)
        ' Shows the column key and its Def text from tblWINDMO_Def, e.g. "WVL_03:" followed by the
        ' detail.
        txtDef.Text = tmpStr & ":" & htDef(tmpStr)
    End Sub

End Class
