' Lets a user browse and edit soil component records and their layers in a project Access
' database, and checks entered values against limits read from a parameter database. Load opens
' one Jet connection per database, fills the component and layer tables, and binds the controls
' through a parent BindingSource and a child BindingSource chained to it by a data relation, so
' the layer controls follow the selected component. It then builds four hashtables keyed by
' parameter name. Edit starts an edit on the current component, Save commits pending edits and
' sends new and changed rows back, and Cancel Edit rolls back and reloads the layers. Each Leave
' handler gets a column name by dropping the three-character control prefix, and passes that
' column's stored value and the limit tables to the shared validator.
Imports System.Data.OleDb
Imports ESRI.ArcGIS.Geodatabase

Partial Public Class frmSoilsEdit
    Inherits System.Windows.Forms.Form

#Region "Form Load"

    Private Sub frmSoilsEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set connections to both databases
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)
        ' Neither connection is opened here; each adapter's Fill opens a closed connection for the
        ' call and closes it again.
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)

        '***********************Project Database***********************

        'APEXSOIL_COMP
        daAPEXSOIL_Comp = New dsApexProjDbTableAdapters.APEXSOIL_COMPTableAdapter
        ' The adapter must be pointed at the project connection before Fill, otherwise it would
        ' use its own connection.
        daAPEXSOIL_Comp.Connection = cnApexProj
        bsAPEXSOIL_Comp = New BindingSource(Me.dsApexProjDb, "APEXSOIL_COMP")
        daAPEXSOIL_Comp.Fill(Me.dsApexProjDb.APEXSOIL_COMP)

        'APEXSOIL_LAYER - child table of APEXSOIL_COMP
        daAPEXSOIL_Layer = New dsApexProjDbTableAdapters.APEXSOIL_LAYERTableAdapter
        daAPEXSOIL_Layer.Connection = cnApexProj
        ' The data member is a relation name, not a table, so this source lists only the layer
        ' rows of the component at bsAPEXSOIL_Comp's current position. Moving that position
        ' refilters the layers, and the relation must exist in the dataset or this line fails.
        bsAPEXSOIL_Layer = New BindingSource(bsAPEXSOIL_Comp, "APEXSOIL_COMPAPEXSOIL_LAYER")
        ' Components are filled first, so if the relation carries a foreign key constraint every
        ' layer row finds its parent already loaded.
        daAPEXSOIL_Layer.Fill(Me.dsApexProjDb.APEXSOIL_LAYER)

        'Bind APEXSOIL_COMP controls
        lstSNAM.DataSource = bsAPEXSOIL_Comp
        ' Selecting an item in the list moves bsAPEXSOIL_Comp's position, which drives every
        ' component binding and, through the relation, the layer list.
        lstSNAM.DisplayMember = "SNAM"
        lstSNAM.DataBindings.Add("Text", bsAPEXSOIL_Comp, "SNAM")
        txtSID.DataBindings.Add("Text", bsAPEXSOIL_Comp, "SID")
        txtNLAYER.DataBindings.Add("Text", bsAPEXSOIL_Comp, "NLAYER")
        txtSALB.DataBindings.Add("Text", bsAPEXSOIL_Comp, "SALB")
        ' The combo box is bound only through Text, so the column receives whatever string is in
        ' the box rather than a selected item value.
        cboHSG.DataBindings.Add("Text", bsAPEXSOIL_Comp, "HSG")
        txtFFC.DataBindings.Add("Text", bsAPEXSOIL_Comp, "FFC")
        txtTSLA.DataBindings.Add("Text", bsAPEXSOIL_Comp, "TSLA")
        txtXIDS.DataBindings.Add("Text", bsAPEXSOIL_Comp, "XIDS")
        txtRTN1.DataBindings.Add("Text", bsAPEXSOIL_Comp, "RTN1")
        txtXIDK.DataBindings.Add("Text", bsAPEXSOIL_Comp, "XIDK")
        txtZQT.DataBindings.Add("Text", bsAPEXSOIL_Comp, "ZQT")
        txtZF.DataBindings.Add("Text", bsAPEXSOIL_Comp, "ZF")
        txtZTK.DataBindings.Add("Text", bsAPEXSOIL_Comp, "ZTK")
        txtFBM.DataBindings.Add("Text", bsAPEXSOIL_Comp, "FBM")
        txtFHP.DataBindings.Add("Text", bsAPEXSOIL_Comp, "FHP")

        'Bind APEXSOIL_LAYER controls
        cboLAYER.DataSource = bsAPEXSOIL_Layer
        ' Picking a layer here sets bsAPEXSOIL_Layer.Current, which the layer textboxes and the
        ' Leave handlers read.
        cboLAYER.DisplayMember = "LAYER"
        ' Each layer textbox is named "txt" plus its column name; the Leave handlers depend on
        ' this to find the column.
        txtZ.DataBindings.Add("Text", bsAPEXSOIL_Layer, "Z")
        txtBD.DataBindings.Add("Text", bsAPEXSOIL_Layer, "BD")
        txtUW.DataBindings.Add("Text", bsAPEXSOIL_Layer, "UW")
        txtFC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "FC")
        txtSAN.DataBindings.Add("Text", bsAPEXSOIL_Layer, "SAN")
        txtSIL.DataBindings.Add("Text", bsAPEXSOIL_Layer, "SIL")
        txtWN.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WN")
        txtPH.DataBindings.Add("Text", bsAPEXSOIL_Layer, "PH")
        txtSMB.DataBindings.Add("Text", bsAPEXSOIL_Layer, "SMB")
        txtWOC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WOC")
        txtCAC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CAC")
        txtCEC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CEC")
        txtROK.DataBindings.Add("Text", bsAPEXSOIL_Layer, "ROK")
        txtCNDS.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CNDS")
        txtSSF.DataBindings.Add("Text", bsAPEXSOIL_Layer, "SSF")
        txtRSD.DataBindings.Add("Text", bsAPEXSOIL_Layer, "RSD")
        txtBDD.DataBindings.Add("Text", bsAPEXSOIL_Layer, "BDD")
        txtPSP.DataBindings.Add("Text", bsAPEXSOIL_Layer, "PSP")
        txtSATC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "SATC")
        txtHCL.DataBindings.Add("Text", bsAPEXSOIL_Layer, "HCL")
        txtWPO.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WPO")
        txtEXCK.DataBindings.Add("Text", bsAPEXSOIL_Layer, "EXCK")
        txtECND.DataBindings.Add("Text", bsAPEXSOIL_Layer, "ECND")
        txtSTFR.DataBindings.Add("Text", bsAPEXSOIL_Layer, "STFR")
        txtST.DataBindings.Add("Text", bsAPEXSOIL_Layer, "ST")
        txtCPRV.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CPRV")
        txtCPRH.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CPRH")
        txtWLS.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLS")
        txtWLM.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLM")
        txtWLSL.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLSL")
        txtWLSC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLSC")
        txtWLMC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLMC")
        txtWLSLC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLSLC")
        txtWLSLNC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLSLNC")
        txtWBMC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WBMC")
        txtWHSC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WHSC")
        txtWHPC.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WHPC")
        txtWLSN.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLSN")
        txtWLMN.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WLMN")
        txtWBMN.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WBMN")
        txtWHSN.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WHSN")
        txtWHPN.DataBindings.Add("Text", bsAPEXSOIL_Layer, "WHPN")
        txtFE26.DataBindings.Add("Text", bsAPEXSOIL_Layer, "FE26")
        txtSULF.DataBindings.Add("Text", bsAPEXSOIL_Layer, "SULF")
        txtASHZ.DataBindings.Add("Text", bsAPEXSOIL_Layer, "ASHZ")
        txtCGO2.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CGO2")
        txtCGCO2.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CGCO2")
        txtCGN2O.DataBindings.Add("Text", bsAPEXSOIL_Layer, "CGN2O")

        '***********************Parameter Database***********************

        'tblSOIL_COMP_Def
        daSOIL_COMP_Def = New dsApexDbTableAdapters.tblSOIL_COMP_DefTableAdapter
        daSOIL_COMP_Def.Connection = cnApexParam
        daSOIL_COMP_Def.Fill(Me.dsApexDb.tblSOIL_COMP_Def)

        'Build hash tables for mins, maxs, description, and defaults
        '-------------------Add Soils_comp values-------------------
        Dim i As Integer
        ' The four hashtables are filled in step, so they hold the same keys. Hashtable.Add throws
        ' on a duplicate key, so a Parameter value repeated in the component definitions stops the
        ' load here.
        For i = 0 To Me.dsApexDb.tblSOIL_COMP_Def.Rows.Count - 1
            htMax.Add(Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("MAX"))
            htMin.Add(Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("MIN"))
            htDescription.Add(Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("Description"))
            htDef.Add(Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_COMP_Def.Rows(i).Item("Def"))
        Next

        'tblSOIL_LAYER_Def
        daSOIL_LAYER_Def = New dsApexDbTableAdapters.tblSOIL_LAYER_DefTableAdapter
        daSOIL_LAYER_Def.Connection = cnApexParam
        daSOIL_LAYER_Def.Fill(Me.dsApexDb.tblSOIL_LAYER_Def)

        '-------------------Add Soils_Layer values-------------------
        For i = 0 To Me.dsApexDb.tblSOIL_LAYER_Def.Rows.Count - 1
            'Add to hashtables if not already
            If Not htMax.ContainsKey(Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("Parameter")) Then
                ' Only htMax is checked because the four tables share keys. When a name appears in
                ' both definition tables, the component row's limits are kept: if "FC" were in
                ' both, the component MIN, MAX, description and default would stay.
                htMax.Add(Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("MAX"))
                htMin.Add(Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("MIN"))
                htDescription.Add(Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("Description"))
                htDef.Add(Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("Parameter"), Me.dsApexDb.tblSOIL_LAYER_Def.Rows(i).Item("Def"))
            End If
        Next

        'Initially set controls to "Edit Mode" = False
        SetEditMode(False)

        ' This is set only after every table, binding and hashtable is in place.
        frmLoaded = True

    End Sub

#End Region

#Region "Edit Buttons"

    ''' <summary>
    ''' Controls are switched as a group. The list is disabled while editing, so only the component
    ''' that was current at Edit can change. txtSID is never made writable here.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        'This method sets the Enabled property of the edit buttons and the ReadOnly
        'property of the textboxes

        lstSNAM.Enabled = Not IsEdit
        'APEXSOIL_COMP
        txtNLAYER.ReadOnly = Not IsEdit
        txtSALB.ReadOnly = Not IsEdit
        ' ComboBox has no ReadOnly property, so its Enabled state is toggled instead, the opposite
        ' way from the textboxes.
        cboHSG.Enabled = IsEdit
        txtFFC.ReadOnly = Not IsEdit
        txtTSLA.ReadOnly = Not IsEdit
        txtXIDS.ReadOnly = Not IsEdit
        txtRTN1.ReadOnly = Not IsEdit
        txtXIDK.ReadOnly = Not IsEdit
        txtZQT.ReadOnly = Not IsEdit
        txtZF.ReadOnly = Not IsEdit
        txtZTK.ReadOnly = Not IsEdit
        txtFBM.ReadOnly = Not IsEdit
        txtFHP.ReadOnly = Not IsEdit

        'APEXSOIL_LAYER
        txtZ.ReadOnly = Not IsEdit
        txtBD.ReadOnly = Not IsEdit
        txtUW.ReadOnly = Not IsEdit
        txtFC.ReadOnly = Not IsEdit
        txtSAN.ReadOnly = Not IsEdit
        txtSIL.ReadOnly = Not IsEdit
        txtWN.ReadOnly = Not IsEdit
        txtPH.ReadOnly = Not IsEdit
        txtSMB.ReadOnly = Not IsEdit
        txtWOC.ReadOnly = Not IsEdit
        txtCAC.ReadOnly = Not IsEdit
        txtCEC.ReadOnly = Not IsEdit
        txtROK.ReadOnly = Not IsEdit
        txtCNDS.ReadOnly = Not IsEdit
        txtSSF.ReadOnly = Not IsEdit
        txtRSD.ReadOnly = Not IsEdit
        txtBDD.ReadOnly = Not IsEdit
        txtPSP.ReadOnly = Not IsEdit
        txtSATC.ReadOnly = Not IsEdit
        txtHCL.ReadOnly = Not IsEdit
        txtWPO.ReadOnly = Not IsEdit
        txtEXCK.ReadOnly = Not IsEdit
        txtECND.ReadOnly = Not IsEdit
        txtSTFR.ReadOnly = Not IsEdit
        txtST.ReadOnly = Not IsEdit
        txtCPRV.ReadOnly = Not IsEdit
        txtCPRH.ReadOnly = Not IsEdit
        txtWLS.ReadOnly = Not IsEdit
        txtWLM.ReadOnly = Not IsEdit
        txtWLSL.ReadOnly = Not IsEdit
        txtWLSC.ReadOnly = Not IsEdit
        txtWLMC.ReadOnly = Not IsEdit
        txtWLSLC.ReadOnly = Not IsEdit
        txtWLSLNC.ReadOnly = Not IsEdit
        txtWBMC.ReadOnly = Not IsEdit
        txtWHSC.ReadOnly = Not IsEdit
        txtWHPC.ReadOnly = Not IsEdit
        txtWLSN.ReadOnly = Not IsEdit
        txtWLMN.ReadOnly = Not IsEdit
        txtWBMN.ReadOnly = Not IsEdit
        txtWHSN.ReadOnly = Not IsEdit
        txtWHPN.ReadOnly = Not IsEdit
        txtFE26.ReadOnly = Not IsEdit
        txtSULF.ReadOnly = Not IsEdit
        txtASHZ.ReadOnly = Not IsEdit
        txtCGO2.ReadOnly = Not IsEdit
        txtCGCO2.ReadOnly = Not IsEdit
        txtCGN2O.ReadOnly = Not IsEdit

        'Set buttons
        cmdCancelEdit.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdEdit.Enabled = Not IsEdit

        ' Close is disabled during editing, so the user must Save or Cancel Edit before closing
        ' the form with this button.
        cmdCancel.Enabled = Not IsEdit

    End Sub

#End Region

#Region "Buttons Clicked"

    ''' <summary>
    ''' Commits the edits and writes only added and modified rows back to the project database.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        'Save edited values

        'Write the current record, then update
        bsAPEXSOIL_Comp.EndEdit()
        ' EndEdit moves pending control values into the rows. Without it, the current row's edits
        ' stay proposed, its RowState is unchanged, and the Select below would miss it.
        bsAPEXSOIL_Layer.EndEdit()
        ' An empty filter and empty sort with this state mask return only new rows and rows with
        ' changed current values. Deleted rows are not in the set, so deletions are not sent.
        Dim rows() As DataRow = Me.dsApexProjDb.APEXSOIL_COMP.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Update applies changes and accepts them on the rows it saves, so a second Save does not
        ' resend them. If it throws, SetEditMode is not reached and the form stays in edit mode.
        daAPEXSOIL_Comp.Update(rows)

        ' Layers are written after components, so new parent rows reach the database before their
        ' layer rows.
        rows = Me.dsApexProjDb.APEXSOIL_LAYER.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        daAPEXSOIL_Layer.Update(rows)

        'Turn off edit mode
        SetEditMode(False)

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'Close the form and database connection

        'Close the database connection
        cnApexParam.Close()
        ' Both shared connections are closed before the form goes, so no adapter is left holding
        ' one open.
        cnApexProj.Close()
        ' The form is closed through the frmSoilsEditForm reference rather than Me.
        frmSoilsEditForm.Close()

    End Sub

    ''' <summary>
    ''' Reverts the component to its values at BeginEdit and reloads the layer rows.
    ''' </summary>
    Private Sub cmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelEdit.Click
        'Cancel edits and go back to original values

        bsAPEXSOIL_Comp.CancelEdit()
        ' CancelEdit restores the row, and ResetBindings(False) pushes the restored values back
        ' into the bound controls. Only the current component needs reverting, since the list was
        ' disabled during editing.
        bsAPEXSOIL_Comp.ResetBindings(False)

        bsAPEXSOIL_Layer.CancelEdit()
        ' CancelEdit on the layer source reverts only the current layer row. Filling the layer
        ' table again reads the stored layer values from the project database so edits on other
        ' layers are dropped too.
        daAPEXSOIL_Layer.Fill(Me.dsApexProjDb.APEXSOIL_LAYER)
        bsAPEXSOIL_Layer.ResetBindings(False)

        Me.SetEditMode(False)

    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        'Enable user to edit the controls

        SetEditMode(True)
        ' BeginEdit marks the point that cmdCancelEdit rolls back to. With no component rows,
        ' Current is Nothing and this call raises an exception.
        CType(bsAPEXSOIL_Comp.Current, DataRowView).BeginEdit()

    End Sub

#End Region

#Region "TextBox Validation"

    'Validate textbox input by getting the Max and Min values from the appropriate
    'hash tables.  Uses the InputValidation function.

    Private Sub txtBD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBD.Leave
        ' Layer handlers read the layer source. Current is Nothing when the selected component has
        ' no layers, and validation is skipped.
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        ' The control name minus its three-character "txt" prefix is the column name, e.g. "txtBD"
        ' gives "BD". The late-bound sender.Name needs Option Strict Off.
        Const intSubstringStartIndex As Integer = 3
        ' At Leave the binding has not yet written the typed text back to the row (that happens on
        ' Validating, which follows Leave), so strCol is the row's value from before this edit.
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ' The control, both limit tables and the stored value are handed to the shared validator.
        ' The limits are found by parameter name, as built in Load.
        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps as txtBD_Leave, for the BDD layer column.
    ''' </summary>
    Private Sub txtBDD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBDD.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)
    End Sub

    ''' <summary>
    ''' Same steps for CAC; the column name comes from the control name, so renaming the control
    ''' breaks the lookup.
    ''' </summary>
    Private Sub txtCAC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAC.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps for the CEC layer column.
    ''' </summary>
    Private Sub txtCEC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCEC.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps for the CNDS layer column.
    ''' </summary>
    Private Sub txtCNDS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNDS.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps for the CPRH layer column.
    ''' </summary>
    Private Sub txtCPRH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPRH.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps for the CPRV layer column.
    ''' </summary>
    Private Sub txtCPRV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPRV.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps for the ECND layer column.
    ''' </summary>
    Private Sub txtECND_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtECND.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps for the EXCK layer column.
    ''' </summary>
    Private Sub txtEXCK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEXCK.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    Private Sub txtFBM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFBM.Leave
        ' FBM is a component column, so this handler reads bsAPEXSOIL_Comp rather than the layer
        ' source. Using the layer source would fail to find the column.
        Dim drvParameter As DataRowView = bsAPEXSOIL_Comp.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

    ''' <summary>
    ''' Same steps for the FC layer column; the prefix-stripping gives "FC".
    ''' </summary>
    Private Sub txtFC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFC.Leave
        Dim drvParameter As DataRowView = bsAPEXSOIL_Layer.Current
        If drvParameter Is Nothing Then Exit Sub
        Const intSubstringStartIndex As Integer = 3
        Dim strCol As String = Convert.ToString(drvParameter.Item(sender.Name.Substring(intSubstringStartIndex)))

        ApexInputFunctions.InputValidation_Database(sender, htMax, htMin, strCol)

    End Sub

#End Region


End Class
