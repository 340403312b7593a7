Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every MouseEnter handler below has this same body. The text is rebuilt on each entry, so the
    ''' tooltip shows the table values as they are at hover time, not as they were at load.
    ''' </summary>
    Private Sub txtBK2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBK2.MouseEnter
        ' sender is typed Object, so Name is found by late binding at run time. Substring(3) drops
        ' the three-character "txt" prefix. Renaming a control or changing its prefix changes the
        ' lookup key, and a name shorter than three characters throws ArgumentOutOfRangeException.
        Dim nameIndex As String = sender.Name.Substring(3)
        ' A Hashtable returns Nothing for an absent key, and & treats Nothing as an empty string.
        ' A missing entry therefore shows blanks, e.g. ": Min  Max . Double-click for Parameter
        ' Detail.", rather than raising an error. The min and max appear only as text here; no
        ' typed value is checked against them in this handler.
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Handles ties this handler to the txtBK3 field, but the lookup key comes from the control's
    ''' Name property at run time, so the two agree only while Name equals the field name; here the
    ''' key is "BK3".
    ''' </summary>
    Private Sub txtBK3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBK3.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' For txtBLG1, Substring(3) keeps everything after the first three characters, so the
    ''' four-letter key "BLG1" comes through whole.
    ''' </summary>
    Private Sub txtBLG1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBLG1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key "BLG2" is distinct from "BLG1", so each numbered box reads its own entries in all
    ''' three tables, and an entry stored under one number never shows on the other box.
    ''' </summary>
    Private Sub txtBLG2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBLG2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "BN1". SetToolTip replaces whatever text this control already had, so repeated
    ''' entries do not pile up text; the most recent rebuild is the one shown.
    ''' </summary>
    Private Sub txtBN1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "BN2". A blank part in the shown tooltip means the table that should hold it has
    ''' no "BN2" entry at the moment of hovering.
    ''' </summary>
    Private Sub txtBN2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Reading sender.Name and passing sender as the control argument both rely on late binding,
    ''' which compiles only with Option Strict Off for this file.
    ''' </summary>
    Private Sub txtBN3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN3.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "BP1". All three tables are indexed by this same string, so a description,
    ''' minimum and maximum belong together only when they are stored under an identical key.
    ''' </summary>
    Private Sub txtBP1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' For "BP2", text typed into the box never enters the tooltip; only the three table entries
    ''' stored under "BP2" do.
    ''' </summary>
    Private Sub txtBP2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The closing "Double-click for Parameter Detail." is literal text; nothing in this handler
    ''' responds to a double-click.
    ''' </summary>
    Private Sub txtBP3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP3.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "BW1". If Name were missing on sender, late binding would throw
    ''' MissingMemberException at run time rather than fail at compile time, so a wrong wiring
    ''' surfaces only on hover.
    ''' </summary>
    Private Sub txtBW1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' When table values are numbers, &amp; converts them with the current culture, so a minimum of
    ''' 0.5 can appear as "0,5" on a machine whose decimal separator is a comma.
    ''' </summary>
    Private Sub txtBW2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Substring(3) on "txtBW3" starts at index 3, the "B", and gives "BW3".
    ''' </summary>
    Private Sub txtBW3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW3.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' txtCAF gives the key "CAF", which has no digit suffix; keys need not follow any numbering
    ''' pattern, only match the table entries exactly.
    ''' </summary>
    Private Sub txtCAF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAF.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "CKY", read from the same three tables as every other box.
    ''' </summary>
    Private Sub txtCKY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCKY.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "CNY"; the text is rebuilt on every entry, even when the pointer leaves and
    ''' re-enters without the values changing.
    ''' </summary>
    Private Sub txtCNY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNY.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' txtCOSD yields "COSD", four characters after the prefix.
    ''' </summary>
    Private Sub txtCOSD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOSD.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "CPY".
    ''' </summary>
    Private Sub txtCPY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPY.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "DLAI"; like the others, this handler only sets the text, while ToolTip1 decides
    ''' when and for how long it is shown.
    ''' </summary>
    Private Sub txtDLAI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAI.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' txtDLAP1 yields the five-character key "DLAP1"; Substring with one argument has no length
    ''' limit, so longer names work unchanged.
    ''' </summary>
    Private Sub txtDLAP1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAP1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "DLAP2", kept apart from "DLAP1" by its final digit.
    ''' </summary>
    Private Sub txtDLAP2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAP2.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "DMLA".
    ''' </summary>
    Private Sub txtDMLA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDMLA.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "FLT".
    ''' </summary>
    Private Sub txtFLT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFLT.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The key is "FRST1". A new box that should get this tooltip needs its own handler with a
    ''' Handles clause for its field, plus table entries keyed by its name without the first three
    ''' characters.
    ''' </summary>
    Private Sub txtFRST1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFRST1.MouseEnter
        Dim nameIndex As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(nameIndex) & ": Min " & htMin(nameIndex) & " Max " & htMax(nameIndex) & ". Double-click for Parameter Detail.")
    End Sub

End Class
