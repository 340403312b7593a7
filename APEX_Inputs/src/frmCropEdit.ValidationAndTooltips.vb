' Field checks and hover help for the crop editing form, attached to individual text boxes through
' Handles clauses. Each Leave handler drops the first three characters of the control's name to
' get a key, reads the column of that name from the row the bsCrop binding source currently points
' at, and hands the control, the htMax and htMin tables and that stored value to
' ApexInputFunctions.InputValidation_Database. Each MouseEnter handler uses the same key to build
' a tooltip from htDescription, htMin and htMax. Every handler therefore relies on the text after
' the prefix matching both a column name and the hash table keys.
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.DataSourcesGDB

Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' For txtPPLP1 the key is PPLP1, so the bound row must have a PPLP1 column; looking up a
    ''' column that does not exist raises an exception.
    ''' </summary>
    Private Sub txtPPLP1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPPLP1.Leave
        ' Current is cast to DataRowView, so the binding source must have a current row backed by
        ' a DataView; without one drContent is Nothing and the lookup below cannot run.
        Dim drContent As DataRowView = bsCrop.Current
        ' sender is typed Object, so Name is resolved late, at run time; Convert.ToString accepts
        ' a DBNull cell without throwing.
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ' Arguments go in the order control, max table, min table, stored value; swapping htMax
        ' and htMin here would hand the helper reversed limits.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    ''' <summary>
    ''' Key PPLP2: the trailing digit stays part of the column name, since only the leading three
    ''' characters are removed.
    ''' </summary>
    Private Sub txtPPLP2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPPLP2.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    ''' <summary>
    ''' Key PRYF; a four-letter column keeps all four letters.
    ''' </summary>
    Private Sub txtPRYF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPRYF.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtPRYG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPRYG.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    ''' <summary>
    ''' Key PST: a three-letter column works the same way, six characters of control name minus
    ''' three.
    ''' </summary>
    Private Sub txtPST_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPST.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    Private Sub txtRBMD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRBMD.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    Private Sub txtRDMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRDMX.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtRLAD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRLAD.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    ''' <summary>
    ''' Key RWPC1. The key comes from the control's Name, not from the method name, so a copied
    ''' handler must have its Handles clause pointed at the right control.
    ''' </summary>
    Private Sub txtRWPC1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRWPC1.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtRWPC2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRWPC2.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    Private Sub txtSDW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSDW.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtSTX1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTX1.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtSTX2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSTX2.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    Private Sub txtTBS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTBS.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    ''' <summary>
    ''' Key TOP; the row value is read again on every Leave, so it reflects whatever row bsCrop is
    ''' on at that moment.
    ''' </summary>
    Private Sub txtTOP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTOP.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtVPD2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVPD2.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtVPTH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVPTH.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    ''' <summary>
    ''' Key WA: two letters are enough, because Substring(3) only needs the name to have at least
    ''' three characters.
    ''' </summary>
    Private Sub txtWA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWA.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtWAC2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWAC2.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtWAVP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWAVP.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    Private Sub txtWCY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWCY.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    Private Sub txtWSYF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWSYF.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub
    ''' <summary>
    ''' Every Leave handler here shares the same body, so a change to the lookup or the helper call
    ''' has to be repeated in each one.
    ''' </summary>
    Private Sub txtWUB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWUB.Leave
        Dim drContent As DataRowView = bsCrop.Current
        Dim strName As String = Convert.ToString(drContent.Item(sender.Name.Substring(3)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strName)
    End Sub

    ''' <summary>
    ''' Runs each time the pointer enters the box, so the text is rebuilt from the tables at that
    ''' moment and SetToolTip replaces any earlier text for this control; for txtALT the key is ALT.
    ''' </summary>
    Private Sub txtALT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtALT.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ' Hashtable.Item returns Nothing for an absent key and & treats Nothing as empty, so a
        ' missing entry leaves a gap in the text instead of throwing. Example: with a description,
        ' min 0 and max 100 stored under ALT, the text reads the description, then ": Min 0 Max
        ' 100. Double-click for Parameter Detail."
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")

    End Sub

    ''' <summary>
    ''' Key BK1; the same htMin and htMax tables feed validation in the Leave handlers, so the range
    ''' shown on hover is the one validation receives.
    ''' </summary>
    Private Sub txtBK1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBK1.MouseEnter
        Dim strName As String = sender.Name.Substring(3)
        ToolTip1.SetToolTip(sender, htDescription.Item(strName) & ": Min " & htMin.Item(strName) & " Max " & htMax.Item(strName) & ". Double-click for Parameter Detail.")


    End Sub

End Class
