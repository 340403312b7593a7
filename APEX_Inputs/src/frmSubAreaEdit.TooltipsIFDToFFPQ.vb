' Builds hover help for the sub-area editor's parameter controls. Each MouseEnter handler strips
' the three-character type prefix from the sender's name to get a parameter key, then reads that
' key's description, minimum and maximum from the form's lookup tables and sets them as the
' control's tooltip. The combo-box handlers also write the key and its htDef entry into txtDef.
' The list and text-box handlers leave txtDef alone and instead add a double-click hint to the
' tooltip. Every handler reads the tables on entry, so they need entries for a key before the
' pointer first reaches its control.
Option Explicit On

Imports System.Data.OleDb


Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relies on the rule that a control's name is a three-character prefix plus its parameter key,
    ''' so cboIFD yields IFD; renaming a control changes the key it looks up. Because sender is
    ''' typed Object, Name is resolved late at run time, and a name shorter than three characters
    ''' makes Substring throw.
    ''' </summary>
    Private Sub cboIFD_MouseEnter(sender As Object, e As System.EventArgs) Handles cboIFD.MouseEnter
        Dim abbrv As String = sender.Name.Substring(3)

        ' The tooltip reads description, then ": Min ", the minimum, " Max ", the maximum. With a
        ' description of D, minimum 0 and maximum 5 it shows "D: Min 0 Max 5".
        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv))
        ' txtDef is shared by all combo-box handlers and each one overwrites it, so it shows only
        ' the last combo box hovered, e.g. "IFD:" followed by htDef's entry for IFD.
        txtDef.Text = (abbrv & ":" & htDef(abbrv))

    End Sub

    Private Sub cboIFLS_MouseEnter(sender As Object, e As System.EventArgs) Handles cboIFLS.MouseEnter
        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv))
        txtDef.Text = (abbrv & ":" & htDef(abbrv))

    End Sub

    Private Sub cboIRR_MouseEnter(sender As Object, e As System.EventArgs) Handles cboIRR.MouseEnter
        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv))
        txtDef.Text = (abbrv & ":" & htDef(abbrv))

    End Sub

    Private Sub cboLM_MouseEnter(sender As Object, e As System.EventArgs) Handles cboLM.MouseEnter
        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv))
        txtDef.Text = (abbrv & ":" & htDef(abbrv))

    End Sub

    ''' <summary>
    ''' The prefix is always exactly three characters, so the four-letter key NIRR comes through
    ''' whole.
    ''' </summary>
    Private Sub cboNIRR_MouseEnter(sender As Object, e As System.EventArgs) Handles cboNIRR.MouseEnter
        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv))
        txtDef.Text = (abbrv & ":" & htDef(abbrv))

    End Sub

    Private Sub cboNVCN_MouseEnter(sender As Object, e As System.EventArgs) Handles cboNVCN.MouseEnter
        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv))
        txtDef.Text = (abbrv & ":" & htDef(abbrv))

    End Sub

    ''' <summary>
    ''' Unlike the combo boxes, list handlers set only the tooltip and leave txtDef as the last
    ''' combo box left it. The appended sentence tells users to double-click for more detail.
    ''' </summary>
    Private Sub lstINPS_MouseEnter(sender As Object, e As System.EventArgs)
        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub
    ''' <summary>
    ''' lstSNUM gives key SNUM, because Substring(3) keeps everything after the "lst" prefix.
    ''' </summary>
    Private Sub lstSNUM_MouseEnter(sender As Object, e As System.EventArgs) Handles lstSNUM.MouseEnter
        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    ''' <summary>
    ''' The text-box handlers from here on build the same tooltip as the list boxes, with the
    ''' double-click hint; txtARMN maps to key ARMN.
    ''' </summary>
    Private Sub txtARMN_MouseEnter(sender As Object, e As System.EventArgs) Handles txtARMN.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    ''' <summary>
    ''' ARMX is a separate key from ARMN, so this control gets its own description and limits from
    ''' the tables.
    ''' </summary>
    Private Sub txtARMX_MouseEnter(sender As Object, e As System.EventArgs) Handles txtARMX.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    ''' <summary>
    ''' Three-letter keys work the same way: txtBFT minus "txt" is BFT.
    ''' </summary>
    Private Sub txtBFT_MouseEnter(sender As Object, e As System.EventArgs) Handles txtBFT.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtBIR_MouseEnter(sender As Object, e As System.EventArgs) Handles txtBIR.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub
    Private Sub txtCHD_MouseEnter(sender As Object, e As System.EventArgs) Handles txtCHD.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtCHL_MouseEnter(sender As Object, e As System.EventArgs) Handles txtCHL.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtCHN_MouseEnter(sender As Object, e As System.EventArgs) Handles txtCHN.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtCHS_MouseEnter(sender As Object, e As System.EventArgs) Handles txtCHS.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtCOWW_MouseEnter(sender As Object, e As System.EventArgs) Handles txtCOWW.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    ''' <summary>
    ''' DALG and DDLG differ by one letter. Since the key comes only from the control name, a
    ''' misspelt name would read another parameter's entry or none.
    ''' </summary>
    Private Sub txtDALG_MouseEnter(sender As Object, e As System.EventArgs) Handles txtDALG.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub


    Private Sub txtDDLG_MouseEnter(sender As Object, e As System.EventArgs) Handles txtDDLG.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub
    Private Sub txtDRT_MouseEnter(sender As Object, e As System.EventArgs) Handles txtDRT.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub

    Private Sub txtEFI_MouseEnter(sender As Object, e As System.EventArgs) Handles txtEFI.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub


    Private Sub txtFDSF_MouseEnter(sender As Object, e As System.EventArgs) Handles txtFDSF.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub
    ''' <summary>
    ''' FFPQ is taken from txtFFPQ's name, so the control name after its prefix has to match the key
    ''' used when the tables were filled.
    ''' </summary>
    Private Sub txtFFPQ_MouseEnter(sender As Object, e As System.EventArgs) Handles txtFFPQ.MouseEnter

        Dim abbrv As String = sender.Name.Substring(3)

        Me.ToolTip1.SetToolTip(sender, htDescription(abbrv) & ": Min " & htMin(abbrv) & " Max " & htMax(abbrv) & ". Double-click for Parameter Detail.")

    End Sub


End Class
