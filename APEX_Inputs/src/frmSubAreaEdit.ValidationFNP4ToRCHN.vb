' Validates one block of sub-area fields, FNP4 through RCHN, whenever focus leaves their text
' boxes. Every handler takes the record at bsSubArea's current position and reads the column that
' matches the text box that raised the event. It then passes that text box, the form-level htMax
' and htMin, and the column value as text to InputValidation_Database. The handlers keep no state
' of their own, so each one depends only on bsSubArea having a current record when the event
' fires.
Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

#Region "Validation Events"
    'FNP4-FNP5, IAPL
    Private Sub txtFNP4_Leave(sender As System.Object, e As System.EventArgs) Handles txtFNP4.Leave
        ' When bsSubArea has no rows, Current is Nothing and CType yields Nothing, so drv.Item
        ' below throws NullReferenceException; the handler needs a positioned record.
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        ' The column name is the control name minus its three-letter "txt" prefix, so "txtFNP4"
        ' reads column "FNP4". If a text box is renamed without its column, or the other way
        ' round, Item throws for a missing column. Because sender is typed Object, .Name is late
        ' bound, so this file only compiles with Option Strict Off. Convert.ToString turns a DBNull
        ' value in the column into an empty string.
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' The body is identical to txtFNP4_Leave because the field comes from sender:
    ''' "txtFNP5".Substring(3) gives "FNP5", and nothing in the body names the field.
    ''' </summary>
    Private Sub txtFNP5_Leave(sender As System.Object, e As System.EventArgs) Handles txtFNP5.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' A four-letter suffix works the same way: "txtIAPL" drops indices 0 to 2 and reads column
    ''' "IAPL".
    ''' </summary>
    Private Sub txtIAPL_Leave(sender As System.Object, e As System.EventArgs) Handles txtIAPL.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' Handles ties this handler to txtIDF1's Leave only, so a new field in this block needs its
    ''' own handler, with a Handles clause and a control name that matches its column.
    ''' </summary>
    Private Sub txtIDF1_Leave(sender As System.Object, e As System.EventArgs) Handles txtIDF1.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIDF2_Leave(sender As System.Object, e As System.EventArgs) Handles txtIDF2.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIDF4_Leave(sender As System.Object, e As System.EventArgs) Handles txtIDF4.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIDF5_Leave(sender As System.Object, e As System.EventArgs) Handles txtIDF5.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' Substring(3) keeps everything from index 3 to the end, so suffix length does not matter:
    ''' "txtIDR" reads column "IDR".
    ''' </summary>
    Private Sub txtIDR_Leave(sender As System.Object, e As System.EventArgs) Handles txtIDR.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIFA_Leave(sender As System.Object, e As System.EventArgs) Handles txtIFA.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' This is the shortest name here: "txtII" has five characters and Substring(3) returns "II". A
    ''' control name under three characters would make Substring throw ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub txtII_Leave(sender As System.Object, e As System.EventArgs) Handles txtII.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIMW_Leave(sender As System.Object, e As System.EventArgs) Handles txtIMW.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIOPS_Leave(sender As System.Object, e As System.EventArgs) Handles txtIOPS.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' drv is fetched fresh on every Leave rather than cached, so the value always comes from
    ''' whichever row is current when focus leaves, even after the user moves to another record.
    ''' </summary>
    Private Sub txtIOW_Leave(sender As System.Object, e As System.EventArgs) Handles txtIOW.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIPTS_Leave(sender As System.Object, e As System.EventArgs) Handles txtIPTS.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtIRI_Leave(sender As System.Object, e As System.EventArgs) Handles txtIRI.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtISAO_Leave(sender As System.Object, e As System.EventArgs) Handles txtISAO.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' The fourth argument is the row's stored value at the moment of Leave, read independently of
    ''' the text the user typed, which InputValidation_Database receives through the TextBox itself.
    ''' </summary>
    Private Sub txtIWTH_Leave(sender As System.Object, e As System.EventArgs) Handles txtIWTH.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtLUNS_Leave(sender As System.Object, e As System.EventArgs) Handles txtLUNS.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    '-----------------------PUR-------------------------
    Private Sub txtPCOF_Leave(sender As System.Object, e As System.EventArgs) Handles txtPCOF.Leave
        ' The PUR group uses the same pattern: txtPCOF reads column PCOF.
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtPEC_Leave(sender As System.Object, e As System.EventArgs) Handles txtPEC.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtRCBW_Leave(sender As System.Object, e As System.EventArgs) Handles txtRCBW.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtRCHC_Leave(sender As System.Object, e As System.EventArgs) Handles txtRCHC.Leave
        ' Convert.ToString(Object) formats numbers with the current culture, so a stored 1.5
        ' reaches InputValidation_Database as "1,5" under a culture with a decimal comma.
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtRCHD_Leave(sender As System.Object, e As System.EventArgs) Handles txtRCHD.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtRCHK_Leave(sender As System.Object, e As System.EventArgs) Handles txtRCHK.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    Private Sub txtRCHL_Leave(sender As System.Object, e As System.EventArgs) Handles txtRCHL.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

    ''' <summary>
    ''' This is the last handler in the region. Like the others, it passes the same htMax and htMin
    ''' objects, so the only per-field information reaching InputValidation_Database is the text box
    ''' and the column value.
    ''' </summary>
    Private Sub txtRCHN_Leave(sender As System.Object, e As System.EventArgs) Handles txtRCHN.Leave
        Dim drv As DataRowView = CType(bsSubArea.Current, DataRowView)
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))
    End Sub

#End Region
End Class
