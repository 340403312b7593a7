' Handles the subarea form's save, cancel and edit buttons, the buttons that open pick lists for
' coded fields, and the range checks run when numeric text boxes lose focus. Edits go through
' bsSubArea: cmdEdit starts a row edit, cmdCancelEdit rolls it back and rebuilds the herd grid
' from the dataset, and cmdSave commits it. On save the changed columns can also be copied to
' other selected subareas or land uses, the SUBAREA table is written, and the herd grid goes into
' the ten NY/XTP slots by SQL. dgHerds is filled with Rows.Add, so it is not bound, and both
' cancel and save handle it separately. The owner box fills strIIArray, which is the list the
' herd-number picker offers.
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports APEX_Inputs.ApexInputFunctions


Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

#Region "Database Routines"

    ''' <summary>
    ''' Rolls back the row edit begun in cmdEdit and restores the herd grid to the slots held in the
    ''' dataset, discarding herds added or removed in the grid since.
    ''' </summary>
    Private Sub cmdCancelEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        Dim i As Integer

        'remove any herd not part of current subarea
        Do While dgHerds.Rows.Count > 1
            dgHerds.Rows.Clear()
        Loop
        ' Rebuild from the ten stored herd slots of the current unit's SUBAREA row. A slot with NY 0 is
        ' empty and skipped.
        Dim pUnitRow As DataRow = dsApexProjDb.SUBAREA.Select("SNUM = " & intCurrSubArea)(0)
        For i = 1 To 10
            If pUnitRow("NY_" & i) <> 0 Then
                Dim NY As Integer = pUnitRow("NY_" & i)
                Dim xtp As Double = pUnitRow("XTP_" & i)
                dgHerds.Rows.Add(NY, xtp)
            End If
        Next
        ' CancelEdit reverts the bound fields to their values before BeginEdit. The herd grid is
        ' restored above because it lies outside the binding.
        bsSubArea.CancelEdit()
        SetEditMode(False)
        dgHerds.ClearSelection()
        dgHerds.Refresh()
    End Sub

    ''' <summary>
    ''' BeginEdit on the current row view sets the point that cmdCancelEdit's CancelEdit returns to.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        SetEditMode(True)
        CType(bsSubArea.Current, DataRowView).BeginEdit()
    End Sub

    ''' <summary>
    ''' Commits the form's row, optionally spreads its changed columns to other units, saves the
    ''' table, then writes the herd slots directly.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click    'when saving, check if change should be extended to other selected subareas
        Dim i, j As Integer
        Dim strSQL As String
        Dim lstParams As New List(Of Object)

        SetEditMode(False)
        ' ValidateChildren pushes the bound control values into the dataset row (also those a pick
        ' list wrote) and EndEdit commits it. The changed-column comparison below relies on it.
        Me.ValidateChildren()
        bsSubArea.EndEdit()
        ' The connection is closed in the Finally block, so it is released even if a query throws.
        ' Edit mode is already off and the row already committed before the Try.
        cnApexProj.Open()
        Try

        'set common connection string
        cmdApexGDB = New OleDbCommand("SELECT * FROM SUBAREA WHERE SNUM = " & intCurrSubArea & ";", cnApexProj)

        'define DA
        Dim daSelSub As New OleDbDataAdapter(cmdApexGDB)

        'build data table
        Dim dtSelSub As New DataTable
        daSelSub.Fill(dtSelSub)
        ' pCurrRow is read from the database before daSubArea.Update runs below. It therefore
        ' still holds the stored values, which are the baseline for the edited dataset row.
        pCurrRow = dtSelSub.Rows(0)

        ' Changes are extended only when the selected-subareas option is on.
        If optSelSub.Checked = True Then
            Dim htChangedCol As Hashtable
            Dim strKey As String
            Dim objValue As Object
            Dim strFilter As String
            Dim pSelRow() As DataRow
            Dim strName As String

            pSelRow = dsApexProjDb.SUBAREA.Select("SNUM = " & intCurrSubArea)

            'find columns with changes at 1st row and store in hash table
            htChangedCol = New Hashtable

            For i = 0 To dsApexProjDb.SUBAREA.Columns.Count - 1
                ' A column counts as changed when the edited value is not null and the stored one
                ' is null or differs. A column cleared to null in the form is never copied.
                ' Example: CHL stored 0.5 and edited to 0.8 gives the entry CHL → 0.8.
                If pSelRow(0).Item(i) IsNot DBNull.Value Then
                    If pCurrRow.Item(i) Is DBNull.Value OrElse pSelRow(0).Item(i) <> pCurrRow.Item(i) Then
                        'column changed
                        htChangedCol.Add(dsApexProjDb.SUBAREA.Columns.Item(i).ColumnName, pSelRow(0).Item(i))
                    End If
                End If
            Next

            'find current item of all selected items and update 
            If optSub.Checked Then
                ' optSub matches the selected list items against SNUM and otherwise against
                ' LANDUSE, so one selected land use reaches every unit that has it.
                strName = "SNUM"
            Else
                strName = "LANDUSE"
            End If
            If htChangedCol.Count > 0 Then
                For i = 0 To lstSelSubs.SelectedItems.Count - 1
                    For j = 0 To dsApexProjDb.SUBAREA.Rows.Count - 1
                        ' Each dataset row whose key equals a selected item receives every changed
                        ' column, by column name. The comparison is late bound. Example: with two
                        ' land uses selected, all rows of either land use get CHL 0.8.
                        If dsApexProjDb.SUBAREA.Rows(j).Item(strName) = lstSelSubs.SelectedItems(i) Then    'is current sub/lu
                            ' Iterating a Hashtable yields DictionaryEntry items, read here late
                            ' bound through key and value.
                            For Each objValue In htChangedCol    'test all changed column 
                                'change value 
                                dsApexProjDb.SUBAREA.Rows(j)(objValue.key) = objValue.value
                            Next
                        End If
                    Next
                Next
            End If
        End If
        ' One adapter update writes the edited row and every row changed by the extension above.
        daSubArea.Update(dsApexProjDb.SUBAREA)

        ' The herd slots are written by hand because the grid is not part of the binding.
        strSQL = "UPDATE SUBAREA SET "
        For i = 0 To 9
            If i > 0 Then
                strSQL = strSQL & ", "
            End If
            ' The grid's last row is treated as the empty new-row placeholder, so herds are rows 0
            ' to Count-2. Example: three herds give Count 4, so slots 1 to 3 get six parameters
            ' and slots 4 to 10 are set to 0, which cmdCancelEdit treats as empty. Herds past the
            ' tenth are not written.
            If i <= dgHerds.Rows.Count - 2 Then
                strSQL = strSQL & "NY_" & i + 1 & " = ?, XTP_" & i + 1 & " = ?"
                lstParams.Add(dgHerds.Rows.Item(i).Cells(0).Value)
                lstParams.Add(dgHerds.Rows.Item(i).Cells(1).Value)
            Else
                strSQL = strSQL & "NY_" & i + 1 & " = 0, XTP_" & i + 1 & " = 0"
            End If
        Next i
        strSQL = strSQL & " WHERE SNUM = " & intCurrSubArea & ";"
        cmdApexGDB = New OleDbCommand(strSQL, cnApexProj)
        For Each objParam As Object In lstParams
            ' OleDb binds ? markers by position, not by name. The values must therefore be added
            ' in the order built above, NY then XTP for each slot. An empty cell goes in as
            ' DBNull.
            cmdApexGDB.Parameters.AddWithValue("?", If(objParam, DBNull.Value))
        Next
        cmdApexGDB.ExecuteNonQuery()
        ' Reload the unit's row so the dataset holds the herd slots just written.
        daSelSub.Fill(dsApexProjDb.SUBAREA)

        ' The extension choices are reset to the current subarea alone, so the next save does not
        ' copy to the old selection.
        lstSelSubs.Items.Clear()
        lstSelSubs.Enabled = False
        grpSelSubs.Enabled = False
        optSub.Checked = False
        optLu.Checked = False
        optCurrSub.Checked = True

        Finally
        cnApexProj.Close()
        End Try
        dgHerds.ClearSelection()
        dgHerds.Refresh()

        ' Reached only when the save did not throw.
        frmExtendUpdate = False
    End Sub
#End Region

#Region "Combo Box Calls"
    ''' <summary>
    ''' Each picker builds a new dialog, shows it modally so the handler waits until it closes, then
    ''' disposes it. The picker handlers differ only in the list, field code and heading passed to
    ''' init.
    ''' </summary>
    Private Sub cmdIWTH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIWTH.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strWeatherArray, "IWTH", "Weather Stations")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdLUNS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLUNS.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strLunsArray, "LUNS", "Land Use for Hydro Group")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdIOPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIOPS.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strIOPSArray, "IOPS", "Operation Schedule")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdIOW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIOW.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strIOWArray, "IOW", "Herd Owner")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds strIIArray, the list cmdII offers, from the tbHerd rows whose IDON equals the typed
    ''' owner. Single quotes are doubled so the text stays one literal in the Select filter. Before
    ''' frmLoaded is set the list stays empty and lstHerds is simply cleared.
    ''' </summary>
    Private Sub txtIOW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIOW.TextChanged
        Dim i As Integer
        Dim strIDOW, strOwner As String

        strIIArray = New ArrayList

        If frmLoaded = True Then
            pHerdRows = tbHerd.Select("IDON = '" & txtIOW.Text.Replace("'", "''") & "'")

            For i = 0 To pHerdRows.Length - 1
                strIDOW = pHerdRows(i).Item("ID_OWHD")
                strOwner = pHerdRows(i).Item("OWNER")
                ' Entries read "owner Herd Number: id" and sort as text, so the owner name orders
                ' the list first.
                strIIArray.Add(strOwner & " Herd Number: " & strIDOW)
            Next i
            strIIArray.Sort()
        End If

        lstHerds.Items.Clear()

        For i = 0 To strIIArray.Count - 1
            lstHerds.Items.Add(strIIArray(i))
        Next i

    End Sub

    ''' <summary>
    ''' Offers the herd list last built by txtIOW_TextChanged. It is empty until owner text changes
    ''' after the form has loaded.
    ''' </summary>
    Private Sub cmdII_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdII.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strIIArray, "II", "Herd Number")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdIDF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIDF1.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertArray, "IDF1", "Fertigation Fertilizer")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdIDF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIDF2.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertArray, "IDF2", "Solid Manure")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdIDF4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIDF4.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertArray, "IDF4", "Commercial Fertilizer")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

    Private Sub cmdIDF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIDF5.Click
        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertArray, "IDF5", "Solid Manure")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()
    End Sub

#End Region

#Region "Textbox Fields"

    ''' <summary>
    ''' Drops the three-letter prefix from the control name to get the column, so txtARMN gives
    ''' ARMN. The value is read from the current bound row, not from the box text, and checked by
    ''' InputValidation_Database against the max and min tables. A null value arrives as an empty
    ''' string.
    ''' </summary>
    Private Sub txtARMN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtARMN.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtARMX_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtARMX.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    ''' <summary>
    ''' Same pattern as txtARMN_Leave; only the handled control differs.
    ''' </summary>
    Private Sub txtBFT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBFT.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtBIR_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBIR.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtCHD_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCHD.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtCHL_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCHL.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtCHN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCHN.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtCHS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCHS.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    ''' <summary>
    ''' Substring(3) keeps everything after the prefix whatever its length, so txtCOWW gives the
    ''' four-letter column COWW.
    ''' </summary>
    Private Sub txtCOWW_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOWW.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtDALG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDALG.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtDDLG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDDLG.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtDRT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDRT.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtEFI_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEFI.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtFDSF_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFDSF.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtFFPQ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFFPQ.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    Private Sub txtFMX_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFMX.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

    ''' <summary>
    ''' txtFNP2 gives FNP2; digits in the control name carry through unchanged to the column name.
    ''' </summary>
    Private Sub txtFNP2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNP2.Leave
        Dim strValue As String
        Dim pRowView As DataRowView = bsSubArea.Current

        strValue = pRowView.Item(sender.Name.Substring(3)).ToString()
        InputValidation_Database(sender, htMax, htMin, strValue)
    End Sub

#End Region

End Class
