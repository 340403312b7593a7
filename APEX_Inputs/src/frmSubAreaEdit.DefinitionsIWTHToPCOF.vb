Partial Public Class frmSubAreaEdit
    Inherits Form

    ''' <summary>
    ''' Every handler below has this same body, and only the Handles target differs. A new parameter
    ''' field needs its own handler, or its entry in a Handles list, plus a matching key in htDef.
    ''' </summary>
    Private Sub txtIWTH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIWTH.DoubleClick
        ' sender.Name is late-bound, so this relies on Option Strict Off and on the sender having
        ' a Name member. Substring(3) drops the "txt" prefix, so "txtIWTH" gives "IWTH". Renaming
        ' a control changes its lookup key, and a name shorter than three characters throws
        ' ArgumentOutOfRangeException.
        Dim sName As String = sender.Name.Substring(3)
        ' A key not in the Hashtable returns Nothing, and & turns that into an empty string. An
        ' unknown code therefore shows as "IWTH:" with no error raised.
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    ''' <summary>
    ''' Double-clicking the IMW box only writes to txtDef. The box's own text is neither read nor
    ''' changed, so the entered parameter value stays as it is.
    ''' </summary>
    Private Sub txtIMW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMW.DoubleClick
        ' The key comes from sender and not from a literal, so this same body works under any
        ' control whose name starts with a three-character prefix. Here "txtIMW" yields "IMW".
        Dim sName As String = sender.Name.Substring(3)
        ' Assigning txtDef.Text replaces whatever an earlier double-click put there, so txtDef
        ' holds only the definition of the field clicked last.
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtIDF2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDF2.DoubleClick
        ' "txtIDF2" yields "IDF2", a key apart from "IDF1", "IDF4" and "IDF5", which the sibling
        ' handlers look up. Each of the four needs its own entry in htDef.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    ''' <summary>
    ''' The Handles clause is what ties this method to txtIDF4's DoubleClick event here. The
    ''' parameter e is never used, so only sender decides what is shown.
    ''' </summary>
    Private Sub txtIDF4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDF4.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtIDF5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDF5.DoubleClick
        ' Substring(3) skips the first three characters by position and does not check them, so
        ' "txtIDF5" gives "IDF5" whatever those three characters are.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtIFA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIFA.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        ' The & operator turns the Object that the Hashtable returns into text. Whatever is stored
        ' under "IFA" therefore appears after the colon in its string form.
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    ''' <summary>
    ''' For txtIDR the key is the three letters "IDR", so txtDef reads "IDR:" followed by the stored
    ''' definition.
    ''' </summary>
    Private Sub txtIDR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDR.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCHC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCHC.DoubleClick
        ' The RCH fields (RCHC, RCHD, RCHK, RCHL, RCHN, RCHS) differ only in the last letter, so
        ' each needs its own exact four-character key. "txtRCHC" looks up "RCHC".
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCHD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCHD.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCHK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCHK.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCHL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCHL.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCHN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCHN.DoubleClick
        ' "txtRCHN" gives "RCHN". The lookup matches the whole key, so an htDef entry of "RCH"
        ' alone would not serve any of these fields.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCHS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCHS.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCBW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCBW.DoubleClick
        ' "txtRCBW" gives "RCBW", and the handler below gives "RCTW" from "txtRCTW". The two keys
        ' share three characters but are separate entries.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRCTW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCTW.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRFPW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPW.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRFPL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPL.DoubleClick
        ' RFPW and RFPL are also paired by their last letter. "txtRFPL" looks up "RFPL" and never
        ' falls back to the RFPW entry.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSAP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSAP.DoubleClick
        ' Each RS-prefixed field looks up its own full code, from RSAP through RSEE, so "txtRSAP"
        ' gives "RSAP" and not a shared "RS" entry.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSBD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSBD.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSDP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSDP.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSEP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSEP.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSHC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSHC.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSRR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSRR.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSV.DoubleClick
        ' RSV is one character shorter than its RS neighbours, and Substring(3) needs no change
        ' for that: "txtRSV" gives "RSV".
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSAE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSAE.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub

    Private Sub txtRSEE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRSEE.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtIRI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIRI.DoubleClick
        ' "txtIRI" yields "IRI", so the display reads "IRI:" and then the text stored under that
        ' key.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    ''' <summary>
    ''' The two-letter code works the same way: "txtII" gives the key "II".
    ''' </summary>
    Private Sub txtII_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtII.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtIPTS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPTS.DoubleClick
        ' "txtIPTS" gives "IPTS", and the next handler gives "IOPS" from "txtIOPS". The key keeps
        ' every character after the prefix, whatever its length.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtIOPS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIOPS.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtIOW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIOW.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtIAPL_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAPL.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtIDF1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDF1.DoubleClick
        ' "txtIDF1" gives "IDF1", which completes the IDF1, IDF2, IDF4 and IDF5 keys looked up in
        ' this class.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtISAO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISAO.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    ''' <summary>
    ''' The digit is part of the key, so "txtFNP5" looks up "FNP5" and the htDef entry must include
    ''' it.
    ''' </summary>
    Private Sub txtFNP5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFNP5.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtLUNS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLUNS.DoubleClick
        ' "txtLUNS" gives "LUNS", and txtDef shows "LUNS:" followed by the stored definition.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtPEC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPEC.DoubleClick
        ' Three-letter codes such as "PEC" work just like the four-letter ones, since the key
        ' length follows from the control name.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtPCOF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCOF.DoubleClick
        ' "txtPCOF" yields "PCOF", so txtDef reads "PCOF:" followed by the value stored under that
        ' key.
        Dim sName As String = sender.Name.Substring(3)
        ' htDef is read again on every double-click, so if its "PCOF" entry changes at run time,
        ' the next double-click shows the new text with no other update.
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

End Class
