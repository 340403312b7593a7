Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler here reads the value stored for its own column in the current record and passes
    ''' it, along with the box and the htMax and htMin tables, to InputValidation_Database. Leave
    ''' gives no Cancel flag and the handler returns nothing, so focus always moves on, whatever
    ''' that call does.
    ''' </summary>
    Private Sub txtP4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP4.Leave
        ' The binding source must have a current item. With an empty list, Current is Nothing and
        ' the Item call below fails. A current item of any type other than DataRowView makes
        ' DirectCast throw.
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' The column name is the control name minus its three-letter prefix, so txtP4 reads column
        ' "P4". A text box whose name does not match a column makes Item throw. Because sender is
        ' Object, Name is resolved at run time. A DBNull in the column becomes an empty
        ' string. Leave is raised before Validating, so a binding on the default update
        ' mode has not yet copied the box's text into the record. In that case Row holds the
        ' record's value from before this edit.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ' The text box itself is passed as sender, together with both limit tables and the record
        ' value read above.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    ''' <summary>
    ''' This handler follows the same pattern as txtP4_Leave. Only the Handles clause differs, and
    ''' the column comes from the control name (txtP40 gives "P40"). A new parameter needs a text
    ''' box named "txt" plus its column name, and a handler like this one.
    ''' </summary>
    Private Sub txtP40_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP40.Leave
        ' Leave is raised whenever focus moves to another control, whether by Tab, by a mouse
        ' click or by a Focus call in code. So this check also runs when code moves focus away
        ' from the box.
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' Convert.ToString formats a numeric column with the current culture. A stored 0.5 arrives
        ' as "0.5" where the decimal separator is a point, and as "0,5" where it is a comma.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    ''' <summary>
    ''' Reading sender.Name through an Object parameter is late binding, which compiles only with
    ''' Option Strict Off. A sender with no Name member throws MissingMemberException at run time.
    ''' </summary>
    Private Sub txtP41_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP41.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' Substring(3) keeps everything after the third character, so "txtP41" yields "P41". A
        ' name of exactly three characters would yield "" and fail the column lookup, and a
        ' shorter one throws ArgumentOutOfRangeException.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP42_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP42.Leave
        ' DirectCast performs no conversion, so Current must already be a DataRowView or a
        ' subclass of it. That holds when bsParm is bound to a DataTable or a DataView.
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' A DataColumnCollection lookup by name falls back to a case-insensitive match, so a
        ' control named "txtp42" would still find column "P42".
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP43_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP43.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' Row holds the field's text, not a DataRow. Convert.ToString turns DBNull.Value into an
        ' empty string, so "" here can mean either a null field or a stored empty string.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP44_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP44.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' The column depends on the control's name, so renaming the box to anything other than
        ' "txt" plus an existing column name still compiles. It only fails when the box is left at
        ' run time.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP45_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP45.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' The body uses nothing but sender and form-level fields, so it behaves the same whichever
        ' box raised the event. Only the Handles clause ties it to txtP45.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP46_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP46.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP47_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP47.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' Every handler passes the same two tables by reference. Any change made to htMax or htMin
        ' elsewhere on the form applies to all of these boxes at once.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP48_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP48.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP49_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP49.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP5.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' The handlers are listed in string order of their suffix. P5 therefore follows P49, and
        ' P6 follows P59. This order has no effect at run time.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP50_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP50.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ' Substring gives "P50" here. Because the whole remainder of the name is used, two-digit
        ' parameters need no special handling.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP51_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP51.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP52_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP52.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP53_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP53.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP54_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP54.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' The record is read fresh from bsParm.Current on every Leave. If the current position
        ' changed while the box had focus, the value read belongs to the newly current record.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP55_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP55.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP56_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP56.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP57_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP57.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP58_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP58.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP59_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP59.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP6.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        ' "txtP6" gives column "P6". It is kept distinct from "P60" to "P62" because the whole
        ' remainder of the name is used, not a prefix match.
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP60_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP60.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP61_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP61.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
    Private Sub txtP62_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP62.Leave
        Dim drv As DataRowView = DirectCast(bsParm.Current, DataRowView)
        Dim Row As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))

        ' P62 is the last parameter handled in this group. Another box, such as txtP63, would need
        ' its own handler and a P63 column in the table behind bsParm, or Item throws when the box
        ' is left.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, Row)
    End Sub
End Class
