Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler below follows this same three-step pattern. Only the binding source differs,
    ''' depending on whether the property belongs to the soil or to one of its layers.
    ''' </summary>
    Private Sub txtFFC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFFC.Leave
        ' If the binding source has no current row, Current is Nothing and the Item call below
        ' throws NullReferenceException.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Comp.Current, DataRowView)
        ' The column name comes from the control name minus its three-letter prefix, so txtFFC
        ' reads column "FFC". Renaming a text box, or giving it a prefix of another length, makes
        ' this look up a different or missing column. Calling Name on an Object sender depends on
        ' late binding.
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ' Passes the stored value, not the text box contents. The text itself stays reachable
        ' through sender.
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    ''' <summary>
    ''' Like txtFFC, this reads the soil row from bsAPEXSOIL_Comp without checking Current, and
    ''' leaving txtFHP looks up column "FHP".
    ''' </summary>
    Private Sub txtFHP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFHP.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Comp.Current, DataRowView)
        ' Convert.ToString turns a DBNull cell into an empty string, so a blank column reaches
        ' InputValidation_Database as "" rather than as Nothing or DBNull.
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    ''' <summary>
    ''' From here the property lives on the layer row. Using the soil binding source instead would
    ''' read a column from the wrong table.
    ''' </summary>
    Private Sub txtHCL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHCL.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        ' The layer source can have no current row. This guard returns before drv.Item is reached,
        ' so leaving the box in that case checks nothing and shows nothing.
        If drv Is Nothing Then Exit Sub
        ' Only the row at bsAPEXSOIL_Layer's current position is read. Other rows in that source
        ' are not checked when this box loses focus.
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub


    ''' <summary>
    ''' The handler is named like a text box handler but is wired to cboHSG, so sender is the combo
    ''' box. Its "cbo" prefix is also three characters, so Substring(3) still yields column "HSG".
    ''' </summary>
    Private Sub txtHSG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHSG.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Comp.Current, DataRowView)
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ' Every handler passes the same form-level htMax and htMin, whichever binding source
        ' supplied the value. How a limit is chosen from them is decided inside
        ' InputValidation_Database.
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub


    ''' <summary>
    ''' Reads the layer count from the soil row, so it uses bsAPEXSOIL_Comp rather than the layer
    ''' source.
    ''' </summary>
    Private Sub txtNLAYER_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNLAYER.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Comp.Current, DataRowView)
        ' Leaving txtNLAYER reads column "NLAYER". Names of any length after the prefix work, as
        ' long as the column carries exactly that name.
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtPH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPH.Leave
        ' Two-letter columns follow the same rule: "txtPH".Substring(3) gives "PH", and txtST
        ' further down gives "ST".
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtPSP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPSP.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        ' PSP, like HCL and PH before it, returns quietly when the layer source has no current
        ' row, where the soil-row handlers would throw on drv.Item.
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtROK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtROK.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtRSD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSD.Leave
        ' Leave is raised for keyboard and mouse focus changes alike, so tabbing through RSD
        ' without typing still runs the check on whatever the row already holds.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtRTN1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRTN1.Leave
        ' Digits stay in the column name, so "txtRTN1" reads column "RTN1".
        Dim drv As DataRowView = CType(bsAPEXSOIL_Comp.Current, DataRowView)
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtSALB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSALB.Leave
        ' Back on the soil row: SALB is read from bsAPEXSOIL_Comp with no Nothing check, unlike
        ' the layer handlers on either side of it.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Comp.Current, DataRowView)
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtSAN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAN.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtSATC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSATC.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtSIL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIL.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtSMB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSMB.Leave
        ' Each handler validates only its own field. Leaving txtSMB does not trigger a recheck of
        ' any other layer value.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)
    End Sub

    Private Sub txtSSF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSSF.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtST_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtST.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtSTFR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTFR.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtTSLA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSLA.Leave
        ' TSLA is the last of the soil-row handlers in this file, which are FFC, FHP, HSG, NLAYER,
        ' RTN1, SALB and TSLA. None of them tests Current for Nothing.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Comp.Current, DataRowView)
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtUW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUW.Leave
        ' From here to the end, every handler reads the layer row and carries the Nothing guard.
        ' They differ only in the control named by the Handles clause.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub
    Private Sub txtWBMC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWBMC.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)
    End Sub

    Private Sub txtWBMN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWBMN.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtWHPC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHPC.Leave
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtWHPN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHPN.Leave
        ' The handler's own name plays no part in the lookup; only sender's Name does. Renaming
        ' txtWHPN_Leave changes nothing, while renaming the txtWHPN control changes the column it
        ' reads.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

    Private Sub txtWHSC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHSC.Leave
        ' The binding source a handler uses must be the one whose table holds the column. A column
        ' absent from the layer table makes drv.Item throw here even though the guard has passed.
        Dim drv As DataRowView = CType(bsAPEXSOIL_Layer.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        Dim item As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, item)

    End Sub

End Class
