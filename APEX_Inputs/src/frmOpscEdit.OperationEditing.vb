Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class frmOpscEdit
    Inherits System.Windows.Forms.Form

#Region "Outputs - Operations management"

    ''' <summary>
    ''' This loads the selected grid operation into the edit boxes and shows names beside its codes.
    ''' It needs a current grid row.
    ''' </summary>
    Private Sub cmdEditOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEditOp.Click

        Dim intOpID As Integer
        Dim intI As Integer

        intOpID = dgOps.CurrentRow.Cells("OPID").Value
        vueEditOp = New DataView()
        vueEditOp.Table = tbApexOpsc
        vueEditOp.RowFilter = "OPID = " & intOpID
        Call PopTillArray(dgOps.CurrentRow.Cells("Operation").Value)
        ' The filter is on one OPID, so one row is expected. Index 0 throws if the grid's OPID is
        ' no longer in the table.
        drvCurrRow = vueEditOp.Item(0)
        txtLUN.Text = drvCurrRow.Row("LUN")
        txtIAUI.Text = drvCurrRow.Row("IAUI")
        txtIAUF.Text = drvCurrRow.Row("IAUF")
        txtIAMF.Text = drvCurrRow.Row("IAMF")
        txtISPF.Text = drvCurrRow.Row("ISPF")
        txtILQF.Text = drvCurrRow.Row("ILQF")
        txtIAUL.Text = drvCurrRow.Row("IAUL")
        txtJX1.Text = drvCurrRow.Row("JX1")
        txtJX2.Text = drvCurrRow.Row("JX2")
        txtJX3.Text = drvCurrRow.Row("JX3")
        txtJX4.Text = drvCurrRow.Row("JX4")
        txtJX5.Text = drvCurrRow.Row("JX5")
        txtJX6.Text = drvCurrRow.Row("JX6")
        txtJX7.Text = drvCurrRow.Row("JX7")
        txtOPV1.Text = drvCurrRow.Row("OPV1")
        txtOPV2.Text = drvCurrRow.Row("OPV2")
        txtOPV3.Text = drvCurrRow.Row("OPV3")
        txtOPV4.Text = drvCurrRow.Row("OPV4")
        txtOPV5.Text = drvCurrRow.Row("OPV5")
        txtOPV6.Text = drvCurrRow.Row("OPV6")
        txtOPV7.Text = drvCurrRow.Row("OPV7")
        txtOPV8.Text = drvCurrRow.Row("OPV8")
        grpOps.Enabled = False
        grpOpParams.Enabled = True
        grpMgtOps.Enabled = False

        'grab current operation name selected to use to display AFOSF codes
        strCurrOp = drvCurrRow.Row("DESCR")
        ' The JX7 button appears only for the two operations whose JX7 code is looked up as a
        ' fertilizer or pesticide name below.
        If strCurrOp = "Apply pesticide" Or strCurrOp = "Fertilize" Then
            cmdJX7.Visible = True
        Else
            cmdJX7.Visible = False
        End If

        'this section displays land use group name in parentheses next to land use group number in op edit form
        'variables
        Dim strLUNum As String
        Dim strLuGrname As String
        Dim strHydrolGrp As String
        Dim strCropVal As String
        Dim strConditionVal As String

        'loop through land use ops
        For intI = 0 To tbLuHydGrp.Rows.Count - 1
            'get land use group name
            strLUNum = tbLuHydGrp.Rows(intI).Item("LandUseID")
            strLuGrname = tbLuHydGrp.Rows(intI).Item("LandUse")
            strCropVal = tbLuHydGrp.Rows(intI).Item("Cover")
            strConditionVal = tbLuHydGrp.Rows(intI).Item("Condition")

            'check for "NA" cover and condition values and if so, do not add the cover or condition
            Dim strDescription As String
            ' Cover and condition are appended only when not "NA". A name "X" with cover "NA" and
            ' condition "Good" gives "X, Good".
            strDescription = strLuGrname
            If strCropVal <> "NA" Then
                strDescription = strDescription & ", " & strCropVal
            End If
            If strConditionVal <> "NA" Then
                strDescription = strDescription & ", " & strConditionVal
            End If

            'check for match of land use number
            If strLUNum = txtLUN.Text Then
                lblLUN.Text = "(" & strDescription & ")"
            End If
        Next

        'Check to see if frmEditOpsc is loaded. (Prevents error that occurs when just opening
        '   APEX_Inputs single file via an * API.prj file with the Edit Operations form open, rather then opening it via 
        '   a file having Project file association.)
        If frmLoaded Then
            'add land use name to tillage, crop, AFOSF codes
            'clear previous label display since text is not saved for these fields
            lblIAUI.Text = ""
            lblIAUF.Text = ""
            lblIAMF.Text = ""
            lblISPF.Text = ""
            lblILQF.Text = ""
            lblIAUL.Text = ""
            lblJX4.Text = ""
            lblJX5.Text = ""
            lblJX6.Text = ""
            lblJX7.Text = ""

            'loop through tillage codes
            For intI = 0 To tbTillCom.Rows.Count - 1
                'Declare variables
                Dim strTillNum, strTillName As String
                'get tillage number and name
                strTillNum = tbTillCom.Rows(intI).Item("TNUM")
                ' EQP is the preferred display name. TIL is used only when EQP is empty.
                If tbTillCom.Rows(intI).Item("EQP").ToString() <> "" Then
                    strTillName = tbTillCom.Rows(intI).Item("EQP")
                Else
                    strTillName = tbTillCom.Rows(intI).Item("TIL")
                End If

                'Check if current tillage number matches code and add  
                If strTillNum = txtIAUI.Text Then
                    lblIAUI.Text = "(" & strTillName & ")"
                End If
                If strTillNum = txtIAUF.Text Then
                    lblIAUF.Text = "(" & strTillName & ")"
                End If
                If strTillNum = txtIAMF.Text Then
                    lblIAMF.Text = "(" & strTillName & ")"
                End If
                If strTillNum = txtISPF.Text Then
                    lblISPF.Text = "(" & strTillName & ")"
                End If
                If strTillNum = txtILQF.Text Then
                    lblILQF.Text = "(" & strTillName & ")"
                End If
                If strTillNum = txtIAUL.Text Then
                    lblIAUL.Text = "(" & strTillName & ")"
                End If
                If strTillNum = txtJX4.Text Then
                    lblJX4.Text = "(" & strTillName & ")"
                End If
                If strTillNum = txtJX5.Text Then
                    lblJX5.Text = "(" & strTillName & ")"
                End If
            Next

            'loop through crop codes and add currently selected one to label
            For intI = 0 To tbCropCom.Rows.Count - 1
                'declare variables
                Dim strCropNum, strCropName As String

                strCropNum = tbCropCom.Rows(intI).Item("CNUM")
                ' CROPNAME is preferred, and CPNM is used when CROPNAME is null.
                If tbCropCom.Rows(intI).Item("CROPNAME") IsNot DBNull.Value Then
                    strCropName = tbCropCom.Rows(intI).Item("CROPNAME")
                Else
                    strCropName = tbCropCom.Rows(intI).Item("CPNM")
                End If

                'Check if current crop number matches code and add if so
                If strCropNum = txtJX6.Text Then
                    lblJX6.Text = "(" & strCropName & ")"
                End If
            Next

            'this section adds afosf names to selected fertilizer or pesticide type
            If strCurrOp = "Fertilize" Then
                'loop through Fert operations
                For intI = 0 To tbFertCom.Rows.Count - 1
                    'Declare variables
                    Dim strFertNum, strFertName As String

                    strFertNum = tbFertCom.Rows(intI).Item("FTID")
                    strFertName = tbFertCom.Rows(intI).Item("FTNM")

                    'Check if current Fert number matches code and add if so
                    If strFertNum = txtJX7.Text Then
                        lblJX7.Text = "(" & strFertName & ")"
                    End If
                Next

            ElseIf strCurrOp = "Apply pesticide" Then
                'loop through pesticide ops
                For intI = 0 To tbPestCom.Rows.Count - 1
                    'Declare variables
                    Dim strPestNum, strPestName As String

                    strPestNum = tbPestCom.Rows(intI).Item("PESTID")
                    strPestName = tbPestCom.Rows(intI).Item("PSTN")

                    'Check if current pesticide number matches code and add if so
                    If strPestNum = txtJX7.Text Then
                        lblJX7.Text = "(" & strPestName & ")"
                    End If
                Next
            Else
                lblJX7.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' This creates a schedule, either copying every operation of the selected schedule or starting
    ''' from one template operation, then saves both tables.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        Dim strOPsccom, strOpName As String
        Dim drvNewRow As DataRowView
        Dim intI, intJ, intN, intOPSccomYear, intOPS_ID As Integer
        Dim objResultRows() As DataRow
        Dim bolRightLen As Boolean

        'Get the name of the new operations schedule
        'Add a new row to the ops - comment and the apex_ops_sc tables

        bolRightLen = False
        While bolRightLen = False

            ' InputBox gives an empty string when the user presses Cancel, which ends the add.
            strOPsccom = InputBox("Enter the new Operation Schedule name (8 character max):", "Operation Schedule Name", "NewOp")
            If strOPsccom = "" Then
                Exit Sub
            End If

            If Len(strOPsccom) <= 8 Then
                bolRightLen = True
            Else
                MsgBox("The operation schedule name must be 8 characters or less.", MsgBoxStyle.Information, "ArcApex")
            End If
        End While


        'Add a new row to the OpComm table
        strOpName = InputBox("Enter the new Operation Schedule description:", "Operation Schedule Description", "NewOpDesc")

        ' The new OPS_ID is the last table row's OPS_ID plus one, not the largest. It is unique
        ' only while the last row holds the highest value: a last row of 12 gives 13. An empty
        ' tbOpsccom makes the index -1 and throws.
        intOPS_ID = tbOpsccom.Rows(tbOpsccom.Rows.Count - 1).Item("OPS_ID") + 1
        vueOpsccom = New DataView
        vueOpsccom.Table = tbOpsccom
        vueOpsccom.RowFilter = "OPS_ID >= 0"
        drvNewRow = vueOpsccom.AddNew()
        drvNewRow.Item("OPS_ID") = intOPS_ID
        drvNewRow.Item("NAME") = strOPsccom
        drvNewRow.Item("DESC") = strOpName
        drvNewRow.EndEdit()

        'Now, either:
        '   [1] if an operations schedule is selected in the list box,
        '   copy each of its operations to a new row in the Ops table with
        '   the OPS_ID of the new op comm.
        '   OR
        '   [2] if no operation schedule is selected, add a new row to the Ops table
        '   with the OPS_ID of the new operations schedule.

        'In both cases, determine what the OPID of the newly added row in the Ops is
        'and assign it to the variable intNewestOpID.
        If lstOPS_ID.SelectedItems.Count > 0 Then 'At least one op comm is selected

            'Get the next highest available OPID
            objResultRows = tbApexOpsc.Select("OPID >= 0", "OPID DESC")
            ' Sorting by OPID descending puts the highest first, and Item(0) reads the first
            ' column of that row as the OPID: a highest OPID of 57 gives 58. An empty tbApexOpsc
            ' leaves the array empty, and this line throws.
            intNewestOpID = objResultRows(0).Item(0) + 1

            'Process the Ops table:
            'Get the OPS_ID of the selected op schedule in the list
            intOPSccomYear = Strings.Left(lstOPS_ID.SelectedItem, InStr(lstOPS_ID.SelectedItem, ":") - 1)
            'Find all Ops records for the selected operations schedule and assign them to the array
            objResultRows = tbApexOpsc.Select("OPS_ID = " & intOPSccomYear)

            'Update the apex_ops_sc table
            'Create a view enabling modification
            vueEditOp = New DataView()
            vueEditOp.Table = tbApexOpsc
            vueEditOp.RowFilter = "OPID >= 0"

            'Loop through each operation record for the selected operations schedule
            'Define last column of op table (currently 24, JX7) for both this block of code
            'and the else block below. A variable would probably be best rather than hardcoding to 24.
            For intI = 0 To objResultRows.Length - 1
                drvNewRow = vueEditOp.AddNew()
                'Assign the newest OPID value
                drvNewRow.Item("OPID") = intNewestOpID
                drvNewRow.Item("OPS_ID") = intOPS_ID
                'Copy the information from the template row into the new row
                For intJ = 2 To 24
                    drvNewRow.Item(intJ) = objResultRows(intI).Item(intJ)
                Next
                drvNewRow.EndEdit()
                'Now, add one to the intNewestOpID so subsequent operations are assigned the correct OPID value
                intNewestOpID = intNewestOpID + 1
            Next

        Else 'no operation schedules have been selected from the list
            'Update the apex_ops_sc table
            'Get template operations from the op table
            objResultRows = tbApexOpsc.Select("OPID >= 0", "OPID DESC")
            ' With no schedule selected, the operation with the highest OPID is the template for
            ' the single starting row, whatever schedule it belongs to.
            intNewestOpID = objResultRows(0).Item(0) + 1
            vueEditOp = New DataView()
            vueEditOp.Table = tbApexOpsc
            vueEditOp.RowFilter = "OPID >= 0"
            drvNewRow = vueEditOp.AddNew()
            drvNewRow.Item("OPID") = intNewestOpID
            drvNewRow.Item("OPS_ID") = intOPS_ID
            For intJ = 2 To 24
                drvNewRow.Item(intJ) = objResultRows(0).Item(intJ)
            Next
            drvNewRow.EndEdit()
        End If


        'Now that the rows have been added, refresh the list box.
        'Remove the current list of OPS_ID values from the list box
        lstOPS_ID.Items.Clear()

        'Add the OPS_ID values and descriptions from the current OPS table
        For intI = 0 To tbOpsccom.Rows.Count - 1
            lstOPS_ID.Items.Add(tbOpsccom.Rows(intI).Item(indOPS_ID) & ":" & tbOpsccom.Rows(intI).Item(indDESC))
        Next

        'Now, let’s return the focus to the op set name that we just added, and make that the selected item.
        intN = lstOPS_ID.FindString(intOPS_ID & ":" & strOpName)
        lstOPS_ID.SelectedIndex = intN 'This both selects it and
        'brings it into view, if not already

        'Write the new rows back into the original dataset, then update
        adpApexOpsc.Update(tbApexOpsc)
        adpOpsccom.Update(tbOpsccom)

    End Sub

    ''' <summary>
    ''' Nothing is written back to drvCurrRow, so an edited row keeps its values. A row added by
    ''' cmdAddOp stays in the table with its default values.
    ''' </summary>
    Private Sub cmdCancelOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelOp.Click
        ClearEditParms()
        txtDef.Text = ""
        grpOps.Enabled = True
        grpMgtOps.Enabled = True

    End Sub

    ''' <summary>
    ''' This writes the edit boxes back to the row in drvCurrRow. The change stays in tbApexOpsc
    ''' until cmdSave writes it or cmdCancelEdits reloads it away.
    ''' </summary>
    Private Sub cmdOkOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOkOp.Click
        drvCurrRow.Row("LUN") = txtLUN.Text
        drvCurrRow.Row("IAUI") = txtIAUI.Text
        drvCurrRow.Row("IAUF") = txtIAUF.Text
        drvCurrRow.Row("IAMF") = txtIAMF.Text
        drvCurrRow.Row("ISPF") = txtISPF.Text
        drvCurrRow.Row("ILQF") = txtILQF.Text
        drvCurrRow.Row("IAUL") = txtIAUL.Text
        drvCurrRow.Row("JX1") = txtJX1.Text
        drvCurrRow.Row("JX2") = txtJX2.Text
        drvCurrRow.Row("JX3") = txtJX3.Text
        drvCurrRow.Row("JX4") = txtJX4.Text
        drvCurrRow.Row("JX5") = txtJX5.Text
        drvCurrRow.Row("JX6") = txtJX6.Text
        drvCurrRow.Row("JX7") = txtJX7.Text
        drvCurrRow.Row("OPV1") = txtOPV1.Text
        drvCurrRow.Row("OPV2") = txtOPV2.Text
        drvCurrRow.Row("OPV3") = txtOPV3.Text
        drvCurrRow.Row("OPV4") = txtOPV4.Text
        drvCurrRow.Row("OPV5") = txtOPV5.Text
        drvCurrRow.Row("OPV6") = txtOPV6.Text
        drvCurrRow.Row("OPV7") = txtOPV7.Text
        drvCurrRow.Row("OPV8") = txtOPV8.Text

        ClearEditParms()
        RefreshDataGrid()
        grpOps.Enabled = True
        grpMgtOps.Enabled = True

    End Sub

    Private Sub ClearEditParms()
        'Clear out the edit parameters group
        txtLUN.Text = ""
        txtIAUI.Text = ""
        txtIAUF.Text = ""
        txtIAMF.Text = ""
        txtISPF.Text = ""
        txtILQF.Text = ""
        txtIAUL.Text = ""
        txtJX1.Text = ""
        txtJX2.Text = ""
        txtJX3.Text = ""
        txtJX4.Text = ""
        txtJX5.Text = ""
        txtJX6.Text = ""
        txtJX7.Text = ""
        txtOPV1.Text = ""
        txtOPV2.Text = ""
        txtOPV3.Text = ""
        txtOPV4.Text = ""
        txtOPV5.Text = ""
        txtOPV6.Text = ""
        txtOPV7.Text = ""
        txtOPV8.Text = ""
        grpOpParams.Enabled = False

    End Sub

    Private Sub cmdDelOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelOp.Click
        Dim intOpID As Integer

        intOpID = CInt(dgOps.CurrentRow.Cells("OPID").Value)
        vueEditOp = New DataView
        vueEditOp.Table = tbApexOpsc
        vueEditOp.RowFilter = "OPID = " & intOpID
        ' The filter is on one OPID, so one row is expected. Index 0 throws if that OPID is no
        ' longer in the table.
        drvCurrRow = vueEditOp(0)
        ' Delete only marks the row. It leaves the database at cmdSave, and the reload in
        ' cmdCancelEdits brings it back. The default row state of vueCurrOps hides deleted rows,
        ' so the refresh drops it from the grid.
        drvCurrRow.Delete()
        RefreshDataGrid()

    End Sub

    ''' <summary>
    ''' Locking the list and the schedule buttons keeps pending changes tied to the one schedule
    ''' shown until Save or Cancel Edits.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEdit.Click

        'Check to see if an operations schedule is selected
        If lstOPS_ID.SelectedItems.Count = 0 Then
            MsgBox("You must select at an operation schedule to edit.", MsgBoxStyle.Information, "ArcAPEX")
            Exit Sub
        End If

        'Enable management operations groups box
        grpMgtOps.Enabled = True

        'disable Add/Delete/Edit buttons and lst selector, enable cancel and save buttons
        lstOPS_ID.Enabled = False
        cmdAdd.Enabled = False
        cmdDelete.Enabled = False
        cmdEdit.Enabled = False
        cmdSave.Enabled = True
        cmdCancelEdits.Enabled = True

    End Sub

    Private Sub cmdCancelEdits_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelEdits.Click
        Dim intI, intOpsID As Integer
        'This sub reverses the changes by:
        ' [a] calling the database to reload the results
        ' [b] re-populating the data grid

        'Disable management operations groups box
        grpMgtOps.Enabled = False

        'enable Add/Delete/Edit buttons and lst selector, disable cancel and save buttons
        lstOPS_ID.Enabled = True
        cmdAdd.Enabled = True
        cmdDelete.Enabled = True
        cmdEdit.Enabled = True
        cmdSave.Enabled = False
        cmdCancelEdits.Enabled = False

        'Note: I don’t see a way around this, but the change discards the new data.
        'If the user hasn't first saved their own data before viewing, this change
        'might be viewed as undesired behavior, but I can't see any way around this.
        tbApexOpsc.Clear()
        adpApexOpsc.Fill(tbApexOpsc)

        ' [b] Re-populate the datagrid with the appropriate info from the data table
        '   (adapted from the Form’s Load sub; probably could be refactored to use
        '   what’s there instead, but this making a copy works)

        'get the OPS_ID of the selected operations schedule
        intOpsID = CInt(Strings.Left(lstOPS_ID.SelectedItem, InStr(lstOPS_ID.SelectedItem, ":") - 1))

        'Repopulate the datagrid for this selected operations schedule
        'First, delete all of the rows that are currently contained in the datagrid
        Do While dgOps.Rows.Count > 1
            dgOps.Rows.Clear()
        Loop

        'Populate the data grid with the Ops for the operations selected.
        vueCurrOps = New DataView()
        vueCurrOps.Table = tbApexOpsc
        vueCurrOps.RowFilter = "OPS_ID = " & intOpsID
        vueCurrOps.Sort = "JX1 ASC, JX2 ASC, JX3 ASC"
        For intI = 0 To vueCurrOps.Count - 1
            ' Values are given in grid column order. The OPID cell is read back by cmdEditOp and
            ' cmdDelOp to find the table row.
            dgOps.Rows.Add(vueCurrOps.Item(intI)("JX1"), vueCurrOps.Item(intI)("DESCR"), vueCurrOps.Item(intI)("JX2"), vueCurrOps.Item(intI)("JX3"), vueCurrOps.Item(intI)("OPID"))
        Next
        txtDef.Text = ""

    End Sub

    ''' <summary>
    ''' Operations are written before schedule names. Update accepts the written rows, so a later
    ''' reload in cmdCancelEdits finds them in the database.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click

        'disable Save/Cancel buttons, enable Add/Delete/Edit buttons
        grpMgtOps.Enabled = False
        lstOPS_ID.Enabled = True
        grpMgtOps.Enabled = False
        lstOPS_ID.Enabled = True
        cmdAdd.Enabled = True
        cmdDelete.Enabled = True
        cmdEdit.Enabled = True
        cmdSave.Enabled = False
        cmdCancelEdits.Enabled = False

        'This sub:
        ' [1] writes the changes to the database for the apex_ops and ops_op along with adding the new ops name to the ops table if needed
        adpApexOpsc.Update(tbApexOpsc)

        'Any new operations names were added in cmdAdd_click

        'Save the new or modified operations names
        adpOpsccom.Update(tbOpsccom)

        ' [2] repopulates the datagrid with this record
        'The database table is populated with ‘clean’ data, so this works fine.
        RefreshDataGrid()

    End Sub

    ''' <summary>
    ''' This needs a current grid row for the year. bolOpAdded, strCurrOp and intNewOp are read
    ''' after the picker dialog closes.
    ''' </summary>
    Private Sub cmdAddOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddOp.Click
        Dim intYr As Integer
        Dim arrRows() As DataRow
        Dim drvNewRow As DataRowView
        Dim opArray As New ArrayList

        ' This code loads a default op that is in the ops table (one row in the operations datagrid)
        ' based on JX1 value. Allows user to customize after by manually selecting an operation. 

        intYr = CInt(dgOps.CurrentRow.Cells("Year").Value)

        'Populates array list so user may select self from list of operations.
        'This generates a complete radio button list of all the possible APEX operations.
        PopOpsARray(opArray)

        frmPickMgtOpForm = New frmPickMgtOp
        frmPickMgtOpForm.init(opArray, "MgtOp", "New Operation")
        frmPickMgtOpForm.ShowDialog()
        frmPickMgtOpForm.Dispose()

        If bolOpAdded Then 'If a user selects an operation

            'since op is usually added last get highest OP_ID so new record does not violate key constraints
            arrRows = tbApexOpsc.Select("OPID >= 0", "OPID DESC")

            'increments highest OP_ID by 1 to avoid constraint key violations
            intNewestOpID = arrRows(0).Item(0) + 1

            ' add to op table
            drvNewRow = vueCurrOps.AddNew()
            drvNewRow.Item("OPID") = intNewestOpID
            ' The new row takes its schedule, LUN, IAUI to IAUL and JX6 from the first row of
            ' vueCurrOps. A schedule with no operations makes this throw.
            drvNewRow.Item("OPS_ID") = vueCurrOps.Item(0)("OPS_ID")
            drvNewRow.Item("DESCR") = strCurrOp
            drvNewRow.Item("LUN") = vueCurrOps.Item(0)("LUN")
            drvNewRow.Item("IAUI") = vueCurrOps.Item(0)("IAUI")
            drvNewRow.Item("IAUF") = vueCurrOps.Item(0)("IAUF")
            drvNewRow.Item("IAMF") = vueCurrOps.Item(0)("IAMF")
            drvNewRow.Item("ISPF") = vueCurrOps.Item(0)("ISPF")
            drvNewRow.Item("ILQF") = vueCurrOps.Item(0)("ILQF")
            drvNewRow.Item("IAUL") = vueCurrOps.Item(0)("IAUL")
            ' The year comes from the selected grid row. JX2 and JX3 start at 1, and the remaining
            ' codes and values start at 0 for the user to edit.
            drvNewRow.Item("JX1") = intYr
            drvNewRow.Item("JX2") = 1
            drvNewRow.Item("JX3") = 1
            drvNewRow.Item("JX4") = intNewOp
            drvNewRow.Item("JX5") = 0
            drvNewRow.Item("JX6") = vueCurrOps.Item(0)("JX6")
            drvNewRow.Item("JX7") = 0
            drvNewRow.Item("OPV1") = 0
            drvNewRow.Item("OPV2") = 0
            drvNewRow.Item("OPV3") = 0
            drvNewRow.Item("OPV4") = 0
            drvNewRow.Item("OPV5") = 0
            drvNewRow.Item("OPV6") = 0
            drvNewRow.Item("OPV7") = 0
            drvNewRow.Item("OPV8") = 0
            txtLUN.Text = drvNewRow("LUN")
            txtIAUI.Text = drvNewRow("IAUI")
            txtIAUF.Text = drvNewRow("IAUF")
            txtIAMF.Text = drvNewRow("IAMF")
            txtISPF.Text = drvNewRow("ISPF")
            txtILQF.Text = drvNewRow("ILQF")
            txtIAUL.Text = drvNewRow("IAUL")
            txtJX1.Text = drvNewRow("JX1")
            txtJX2.Text = drvNewRow("JX2")
            txtJX3.Text = drvNewRow("JX3")
            txtJX4.Text = drvNewRow.Row("JX4")
            txtJX5.Text = drvNewRow.Row("JX5")
            txtJX6.Text = drvNewRow.Row("JX6")
            txtJX7.Text = drvNewRow.Row("JX7")
            txtOPV1.Text = drvNewRow.Row("OPV1")
            txtOPV2.Text = drvNewRow.Row("OPV2")
            txtOPV3.Text = drvNewRow.Row("OPV3")
            txtOPV4.Text = drvNewRow.Row("OPV4")
            txtOPV5.Text = drvNewRow.Row("OPV5")
            txtOPV6.Text = drvNewRow.Row("OPV6")
            txtOPV7.Text = drvNewRow.Row("OPV7")
            txtOPV8.Text = drvNewRow.Row("OPV8")
            ' EndEdit commits the new row to tbApexOpsc. Only after this can the OPID filter below
            ' find it, so vueEditOp must be built after this line.
            drvNewRow.EndEdit()

            PopTillArray(strCurrOp)

            'populate edit parms with new drvNewRow provided
            vueEditOp = New DataView()
            vueEditOp.Table = tbApexOpsc
            vueEditOp.RowFilter = "OPID = " & intNewestOpID
            drvCurrRow = vueEditOp.Item(0)

            grpOpParams.Enabled = True
            grpMgtOps.Enabled = False

            If strCurrOp = "Apply pesticide" Or strCurrOp = "Fertilize" Then
                cmdJX7.Visible = True
            Else
                cmdJX7.Visible = False
            End If

        End If   'If bolOpAdded Then

    End Sub

    ''' <summary>
    ''' "Apply pesticide" and "Fertilize" are spelled as the DESCR values this form tests to show
    ''' cmdJX7 and to name JX7. Keep the spellings alike.
    ''' </summary>
    Private Sub PopOpsARray(ByRef opArray As ArrayList)

        opArray.Add("Plow, cultivate, other")
        opArray.Add("Kill crop")
        opArray.Add("Harvest without kill")
        opArray.Add("Harvest once during simulation without kill")

        opArray.Add("Tractor")

        opArray.Add("Plant in rows")
        opArray.Add("Plant with drill")


        opArray.Add("Apply pesticide")
        opArray.Add("Irrigate")

        opArray.Add("Fertilize")

        opArray.Add("Bagging and Ties (cotton)")
        opArray.Add("Ginning")
        opArray.Add("Hauling")
        opArray.Add("Drying")

        opArray.Add("Burn")
        opArray.Add("Puddle")
        opArray.Add("Destroy puddle")
        opArray.Add("Builds furrow dikes")
        opArray.Add("Destroys furrow dikes")
        opArray.Add("Start grazing")
        opArray.Add("Stop grazing")

        opArray.Add("Scrape manure from pens")

        opArray.Add("Auto mow")
        opArray.Add("Plastic cover")
        opArray.Add("Remove plastic cover")

        opArray.Add("Stop drainage system flow")
        opArray.Add("Resume drainage flow")

    End Sub

    ''' <summary>
    ''' Both connections are closed before the form. Nothing is written here, so changes not yet
    ''' saved are dropped.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        cnApexParam.Close()
        cnApexProj.Close()

        frmOpscEditForm.Close()

    End Sub

    ''' <summary>
    ''' This works from the existing vueCurrOps, so its filter and sort apply, added rows appear and
    ''' deleted rows do not.
    ''' </summary>
    Private Sub RefreshDataGrid()
        'This procedure refreshes the datagrid to present the current data on the screen.
        Dim intI As Integer

        'First, delete all of the rows that are currently contained in the datagrid
        Do While dgOps.Rows.Count > 1
            dgOps.Rows.Clear()
        Loop

        'Populate the data grid with the Ops for the operations selected.
        For intI = 0 To vueCurrOps.Count - 1
            dgOps.Rows.Add(vueCurrOps.Item(intI)("JX1"), vueCurrOps.Item(intI)("DESCR"), vueCurrOps.Item(intI)("JX2"), vueCurrOps.Item(intI)("JX3"), vueCurrOps.Item(intI)("OPID"))
        Next

    End Sub

#End Region

End Class
