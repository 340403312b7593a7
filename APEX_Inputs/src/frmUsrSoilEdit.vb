Imports System.Data.OleDb

''' <summary>
''' Edits rows of the UserSoil table. The general fields and one layer's fields are shown at a time.
''' Edits are held in ArrayParam until saved, and the table is reloaded after every save or delete.
''' </summary>
Public Class frmUsrSoilEdit

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private cnApexParam As OleDbConnection
    Public dsSolInput As DataSet
    Public adpSolInput As OleDbDataAdapter
    Public cbSolInput As OleDbCommandBuilder
    Public cmdSolInput As OleDbCommand
    Public tbSol As DataTable
    Public dsSwatInput As DataSet
    Public adpSwatInput As OleDbDataAdapter
    Public cmdSwatInput As OleDbCommand

    ''' <summary>
    ''' Each slot has two columns. Column 0 holds the value as loaded or last saved, and column 1
    ''' holds the edited value; DataChanged compares them. Slot 0 is SNAM, and slot k (k of 1 or
    ''' more) is table column k + 5. Layer L field j (j from 7 to 18) lives in slot (L - 1) * 12 +
    ''' j. For example, layer 3 uses slots 31 to 42, which are columns 36 to 47. With an upper bound
    ''' of 132, the last layer that fits is 10 (slots 115 to 126).
    ''' </summary>
    Public ArrayParam(132, 2) As String
    Public ArrayTextBox(132) As TextBox
    Public lSoil As Integer
    Public bolNewSoil As Boolean
    Public currSoilLayer As Integer

    Private m_strHelpItem As String = ""
    Private m_HelpItem As New MenuItem
    Private m_HelpItemLoc As String = ""
    Public adpSwatGDB As OleDbDataAdapter
    Public cmdSwatGDB As OleDbCommand
    Public tbRange As DataTable
    Private htMax As New Hashtable
    Private htMin As New Hashtable

    Private Sub frmUsrSoilEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)

        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cnApexParam.Open()

        'Set up variables for reading from the SOLRNG and FIELDNAME table for min and max values
        cmdSwatGDB = New OleDbCommand("SELECT * FROM soilrng ;", cnApexParam)
        cmdSwatGDB.CommandTimeout = 30

        adpSwatGDB = New OleDbDataAdapter
        adpSwatGDB.SelectCommand = cmdSwatGDB

        'Bind table to dataset
        tbRange = New DataTable()

        'Populate table
        adpSwatGDB.Fill(tbRange)

        'Dump min/max values into hashtables
        Dim iRow As Integer
        For iRow = 0 To tbRange.Rows.Count - 1
            ' Hashtable.Add throws on a repeated key, so FIELD values in soilrng must be unique. A
            ' field missing from soilrng gives Nothing, which shows as an empty min or max in the
            ' tooltips.
            htMax.Add(tbRange.Rows(iRow).Item("FIELD"), tbRange.Rows(iRow).Item("MAX_"))
            htMin.Add(tbRange.Rows(iRow).Item("FIELD"), tbRange.Rows(iRow).Item("MIN_"))
        Next
        iRow = 0


        'Flag soil as existing
        bolNewSoil = False

        'set up connection to populate table with necessary parameters for editing
        cmdSolInput = New OleDbCommand("SELECT * FROM UserSoil ORDER BY SNAM;", cnApexParam)
        cmdSolInput.CommandTimeout = 30

        adpSolInput = New OleDbDataAdapter
        adpSolInput.SelectCommand = cmdSolInput

        'bind table to dataset
        dsSolInput = New DataSet()

        'populate table
        adpSolInput.Fill(dsSolInput, "tblSol")
        tbSol = dsSolInput.Tables("tblSol")

        ' Fill soil listbox
        For iRow = 0 To tbSol.Rows.Count - 1
            ' Entries are added in row order, so a list index is also a tbSol row index. lSoil
            ' relies on this.
            lstSoils.Items.Add(tbSol.Rows(iRow).Item(3))
        Next


        txtSNAM.ReadOnly = True

        'set tooltips for user-defined soil parameters
        ToolTip1.SetToolTip(txtSNAM, "Soil name")
        ToolTip1.SetToolTip(txtNLAYERS, "Number of layers in the soil. Min " & htMin.Item("NLAYERS") & " Max " & htMax.Item("NLAYERS"))
        ToolTip1.SetToolTip(txtHYDGRP, "Soil Hydrologic Group")
        ToolTip1.SetToolTip(txtSOL_ZMX, "Maximum rooting depth of soil profile. Min " & htMin.Item("SOL_ZMX") & " Max " & htMax.Item("SOL_ZMX"))
        ToolTip1.SetToolTip(txtANION_EXCL, "Fraction of porosity (void space) from which anions are excluded. Min " & htMin.Item("ANION_EXCL") & " Max " & htMax.Item("ANION_EXCL"))
        ToolTip1.SetToolTip(txtSOL_CRK, "[OPTIONAL] Crack volume potential of soil. Min " & htMin.Item("SOL_CRK") & " Max " & htMax.Item("SOL_CRK"))
        ToolTip1.SetToolTip(txtTEXTURE, "[OPTIONAL] Texture of soil layer.")
        ' Per-layer tooltips use the layer-1 range keys and stay the same whichever layer is
        ' shown.
        ToolTip1.SetToolTip(txtSOL_Z1, "Depth from soil surface to bottom of layer. Min " & htMin.Item("SOL_Z1") & " Max " & htMax.Item("SOL_Z1"))
        ToolTip1.SetToolTip(txtSOL_BD1, "Moist bulk density. Min " & htMin.Item("SOL_BD1") & " Max " & htMax.Item("SOL_BD1"))
        ToolTip1.SetToolTip(txtSOL_AWC1, "Available water capacity of the soil layer. Min " & htMin.Item("SOL_AWC1") & " Max " & htMax.Item("SOL_AWC1"))
        ToolTip1.SetToolTip(txtSOL_CBN1, "Organic carbon content. Min " & htMin.Item("SOL_CBN1") & " Max " & htMax.Item("SOL_CBN1"))
        ToolTip1.SetToolTip(txtSOL_K1, "Saturated hydraulic conductivity. Min " & htMin.Item("SOL_K1") & " Max " & htMax.Item("SOL_K1"))
        ToolTip1.SetToolTip(txtCLAY1, "Clay content. Min " & htMin.Item("CLAY1") & " Max " & htMax.Item("CLAY1"))
        ToolTip1.SetToolTip(txtSILT1, "Silt content. Min " & htMin.Item("SILT1") & " Max " & htMax.Item("SILT1"))
        ToolTip1.SetToolTip(txtSAND1, "Sand content. Min " & htMin.Item("SAND1") & " Max " & htMax.Item("SAND1"))
        ToolTip1.SetToolTip(txtROCK1, "Rock fragment content. Min " & htMin.Item("ROCK1") & " Max " & htMax.Item("ROCK1"))
        ToolTip1.SetToolTip(txtSOL_ALB1, "Moist soil albedo. Min " & htMin.Item("SOL_ALB1") & " Max " & htMax.Item("SOL_ALB1"))
        ToolTip1.SetToolTip(txtUSLE_K1, "USLE equation soil erodibility (K) factor. Min " & htMin.Item("USLE_K1") & " Max " & htMax.Item("USLE_K1"))
        ToolTip1.SetToolTip(txtSOL_EC1, "Electrical conductivity. Min " & htMin.Item("SOL_EC1") & " Max " & htMax.Item("SOL_EC1"))

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        ' The prompt only appears when a soil is loaded. An empty name aborts the exit and leaves
        ' the form open.
        If grpComp.Enabled = True Then
            If DataChanged() Then
                If MsgBox("Values have been modified, do you want to save new values?", MsgBoxStyle.YesNo, "ArcAPEX") = MsgBoxResult.Yes Then
                    If txtSNAM.Text = "" Then
                        MsgBox("You must eneter a soil name", MsgBoxStyle.Exclamation, "ArcAPEX")
                        Exit Sub
                    Else
                        cmdSave_Click(Nothing, Nothing)
                    End If
                End If
            End If
        End If

        ' The connection opened in Load is closed only here; every other handler expects it open.
        cnApexParam.Close()
        Me.Close()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Dim ColCount As Integer
        Dim strCmd As String
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(strCmd, cnApexParam)

        'Check to see if the user just added a new soil and didn't bother to modify current soil name, if so, warn user
        If txtSNAM.Text = "New Soil" Then
            MsgBox("You must modify the default 'NewSoil' name before saving.", MsgBoxStyle.Information, "ArcAPEX")
            Exit Sub
        End If

        'Check to see if the user is adding a new soil with the same soil name as an existing soil, if so, warn user.
        For ColCount = 0 To tbSol.Rows.Count - 1
            ' The soil's own row is skipped, so saving an unchanged name is not flagged. A new soil
            ' has no row yet, so its template row (lSoil) is checked too.
            If (ColCount <> lSoil Or bolNewSoil) And tbSol.Rows(ColCount).Item("SNAM") = txtSNAM.Text Then
                MsgBox("The soil name: " & txtSNAM.Text & " already exists in the database.", MsgBoxStyle.Information, "ArcAPEX")
                txtSNAM.Text = "NewSoil"
                Exit Sub
            End If
        Next

        'Commit array of textboxes to ArrayParam array
        ArrayParam(0, 1) = ArrayTextBox(0).Text
        For ColCount = 1 To 6
            ArrayParam(ColCount, 1) = ArrayTextBox(ColCount).Text
        Next
        For ColCount = 7 To 18
            ' Boxes 7 to 18 go to the shown layer's slots. Other layers keep what was filed when
            ' the layer was switched.
            ArrayParam((currSoilLayer - 1) * 12 + ColCount, 1) = ArrayTextBox(ColCount).Text
        Next

        'Now query table for fields to update
        Dim strSnam As String = ""
        Dim strSQl As String
        Dim cntCol As Integer
        cntCol = 0
        ' Only columns whose slot differs are SET. Columns 0 to 2, 4 and 5 are never updated.
        If Not bolNewSoil Then
            If ArrayParam(0, 0) <> ArrayParam(0, 1) Then
                If cntCol = 0 Then
                    strSQl = tbSol.Columns(3).ColumnName & " = ?"
                Else
                    strSQl = strSQl & ", " & tbSol.Columns(3).ColumnName & " = ?"
                End If
                ' OleDb binds ? placeholders by position, not by name. Each parameter must be
                ' added in the same order its "= ?" is appended; the "@p" names only need to be
                ' distinct.
                cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, ArrayParam(0, 1))
                cntCol = cntCol + 1
            End If
            ' Slot k covers column k + 5, so column 6 is slot 1.
            For ColCount = 6 To tbSol.Columns.Count - 1
                If ArrayParam(ColCount - 5, 0) <> ArrayParam(ColCount - 5, 1) Then
                    If cntCol = 0 Then
                        strSQl = tbSol.Columns(ColCount).ColumnName & " = ?"
                    Else
                        strSQl = strSQl & ", " & tbSol.Columns(ColCount).ColumnName & " = ?"
                    End If
                    cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, ArrayParam(ColCount - 5, 1))
                    cntCol = cntCol + 1
                End If
            Next
        Else
            ' These are the values for columns 1 to 5 in order. Only the third, column 3 (SNAM),
            ' takes a parameter; the others are fixed. Column 0 is not in the insert list built
            ' below.
            strSQl = "'', 1, ?, '', 100 "
            cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, ArrayParam(0, 1))
            cntCol = cntCol + 1
            For ColCount = 6 To tbSol.Columns.Count - 1
                If cntCol = 0 Then
                    strSQl = " ?"
                Else
                    strSQl = strSQl & ", ?"
                End If
                cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, ArrayParam(ColCount - 5, 1))
                cntCol = cntCol + 1
            Next
        End If

        ' strSQl is never assigned when nothing changed. VB treats a Nothing string as equal to
        ' "", so this test catches the no-edit case.
        If strSQl = "" Then
            strCmd = ""
            MsgBox("No parameters were edited since last save!", MsgBoxStyle.Information, "ArcAPEX")
            Exit Sub
        Else
            If Not bolNewSoil Then
                strSnam = " WHERE SNAM = ?"
                ' The WHERE matches the name as loaded (slot 0, column 0), so a renamed soil is
                ' still found. This parameter is added last because its ? comes last in the
                ' command.
                cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, ArrayParam(0, 0))
                strCmd = "UPDATE UserSoil SET " & strSQl & strSnam & ";"
            Else
                strCmd = "INSERT INTO UserSoil (" & tbSol.Columns(1).ColumnName
                For ColCount = 2 To tbSol.Columns.Count - 1
                    strCmd = strCmd & ", " & tbSol.Columns(ColCount).ColumnName
                Next
                ' The SELECT of a constant list supplies one value per column, from column 1 to
                ' Count - 1.
                strCmd = strCmd & ") SELECT " & strSQl & ";"
            End If
        End If

        'Now execute edits
        cmd.CommandText = strCmd
        cmd.ExecuteNonQuery()

        'Reload table, this accomplishes two goals n one!  First, it reloads the table in case there was a parameter modified
        'AND it regenerates the index values from 1 to x
        adpSolInput = New OleDbDataAdapter
        adpSolInput.SelectCommand = cmdSolInput

        'bind table to dataset
        dsSolInput = New DataSet()

        'populate table
        adpSolInput.Fill(dsSolInput, "tblSol")
        tbSol = dsSolInput.Tables("tblSol")

        'Reload soil index for current soil so things don't get messed up as soil index changes with new and old soils inserted!
        For ColCount = 0 To tbSol.Rows.Count - 1
            ' The reload is sorted by SNAM, so a saved or new soil can land at another row index,
            ' and lSoil is found again by name. If no row matches, lSoil keeps its old value.
            If tbSol.Rows(ColCount).Item("SNAM") = txtSNAM.Text Then
                lSoil = ColCount
                Exit For
            End If
        Next

        'Commit current values to text boxes?  Really not required?
        Dim TxBox As New TextBox
        TxBox.Text = tbSol.Rows(lSoil).Item(3)
        ' Both columns get the stored values, so DataChanged reports no change after a save.
        ' Assigning through a TextBox turns each field into text the same way the form's boxes do.
        ArrayParam(0, 0) = TxBox.Text 'Commit current values to array
        ArrayParam(0, 1) = TxBox.Text
        For ColCount = 6 To tbSol.Columns.Count - 1
            TxBox.Text = tbSol.Rows(lSoil).Item(ColCount)
            ArrayParam(ColCount - 5, 0) = TxBox.Text  'Commit current values to array
            ArrayParam(ColCount - 5, 1) = TxBox.Text
        Next

        bolNewSoil = False

        'Populate listBox
        txtSNAM.ReadOnly = True
        lstSoils.Items.Clear()
        For ColCount = 0 To tbSol.Rows.Count - 1
            lstSoils.Items.Add(tbSol.Rows(ColCount).Item(3))
        Next
        MsgBox("Edits Saved!", MsgBoxStyle.Information, "ArcAPEX")
    End Sub

    Private Sub cboLayer_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLayer.SelectedValueChanged
        'Commit current layer to array
        Dim ColCount As Integer
        'Set current layer to writing array
        For ColCount = 7 To 18
            ' This must run before currSoilLayer changes. It files the boxes under the layer being
            ' left, then loads the chosen layer. The chosen layer must be between 1 and 10 to stay
            ' inside ArrayParam.
            ArrayParam((currSoilLayer - 1) * 12 + ColCount, 1) = ArrayTextBox(ColCount).Text
        Next
        'Write to current layer to textbox from array
        Dim currLayerSelect As Integer
        currLayerSelect = Val(cboLayer.Text)
        For ColCount = 7 To 18
            ArrayTextBox(ColCount).Text = ArrayParam((currLayerSelect - 1) * 12 + ColCount, 1)
        Next
        'Now update current soil layer
        currSoilLayer = currLayerSelect
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Dim ColCount As Integer
        ' This restores from row lSoil. For a new soil that is the template row, so the name
        ' reverts to the template's name.
        ArrayTextBox(0).Text = tbSol.Rows(lSoil).Item(3)
        For ColCount = 1 To 6
            ArrayTextBox(ColCount).Text = tbSol.Rows(lSoil).Item(ColCount + 5)
        Next

        'Now write layer vales to textbox
        For ColCount = 7 To 18
            ' Column (layer - 1) * 12 + j + 5. For example, layer 2 field 7 (SOL_Z) is column 24.
            ArrayTextBox(ColCount).Text = tbSol.Rows(lSoil).Item((currSoilLayer - 1) * 12 + (ColCount + 5))
        Next

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtNLAYERS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNLAYERS.Leave
        Dim ColCount As Integer
        ' NLAYERS reaches ArrayParam only at the next WriteCurrent or save. The layer list is
        ' rebuilt as 1 to Val(NLAYERS) and is empty when the text is not numeric.
        ApexInputFunctions.InpuValidation_Leave(sender, htMax, htMin, tbSol)

        'Update combo box
        cboLayer.Items.Clear()
        For ColCount = 1 To Val(txtNLAYERS.Text)
            cboLayer.Items.Add(ColCount)
        Next
    End Sub

    Private Sub txtSOL_ZMX_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_ZMX.Leave
        ' The stored value of this soil's column is passed to validation along with the ranges.
        ' WriteCurrent afterwards records whatever the box holds once validation is done.
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_ZMX"))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtANION_EXCL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANION_EXCL.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("ANION_EXCL"))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_CRK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_CRK.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_CRK"))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_Z1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_Z1.Leave
        ' The column name carries the shown layer number; for example, layer 3 checks against
        ' SOL_Z3. DataRow.Item throws for an unknown column, so every layer up to NLAYERS needs
        ' such a column.
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_Z" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_BD1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_BD1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_BD" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_AWC1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_AWC1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_AWC" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_CBN1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_CBN1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_CBN" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_K1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_K1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_K" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtCLAY1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCLAY1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("CLAY" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSILT1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSILT1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SILT" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSAND1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSAND1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SAND" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtROCK1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtROCK1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("ROCK" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_ALB1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_ALB1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_ALB" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtUSLE_K1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUSLE_K1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("USLE_K" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSOL_EC1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOL_EC1.Leave
        ApexInputFunctions.InpuValidation_DatabaseLeave(sender, htMax, htMin, tbSol.Rows(lSoil).Item("SOL_EC" & currSoilLayer))

        'Commit current values to array
        WriteCurrent()
    End Sub

    Private Sub txtSNAM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSNAM.Leave
        ' Any runtime error in this handler ends in the ValueError message and a cancel that
        ' reloads the stored values.
        On Error GoTo ValueError
        If txtSNAM.Text = "" Then
            MsgBox("You must eneter a soil name.", MsgBoxStyle.Exclamation, "ArcAPEX")
            ' For an existing soil this restores its stored name; for a new soil, the template's
            ' name.
            cmdCancel_Click(Nothing, Nothing)
        End If

        'Commit current values to array
        WriteCurrent()

        Exit Sub
ValueError:
        MsgBox("Value eneterd is invalid ... see tooltip for valid values", MsgBoxStyle.Exclamation, "ArcAPEX")
        cmdCancel_Click(Nothing, Nothing)
    End Sub

    Private Sub txtTEXTURE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTEXTURE.Leave
        On Error GoTo ValueError
        If txtTEXTURE.Text = "" Then
            MsgBox("You must eneter a soil texture.", MsgBoxStyle.Exclamation, "ArcAPEX")
            cmdCancel_Click(Nothing, Nothing)
        End If

        'Commit current values to array
        WriteCurrent()

        Exit Sub
ValueError:
        MsgBox("Value eneterd is invalid ... see tooltip for valid values", MsgBoxStyle.Exclamation, "ArcAPEX")
        cmdCancel_Click(Nothing, Nothing)
    End Sub

    Private Sub txtHYDGRP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHYDGRP.Leave
        On Error GoTo ValueError
        ' Empty text is rejected too. Anything other than one of these four exact strings is
        ' rolled back.
        If txtHYDGRP.Text <> "A" And txtHYDGRP.Text <> "B" And txtHYDGRP.Text <> "C" And txtHYDGRP.Text <> "D" Then
            MsgBox("Hydro group must be A, B, C, or D.", MsgBoxStyle.Exclamation, "ArcAPEX")
            cmdCancel_Click(Nothing, Nothing)
        End If

        'Commit current values to array
        WriteCurrent()

        Exit Sub
ValueError:
        MsgBox("Value eneterd is invalid ... see tooltip for valid values", MsgBoxStyle.Exclamation, "ArcAPEX")
        cmdCancel_Click(Nothing, Nothing)
    End Sub

    Private Sub lstSoils_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSoils.SelectedValueChanged
        Dim iSel As Integer
        Dim strSel As String
        Dim ColCount As Integer

        'Write current data to array if changed is true
        iSel = lstSoils.SelectedIndex
        strSel = lstSoils.SelectedItem
        ' This is set before the selection check, so the layer box reads 1 even when the list has
        ' been cleared.
        cboLayer.Text = 1

        ' A cleared list reports index -1. This guard keeps Items.Clear in save and delete from
        ' reloading a row.
        If iSel <> -1 Then
            'Write out current soil name  to array, the last place in the array (col 2) will hold the new name
            If DataChanged() Then
                If MsgBox("Values have been modified, do you want to save new values?", MsgBoxStyle.YesNo, "ArcAPEX") = MsgBoxResult.Yes Then
                    cmdSave_Click(Nothing, Nothing)
                    ' Save reloads the list sorted by name, so the soil clicked is found again by name.
                    iSel = lstSoils.Items.IndexOf(strSel)
                End If
            End If
            lSoil = iSel

            'Define reference values and populate text boxes
            txtSNAM.Text = tbSol.Rows(lSoil).Item(3)
            txtNLAYERS.Text = tbSol.Rows(lSoil).Item(6)
            txtHYDGRP.Text = tbSol.Rows(lSoil).Item(7)
            txtSOL_ZMX.Text = tbSol.Rows(lSoil).Item(8)
            txtANION_EXCL.Text = tbSol.Rows(lSoil).Item(9)
            txtSOL_CRK.Text = tbSol.Rows(lSoil).Item(10)
            txtTEXTURE.Text = tbSol.Rows(lSoil).Item(11)

            txtSOL_Z1.Text = tbSol.Rows(lSoil).Item(12)
            txtSOL_BD1.Text = tbSol.Rows(lSoil).Item(13)
            txtSOL_AWC1.Text = tbSol.Rows(lSoil).Item(14)
            txtSOL_K1.Text = tbSol.Rows(lSoil).Item(15)
            txtSOL_CBN1.Text = tbSol.Rows(lSoil).Item(16)
            txtCLAY1.Text = tbSol.Rows(lSoil).Item(17)
            txtSILT1.Text = tbSol.Rows(lSoil).Item(18)
            txtSAND1.Text = tbSol.Rows(lSoil).Item(19)
            txtROCK1.Text = tbSol.Rows(lSoil).Item(20)
            txtSOL_ALB1.Text = tbSol.Rows(lSoil).Item(21)
            txtUSLE_K1.Text = tbSol.Rows(lSoil).Item(22)
            txtSOL_EC1.Text = tbSol.Rows(lSoil).Item(23)

            currSoilLayer = 1


            ' ArrayTextBox(k) must show the column slot k maps to for layer 1 (column k + 5). For
            ' example, ArrayTextBox(10) is txtSOL_K1 and shows column 15.
            ArrayTextBox(0) = txtSNAM
            ArrayTextBox(1) = txtNLAYERS
            ArrayTextBox(2) = txtHYDGRP
            ArrayTextBox(3) = txtSOL_ZMX
            ArrayTextBox(4) = txtANION_EXCL
            ArrayTextBox(5) = txtSOL_CRK
            ArrayTextBox(6) = txtTEXTURE

            ArrayTextBox(7) = txtSOL_Z1
            ArrayTextBox(8) = txtSOL_BD1
            ArrayTextBox(9) = txtSOL_AWC1
            ArrayTextBox(10) = txtSOL_K1
            ArrayTextBox(11) = txtSOL_CBN1
            ArrayTextBox(12) = txtCLAY1
            ArrayTextBox(13) = txtSILT1
            ArrayTextBox(14) = txtSAND1
            ArrayTextBox(15) = txtROCK1
            ArrayTextBox(16) = txtSOL_ALB1
            ArrayTextBox(17) = txtUSLE_K1

            ArrayTextBox(18) = txtSOL_EC1

            Dim TxBox As New TextBox
            TxBox.Text = tbSol.Rows(lSoil).Item(3)
            ArrayParam(0, 0) = TxBox.Text  'Commit current values to array
            ArrayParam(0, 1) = TxBox.Text
            For ColCount = 6 To tbSol.Columns.Count - 1
                TxBox.Text = tbSol.Rows(lSoil).Item(ColCount)
                ArrayParam(ColCount - 5, 0) = TxBox.Text  'Commit current values to array
                ArrayParam(ColCount - 5, 1) = TxBox.Text
            Next

            'repopulate layer combo box
            cboLayer.Items.Clear()
            For ColCount = 1 To Val(txtNLAYERS.Text)
                cboLayer.Items.Add(ColCount)
            Next

            'Enable buttons since user has now selected a soil
            grpComp.Enabled = True
            grpLayer.Enabled = True
            cmdSave.Enabled = True
            cmdCancel.Enabled = True

            If lstSoils.SelectedItems.Count > 0 Then
                cmdDelete.Enabled = True
            Else
                cmdDelete.Enabled = False
            End If

            'Disable name textbox since user can't changes name of a soil here
            txtSNAM.ReadOnly = True
            ' A stored soil is shown now, so a new soil not saved is dropped and Save updates this one.
            bolNewSoil = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True when any slot's edited value differs from its stored value, or when a new soil
    ''' is being entered.
    ''' </summary>
    Public Function DataChanged() As Boolean
        Dim ColCount As Integer
        Dim bolChange As Boolean
        bolChange = False
        For ColCount = 0 To 131
            If ArrayParam(ColCount, 0) <> ArrayParam(ColCount, 1) Then
                bolChange = True
            End If
        Next
        ' An unlocked name box means a new soil is being entered. This counts as a change even
        ' when no slot differs.
        If txtSNAM.ReadOnly = False Then
            bolChange = True
        End If
        DataChanged = bolChange
    End Function

    ''' <summary>
    ''' Copies the boxes into column 1 of ArrayParam. The layer boxes go to the slots of the shown
    ''' layer only.
    ''' </summary>
    Public Sub WriteCurrent()
        'Commit current values to array
        Dim ColCount As Integer
        ArrayParam(0, 1) = ArrayTextBox(0).Text
        For ColCount = 1 To 6
            ArrayParam(ColCount, 1) = ArrayTextBox(ColCount).Text
        Next
        For ColCount = 7 To 18
            ArrayParam((currSoilLayer - 1) * 12 + ColCount, 1) = ArrayTextBox(ColCount).Text
        Next
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim TxBox As New TextBox
        Dim ColCount As Integer

        'Write out current soil name to array and potential new name
        If DataChanged() Then
            If MsgBox("Values have been modified, do you want to save new values?", MsgBoxStyle.YesNo, "ArcAPEX") = MsgBoxResult.Yes Then
                cmdSave_Click(Nothing, Nothing)
            End If
        End If

        ' The template is the selected soil, or row 0 if nothing is selected. An empty table has
        ' no row 0, so the lookup below fails.
        If lstSoils.SelectedItems.Count = 0 Then 'user selected nothing
            lSoil = 0
        Else
            lSoil = lstSoils.SelectedIndex
        End If

        ' The layer box goes back to 1 before the boxes are filled: its change handler loads layer 1
        ' of the soil shown into the layer boxes.
        cboLayer.Text = 1

        'Populate textboxes
        txtSNAM.Text = "New Soil"
        txtNLAYERS.Text = tbSol.Rows(lSoil).Item(6)
        txtHYDGRP.Text = tbSol.Rows(lSoil).Item(7)
        txtSOL_ZMX.Text = tbSol.Rows(lSoil).Item(8)
        txtANION_EXCL.Text = tbSol.Rows(lSoil).Item(9)
        txtSOL_CRK.Text = tbSol.Rows(lSoil).Item(10)
        txtTEXTURE.Text = tbSol.Rows(lSoil).Item(11)
        txtSOL_Z1.Text = tbSol.Rows(lSoil).Item(12)
        txtSOL_BD1.Text = tbSol.Rows(lSoil).Item(13)
        txtSOL_AWC1.Text = tbSol.Rows(lSoil).Item(14)
        txtSOL_K1.Text = tbSol.Rows(lSoil).Item(15)
        txtSOL_CBN1.Text = tbSol.Rows(lSoil).Item(16)
        txtCLAY1.Text = tbSol.Rows(lSoil).Item(17)
        txtSILT1.Text = tbSol.Rows(lSoil).Item(18)
        txtSAND1.Text = tbSol.Rows(lSoil).Item(19)
        txtROCK1.Text = tbSol.Rows(lSoil).Item(20)
        txtSOL_ALB1.Text = tbSol.Rows(lSoil).Item(21)
        txtUSLE_K1.Text = tbSol.Rows(lSoil).Item(22)
        txtSOL_EC1.Text = tbSol.Rows(lSoil).Item(23)
        currSoilLayer = 1

        'Load controls into control array
        ArrayTextBox(0) = txtSNAM
        ArrayTextBox(1) = txtNLAYERS
        ArrayTextBox(2) = txtHYDGRP
        ArrayTextBox(3) = txtSOL_ZMX
        ArrayTextBox(4) = txtANION_EXCL
        ArrayTextBox(5) = txtSOL_CRK
        ArrayTextBox(6) = txtTEXTURE

        ArrayTextBox(7) = txtSOL_Z1
        ArrayTextBox(8) = txtSOL_BD1
        ArrayTextBox(9) = txtSOL_AWC1
        ArrayTextBox(10) = txtSOL_K1
        ArrayTextBox(11) = txtSOL_CBN1
        ArrayTextBox(12) = txtCLAY1
        ArrayTextBox(13) = txtSILT1
        ArrayTextBox(14) = txtSAND1
        ArrayTextBox(15) = txtROCK1
        ArrayTextBox(16) = txtSOL_ALB1
        ArrayTextBox(17) = txtUSLE_K1

        ArrayTextBox(18) = txtSOL_EC1

        TxBox.Text = tbSol.Rows(lSoil).Item(3)
        ' Slot 0 keeps the template's name in both columns while the box shows "New Soil". The
        ' insert reads the name from the box at save time.
        ArrayParam(0, 0) = TxBox.Text  'Commit current values to array
        ArrayParam(0, 1) = TxBox.Text
        For ColCount = 6 To tbSol.Columns.Count - 1
            TxBox.Text = tbSol.Rows(lSoil).Item(ColCount)
            ArrayParam(ColCount - 5, 0) = TxBox.Text  'Commit current values to array
            ArrayParam(ColCount - 5, 1) = TxBox.Text
        Next

        'Load comboBox
        cboLayer.Items.Clear()
        For ColCount = 1 To Val(txtNLAYERS.Text)
            cboLayer.Items.Add(ColCount)
        Next

        'Reset newsoil flag
        bolNewSoil = True
        ' Unlocking the name box is what makes DataChanged report the unsaved new soil.
        txtSNAM.ReadOnly = False

        'Enable buttons since user has now selected a soil
        grpComp.Enabled = True
        grpLayer.Enabled = True
        cmdSave.Enabled = True
        cmdCancel.Enabled = True
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim strCmd As String
        Dim cmd As OleDbCommand
        Dim ColCount As Integer
        cmd = New OleDbCommand(strCmd, cnApexParam)
        strCmd = "DELETE FROM usersoil WHERE SNAM = ?;"
        ' Every row with the shown name is deleted. Appending "" turns a missing selection into an
        ' empty string.
        cmd.Parameters.AddWithValue("@SNAM", lstSoils.SelectedItem & "")

        cmd.CommandText = strCmd
        cmd.ExecuteNonQuery()

        adpSolInput = New OleDbDataAdapter
        adpSolInput.SelectCommand = cmdSolInput

        'bind table to dataset
        dsSolInput = New DataSet()

        'populate table
        adpSolInput.Fill(dsSolInput, "tblSol")
        tbSol = dsSolInput.Tables("tblSol")

        'Populate listbox
        lstSoils.Items.Clear()
        For ColCount = 0 To tbSol.Rows.Count - 1
            lstSoils.Items.Add(tbSol.Rows(ColCount).Item(3))
        Next

        'Disable buttons and flags
        grpComp.Enabled = False
        grpLayer.Enabled = False
        cmdSave.Enabled = False
        cmdCancel.Enabled = False
        cmdDelete.Enabled = False
        lSoil = 0
        txtSNAM.ReadOnly = True
        ' Selecting row 0 raises lstSoils_SelectedValueChanged, which loads that soil and
        ' re-enables the controls just disabled.
        If lstSoils.Items.Count > 0 Then
            lstSoils.SelectedIndex = 0
        End If
    End Sub

End Class
