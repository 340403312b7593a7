Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the hover text for the FRST2 box from the three lookup tables that frmCropEdit_Load
    ''' fills from tblCROP_Def, so the Min and Max shown here come from the same tables that the
    ''' Leave handlers pass to InputValidation_Database.
    ''' </summary>
    Private Sub txtFRST2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFRST2.MouseEnter
        ' The key comes from the control's name with its three-letter prefix removed, so
        ' "txtFRST2" gives "FRST2". A box renamed away from its field name would look up the wrong
        ' key. Sender is typed as Object, so Name is resolved at run time.
        Dim nameIndex As String = sender.Name.Substring(3)
        ' Hashtable returns Nothing for a key it does not hold, and Nothing joins as an empty
        ' string, so a parameter missing from tblCROP_Def shows blank description, Min and Max
        ' instead of raising an error.
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Each handler below repeats the same two steps. Only the control in its Handles clause
    ''' differs, so the same shared text layout appears on every box.
    ''' </summary>
    Private Sub txtFTO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFTO.MouseEnter
        ' "txtFTO" gives the key "FTO". With string keys the lookup is case-sensitive, so the
        ' Parameter values in tblCROP_Def must match the control names letter for letter.
        Dim nameIndex As String = sender.Name.Substring(3)
        ' SetToolTip replaces any earlier text for this control. The text is rebuilt on every
        ' mouse entry, so it always reflects the tables as they stand at that moment.
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtGMHU" gives "GMHU". The same key also names the bound column, because each box is bound
    ''' in Load to the field that matches its name.
    ''' </summary>
    Private Sub txtGMHU_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGMHU.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The tables are filled once, when the form loads. Hovering before that finishes finds no
    ''' keys, and the tip shows only its fixed words.
    ''' </summary>
    Private Sub txtGSI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGSI.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' A two-letter field name still works, because the prefix is a fixed three characters: "txtHI"
    ''' gives "HI".
    ''' </summary>
    Private Sub txtHI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHI.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The Min and Max shown are whatever objects the MAX and MIN columns held, turned to text by
    ''' concatenation, so no rounding or formatting is applied.
    ''' </summary>
    Private Sub txtHMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHMX.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtIDC" gives "IDC". The text ends with a pointer to the DoubleClick handlers, which write
    ''' the definition into txtDef.
    ''' </summary>
    Private Sub txtIDC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDC.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' For this box the prefix removal leaves the underscore intact, so the lookup key is
    ''' "OPS_NAME", matching the bound column name.
    ''' </summary>
    Private Sub txtOPS_NAME_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPS_NAME.MouseEnter
        ' Underscores after the prefix are kept: Substring(3) drops exactly three characters and
        ' nothing more.
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtPPLP1" and "txtPPLP2" give separate keys, so each numbered field carries its own range
    ''' and description.
    ''' </summary>
    Private Sub txtPPLP1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPPLP1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtPPLP2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPPLP2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The hover text is the only place in these handlers where the Min and Max are shown to the
    ''' user. It does not enforce them.
    ''' </summary>
    Private Sub txtPRYF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPRYF.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtPRYG_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPRYG.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtPST" gives "PST". The tip works in both edit and read-only states, because ReadOnly does
    ''' not stop the MouseEnter event.
    ''' </summary>
    Private Sub txtPST_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPST.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRBMD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRBMD.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Description, Min and Max are read with one key each time, so all three parts describe the
    ''' same parameter row.
    ''' </summary>
    Private Sub txtRDMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRDMX.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRLAD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRLAD.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtRWPC1" gives "RWPC1". A duplicated Parameter would already have stopped Load at
    ''' Hashtable.Add, so each key here maps to one row.
    ''' </summary>
    Private Sub txtRWPC1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRWPC1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRWPC2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRWPC2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtSDW" gives "SDW". The resulting text has the form description, colon, then "Min" and
    ''' "Max" values, and finally the double-click hint.
    ''' </summary>
    Private Sub txtSDW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSDW.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSTX1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTX1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSTX2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTX2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtTBS" gives "TBS". ToolTip1 is shared by all these boxes. Each call sets text only for
    ''' the control passed as sender.
    ''' </summary>
    Private Sub txtTBS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTBS.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtTOP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTOP.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key keeps its digit suffix: "txtVPD2" gives "VPD2".
    ''' </summary>
    Private Sub txtVPD2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVPD2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtVPTH_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVPTH.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' "txtWA" gives "WA". A key that merely starts the same way, such as "WAC2" or "WAVP", is a
    ''' different entry, because the hash lookup needs an exact match.
    ''' </summary>
    Private Sub txtWA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWA.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtWAC2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWAC2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtWAVP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWAVP.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The hover text is rebuilt on every entry, so no tip text is stored on the form between
    ''' visits.
    ''' </summary>
    Private Sub txtWCY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWCY.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtWSYF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWSYF.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' This is the last hover handler shown. It follows the same key rule and text layout as the
    ''' ones above.
    ''' </summary>
    Private Sub txtWUB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWUB.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Double-clicking shows the parameter's definition from htDef in the shared txtDef box,
    ''' replacing whatever was shown before.
    ''' </summary>
    Private Sub txtALT_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtALT.DoubleClick
        ' The same prefix rule as the hover handlers: "txtALT" gives "ALT", the key used for
        ' htDef.
        Dim strLabel As String = sender.Name.Substring(3)
        ' The result reads as the key, a colon, then the Def value, for example "ALT:" followed by
        ' its definition. A missing key leaves only "ALT:".
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' Each handler below differs only in its Handles clause. All of them write to the single
    ''' txtDef box, so only the latest double-click is shown.
    ''' </summary>
    Private Sub txtBK1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBK1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtBK2" gives "BK2". The Def text comes from the Def column loaded into htDef when the form
    ''' opens.
    ''' </summary>
    Private Sub txtBK2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBK2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBK3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBK3.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' Double-click still fires on a read-only box, so definitions can be viewed outside edit mode
    ''' as well.
    ''' </summary>
    Private Sub txtBLG1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBLG1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBLG2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBLG2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtBN1" gives "BN1". Nothing here changes the bound row, so viewing a definition never
    ''' marks the crop as edited.
    ''' </summary>
    Private Sub txtBN1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBN1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBN2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBN2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBN3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBN3.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtBP1" gives "BP1". No space follows the colon, so the definition text starts right after
    ''' it.
    ''' </summary>
    Private Sub txtBP1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBP1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBP2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBP2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBP3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBP3.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtBW1", "txtBW2" and "txtBW3" map to three separate keys, each with its own definition.
    ''' </summary>
    Private Sub txtBW1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBW1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBW2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBW2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtBW3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtBW3.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtCAF" gives "CAF". htDef shares its keys with the Min, Max and Description tables,
    ''' because all four are filled from the same loop in Load.
    ''' </summary>
    Private Sub txtCAF_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtCAF.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtCKY_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtCKY.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtCNY_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtCNY.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtCOSD" gives "COSD". If the Def column is empty for a row, only the key and colon appear.
    ''' </summary>
    Private Sub txtCOSD_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtCOSD.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtCPY_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtCPY.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtDLAI" gives "DLAI". The definition replaces the whole of txtDef rather than being
    ''' appended.
    ''' </summary>
    Private Sub txtDLAI_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtDLAI.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtDLAP1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtDLAP1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtDLAP2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtDLAP2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtDMLA" gives "DMLA". Because the label is the key itself, the user sees the field name
    ''' next to its definition.
    ''' </summary>
    Private Sub txtDMLA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtDMLA.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' "txtFLT" gives "FLT", the same key its hover tip uses, so the tip and the definition
    ''' describe the same row.
    ''' </summary>
    Private Sub txtFLT_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtFLT.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtFRST1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtFRST1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    ''' <summary>
    ''' This is the last definition handler shown. "txtFRST2" gives "FRST2", and the lookup works
    ''' the same way as in all the others.
    ''' </summary>
    Private Sub txtFRST2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtFRST2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

End Class
