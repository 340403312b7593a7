Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

    Private Sub txtMSCP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMSCP.Leave
        ' Requires bsCont to be positioned on a row. If Current is Nothing, the Item call on the
        ' next line raises NullReferenceException.
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        ' Substring(3) strips the "txt" prefix to get the column name, so txtMSCP reads column
        ' "MSCP". The control name must be the prefix plus the exact column name. Renaming the
        ' control breaks both the column lookup and the limit lookup. sender is late-bound here,
        ' so Name is resolved at run time.
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Same pattern as txtMSCP_Leave: leaving txtNBYR reads column "NBYR" from the current row and
    ''' uses "NBYR" as the key into htMax and htMin.
    ''' </summary>
    Private Sub txtNBYR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNBYR.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        ' The handler keeps no result of its own, so the effect of leaving the box is whatever
        ' InputValidation_Database does with the control, the two limit tables and the row value.
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtNGN gives the three-letter key "NGN"; Substring(3) keeps everything after the prefix, so
    ''' keys of any length work.
    ''' </summary>
    Private Sub txtNGN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNGN.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtPCO0 gives "PCO0"; the trailing zero stays in the key, so the column and the limit
    ''' entries must be named with it.
    ''' </summary>
    Private Sub txtPCO0_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCO0.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtPSTX reads column "PSTX".
    ''' </summary>
    Private Sub txtPSTX_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPSTX.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtQCF_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQCF.Leave
        ' CType raises InvalidCastException if bsCont.Current is not a DataRowView, so bsCont is
        ' expected to be bound to a DataTable or DataView.
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtQG gives the two-letter key "QG".
    ''' </summary>
    Private Sub txtQG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQG.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' To validate another text box the same way, name it "txt" plus the exact column name, give it
    ''' entries in htMax and htMin, and write a handler like this one or add the control to an
    ''' existing Handles clause.
    ''' </summary>
    Private Sub txtQTH_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQTH.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub txtRCN0_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' Handles both txtRCO0 and txtRCN0. This works for either control because the column and limit
    ''' key come from the sender's name, not from this method's name.
    ''' </summary>
    Private Sub txtRCO0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCO0.Leave, txtRCN0.Leave
        ' Leaving txtRCN0 reaches this line with sender set to txtRCN0, so it reads column "RCN0"
        ' and limit key "RCN0".
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtRFPO reads column "RFPO".
    ''' </summary>
    Private Sub txtRFPO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRFPO.Leave
        ' DataRowView.Item raises an error when the table has no column of that name, so a control
        ' name that does not match a column fails loudly on Leave.
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtRFTO reads column "RFTO".
    ''' </summary>
    Private Sub txtRFTO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFTO.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        ' Current is read when focus leaves, so the value passed comes from whichever row bsCont
        ' is positioned on at that moment.
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtRTNO reads column "RTNO".
    ''' </summary>
    Private Sub txtRTNO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRTNO.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        ' Nothing here tests for DBNull, so a null column value is passed on to the check as
        ' DBNull.Value.
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtSATO reads column "SATO".
    ''' </summary>
    Private Sub txtSATO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSATO.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtSTND reads column "STND".
    ''' </summary>
    Private Sub txtSTND_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTND.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtUXP gives the three-letter key "UXP".
    ''' </summary>
    Private Sub txtUXP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUXP.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    ''' <summary>
    ''' txtYWI reads column "YWI" and is the last of the text boxes checked on Leave.
    ''' </summary>
    Private Sub txtYWI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYWI.Leave
        Dim dvItem As DataRowView = CType(bsCont.Current, DataRowView)
        Call ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, dvItem.Item(sender.Name.Substring(3)))
    End Sub

    Private Sub cboICO2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboICO2.MouseEnter
        ' Strips the "cbo" prefix, so cboICO2 gives "ICO2". The same key is used for the
        ' description, limits and default, so all four tables must share the setting names.
        Dim strItem As String = sender.Name.Substring(3)

        ' Builds text such as "<description>: Min 0 Max 5" from the stored limits. The tooltip is
        ' reset on each hover, so edits to the tables show on the next hover.
        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                            htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        ' Shows the setting name and its default, for example "ICO2:0". An absent key leaves only
        ' "ICO2:".
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

    ''' <summary>
    ''' Hovering over cboIDIR uses key "IDIR" for the description, both limits and the default.
    ''' </summary>
    Private Sub cboIDIR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIDIR.MouseEnter
        Dim strItem As String = sender.Name.Substring(3)

        ' The cast to Control succeeds because the sender is the combo box this handler is
        ' attached to. SetToolTip replaces any earlier text for that control.
        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                            htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        ' txtDef is shared by every combo hover handler, so it shows only the combo the mouse
        ' entered last.
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

    ''' <summary>
    ''' cboIERT gives key "IERT".
    ''' </summary>
    Private Sub cboIERT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIERT.MouseEnter
        Dim strItem As String = sender.Name.Substring(3)

        ' The limits are joined with &, so they appear exactly as Visual Basic converts them to
        ' text, with no rounding or number formatting.
        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                    htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

    ''' <summary>
    ''' cboIET gives the three-letter key "IET".
    ''' </summary>
    Private Sub cboIET_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIET.MouseEnter
        Dim strItem As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                    htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

    ''' <summary>
    ''' cboIHUS gives key "IHUS".
    ''' </summary>
    Private Sub cboIHUS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIHUS.MouseEnter
        Dim strItem As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                            htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

    ''' <summary>
    ''' cboIHY gives key "IHY".
    ''' </summary>
    Private Sub cboIHY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIHY.MouseEnter
        Dim strItem As String = sender.Name.Substring(3)

        ' Only MouseEnter drives these updates. Choosing a value in the combo does not change
        ' txtDef or the tooltip in this code.
        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                            htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

    ''' <summary>
    ''' cboINFL gives key "INFL".
    ''' </summary>
    Private Sub cboINFL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboINFL.MouseEnter
        Dim strItem As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                            htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

    ''' <summary>
    ''' cboIPD gives key "IPD" and follows the same description, limits and default lookup as the
    ''' other combo handlers.
    ''' </summary>
    Private Sub cboIPD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIPD.MouseEnter
        Dim strItem As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(CType(sender, Control), htDescription.Item(strItem) & ": Min " & _
                            htMin.Item(strItem) & " Max " & htMax.Item(strItem))
        txtDef.Text = strItem & ":" & htDef.Item(strItem)
    End Sub

End Class
