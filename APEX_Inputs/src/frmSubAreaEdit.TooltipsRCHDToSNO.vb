' Builds hover tooltips for a run of parameter text boxes on the sub-area editing form, with one
' MouseEnter handler per box. Each handler takes the box's own control name and drops its first
' three characters to get a parameter code. It uses that code as the key into three tables the
' form holds: htDescription, htMin and htMax. The looked-up values are joined into one line giving
' the description and the allowed range, and ToolTip1 shows it for that box. The tables must be
' filled before the pointer first enters a box, because the lookups happen at hover time and not
' when the form loads.
Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the pointer enters txtRCHD. The text is rebuilt on every entry, so changes
    ''' made to the tables after load still reach the tooltip.
    ''' </summary>
    Private Sub txtRCHD_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRCHD.MouseEnter
        Dim ParamCode As String
        ' sender is typed Object, so Name is resolved by late binding at run time. The code
        ' depends on the control name being a three-character prefix followed by the code, so
        ' "txtRCHD" gives "RCHD".
        ParamCode = sender.Name.Substring(3)
        ' One code keys all three tables, so a parameter needs an entry in the description,
        ' minimum and maximum tables alike. The result reads "<description>: Min <min> Max <max>.
        ' Double-click for Parameter Detail." Calling SetToolTip on a control that already has a
        ' tip replaces the old text rather than adding a second tip.
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Only the Handles clause ties this handler to txtRCHK. The code comes from the control name,
    ''' not a literal, so renaming the box changes which table entries are shown.
    ''' </summary>
    Private Sub txtRCHK_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRCHK.MouseEnter
        Dim ParamCode As String
        ' "txtRCHK".Substring(3) yields "RCHK".
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRCHL_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRCHL.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRCHN_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRCHN.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRCHS_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRCHS.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' For txtRCTW the key becomes "RCTW". The tables must use the same letter case as the control
    ''' name for the lookup to match.
    ''' </summary>
    Private Sub txtRCTW_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRCTW.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRFPL_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRFPL.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRFPW_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRFPW.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSAE_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSAE.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ' Min and Max are joined with &, so whatever the tables hold is turned to text as it is,
        ' with no number formatting or units added.
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSAP_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSAP.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSBD_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSBD.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSDP_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSDP.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSEE_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSEE.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSEP_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSEP.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSHC_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSHC.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSRR_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSRR.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' txtRSV carries a three-letter code. Substring(3) keeps everything after the prefix whatever
    ''' its length, so "txtRSV" yields "RSV" with no padding or trimming.
    ''' </summary>
    Private Sub txtRSV_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSV.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSVE_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSVE.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ' For txtRSVE the key is "RSVE", which is a separate entry from the "RSV" used by the box
        ' above. A shorter code is not matched as a prefix of a longer one.
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSVP_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSVP.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSYN_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSYN.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtRSYS_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtRSYS.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSFLG_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtSFLG.MouseEnter
        Dim ParamCode As String
        ParamCode = sender.Name.Substring(3)
        ' txtSFLG follows the same path, and its key is "SFLG".
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this declaration has no Handles clause, so the sub runs only for
    ''' events that some code explicitly attaches to it.
    ''' </summary>
    Private Sub txtSLP_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs)
        Dim ParamCode As String
        ' The code is read from sender and not from a fixed name. So any text box raising this
        ' event supplies its own name, and one handler body can serve several boxes.
        ParamCode = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' txtSNO is the last box in this range and is handled the same way.
    ''' </summary>
    Private Sub txtSNO_MouseEnter(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles txtSNO.MouseEnter
        Dim ParamCode As String
        ' "txtSNO" gives "SNO", another three-letter code that relies on the fixed three-character
        ' prefix.
        ParamCode = sender.Name.Substring(3)
        ' The tooltip text is set while the pointer is entering. ToolTip1 then shows it after its
        ' own delay, so the text is in place before it appears.
        ToolTip1.SetToolTip(sender, htDescription.Item(ParamCode) & ": Min " & htMin.Item(ParamCode) & " Max " & htMax.Item(ParamCode) & ". Double-click for Parameter Detail.")
    End Sub

End Class
