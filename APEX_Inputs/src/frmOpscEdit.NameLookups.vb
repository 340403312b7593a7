' Keeps the captions next to the operation-editor input boxes in step with the codes typed into
' them, and offers pick lists and a crop caption for the grid selection. Each TextChanged handler
' acts only once frmLoaded is True. It clears its caption, scans one lookup table row by row, and
' writes "(name)" when a row's code equals the box text, so a code with no match leaves the
' caption blank. The fertilizer-type buttons open a modal frmPickList built from the shared
' strFertOpArray, and paired hover and leave handlers widen and then restore each caption's
' maximum width. The grid selection handler maps the selected OPID through tbApexOpsc and htCrops
' to a crop caption.
Partial Public Class frmOpscEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a readable land-use description for the code in txtLUN from the rows of tbLuHydGrp.
    ''' The loop never exits early, so if several rows share the same LandUseID, the last one in
    ''' table order sets the caption.
    ''' </summary>
    Private Sub txtLUN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLUN.TextChanged
        ' Text set while frmLoaded is False leaves the caption untouched; only edits made after it
        ' turns True trigger a lookup.
        If frmLoaded = True Then
            ' Cleared before the scan so that a code matching no row shows nothing, rather than
            ' the caption left over from the previous value.
            lblLUN.Text = ""

            ' An empty table skips the loop and leaves the caption blank.
            For ind = 0 To tbLuHydGrp.Rows.Count - 1

                Dim strlucode As String
                Dim strluname As String
                Dim strlucover As String
                Dim strlucond As String

                Dim strlucodecmp As String

                strlucode = CType(tbLuHydGrp.Rows(ind).Item("LandUseID"), String)
                strluname = CType(tbLuHydGrp.Rows(ind).Item("LandUse"), String)
                strlucover = CType(tbLuHydGrp.Rows(ind).Item("Cover"), String)
                strlucond = CType(tbLuHydGrp.Rows(ind).Item("Condition"), String)

                ' Worked example: LandUse "Pasture", Cover "NA", Condition "Good" gives "Pasture,
                ' Good". Each part equal to "NA" is dropped, so a row with both set to "NA" shows
                ' only the land-use name.
                strlucodecmp = strluname

                If strlucover <> "NA" Then strlucodecmp += ", " & strlucover
                If strlucond <> "NA" Then strlucodecmp += ", " & strlucond

                ' This compares the typed text as a plain string, so "07" does not match a
                ' LandUseID of "7", and a trailing space also prevents a match.
                If strlucode = txtLUN.Text.ToString Then
                    lblLUN.Text = "(" & strlucodecmp & ")"
                End If

            Next

        End If

    End Sub

    ''' <summary>
    ''' Shows the implement name for the tillage code in txtIAUF. Only tbTillCom rows whose IHC is 9
    ''' are eligible, so a TNUM that appears only on rows with another IHC leaves the caption blank.
    ''' The IAMF, ISPF, ILQF and IAUL handlers below repeat this exact rule with their own box and
    ''' caption.
    ''' </summary>
    Private Sub txtIAUF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUF.TextChanged
        If frmLoaded = True Then
            lblIAUF.Text = ""
            For ind = 0 To tbTillCom.Rows.Count - 1

                Dim strTNUM As String
                Dim strImp As String

                ' Rows with any other IHC value are skipped entirely, even when their TNUM matches
                ' the typed code.
                If tbTillCom.Rows(ind).Item("IHC") = 9 Then

                    strTNUM = tbTillCom.Rows(ind).Item("TNUM")

                    ' EQP is preferred as the display name, and TIL is used when EQP's text is
                    ' empty. A DBNull EQP also converts to empty text through ToString and so
                    ' falls through to TIL.
                    If tbTillCom.Rows(ind).Item("EQP").ToString() <> "" Then
                        strImp = CType(tbTillCom.Rows(ind).Item("EQP"), String)

                    Else
                        strImp = CType(tbTillCom.Rows(ind).Item("TIL"), String)
                    End If

                    ' There is no early exit, so when several eligible rows share a TNUM, the last
                    ' one decides the caption.
                    If strTNUM = txtIAUF.Text.ToString Then
                        lblIAUF.Text = "(" & strImp & ")"
                    End If

                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same IHC-filtered lookup as txtIAUF_TextChanged, driving lblIAMF from txtIAMF; a change to
    ''' the matching rule has to be made in each copy.
    ''' </summary>
    Private Sub txtIAMF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAMF.TextChanged
        If frmLoaded = True Then

            lblIAMF.Text = ""
            For ind = 0 To tbTillCom.Rows.Count - 1

                Dim strTNUM As String
                Dim strImp As String

                If tbTillCom.Rows(ind).Item("IHC") = 9 Then

                    strTNUM = tbTillCom.Rows(ind).Item("TNUM")

                    If tbTillCom.Rows(ind).Item("EQP").ToString() <> "" Then
                        strImp = CType(tbTillCom.Rows(ind).Item("EQP"), String)

                    Else
                        strImp = CType(tbTillCom.Rows(ind).Item("TIL"), String)
                    End If

                    If strTNUM = txtIAMF.Text.ToString Then
                        lblIAMF.Text = "(" & strImp & ")"
                    End If

                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same IHC-filtered tillage lookup, driving lblISPF from txtISPF.
    ''' </summary>
    Private Sub txtISPF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISPF.TextChanged
        If frmLoaded = True Then

            lblISPF.Text = ""
            For ind = 0 To tbTillCom.Rows.Count - 1

                Dim strTNUM As String
                Dim strImp As String

                If tbTillCom.Rows(ind).Item("IHC") = 9 Then

                    strTNUM = tbTillCom.Rows(ind).Item("TNUM")

                    If tbTillCom.Rows(ind).Item("EQP").ToString() <> "" Then
                        strImp = CType(tbTillCom.Rows(ind).Item("EQP"), String)

                    Else
                        strImp = CType(tbTillCom.Rows(ind).Item("TIL"), String)
                    End If

                    If strTNUM = txtISPF.Text.ToString Then
                        lblISPF.Text = "(" & strImp & ")"
                    End If

                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same IHC-filtered tillage lookup, driving lblILQF from txtILQF.
    ''' </summary>
    Private Sub txtILQF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtILQF.TextChanged
        If frmLoaded = True Then
            lblILQF.Text = ""
            For ind = 0 To tbTillCom.Rows.Count - 1

                Dim strTNUM As String
                Dim strImp As String

                If tbTillCom.Rows(ind).Item("IHC") = 9 Then

                    strTNUM = tbTillCom.Rows(ind).Item("TNUM")

                    If tbTillCom.Rows(ind).Item("EQP").ToString() <> "" Then
                        strImp = CType(tbTillCom.Rows(ind).Item("EQP"), String)

                    Else
                        strImp = CType(tbTillCom.Rows(ind).Item("TIL"), String)
                    End If

                    If strTNUM = txtILQF.Text.ToString Then
                        lblILQF.Text = "(" & strImp & ")"
                    End If

                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same IHC-filtered tillage lookup, driving lblIAUL from txtIAUL.
    ''' </summary>
    Private Sub txtIAUL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUL.TextChanged

        If frmLoaded = True Then
            lblIAUL.Text = ""
            For ind = 0 To tbTillCom.Rows.Count - 1

                Dim strTNUM As String
                Dim strImp As String

                If tbTillCom.Rows(ind).Item("IHC") = 9 Then

                    strTNUM = tbTillCom.Rows(ind).Item("TNUM")

                    If tbTillCom.Rows(ind).Item("EQP").ToString() <> "" Then
                        strImp = CType(tbTillCom.Rows(ind).Item("EQP"), String)

                    Else
                        strImp = CType(tbTillCom.Rows(ind).Item("TIL"), String)
                    End If

                    If strTNUM = txtIAUL.Text.ToString Then
                        lblIAUL.Text = "(" & strImp & ")"
                    End If

                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' A new pick list instance is created on every click, so no state from an earlier dialog
    ''' carries over.
    ''' </summary>
    Private Sub cmdIAUF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIAUF.Click
        frmPickListForm = New frmPickList
        ' All five buttons here pass the same strFertOpArray and differ only in the second and
        ' third init arguments.
        frmPickListForm.init(strFertOpArray, "IAUF", "Commertial Fertilizer Operation")
        ' ShowDialog blocks until the pick list closes, so Dispose below runs only after the user
        ' has finished with it.
        frmPickListForm.ShowDialog()
        ' Disposing after each use releases the dialog's window resources before the next click
        ' builds a replacement.
        frmPickListForm.Dispose()
    End Sub

    ''' <summary>
    ''' Same pattern as cmdIAUF_Click, with the IAMF field code and its own title.
    ''' </summary>
    Private Sub cmdIAMF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIAMF.Click

        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertOpArray, "IAMF", "Animal Manure Operation")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub

    Private Sub cmdISPF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdISPF.Click

        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertOpArray, "ISPF", "Solid Manure Operation")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub

    Private Sub cmdILQF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdILQF.Click

        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertOpArray, "ILQF", "Liquid Manure Operation")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub

    Private Sub cmdIAUL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIAUL.Click

        frmPickListForm = New frmPickList
        frmPickListForm.init(strFertOpArray, "IAUL", "Lime Operation")
        frmPickListForm.ShowDialog()
        frmPickListForm.Dispose()

    End Sub

    ''' <summary>
    ''' Hovering raises the caption's width cap to 250 pixels so a long name has more room, and
    ''' leaving drops it back to 145. The height is copied from the label's current height so that
    ''' only the width limit changes.
    ''' </summary>
    Private Sub lblIAUF_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAUF.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblIAUF.Height

        lblIAUF.MaximumSize = tempSize
    End Sub

    Private Sub lblIAUF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAUF.MouseLeave

        Dim tempSize As New Size
        tempSize.Width = 145
        tempSize.Height = lblIAUF.Height

        lblIAUF.MaximumSize = tempSize
    End Sub

    ''' <summary>
    ''' lblIAUI follows the same 250/145 hover-and-leave pattern as the other captions in this
    ''' group.
    ''' </summary>
    Private Sub lblIAUI_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAUI.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblIAUI.Height

        lblIAUI.MaximumSize = tempSize
    End Sub

    Private Sub lblIAUI_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAUI.MouseLeave
        Dim tempSize As New Size
        tempSize.Width = 145
        tempSize.Height = lblIAUI.Height

        lblIAUI.MaximumSize = tempSize
    End Sub

    Private Sub lblIAMF_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAMF.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblIAMF.Height

        lblIAMF.MaximumSize = tempSize
    End Sub

    Private Sub lblIAMF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAMF.MouseLeave

        Dim tempSize As New Size
        tempSize.Width = 145
        tempSize.Height = lblIAMF.Height

        lblIAMF.MaximumSize = tempSize
    End Sub

    Private Sub lblISPF_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblISPF.MouseHover
        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblISPF.Height

        lblISPF.MaximumSize = tempSize
    End Sub

    Private Sub lblISPF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblISPF.MouseLeave
        Dim tempSize As New Size
        tempSize.Width = 145
        tempSize.Height = lblISPF.Height

        lblISPF.MaximumSize = tempSize
    End Sub
    Private Sub lblILQF_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblILQF.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblILQF.Height

        lblILQF.MaximumSize = tempSize
    End Sub

    Private Sub lblILQF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblILQF.MouseLeave

        Dim tempSize As New Size
        tempSize.Width = 145
        tempSize.Height = lblILQF.Height

        lblILQF.MaximumSize = tempSize
    End Sub

    Private Sub lblIAUL_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAUL.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblIAUL.Height

        lblIAUL.MaximumSize = tempSize
    End Sub

    Private Sub lblIAUL_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblIAUL.MouseLeave

        Dim tempSize As New Size
        tempSize.Width = 145
        tempSize.Height = lblIAUL.Height

        lblIAUL.MaximumSize = tempSize
    End Sub

    ''' <summary>
    ''' The land-use caption uses the same 250/145 widths as the fertilizer captions.
    ''' </summary>
    Private Sub lblLUN_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLUN.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblLUN.Height

        lblLUN.MaximumSize = tempSize
    End Sub

    Private Sub lblLUN_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLUN.MouseLeave

        Dim tempSize As New Size
        tempSize.Width = 145
        tempSize.Height = lblLUN.Height

        lblLUN.MaximumSize = tempSize
    End Sub

    ''' <summary>
    ''' Like the IHC-filtered lookups but without the IHC test: every tbTillCom row is searched, so
    ''' txtJX4 can resolve a tillage code of any IHC. The EQP-then-TIL choice and the
    ''' last-match-wins rule are the same.
    ''' </summary>
    Private Sub txtJX4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX4.TextChanged
        If frmLoaded = True Then
            lblJX4.Text = ""
            For ind = 0 To tbTillCom.Rows.Count - 1

                Dim strTNUM As String
                Dim strImp As String

                strTNUM = tbTillCom.Rows(ind).Item("TNUM")

                If tbTillCom.Rows(ind).Item("EQP").ToString() <> "" Then
                    strImp = CType(tbTillCom.Rows(ind).Item("EQP"), String)
                Else

                    strImp = CType(tbTillCom.Rows(ind).Item("TIL"), String)

                End If


                If strTNUM = txtJX4.Text.ToString Then
                    lblJX4.Text = "(" & strImp & ")"
                End If

            Next
        End If

    End Sub
    ''' <summary>
    ''' Same unfiltered tillage lookup as txtJX4_TextChanged, driving lblJX5 from txtJX5.
    ''' </summary>
    Private Sub txtJX5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX5.TextChanged
        If frmLoaded = True Then
            lblJX5.Text = ""
            For ind = 0 To tbTillCom.Rows.Count - 1

                Dim strTNUM As String
                Dim strImp As String

                strTNUM = tbTillCom.Rows(ind).Item("TNUM")

                If tbTillCom.Rows(ind).Item("EQP").ToString() <> "" Then
                    strImp = CType(tbTillCom.Rows(ind).Item("EQP"), String)
                Else

                    strImp = CType(tbTillCom.Rows(ind).Item("TIL"), String)

                End If


                If strTNUM = txtJX5.Text.ToString Then
                    lblJX5.Text = "(" & strImp & ")"
                End If

            Next
        End If
    End Sub
    ''' <summary>
    ''' Resolves a crop number in txtJX6 against tbCropCom's CNUM column. The last matching row sets
    ''' the caption.
    ''' </summary>
    Private Sub txtJX6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX6.TextChanged

        If frmLoaded = True Then
            lblJX6.Text = ""
            For ind = 0 To tbCropCom.Rows.Count - 1

                Dim strCNUM As String
                Dim strCrop As String

                strCNUM = tbCropCom.Rows(ind).Item("CNUM")
                ' CPNM is used only when CROPNAME is DBNull. Unlike the EQP test in the tillage
                ' lookups, an empty but non-null CROPNAME is still chosen and displays as "()".
                If tbCropCom.Rows(ind).Item("CROPNAME") IsNot System.DBNull.Value Then
                    strCrop = CType(tbCropCom.Rows(ind).Item("CROPNAME"), String)
                Else
                    strCrop = CType(tbCropCom.Rows(ind).Item("CPNM"), String)
                End If


                If strCNUM = txtJX6.Text.ToString Then
                    lblJX6.Text = "(" & strCrop & ")"
                End If

            Next
        End If
    End Sub


    ''' <summary>
    ''' What txtJX7 holds depends on strCurrOp. For "Fertilize" it is matched as an FTID in
    ''' tbFertCom, for "Apply pesticide" as a PESTID in tbPestCom, and for any other operation no
    ''' caption is shown. The table is chosen from strCurrOp's value at the moment the text changes.
    ''' </summary>
    Private Sub txtJX7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX7.TextChanged
        If frmLoaded = True Then

            lblJX7.Text = ""
            ' The operation name must equal the literal exactly; a variant such as "Apply
            ' pesticides" falls through to the Else branch and leaves the caption blank.
            If strCurrOp = "Fertilize" Then

                For ind = 0 To tbFertCom.Rows.Count - 1

                    Dim strFTID As String
                    Dim strFrt As String

                    ' FTID is compared as text against the box contents, and the last matching
                    ' fertilizer row sets the caption.
                    strFTID = tbFertCom.Rows(ind).Item("FTID")
                    strFrt = CType(tbFertCom.Rows(ind).Item("FTNM"), String)

                    If strFTID = txtJX7.Text.ToString Then
                        lblJX7.Text = "(" & strFrt & ")"
                    End If

                Next

            ElseIf strCurrOp = "Apply pesticide" Then

                ' Pesticide lookup with the same last-match-wins scan, matching PESTID and showing
                ' PSTN.
                For ind = 0 To tbPestCom.Rows.Count - 1

                    Dim strPestID As String
                    Dim strNm As String

                    strPestID = tbPestCom.Rows(ind).Item("PESTID")
                    strNm = CType(tbPestCom.Rows(ind).Item("PSTN"), String)

                    If strPestID = txtJX7.Text.ToString Then

                        lblJX7.Text = "(" & strNm & ")"

                    End If

                Next
            Else
                ' Operations other than fertilizing and pesticide application have no lookup table
                ' for this field, so the caption stays blank.
                lblJX7.Text = ""

            End If

        End If
    End Sub

    ''' <summary>
    ''' The JX captions return to 182 pixels on leave instead of 145, so at rest they are wider than
    ''' the fertilizer and land-use captions; all of them widen to 250 on hover.
    ''' </summary>
    Private Sub lblJX4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX4.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblJX4.Height

        lblJX4.MaximumSize = tempSize
    End Sub

    Private Sub lblJX4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX4.MouseLeave

        Dim tempSize As New Size
        tempSize.Width = 182
        tempSize.Height = lblJX4.Height

        lblJX4.MaximumSize = tempSize
    End Sub

    Private Sub lblJX5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX5.MouseHover

        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblJX5.Height

        lblJX5.MaximumSize = tempSize
    End Sub

    Private Sub lblJX5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX5.MouseLeave

        Dim tempSize As New Size
        tempSize.Width = 182
        tempSize.Height = lblJX5.Height

        lblJX5.MaximumSize = tempSize
    End Sub

    Private Sub lblJX6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX6.MouseHover
        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblJX6.Height

        lblJX6.MaximumSize = tempSize
    End Sub

    Private Sub lblJX6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX6.MouseLeave
        Dim tempSize As New Size
        tempSize.Width = 182
        tempSize.Height = lblJX6.Height

        lblJX6.MaximumSize = tempSize
    End Sub

    Private Sub lblJX7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX7.MouseHover
        Dim tempSize As New Size
        tempSize.Width = 250
        tempSize.Height = lblJX7.Height

        lblJX7.MaximumSize = tempSize
    End Sub

    Private Sub lblJX7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblJX7.MouseLeave
        Dim tempSize As New Size
        tempSize.Width = 182
        tempSize.Height = lblJX7.Height

        lblJX7.MaximumSize = tempSize
    End Sub



    ''' <summary>
    ''' Shows the crop of the operation selected in dgOps. The grid row supplies OPID, tbApexOpsc
    ''' maps that OPID to a crop number in column JX6, and htCrops maps the number to the displayed
    ''' name.
    ''' </summary>
    Private Sub dgOps_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgOps.SelectionChanged

        Dim intOPID As Integer

        ' SelectionChanged can fire when there is no current row; without this check, the next
        ' line would read Cells from Nothing.
        If dgOps.CurrentRow Is Nothing Then Exit Sub
        intOPID = dgOps.CurrentRow.Cells("OPID").Value

        Dim dvCrops As DataView = New DataView()
        dvCrops.Table = tbApexOpsc
        ' The filter is built by concatenating the integer, so OPID 12 gives "OPID = 12". An OPID
        ' with no rows leaves lblCrop unchanged rather than clearing it.
        dvCrops.RowFilter = "OPID = " & intOPID

        ''Get the crop from selected column.
        If dvCrops.Count > 0 Then
            ' Only the first row of the filtered view is used; if several rows share the OPID, the
            ' JX6 values after the first are ignored.
            Dim drv As DataRowView = dvCrops.Item(0)
            Dim intCNUM As Integer = drv.Row.Item("JX6")

            Dim strCrop As Object = htCrops(intCNUM)

            ' The caption is rebuilt on each selection change, so it always reflects the latest
            ' row that resolved to a crop.
            lblCrop.Text = "Crop: " & strCrop

            dvCrops = Nothing
            drv = Nothing

        End If
    End Sub


End Class
