' Double-clicking any of the six text boxes FE26, SULF, ASHZ, CGO2, CGCO2 and CGN2O shows, in
' txtDef, that field's code and the definition stored under it in htDef; each handler derives the
' lookup key from its own control's name.
Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

    Private Sub txtFE26_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFE26.DoubleClick
        ' Substring(3) drops the three-letter txt prefix, so txtFE26 gives the key FE26; renaming
        ' a control changes which htDef entry is shown.
        Dim strName As String = sender.Name.Substring(3)
        ' The text reads as the key, a colon, then htDef's entry, for example SULF: followed by
        ' its definition.
        txtDef.Text = strName & ":" & htDef(strName)
    End Sub

    Private Sub txtSULF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSULF.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef(strName)
    End Sub

    Private Sub txtASHZ_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtASHZ.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef(strName)
    End Sub

    Private Sub txtCGO2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGO2.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef(strName)
    End Sub


    Private Sub txtCGCO2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGCO2.DoubleClick
        ' Substring(3) keeps everything after the prefix whatever its length, so txtCGCO2 gives
        ' the five-letter key CGCO2.
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef(strName)
    End Sub

    Private Sub txtCGN2O_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGN2O.DoubleClick
        Dim strName As String = sender.Name.Substring(3)
        txtDef.Text = strName & ":" & htDef(strName)
    End Sub
    Private Sub cboLAYER_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLAYER.SelectedValueChanged
        If frmLoaded Then
        End If
    End Sub
End Class
