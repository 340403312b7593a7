' Shows parameter help and checks entries for the form's parameter text boxes. Each handler gets a
' lookup key by dropping the first three characters of the sending control's name, so a box named
' txtGZLO uses the key GZLO. Double-click and mouse-enter handlers use that key to write
' "key:definition" from htDef into txtDef. Mouse-enter also sets a tooltip built from
' htDescription, htMin and htMax. Leave handlers read the same-named column from the record
' currently selected in bsCont and pass it, with the min and max tables, to
' InputValidation_Database, so the tables and the data source need entries whose keys match the
' control names.
Imports System.Data
Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

#Region "PEST Buttons"
    ''' <summary>
    ''' Because sender is declared as Object, sender.Name is resolved by late binding at run time.
    ''' Substring(3) expects every wired control to carry a three-character prefix, and a name
    ''' shorter than three characters would throw. For example, txtGZLO gives the key GZLO, and
    ''' txtDef then shows "GZLO:" followed by the stored definition.
    ''' </summary>
    Private Sub txtGZLO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZLO.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    ''' <summary>
    ''' This handler follows the same pattern as the one above; only the Handles clause differs. The
    ''' key comes from the control name, so renaming a control changes its key, and the htDef entry
    ''' must be renamed to match.
    ''' </summary>
    Private Sub txtIDA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDA.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtIGMX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGMX.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtIGN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGN.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtIGSD_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGSD.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtIMO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMO.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtISAP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISAP.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtISCN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISCN.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtISLF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISLF.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtIYR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIYR.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtMASP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMASP.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtMSCP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMSCP.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtNBYR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNBYR.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtNGN_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNGN.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    ''' <summary>
    ''' Digits stay in the key, so txtPCO0 looks up PCO0, not PCO; txtRCN0 and txtRCO0 below work
    ''' the same way.
    ''' </summary>
    Private Sub txtPCO0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCO0.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtPSTX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPSTX.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtQCF_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQCF.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    ''' <summary>
    ''' txtQG yields the two-letter key QG, which works because Substring only removes the
    ''' three-character prefix and keeps whatever length remains.
    ''' </summary>
    Private Sub txtQG_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQG.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtQTH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQTH.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtRCN0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCN0.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtRFPO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFPO.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtRFTO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRFTO.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtRTNO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRTNO.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtSATO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSATO.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtSTND_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTND.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtUXP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUXP.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtYWI_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYWI.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    Private Sub txtRCO0_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRCO0.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    ''' <summary>
    ''' txtIMW also has MouseEnter and Leave handlers below. Mouse-enter already writes this same
    ''' text to txtDef, so a double-click repeats what hovering showed.
    ''' </summary>
    Private Sub txtIMW_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMW.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
#End Region
#Region "Validated Textboxes"
    ''' <summary>
    ''' Builds the tooltip from three tables keyed the same way; for IMW it reads
    ''' "&lt;description&gt;: Min &lt;min&gt; Max &lt;max&gt;. Double-click for Parameter Detail.".
    ''' It also updates txtDef at once, so the definition appears on hover and not only on
    ''' double-click.
    ''' </summary>
    Private Sub txtIMW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMW.MouseEnter
        Dim key As String = sender.Name.Substring(3)
        ' SetToolTip runs on every mouse entry and replaces the earlier text for this control
        ' instead of adding a second tip.
        ToolTip1.SetToolTip(sender, htDescription(key) & ": Min " & htMin(key) & " Max " & htMax(key) & ". Double-click for Parameter Detail.")
        txtDef.Text = key & ":" & htDef.Item(key)

    End Sub
    ''' <summary>
    ''' Runs when focus leaves the box. The cast assumes bsCont is bound to a DataView or DataTable
    ''' and has a current record; with no current record, aDRV is Nothing and the Item call fails.
    ''' </summary>
    Private Sub txtIMW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMW.Leave
        Dim aDRV As System.Data.DataRowView = CType(bsCont.Current, DataRowView)
        ' The parameter name is also used as the column name in the row, so the table column, the
        ' control name and the hashtable keys must all match. The stored value is read into a
        ' String, so a database null in this column becomes an empty string.
        Dim column As String = Convert.ToString(aDRV.Item(sender.Name.Substring(3)))
        ' The validator gets the control itself and the whole max and min tables, so it can find
        ' the bounds by the same name-derived key. The stored column value is passed alongside,
        ' separate from the box's Text.
        InputValidation_Database(sender, htMax, htMin, column)
    End Sub
    ''' <summary>
    ''' This mirrors txtIMW_MouseEnter for the key IWTB. It relies on IWTB being present in
    ''' htDescription, htMin, htMax and htDef.
    ''' </summary>
    Private Sub txtIWTB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIWTB.MouseEnter
        Dim key As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(key) & ": Min " & htMin(key) & " Max " & htMax(key) & ". Double-click for Parameter Detail.")
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    ''' <summary>
    ''' Works the same way as txtIMW_Leave. The bound row also needs a column named IWTB, because
    ''' DataRowView.Item with an unknown column name throws.
    ''' </summary>
    Private Sub txtIWTB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIWTB.Leave
        Dim aDRV As System.Data.DataRowView = CType(bsCont.Current, DataRowView)
        Dim column As String = Convert.ToString(aDRV.Item(sender.Name.Substring(3)))
        InputValidation_Database(sender, htMax, htMin, column)
    End Sub

    ''' <summary>
    ''' txtIWTB also has hover and leave handlers, so this double-click gives the same txtDef text
    ''' that hovering already set.
    ''' </summary>
    Private Sub txtIWTB_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIWTB.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
    ''' <summary>
    ''' Uses the same lookup for IOX. Because the key comes from the control name, the definition
    ''' shown follows any rename of the control.
    ''' </summary>
    Private Sub txtIOX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIOX.DoubleClick
        '09/06/11
        Dim key As String = sender.Name.Substring(3)
        txtDef.Text = key & ":" & htDef.Item(key)
    End Sub
#End Region

End Class
