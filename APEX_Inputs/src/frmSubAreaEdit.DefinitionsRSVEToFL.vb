Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

#Region "Double Click"
    ''' <summary>
    ''' Every double-click handler in this region has this same body. Changing the lookup rule means
    ''' changing each one of them.
    ''' </summary>
    Private Sub txtRSVE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSVE.DoubleClick
        ' The key is the sender's Name minus its first three characters, so "txtRSVE" gives
        ' "RSVE". It comes from sender rather than from the handler's name. A control attached to
        ' any of these handlers looks up its own name, and every control name must be at least
        ' three characters long.
        Dim sHT As String = sender.Name.Substring(3)
        ' A key missing from htDef yields Nothing, and the text still shows the code with nothing
        ' after the colon, for example "RSVE:". htDef itself must be filled before the first
        ' double-click, or this line throws.
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    ''' <summary>
    ''' txtDef is one shared box, so each double-click replaces its whole text with the latest code
    ''' and definition. Nothing from an earlier lookup is kept.
    ''' </summary>
    Private Sub txtRSVP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSVP.DoubleClick
        ' sender is declared As Object, so Name is resolved at run time. A sender with no Name
        ' member makes this line throw MissingMemberException.
        Dim sHT As String = sender.Name.Substring(3)
        ' The key is exactly the text after the prefix, "RSVP" here, so htDef needs an entry under
        ' that same spelling for a definition to appear after the colon.
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtRSYN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSYN.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtRSYS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSYS.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSFLG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSFLG.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSLP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSLP.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSNO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSNO.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSOLQ_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOLQ.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSORDER_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSORDER.DoubleClick
        ' Longer names need nothing special: "txtSORDER" gives the key "SORDER", and the text
        ' reads "SORDER:" followed by its definition.
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSPLG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSPLG.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSTDO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTDO.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtTITLE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTITLE.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtUPN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPN.DoubleClick
        ' Three-letter codes such as "UPN", "SLP" and "WSA" are read the same way. The prefix
        ' length, not the code length, sets where the key starts.
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtVIMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIMX.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtVLGN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVLGN.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtWSA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWSA.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    ''' <summary>
    ''' XCT and YCT are separate handlers with separate keys. Double-clicking one and then the other
    ''' leaves only the YCT definition in txtDef.
    ''' </summary>
    Private Sub txtXCT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXCT.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtYCT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYCT.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtINPS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtINPS.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    ''' <summary>
    ''' This is the only handler in this region that also sets a tooltip. All the others only write
    ''' txtDef.
    ''' </summary>
    Private Sub txtSNAM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSNAM.DoubleClick
        ' Each double-click calls SetToolTip again with the current htDescription entry, so a
        ' description changed since the last double-click replaces the earlier caption.
        Dim sHT As String = sender.Name.Substring(3)
        ' The tooltip is set before the help text, and it stays on the control for later hovers.
        ' htDescription must be filled before this runs. A missing key passes Nothing as the
        ' caption.
        ToolTip1.SetToolTip(sender, htDescription.Item(sHT))
        ' The same key feeds both tables, so "SNAM" has to be present in htDescription and in
        ' htDef for the tooltip and the help text to each show a value.
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtLANDUSE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLANDUSE.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtBCOF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBCOF.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtBFFL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBFFL.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    ''' <summary>
    ''' Each handler is tied to its control by its Handles clause. A new text box gets a definition
    ''' only once a handler lists it, because nothing else in this region reads htDef.
    ''' </summary>
    Private Sub txtURBF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtURBF.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtSAT1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAT1.DoubleClick
        ' Digits stay part of the key, so "txtSAT1" and "txtFPS1" look up "SAT1" and "FPS1".
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtFPS1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPS1.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtIRRS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRRS.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtIRRW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRRW.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtSAEL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAEL.DoubleClick
        ' The displayed text always starts with the key itself, so a user sees which code was
        ' looked up even when its definition is missing.
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtWTMN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMN.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtWTMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTMX.DoubleClick
        ' WTMN and WTMX are independent keys. The handlers neither relate the two values nor show
        ' both definitions at once.
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtWTBL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWTBL.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        ' Property names are not case-sensitive in Visual Basic, so this line sets the same
        ' property as the lowercase "text" in the other handlers.
        txtDef.Text = sHT & ":" & htDef.Item(sHT)
    End Sub

    Private Sub txtGWST_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWST.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtGWMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWMX.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    ''' <summary>
    ''' The handler name never reaches htDef. Renaming txtRFTT_DoubleClick changes nothing, while
    ''' renaming the txtRFTT control changes the key it looks up.
    ''' </summary>
    Private Sub txtRFTT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFTT.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtRFPK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPK.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub
    Private Sub txtAZM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAZM.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

    ''' <summary>
    ''' txtFL has the shortest name in the region and still leaves two characters after the prefix,
    ''' giving the key "FL".
    ''' </summary>
    Private Sub txtFL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFL.DoubleClick
        Dim sHT As String = sender.Name.Substring(3)
        txtDef.text = sHT & ":" & htDef.Item(sHT)
    End Sub

#End Region
End Class
