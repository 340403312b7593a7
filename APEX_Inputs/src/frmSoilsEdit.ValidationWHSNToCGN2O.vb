' Validates soil fields as the user leaves each text box, by handing the box, the form's htMax and
' htMin, and the matching column value of the current bound row to
' ApexInputFunctions.InputValidation_Database. Every handler follows one pattern: take the Current
' DataRowView of a binding source, then strip the three-character prefix from the sender's control
' name to get the column name. Layer fields read bsAPEXSOIL_Layer and stop early when it has no
' current row. Component fields read bsAPEXSOIL_Comp. Because the control name doubles as the
' column key, renaming a text box or a column breaks the lookup.
Partial Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

#Region "Textbox Leave"

    ''' <summary>
    ''' Leave fires once each time focus exits the box, by tabbing or by clicking elsewhere, so
    ''' validation runs per exit and not per keystroke.
    ''' </summary>
    Private Sub txtWHSN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWHSN.Leave
        ' Current is Nothing when the soil has no layer rows, and then nothing is checked.
        ' Assigning Current to DataRowView and reading sender.Name are late-bound and rely on
        ' Option Strict Off.
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ' Substring(3) drops the three-letter txt prefix, so txtWHSN yields WHSN. That name must
        ' be a column of the layer row, or Item fails; the validator receives the sender itself
        ' along with that row value.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' WLM and the handlers through WPO repeat the layer pattern. Only the column derived from the
    ''' control name changes, for example txtWLMC giving WLMC.
    ''' </summary>
    Private Sub txtWLM_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLM.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLMC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLMC.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLMN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLMN.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLS.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLSC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLSC.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLSL_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLSL.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLSLC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLSLC.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLSLNC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLSLNC.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWLSN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWLSN.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' Each handler is wired by its own Handles clause. Adding a field therefore needs a control
    ''' named txt plus the exact column name, and its own Leave handler.
    ''' </summary>
    Private Sub txtWN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWN.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWOC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWOC.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtWPO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWPO.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' This is a component field, so it reads bsAPEXSOIL_Comp instead of the layer source. It has
    ''' no Nothing check, so it needs a current component row before the Item call can succeed.
    ''' </summary>
    Private Sub txtXIDK_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXIDK.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Comp.Current
        ' txtXIDK gives column XIDK of the component row, not of any layer row.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtXIDS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXIDS.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Comp.Current
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' txtZ is layer-bound. Substring(3) of the four-character name leaves the one-letter column Z,
    ''' so the prefix must be exactly three characters for short names to map correctly.
    ''' </summary>
    Private Sub txtZ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZ.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' ZF, ZQT and ZTK follow the component pattern and likewise read bsAPEXSOIL_Comp.Current
    ''' directly, with no check for an empty source.
    ''' </summary>
    Private Sub txtZF_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZF.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Comp.Current
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtZQT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZQT.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Comp.Current
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtZTK_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZTK.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Comp.Current
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' FE26, SULF and ASHZ are layer columns again, so each keeps the early exit for a soil that
    ''' has no layer rows.
    ''' </summary>
    Private Sub txtFE26_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFE26.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtSULF_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSULF.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    Private Sub txtASHZ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtASHZ.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' txtCGO2 maps to column CGO2. The name is passed exactly as spelled, so the control and the
    ''' column must match in spelling.
    ''' </summary>
    Private Sub txtCGO2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCGO2.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' txtCGCO2 maps to CGCO2. The shared pattern means two names that differ by a single letter
    ''' reach different columns.
    ''' </summary>
    Private Sub txtCGCO2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCGCO2.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub
    ''' <summary>
    ''' The last handler maps txtCGN2O to column CGN2O and, like every layer handler, skips
    ''' validation when bsAPEXSOIL_Layer has no current row.
    ''' </summary>
    Private Sub txtCGN2O_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCGN2O.Leave
        Dim drv As DataRowView = bsAPEXSOIL_Layer.Current
        If drv Is Nothing Then Exit Sub
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, drv.Item(sender.Name.Substring(3)))
    End Sub

#End Region

End Class
