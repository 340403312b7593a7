' Checks parameter text boxes when focus leaves them and shows range tooltips when the mouse
' enters them, on a form whose fields are bound through bsParm. Each handler turns its control's
' name into a parameter key by dropping the first three characters. Leave handlers read that key's
' column from the current bound row, then pass the text box, the shared htMax and htMin tables and
' that stored value to InputValidation_Database. MouseEnter handlers build a tooltip from
' htDescription, htMin and htMax under the same key, so the three tables and the bound table's
' columns must all use matching keys.
Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus leaves txtP63. Every Leave handler below repeats these three steps
    ''' unchanged, so a change to one should be made to all.
    ''' </summary>
    Private Sub txtP63_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP63.Leave
        ' bsParm.Current is the row the form is showing. With no current row it is Nothing, and
        ' the Item lookup on the next line then raises NullReferenceException.
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        ' sender is typed Object, so .Name is resolved at run time. Substring(3) drops "txt",
        ' turning "txtP63" into "P63", which must exist as a column or the lookup throws.
        ' Convert.ToString gives the value stored in the row as text, not the text typed into the
        ' box.
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ' strVariable now holds the row's value, not the key, so InputValidation_Database receives
        ' the control, both range tables and that stored value.
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    ''' <summary>
    ''' Same pattern for P64. The key comes from the control name rather than from the handler, so
    ''' renaming a text box changes which column and table entries are used.
    ''' </summary>
    Private Sub txtP64_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP64.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP65_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP65.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP66_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP66.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP67_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP67.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP68_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP68.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP69_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP69.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    ''' <summary>
    ''' txtP7 gives the key "P7". Keys vary in length with the digits, because only the
    ''' three-character prefix is removed.
    ''' </summary>
    Private Sub txtP7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP7.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP70_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP70.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP71_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP71.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP72_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP72.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP73_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP73.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP74_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP74.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP75_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP75.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP76_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP76.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP77_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP77.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP78_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP78.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP79_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP79.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    ''' <summary>
    ''' "txtP8" becomes "P8" by the same three-character cut.
    ''' </summary>
    Private Sub txtP8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP8.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    Private Sub txtP9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP9.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    ''' <summary>
    ''' txtWAGE yields the key "WAGE", so keys are not limited to the P-numbered parameters. The
    ''' bound table needs a WAGE column, and the range tables need a WAGE entry.
    ''' </summary>
    Private Sub txtWAGE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWAGE.Leave
        Dim drv As DataRowView = CType(bsParm.Current, DataRowView)
        Dim strVariable As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        InputValidation_Database(CType(sender, TextBox), htMax, htMin, strVariable)
    End Sub
    ''' <summary>
    ''' Rebuilds the tooltip each time the pointer enters, so it reflects whatever htDescription,
    ''' htMin and htMax hold at that moment.
    ''' </summary>
    Private Sub txtCOIR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOIR.MouseEnter
        ' No row lookup is needed here. The key alone, "COIR" for this box, indexes the three
        ' tables.
        Dim strVariable As String = sender.Name.Substring(3)
        ' Hashtable returns Nothing for an absent key, and & turns that into empty text, so a
        ' missing entry leaves a gap in the tooltip rather than raising an error. The result reads
        ' "<description>: Min <min> Max <max>. Double-click for Parameter Detail."
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(strVariable) & ": Min " & htMin(strVariable) & " Max " & htMax(strVariable) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Same tooltip build for txtCOL, under the key "COL".
    ''' </summary>
    Private Sub txtCOL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOL.MouseEnter
        Dim strVariable As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(strVariable) & ": Min " & htMin(strVariable) & " Max " & htMax(strVariable) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' Same for txtFULP, under the key "FULP".
    ''' </summary>
    Private Sub txtFULP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFULP.MouseEnter
        Dim strVariable As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(strVariable) & ": Min " & htMin(strVariable) & " Max " & htMax(strVariable) & ". Double-click for Parameter Detail.")
    End Sub
    ''' <summary>
    ''' For txtP1 the key is "P1", the same form of key the Leave handlers use as a column name. One
    ''' control name therefore feeds both the validation lookups and the tooltip text.
    ''' </summary>
    Private Sub txtP1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP1.MouseEnter
        Dim strVariable As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(CType(sender, Control), htDescription(strVariable) & ": Min " & htMin(strVariable) & " Max " & htMax(strVariable) & ". Double-click for Parameter Detail.")
    End Sub
End Class
