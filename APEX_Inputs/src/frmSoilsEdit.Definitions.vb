Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

#Region "Voodoo"
    ''' <summary>
    ''' Every handler in this region has the same body and finds its field only through sender.
    ''' Adding a field therefore needs a control named "txt" plus the code, and an htDef entry under
    ''' that same code. sender.Name is late-bound, so this compiles only with Option Strict Off and
    ''' fails at run time if the sender has no Name member.
    ''' </summary>
    Private Sub txtPSP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPSP.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        ' A code missing from htDef yields Nothing, which & turns into an empty string. The box
        ' then shows "PSP:" with no definition, and no error is raised.
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    ''' <summary>
    ''' The handler list is the only link between a control and this help text. A field whose
    ''' control is absent from every Handles clause shows nothing when double-clicked.
    ''' </summary>
    Private Sub txtROK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtROK.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtRSD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSD.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtRTN1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRTN1.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtSALB_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSALB.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtSAN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAN.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtSATC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSATC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtSIL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSIL.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtSMB_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSMB.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtSSF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSSF.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtST_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtST.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtSTFR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTFR.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtTSLA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSLA.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtUW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUW.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWBMC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWBMC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWBMN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWBMN.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWHPC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHPC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWHPN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHPN.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWHSC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHSC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWHSN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWHSN.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLM.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLMC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLMC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLMN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLMN.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLS.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLSC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLSL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSL.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLSLC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSLC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    ''' <summary>
    ''' Substring(3) drops exactly three characters whatever they are, so "txtWLSLNC" gives the key
    ''' "WLSLNC". A control name without the three-character prefix would produce a wrong key rather
    ''' than an error.
    ''' </summary>
    Private Sub txtWLSLNC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSLNC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWLSN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWLSN.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWN.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWOC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWOC.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtWPO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWPO.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtXIDK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXIDK.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtXIDS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtXIDS.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    ''' <summary>
    ''' "txtZ" gives the one-letter key "Z", the shortest code handled here. A control named just
    ''' "txt" would give an empty key. A name under three characters makes Substring throw
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub txtZ_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZ.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtZF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZF.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    Private Sub txtZQT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZQT.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub

    ''' <summary>
    ''' The text is written as code, colon, definition with no space, so "ZTK" with definition D
    ''' shows "ZTK:D".
    ''' </summary>
    Private Sub txtZTK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZTK.DoubleClick
        Dim fld As String = sender.Name.Substring(3) 'gets the fields name based on the sending object
        txtDef.Text = fld & ":" & htDef.Item(fld)
    End Sub
#End Region

End Class
