' Shows a parameter's definition text when the user double-clicks that parameter's text box, and
' opens a pick list for choosing an operation schedule name. Each double-click handler turns the
' sender's control name into a key and looks up the definition in htDef, writing the result to
' txtDef. The handlers share htDef, htDescription, strOPSArray and frmPickListForm with the rest
' of the partial class. Each handler is wired to exactly one control through its Handles clause,
' so adding a parameter box means adding a handler like these.
Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    Private Sub txtFTO_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtFTO.DoubleClick
        ' Substring(3) drops the first three characters, the "txt" prefix, so txtFTO yields the
        ' key "FTO". Name is read late-bound because sender is typed as Object. Renaming a control
        ' therefore changes the lookup key, and htDef must hold an entry under the shortened name.
        Dim strLabel As String = sender.Name.Substring(3)
        ' The box shows the key, a colon, then the stored text: "FTO:" followed by htDef's entry
        ' for "FTO". Each handler below repeats these same two steps for its own control.
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtGMHU_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtGMHU.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtGSI_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtGSI.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtHI_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtHI.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtHMX_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtHMX.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtIDC_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtIDC.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtPPLP1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtPPLP1.DoubleClick
        ' The digit suffix stays in the key, so txtPPLP1 and txtPPLP2 look up the separate entries
        ' "PPLP1" and "PPLP2".
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtPPLP2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtPPLP2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtPRYF_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtPRYF.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtPRYG_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtPRYG.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtPST_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtPST.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtRBMD_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtRBMD.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtRDMX_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtRDMX.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtRLAD_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtRLAD.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtRWPC1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtRWPC1.DoubleClick
        ' As with PPLP, "RWPC1" and "RWPC2" are distinct keys even though the boxes share a stem.
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtRWPC2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtRWPC2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtSDW_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSDW.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtSTX1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSTX1.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtSTX2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtSTX2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtTBS_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtTBS.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtTOP_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtTOP.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtVPD2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtVPD2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtVPTH_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtVPTH.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtWA_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWA.DoubleClick
        ' Keys are not a fixed length. Stripping three characters from txtWA leaves the two-letter
        ' key "WA".
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtWAC2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWAC2.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtWAVP_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWAVP.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtWCY_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWCY.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtWSYF_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWSYF.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtWUB_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtWUB.DoubleClick
        Dim strLabel As String = sender.Name.Substring(3)
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub txtOPS_NAME_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtOPS_NAME.DoubleClick
        ' Only "txt" is stripped here, so the key is "OPS_NAME" with the underscore kept. This
        ' matches the field key that cmdOPS_NAME_Click passes to the pick list.
        Dim strLabel As String = sender.Name.Substring(3)
        ' Unlike the other handlers, this one also attaches a tooltip to the box from
        ' htDescription. The tooltip is set on double-click, so hovering shows the description
        ' from that point on.
        ToolTip1.SetToolTip(sender, htDescription(strLabel))
        txtDef.Text = strLabel & ":" & htDef(strLabel)
    End Sub

    Private Sub cmdOPS_NAME_Click(sender As System.Object, e As System.EventArgs) Handles cmdOPS_NAME.Click
        ' A new pick list form is built on every click, replacing whatever instance
        ' frmPickListForm referenced before.
        frmPickListForm = New frmPickList
        ' init receives the schedule-name array held by this form, the field key "OPS_NAME" and a
        ' caption. init must run before ShowDialog so the list is filled when it appears.
        frmPickListForm.init(Me.strOPSArray, "OPS_NAME", "Operation Schedule Name")
        ' ShowDialog blocks this handler until the user closes the pick list, so the next line
        ' runs only after the dialog is gone.
        frmPickListForm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' explicitly. The next click then starts again with a fresh instance.
        frmPickListForm.Dispose()
    End Sub

End Class
