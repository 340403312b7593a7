Imports System.Data.OleDb

Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form


#Region "Control Specific Event Handeler"

    Private Sub txtIOX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIOX.Leave
        ' Requires a current row. With an empty bsCont, Current is Nothing and the next line
        ' fails.
        Dim rowview As DataRowView = bsCont.Current
        ' The control name minus its three-letter prefix must equal a column of the bound table,
        ' or Item throws. What is passed on as sParamName is that column's value in the current
        ' row, not the column name.
        Dim sParamName As String = Convert.ToString(rowview.Item(sender.Name.Substring(3))) 'Removes "txt" from beginning of text box name to obtain a parameter name

        ' Validation runs on Leave, after the user has finished typing, so partial values are
        ' never checked.
        InputValidation_Database(sender, htMax, htMin, sParamName)

    End Sub
    Private Sub txtIOX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIOX.MouseEnter
        ' Late-bound access to Name, so this works for any sender but is checked only at run time.
        ' For example, "txtIPRK" gives "IPRK".
        Dim sName As String = sender.Name.Substring(3)
        ' A key missing from a Hashtable returns Nothing, which joins as an empty string. The
        ' tooltip then reads ": Min  Max ." and does not raise an error.
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub

    Private Sub txtIDNT_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDNT.DoubleClick
        ' Shows the same text as hovering does, so double-click also works where the tooltip was
        ' not noticed.
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub
    Private Sub txtIDNT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDNT.Leave
        Dim rowview As DataRowView = bsCont.Current
        Dim sParamName As String = Convert.ToString(rowview.Item(sender.Name.Substring(3))) 'Removes "txt" from beginning of text box name to obtain a parameter name

        InputValidation_Database(sender, htMax, htMin, sParamName)

    End Sub
    Private Sub txtIDNT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIDNT.MouseEnter
        Dim sName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub
    Private Sub txtIAZM_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAZM.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub
    Private Sub txtIAZM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAZM.Leave
        Dim rowview As DataRowView = bsCont.Current
        Dim sParamName As String = Convert.ToString(rowview.Item(sender.Name.Substring(3))) 'Removes "txt" from beginning of text box name to obtain a parameter name

        InputValidation_Database(sender, htMax, htMin, sParamName)

    End Sub
    Private Sub txtIAZM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIAZM.MouseEnter
        Dim sName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub
    Private Sub cboIHRD_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIHRD.MouseEnter
        ' "cbo" is also three letters, so the same Substring(3) rule gives "IHRD" here.
        Dim sName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub
    Private Sub cboIPAT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIPAT.MouseEnter
        Dim sName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub
    Private Sub txtIPRK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPRK.Leave
        Dim rowview As DataRowView = bsCont.Current
        Dim sParamName As String = Convert.ToString(rowview.Item(sender.Name.Substring(3))) 'Removes "txt" from beginning of text box name to obtain a parameter name

        InputValidation_Database(sender, htMax, htMin, sParamName)

    End Sub
    Private Sub txtIPRK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPRK.MouseEnter
        Dim sName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub
    Private Sub txtIPRK_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPRK.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub
    Private Sub txtNTV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNTV.Leave
        Dim rowview As DataRowView = bsCont.Current
        Dim sParamName As String = Convert.ToString(rowview.Item(sender.Name.Substring(3))) 'Removes "txt" from beginning of text box name to obtain a parameter name

        InputValidation_Database(sender, htMax, htMin, sParamName)

    End Sub
    Private Sub txtNTV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNTV.MouseEnter
        Dim sName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub
    Private Sub txtNTV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNTV.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub
    Private Sub txtICP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtICP.Leave
        Dim rowview As DataRowView = bsCont.Current
        Dim sParamName As String = Convert.ToString(rowview.Item(sender.Name.Substring(3))) 'Removes "txt" from beginning of text box name to obtain a parameter name

        InputValidation_Database(sender, htMax, htMin, sParamName)

    End Sub
    Private Sub txtICP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtICP.MouseEnter
        Dim sName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription(sName) & ": Min " & _
                            htMin(sName) & " Max " & _
                            htMax(sName) & ". Double-click for Parameter Detail.")
        'ALWAYS Include this line to display help associated with the current text box
        txtDef.Text = sName & ":" & htDef(sName)
    End Sub
    Private Sub txtICP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtICP.DoubleClick
        Dim sName As String = sender.Name.Substring(3)
        txtDef.Text = sName & ":" & htDef(sName)

    End Sub


#End Region

End Class
