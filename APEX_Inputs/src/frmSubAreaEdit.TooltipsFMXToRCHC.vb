Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every pointer entry into txtFMX. The body never names the control and works only
    ''' through sender, so each handler below differs from this one only in its own name and its
    ''' Handles clause.
    ''' </summary>
    Private Sub txtFMX_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFMX.MouseEnter
        ' Substring(3) drops the three-letter "txt" prefix, so "txtFMX" gives the key "FMX".
        ' Renaming a control breaks its lookup unless the new name still has a three-letter prefix
        ' before the parameter name. A name shorter than three characters throws
        ' ArgumentOutOfRangeException.
        Dim sKey As String = sender.Name.Substring(3)
        ' The text is rebuilt on every entry, so it always shows the current table contents, e.g.
        ' "Fraction: Min 0 Max 1. Double-click for Parameter Detail."
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Same logic as txtFMX_MouseEnter: the key is the name after "txt", with the same reliance on
    ''' matching table entries.
    ''' </summary>
    Private Sub txtFNP2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNP2.MouseEnter
        ' sender is declared As Object, so the Name access is late bound and resolved at run time.
        ' It compiles only while Option Strict is Off, and a sender without a Name member would
        ' fail at run time, not at compile time.
        Dim sKey As String = sender.Name.Substring(3)
        ' For txtFNP2 the key becomes "FNP2". The trailing digit stays in the key, so each
        ' numbered variant is looked up under its own entry.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFNP4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNP4.MouseEnter
        ' Here sender is txtFNP4, which gives the key "FNP4".
        Dim sKey As String = sender.Name.Substring(3)
        ' SetToolTip replaces any caption ToolTip1 already holds for this control, so repeated
        ' entries overwrite the text rather than add to it.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFNP5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFNP5.MouseEnter
        ' txtFNP5 gives "FNP5", a key separate from the FNP2 and FNP4 entries.
        Dim sKey As String = sender.Name.Substring(3)
        ' Min and Max are joined with & as the tables return them, so their shown form follows the
        ' stored values. No rounding or formatting is applied here.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIAPL_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIAPL.MouseEnter
        ' txtIAPL gives the four-letter key "IAPL". Key length differs from field to field, and
        ' nothing here depends on it.
        Dim sKey As String = sender.Name.Substring(3)
        ' All three lookups use the one key, so the description, Min and Max for a field must be
        ' stored under exactly the same string.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' IDF1, IDF2, IDF4 and IDF5 each need their own entries. Neighbouring numbers share no
    ''' fallback.
    ''' </summary>
    Private Sub txtIDF1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF1.MouseEnter
        ' The key here is "IDF1". The number comes straight from the control name, so the control
        ' name and the table keys must stay in step.
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIDF2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF2.MouseEnter
        ' txtIDF2 gives "IDF2".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIDF4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF4.MouseEnter
        ' txtIDF4 gives "IDF4".
        Dim sKey As String = sender.Name.Substring(3)
        ' The whole caption string is built before SetToolTip is called. If any of the three
        ' lookups throws, SetToolTip is skipped and the control keeps whatever caption it had
        ' before.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIDF5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDF5.MouseEnter
        ' txtIDF5 gives "IDF5".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIDR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIDR.MouseEnter
        ' txtIDR gives "IDR", three letters after the prefix. This is the same length as "FMX" but
        ' is still a separate key.
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIFA_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIFA.MouseEnter
        ' txtIFA gives "IFA".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' "txtII" yields the two-letter key "II". Substring(3) keeps everything after the prefix,
    ''' whatever its length.
    ''' </summary>
    Private Sub txtII_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtII.MouseEnter
        Dim sKey As String = sender.Name.Substring(3)
        ' With the key "II", the caption reads the II description, then ": Min ", its minimum, "
        ' Max ", its maximum, and then the fixed double-click sentence.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIMW_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIMW.MouseEnter
        ' txtIMW gives "IMW".
        Dim sKey As String = sender.Name.Substring(3)
        ' Only the three looked-up values change between fields. The separators and the closing
        ' sentence are the same literal text in every handler.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIOPS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIOPS.MouseEnter
        ' txtIOPS gives "IOPS".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIOW_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIOW.MouseEnter
        ' txtIOW gives "IOW". Because the key is the whole remainder of the name, it stays apart
        ' from "IOPS" even though both begin with "IO".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIPTS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIPTS.MouseEnter
        ' txtIPTS gives "IPTS".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIRI_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIRI.MouseEnter
        ' txtIRI gives "IRI".
        Dim sKey As String = sender.Name.Substring(3)
        ' The caption is rebuilt on each entry, so a change made to htMin or htMax while the form
        ' is open shows the next time the pointer enters.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtISAO_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtISAO.MouseEnter
        ' txtISAO gives "ISAO".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtIWTH_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIWTH.MouseEnter
        ' txtIWTH gives "IWTH".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtLUNS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLUNS.MouseEnter
        ' txtLUNS gives "LUNS". The first letter is no longer I, but the rule is the same:
        ' everything after the first three characters.
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtPCOF_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPCOF.MouseEnter
        ' txtPCOF gives "PCOF".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtPEC_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPEC.MouseEnter
        ' txtPEC gives "PEC".
        Dim sKey As String = sender.Name.Substring(3)
        ' To change the caption layout for every field, all copies of this expression must be
        ' edited together, because each handler holds its own copy.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Any field that should show a tooltip needs its own handler here or must be added to the
    ''' Handles list of an existing one.
    ''' </summary>
    Private Sub txtRCBW_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCBW.MouseEnter
        ' txtRCBW gives "RCBW".
        Dim sKey As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtRCHC_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCHC.MouseEnter
        ' txtRCHC gives "RCHC". Like every other handler here, it depends on the name keeping its
        ' three-character prefix.
        Dim sKey As String = sender.Name.Substring(3)
        ' As in the handlers above, sender is passed straight back to SetToolTip, so the caption
        ' attaches to the control that raised the event.
        ToolTip1.SetToolTip(sender, _
                            htDescription(sKey) & ": Min " & htMin(sKey) & " Max " & htMax(sKey) & _
                            ". Double-click for Parameter Detail.")
    End Sub

End Class
