' Shows a hover hint for each parameter control on the edit form: when the pointer enters one of
' the listed combo boxes or text boxes, its handler derives a parameter key from the control's
' name, builds a tooltip from the description, minimum and maximum stored under that key, and
' writes the key and its default into txtDef. Every handler reads the same four lookups,
' htDescription, htMin, htMax and htDef, so each must hold an entry for every key before the
' pointer reaches the controls. txtDef is shared by all handlers and shows the most recently
' entered control. Only the text-box tooltips add a double-click hint.
Imports System.Data.OleDb
Imports ESRI.ArcGIS.Geodatabase
Imports Microsoft.VisualBasic

Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The combo-box handlers all follow one pattern. The key comes from the control name, so
    ''' renaming cboISTA in the designer changes the lookup key to whatever follows its first three
    ''' characters.
    ''' </summary>
    Private Sub cboISTA_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboISTA.MouseEnter
        ' sender is typed Object, so .Name is resolved by late binding at run time. Substring(3)
        ' drops the three-character prefix, so "cboISTA" gives "ISTA". A name shorter than three
        ' characters would throw ArgumentOutOfRangeException.
        Dim sTmp As String = sender.Name.Substring(3)
        ' The tooltip text is rebuilt on every entry, so it reflects the lookup values at hover
        ' time. With description "X", min 0 and max 2, it reads "X: Min 0 Max 2". A lookup that
        ' yields Nothing becomes an empty string under &.
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        ' Replaces the shared txtDef text rather than appending to it, for example "ISTA:"
        ' followed by the default stored for ISTA.
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub cboISW_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboISW.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub cboITYP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboITYP.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    ''' <summary>
    ''' A three-letter key works the same way: "cboLBP" becomes "LBP", since Substring takes
    ''' everything from index 3 to the end.
    ''' </summary>
    Private Sub cboLBP_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLBP.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub cboLPD_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLPD.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub cboLPYR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLPYR.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub cboMNUL_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMNUL.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub cboNAQ_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNAQ.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub cboNUPC_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNUPC.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    ''' <summary>
    ''' This is the last combo-box handler; cboNVCN maps to the key "NVCN".
    ''' </summary>
    Private Sub cboNVCN_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNVCN.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp))
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    ''' <summary>
    ''' The text boxes share the "txt" prefix, which is also three characters, so the same
    ''' Substring(3) yields the key; "txtACW" gives "ACW".
    ''' </summary>
    Private Sub txtACW_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtACW.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ' Unlike the combo-box text, this tooltip ends with a double-click hint, for example "X:
        ' Min 0 Max 2. Double-click for Parameter Detail."
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub txtANG_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtANG.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub txtBTA_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBTA.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub txtCSLT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCSLT.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    ''' <summary>
    ''' Digits in the name are kept, so "txtCPV0" yields the key "CPV0". The lookups must hold that
    ''' exact string, trailing zero included.
    ''' </summary>
    Private Sub txtCPV0_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCPV0.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    ''' <summary>
    ''' Likewise, "txtCPH0" maps to "CPH0", a key that differs from CPV0 by one letter, so the two
    ''' controls read separate entries.
    ''' </summary>
    Private Sub txtCPH0_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCPH0.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub txtDZDN_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDZDN.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub txtDTG_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDTG.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    ''' <summary>
    ''' The handlers are not in alphabetical order. Each one is tied to its control only by its
    ''' Handles clause, so their order in the file has no effect.
    ''' </summary>
    Private Sub txtBWD_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBWD.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    Private Sub txtBXCT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBXCT.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

    ''' <summary>
    ''' "txtBYCT" yields "BYCT". Nothing in this code resets txtDef when the pointer leaves a
    ''' control, so txtDef keeps BYCT's default until another listed control is entered.
    ''' </summary>
    Private Sub txtBYCT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBYCT.MouseEnter
        Dim sTmp As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(sTmp) & ": Min " & htMin.Item(sTmp) & " Max " & htMax.Item(sTmp) & ". Double-click for Parameter Detail.")
        txtDef.Text = sTmp & ":" & htDef.Item(sTmp)
    End Sub

End Class
