Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.Geodatabase
Imports System.Data.OleDb

Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

#Region "Textbox events"

    '#####################################
    '# Text Box Validation and Handlers  #
    '#####################################

    'Calls general code to validate textbox values against database constraints
    Private Sub txtRCHS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCHS.Leave
        ' If the binding source has no current record, Current is Nothing and the next line throws
        ' a NullReferenceException.
        Dim drv As DataRowView = bsSubArea.Current
        ' The column name is the control's name minus its three-character "txt" prefix, so txtRCHS
        ' reads column RCHS and txtSORDER reads SORDER. Each text box name must therefore match a
        ' subarea column, because an unknown name makes the DataRowView indexer throw. Name is
        ' looked up at run time under Option Strict Off, and a DBNull field becomes an empty
        ' string.
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ' The check receives the value held in the current record, not the text box's Text.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    ''' <summary>
    ''' This and the handlers below repeat txtRCHS_Leave and depend only on the control's name. A
    ''' new field needs a text box named "txt" plus its column name, and the limits tables must
    ''' cover that field.
    ''' </summary>
    Private Sub txtRCTW_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRCTW.Leave
        ' bsSubArea must already be assigned when any of these boxes loses focus, because the
        ' field starts as Nothing and .Current would then throw.
        Dim drv As DataRowView = bsSubArea.Current
        ' txtRCTW reads column RCTW. Convert.ToString formats a numeric field with the current
        ' culture, so 1.5 comes out as "1,5" where the comma is the decimal separator.
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ' htMax and htMin are shared by every handler in this file and are created by the form's
        ' field initializers, so they exist before any Leave can fire, though they may hold no
        ' entry for this field.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    ''' <summary>
    ''' Leave fires whenever focus moves on, even when the user only tabs through, so an unchanged
    ''' RFPL value is checked again.
    ''' </summary>
    Private Sub txtRFPL_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRFPL.Leave
        Dim drv As DataRowView = bsSubArea.Current
        ' The prefix is cut by position, not checked: a box renamed tbRFPL would yield "FPL" and
        ' read that column instead.
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRFPW_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRFPW.Leave
        Dim drv As DataRowView = bsSubArea.Current
        ' Leave comes before Validating in the WinForms focus order, so under a binding that
        ' writes back on validation the row still holds the value it had before this visit's
        ' typing.
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    ''' <summary>
    ''' The Handles clause refers to the WithEvents field txtRSAE, so deleting the box in the
    ''' designer without deleting this handler stops the project compiling.
    ''' </summary>
    Private Sub txtRSAE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSAE.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSAP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSAP.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ' Unlike the tillage and weather editors, which pass the raw field Object, this form hands
        ' the validator a String.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSBD_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSBD.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSDP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSDP.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    ''' <summary>
    ''' Leave's EventArgs carries no Cancel flag, so nothing in this handler can keep focus in the
    ''' box.
    ''' </summary>
    Private Sub txtRSEE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSEE.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSEP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSEP.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSHC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSHC.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSRR_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSRR.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    ''' <summary>
    ''' Because only the first three characters are cut, a three-letter column such as RSV, SLP, SNO
    ''' or UPN comes out whole, just like the four-letter ones.
    ''' </summary>
    Private Sub txtRSV_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSV.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSVE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSVE.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSVP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSVP.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSYN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSYN.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtRSYS_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRSYS.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtSFLG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSFLG.Leave
        ' Each handler reads the row afresh from bsSubArea, so moving to another record between
        ' edits makes the next Leave check that record's SFLG.
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtSLP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSLP.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtSNO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSNO.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtSOLQ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSOLQ.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    ''' <summary>
    ''' txtSORDER yields the six-letter SORDER; the column name may be any length as long as the box
    ''' name is "txt" followed by it.
    ''' </summary>
    Private Sub txtSORDER_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSORDER.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtSPLG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSPLG.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtSTDO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSTDO.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    Private Sub txtUPN_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUPN.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub
    ''' <summary>
    ''' Each handler in this file runs only on its own box's Leave, so their order here has no
    ''' effect.
    ''' </summary>
    Private Sub txtVIMX_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVIMX.Leave
        Dim drv As DataRowView = bsSubArea.Current
        Dim value As String = Convert.ToString(drv.Item(sender.Name.Substring(3)))
        ' sender is passed through as the control itself, so the validator receives the box, not
        ' only its value.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, value)
    End Sub

#End Region

End Class
