Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the IDC field against its limits when focus leaves it. The other handlers repeat this
    ''' exactly, and only the control that raises the event differs.
    ''' </summary>
    Private Sub txtIDC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDC.Leave

        ' Leave is raised before Validating. A binding that updates on validation has not yet
        ' written the typed text into this row, so drv still holds the stored value.
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' Substring(3) drops the "txt" prefix to get the column name: "txtIDC" gives "IDC". Each
        ' text box must be named "txt" plus its exact column name. A rename breaks the column
        ' lookup at run time, not at compile time. The column value is converted with
        ' Convert.ToString, so a DBNull in it becomes an empty string.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    ''' <summary>
    ''' Only sender is read, never txtCOSD by name, so this body checks whichever box raised the
    ''' event; with txtCOSD it looks up column "COSD".
    ''' </summary>
    Private Sub txtCOSD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOSD.Leave

        ' When bsCrop has no current row, Current is Nothing, drv becomes Nothing, and the Item
        ' call below throws NullReferenceException before any check runs.
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' The validator receives the box, which carries the typed text, and separately receives
        ' the value the row held before this edit as the last argument.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    ''' <summary>
    ''' BP1, BP2 and BP3 are separate columns, and each of these three handlers reads only the
    ''' column named by its own box.
    ''' </summary>
    Private Sub txtBP1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP1.Leave

        ' This cast throws InvalidCastException if bsCrop's current item is not a DataRowView, for
        ' example when the source is bound to a plain object list.
        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' CType(sender, TextBox) throws InvalidCastException if this handler is ever attached to a
        ' control that is not a TextBox.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtBP2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP2.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' sender is typed Object, so sender.Name is resolved by late binding at run time, and with
        ' Option Strict On this line would not compile.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtBP3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBP3.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' Leave is raised on every focus change, so tabbing through this box without typing
        ' anything still runs the check.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtCKY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCKY.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' Convert.ToString formats a numeric column with the current culture, so a stored 0.5
        ' reaches the validator as "0,5" where the decimal separator is a comma.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtBW1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW1.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' htMax is passed before htMin, and the validator's parameter order decides which table is
        ' read as which, so the two arguments must keep this order.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtBW2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW2.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtBW3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBW3.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' "txtBW3" has six characters, so Substring(3) keeps characters 3 to 5 and gives "BW3".
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtCNY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNY.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' A missing column makes drv.Item throw when focus leaves this box, not when the form
        ' loads, so a bad name shows up only once a user visits the field.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtCPY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPY.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub


    ''' <summary>
    ''' Handles txtGSI.Leave needs the designer's WithEvents field txtGSI, so deleting the control
    ''' from the form removes that field and this line stops compiling.
    ''' </summary>
    Private Sub txtGSI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGSI.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    ''' <summary>
    ''' Digits stay part of the column name: "txtFRST1" looks up column "FRST1", not "FRST".
    ''' </summary>
    Private Sub txtFRST1_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtFRST1.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    ''' <summary>
    ''' This follows the same rule as txtFRST1: "txtFRST2" gives "FRST2", a column separate from
    ''' FRST1.
    ''' </summary>
    Private Sub txtFRST2_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtFRST2.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    ''' <summary>
    ''' EventArgs here and System.EventArgs in the other handlers name the same type, so both
    ''' signatures match the Leave event.
    ''' </summary>
    Private Sub txtFTO_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtFTO.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    ''' <summary>
    ''' Short names work the same way: "txtHI" becomes column "HI". A name shorter than three
    ''' characters would make Substring throw.
    ''' </summary>
    Private Sub txtHI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHI.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub


    Private Sub txtHMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHMX.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtCAF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAF.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' Nothing in this handler writes to the row or to the box, and only the call below acts on
        ' the input.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub


    Private Sub txtGMHU_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGMHU.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' "txtGMHU" has seven characters, so Substring(3) returns the four characters "GMHU".
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub


    Private Sub txtDLAI_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAI.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtFLT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFLT.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' drv is fetched again on each Leave, so after bsCrop moves to another record the check
        ' reads that record's row.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub


    Private Sub txtDMLA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDMLA.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtDLAP1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAP1.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' "txtDLAP1" gives "DLAP1" and keeps the trailing digit, so DLAP1 and DLAP2 are checked
        ' against separate columns.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtDLAP2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDLAP2.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    ''' <summary>
    ''' Only BN2 and BN3 have handlers here, so only those two fields are checked on exit.
    ''' </summary>
    Private Sub txtBN2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN2.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' The cast and the column lookup are the same as in every other handler, and "txtBN2"
        ' gives column "BN2".
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

    Private Sub txtBN3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN3.Leave

        Dim drv As DataRowView = CType(Me.bsCrop.Current, DataRowView)
        ' For "txtBN3" the lookup column is "BN3". This handler does nothing after the call, so
        ' any response to a failed check comes from InputValidation_Database itself.
        ApexInputFunctions.InputValidation_Database(CType(sender, Windows.Forms.TextBox), htMax, htMin, Convert.ToString(drv.Item(sender.Name.Substring(3))))

    End Sub

End Class
