Partial Public Class frmParmEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leave fires before Validating and Validated. The row value read here is whatever the record
    ''' holds at that moment, which may not yet be the box text.
    ''' </summary>
    Private Sub txtP16_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP16.Leave
        ' This assignment narrows Object to DataRowView and needs Option Strict Off. When the
        ' binding source has no current row, Current is Nothing and the Item call below raises
        ' NullReferenceException.
        Dim drvCurrent As DataRowView = bsParm.Current
        ' Substring(3) drops the three-character "txt" prefix, so box "txtP16" reads column "P16".
        ' A box must be named "txt" plus its exact column name; a missing column makes
        ' DataRowView.Item throw.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    ''' <summary>
    ''' Every handler in this file has the same two-line body and differs only in the box named by
    ''' its Handles clause, so any change to the validation call has to be copied into each handler.
    ''' </summary>
    Private Sub txtP17_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP17.Leave
        ' The current row is read again on every Leave rather than being cached, so after bsParm
        ' moves to another record the value passed below comes from that new record.
        Dim drvCurrent As DataRowView = bsParm.Current
        ' For txtP17 the key is traced as "txtP17", then Substring(3), giving "P17". sender.Name
        ' is resolved by late binding on Object, which works here because this method handles only
        ' txtP17, so sender is that box.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP18_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP18.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' htMax and htMin are the same form-level tables for every box in this file. This handler
        ' does not pick a limit for P18 itself; it passes both tables whole, together with the box
        ' and the row value.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP19_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP19.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' When the row's P19 field holds no value, DataRowView.Item returns DBNull.Value rather
        ' than Nothing, and that is passed on unchanged.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    ''' <summary>
    ''' Handlers are ordered by text, not number: P2 follows P19 and P3 follows P29. Search by name
    ''' when adding or removing a box.
    ''' </summary>
    Private Sub txtP2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP2.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' P2 has a one-digit suffix: "txtP2".Substring(3) gives "P2", so the prefix rule holds
        ' however many digits follow the P.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP20_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP20.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' Handles binds this method to txtP20 alone. A new box gets no validation until it has its
        ' own handler or is added to a Handles clause.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP21_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP21.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' The arguments go in the order sender, maximum table, minimum table, row value. Nothing
        ' at this call site tells htMax from htMin, so swapping them here would pass each in the
        ' other's role.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP22_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP22.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' e is a plain EventArgs, so this handler has no way to cancel the focus change itself.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP23_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP23.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' No exception is caught here, so a failure in the cast, the Item lookup or the validation
        ' call escapes from the Leave event.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP24_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP24.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP25_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP25.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP26_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP26.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' For txtP26 the field read is "P26" of the record at bsParm's current position.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP27_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP27.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP28_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP28.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP29_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP29.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    ''' <summary>
    ''' Same text ordering as P2; P3 sits between P29 and P30.
    ''' </summary>
    Private Sub txtP3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP3.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' "txtP3".Substring(3) gives "P3", not "P30" or similar, because the cut is by a fixed
        ' count of three characters and the rest of the name is kept whole.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP30_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP30.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP31_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP31.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP32_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP32.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' The value passed comes from the row, not from the box text. The box itself reaches
        ' InputValidation_Database only through sender.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP33_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP33.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP34_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP34.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP35_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP35.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP36_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP36.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' Each Leave runs one Item lookup on the current row, so tabbing quickly through the boxes
        ' repeats the lookup once per box left.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP37_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP37.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP38_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP38.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

    Private Sub txtP39_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP39.Leave
        Dim drvCurrent As DataRowView = bsParm.Current
        ' txtP39 is the last box in text order here and reads column "P39" in the same way as
        ' every other handler in the file.
        InputValidation_Database(sender, htMax, htMin, drvCurrent.Item(sender.Name.Substring(3)))


    End Sub

End Class
