Imports System.Data.OleDb
Imports ESRI.ArcGIS.Geodatabase

Partial Public Class frmCropEdit
    Inherits System.Windows.Forms.Form

    Private Sub frmCropEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill opens this shared connection when it is closed and closes it again, so it is never
        ' held open between calls.
        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        daCrop = New dsApexDbTableAdapters.tblCROPCOMTableAdapter()
        daCrop.Connection = cnApexParam
        ' The list and every text box share this BindingSource, so choosing a crop in the list
        ' moves all fields to that row.
        bsCrop = New BindingSource(dsApexDb, "tblCROPCOM")

        ' The table must be filled before the seed is read below.
        daCrop.Fill(dsApexDb.tblCROPCOM)

        ' Identify the highest CNUM in the tblCROPCOM
        Dim drCrop() As DataRow
        drCrop = dsApexDb.tblCROPCOM.Select("CNUM >= 0", "CNUM ASC")
        ' Rows are sorted by CNUM, so the last one has the highest CNUM, and that row's first
        ' column becomes the auto-increment seed for rows added later. For example, CNUMs 1, 4 and
        ' 9 seed from the 9 row. If no row has CNUM >= 0, the seed stays as it is.
        If drCrop.Length > 0 Then dsApexDb.tblCROPCOM.CNUMColumn.AutoIncrementSeed = drCrop(drCrop.Length - 1).Item(0)

        lstCROPNAME.DataSource = bsCrop
        lstCROPNAME.DisplayMember = "CROPNAME"

        ' Bind the crop fields to the controls on the form.
        ' Control names follow the field names.
        lstCROPNAME.DataBindings.Add("Text", bsCrop, "CROPNAME")
        txtCNUM.DataBindings.Add("Text", bsCrop, "CNUM")
        txtCPNM.DataBindings.Add("Text", bsCrop, "CPNM")
        txtWA.DataBindings.Add("Text", bsCrop, "WA")
        txtHI.DataBindings.Add("Text", bsCrop, "HI")
        txtTOP.DataBindings.Add("Text", bsCrop, "TOP")
        txtTBS.DataBindings.Add("Text", bsCrop, "TBS")
        txtDMLA.DataBindings.Add("Text", bsCrop, "DMLA")
        txtDLAI.DataBindings.Add("Text", bsCrop, "DLAI")
        txtDLAP1.DataBindings.Add("Text", bsCrop, "DLAP1")
        txtDLAP2.DataBindings.Add("Text", bsCrop, "DLAP2")
        txtRLAD.DataBindings.Add("Text", bsCrop, "RLAD")
        txtRBMD.DataBindings.Add("Text", bsCrop, "RBMD")
        txtALT.DataBindings.Add("Text", bsCrop, "ALT")
        txtGSI.DataBindings.Add("Text", bsCrop, "GSI")
        txtCAF.DataBindings.Add("Text", bsCrop, "CAF")
        txtSDW.DataBindings.Add("Text", bsCrop, "SDW")
        txtHMX.DataBindings.Add("Text", bsCrop, "HMX")
        txtRDMX.DataBindings.Add("Text", bsCrop, "RDMX")
        txtWAC2.DataBindings.Add("Text", bsCrop, "WAC2")
        txtCNY.DataBindings.Add("Text", bsCrop, "CNY")
        txtCPY.DataBindings.Add("Text", bsCrop, "CPY")
        txtCKY.DataBindings.Add("Text", bsCrop, "CKY")
        txtWSYF.DataBindings.Add("Text", bsCrop, "WSYF")
        txtPST.DataBindings.Add("Text", bsCrop, "PST")
        txtCOSD.DataBindings.Add("Text", bsCrop, "COSD")
        txtPRYG.DataBindings.Add("Text", bsCrop, "PRYG")
        txtPRYF.DataBindings.Add("Text", bsCrop, "PRYF")
        txtWCY.DataBindings.Add("Text", bsCrop, "WCY")
        txtBN1.DataBindings.Add("Text", bsCrop, "BN1")
        txtBN2.DataBindings.Add("Text", bsCrop, "BN2")
        txtBN3.DataBindings.Add("Text", bsCrop, "BN3")
        txtBP1.DataBindings.Add("Text", bsCrop, "BP1")
        txtBP2.DataBindings.Add("Text", bsCrop, "BP2")
        txtBP3.DataBindings.Add("Text", bsCrop, "BP3")
        txtBK1.DataBindings.Add("Text", bsCrop, "BK1")
        txtBK2.DataBindings.Add("Text", bsCrop, "BK2")
        txtBK3.DataBindings.Add("Text", bsCrop, "BK3")
        txtBW1.DataBindings.Add("Text", bsCrop, "BW1")
        txtBW2.DataBindings.Add("Text", bsCrop, "BW2")
        txtBW3.DataBindings.Add("Text", bsCrop, "BW3")
        txtIDC.DataBindings.Add("Text", bsCrop, "IDC")
        txtFRST1.DataBindings.Add("Text", bsCrop, "FRST1")
        txtFRST2.DataBindings.Add("Text", bsCrop, "FRST2")
        txtWAVP.DataBindings.Add("Text", bsCrop, "WAVP")
        txtVPTH.DataBindings.Add("Text", bsCrop, "VPTH")
        txtVPD2.DataBindings.Add("Text", bsCrop, "VPD2")
        txtRWPC1.DataBindings.Add("Text", bsCrop, "RWPC1")
        txtRWPC2.DataBindings.Add("Text", bsCrop, "RWPC2")
        txtGMHU.DataBindings.Add("Text", bsCrop, "GMHU")
        txtPPLP1.DataBindings.Add("Text", bsCrop, "PPLP1")
        txtPPLP2.DataBindings.Add("Text", bsCrop, "PPLP2")
        txtSTX1.DataBindings.Add("Text", bsCrop, "STX1")
        txtSTX2.DataBindings.Add("Text", bsCrop, "STX2")
        txtBLG1.DataBindings.Add("Text", bsCrop, "BLG1")
        txtBLG2.DataBindings.Add("Text", bsCrop, "BLG2")
        txtWUB.DataBindings.Add("Text", bsCrop, "WUB")
        txtFTO.DataBindings.Add("Text", bsCrop, "FTO")
        txtFLT.DataBindings.Add("Text", bsCrop, "FLT")
        txtOPS_NAME.DataBindings.Add("Text", bsCrop, "OPS_NAME")

        'Fill the data table with the APEX default values
        daCropDef = New dsApexDbTableAdapters.tblCROP_DefTableAdapter
        daCropDef.Connection = cnApexParam
        ' The default table supplies the MIN, MAX, Description and Def lookups that the validation
        ' uses.
        daCropDef.Fill(dsApexDb.tblCROP_Def)

        Dim intCrop As Integer
        'Fill the hash tables with the APEX min and max values for future use
        For intCrop = 0 To dsApexDb.tblCROP_Def.Rows.Count - 1
            ' Hashtable.Add throws on a duplicate or null key, so every Parameter in tblCROP_Def
            ' must be present and unique. The four tables share the same keys.
            htMax.Add(dsApexDb.tblCROP_Def.Rows(intCrop).Item("Parameter"), dsApexDb.tblCROP_Def.Rows(intCrop).Item("MAX"))
            htMin.Add(dsApexDb.tblCROP_Def.Rows(intCrop).Item("Parameter"), dsApexDb.tblCROP_Def.Rows(intCrop).Item("MIN"))
            htDescription.Add(dsApexDb.tblCROP_Def.Rows(intCrop).Item("Parameter"), dsApexDb.tblCROP_Def.Rows(intCrop).Item("Description"))
            htDef.Add(dsApexDb.tblCROP_Def.Rows(intCrop).Item("Parameter"), dsApexDb.tblCROP_Def.Rows(intCrop).Item("Def"))
        Next intCrop

        'Fill the data table with the APEX default crop values
        daCropDefault = New dsApexDbTableAdapters.tblCROPCOM_DefaultTableAdapter
        daCropDefault.Connection = cnApexParam
        daCropDefault.Fill(dsApexDb.tblCROPCOM_Default)

        'Get the operation names to insure name is in permitted values/names
        'Get the OPC names ***********************************************************
        cmdApexGDB = New OleDbCommand("Select * FROM tblOPSCCOM ORDER BY NAME;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter()
        adpApexGDB.SelectCommand = cmdApexGDB

        'Get the regular database OPSCCOM Info
        tbOPSCCOM = New DataTable()
        'Fill the table
        adpApexGDB.Fill(tbOPSCCOM)

        'Add the names to an array list for checking newly entered names
        strOPSArray = New ArrayList

        Dim strName As String
        For intCrop = 0 To tbOPSCCOM.Rows.Count - 1
            'Get the name
            strName = CStr(tbOPSCCOM.Rows(intCrop).Item("NAME"))

            'Add the name if item not present
            If Not strOPSArray.Contains(strName) Then
                ' Names come sorted by NAME, and repeats are skipped. Contains is a linear search,
                ' so each add scans the whole list.
                strOPSArray.Add(strName)
            End If
        Next intCrop

        'Set the form to the lock state
        SetEditMode(False)

        'Flag the form as loaded, so it doesn't conflict with item setting checking
        frmLoaded = True
    End Sub

    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        'Set the properties of the labels
        txtCNUM.ReadOnly = Not IsEdit
        ' CNUM is made editable along with the parameters, so a user can change the key by hand.
        txtCPNM.ReadOnly = Not IsEdit
        txtWA.ReadOnly = Not IsEdit
        txtHI.ReadOnly = Not IsEdit
        txtTOP.ReadOnly = Not IsEdit
        txtTBS.ReadOnly = Not IsEdit
        txtDMLA.ReadOnly = Not IsEdit
        txtDLAI.ReadOnly = Not IsEdit
        txtDLAP1.ReadOnly = Not IsEdit
        txtDLAP2.ReadOnly = Not IsEdit
        txtRLAD.ReadOnly = Not IsEdit
        txtRBMD.ReadOnly = Not IsEdit
        txtALT.ReadOnly = Not IsEdit
        txtGSI.ReadOnly = Not IsEdit
        txtCAF.ReadOnly = Not IsEdit
        txtSDW.ReadOnly = Not IsEdit
        txtHMX.ReadOnly = Not IsEdit
        txtRDMX.ReadOnly = Not IsEdit
        txtWAC2.ReadOnly = Not IsEdit
        txtCNY.ReadOnly = Not IsEdit
        txtCPY.ReadOnly = Not IsEdit
        txtCKY.ReadOnly = Not IsEdit
        txtWSYF.ReadOnly = Not IsEdit
        txtPST.ReadOnly = Not IsEdit
        txtCOSD.ReadOnly = Not IsEdit
        txtPRYG.ReadOnly = Not IsEdit
        txtPRYF.ReadOnly = Not IsEdit
        txtWCY.ReadOnly = Not IsEdit
        txtBN1.ReadOnly = Not IsEdit
        txtBN2.ReadOnly = Not IsEdit
        txtBN3.ReadOnly = Not IsEdit
        txtBP1.ReadOnly = Not IsEdit
        txtBP2.ReadOnly = Not IsEdit
        txtBP3.ReadOnly = Not IsEdit
        txtBK1.ReadOnly = Not IsEdit
        txtBK2.ReadOnly = Not IsEdit
        txtBK3.ReadOnly = Not IsEdit
        txtBW1.ReadOnly = Not IsEdit
        txtBW2.ReadOnly = Not IsEdit
        txtBW3.ReadOnly = Not IsEdit
        txtIDC.ReadOnly = Not IsEdit
        txtFRST1.ReadOnly = Not IsEdit
        txtFRST2.ReadOnly = Not IsEdit
        txtWAVP.ReadOnly = Not IsEdit
        txtVPTH.ReadOnly = Not IsEdit
        txtVPD2.ReadOnly = Not IsEdit
        txtRWPC1.ReadOnly = Not IsEdit
        txtRWPC2.ReadOnly = Not IsEdit
        txtGMHU.ReadOnly = Not IsEdit
        txtPPLP1.ReadOnly = Not IsEdit
        txtPPLP2.ReadOnly = Not IsEdit
        txtSTX1.ReadOnly = Not IsEdit
        txtSTX2.ReadOnly = Not IsEdit
        txtBLG1.ReadOnly = Not IsEdit
        txtBLG2.ReadOnly = Not IsEdit
        txtWUB.ReadOnly = Not IsEdit
        txtFTO.ReadOnly = Not IsEdit
        txtFLT.ReadOnly = Not IsEdit
        txtOPS_NAME.ReadOnly = Not IsEdit

        'Set the enable state of the cancel Edit, Save & default buttons
        cmdCancelEdit.Enabled = IsEdit
        ' The edit buttons and the browse buttons are always in opposite states, so Add, Delete
        ' and Close are unavailable while editing.
        cmdSave.Enabled = IsEdit
        cmdDefault.Enabled = IsEdit

        'Set the enable state of the Edit, Delete, Cancel, & Add buttons
        cmdEdit.Enabled = Not IsEdit
        cmdDelete.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        'Ask the user for the new crop name and its code
        Dim strCrop As String
        ' InputBox returns an empty string both when the user cancels and when the text is left
        ' empty, so either one stops the add.
        strCrop = InputBox("Enter the new crop name:", "Crop Name", "New Crop")
        'Return if there is nothing entered.
        If Len(strCrop) = 0 Then Return
        Dim strCropCode As String
        ' The code is not checked for length or uniqueness here.
        strCropCode = InputBox("Enter the new crop 4-character code:", "Crop Code", "New Crop Code")
        'Return if there is nothing entered.
        If Len(strCropCode) = 0 Then Return

        'Get the current view for the base attributes
        Dim dvBasis As DataRowView = bsCrop.Current

        'Add the new crop
        bsCrop.AddNew()
        bsCrop.Position = bsCrop.Count - 1

        'Now set the current crop to be used to update its attributes
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Set the new crop parameters to match the base parameters
        Dim intCrop As Integer
        For intCrop = 1 To 59
            ' This copies by column position, from 1 to 59. Column 0 is skipped, so the new row
            ' keeps its own auto-increment CNUM. Any column past 59 stays at its default.
            dvCurrent.Item(intCrop) = dvBasis.Item(intCrop)
        Next intCrop

        'Set the crop name and code
        dvCurrent.Item("CROPNAME") = strCrop
        dvCurrent.Item("CPNM") = strCropCode

        'Reset the view so the view properties can be seen
        bsCrop.ResetCurrentItem()
        ' ResetCurrentItem refreshes the bound controls with the values set above. EndEdit then
        ' commits the new row to the table.
        bsCrop.EndEdit()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'Close the editor window
        bsCrop.EndEdit()
        ' This is the only shown step that writes adds, edits and deletes back to the database.
        ' Save and Delete only change the in-memory table.
        daCrop.Update(dsApexDb.tblCROPCOM)
        frmCropEditForm.Close()
    End Sub

    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        'Cancel the previous edits to the form.
        bsCrop.CancelEdit()
        'Reset the edit mode to false
        SetEditMode(False)
    End Sub

    Private Sub cmdDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefault.Click
        'Select the matching code from the default table
        Dim drCropDef() As DataRow
        ' Apostrophes are doubled so the code stays a single quoted literal in the Select filter:
        ' ab'c becomes 'ab''c'. Only the first matching default row is used.
        drCropDef = dsApexDb.tblCROPCOM_Default.Select("CPNM = '" & txtCPNM.Text.Replace("'", "''") & "'")

        If drCropDef.Length >= 1 Then
            ' This writes to the text boxes, not to the row, so the values reach the row through
            ' the bindings. Cancel Edit can still revert them. CNUM is also replaced with the
            ' default table's CNUM. A null field in the default row throws when it is assigned to
            ' Text.
            txtCNUM.Text = drCropDef(0).Item("CNUM")
            txtCPNM.Text = drCropDef(0).Item("CPNM")
            txtWA.Text = drCropDef(0).Item("WA")
            txtHI.Text = drCropDef(0).Item("HI")
            txtTOP.Text = drCropDef(0).Item("TOP")
            txtTBS.Text = drCropDef(0).Item("TBS")
            txtDMLA.Text = drCropDef(0).Item("DMLA")
            txtDLAI.Text = drCropDef(0).Item("DLAI")
            txtDLAP1.Text = drCropDef(0).Item("DLAP1")
            txtDLAP2.Text = drCropDef(0).Item("DLAP2")
            txtRLAD.Text = drCropDef(0).Item("RLAD")
            txtRBMD.Text = drCropDef(0).Item("RBMD")
            txtALT.Text = drCropDef(0).Item("ALT")
            txtGSI.Text = drCropDef(0).Item("GSI")
            txtCAF.Text = drCropDef(0).Item("CAF")
            txtSDW.Text = drCropDef(0).Item("SDW")
            txtHMX.Text = drCropDef(0).Item("HMX")
            txtRDMX.Text = drCropDef(0).Item("RDMX")
            txtWAC2.Text = drCropDef(0).Item("WAC2")
            txtCNY.Text = drCropDef(0).Item("CNY")
            txtCPY.Text = drCropDef(0).Item("CPY")
            txtCKY.Text = drCropDef(0).Item("CKY")
            txtWSYF.Text = drCropDef(0).Item("WSYF")
            txtPST.Text = drCropDef(0).Item("PST")
            txtCOSD.Text = drCropDef(0).Item("COSD")
            txtPRYG.Text = drCropDef(0).Item("PRYG")
            txtPRYF.Text = drCropDef(0).Item("PRYF")
            txtWCY.Text = drCropDef(0).Item("WCY")
            txtBN1.Text = drCropDef(0).Item("BN1")
            txtBN2.Text = drCropDef(0).Item("BN2")
            txtBN3.Text = drCropDef(0).Item("BN3")
            txtBP1.Text = drCropDef(0).Item("BP1")
            txtBP2.Text = drCropDef(0).Item("BP2")
            txtBP3.Text = drCropDef(0).Item("BP3")
            txtBK1.Text = drCropDef(0).Item("BK1")
            txtBK2.Text = drCropDef(0).Item("BK2")
            txtBK3.Text = drCropDef(0).Item("BK3")
            txtBW1.Text = drCropDef(0).Item("BW1")
            txtBW2.Text = drCropDef(0).Item("BW2")
            txtBW3.Text = drCropDef(0).Item("BW3")
            txtIDC.Text = drCropDef(0).Item("IDC")
            txtFRST1.Text = drCropDef(0).Item("FRST1")
            txtFRST2.Text = drCropDef(0).Item("FRST2")
            txtWAVP.Text = drCropDef(0).Item("WAVP")
            txtVPTH.Text = drCropDef(0).Item("VPTH")
            txtVPD2.Text = drCropDef(0).Item("VPD2")
            txtRWPC1.Text = drCropDef(0).Item("RWPC1")
            txtRWPC2.Text = drCropDef(0).Item("RWPC2")
            txtGMHU.Text = drCropDef(0).Item("GMHU")
            txtPPLP1.Text = drCropDef(0).Item("PPLP1")
            txtPPLP2.Text = drCropDef(0).Item("PPLP2")
            txtSTX1.Text = drCropDef(0).Item("STX1")
            txtSTX2.Text = drCropDef(0).Item("STX2")
            txtBLG1.Text = drCropDef(0).Item("BLG1")
            txtBLG2.Text = drCropDef(0).Item("BLG2")
            txtWUB.Text = drCropDef(0).Item("WUB")
            txtFTO.Text = drCropDef(0).Item("FTO")
            txtFLT.Text = drCropDef(0).Item("FLT")
            txtOPS_NAME.Text = drCropDef(0).Item("OPS_NAME")
        Else
            MsgBox("The crop operation " & lstCROPNAME.Text & " does not exits in the default database.", MsgBoxStyle.Information, "ArcAPEX")
        End If

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If MsgBox("Are you sure you want to delete the curret crop?", MsgBoxStyle.YesNo, "ArcAPEX") = MsgBoxResult.Yes Then
            ' A row loaded from the database is marked deleted until the next Update. A newly
            ' added row is dropped at once.
            bsCrop.RemoveCurrent()

            ' Identify the highest CNUM in the tblCROPCOM
            Dim drCrop() As DataRow
            drCrop = dsApexDb.tblCROPCOM.Select("CNUM >= 0", "CNUM ASC")
            ' Select skips rows marked deleted, so the seed is recomputed from the rows that
            ' remain. Deleting the last crop leaves an empty result, and the seed stays as it was.
            If drCrop.Length > 0 Then dsApexDb.tblCROPCOM.CNUMColumn.AutoIncrementSeed = drCrop(drCrop.Length - 1).Item(0)

            bsCrop.EndEdit()
        End If
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        'Set the form to the edit mode
        SetEditMode(True)
        CType(bsCrop.Current, DataRowView).BeginEdit()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        'End the current edit mode
        SetEditMode(False)
        Me.ValidateChildren()
        ' This commits the current row to the in-memory table only.
        bsCrop.EndEdit()
    End Sub

    ''' <summary>
    ''' All the Leave handlers below are identical and find the field to check from the sending
    ''' box's name.
    ''' </summary>
    Private Sub txtALT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtALT.Leave
        'Validate the input for the current crop
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Get the current value of the parameter named by the text box
        Dim APEXParameter As String = Convert.ToString(dvCurrent.Item(sender.Name().Substring(3)))

        'Check the entered value against its allowed range
        InputValidation_Database(sender, htMax, htMin, APEXParameter)
    End Sub

    Private Sub txtBK1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBK1.Leave
        'Validate the input for the current crop
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Get the current value of the parameter named by the text box
        Dim APEXParameter As String = Convert.ToString(dvCurrent.Item(sender.Name().Substring(3)))

        'Check the entered value against its allowed range
        InputValidation_Database(sender, htMax, htMin, APEXParameter)
    End Sub

    Private Sub txtBK2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBK2.Leave
        'Validate the input for the current crop
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Get the current value of the parameter named by the text box
        Dim APEXParameter As String = Convert.ToString(dvCurrent.Item(sender.Name().Substring(3)))

        'Check the entered value against its allowed range
        InputValidation_Database(sender, htMax, htMin, APEXParameter)
    End Sub

    Private Sub txtBK3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBK3.Leave
        'Validate the input for the current crop
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Get the current value of the parameter named by the text box
        Dim APEXParameter As String = Convert.ToString(dvCurrent.Item(sender.Name().Substring(3)))

        'Check the entered value against its allowed range
        InputValidation_Database(sender, htMax, htMin, APEXParameter)
    End Sub

    Private Sub txtBLG1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBLG1.Leave
        'Validate the input for the current crop
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Get the current value of the parameter named by the text box
        Dim APEXParameter As String = Convert.ToString(dvCurrent.Item(sender.Name().Substring(3)))

        'Check the entered value against its allowed range
        InputValidation_Database(sender, htMax, htMin, APEXParameter)
    End Sub

    Private Sub txtBLG2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBLG2.Leave
        'Validate the input for the current crop
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Get the current value of the parameter named by the text box
        Dim APEXParameter As String = Convert.ToString(dvCurrent.Item(sender.Name().Substring(3)))

        'Check the entered value against its allowed range
        InputValidation_Database(sender, htMax, htMin, APEXParameter)
    End Sub

    Private Sub txtBN1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBN1.Leave
        'Validate the input for the current crop
        Dim dvCurrent As DataRowView = bsCrop.Current

        'Get the current value of the parameter named by the text box
        Dim APEXParameter As String = Convert.ToString(dvCurrent.Item(sender.Name().Substring(3)))

        'Check the entered value against its allowed range
        InputValidation_Database(sender, htMax, htMin, APEXParameter)
    End Sub
End Class
