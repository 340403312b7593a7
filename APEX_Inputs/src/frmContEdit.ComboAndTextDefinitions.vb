Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All combo-box handlers share this body. The code comes from the sender, not from the handler
    ''' name, so a handler wired to the wrong control shows that control's code and definition.
    ''' </summary>
    Private Sub cboIET_DoubleClick(sender As Object, e As EventArgs) Handles cboIET.DoubleClick
        ' Sender is typed Object, so Name is resolved at run time through late binding. This needs
        ' Option Strict Off. Dropping the first three characters turns "cboIET" into "IET", so
        ' every control name must keep a three-character prefix before the code.
        Dim cbo As String = sender.Name.Substring(3)
        ' The key must match the table entry exactly, including case. Renaming the control changes
        ' the lookup, so the control name and the table entry have to change together.
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    ''' <summary>
    ''' Combo boxes are disabled by SetEditMode outside edit mode, and a disabled control raises no
    ''' mouse events, so a combo box's definition appears only after Edit has been pressed.
    ''' </summary>
    Private Sub cboIHUS_DoubleClick(sender As Object, e As EventArgs) Handles cboIHUS.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        ' htDef is a Hashtable, so a code with no Parameter row in tblAPEXCONT_Def returns
        ' Nothing. The box then shows just "IHUS:" and raises no error.
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboIHY_DoubleClick(sender As Object, e As EventArgs) Handles cboIHY.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        ' txtDef is overwritten on every call, so it holds only the last definition asked for. The
        ' MouseEnter handlers in the other partial file write to the same box.
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboINFL_DoubleClick(sender As Object, e As EventArgs) Handles cboINFL.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        ' The text depends only on which control was double-clicked, never on its selected item,
        ' so every INFL choice shows the same definition.
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboIPD_DoubleClick(sender As Object, e As EventArgs) Handles cboIPD.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboISTA_DoubleClick(sender As Object, e As EventArgs) Handles cboISTA.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        ' The lookup key is the Parameter value that frmContEdit_Load used as the key when filling
        ' htDef from the Def column.
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboISW_DoubleClick(sender As Object, e As EventArgs) Handles cboISW.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboITYP_DoubleClick(sender As Object, e As EventArgs) Handles cboITYP.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboLBP_DoubleClick(sender As Object, e As EventArgs) Handles cboLBP.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboLPD_DoubleClick(sender As Object, e As EventArgs) Handles cboLPD.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        ' Double-clicking only reads htDef and writes txtDef. It does not touch bsCont, so the
        ' current row is never marked as edited.
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboLPYR_DoubleClick(sender As Object, e As EventArgs) Handles cboLPYR.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboMNUL_DoubleClick(sender As Object, e As EventArgs) Handles cboMNUL.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboNAQ_DoubleClick(sender As Object, e As EventArgs) Handles cboNAQ.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboNUPC_DoubleClick(sender As Object, e As EventArgs) Handles cboNUPC.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    Private Sub cboNVCN_DoubleClick(sender As Object, e As EventArgs) Handles cboNVCN.DoubleClick
        Dim cbo As String = sender.Name.Substring(3)
        txtDef.Text = cbo & ":" & htDef(cbo)
    End Sub
    ''' <summary>
    ''' Text-box handlers follow the same rule with the "txt" prefix. For example, "txtACW" looks up
    ''' "ACW".
    ''' </summary>
    Private Sub txtACW_DoubleClick(sender As Object, e As EventArgs) Handles txtACW.DoubleClick
        ' Text boxes are only made ReadOnly outside edit mode, not disabled, so their double-click
        ' handlers fire whether or not the form is in edit mode.
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtANG_DoubleClick(sender As Object, e As EventArgs) Handles txtANG.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        ' Only the definition is shown here. Range checking of the same field happens in
        ' txtANG_Leave, which reads the bound ANG column and compares it against htMin and htMax.
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtBTA_DoubleClick(sender As Object, e As EventArgs) Handles txtBTA.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        ' The result is the code, a colon, then the Def value from the row whose Parameter is
        ' "BTA", for example "BTA:" followed by that text.
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtCSLT_DoubleClick(sender As Object, e As EventArgs) Handles txtCSLT.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    ''' <summary>
    ''' The key keeps the trailing digit, so "txtCPV0" looks up "CPV0".
    ''' </summary>
    Private Sub txtCPV0_DoubleClick(sender As Object, e As EventArgs) Handles txtCPV0.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtCPH0_DoubleClick(sender As Object, e As EventArgs) Handles txtCPH0.DoubleClick
        ' The Leave handler for this control is named txtCPG0_Leave, but this handler's name
        ' matches its control. Both derive "CPH0" from sender.Name.
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtDZDN_DoubleClick(sender As Object, e As EventArgs) Handles txtDZDN.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtDTG_DoubleClick(sender As Object, e As EventArgs) Handles txtDTG.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        ' The key "DTG" is the same name that frmContEdit_Load binds txtDTG to, so the definition
        ' shown matches the column being edited.
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtBWD_DoubleClick(sender As Object, e As EventArgs) Handles txtBWD.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtBXCT_DoubleClick(sender As Object, e As EventArgs) Handles txtBXCT.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtBYCT_DoubleClick(sender As Object, e As EventArgs) Handles txtBYCT.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtCHSO_DoubleClick(sender As Object, e As EventArgs) Handles txtCHSO.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    ''' <summary>
    ''' The trailing digit stays part of the key, so "txtCO20" looks up "CO20".
    ''' </summary>
    Private Sub txtCO20_DoubleClick(sender As Object, e As EventArgs) Handles txtCO20.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtCQN_DoubleClick(sender As Object, e As EventArgs) Handles txtCQN.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtDIAM_DoubleClick(sender As Object, e As EventArgs) Handles txtDIAM.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    ''' <summary>
    ''' This handler is named with "txt" but wired to cboDRV. Because "cbo" also has three letters,
    ''' the key is still "DRV". Being a combo box, cboDRV answers only in edit mode.
    ''' </summary>
    Private Sub txtDRV_DoubleClick(sender As Object, e As EventArgs) Handles cboDRV.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtDTHY_DoubleClick(sender As Object, e As EventArgs) Handles txtDTHY.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        ' A code with no entry in htDef still shows its name, so "DTHY:" alone means the parameter
        ' table has no Def for it.
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtEXPK_DoubleClick(sender As Object, e As EventArgs) Handles txtEXPK.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtFCW_DoubleClick(sender As Object, e As EventArgs) Handles txtFCW.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    ''' <summary>
    ''' Short codes work as well. "txtFL" gives "FL", because only the first three characters are
    ''' removed.
    ''' </summary>
    Private Sub txtFL_DoubleClick(sender As Object, e As EventArgs) Handles txtFL.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        ' The match is exact, not by prefix, so "FL" never picks up the entry for a longer code
        ' such as "FLX".
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtFPSC_DoubleClick(sender As Object, e As EventArgs) Handles txtFPSC.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtFW_DoubleClick(sender As Object, e As EventArgs) Handles txtFW.DoubleClick
        ' "txtFW" gives "FW", which stays distinct from "FPSC" and "FCW" because the Hashtable
        ' compares whole keys.
        Dim txt As String = sender.Name.Substring(3)
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub
    Private Sub txtGWSO_DoubleClick(sender As Object, e As EventArgs) Handles txtGWSO.DoubleClick
        Dim txt As String = sender.Name.Substring(3)
        ' As in every handler here, the & operator converts the Object returned by htDef to text,
        ' so a numeric definition value also displays.
        txtDef.Text = txt & ":" & htDef(txt)
    End Sub

End Class
