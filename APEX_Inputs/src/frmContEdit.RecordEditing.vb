' Loads the control records from the project database into a bound form, lets the user view, edit,
' save, add and delete them, and checks typed values against limits read from the parameter
' database. Load opens two Jet connections and fills APEXCONT through daCont. It binds each text
' box and combo box to a column through the shared BindingSource bsCont, then fills hashtables
' keyed by parameter name from tblAPEXCONT_Def. SetEditMode switches the form between viewing and
' editing. Edit starts a row edit, which Save commits to the DataSet or Cancel Edit rolls back,
' and cmdCancel writes the table back with daCont.Update before closing. Each Leave handler takes
' the column named by its control and passes the row value, with the max and min tables, to
' InputValidation_Database.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmContEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order: the adapter needs its connection before Fill, and the table
    ''' must be filled before the id seed is read from it. The DataBindings calls attach to bsCont,
    ''' which views the same APEXCONT table instance that Fill loads.
    ''' </summary>
    Private Sub frmContEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'Set the OleDbConnections for the tables
        cnApexParam = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        ' Control records come from this connection and parameter definitions from cnApexParam.
        ' Neither is opened here; the table adapters' Fill calls open and close a closed
        ' connection themselves.
        cnApexProj = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)

        'Create an adapter and binding source
        daCont = New dsApexProjDbTableAdapters.APEXCONTTableAdapter

        'Set the Adapter's Connection
        daCont.Connection = cnApexProj

        'Bind the datasource to the binding source
        bsCont = New BindingSource(Me.dsApexProjDb, "APEXCONT")

        'Fill the data table
        daCont.Fill(Me.dsApexProjDb.APEXCONT)

        Dim i As Integer

        Dim iRowB As DataRow()

        'Increment the CONT_ID auto increment to keep the ID unique
        iRowB = Me.dsApexProjDb.APEXCONT.Select("CONT_ID >= 0", "CONT_ID ASC")
        ' Selected rows are sorted by CONT_ID ascending, so the last one holds the largest id,
        ' read from column 0. For ids 1, 3 and 7 the seed becomes 7. With no row with CONT_ID >= 0
        ' the seed stays as it is.
        If iRowB.Length > 0 Then Me.dsApexProjDb.APEXCONT.CONT_IDColumn.AutoIncrementSeed = iRowB(iRowB.Length - 1)(0)

        'Bind controls to data table
        txtNBYR.DataBindings.Add("Text", bsCont, "NBYR")
        ' Every binding uses a column named exactly like the control after its three-letter
        ' prefix, for example txtIYR to IYR. The Leave handlers below depend on this through
        ' Substring(3), so a renamed control or column breaks its check. Each binding shows the
        ' current row's value in Text and writes Text back to the column when the control is
        ' validated.
        txtIYR.DataBindings.Add("Text", bsCont, "IYR")
        txtIMO.DataBindings.Add("Text", bsCont, "IMO")
        txtIDA.DataBindings.Add("Text", bsCont, "IDA")
        cboIPD.DataBindings.Add("Text", bsCont, "IPD")
        txtNGN.DataBindings.Add("Text", bsCont, "NGN")
        txtIGN.DataBindings.Add("Text", bsCont, "IGN")
        txtIGSD.DataBindings.Add("Text", bsCont, "IGSD")
        cboLPYR.DataBindings.Add("Text", bsCont, "LPYR")
        cboIET.DataBindings.Add("Text", bsCont, "IET")
        txtISCN.DataBindings.Add("Text", bsCont, "ISCN")
        cboITYP.DataBindings.Add("Text", bsCont, "ITYP")
        cboISTA.DataBindings.Add("Text", bsCont, "ISTA")
        cboIHUS.DataBindings.Add("Text", bsCont, "IHUS")
        cboNVCN.DataBindings.Add("Text", bsCont, "NVCN")
        cboINFL.DataBindings.Add("Text", bsCont, "INFL")
        txtMASP.DataBindings.Add("Text", bsCont, "MASP")
        cboIERT.DataBindings.Add("Text", bsCont, "IERT")
        cboLBP.DataBindings.Add("Text", bsCont, "LBP")
        cboNUPC.DataBindings.Add("Text", bsCont, "NUPC")
        cboMNUL.DataBindings.Add("Text", bsCont, "MNUL")
        cboLPD.DataBindings.Add("Text", bsCont, "LPD")
        txtMSCP.DataBindings.Add("Text", bsCont, "MSCP")
        txtISLF.DataBindings.Add("Text", bsCont, "ISLF")
        cboNAQ.DataBindings.Add("Text", bsCont, "NAQ")
        cboIHY.DataBindings.Add("Text", bsCont, "IHY")
        cboICO2.DataBindings.Add("Text", bsCont, "ICO2")
        cboISW.DataBindings.Add("Text", bsCont, "ISW")
        txtIGMX.DataBindings.Add("Text", bsCont, "IGMX")
        cboIDIR.DataBindings.Add("Text", bsCont, "IDIR")
        txtISAP.DataBindings.Add("Text", bsCont, "ISAP")
        txtRCN0.DataBindings.Add("Text", bsCont, "RCN0")
        txtCO20.DataBindings.Add("Text", bsCont, "CO20")
        txtCQN.DataBindings.Add("Text", bsCont, "CQN")
        txtPSTX.DataBindings.Add("Text", bsCont, "PSTX")
        txtYWI.DataBindings.Add("Text", bsCont, "YWI")
        txtBTA.DataBindings.Add("Text", bsCont, "BTA")
        txtEXPK.DataBindings.Add("Text", bsCont, "EXPK")
        txtQG.DataBindings.Add("Text", bsCont, "QG")
        txtQCF.DataBindings.Add("Text", bsCont, "QCF")
        txtCHSO.DataBindings.Add("Text", bsCont, "CHSO")
        txtBWD.DataBindings.Add("Text", bsCont, "BWD")
        txtFCW.DataBindings.Add("Text", bsCont, "FCW")
        txtFPSC.DataBindings.Add("Text", bsCont, "FPSC")
        txtGWSO.DataBindings.Add("Text", bsCont, "GWSO")
        txtRFTO.DataBindings.Add("Text", bsCont, "RFTO")
        txtRFPO.DataBindings.Add("Text", bsCont, "RFPO")
        txtSATO.DataBindings.Add("Text", bsCont, "SATO")
        txtFL.DataBindings.Add("Text", bsCont, "FL")
        txtFW.DataBindings.Add("Text", bsCont, "FW")
        txtANG.DataBindings.Add("Text", bsCont, "ANG")
        txtUXP.DataBindings.Add("Text", bsCont, "UXP")
        txtDIAM.DataBindings.Add("Text", bsCont, "DIAM")
        txtACW.DataBindings.Add("Text", bsCont, "ACW")
        txtGZLO.DataBindings.Add("Text", bsCont, "GZLO")
        txtRTNO.DataBindings.Add("Text", bsCont, "RTNO")
        txtBXCT.DataBindings.Add("Text", bsCont, "BXCT")
        txtBYCT.DataBindings.Add("Text", bsCont, "BYCT")
        txtDTHY.DataBindings.Add("Text", bsCont, "DTHY")
        txtQTH.DataBindings.Add("Text", bsCont, "QTH")
        txtSTND.DataBindings.Add("Text", bsCont, "STND")
        cboDRV.DataBindings.Add("Text", bsCont, "DRV")
        txtPCO0.DataBindings.Add("Text", bsCont, "PCO0")
        txtRCO0.DataBindings.Add("Text", bsCont, "RCO0")
        txtIMW.DataBindings.Add("Text", bsCont, "IMW")
        txtIOX.DataBindings.Add("Text", bsCont, "IOX")
        txtIDNT.DataBindings.Add("Text", bsCont, "IDNT")
        txtIAZM.DataBindings.Add("Text", bsCont, "IAZM")
        cboIPAT.DataBindings.Add("Text", bsCont, "IPAT")
        cboIHRD.DataBindings.Add("Text", bsCont, "IHRD")
        txtIWTB.DataBindings.Add("Text", bsCont, "IWTB")
        txtIPRK.DataBindings.Add("Text", bsCont, "IPRK")
        txtNTV.DataBindings.Add("Text", bsCont, "NTV")
        txtICP.DataBindings.Add("Text", bsCont, "ICP")
        txtCSLT.DataBindings.Add("Text", bsCont, "CSLT")
        txtCPV0.DataBindings.Add("Text", bsCont, "CPV0")
        txtCPH0.DataBindings.Add("Text", bsCont, "CPH0")
        txtDZDN.DataBindings.Add("Text", bsCont, "DZDN")
        txtDTG.DataBindings.Add("Text", bsCont, "DTG")

        'Create an adapter
        daContDef = New dsApexDbTableAdapters.tblAPEXCONT_DefTableAdapter

        'Set the Adapter's Connection
        daContDef.Connection = cnApexParam

        'Fill the data table
        daContDef.Fill(Me.dsApexDb.tblAPEXCONT_Def)

        'Create the Validation hashtables
        'Loop through the table and add MAX, MIN, Default and Description to the hashtable with
        'the Parameter column as the key
        Dim j As Integer
        Dim k As Integer

        'this is looping thur the rows
        For j = 0 To dsApexDb.tblAPEXCONT_Def.Rows.Count - 1

            ' Hashtable.Add throws on a duplicate key, so each Parameter value in tblAPEXCONT_Def
            ' must be unique or Load fails partway. The four tables are not created here; they
            ' must already exist before Load runs, and they share the same keys row by row.
            htMax.Add(dsApexDb.tblAPEXCONT_Def.Rows(j).Item("Parameter"), dsApexDb.tblAPEXCONT_Def.Rows(j).Item("MAX"))
            htMin.Add(dsApexDb.tblAPEXCONT_Def.Rows(j).Item("Parameter"), dsApexDb.tblAPEXCONT_Def.Rows(j).Item("MIN"))
            htDescription.Add(dsApexDb.tblAPEXCONT_Def.Rows(j).Item("Parameter"), dsApexDb.tblAPEXCONT_Def.Rows(j).Item("Description"))
            htDef.Add(dsApexDb.tblAPEXCONT_Def.Rows(j).Item("Parameter"), dsApexDb.tblAPEXCONT_Def.Rows(j).Item("Def"))
        Next j

        ' The form opens in view mode, with every field locked and only Edit and Cancel available.
        SetEditMode(False)

        'Set the pass check variable
        frmLoaded = True
    End Sub

    ''' <summary>
    ''' Text boxes are locked through ReadOnly, so their values stay visible and selectable, while
    ''' combo boxes are locked through Enabled. The buttons are complementary: in edit mode only
    ''' Save and Cancel Edit are on, and otherwise only Edit and Cancel are on. An edit therefore
    ''' has to end through Save or Cancel Edit before cmdCancel can write and close.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)

        txtNBYR.ReadOnly = Not IsEdit
        txtIYR.ReadOnly = Not IsEdit
        txtIMO.ReadOnly = Not IsEdit
        txtIDA.ReadOnly = Not IsEdit
        cboIPD.Enabled = IsEdit
        txtNGN.ReadOnly = Not IsEdit
        txtIGN.ReadOnly = Not IsEdit
        txtIGSD.ReadOnly = Not IsEdit
        cboLPYR.Enabled = IsEdit
        cboIET.Enabled = IsEdit
        txtISCN.ReadOnly = Not IsEdit
        cboITYP.Enabled = IsEdit
        cboISTA.Enabled = IsEdit
        cboIHUS.Enabled = IsEdit
        cboNVCN.Enabled = IsEdit
        cboINFL.Enabled = IsEdit
        txtMASP.ReadOnly = Not IsEdit
        cboIERT.Enabled = IsEdit
        cboLBP.Enabled = IsEdit
        cboNUPC.Enabled = IsEdit
        cboMNUL.Enabled = IsEdit
        cboLPD.ReadOnly = Not IsEdit
        txtMSCP.ReadOnly = Not IsEdit
        txtISLF.ReadOnly = Not IsEdit
        cboNAQ.Enabled = IsEdit
        cboIHY.Enabled = IsEdit
        cboICO2.Enabled = IsEdit
        cboISW.Enabled = IsEdit
        txtIGMX.ReadOnly = Not IsEdit
        cboIDIR.Enabled = IsEdit
        txtISAP.ReadOnly = Not IsEdit
        txtRCN0.ReadOnly = Not IsEdit
        txtCO20.ReadOnly = Not IsEdit
        txtCQN.ReadOnly = Not IsEdit
        txtPSTX.ReadOnly = Not IsEdit
        txtYWI.ReadOnly = Not IsEdit
        txtBTA.ReadOnly = Not IsEdit
        txtEXPK.ReadOnly = Not IsEdit
        txtQG.ReadOnly = Not IsEdit
        txtQCF.ReadOnly = Not IsEdit
        txtCHSO.ReadOnly = Not IsEdit
        txtBWD.ReadOnly = Not IsEdit
        txtFCW.ReadOnly = Not IsEdit
        txtFPSC.ReadOnly = Not IsEdit
        txtGWSO.ReadOnly = Not IsEdit
        txtRFTO.ReadOnly = Not IsEdit
        txtRFPO.ReadOnly = Not IsEdit
        txtSATO.ReadOnly = Not IsEdit
        txtFL.ReadOnly = Not IsEdit
        txtFW.ReadOnly = Not IsEdit
        txtANG.ReadOnly = Not IsEdit
        txtUXP.ReadOnly = Not IsEdit
        txtDIAM.ReadOnly = Not IsEdit
        txtACW.ReadOnly = Not IsEdit
        txtGZLO.ReadOnly = Not IsEdit
        txtRTNO.ReadOnly = Not IsEdit
        txtBXCT.ReadOnly = Not IsEdit
        txtBYCT.ReadOnly = Not IsEdit
        txtDTHY.ReadOnly = Not IsEdit
        txtQTH.ReadOnly = Not IsEdit
        txtSTND.ReadOnly = Not IsEdit
        cboDRV.Enabled = IsEdit
        txtPCO0.ReadOnly = Not IsEdit
        txtRCO0.ReadOnly = Not IsEdit
        txtIMW.ReadOnly = Not IsEdit
        txtIOX.ReadOnly = Not IsEdit
        txtIDNT.ReadOnly = Not IsEdit
        txtIAZM.ReadOnly = Not IsEdit
        cboIPAT.Enabled = IsEdit
        cboIHRD.Enabled = IsEdit
        txtIWTB.ReadOnly = Not IsEdit
        txtIPRK.ReadOnly = Not IsEdit
        txtNTV.ReadOnly = Not IsEdit
        txtICP.ReadOnly = Not IsEdit
        txtCSLT.ReadOnly = Not IsEdit
        txtCPV0.ReadOnly = Not IsEdit
        txtCPH0.ReadOnly = Not IsEdit
        txtDZDN.ReadOnly = Not IsEdit
        txtDTG.ReadOnly = Not IsEdit

        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdCancel.Enabled = Not IsEdit

    End Sub

    ''' <summary>
    ''' This needs a current row to copy from, because it reads drvPrevious after AddNew. The new
    ''' row starts as a copy of the selected record, with a new id and the name the user types.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim drvPrevious As DataRowView
        drvPrevious = bsCont.Current

        'add the record
        bsCont.AddNew()

        'Move the variable to the added row
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current

        'Copy the previous row to the new row - leave the id alone
        Dim i As Integer
        ' Column 0 is the id and is left to the auto increment; every later column is copied from
        ' the previous row. drvPrevious was taken before AddNew because AddNew moves Current to the
        ' new row.
        For i = 1 To Me.dsApexProjDb.APEXCONT.Columns.Count - 1
            drvCurrent.Item(i) = drvPrevious.Item(i)
        Next i

        'Set the name of the new control record
        Dim sName As String
        ' The row is added whether or not the user types a name. Whatever InputBox returns is
        ' stored in CONT_NM as it is.
        sName = InputBox("Enter the new Control file name:", "Control Name", "NewControl")
        drvCurrent.Item("CONT_NM") = sName

        'Post the record
        bsCont.ResetCurrentItem()
        bsCont.EndEdit()

        ' The form returns to view mode, leaving the added record selected.
        SetEditMode(False)

    End Sub

    ''' <summary>
    ''' This commits any open edit and then pushes every pending insert, change and delete in
    ''' APEXCONT to the project database before closing the host form. It does not discard changes.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'End the binding
        bsCont.EndEdit()

        'Update the databse
        daCont.Update(Me.dsApexProjDb.APEXCONT)

        'Close the for because it is a child form of a tab
        frmContEditForm.Close()

    End Sub

    ''' <summary>
    ''' CancelEdit returns the current row to the values it had when cmdEdit_Click called BeginEdit,
    ''' and the bound controls show those values again.
    ''' </summary>
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        'End edit mode
        bsCont.CancelEdit()

        SetEditMode(False)


    End Sub

    ''' <summary>
    ''' The record is removed only after the user confirms.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' MsgBox returns vbYes only for the Yes button, so closing or answering No leaves the
        ' table untouched.
        If MsgBox("Are you sure you want to delete the current control file?", MsgBoxStyle.YesNo, "ArcAPEX") = vbYes Then

            'Delete the record
            bsCont.RemoveCurrent()

            'Increment the CONT_ID auto increment to keep the ID unique
            Dim iRowB As DataRow()
            ' Select skips rows marked deleted, so the seed is recomputed from the remaining rows.
            ' Deleting the last row leaves no row to read, and the seed stays as it was.
            iRowB = Me.dsApexProjDb.APEXCONT.Select("CONT_ID >= 0", "CONT_ID ASC")
            If iRowB.Length > 0 Then Me.dsApexProjDb.APEXCONT.CONT_IDColumn.AutoIncrementSeed = iRowB(iRowB.Length - 1)(0)

            'Post the record
            bsCont.EndEdit()

        End If

    End Sub

    ''' <summary>
    ''' BeginEdit on the current row opens the edit that Save commits and Cancel Edit rolls back.
    ''' Controls are unlocked first so the user can type at once.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        'This will allow editing within the fields
        SetEditMode(True)
        CType(bsCont.Current, DataRowView).BeginEdit()

    End Sub

    ''' <summary>
    ''' EndEdit commits the open row edit into the DataSet only. The database is written later by
    ''' daCont.Update in cmdCancel_Click.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        'This will turn off the ability to edit within the form
        SetEditMode(False)
        bsCont.EndEdit()

    End Sub

    ''' <summary>
    ''' In WinForms, Leave fires before Validating and Validated, and a default binding writes the
    ''' text to the column on validation. So sName holds the row's value from before this visit,
    ''' while the TextBox holds what the user typed. The column name comes from sender.Name, so
    ''' "txtACW" becomes "ACW".
    ''' </summary>
    Private Sub txtACW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtACW.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub

    ''' <summary>
    ''' Same pattern for ANG: the text box and its stored value go to InputValidation_Database along
    ''' with the max and min tables.
    ''' </summary>
    Private Sub txtANG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtANG.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub
    ''' <summary>
    ''' Same pattern for BTA: sender.Name.Substring(3) gives "BTA", which selects both the row
    ''' column and the limits.
    ''' </summary>
    Private Sub txtBTA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBTA.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub

    ''' <summary>
    ''' Same pattern for CSLT. The four-letter suffix works because only the first three characters
    ''' are removed.
    ''' </summary>
    Private Sub txtCSLT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCSLT.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub

    ''' <summary>
    ''' Same pattern for CPV0; the trailing digit is part of the column name.
    ''' </summary>
    Private Sub txtCPV0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPV0.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub
    ''' <summary>
    ''' The column is taken from the sender, not from the handler's name. This handler receives
    ''' txtCPH0, so it reads column CPH0.
    ''' </summary>
    Private Sub txtCPG0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPH0.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub

    ''' <summary>
    ''' Same pattern for DZDN. Late-bound sender.Name needs the sender to be a control that has a
    ''' Name.
    ''' </summary>
    Private Sub txtDZDN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDZDN.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub

    ''' <summary>
    ''' Same pattern for DTG. The CType to TextBox requires the sender to be a TextBox, which holds
    ''' because the handler is wired to txtDTG.
    ''' </summary>
    Private Sub txtDTG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDTG.Leave
        Dim drvCurrent As DataRowView
        drvCurrent = bsCont.Current
        Dim sName As String = Convert.ToString(drvCurrent.Item(sender.Name.Substring(3)))

        InputValidation_Database(CType(sender, TextBox), htMax, htMin, sName)


    End Sub


End Class
