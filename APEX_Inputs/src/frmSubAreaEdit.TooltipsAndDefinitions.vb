Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.esriSystem

Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

#Region " Variables "
    ' create hashes to hold the max and min values for fields

#End Region

#Region " Mouse Enters "
    ''' <summary>
    ''' Each hover reads htDescription, htMin and htMax again, so the tooltip shows what the
    ''' hashtables hold at that moment, not values taken when the form loaded. SetToolTip replaces
    ''' any text this control had before.
    ''' </summary>
    Private Sub txtGWST_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWST.MouseEnter 
        ' Every MouseEnter handler here does the same thing and differs only in which control it
        ' handles. The field key is the control name minus its three-letter prefix, so a control
        ' must be named with a three-character prefix plus the exact hashtable key.
        Dim sField As String = sender.Name.Substring(3)

        ' A key missing from a hashtable returns Nothing, and & turns Nothing into an empty
        ' string. A missing key therefore shows an empty label or limit instead of raising an
        ' error.
        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtGWMX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWMX.MouseEnter 
        ' Sender is typed Object, so Name is resolved by late binding at run time. Substring(3)
        ' throws ArgumentOutOfRangeException for a control name shorter than three characters.
        Dim sField As String = sender.Name.Substring(3)

        ' For example, if GWMX had a description D, a minimum of 0 and a maximum of 5, the tooltip
        ' would read "D: Min 0 Max 5. Double-click for Parameter Detail."
        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtRFTT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFTT.MouseEnter 
        Dim sField As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtRFPK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPK.MouseEnter 
        Dim sField As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtAZM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAZM.MouseEnter
        Dim sField As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' The key may be shorter than the prefix: txtFL yields the two-letter key "FL" by the same
    ''' Substring(3) rule.
    ''' </summary>
    Private Sub txtFL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFL.MouseEnter
        Dim sField As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtFW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFW.MouseEnter
        Dim sField As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub
    Private Sub txtANGL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANGL.MouseEnter
        Dim sField As String = sender.Name.Substring(3)

        ToolTip1.SetToolTip(sender, htDescription(sField) & ": Min " & htMin(sField) & " Max " & htMax(sField) & ". Double-click for Parameter Detail.")
    End Sub

#End Region

#Region " Double Clicks "
    ''' <summary>
    ''' Every double-click overwrites txtDef instead of appending to it, so only the definition of
    ''' the last control double-clicked is shown.
    ''' </summary>
    Private Sub cboIFD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIFD.DoubleClick
        ' Every DoubleClick handler here follows the same pattern. Combo boxes, the list box and
        ' text boxes all have three-character prefixes ("cbo", "lst", "txt"), so one Substring(3)
        ' rule yields the key for each of them.
        Dim sField As String = sender.Name.Substring(3)

        ' The result has the form "IFD:" followed by the definition. A key missing from htDef
        ' leaves just "IFD:", because the Nothing lookup adds no text.
        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub cboIFLS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIFLS.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub cboIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIRR.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub cboLM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLM.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub cboNIRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNIRR.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub cboNVCN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNVCN.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    ''' <summary>
    ''' The list box also follows the three-character prefix rule, so "lstSNUM" gives the key
    ''' "SNUM".
    ''' </summary>
    Private Sub lstSNUM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSNUM.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub

    ''' <summary>
    ''' txtARMN also has a Leave handler that strips the same "txt" prefix to pick the ARMN column
    ''' and its htMax/htMin range. Renaming this control therefore changes the key for both the
    ''' validation and this definition lookup.
    ''' </summary>
    Private Sub txtARMN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARMN.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtARMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtARMX.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtBFT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBFT.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtBIR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBIR.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtCHD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHD.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtCHL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHL.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtCHN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHN.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtCHS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHS.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtCOWW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOWW.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtDALG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDALG.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtDDLG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDDLG.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtDRT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDRT.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtEFI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEFI.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtFDSF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFDSF.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtFFPQ_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFFPQ.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    Private Sub txtFMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFMX.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    ''' <summary>
    ''' The FNP2 key found here is also the column name that txtFNP2's Leave handler reads from the
    ''' current row for range checking.
    ''' </summary>
    Private Sub txtFNP2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNP2.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub
    ''' <summary>
    ''' Hashtable keys compare case-sensitively by default, so htDef must hold "FNP4" with exactly
    ''' this spelling and case to show more than "FNP4:".
    ''' </summary>
    Private Sub txtFNP4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNP4.DoubleClick
        Dim sField As String = sender.Name.Substring(3)

        txtDef.Text = sField & ":" & htDef(sField)
    End Sub

#End Region

End Class
