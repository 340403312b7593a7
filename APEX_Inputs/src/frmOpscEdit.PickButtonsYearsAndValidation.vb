' Backs the operation-schedule editor form with pick-list buttons, year copy and delete commands,
' whole-schedule deletion and per-field checks when a text box loses focus. PopTillArray fills the
' implement lists that the JX4 button later shows, so it has to run for the current operation type
' first. The year commands rely on vueCurrOps and on the Year cell of the selected dgOps row, and
' the rows they add or remove are then redrawn by RefreshDataGrid. Deleting a schedule removes
' rows from tbOpsccom and tbApexOpsc, pushes the changes through both adapters and rebuilds
' lstOPS_ID. The leave handlers and cmdDelYear share the drvCurrRow field.
Imports Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Public Class frmOpscEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the IHC code of the operation whose DESC equals strOpType, then scans tbTillCom and
    ''' adds each matching row as "TNUM: name". The name is EQP, or TIL when EQP is null; for
    ''' example TNUM 12 with a null EQP and TIL "Disk" gives "12: Disk". A strOpType with no match
    ''' in tbOpCode fails on the first index.
    ''' </summary>
    Public Sub PopTillArray(ByVal strOpType As String)
        Dim intIHC As Integer, intCtr As Integer

        Dim drRows As DataRow() = tbOpCode.Select("DESC = '" & strOpType & "'")
        ' Only the first matching operation row supplies the code.
        intIHC = CInt(drRows(0)("IHC"))

        ' Both lists are replaced, not appended to, so entries from an earlier operation type do
        ' not remain.
        strTillArray = New ArrayList
        strFertOpArray = New ArrayList

        For intCtr = 0 To tbTillCom.Rows.Count - 1
            If tbTillCom.Rows(intCtr)("IHC") = intIHC Then
                Dim strImpl As String, strType As String
                strType = CStr(tbTillCom.Rows(intCtr)("TNUM"))
                If tbTillCom.Rows(intCtr)("EQP") IsNot DBNull.Value Then
                    strImpl = CStr(tbTillCom.Rows(intCtr)("EQP"))
                Else
                    strImpl = CStr(tbTillCom.Rows(intCtr)("TIL"))
                End If
                strTillArray.Add(strType & ": " & strImpl)
            End If
            ' This test is separate from the one above, so rows with IHC 9 always go to
            ' strFertOpArray whatever strOpType is; when intIHC is itself 9 a row goes into both
            ' lists.
            If tbTillCom.Rows(intCtr)("IHC") = 9 Then
                Dim strImpl As String, strType As String
                strType = CStr(tbTillCom.Rows(intCtr)("TNUM"))
                If tbTillCom.Rows(intCtr)("EQP") IsNot DBNull.Value Then
                    strImpl = CStr(tbTillCom.Rows(intCtr)("EQP"))
                Else
                    strImpl = CStr(tbTillCom.Rows(intCtr)("TIL"))
                End If
                strFertOpArray.Add(strType & ": " & strImpl)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Each pick button builds a new frmPickList and hands it a list, the column key the choice
    ''' belongs to and a title. It shows the form modally and disposes it once the dialog closes.
    ''' </summary>
    Private Sub cmdLUNS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLUN.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strLunsArray, "LUN", "Land Use for Hydro Group")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdIAUI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIAUI.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strIrrArray, "IAUI", "Irrigation Method")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub

    ''' <summary>
    ''' Shows the list PopTillArray built and uses the current operation as the title, so the list
    ''' is only current if PopTillArray ran for strCurrOp.
    ''' </summary>
    Private Sub cmdJX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJX4.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strTillArray, "JX4", strCurrOp)
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub

    Private Sub cmdJX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJX5.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strTractorArray, "JX5", "Tractor")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub

    Private Sub cmdJX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJX6.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strCropArray, "JX6", "Crop")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    ''' <summary>
    ''' The list depends on the current operation: fertilizers for "Fertilize", pesticides for
    ''' "Apply pesticide".
    ''' </summary>
    Private Sub cmdJX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJX7.Click
        frmPickListForm = New frmPickList
        Dim lstPickList As ArrayList

        If strCurrOp = "Fertilize" Then
            lstPickList = strFertArray
            frmPickListForm.init(lstPickList, "JX7", "Fertilizer")
        ElseIf strCurrOp = "Apply pesticide" Then
            lstPickList = strPestArray
            frmPickListForm.init(lstPickList, "JX7", "Pesticide")
        Else
            ' For any other operation no list is shown, and the jump still reaches Dispose for the
            ' form created above.
            GoTo CancelProcess
        End If

        frmPickListForm.ShowDialog()
CancelProcess:
        frmPickListForm.Dispose()
    End Sub
    ''' <summary>
    ''' Copies every operation row of the selected grid year into a new year after the last one. For
    ''' example, with years 1 to 3 and year 2 selected, copies of the year-2 rows are added as year
    ''' 4 and keep their JX2 to OPV8 values.
    ''' </summary>
    Private Sub cmdAddYear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddYear.Click
        vueCurrOps.Sort = "JX1 DESC"

        Dim intLastYear As Integer
        Dim intRowCtr As Integer
        Dim intCurrYear As Integer
        Dim drvNewRow As DataRowView

        ' After the descending sort, item 0 holds the highest year in the view.
        intLastYear = vueCurrOps.Item(0)("JX1")
        intCurrYear = dgOps.CurrentRow.Cells("Year").Value

        ' New OPIDs start one above the largest OPID in the whole table, not only in this
        ' schedule; this needs at least one row with OPID >= 0.
        Dim allRows() As DataRow = tbApexOpsc.Select("OPID >= 0", "OPID DESC")
        intNewestOpID = allRows(0)(0) + 1

        vueCurrOps.Sort = "JX1 ASC, JX2 ASC, JX3 ASC"

        ' The For bound is fixed at the starting Count. Each copy carries a year above every
        ' existing one, so it sorts after the rows still to be visited and is not copied again.
        For intRowCtr = 0 To vueCurrOps.Count - 1
            If vueCurrOps.Item(intRowCtr)("JX1") = intCurrYear Then

                drvNewRow = vueCurrOps.AddNew
                drvNewRow("OPID") = intNewestOpID
                drvNewRow("OPS_ID") = vueCurrOps.Item(intRowCtr)("OPS_ID")
                drvNewRow("DESCR") = vueCurrOps.Item(intRowCtr)("DESCR")
                drvNewRow("LUN") = vueCurrOps.Item(intRowCtr)("LUN")
                drvNewRow("IAUI") = vueCurrOps.Item(intRowCtr)("IAUI")
                drvNewRow("IAUF") = vueCurrOps.Item(intRowCtr)("IAUF")
                drvNewRow("IAMF") = vueCurrOps.Item(intRowCtr)("IAMF")
                drvNewRow("ISPF") = vueCurrOps.Item(intRowCtr)("ISPF")
                drvNewRow("ILQF") = vueCurrOps.Item(intRowCtr)("ILQF")
                drvNewRow("IAUL") = vueCurrOps.Item(intRowCtr)("IAUL")
                drvNewRow("JX1") = intLastYear + 1
                drvNewRow("JX2") = vueCurrOps.Item(intRowCtr)("JX2")
                drvNewRow("JX3") = vueCurrOps.Item(intRowCtr)("JX3")
                drvNewRow("JX4") = vueCurrOps.Item(intRowCtr)("JX4")
                drvNewRow("JX5") = vueCurrOps.Item(intRowCtr)("JX5")
                drvNewRow("JX6") = vueCurrOps.Item(intRowCtr)("JX6")
                drvNewRow("JX7") = vueCurrOps.Item(intRowCtr)("JX7")
                drvNewRow("OPV1") = vueCurrOps.Item(intRowCtr)("OPV1")
                drvNewRow("OPV2") = vueCurrOps.Item(intRowCtr)("OPV2")
                drvNewRow("OPV3") = vueCurrOps.Item(intRowCtr)("OPV3")
                drvNewRow("OPV4") = vueCurrOps.Item(intRowCtr)("OPV4")
                drvNewRow("OPV5") = vueCurrOps.Item(intRowCtr)("OPV5")
                drvNewRow("OPV6") = vueCurrOps.Item(intRowCtr)("OPV6")
                drvNewRow("OPV7") = vueCurrOps.Item(intRowCtr)("OPV7")
                drvNewRow("OPV8") = vueCurrOps.Item(intRowCtr)("OPV8")

                ' Commits the new row so it becomes part of the view and the table.
                drvNewRow.EndEdit()

                ' Gives each copy in this pass a distinct OPID.
                intNewestOpID += 1
            End If
        Next

        RefreshDataGrid()

    End Sub
    ''' <summary>
    ''' Removes every row of the selected year and moves each later year down by one so the years
    ''' have no gaps. For example, with years 1 to 4 and year 2 deleted, year 3 becomes 2 and year 4
    ''' becomes 3.
    ''' </summary>
    Private Sub cmdDelYear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelYear.Click
        vueCurrOps.Sort = "JX1 DESC"

        Dim currYear As Integer
        Dim lastYear As Integer
        Dim rowctr As Integer

        lastYear = vueCurrOps.Item(0)("JX1")
        currYear = dgOps.CurrentRow.Cells("Year").Value
        rowctr = 0

        vueCurrOps.Sort = "JX1 ASC, JX2 ASC, JX3 ASC"

        ' The index advances only for rows that are kept. A deleted row leaves the view, so the
        ' next row moves into the same index and must be checked there.
        While rowctr <= vueCurrOps.Count - 1


            If vueCurrOps.Item(rowctr)("JX1") = currYear Then
                ' Uses the shared drvCurrRow field, which the leave handlers below also read.
                drvCurrRow = vueCurrOps.Item(rowctr)
                drvCurrRow.Delete()
            Else
                If vueCurrOps.Item(rowctr)("JX1") > currYear Then
                    vueCurrOps.Item(rowctr)("JX1") -= 1
                End If
                rowctr += 1
            End If
        End While

        RefreshDataGrid()

    End Sub
    ''' <summary>
    ''' Deletes the schedule selected in lstOPS_ID, with its header row and all its operation rows,
    ''' after the user confirms.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If lstOPS_ID.SelectedItems.Count = 0 Then
            MsgBox("You must seleceta am operation schedue to delete.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ArcAPEX")
            Exit Sub
        End If

        Dim intSelectedID As Integer
        Dim drRowsArray As DataRow()
        Dim intRowCtr As Integer

        ' List items have the form "ID:description" (see the loop below), so the text before the
        ' first colon is the ID, for example "14:Corn" gives 14.
        intSelectedID = CInt(Strings.Left(CStr(lstOPS_ID.SelectedItem), InStr(CStr(lstOPS_ID.SelectedItem), ":") - 1))

        ' OkOnly has the value zero, so the dialog shows Yes and No buttons.
        If MsgBox("Are you sure you want to delete this operation schedule?", MsgBoxStyle.YesNo + MsgBoxStyle.OkOnly, "ArcAPEX") = MsgBoxResult.Yes Then
            drRowsArray = tbOpsccom.Select("OPS_ID = " & intSelectedID)
            drRowsArray(0).Delete()

            ' Marks every operation row of the schedule for deletion, however many years it has.
            drRowsArray = tbApexOpsc.Select("OPS_ID = " & intSelectedID)
            For intRowCtr = 0 To drRowsArray.Length - 1
                drRowsArray(intRowCtr).Delete()
            Next

            ' The adapters send the deletions to the database, first the operation rows and then
            ' the schedule row.
            adpApexOpsc.Update(tbApexOpsc)
            adpOpsccom.Update(tbOpsccom)

            'populate list
            lstOPS_ID.Items.Clear()
            ' Once the adapter updates succeed, the deleted rows are no longer in tbOpsccom.Rows,
            ' so the rebuilt list leaves out the removed schedule.
            For intRowCtr = 0 To tbOpsccom.Rows.Count - 1
                lstOPS_ID.Items.Add(tbOpsccom.Rows(intRowCtr)(indOPS_ID) & ":" & tbOpsccom.Rows(intRowCtr)(indDESC))
            Next
            RefreshDataGrid()
        End If
    End Sub
    ''' <summary>
    ''' Each leave handler strips the three-letter "txt" prefix from the text box name to get the
    ''' column name, for example txtIAUI gives IAUI. It passes the box, the max and min tables and
    ''' that column's value from the current row to InputValidation_Database.
    ''' </summary>
    Private Sub txtIAUI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUI.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIAUF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUF.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIAMF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAMF.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtILQF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtILQF.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtISPF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISPF.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtIAUL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUL.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The JX1 to JX7 boxes use the same name-to-column rule.
    ''' </summary>
    Private Sub txtJX1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX1.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtJX2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX2.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtJX3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX3.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtJX4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX4.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtJX5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX5.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtJX6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX6.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtJX7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX7.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtLUN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLUN.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The OPV boxes follow the same pattern: txtOPV1 maps to the OPV1 column of drvCurrRow.
    ''' </summary>
    Private Sub txtOPV1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV1.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Same rule: txtOPV2 maps to the OPV2 column of drvCurrRow.
    ''' </summary>
    Private Sub txtOPV2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV2.Leave
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, drvCurrRow.Row.Item(sender.Name.Substring(3)))
    End Sub

End Class
