Imports ESRI.ArcGIS.Geodatabase

Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler below follows the same pattern: derive the key from the control name, build the
    ''' tip from description, min and max, and in most cases show the default in txtDef.
    ''' </summary>
    Private Sub txtCHSO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHSO.MouseEnter
        ' Dropping the first three characters turns the control name into the parameter key, e.g.
        ' "txtCHSO" becomes "CHSO". Every control name must keep a three-letter prefix, or the
        ' lookups below miss. Sender is Object, so the Name call is late-bound.
        Dim fld As String = sender.Name.Substring(3)
        ' The tip is set again on each MouseEnter, so changes to the tables show up the next time
        ' the pointer enters the field.
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    ''' <summary>
    ''' This handler only sets the tip. txtDef keeps whatever the previously hovered field wrote
    ''' into it.
    ''' </summary>
    Private Sub txtCO20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCO20.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & _
            htMax(fld) & ". Double-click for Parameter Detail."))
    End Sub

    Private Sub txtCQN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCQN.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    ''' <summary>
    ''' This handler only sets the tip. txtDef keeps the text of the last field that updated it.
    ''' </summary>
    Private Sub txtDIAM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDIAM.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & _
            htMax(fld) & ". Double-click for Parameter Detail."))
    End Sub

    ''' <summary>
    ''' The combo box uses the same three-letter prefix rule, so "cboDRV" gives the key "DRV".
    ''' </summary>
    Private Sub cboDRV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDRV.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        ' The tip for this field leaves out the double-click hint that the text boxes carry.
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & "."))
        'show the parameter default value in a seperate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtDTHY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDTHY.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtEXPK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXPK.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtFCW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFCW.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & _
            htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtFL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFL.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtFPSC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPSC.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtFW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFW.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & _
            htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtGWSO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWSO.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    ''' <summary>
    ''' This handler only sets the tip. txtDef still shows the default of the previously hovered
    ''' field.
    ''' </summary>
    Private Sub txtGZLO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZLO.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
    End Sub

    Private Sub txtIDA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDA.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtIGMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGMX.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtIGN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGN.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtIGSD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGSD.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtIMO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMO.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & _
            htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtISAP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISAP.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtISCN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISCN.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & _
            htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub

    Private Sub txtISLF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISLF.MouseEnter
        Dim fld As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, CStr(htDescription(fld) & ": Min " & htMin(fld) & " Max " & _
            htMax(fld) & ". Double-click for Parameter Detail."))
        'show the parameter default value in a separate text box for easy reading
        Me.txtDef.Text = fld & ":" & htDef(fld)
    End Sub
End Class
