' Validates sub-area text boxes when they lose focus, and keeps the herd grid in step with the
' selected sub-area. Each Leave handler finds its database column from the sender's Name, reads
' that column's value from the current bsSubArea row, and passes both to InputValidation_Database
' with the shared htMax and htMin limit tables. The herd buttons add and remove grid rows by herd
' number. Choosing a sub-area in lstSNUM rebuilds the grid from the NY_n and XTP_n columns of that
' sub-area's SUBAREA row.
Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Leave handler below follows the same pattern. Substring(3) drops the three-character
    ''' "txt" prefix, so txtVLGN maps to column VLGN. The control's name must therefore match the
    ''' column name after that prefix. It also relies on bsSubArea having a current row.
    ''' </summary>
    Private Sub txtVLGN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVLGN.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtWSA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWSA.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtXCT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXCT.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtYCT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYCT.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtURBF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtURBF.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtBCOF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCOF.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtBFFL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBFFL.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The column comes from the sender's Name ("txtSAT1" gives "SAT1"), not from this method's
    ''' name, so the handler's spelling has no effect on the lookup.
    ''' </summary>
    Private Sub txSAT1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAT1.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtFPS1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPS1.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtIRRS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRRS.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtIRRW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRRW.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtSAEL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAEL.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtWTMN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMN.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtWTMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMX.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtWTBL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTBL.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtGWST_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWST.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtGWMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWMX.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtRFTT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFTT.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtRFPK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPK.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' The same lookup also serves the short names: txtAZM gives AZM and txtFL gives FL.
    ''' </summary>
    Private Sub txtAZM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAZM.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtFL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFL.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtFW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFW.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

    Private Sub txtANGL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANGL.Leave
        Dim rvItem As DataRowView = bsSubArea.Current

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, rvItem.Item(CType(sender, TextBox).Name.Substring(3)))
    End Sub

#Region "dgHerds"

    ''' <summary>
    ''' Adds the herd chosen in lstHerds to the grid. The new row starts with 0 in the second
    ''' column, the same column that is filled from XTP_n when a sub-area is loaded.
    ''' </summary>
    Private Sub cmdAddHerd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddHerd.Click
        If lstHerds.SelectedItems.Count = 0 Then
            MsgBox("You must select a herd.", MsgBoxStyle.Information, "ArcApex")
        Else
            Dim intSelectedNum As Integer

            ' Takes the text after the first colon and reads its leading number, so "Herd:3" gives
            ' InStr 5, then Mid from 6 gives "3", then 3. With no colon, InStr returns 0, Mid
            ' starts at 1, and Val parses the whole item text from its start.
            intSelectedNum = Val(Mid(CStr(lstHerds.SelectedItem), InStr(CStr(lstHerds.SelectedItem), ":") + 1))

            ' A herd number may appear only once in the grid. The new number is checked against
            ' column 0 of every existing row before it is added.
            For i As Integer = 0 To dgHerds.Rows.Count - 1
                If dgHerds.Rows(i).Cells(0).Value = intSelectedNum Then
                    MsgBox("The herd: " & intSelectedNum & " is already grazing this subarea.")
                    Exit Sub
                End If
            Next

            dgHerds.Rows.Add(intSelectedNum, 0)
        End If
    End Sub

    Private Sub cmdDelHerd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelHerd.Click
        ' The uncommitted new-row placeholder cannot be removed with RemoveAt, so it is skipped
        ' along with the case of no current row.
        If dgHerds.CurrentRow Is Nothing OrElse dgHerds.CurrentRow.IsNewRow Then Exit Sub
        ' Only the grid changes here; nothing is written back to the SUBAREA table.
        dgHerds.Rows.RemoveAt(dgHerds.CurrentRow.Index) 'Deletes selected row from GUI
    End Sub

    Private Sub lstSNUM_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSNUM.SelectedValueChanged
        ' frmLoaded keeps this handler from rebuilding the grid while the form is still being set
        ' up, when the list can change before the data is ready.
        If frmLoaded = False Then Exit Sub

        ' Loops until at most one row is left, which is the new-row placeholder when the grid
        ' allows adding rows.
        While dgHerds.Rows.Count > 1
            dgHerds.Rows.Clear()
        End While

        ' intCurrSubArea holds the sub-area number taken from the list text, and the Select filter
        ' below is built from it.
        intCurrSubArea = Val(lstSNUM.Text)

        Dim drSubArea As DataRow()
        ' The code uses only the first match (drSubArea(0)). At least one SUBAREA row with this
        ' SNUM must exist.
        drSubArea = dsApexProjDb.SUBAREA.Select("SNUM = " & intCurrSubArea)

        Dim intLoopCount As Integer
        Dim intNYValue As Integer

        ' There are ten herd slots, from NY_1/XTP_1 to NY_10/XTP_10. A slot whose NY value is 0
        ' counts as empty and gets no row. For example, NY_3 = 5 with XTP_3 = 0.4 adds the row (5,
        ' 0.4), in slot order.
        For intLoopCount = 1 To 10
            If drSubArea(0).Item("NY_" & intLoopCount) <> 0 Then
                intNYValue = drSubArea(0).Item("NY_" & intLoopCount)
                Dim dblXTPValue As Double = drSubArea(0).Item("XTP_" & intLoopCount)

                dgHerds.Rows.Add(intNYValue, dblXTPValue)
            End If
        Next
    End Sub

#End Region

End Class
