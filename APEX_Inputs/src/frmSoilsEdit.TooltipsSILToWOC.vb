Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

#Region "Tool Tips"
    ''' <summary>
    ''' Each field has its own MouseEnter handler with an identical body. A new field needs its own
    ''' handler, or its tooltip is never set.
    ''' </summary>
    Private Sub txtSIL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIL.MouseEnter
        ' The "txt" prefix is three characters, so this leaves the parameter code: "txtWLSLNC"
        ' gives "WLSLNC". sender is typed Object, so .Name is resolved at run time. A control
        ' named with a different prefix length would look up the wrong key.
        Dim Name As String = sender.Name.Substring(3)
        ' A code missing from a table yields Nothing, which & joins as an empty string, so the
        ' tooltip reads ": Min  Max ." rather than failing. If a table itself is still Nothing
        ' when the pointer enters, this line throws.
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' "txtSMB" gives the key "SMB". All three table lookups below use that one key, so the
    ''' description and both limits always come from the same code.
    ''' </summary>
    Private Sub txtSMB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSMB.MouseEnter
        ' The key comes from the control's runtime Name property, while the Handles clause binds
        ' by field name. If the two ever differ, the lookup follows Name.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtSSF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSSF.MouseEnter
        ' sender is passed to SetToolTip rather than the txtSSF field, so this two-line body can
        ' be copied into another handler unchanged.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtST_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtST.MouseEnter
        ' "txtST" is five characters, so Substring(3) leaves the two-character key "ST". A Name of
        ' exactly three characters would give an empty key, and one shorter than three makes
        ' Substring throw.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtSTFR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTFR.MouseEnter
        ' SetToolTip replaces any text already set for this control, so repeated hovers over
        ' txtSTFR do not stack strings. One ToolTip1 serves every field in this region.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtTSLA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSLA.MouseEnter
        ' The & operator turns each looked-up value into text, so a numeric limit appears in its
        ' default string form under the current culture.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtUW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUW.MouseEnter
        ' "txtUW" gives "UW". Short keys like this are matched whole, not by prefix.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWBMC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWBMC.MouseEnter
        ' "txtWBMC" gives "WBMC", and the next handler gives "WBMN". Sharing the "WBM" start does
        ' not share a description or limits.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWBMN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWBMN.MouseEnter
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWHPC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHPC.MouseEnter
        ' "WHPC" and "WHPN" below are separate keys, each needing its own entry in all three
        ' tables for a full tooltip.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWHPN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHPN.MouseEnter
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWHSC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHSC.MouseEnter
        ' "WHSC" here and "WHSN" next are looked up independently. An entry present in
        ' htDescription but absent from htMin still leaves a blank Min.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWHSN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHSN.MouseEnter
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLM.MouseEnter
        ' "txtWLM" gives "WLM", distinct from the "WLMC" and "WLMN" keys of the next two handlers.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLMC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLMC.MouseEnter
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLMN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLMN.MouseEnter
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLS.MouseEnter
        ' "txtWLS" gives "WLS". Five more handlers follow whose keys begin with the same letters,
        ' and each key is taken whole.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLSC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSC.MouseEnter
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLSL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSL.MouseEnter
        ' "txtWLSL" gives "WLSL" and "txtWLSLC" gives "WLSLC". Because Substring keeps everything
        ' after the prefix, the two never collide.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLSLC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSLC.MouseEnter
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The text is rebuilt on every entry, so changes to the tables show on the next hover.
    ''' </summary>
    Private Sub txtWLSLNC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSLNC.MouseEnter
        ' "txtWLSLNC" gives "WLSLNC". Nine characters minus the three-character prefix leaves six.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWLSN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSN.MouseEnter
        ' "txtWLSN" gives "WLSN". The tooltip text differs from its neighbours only through what
        ' the tables hold for that key.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWN.MouseEnter
        ' "txtWN" gives "WN". The trailing sentence about double-clicking is fixed text copied
        ' into every handler, so changing its wording means editing each copy.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtWOC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWOC.MouseEnter
        ' "txtWOC" gives "WOC". To give another field a tooltip, copy this handler, rename it,
        ' point its Handles clause at the new control, and add the new key to all three tables.
        Dim Name As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(Name) & ": Min " & htMin(Name) & " Max " & htMax(Name) & ". Double-click for Parameter Detail.")
    End Sub
#End Region
End Class
