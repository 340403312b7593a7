Imports System.Windows.Forms

Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

#Region "Validation for input fields"
    ''' <summary>
    ''' Every Leave handler in this region repeats the same three steps and differs only in the
    ''' control it serves. sender is late-bound and must be a bound text box, because its Name
    ''' decides which column is read.
    ''' </summary>
    Private Sub txtBWD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBWD.Leave
        ' The variable is typed DataRowView, but bsCont.Current is an Object, so the assignment
        ' below is an implicit conversion that throws InvalidCastException when the source holds
        ' items of another type.
        Dim drV As DataRowView
        ' BindingSource.Current is Nothing when the source has no rows, so leaving a box while the
        ' table is empty fails on the next line.
        drV = bsCont.Current
        ' The control name minus its three-letter "txt" prefix is used as the column name, so
        ' txtBWD reads column "BWD". A text box renamed without a matching column breaks this
        ' lookup. Despite its name, FieldName holds that column's value in the current record,
        ' converted to String, not a field name.
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ' Arguments go in the order sender, maximum table, minimum table, then the record's value.
        ' The two tables share one type, so swapping them is not caught at compile time.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' Same steps as txtBWD_Leave; here the column read is "BXCT".
    ''' </summary>
    Private Sub txtBXCT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBXCT.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        ' Only the bound row is read here and the text box's Text is never passed, so the routine
        ' gets the value stored in the record, and a database null arrives as an empty string.
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' Reads column "BYCT". A Leave with no edit still runs the check, because Leave is raised on
    ''' every focus change out of the box.
    ''' </summary>
    Private Sub txtBYCT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBYCT.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' The key for txtCHSO is "CHSO". If the table has no such column, DataRowView.Item throws
    ''' ArgumentException and the check is never reached.
    ''' </summary>
    Private Sub txtCHSO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCHSO.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' The digit is part of the key: "txtCO20" minus three characters is "CO20", so the column must
    ''' carry the same trailing digit.
    ''' </summary>
    Private Sub txtCO20_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCO20.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' Leave carries plain EventArgs with no Cancel flag, so this handler cannot keep focus in
    ''' txtCQN whatever the value is.
    ''' </summary>
    Private Sub txtCQN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCQN.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' Column "DIAM" is read from the row that bsCont points at when focus leaves, so if the
    ''' position moved first, that row is the one checked.
    ''' </summary>
    Private Sub txtDIAM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDIAM.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' Though named like a text-box handler, this one is wired to cboDRV.Leave, so sender is the
    ''' combo box. Its "cbo" prefix is also three characters, which gives the key "DRV", while a
    ''' prefix of another length would shift the key.
    ''' </summary>
    Private Sub txtDRV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDRV.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' The routine sees a typed value only after it has reached the row, because this handler never
    ''' copies the box's text into the record.
    ''' </summary>
    Private Sub txtDTHY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDTHY.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtEXPK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXPK.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' htMax comes before htMin in every call in this region, matching the order used by the IMW
    ''' and IWTB Leave handlers of this class.
    ''' </summary>
    Private Sub txtFCW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFCW.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' With a two-letter key, the five-character "txtFL" yields "FL". A control name shorter than
    ''' three characters would make Substring throw ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub txtFL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFL.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtFPSC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFPSC.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' htMax and htMin are passed whole rather than their entries for "FW", so picking the limits
    ''' for this key is left to the called routine.
    ''' </summary>
    Private Sub txtFW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFW.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtGWSO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGWSO.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' From here on each box also has a DoubleClick handler in this class that looks up htDef with
    ''' the same key, so renaming one box changes both its column and its definition entry.
    ''' </summary>
    Private Sub txtGZLO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGZLO.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtIDA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDA.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' Current is read afresh on each Leave, so after moving to another record the same handler
    ''' checks that record's value.
    ''' </summary>
    Private Sub txtIGMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGMX.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtIGN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGN.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtIGSD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIGSD.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtIMO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMO.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' An exception from the called routine is not caught here and passes up out of this handler.
    ''' </summary>
    Private Sub txtISAP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISAP.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtISCN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISCN.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    Private Sub txtISLF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtISLF.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' Only Name is read from sender, so the column checked follows the control's name even if its
    ''' binding points at another column.
    ''' </summary>
    Private Sub txtIYR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIYR.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
    ''' <summary>
    ''' The region ends with MASP. Every handler here shares the same three-step body, so a change
    ''' to that pattern has to be made in each one and in the matching IMW and IWTB Leave handlers
    ''' too.
    ''' </summary>
    Private Sub txtMASP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMASP.Leave
        Dim drV As DataRowView
        drV = bsCont.Current
        Dim FieldName As String = Convert.ToString(drV.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, FieldName)
    End Sub
#End Region

End Class
