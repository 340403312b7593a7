Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesGDB
Imports System.Data.SqlClient

Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every MouseEnter handler below repeats this body and differs only in the control it handles.
    ''' A new field gets the same tooltip only if its name uses the same prefix followed by its
    ''' parameter key.
    ''' </summary>
    Private Sub txtSOLQ_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtSOLQ.MouseEnter
        ' The key is the control name without its three-character prefix, so "txtSOLQ" looks up
        ' "SOLQ". Renaming a control changes its key, and a name shorter than three characters
        ' makes Substring throw. Sender is an Object, so Name is resolved by late binding at run
        ' time.
        Dim sParameter As String = sender.Name.Substring(3)
        ' A missing key makes the Hashtable indexer return Nothing, which & joins as an empty
        ' string. The tooltip then reads ": Min  Max ." instead of throwing. For example, a
        ' description "Soil runoff", Min 0 and Max 1 give "Soil runoff: Min 0 Max 1. Double-click
        ' for Parameter Detail."
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The trailing underscore continues the declaration onto the next line, so the Handles clause
    ''' still belongs to this Sub, and that clause, not the method name, ties the handler to its
    ''' control.
    ''' </summary>
    Private Sub txtSORDER_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtSORDER.MouseEnter
        ' "txtSORDER" gives the six-character key "SORDER". Substring(3) keeps everything after
        ' the prefix whatever its length, so keys need not be four characters.
        Dim sParameter As String = sender.Name.Substring(3)
        ' The tooltip string is rebuilt on every mouse entry, so it shows whatever htDescription,
        ' htMin and htMax hold at that moment. SetToolTip replaces any text set earlier for this
        ' control.
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Writing Handles on the same line works the same as the continued form used by the
    ''' neighbouring handlers.
    ''' </summary>
    Private Sub txtSPLG_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSPLG.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSTDO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtSTDO.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ' Hashtable lookups use the default case-sensitive comparer, so the tables must hold
        ' "STDO" in exactly the case of the control name after the prefix.
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' This field still uses the Min/Max format. If htMin and htMax have no "TITLE" entry, the
    ''' tooltip shows the description followed by empty Min and Max values.
    ''' </summary>
    Private Sub txtTITLE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtTITLE.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Three-character keys work the same way: Substring(3) on "txtUPN" gives "UPN".
    ''' </summary>
    Private Sub txtUPN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPN.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' SetToolTip takes a Control, but sender is an Object, so it is narrowed implicitly at run
    ''' time. A sender that is not a Control would throw an InvalidCastException at this call.
    ''' </summary>
    Private Sub txtVIMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtVIMX.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' txtVLGN also has a Leave handler that reads column "VLGN" using the same three-character
    ''' cut. The tooltip key and the validated column are therefore the same string, and renaming
    ''' the box changes both.
    ''' </summary>
    Private Sub txtVLGN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtVLGN.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The Min and Max shown here come from htMin and htMax, the same tables the txtWSA Leave
    ''' handler passes to InputValidation_Database. The hover text and the range passed to
    ''' validation read the same entries.
    ''' </summary>
    Private Sub txtWSA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWSA.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtXCT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXCT.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtYCT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYCT.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' To add a field, copy a handler, change the control in its name and its Handles clause, and
    ''' make sure the three tables hold the new key.
    ''' </summary>
    Private Sub txtINPS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtINPS.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtSNAM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtSNAM.MouseEnter
        ' For "txtSNAM" the key is "SNAM". Only htDescription is consulted, so any htMin or htMax
        ' entries for this key are never read here.
        Dim sParameter As String = sender.Name.Substring(3)
        ' This field shows only the description, with no Min/Max range and no double-click hint. A
        ' missing key therefore gives an empty tooltip.
        ToolTip1.SetToolTip(sender, htDescription(sParameter))
    End Sub

    ''' <summary>
    ''' This handler follows the same description-only pattern as the one above.
    ''' </summary>
    Private Sub txtLANDUSE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtLANDUSE.MouseEnter
        ' No & join runs in this handler, so the argument passed is the table value itself,
        ' converted to the expected type at run time.
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter))
    End Sub

    ''' <summary>
    ''' txtBCOF, txtBFFL and txtURBF are also checked on Leave using the same key, so their tooltip
    ''' range is the one passed to validation.
    ''' </summary>
    Private Sub txtBCOF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtBCOF.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtBFFL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtBFFL.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtURBF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtURBF.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' The matching Leave handler is named txSAT1_Leave, yet it still runs for this box because
    ''' Handles txtSAT1.Leave binds it. Only control names feed the key, never handler names.
    ''' </summary>
    Private Sub txtSAT1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAT1.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtFPS1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtFPS1.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' IRRS and IRRW differ only in their last letter. A wrong control name would quietly look up
    ''' the other field's description instead of failing.
    ''' </summary>
    Private Sub txtIRRS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtIRRS.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtIRRW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtIRRW.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Keys ending in digits, such as SAT1 and FPS1, behave the same as "SAEL", since Substring
    ''' does no parsing.
    ''' </summary>
    Private Sub txtSAEL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAEL.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' WTMN, WTMX and WTBL are three separate keys, each needing its own description and range
    ''' entries. The handlers share nothing beyond this template.
    ''' </summary>
    Private Sub txtWTMN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtWTMN.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtWTMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtWTMX.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtWTBL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtWTBL.MouseEnter
        Dim sParameter As String = sender.Name.Substring(3)
        ' Only controls listed in a Handles clause get a tooltip. Nothing else in these files
        ' calls ToolTip1.SetToolTip, so a box without its own handler shows none.
        ToolTip1.SetToolTip(sender, htDescription(sParameter) & ": Min " & htMin(sParameter) & " Max " & htMax(sParameter) & ". Double-click for Parameter Detail.")
    End Sub

End Class
