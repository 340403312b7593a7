Partial Public Class frmOpscEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the stored value for this field from drvCurrRow, not the text in the box, and passes
    ''' the box and that value to InputValidation_Database along with the limit tables. drvCurrRow
    ''' must point at a row before focus can leave the box. If it is Nothing, the Item access raises
    ''' NullReferenceException, and a column name missing from the row's table makes DataRow.Item
    ''' throw ArgumentException.
    ''' </summary>
    Private Sub txtOPV3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV3.Leave
        ' Removing the three-letter "txt" prefix turns "txtOPV3" into "OPV3". That ID must match a
        ' column of the current row and a key of the limit tables, so renaming the control changes
        ' what gets checked. Name is resolved at run time because sender is typed Object, which
        ' needs Option Strict Off. The column value is converted to String, so a DBNull there
        ' becomes an empty string.
        Dim strVar As String = Convert.ToString(drvCurrRow.Row.Item(sender.Name.Substring(3)))
        ' The max table goes in ahead of the min table, which is the argument order every Leave
        ' handler here uses.
        Call InputValidation_Database(sender, htMax, htMin, strVar)
    End Sub


    ''' <summary>
    ''' The column comes from sender rather than a fixed string, so adding another control to this
    ''' Handles clause would make each control check its own column.
    ''' </summary>
    Private Sub txtOPV4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV4.Leave
        ' Uses the same lookup as txtOPV3_Leave, with the column named by the control name minus
        ' "txt".
        Dim strVar As String = Convert.ToString(drvCurrRow.Row.Item(sender.Name.Substring(3)))
        ' sender is passed on as Object with no cast, so any conversion to the parameter type that
        ' InputValidation_Database declares happens at run time.
        Call InputValidation_Database(sender, htMax, htMin, strVar)
    End Sub

    ''' <summary>
    ''' Leave fires every time focus moves off the box, whether or not the text changed, so the
    ''' check repeats on each exit.
    ''' </summary>
    Private Sub txtOPV5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV5.Leave
        ' Substring(3) starts at index 3, past 't', 'x', 't', so "txtOPV5" yields "OPV5" as both
        ' the column name and the table key.
        Dim strVar As String = Convert.ToString(drvCurrRow.Row.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, strVar)
    End Sub


    ''' <summary>
    ''' Same steps as txtOPV3_Leave, with "OPV6" as the column and limit key for this box.
    ''' </summary>
    Private Sub txtOPV6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV6.Leave
        Dim strVar As String = Convert.ToString(drvCurrRow.Row.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, strVar)
    End Sub


    ''' <summary>
    ''' Same steps for "OPV7". Renaming either the control or the column breaks the lookup.
    ''' </summary>
    Private Sub txtOPV7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV7.Leave
        Dim strVar As String = Convert.ToString(drvCurrRow.Row.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, strVar)
    End Sub


    ''' <summary>
    ''' Same steps for "OPV8", the last of the Leave handlers in this file.
    ''' </summary>
    Private Sub txtOPV8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV8.Leave
        Dim strVar As String = Convert.ToString(drvCurrRow.Row.Item(sender.Name.Substring(3)))
        Call InputValidation_Database(sender, htMax, htMin, strVar)
    End Sub


    ''' <summary>
    ''' Builds the hover hint from three tables keyed by the field ID. With description "D", min 0
    ''' and max 10, the tip reads "D: Min 0 Max 10. Double-click for Parameter Detail."
    ''' </summary>
    Private Sub txtIAUI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUI.MouseEnter
        ' "txtIAUI" minus its first three characters gives "IAUI". A control name shorter than
        ' three characters would make Substring throw ArgumentOutOfRangeException.
        Dim strID As String = sender.Name.Substring(3)
        ' A Hashtable returns Nothing for a missing key, and & treats Nothing as an empty string.
        ' A field with no entry therefore shows an empty description and blank Min and Max instead
        ' of raising an error. SetToolTip replaces the earlier text, so the tip reflects the
        ' tables as they are at hover time.
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub


    ''' <summary>
    ''' Same hint as txtIAUI_MouseEnter, keyed by "IAUF".
    ''' </summary>
    Private Sub txtIAUF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUF.MouseEnter

        Dim strID As String = sender.Name.Substring(3)
        ' The values in htMin and htMax are turned into text by & at run time, so their form,
        ' including the decimal separator, follows the current culture.
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Same hint for "IAMF". The three lookups are independent, so a key present in htDescription
    ''' but absent from htMin still shows its description with a blank Min.
    ''' </summary>
    Private Sub txtIAMF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAMF.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtISPF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISPF.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtILQF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtILQF.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtIAUL_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAUL.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtJX1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX1.MouseEnter
        ' The key is the control name minus "txt", so txtJX1 looks up "JX1" in all three tables.
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtJX2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX2.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtJX3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX3.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtJX4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX4.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtJX5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX5.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub


    Private Sub txtJX6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX6.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtJX7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJX7.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Substring(3) removes a fixed three characters whatever the suffix length, so "txtLUN" yields
    ''' "LUN" just as "txtJX1" yields "JX1".
    ''' </summary>
    Private Sub txtLUN_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLUN.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtOPV1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV1.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtOPV2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV2.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' txtOPV3 has both this hint and a Leave check in this file, both keyed "OPV3", so the Min and
    ''' Max shown here come from the same htMin and htMax entries the check receives.
    ''' </summary>
    Private Sub txtOPV3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV3.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    Private Sub txtOPV4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV4.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

    ''' <summary>
    ''' Same hint for "OPV5", which also has a Leave check above keyed the same way.
    ''' </summary>
    Private Sub txtOPV5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOPV5.MouseEnter
        Dim strID As String = sender.Name.Substring(3)
        Me.ToolTip1.SetToolTip(sender, htDescription(strID) & ": Min " & htMin(strID) & " Max " & htMax(strID) & ". Double-click for Parameter Detail.")
    End Sub

End Class
