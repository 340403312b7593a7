Option Strict Off
Option Explicit On

Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every MouseEnter handler below has the same body. Only the Handles clause ties it to its
    ''' control, so a new field needs a new Handles entry or a shared handler.
    ''' </summary>
    Private Sub txtWPO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWPO.MouseEnter
        Dim strText As String
        ' sender is late-bound here, which Option Strict Off allows. Substring(3) assumes the name
        ' is at least three characters long and starts with a three-letter prefix. A shorter name
        ' would throw.
        strText = sender.Name.Substring(3)
        ' The text is rebuilt on every entry, so edits to the tables show the next time the
        ' pointer enters the field. For example, "WPO" with min 0 and max 5 gives "<description>:
        ' Min 0 Max 5. Double-click for Parameter Detail."
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The key is whatever follows the first three characters of the control's Name at run time,
    ''' not of this method's name, so renaming txtXIDK in the designer changes the key to match the
    ''' new name.
    ''' </summary>
    Private Sub txtXIDK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXIDK.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' SetToolTip replaces any text already registered for this control rather than adding to
        ' it, so repeated hovers leave a single tooltip per control.
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' txtXIDS and txtXIDK differ only in the last letter and resolve to the separate keys "XIDS"
    ''' and "XIDK", so each needs its own entry in htDescription, htMin and htMax.
    ''' </summary>
    Private Sub txtXIDS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXIDS.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' txtZ has four characters, so Substring(3) leaves the one-letter key "Z"; a name of exactly
    ''' three characters would leave an empty key instead of throwing.
    ''' </summary>
    Private Sub txtZ_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZ.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' If any of the three lookups returns Nothing, & joins it as empty text, so a field with a
        ' description but no bounds still shows its description with blanks after Min and Max.
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' txtZF yields "ZF"; the whole remainder is passed to the lookups, so this field reads
    ''' different entries from txtZ even though both keys start with Z.
    ''' </summary>
    Private Sub txtZF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZF.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtZQT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZQT.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' ToolTip1 is one component shared by every handler; each call registers text for the
        ' passed control only, so the tooltips of other fields are left as they were.
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtZTK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZTK.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' Min and Max are joined as the tables hold them, with no rounding or units added here, so
        ' any formatting must already be in the stored values.
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFE26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFE26.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The handlers from txtSULF to txtCGN2O follow the same pattern; their keys are "SULF",
    ''' "ASHZ", "CGO2", "CGCO2" and "CGN2O", each read straight from the control name.
    ''' </summary>
    Private Sub txtSULF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSULF.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtASHZ_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtASHZ.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtCGO2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGO2.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' The e argument is never read in any of these handlers; everything the text needs comes
        ' from the sender's name and the three tables.
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Substring with one argument keeps everything to the end of the name, so five-character keys
    ''' such as "CGCO2" pass through whole.
    ''' </summary>
    Private Sub txtCGCO2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGCO2.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtCGN2O_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGN2O.MouseEnter
        Dim strText As String
        strText = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(strText) & ": Min " & htMin(strText) & " Max " & htMax(strText) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The DoubleClick handlers use the same prefix-stripping rule as the MouseEnter handlers. A
    ''' field appears in htDef under the same key it uses in htDescription.
    ''' </summary>
    Private Sub txtBD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBD.DoubleClick
        ' Each double-click overwrites txtDef.Text with one field's definition, so txtDef shows
        ' only the field chosen last, and it stays visible after the pointer leaves the field.
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' For txtBD this produces "BD:" followed by the stored definition, with no space after the
        ' colon.
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub
    ''' <summary>
    ''' txtBDD gives "BDD", which shares its start with "BD" but is a separate key, so this field
    ''' reads its own entry in htDef.
    ''' </summary>
    Private Sub txtBDD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBDD.DoubleClick
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' If the htDef lookup returns Nothing, & joins it as empty text and the text box shows
        ' only the key and colon, e.g. "BDD:".
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtCAC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAC.DoubleClick
        Dim strText As String
        strText = sender.Name.Substring(3)
        ' The short code is shown before the colon, not the control name, so users see "CAC:"
        ' rather than "txtCAC:".
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtCEC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCEC.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtCNDS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNDS.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtCPRH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPRH.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtCPRV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPRV.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        ' txtCPRH and txtCPRV differ only in their last letter, so they show "CPRH:" and "CPRV:",
        ' each followed by its own entry.
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtECND_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtECND.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtEXCK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXCK.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtFBM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFBM.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        ' txtFBM, txtFC, txtFFC and txtFHP all start with "F" after the prefix; only the full
        ' remainder is used, so "FC" and "FFC" read different entries.
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtFC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFC.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtFFC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFFC.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtFHP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFHP.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtHCL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHCL.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    ''' <summary>
    ''' This handler is attached to cboHSG, not to a text box, so sender.Name is "cboHSG"; the "cbo"
    ''' prefix is also three characters, so Substring(3) still yields "HSG".
    ''' </summary>
    Private Sub txtHSG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHSG.DoubleClick

        Dim strText As String
        ' The key comes from the control, not from the method name txtHSG_DoubleClick, so a prefix
        ' of any other length on that control would shift the key.
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtNLAYER_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNLAYER.DoubleClick

        Dim strText As String
        ' txtNLAYER yields the six-character key "NLAYER", shown in txtDef as "NLAYER:" before its
        ' definition.
        strText = sender.Name.Substring(3)
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

    Private Sub txtPH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPH.DoubleClick

        Dim strText As String
        strText = sender.Name.Substring(3)
        ' txtPH is the last of these handlers; its key "PH" produces "PH:" plus the stored
        ' definition in txtDef.
        txtDef.Text = strText & ":" & htDef(strText)
    End Sub

End Class
