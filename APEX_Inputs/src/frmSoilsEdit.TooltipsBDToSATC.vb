Imports System.Data.OleDb

Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The MouseEnter handlers below all have this same body and take everything from sender. The
    ''' text is rebuilt from the tables on each entry, so changes to a table show on the next hover.
    ''' </summary>
    Private Sub txtBD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBD.MouseEnter
        ' sender is typed Object, so .Name is late-bound; this compiles only with Option Strict
        ' Off and is resolved at run time. Substring(3) drops the three-character prefix, e.g.
        ' "txtCNDS" gives the key "CNDS". A control name shorter than three characters throws
        ' ArgumentOutOfRangeException.
        Dim textboxname As String = sender.Name.Substring(3)
        ' A key missing from a Hashtable reads as Nothing, which & turns into an empty string. An
        ' unknown field therefore shows text like ": Min  Max ." instead of failing. The tables
        ' must be created before the pointer first enters a field, because indexing a table that
        ' is still Nothing throws NullReferenceException.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' txtBDD gives the key "BDD"; it is looked up as a whole, so it does not pick up the entries
    ''' stored for "BD".
    ''' </summary>
    Private Sub txtBDD_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtBDD.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' Me.ToolTip1 and the unqualified ToolTip1 refer to the same form member; the qualifier
        ' has no effect.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtCAC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCAC.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' The text ends by pointing to double-click, but this handler only sets the tooltip; for
        ' CAC the definition is written into txtDef by txtCAC_DoubleClick.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtCEC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCEC.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' For txtCEC the key is "CEC", so its tooltip and its definition in txtDef both come from
        ' entries stored under "CEC".
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtCNDS_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCNDS.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' SetToolTip only registers the text for this control; when and how long it appears is
        ' left to ToolTip1's own settings.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtCPRH_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCPRH.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtCPRV_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtCPRV.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' txtCPRH and txtCPRV differ in one letter and resolve to "CPRH" and "CPRV", so each needs
        ' its own description and bounds.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtECND_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtECND.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtEXCK_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtEXCK.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFBM_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFBM.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' The key is stored once and reused for all three lookups, so the description and both
        ' bounds always refer to the same field.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtFC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFC.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtFFC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFFC.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' txtFC and txtFFC give "FC" and "FFC": the whole remainder after the prefix is the key,
        ' so a shared ending does not make them share entries.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtFHP_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFHP.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtHCL_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtHCL.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' txtHCL gives "HCL"; the label text, ": Min ", " Max " and the closing sentence, is fixed
        ' here and identical for every field.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Handles cboHSG.MouseEnter attaches this to a control named with "cbo", so sender.Name is
    ''' "cboHSG"; being three characters like "txt", the prefix still leaves "HSG".
    ''' </summary>
    Private Sub txtHSG_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles cboHSG.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' Because sender is the combo box, the tooltip is attached to cboHSG itself, the same
        ' control whose DoubleClick fills txtDef with the "HSG" definition.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtNLAYER_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtNLAYER.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' txtNLAYER gives "NLAYER", six characters and the longest key here; Substring(3) keeps
        ' everything after the prefix whatever its length.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtPH_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtPH.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' The bounds are only shown, not applied: nothing here checks the field's value against
        ' htMin or htMax.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' From txtPSP to txtSATC the keys are "PSP", "ROK", "RSD", "RTN1", "SALB", "SAN" and "SATC",
    ''' each taken from the control name by the same rule.
    ''' </summary>
    Private Sub txtPSP_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtPSP.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtROK_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtROK.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSD_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtRSD.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' Nothing here checks the key against a list of known fields before the lookups run; any
        ' control name yields a key.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRTN1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtRTN1.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' txtRTN1 gives "RTN1"; digits after the prefix stay part of the key.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSALB_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtSALB.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSAN_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtSAN.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' txtSALB, txtSAN and txtSATC share the letters "SA" but give three separate keys, since
        ' the whole remainder after the prefix is used.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSATC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtSATC.MouseEnter
        Dim textboxname As String = sender.Name.Substring(3)
        ' txtSATC is the last handler here; like the others it reads only sender and the tables
        ' and changes nothing but ToolTip1's text for this control.
        Me.ToolTip1.SetToolTip(sender, htDescription(textboxname) & ": Min " & htMin(textboxname) & " Max " & htMax(textboxname) & ". Double-click for Parameter Detail.")
    End Sub

End Class
