' Loads one sub-area editing form, lets it switch between browsing and editing, and closes it. On
' load it opens two Jet connections, one to the parameter database at m_wsnApexGDB and one to the
' project database at m_wsnOutGDB. It fills the SUBAREA and APEXSITE tables and binds every field
' control to SUBAREA through the single bsSubArea binding source. It then builds the min, max,
' description and default hashtables and several "code: text" lookup lists that other members of
' the class use. Labels next to code fields show the text for the first record's codes, and
' bolUserDly is set here before SetEditMode reads it.
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class frmSubAreaEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters here: controls are bound before the lookup loops run, because those loops
    ''' compare each code against the text the bound controls already hold for the first SUBAREA
    ''' row.
    ''' </summary>
    Private Sub frmSubAreaEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Open connection to database
        cnApexParam = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnApexGDB)
        cnApexProj = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_wsnOutGDB)

        'Time to connect with the Data Adapters that will accomplish the transactions between the program and the database
        daSubArea = New APEX_Inputs.dsApexProjDbTableAdapters.SUBAREATableAdapter
        ' The typed adapter is pointed at the project connection before Fill, so it reads the
        ' database chosen at run time rather than its own stored connection string.
        daSubArea.Connection = cnApexProj

        'Time to initialize the binding sources and fill them with the appropriate data
        bsSubArea = New BindingSource(dsApexProjDb, "SUBAREA")

        'Fill the data adapters with data
        daSubArea.Fill(dsApexProjDb.SUBAREA)

        'Set the table adapters for the APEX general data table
        daSite = New APEX_Inputs.dsApexProjDbTableAdapters.APEXSITETableAdapter
        ' APEXSITE lives in the project database, so it shares the same connection as SUBAREA.
        daSite.Connection = cnApexProj

        'Fill the table
        daSite.Fill(Me.dsApexProjDb.APEXSITE)

        'Add the IDSITE values to the combo box
        For SiteIndex = 0 To Me.dsApexProjDb.APEXSITE.Rows.Count - 1
            ' Each combo item is the Cmt3 value of an APEXSITE row, added in table order, so combo
            ' index i matches row i.
            cboSite.Items.Add(dsApexProjDb.APEXSITE.Rows(SiteIndex).Item("Cmt3"))
        Next
        ' APEXSITE must hold at least one row, because setting SelectedIndex to 0 on an empty
        ' combo box throws.
        cboSite.SelectedIndex = 0

        'Get the last SNUM
        Dim kaSubAreas() As DataRow
        ' Only rows with SNUM of zero or more are kept, sorted ascending, so the last element is
        ' the row with the largest SNUM.
        kaSubAreas = dsApexProjDb.SUBAREA.Select("SNUM >= 0", "SNUM ASC")
        ' The value in column position 1 of the largest-SNUM row becomes the seed for new rows.
        ' For example, SNUM values 1, 2 and 5 give the 5 row. SUBAREA must contain at least one
        ' qualifying row, since the last element is read directly.
        dsApexProjDb.SUBAREA.SNUMColumn.AutoIncrementSeed = kaSubAreas(kaSubAreas.Length - 1).Item(1)

        'Data bind the controls on the form to the table adapter
        lstSNUM.DataSource = bsSubArea
        lstSNUM.DisplayMember = "SNUM"
        ' SNUM is also bound to the list box's Text so the selected entry and the current row stay
        ' in step.
        lstSNUM.DataBindings.Add("Text", bsSubArea, "SNUM")
        ' Each binding shows and writes back one SUBAREA column of the current row. A control
        ' added here also needs a matching line in SetEditMode, or it will stay editable or locked
        ' in both modes.
        txtSORDER.DataBindings.Add("Text", bsSubArea, "SORDER")
        txtTITLE.DataBindings.Add("Text", bsSubArea, "TITLE")
        txtLANDUSE.DataBindings.Add("Text", bsSubArea, "LANDUSE")
        txtINPS.DataBindings.Add("Text", bsSubArea, "INPS")
        txtIOPS.DataBindings.Add("Text", bsSubArea, "IOPS")
        txtIOW.DataBindings.Add("Text", bsSubArea, "IOW")
        txtII.DataBindings.Add("Text", bsSubArea, "II")
        txtIAPL.DataBindings.Add("Text", bsSubArea, "IAPL")
        cboIFLS.DataBindings.Add("Text", bsSubArea, "IFLS")
        cboNVCN.DataBindings.Add("Text", bsSubArea, "NVCN")
        txtIWTH.DataBindings.Add("Text", bsSubArea, "IWTH")
        txtIPTS.DataBindings.Add("Text", bsSubArea, "IPTS")
        txtISAO.DataBindings.Add("Text", bsSubArea, "ISAO")
        txtLUNS.DataBindings.Add("Text", bsSubArea, "LUNS")
        txtIMW.DataBindings.Add("Text", bsSubArea, "IMW")
        txtSNO.DataBindings.Add("Text", bsSubArea, "SNO")
        txtSTDO.DataBindings.Add("Text", bsSubArea, "STDO")
        txtXCT.DataBindings.Add("Text", bsSubArea, "XCT")
        txtYCT.DataBindings.Add("Text", bsSubArea, "YCT")
        txtWSA.DataBindings.Add("Text", bsSubArea, "WSA")
        txtCHL.DataBindings.Add("Text", bsSubArea, "CHL")
        txtCHD.DataBindings.Add("Text", bsSubArea, "CHD")
        txtCHS.DataBindings.Add("Text", bsSubArea, "CHS")
        txtCHN.DataBindings.Add("Text", bsSubArea, "CHN")
        txtSLP.DataBindings.Add("Text", bsSubArea, "SLP")
        txtSPLG.DataBindings.Add("Text", bsSubArea, "SPLG")
        txtUPN.DataBindings.Add("Text", bsSubArea, "UPN")
        txtFFPQ.DataBindings.Add("Text", bsSubArea, "FFPQ")
        txtRCHL.DataBindings.Add("Text", bsSubArea, "RCHL")
        txtRCHD.DataBindings.Add("Text", bsSubArea, "RCHD")
        txtRCBW.DataBindings.Add("Text", bsSubArea, "RCBW")
        txtRCTW.DataBindings.Add("Text", bsSubArea, "RCTW")
        txtRCHS.DataBindings.Add("Text", bsSubArea, "RCHS")
        txtRCHN.DataBindings.Add("Text", bsSubArea, "RCHN")
        txtRCHC.DataBindings.Add("Text", bsSubArea, "RCHC")
        txtRCHK.DataBindings.Add("Text", bsSubArea, "RCHK")
        txtRFPW.DataBindings.Add("Text", bsSubArea, "RFPW")
        txtRFPL.DataBindings.Add("Text", bsSubArea, "RFPL")
        txtRSEE.DataBindings.Add("Text", bsSubArea, "RSEE")
        txtRSAE.DataBindings.Add("Text", bsSubArea, "RSAE")
        txtRSVE.DataBindings.Add("Text", bsSubArea, "RSVE")
        txtRSEP.DataBindings.Add("Text", bsSubArea, "RSEP")
        txtRSAP.DataBindings.Add("Text", bsSubArea, "RSAP")
        txtRSVP.DataBindings.Add("Text", bsSubArea, "RSVP")
        txtRSV.DataBindings.Add("Text", bsSubArea, "RSV")
        txtRSRR.DataBindings.Add("Text", bsSubArea, "RSRR")
        txtRSYS.DataBindings.Add("Text", bsSubArea, "RSYS")
        txtRSYN.DataBindings.Add("Text", bsSubArea, "RSYN")
        txtRSHC.DataBindings.Add("Text", bsSubArea, "RSHC")
        txtRSDP.DataBindings.Add("Text", bsSubArea, "RSDP")
        txtRSBD.DataBindings.Add("Text", bsSubArea, "RSBD")
        txtPCOF.DataBindings.Add("Text", bsSubArea, "PCOF")
        cboNIRR.DataBindings.Add("Text", bsSubArea, "NIRR")
        cboIRR.DataBindings.Add("Text", bsSubArea, "IRR")
        txtIRI.DataBindings.Add("Text", bsSubArea, "IRI")
        txtIDR.DataBindings.Add("TExt", bsSubArea, "IDR")
        txtIFA.DataBindings.Add("Text", bsSubArea, "IFA")
        cboLM.DataBindings.Add("Text", bsSubArea, "LM")
        cboIFD.DataBindings.Add("Text", bsSubArea, "IFD")
        txtIDF1.DataBindings.Add("Text", bsSubArea, "IDF1")
        txtIDF2.DataBindings.Add("Text", bsSubArea, "IDF2")
        txtIDF3.DataBindings.Add("Text", bsSubArea, "IDF3")
        txtIDF4.DataBindings.Add("Text", bsSubArea, "IDF4")
        txtIDF5.DataBindings.Add("Text", bsSubArea, "IDF5")
        txtIDF6.DataBindings.Add("Text", bsSubArea, "IDF6")
        txtBIR.DataBindings.Add("Text", bsSubArea, "BIR")
        txtEFI.DataBindings.Add("Text", bsSubArea, "EFI")
        txtVIMX.DataBindings.Add("Text", bsSubArea, "VIMX")
        txtARMN.DataBindings.Add("Text", bsSubArea, "ARMN")
        txtARMX.DataBindings.Add("Text", bsSubArea, "ARMX")
        txtBFT.DataBindings.Add("Text", bsSubArea, "BFT")
        txtFNP4.DataBindings.Add("Text", bsSubArea, "FNP4")
        txtFMX.DataBindings.Add("Text", bsSubArea, "FMX")
        txtDRT.DataBindings.Add("Text", bsSubArea, "DRT")
        txtFDSF.DataBindings.Add("Text", bsSubArea, "FDSF")
        txtPEC.DataBindings.Add("Text", bsSubArea, "PEC")
        txtDALG.DataBindings.Add("Text", bsSubArea, "DALG")
        txtVLGN.DataBindings.Add("Text", bsSubArea, "VLGN")
        txtCOWW.DataBindings.Add("Text", bsSubArea, "COWW")
        txtDDLG.DataBindings.Add("Text", bsSubArea, "DDLG")
        txtSOLQ.DataBindings.Add("Text", bsSubArea, "SOLQ")
        txtSFLG.DataBindings.Add("Text", bsSubArea, "SFLG")
        txtFNP2.DataBindings.Add("Text", bsSubArea, "FNP2")
        txtFNP5.DataBindings.Add("Text", bsSubArea, "FNP5")
        txtURBF.DataBindings.Add("Text", bsSubArea, "URBF")
        txtBCOF.DataBindings.Add("Text", bsSubArea, "BCOF")
        txtBFFL.DataBindings.Add("Text", bsSubArea, "BFFL")
        txtSAT1.DataBindings.Add("Text", bsSubArea, "SAT1")
        txtFPS1.DataBindings.Add("Text", bsSubArea, "FPS1")
        txtIRRS.DataBindings.Add("Text", bsSubArea, "IRRS")
        txtIRRW.DataBindings.Add("Text", bsSubArea, "IRRW")
        txtSAEL.DataBindings.Add("Text", bsSubArea, "SAEL")
        txtWTMN.DataBindings.Add("Text", bsSubArea, "WTMN")
        txtWTMX.DataBindings.Add("Text", bsSubArea, "WTMX")
        txtWTBL.DataBindings.Add("Text", bsSubArea, "WTBL")
        txtGWST.DataBindings.Add("Text", bsSubArea, "GWST")
        txtGWMX.DataBindings.Add("Text", bsSubArea, "GWMX")
        txtRFTT.DataBindings.Add("Text", bsSubArea, "RFTT")
        txtRFPK.DataBindings.Add("Text", bsSubArea, "RFPK")
        txtAZM.DataBindings.Add("Text", bsSubArea, "AZM")
        txtFL.DataBindings.Add("Text", bsSubArea, "FL")
        txtFW.DataBindings.Add("Text", bsSubArea, "FW")
        txtANGL.DataBindings.Add("Text", bsSubArea, "ANGL")

        'Set the table adapters for the SubArea Def database
        daSubAreaDef = New APEX_Inputs.dsApexDbTableAdapters.tblSUBAREA_DefTableAdapter
        ' The parameter definitions come from the parameter database, not the project database.
        daSubAreaDef.Connection = cnApexParam

        'Fill the table
        daSubAreaDef.Fill(dsApexDb.tblSUBAREA_Def)

        'Define the hash tables that contain min and max values and descriptions.
        For i = 0 To dsApexDb.tblSUBAREA_Def.Rows.Count - 1
            'MAX TABLE
            htMax.Add(dsApexDb.tblSUBAREA_Def.Rows(i).Item("Parameter"), dsApexDb.tblSUBAREA_Def.Rows(i).Item("MAX"))
            'MIN Table
            htMin.Add(dsApexDb.tblSUBAREA_Def.Rows(i).Item("Parameter"), dsApexDb.tblSUBAREA_Def.Rows(i).Item("MIN"))
            'Description table
            htDescription.Add(dsApexDb.tblSUBAREA_Def.Rows(i).Item("Parameter"), dsApexDb.tblSUBAREA_Def.Rows(i).Item("Description"))
            'Def Table
            htDef.Add(dsApexDb.tblSUBAREA_Def.Rows(i).Item("Parameter"), dsApexDb.tblSUBAREA_Def.Rows(i).Item("Def"))
        Next

        'Add SNAM to the description and def tables which are not in the database.
        htDescription.Add("SNAM", "Soil Name")
        ' SNAM is added by hand for description and default only, so it has no min or max entry.
        ' Hashtable.Add throws on a duplicate key, so tblSUBAREA_Def must not repeat a Parameter
        ' value or contain SNAM itself.
        htDef.Add("SNAM", "Soil Name")

        'Fill the IOPS Array 
        cmdApexGDB = New OleDbCommand("Select OPS_ID, DESC FROM " & _
                                        "tblOPSCCOM " & _
                                        "ORDER BY OPS_ID;", cnApexParam)
        ' The same adapter and command variables are reused for every lookup below; only the SQL
        ' and the target DataTable change each time.
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbOpsccom = New DataTable
        adpApexGDB.Fill(tbOpsccom)
        Dim strCode, strODesc As String
        strIOPSArray = New ArrayList
        For k = 0 To tbOpsccom.Rows.Count - 1
            strCode = tbOpsccom.Rows(k).Item("OPS_ID")
            strODesc = tbOpsccom.Rows(k).Item("DESC")
            ' Each entry has the form "OPS_ID: DESC", for example "12: some text", which is the
            ' format the lookup dialogs for this field are given.
            strIOPSArray.Add(strCode & ": " & strODesc)
            ' The comparison is between strings, so the label shows the description only when the
            ' bound IOPS text matches OPS_ID exactly. A code with no match leaves the label as it
            ' was.
            If strCode = txtIOPS.Text Then
                lblIOPS.Text = "(" & strODesc & ")"
            End If
        Next

        'Fill the IOW Array 
        cmdApexGDB = New OleDbCommand("Select IDON, OWNER, ID_OWHD FROM " & _
                                        "APEXHERD " & _
                                        "ORDER BY IDON;", cnApexProj)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbHerd = New DataTable
        ' tbHerd is kept and filtered again below for the herd numbers of one IDON.
        adpApexGDB.Fill(tbHerd)
        Dim strHerdInfo, strSubCode, strOwnerCode As String
        strIOWArray = New ArrayList
        For k = 0 To tbHerd.Rows.Count - 1
            strSubCode = tbHerd.Rows(k).Item("IDON")
            strOwnerCode = tbHerd.Rows(k).Item("OWNER")
            strHerdInfo = strSubCode & ": " & strOwnerCode
            ' APEXHERD can list several herds for the same IDON and OWNER, which would all build
            ' the same string. Contains keeps only the first, so two rows with IDON 3 and OWNER 7
            ' give one entry "3: 7".
            If strIOWArray.Contains(strHerdInfo) = False Then
                strIOWArray.Add(strHerdInfo)
            End If
        Next

        'Fill the II Array
        strIIArray = New ArrayList
        ' Only the herds whose IDON equals the current record's IOW text are taken. An IOW with no
        ' matching herd leaves the list empty.
        pHerdRows = tbHerd.Select("IDON = '" & txtIOW.Text & "'")
        Dim strHerdNum As String
        For k = 0 To pHerdRows.Length - 1
            strHerdNum = pHerdRows(k).Item("ID_OWHD")
            strOwnerCode = pHerdRows(k).Item("OWNER")
            ' Entries read "OWNER Herd Number: ID_OWHD", one per herd row of that IDON.
            strIIArray.Add(strOwnerCode & " Herd Number: " & strHerdNum)
        Next k
        ' The sort compares whole strings, so for one owner "Herd Number: 10" comes before "Herd
        ' Number: 2".
        strIIArray.Sort()

        'Fill the IWTH Array
        If AccessTableExists(m_wsnOutGDB, "tblUserDly") = True Then
            cmdApexGDB = New OleDbCommand("Select WID, FileName FROM " & _
                                            "tblUserDly " & _
                                            "ORDER BY WID;", cnApexProj)
            adpApexGDB = New OleDbDataAdapter
            adpApexGDB.SelectCommand = cmdApexGDB
            tbStations = New DataTable
            adpApexGDB.Fill(tbStations)
            Dim strWTHCode, strFNAME As String
            strWeatherArray = New ArrayList
            For k = 0 To tbStations.Rows.Count - 1
                strWTHCode = tbStations.Rows(k).Item("WID")
                strFNAME = tbStations.Rows(k).Item("FileName")
                ' Entries take the form "WID: FileName". The label takes the file name of the WID
                ' that matches the bound IWTH text.
                strWeatherArray.Add(strWTHCode & ": " & strFNAME)
                If strWTHCode = txtIWTH.Text Then
                    lblIWTH.Text = "(" & strFNAME & ")"
                End If
            Next
            'If there are no stations then prevent the user from adding any subareas
            If tbStations.Rows.Count = 0 Then
                lblIWTH.Text = ""
                txtIWTH.Enabled = False
                cmdIWTH.Enabled = False
                bolUserDly = False
            Else
                ' bolUserDly tells SetEditMode whether it may ever enable the weather button.
                bolUserDly = True
            End If
        Else
            lblIWTH.Text = ""
            txtIWTH.Enabled = False
            cmdIWTH.Enabled = False
            bolUserDly = False
        End If

        'Fill the SID (soil composition) Array
        cmdApexGDB = New OleDbCommand("Select SID, SNAM FROM " & _
                                        "APEXSOIL_COMP " & _
                                        "ORDER BY SID;", cnApexProj)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbSoilComp = New DataTable
        ' tbSoilComp is not shown in any list; it is used below to look up the soil name for the
        ' current INPS value.
        adpApexGDB.Fill(tbSoilComp)

        'Fill the LUNS array.  This does not need to be tied to the dialog box, just a lookup list.
        cmdApexGDB = New OleDbCommand("Select * FROM " & _
                                        "tblLuHydGrpLookup " & _
                                        "ORDER BY LandUseID;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbLuHydGrp = New DataTable
        ' All columns are read, but only LandUseID, LandUse, Cover and Condition are used, in
        ' LandUseID order.
        adpApexGDB.Fill(tbLuHydGrp)
        Dim strLunsID, strLName, strLCover, strLCondition, strLuns As String
        Dim strDisplay As String
        strLunsArray = New ArrayList
        lblLUNS.Text = ""
        For k = 0 To tbLuHydGrp.Rows.Count - 1
            strLunsID = tbLuHydGrp.Rows(k).Item("LandUseID")
            strLName = tbLuHydGrp.Rows(k).Item("LandUse")
            strLCover = tbLuHydGrp.Rows(k).Item("Cover")
            strLCondition = tbLuHydGrp.Rows(k).Item("Condition")
            strLuns = strLunsID & ": " & strLName
            ' "NA" parts are skipped. For example, ID 5, LandUse "Pasture", Cover "NA" and
            ' Condition "Good" give "5: Pasture, Good" for the list.
            If strLCover <> "NA" Then strLuns = strLuns & ", " & strLCover
            If strLCondition <> "NA" Then strLuns = strLuns & ", " & strLCondition
            strLunsArray.Add(strLuns)
            ' The label text is the same as the list entry without the ID prefix, so the example
            ' above shows "(Pasture, Good)".
            strDisplay = strLName
            If strLCover <> "NA" Then strDisplay = strDisplay & ", " & strLCover
            If strLCondition <> "NA" Then strDisplay = strDisplay & ", " & strLCondition
            If strLunsID = txtLUNS.Text Then
                lblLUNS.Text = "(" & strDisplay & ")"
            End If
        Next

        'Finally, set the Idf values to an empty string
        lblIDF1.Text = ""
        lblIDF2.Text = ""
        lblIDF4.Text = ""
        lblIDF5.Text = ""

        'Fill the IDF values array and fill in the labels
        cmdApexGDB = New OleDbCommand("Select FTID, FTNM FROM " & _
                                        "tblFERTCOM " & _
                                        "ORDER BY FTID;", cnApexParam)
        adpApexGDB = New OleDbDataAdapter
        adpApexGDB.SelectCommand = cmdApexGDB
        tbFertCom = New DataTable
        adpApexGDB.Fill(tbFertCom)
        Dim strFTID, strFTNAM As String
        strFertArray = New ArrayList
        For k = 0 To tbFertCom.Rows.Count - 1
            strFTID = tbFertCom.Rows(k).Item("FTID")
            strFTNAM = tbFertCom.Rows(k).Item("FTNM")
            strFertArray.Add(strFTID & ": " & strFTNAM)
            ' The four checks are independent, so one FTID can fill several labels when several
            ' fields hold the same code.
            If strFTID = txtIDF1.Text Then
                lblIDF1.Text = "(" & strFTNAM & ")"
            End If
            If strFTID = txtIDF2.Text Then
                lblIDF2.Text = "(" & strFTNAM & ")"
            End If
            If strFTID = txtIDF4.Text Then
                lblIDF4.Text = "(" & strFTNAM & ")"
            End If
            If strFTID = txtIDF5.Text Then
                lblIDF5.Text = "(" & strFTNAM & ")"
            End If
        Next

        'Fill the Herds list box
        lstHerds.Items.Clear()
        For k = 0 To strIIArray.Count - 1
            ' The herd list shows the sorted strIIArray, that is, the herds of the current IOW.
            lstHerds.Items.Add(strIIArray(k))
        Next k

        'Time to fill the Method, NY, and XTP rows
        intCurrSubArea = Val(lstSNUM.Text)
        Dim pCurrRow() As DataRow
        ' The current SNUM must exist in SUBAREA, because the first match is read without a check.
        pCurrRow = dsApexProjDb.SUBAREA.Select("SNUM = " & intCurrSubArea)
        For i = 1 To 10
            ' Up to ten NY_/XTP_ pairs are read, and only pairs with a nonzero NY become grid
            ' rows. For example, NY_1=3, XTP_1=0.5 and NY_2=0 give the single row (3, 0.5).
            If pCurrRow(0)("NY_" & i) <> 0 Then
                Dim intCurrNY As Integer
                intCurrNY = pCurrRow(0)("NY_" & i)
                Dim dblCurrXTP As Double
                dblCurrXTP = pCurrRow(0)("XTP_" & i)
                dgHerds.Rows.Add(intCurrNY, dblCurrXTP)
            End If
        Next


        Dim pSoilCompRow() As DataRow
        ' INPS is put into the filter as it stands, so it must be a SID present in APEXSOIL_COMP
        ' for the first match to exist.
        pSoilCompRow = tbSoilComp.Select("SID = " & txtINPS.Text)
        txtSNAM.Text = pSoilCompRow(0).Item("SNAM")

        ' The form always opens in browse mode, with every field locked and only Edit and Cancel
        ' available.
        SetEditMode(False)

        'Set the formLoaded variable
        frmLoaded = True

        'This code is set up to make sure that the correct info is in the controls when the dialog box loads up.  This will prevent errors.
        cboSite.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Switches the whole form between browse mode (False) and edit mode (True). Navigation
    ''' controls get the opposite state to the data fields, so the current record cannot change
    ''' while it is being edited.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        ' The site combo and SNUM list are disabled during editing, because moving the binding
        ' source would change the row under edit.
        Me.cboSite.Enabled = Not IsEdit
        Me.lstSNUM.Enabled = Not IsEdit
        Me.txtTITLE.ReadOnly = Not IsEdit
        Me.txtIOPS.ReadOnly = Not IsEdit
        Me.txtIOW.ReadOnly = Not IsEdit
        Me.txtII.ReadOnly = Not IsEdit
        Me.txtIAPL.ReadOnly = Not IsEdit
        ' Combo boxes have no ReadOnly property, so they are locked through Enabled instead.
        Me.cboIFLS.Enabled = IsEdit
        Me.cboNVCN.Enabled = IsEdit
        Me.txtIWTH.ReadOnly = Not IsEdit
        Me.txtIPTS.ReadOnly = Not IsEdit
        Me.txtISAO.ReadOnly = Not IsEdit
        Me.txtLUNS.ReadOnly = Not IsEdit
        Me.txtIMW.ReadOnly = Not IsEdit
        Me.txtSNO.ReadOnly = Not IsEdit
        Me.txtSTDO.ReadOnly = Not IsEdit
        Me.txtXCT.ReadOnly = Not IsEdit
        Me.txtYCT.ReadOnly = Not IsEdit
        Me.txtWSA.ReadOnly = Not IsEdit
        Me.txtCHL.ReadOnly = Not IsEdit
        Me.txtCHD.ReadOnly = Not IsEdit
        Me.txtCHS.ReadOnly = Not IsEdit
        Me.txtCHN.ReadOnly = Not IsEdit
        Me.txtSLP.ReadOnly = Not IsEdit
        Me.txtSPLG.ReadOnly = Not IsEdit
        Me.txtUPN.ReadOnly = Not IsEdit
        Me.txtFFPQ.ReadOnly = Not IsEdit
        Me.txtRCHL.ReadOnly = Not IsEdit
        Me.txtRCHD.ReadOnly = Not IsEdit
        Me.txtRCBW.ReadOnly = Not IsEdit
        Me.txtRCTW.ReadOnly = Not IsEdit
        Me.txtRCHS.ReadOnly = Not IsEdit
        Me.txtRCHN.ReadOnly = Not IsEdit
        Me.txtRCHC.ReadOnly = Not IsEdit
        Me.txtRCHK.ReadOnly = Not IsEdit
        Me.txtRFPW.ReadOnly = Not IsEdit
        Me.txtRFPL.ReadOnly = Not IsEdit
        Me.txtRSEE.ReadOnly = Not IsEdit
        Me.txtRSAE.ReadOnly = Not IsEdit
        Me.txtRSVE.ReadOnly = Not IsEdit
        Me.txtRSEP.ReadOnly = Not IsEdit
        Me.txtRSAP.ReadOnly = Not IsEdit
        Me.txtRSVP.ReadOnly = Not IsEdit
        Me.txtRSV.ReadOnly = Not IsEdit
        Me.txtRSRR.ReadOnly = Not IsEdit
        Me.txtRSYS.ReadOnly = Not IsEdit
        Me.txtRSYN.ReadOnly = Not IsEdit
        Me.txtRSHC.ReadOnly = Not IsEdit
        Me.txtRSDP.ReadOnly = Not IsEdit
        Me.txtRSBD.ReadOnly = Not IsEdit
        Me.txtPCOF.ReadOnly = Not IsEdit
        Me.cboNIRR.Enabled = IsEdit
        Me.cboIRR.Enabled = IsEdit
        Me.txtIRI.ReadOnly = Not IsEdit
        Me.txtIDR.Enabled = IsEdit
        Me.txtIFA.ReadOnly = Not IsEdit
        Me.cboLM.Enabled = IsEdit
        Me.cboIFD.Enabled = IsEdit
        Me.txtIDF1.ReadOnly = Not IsEdit
        Me.txtIDF2.ReadOnly = Not IsEdit
        Me.txtIDF3.ReadOnly = Not IsEdit
        Me.txtIDF4.ReadOnly = Not IsEdit
        Me.txtIDF5.ReadOnly = Not IsEdit
        Me.txtIDF6.ReadOnly = Not IsEdit
        Me.txtBIR.ReadOnly = Not IsEdit
        Me.txtEFI.ReadOnly = Not IsEdit
        Me.txtVIMX.ReadOnly = Not IsEdit
        Me.txtARMN.ReadOnly = Not IsEdit
        Me.txtARMX.ReadOnly = Not IsEdit
        Me.txtBFT.ReadOnly = Not IsEdit
        Me.txtFNP4.ReadOnly = Not IsEdit
        Me.txtFMX.ReadOnly = Not IsEdit
        Me.txtDRT.ReadOnly = Not IsEdit
        Me.txtFDSF.ReadOnly = Not IsEdit
        Me.txtPEC.ReadOnly = Not IsEdit
        Me.txtDALG.ReadOnly = Not IsEdit
        Me.txtVLGN.ReadOnly = Not IsEdit
        Me.txtCOWW.ReadOnly = Not IsEdit
        Me.txtDDLG.ReadOnly = Not IsEdit
        Me.txtSOLQ.ReadOnly = Not IsEdit
        Me.txtSFLG.ReadOnly = Not IsEdit
        Me.txtFNP2.ReadOnly = Not IsEdit
        Me.txtFNP5.ReadOnly = Not IsEdit
        Me.txtURBF.ReadOnly = Not IsEdit
        Me.txtBCOF.ReadOnly = Not IsEdit
        Me.txtBFFL.ReadOnly = Not IsEdit
        ' The herd list and herd grid are switched with Enabled, together with the add and delete
        ' herd buttons further down.
        Me.lstHerds.Enabled = IsEdit
        Me.dgHerds.Enabled = IsEdit
        Me.txtSAT1.ReadOnly = Not IsEdit
        Me.txtFPS1.ReadOnly = Not IsEdit
        Me.txtIRRS.ReadOnly = Not IsEdit
        Me.txtIRRW.ReadOnly = Not IsEdit
        Me.txtSAEL.ReadOnly = Not IsEdit
        Me.txtWTMN.ReadOnly = Not IsEdit
        Me.txtWTMX.ReadOnly = Not IsEdit
        Me.txtWTBL.ReadOnly = Not IsEdit
        Me.txtGWST.ReadOnly = Not IsEdit
        Me.txtGWMX.ReadOnly = Not IsEdit
        Me.txtRFTT.ReadOnly = Not IsEdit
        Me.txtRFPK.ReadOnly = Not IsEdit
        Me.txtAZM.ReadOnly = Not IsEdit
        Me.txtFL.ReadOnly = Not IsEdit
        Me.txtFW.ReadOnly = Not IsEdit
        Me.txtANGL.ReadOnly = Not IsEdit
        Me.cmdIOPS.Enabled = IsEdit
        Me.cmdIOW.Enabled = IsEdit
        Me.cmdII.Enabled = IsEdit
        ' When Load found no weather stations, this button is never enabled, so it stays disabled
        ' in both modes.
        If bolUserDly = True Then
            Me.cmdIWTH.Enabled = IsEdit
        End If
        Me.cmdLUNS.Enabled = IsEdit
        ' Save and Cancel Edit are available only while editing, and Edit and Cancel only while
        ' browsing, so exactly one pair works at a time.
        Me.cmdCancelEdit.Enabled = IsEdit
        Me.cmdSave.Enabled = IsEdit
        Me.cmdEdit.Enabled = Not IsEdit
        Me.cmdCancel.Enabled = Not IsEdit
        Me.cmdIDF1.Enabled = IsEdit
        Me.cmdIDF2.Enabled = IsEdit
        Me.cmdIDF3.Enabled = IsEdit
        Me.cmdIDF4.Enabled = IsEdit
        Me.cmdIDF5.Enabled = IsEdit
        Me.cmdIDF6.Enabled = IsEdit
        Me.cmdAddHerd.Enabled = IsEdit
        Me.cmdDelHerd.Enabled = IsEdit

        ' Clearing the herd selection on every mode change stops a stale selection from being
        ' carried into the next edit.
        lstHerds.ClearSelected()

    End Sub

    ''' <summary>
    ''' Closes both database connections opened in Load, then closes the form held in
    ''' frmSubAreaEditForm.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        cnApexParam.Close()
        cnApexProj.Close()
        frmSubAreaEditForm.Close()
    End Sub
End Class
