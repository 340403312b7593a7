Partial Class frmSoilsEdit

    ''' <summary>
    ''' Creates the declared controls, each named as its field, in a plain layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim HSGLabel As System.Windows.Forms.Label
        Dim SIDLabel As System.Windows.Forms.Label
        Dim NLAYERLabel As System.Windows.Forms.Label
        Dim SALBLabel As System.Windows.Forms.Label
        Dim FFCLabel As System.Windows.Forms.Label
        Dim TSLALabel As System.Windows.Forms.Label
        Dim XIDSLabel As System.Windows.Forms.Label
        Dim RTN1Label As System.Windows.Forms.Label
        Dim XIDKLabel As System.Windows.Forms.Label
        Dim ZQTLabel As System.Windows.Forms.Label
        Dim ZFLabel As System.Windows.Forms.Label
        Dim ZTKLabel As System.Windows.Forms.Label
        Dim FBMLabel As System.Windows.Forms.Label
        Dim FHPLabel As System.Windows.Forms.Label
        Dim LAYERLabel As System.Windows.Forms.Label
        Dim CACLabel As System.Windows.Forms.Label
        Dim WLMNLabel As System.Windows.Forms.Label
        Dim WLSNLabel As System.Windows.Forms.Label
        Dim WHPCLabel As System.Windows.Forms.Label
        Dim WHSCLabel As System.Windows.Forms.Label
        Dim WBMCLabel As System.Windows.Forms.Label
        Dim WLSLNCLabel As System.Windows.Forms.Label
        Dim WLSLCLabel As System.Windows.Forms.Label
        Dim WLMCLabel As System.Windows.Forms.Label
        Dim WLSCLabel As System.Windows.Forms.Label
        Dim WLSLLabel As System.Windows.Forms.Label
        Dim WLMLabel As System.Windows.Forms.Label
        Dim WLSLabel As System.Windows.Forms.Label
        Dim CPRHLabel As System.Windows.Forms.Label
        Dim CPRVLabel As System.Windows.Forms.Label
        Dim STLabel As System.Windows.Forms.Label
        Dim STFRLabel As System.Windows.Forms.Label
        Dim WHPNLabel As System.Windows.Forms.Label
        Dim WHSNLabel As System.Windows.Forms.Label
        Dim WBMNLabel As System.Windows.Forms.Label
        Dim CGN2OLabel As System.Windows.Forms.Label
        Dim CGCO2Label As System.Windows.Forms.Label
        Dim CGO2Label As System.Windows.Forms.Label
        Dim ASHZLabel As System.Windows.Forms.Label
        Dim SULFLabel As System.Windows.Forms.Label
        Dim FE26Label As System.Windows.Forms.Label
        Dim BDLabel As System.Windows.Forms.Label
        Dim ZLabel As System.Windows.Forms.Label
        Dim WOCLabel As System.Windows.Forms.Label
        Dim SMBLabel As System.Windows.Forms.Label
        Dim PHLabel As System.Windows.Forms.Label
        Dim WNLabel As System.Windows.Forms.Label
        Dim SILLabel As System.Windows.Forms.Label
        Dim SANLabel As System.Windows.Forms.Label
        Dim FCLabel As System.Windows.Forms.Label
        Dim UWLabel As System.Windows.Forms.Label
        Dim ECNDLabel As System.Windows.Forms.Label
        Dim EXCKLabel As System.Windows.Forms.Label
        Dim WPOLabel As System.Windows.Forms.Label
        Dim HCLLabel As System.Windows.Forms.Label
        Dim SATCLabel As System.Windows.Forms.Label
        Dim PSPLabel As System.Windows.Forms.Label
        Dim BDDLabel As System.Windows.Forms.Label
        Dim RSDLabel As System.Windows.Forms.Label
        Dim SSFLabel As System.Windows.Forms.Label
        Dim CNDSLabel As System.Windows.Forms.Label
        Dim ROKLabel As System.Windows.Forms.Label
        Dim CECLabel As System.Windows.Forms.Label
        Me.lstSNAM = New System.Windows.Forms.ListBox
        Me.cboHSG = New System.Windows.Forms.ComboBox
        Me.txtSID = New System.Windows.Forms.TextBox
        Me.txtNLAYER = New System.Windows.Forms.TextBox
        Me.txtSALB = New System.Windows.Forms.TextBox
        Me.txtFFC = New System.Windows.Forms.TextBox
        Me.txtTSLA = New System.Windows.Forms.TextBox
        Me.txtXIDS = New System.Windows.Forms.TextBox
        Me.txtRTN1 = New System.Windows.Forms.TextBox
        Me.txtXIDK = New System.Windows.Forms.TextBox
        Me.txtZQT = New System.Windows.Forms.TextBox
        Me.txtZF = New System.Windows.Forms.TextBox
        Me.txtZTK = New System.Windows.Forms.TextBox
        Me.txtFBM = New System.Windows.Forms.TextBox
        Me.txtFHP = New System.Windows.Forms.TextBox
        Me.grpComp = New System.Windows.Forms.GroupBox
        Me.cboLAYER = New System.Windows.Forms.ComboBox
        Me.txtCAC = New System.Windows.Forms.TextBox
        Me.txtWLMN = New System.Windows.Forms.TextBox
        Me.txtWLSN = New System.Windows.Forms.TextBox
        Me.txtWHPC = New System.Windows.Forms.TextBox
        Me.txtWHSC = New System.Windows.Forms.TextBox
        Me.txtWBMC = New System.Windows.Forms.TextBox
        Me.txtWLSLNC = New System.Windows.Forms.TextBox
        Me.txtWLSLC = New System.Windows.Forms.TextBox
        Me.txtWLMC = New System.Windows.Forms.TextBox
        Me.txtWLSC = New System.Windows.Forms.TextBox
        Me.txtWLSL = New System.Windows.Forms.TextBox
        Me.txtWLM = New System.Windows.Forms.TextBox
        Me.txtWLS = New System.Windows.Forms.TextBox
        Me.txtCPRH = New System.Windows.Forms.TextBox
        Me.txtCPRV = New System.Windows.Forms.TextBox
        Me.txtST = New System.Windows.Forms.TextBox
        Me.txtSTFR = New System.Windows.Forms.TextBox
        Me.txtWHPN = New System.Windows.Forms.TextBox
        Me.txtWHSN = New System.Windows.Forms.TextBox
        Me.txtWBMN = New System.Windows.Forms.TextBox
        Me.txtCGN2O = New System.Windows.Forms.TextBox
        Me.txtCGCO2 = New System.Windows.Forms.TextBox
        Me.txtCGO2 = New System.Windows.Forms.TextBox
        Me.txtASHZ = New System.Windows.Forms.TextBox
        Me.txtSULF = New System.Windows.Forms.TextBox
        Me.txtFE26 = New System.Windows.Forms.TextBox
        Me.txtBD = New System.Windows.Forms.TextBox
        Me.txtZ = New System.Windows.Forms.TextBox
        Me.txtWOC = New System.Windows.Forms.TextBox
        Me.txtSMB = New System.Windows.Forms.TextBox
        Me.txtPH = New System.Windows.Forms.TextBox
        Me.txtWN = New System.Windows.Forms.TextBox
        Me.txtSIL = New System.Windows.Forms.TextBox
        Me.txtSAN = New System.Windows.Forms.TextBox
        Me.txtFC = New System.Windows.Forms.TextBox
        Me.txtUW = New System.Windows.Forms.TextBox
        Me.txtECND = New System.Windows.Forms.TextBox
        Me.txtEXCK = New System.Windows.Forms.TextBox
        Me.txtWPO = New System.Windows.Forms.TextBox
        Me.txtHCL = New System.Windows.Forms.TextBox
        Me.txtSATC = New System.Windows.Forms.TextBox
        Me.txtPSP = New System.Windows.Forms.TextBox
        Me.txtBDD = New System.Windows.Forms.TextBox
        Me.txtRSD = New System.Windows.Forms.TextBox
        Me.txtSSF = New System.Windows.Forms.TextBox
        Me.txtCNDS = New System.Windows.Forms.TextBox
        Me.txtROK = New System.Windows.Forms.TextBox
        Me.txtCEC = New System.Windows.Forms.TextBox
        Me.grpLayer = New System.Windows.Forms.GroupBox
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        HSGLabel = New System.Windows.Forms.Label
        SIDLabel = New System.Windows.Forms.Label
        NLAYERLabel = New System.Windows.Forms.Label
        SALBLabel = New System.Windows.Forms.Label
        FFCLabel = New System.Windows.Forms.Label
        TSLALabel = New System.Windows.Forms.Label
        XIDSLabel = New System.Windows.Forms.Label
        RTN1Label = New System.Windows.Forms.Label
        XIDKLabel = New System.Windows.Forms.Label
        ZQTLabel = New System.Windows.Forms.Label
        ZFLabel = New System.Windows.Forms.Label
        ZTKLabel = New System.Windows.Forms.Label
        FBMLabel = New System.Windows.Forms.Label
        FHPLabel = New System.Windows.Forms.Label
        LAYERLabel = New System.Windows.Forms.Label
        CACLabel = New System.Windows.Forms.Label
        WLMNLabel = New System.Windows.Forms.Label
        WLSNLabel = New System.Windows.Forms.Label
        WHPCLabel = New System.Windows.Forms.Label
        WHSCLabel = New System.Windows.Forms.Label
        WBMCLabel = New System.Windows.Forms.Label
        WLSLNCLabel = New System.Windows.Forms.Label
        WLSLCLabel = New System.Windows.Forms.Label
        WLMCLabel = New System.Windows.Forms.Label
        WLSCLabel = New System.Windows.Forms.Label
        WLSLLabel = New System.Windows.Forms.Label
        WLMLabel = New System.Windows.Forms.Label
        WLSLabel = New System.Windows.Forms.Label
        CPRHLabel = New System.Windows.Forms.Label
        CPRVLabel = New System.Windows.Forms.Label
        STLabel = New System.Windows.Forms.Label
        STFRLabel = New System.Windows.Forms.Label
        WHPNLabel = New System.Windows.Forms.Label
        WHSNLabel = New System.Windows.Forms.Label
        WBMNLabel = New System.Windows.Forms.Label
        CGN2OLabel = New System.Windows.Forms.Label
        CGCO2Label = New System.Windows.Forms.Label
        CGO2Label = New System.Windows.Forms.Label
        ASHZLabel = New System.Windows.Forms.Label
        SULFLabel = New System.Windows.Forms.Label
        FE26Label = New System.Windows.Forms.Label
        BDLabel = New System.Windows.Forms.Label
        ZLabel = New System.Windows.Forms.Label
        WOCLabel = New System.Windows.Forms.Label
        SMBLabel = New System.Windows.Forms.Label
        PHLabel = New System.Windows.Forms.Label
        WNLabel = New System.Windows.Forms.Label
        SILLabel = New System.Windows.Forms.Label
        SANLabel = New System.Windows.Forms.Label
        FCLabel = New System.Windows.Forms.Label
        UWLabel = New System.Windows.Forms.Label
        ECNDLabel = New System.Windows.Forms.Label
        EXCKLabel = New System.Windows.Forms.Label
        WPOLabel = New System.Windows.Forms.Label
        HCLLabel = New System.Windows.Forms.Label
        SATCLabel = New System.Windows.Forms.Label
        PSPLabel = New System.Windows.Forms.Label
        BDDLabel = New System.Windows.Forms.Label
        RSDLabel = New System.Windows.Forms.Label
        SSFLabel = New System.Windows.Forms.Label
        CNDSLabel = New System.Windows.Forms.Label
        ROKLabel = New System.Windows.Forms.Label
        CECLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lstSNAM
        '
        Me.lstSNAM.Location = New System.Drawing.Point(10, 10)
        Me.lstSNAM.Name = "lstSNAM"
        Me.lstSNAM.Size = New System.Drawing.Size(150, 420)
        Me.lstSNAM.TabIndex = 0
        Me.lstSNAM.FormattingEnabled = True
        '
        'HSGLabel
        '
        HSGLabel.Location = New System.Drawing.Point(8, 23)
        HSGLabel.Name = "HSGLabel"
        HSGLabel.Size = New System.Drawing.Size(70, 13)
        HSGLabel.TabIndex = 1
        HSGLabel.Text = "HSG:"
        HSGLabel.AutoSize = False
        '
        'cboHSG
        '
        Me.cboHSG.Location = New System.Drawing.Point(80, 20)
        Me.cboHSG.Name = "cboHSG"
        Me.cboHSG.Size = New System.Drawing.Size(100, 20)
        Me.cboHSG.TabIndex = 2
        '
        'SIDLabel
        '
        SIDLabel.Location = New System.Drawing.Point(198, 23)
        SIDLabel.Name = "SIDLabel"
        SIDLabel.Size = New System.Drawing.Size(70, 13)
        SIDLabel.TabIndex = 3
        SIDLabel.Text = "SID:"
        SIDLabel.AutoSize = False
        '
        'txtSID
        '
        Me.txtSID.Location = New System.Drawing.Point(270, 20)
        Me.txtSID.Name = "txtSID"
        Me.txtSID.Size = New System.Drawing.Size(100, 20)
        Me.txtSID.TabIndex = 4
        '
        'NLAYERLabel
        '
        NLAYERLabel.Location = New System.Drawing.Point(388, 23)
        NLAYERLabel.Name = "NLAYERLabel"
        NLAYERLabel.Size = New System.Drawing.Size(70, 13)
        NLAYERLabel.TabIndex = 5
        NLAYERLabel.Text = "NLAYER:"
        NLAYERLabel.AutoSize = False
        '
        'txtNLAYER
        '
        Me.txtNLAYER.Location = New System.Drawing.Point(460, 20)
        Me.txtNLAYER.Name = "txtNLAYER"
        Me.txtNLAYER.Size = New System.Drawing.Size(100, 20)
        Me.txtNLAYER.TabIndex = 6
        '
        'SALBLabel
        '
        SALBLabel.Location = New System.Drawing.Point(578, 23)
        SALBLabel.Name = "SALBLabel"
        SALBLabel.Size = New System.Drawing.Size(70, 13)
        SALBLabel.TabIndex = 7
        SALBLabel.Text = "SALB:"
        SALBLabel.AutoSize = False
        '
        'txtSALB
        '
        Me.txtSALB.Location = New System.Drawing.Point(650, 20)
        Me.txtSALB.Name = "txtSALB"
        Me.txtSALB.Size = New System.Drawing.Size(100, 20)
        Me.txtSALB.TabIndex = 8
        '
        'FFCLabel
        '
        FFCLabel.Location = New System.Drawing.Point(768, 23)
        FFCLabel.Name = "FFCLabel"
        FFCLabel.Size = New System.Drawing.Size(70, 13)
        FFCLabel.TabIndex = 9
        FFCLabel.Text = "FFC:"
        FFCLabel.AutoSize = False
        '
        'txtFFC
        '
        Me.txtFFC.Location = New System.Drawing.Point(840, 20)
        Me.txtFFC.Name = "txtFFC"
        Me.txtFFC.Size = New System.Drawing.Size(100, 20)
        Me.txtFFC.TabIndex = 10
        '
        'TSLALabel
        '
        TSLALabel.Location = New System.Drawing.Point(8, 49)
        TSLALabel.Name = "TSLALabel"
        TSLALabel.Size = New System.Drawing.Size(70, 13)
        TSLALabel.TabIndex = 11
        TSLALabel.Text = "TSLA:"
        TSLALabel.AutoSize = False
        '
        'txtTSLA
        '
        Me.txtTSLA.Location = New System.Drawing.Point(80, 46)
        Me.txtTSLA.Name = "txtTSLA"
        Me.txtTSLA.Size = New System.Drawing.Size(100, 20)
        Me.txtTSLA.TabIndex = 12
        '
        'XIDSLabel
        '
        XIDSLabel.Location = New System.Drawing.Point(198, 49)
        XIDSLabel.Name = "XIDSLabel"
        XIDSLabel.Size = New System.Drawing.Size(70, 13)
        XIDSLabel.TabIndex = 13
        XIDSLabel.Text = "XIDS:"
        XIDSLabel.AutoSize = False
        '
        'txtXIDS
        '
        Me.txtXIDS.Location = New System.Drawing.Point(270, 46)
        Me.txtXIDS.Name = "txtXIDS"
        Me.txtXIDS.Size = New System.Drawing.Size(100, 20)
        Me.txtXIDS.TabIndex = 14
        '
        'RTN1Label
        '
        RTN1Label.Location = New System.Drawing.Point(388, 49)
        RTN1Label.Name = "RTN1Label"
        RTN1Label.Size = New System.Drawing.Size(70, 13)
        RTN1Label.TabIndex = 15
        RTN1Label.Text = "RTN1:"
        RTN1Label.AutoSize = False
        '
        'txtRTN1
        '
        Me.txtRTN1.Location = New System.Drawing.Point(460, 46)
        Me.txtRTN1.Name = "txtRTN1"
        Me.txtRTN1.Size = New System.Drawing.Size(100, 20)
        Me.txtRTN1.TabIndex = 16
        '
        'XIDKLabel
        '
        XIDKLabel.Location = New System.Drawing.Point(578, 49)
        XIDKLabel.Name = "XIDKLabel"
        XIDKLabel.Size = New System.Drawing.Size(70, 13)
        XIDKLabel.TabIndex = 17
        XIDKLabel.Text = "XIDK:"
        XIDKLabel.AutoSize = False
        '
        'txtXIDK
        '
        Me.txtXIDK.Location = New System.Drawing.Point(650, 46)
        Me.txtXIDK.Name = "txtXIDK"
        Me.txtXIDK.Size = New System.Drawing.Size(100, 20)
        Me.txtXIDK.TabIndex = 18
        '
        'ZQTLabel
        '
        ZQTLabel.Location = New System.Drawing.Point(768, 49)
        ZQTLabel.Name = "ZQTLabel"
        ZQTLabel.Size = New System.Drawing.Size(70, 13)
        ZQTLabel.TabIndex = 19
        ZQTLabel.Text = "ZQT:"
        ZQTLabel.AutoSize = False
        '
        'txtZQT
        '
        Me.txtZQT.Location = New System.Drawing.Point(840, 46)
        Me.txtZQT.Name = "txtZQT"
        Me.txtZQT.Size = New System.Drawing.Size(100, 20)
        Me.txtZQT.TabIndex = 20
        '
        'ZFLabel
        '
        ZFLabel.Location = New System.Drawing.Point(8, 75)
        ZFLabel.Name = "ZFLabel"
        ZFLabel.Size = New System.Drawing.Size(70, 13)
        ZFLabel.TabIndex = 21
        ZFLabel.Text = "ZF:"
        ZFLabel.AutoSize = False
        '
        'txtZF
        '
        Me.txtZF.Location = New System.Drawing.Point(80, 72)
        Me.txtZF.Name = "txtZF"
        Me.txtZF.Size = New System.Drawing.Size(100, 20)
        Me.txtZF.TabIndex = 22
        '
        'ZTKLabel
        '
        ZTKLabel.Location = New System.Drawing.Point(198, 75)
        ZTKLabel.Name = "ZTKLabel"
        ZTKLabel.Size = New System.Drawing.Size(70, 13)
        ZTKLabel.TabIndex = 23
        ZTKLabel.Text = "ZTK:"
        ZTKLabel.AutoSize = False
        '
        'txtZTK
        '
        Me.txtZTK.Location = New System.Drawing.Point(270, 72)
        Me.txtZTK.Name = "txtZTK"
        Me.txtZTK.Size = New System.Drawing.Size(100, 20)
        Me.txtZTK.TabIndex = 24
        '
        'FBMLabel
        '
        FBMLabel.Location = New System.Drawing.Point(388, 75)
        FBMLabel.Name = "FBMLabel"
        FBMLabel.Size = New System.Drawing.Size(70, 13)
        FBMLabel.TabIndex = 25
        FBMLabel.Text = "FBM:"
        FBMLabel.AutoSize = False
        '
        'txtFBM
        '
        Me.txtFBM.Location = New System.Drawing.Point(460, 72)
        Me.txtFBM.Name = "txtFBM"
        Me.txtFBM.Size = New System.Drawing.Size(100, 20)
        Me.txtFBM.TabIndex = 26
        '
        'FHPLabel
        '
        FHPLabel.Location = New System.Drawing.Point(578, 75)
        FHPLabel.Name = "FHPLabel"
        FHPLabel.Size = New System.Drawing.Size(70, 13)
        FHPLabel.TabIndex = 27
        FHPLabel.Text = "FHP:"
        FHPLabel.AutoSize = False
        '
        'txtFHP
        '
        Me.txtFHP.Location = New System.Drawing.Point(650, 72)
        Me.txtFHP.Name = "txtFHP"
        Me.txtFHP.Size = New System.Drawing.Size(100, 20)
        Me.txtFHP.TabIndex = 28
        '
        'grpComp
        '
        Me.grpComp.Location = New System.Drawing.Point(170, 10)
        Me.grpComp.Name = "grpComp"
        Me.grpComp.Size = New System.Drawing.Size(966, 108)
        Me.grpComp.TabIndex = 29
        Me.grpComp.Text = "Soil"
        '
        'LAYERLabel
        '
        LAYERLabel.Location = New System.Drawing.Point(8, 23)
        LAYERLabel.Name = "LAYERLabel"
        LAYERLabel.Size = New System.Drawing.Size(70, 13)
        LAYERLabel.TabIndex = 30
        LAYERLabel.Text = "LAYER:"
        LAYERLabel.AutoSize = False
        '
        'cboLAYER
        '
        Me.cboLAYER.Location = New System.Drawing.Point(80, 20)
        Me.cboLAYER.Name = "cboLAYER"
        Me.cboLAYER.Size = New System.Drawing.Size(100, 21)
        Me.cboLAYER.TabIndex = 31
        '
        'CACLabel
        '
        CACLabel.Location = New System.Drawing.Point(8, 51)
        CACLabel.Name = "CACLabel"
        CACLabel.Size = New System.Drawing.Size(70, 13)
        CACLabel.TabIndex = 32
        CACLabel.Text = "CAC:"
        CACLabel.AutoSize = False
        '
        'txtCAC
        '
        Me.txtCAC.Location = New System.Drawing.Point(80, 48)
        Me.txtCAC.Name = "txtCAC"
        Me.txtCAC.Size = New System.Drawing.Size(100, 20)
        Me.txtCAC.TabIndex = 33
        '
        'WLMNLabel
        '
        WLMNLabel.Location = New System.Drawing.Point(198, 51)
        WLMNLabel.Name = "WLMNLabel"
        WLMNLabel.Size = New System.Drawing.Size(70, 13)
        WLMNLabel.TabIndex = 34
        WLMNLabel.Text = "WLMN:"
        WLMNLabel.AutoSize = False
        '
        'txtWLMN
        '
        Me.txtWLMN.Location = New System.Drawing.Point(270, 48)
        Me.txtWLMN.Name = "txtWLMN"
        Me.txtWLMN.Size = New System.Drawing.Size(100, 20)
        Me.txtWLMN.TabIndex = 35
        '
        'WLSNLabel
        '
        WLSNLabel.Location = New System.Drawing.Point(388, 51)
        WLSNLabel.Name = "WLSNLabel"
        WLSNLabel.Size = New System.Drawing.Size(70, 13)
        WLSNLabel.TabIndex = 36
        WLSNLabel.Text = "WLSN:"
        WLSNLabel.AutoSize = False
        '
        'txtWLSN
        '
        Me.txtWLSN.Location = New System.Drawing.Point(460, 48)
        Me.txtWLSN.Name = "txtWLSN"
        Me.txtWLSN.Size = New System.Drawing.Size(100, 20)
        Me.txtWLSN.TabIndex = 37
        '
        'WHPCLabel
        '
        WHPCLabel.Location = New System.Drawing.Point(578, 51)
        WHPCLabel.Name = "WHPCLabel"
        WHPCLabel.Size = New System.Drawing.Size(70, 13)
        WHPCLabel.TabIndex = 38
        WHPCLabel.Text = "WHPC:"
        WHPCLabel.AutoSize = False
        '
        'txtWHPC
        '
        Me.txtWHPC.Location = New System.Drawing.Point(650, 48)
        Me.txtWHPC.Name = "txtWHPC"
        Me.txtWHPC.Size = New System.Drawing.Size(100, 20)
        Me.txtWHPC.TabIndex = 39
        '
        'WHSCLabel
        '
        WHSCLabel.Location = New System.Drawing.Point(768, 51)
        WHSCLabel.Name = "WHSCLabel"
        WHSCLabel.Size = New System.Drawing.Size(70, 13)
        WHSCLabel.TabIndex = 40
        WHSCLabel.Text = "WHSC:"
        WHSCLabel.AutoSize = False
        '
        'txtWHSC
        '
        Me.txtWHSC.Location = New System.Drawing.Point(840, 48)
        Me.txtWHSC.Name = "txtWHSC"
        Me.txtWHSC.Size = New System.Drawing.Size(100, 20)
        Me.txtWHSC.TabIndex = 41
        '
        'WBMCLabel
        '
        WBMCLabel.Location = New System.Drawing.Point(8, 77)
        WBMCLabel.Name = "WBMCLabel"
        WBMCLabel.Size = New System.Drawing.Size(70, 13)
        WBMCLabel.TabIndex = 42
        WBMCLabel.Text = "WBMC:"
        WBMCLabel.AutoSize = False
        '
        'txtWBMC
        '
        Me.txtWBMC.Location = New System.Drawing.Point(80, 74)
        Me.txtWBMC.Name = "txtWBMC"
        Me.txtWBMC.Size = New System.Drawing.Size(100, 20)
        Me.txtWBMC.TabIndex = 43
        '
        'WLSLNCLabel
        '
        WLSLNCLabel.Location = New System.Drawing.Point(198, 77)
        WLSLNCLabel.Name = "WLSLNCLabel"
        WLSLNCLabel.Size = New System.Drawing.Size(70, 13)
        WLSLNCLabel.TabIndex = 44
        WLSLNCLabel.Text = "WLSLNC:"
        WLSLNCLabel.AutoSize = False
        '
        'txtWLSLNC
        '
        Me.txtWLSLNC.Location = New System.Drawing.Point(270, 74)
        Me.txtWLSLNC.Name = "txtWLSLNC"
        Me.txtWLSLNC.Size = New System.Drawing.Size(100, 20)
        Me.txtWLSLNC.TabIndex = 45
        '
        'WLSLCLabel
        '
        WLSLCLabel.Location = New System.Drawing.Point(388, 77)
        WLSLCLabel.Name = "WLSLCLabel"
        WLSLCLabel.Size = New System.Drawing.Size(70, 13)
        WLSLCLabel.TabIndex = 46
        WLSLCLabel.Text = "WLSLC:"
        WLSLCLabel.AutoSize = False
        '
        'txtWLSLC
        '
        Me.txtWLSLC.Location = New System.Drawing.Point(460, 74)
        Me.txtWLSLC.Name = "txtWLSLC"
        Me.txtWLSLC.Size = New System.Drawing.Size(100, 20)
        Me.txtWLSLC.TabIndex = 47
        '
        'WLMCLabel
        '
        WLMCLabel.Location = New System.Drawing.Point(578, 77)
        WLMCLabel.Name = "WLMCLabel"
        WLMCLabel.Size = New System.Drawing.Size(70, 13)
        WLMCLabel.TabIndex = 48
        WLMCLabel.Text = "WLMC:"
        WLMCLabel.AutoSize = False
        '
        'txtWLMC
        '
        Me.txtWLMC.Location = New System.Drawing.Point(650, 74)
        Me.txtWLMC.Name = "txtWLMC"
        Me.txtWLMC.Size = New System.Drawing.Size(100, 20)
        Me.txtWLMC.TabIndex = 49
        '
        'WLSCLabel
        '
        WLSCLabel.Location = New System.Drawing.Point(768, 77)
        WLSCLabel.Name = "WLSCLabel"
        WLSCLabel.Size = New System.Drawing.Size(70, 13)
        WLSCLabel.TabIndex = 50
        WLSCLabel.Text = "WLSC:"
        WLSCLabel.AutoSize = False
        '
        'txtWLSC
        '
        Me.txtWLSC.Location = New System.Drawing.Point(840, 74)
        Me.txtWLSC.Name = "txtWLSC"
        Me.txtWLSC.Size = New System.Drawing.Size(100, 20)
        Me.txtWLSC.TabIndex = 51
        '
        'WLSLLabel
        '
        WLSLLabel.Location = New System.Drawing.Point(8, 103)
        WLSLLabel.Name = "WLSLLabel"
        WLSLLabel.Size = New System.Drawing.Size(70, 13)
        WLSLLabel.TabIndex = 52
        WLSLLabel.Text = "WLSL:"
        WLSLLabel.AutoSize = False
        '
        'txtWLSL
        '
        Me.txtWLSL.Location = New System.Drawing.Point(80, 100)
        Me.txtWLSL.Name = "txtWLSL"
        Me.txtWLSL.Size = New System.Drawing.Size(100, 20)
        Me.txtWLSL.TabIndex = 53
        '
        'WLMLabel
        '
        WLMLabel.Location = New System.Drawing.Point(198, 103)
        WLMLabel.Name = "WLMLabel"
        WLMLabel.Size = New System.Drawing.Size(70, 13)
        WLMLabel.TabIndex = 54
        WLMLabel.Text = "WLM:"
        WLMLabel.AutoSize = False
        '
        'txtWLM
        '
        Me.txtWLM.Location = New System.Drawing.Point(270, 100)
        Me.txtWLM.Name = "txtWLM"
        Me.txtWLM.Size = New System.Drawing.Size(100, 20)
        Me.txtWLM.TabIndex = 55
        '
        'WLSLabel
        '
        WLSLabel.Location = New System.Drawing.Point(388, 103)
        WLSLabel.Name = "WLSLabel"
        WLSLabel.Size = New System.Drawing.Size(70, 13)
        WLSLabel.TabIndex = 56
        WLSLabel.Text = "WLS:"
        WLSLabel.AutoSize = False
        '
        'txtWLS
        '
        Me.txtWLS.Location = New System.Drawing.Point(460, 100)
        Me.txtWLS.Name = "txtWLS"
        Me.txtWLS.Size = New System.Drawing.Size(100, 20)
        Me.txtWLS.TabIndex = 57
        '
        'CPRHLabel
        '
        CPRHLabel.Location = New System.Drawing.Point(578, 103)
        CPRHLabel.Name = "CPRHLabel"
        CPRHLabel.Size = New System.Drawing.Size(70, 13)
        CPRHLabel.TabIndex = 58
        CPRHLabel.Text = "CPRH:"
        CPRHLabel.AutoSize = False
        '
        'txtCPRH
        '
        Me.txtCPRH.Location = New System.Drawing.Point(650, 100)
        Me.txtCPRH.Name = "txtCPRH"
        Me.txtCPRH.Size = New System.Drawing.Size(100, 20)
        Me.txtCPRH.TabIndex = 59
        '
        'CPRVLabel
        '
        CPRVLabel.Location = New System.Drawing.Point(768, 103)
        CPRVLabel.Name = "CPRVLabel"
        CPRVLabel.Size = New System.Drawing.Size(70, 13)
        CPRVLabel.TabIndex = 60
        CPRVLabel.Text = "CPRV:"
        CPRVLabel.AutoSize = False
        '
        'txtCPRV
        '
        Me.txtCPRV.Location = New System.Drawing.Point(840, 100)
        Me.txtCPRV.Name = "txtCPRV"
        Me.txtCPRV.Size = New System.Drawing.Size(100, 20)
        Me.txtCPRV.TabIndex = 61
        '
        'STLabel
        '
        STLabel.Location = New System.Drawing.Point(8, 129)
        STLabel.Name = "STLabel"
        STLabel.Size = New System.Drawing.Size(70, 13)
        STLabel.TabIndex = 62
        STLabel.Text = "ST:"
        STLabel.AutoSize = False
        '
        'txtST
        '
        Me.txtST.Location = New System.Drawing.Point(80, 126)
        Me.txtST.Name = "txtST"
        Me.txtST.Size = New System.Drawing.Size(100, 20)
        Me.txtST.TabIndex = 63
        '
        'STFRLabel
        '
        STFRLabel.Location = New System.Drawing.Point(198, 129)
        STFRLabel.Name = "STFRLabel"
        STFRLabel.Size = New System.Drawing.Size(70, 13)
        STFRLabel.TabIndex = 64
        STFRLabel.Text = "STFR:"
        STFRLabel.AutoSize = False
        '
        'txtSTFR
        '
        Me.txtSTFR.Location = New System.Drawing.Point(270, 126)
        Me.txtSTFR.Name = "txtSTFR"
        Me.txtSTFR.Size = New System.Drawing.Size(100, 20)
        Me.txtSTFR.TabIndex = 65
        '
        'WHPNLabel
        '
        WHPNLabel.Location = New System.Drawing.Point(388, 129)
        WHPNLabel.Name = "WHPNLabel"
        WHPNLabel.Size = New System.Drawing.Size(70, 13)
        WHPNLabel.TabIndex = 66
        WHPNLabel.Text = "WHPN:"
        WHPNLabel.AutoSize = False
        '
        'txtWHPN
        '
        Me.txtWHPN.Location = New System.Drawing.Point(460, 126)
        Me.txtWHPN.Name = "txtWHPN"
        Me.txtWHPN.Size = New System.Drawing.Size(100, 20)
        Me.txtWHPN.TabIndex = 67
        '
        'WHSNLabel
        '
        WHSNLabel.Location = New System.Drawing.Point(578, 129)
        WHSNLabel.Name = "WHSNLabel"
        WHSNLabel.Size = New System.Drawing.Size(70, 13)
        WHSNLabel.TabIndex = 68
        WHSNLabel.Text = "WHSN:"
        WHSNLabel.AutoSize = False
        '
        'txtWHSN
        '
        Me.txtWHSN.Location = New System.Drawing.Point(650, 126)
        Me.txtWHSN.Name = "txtWHSN"
        Me.txtWHSN.Size = New System.Drawing.Size(100, 20)
        Me.txtWHSN.TabIndex = 69
        '
        'WBMNLabel
        '
        WBMNLabel.Location = New System.Drawing.Point(768, 129)
        WBMNLabel.Name = "WBMNLabel"
        WBMNLabel.Size = New System.Drawing.Size(70, 13)
        WBMNLabel.TabIndex = 70
        WBMNLabel.Text = "WBMN:"
        WBMNLabel.AutoSize = False
        '
        'txtWBMN
        '
        Me.txtWBMN.Location = New System.Drawing.Point(840, 126)
        Me.txtWBMN.Name = "txtWBMN"
        Me.txtWBMN.Size = New System.Drawing.Size(100, 20)
        Me.txtWBMN.TabIndex = 71
        '
        'CGN2OLabel
        '
        CGN2OLabel.Location = New System.Drawing.Point(8, 155)
        CGN2OLabel.Name = "CGN2OLabel"
        CGN2OLabel.Size = New System.Drawing.Size(70, 13)
        CGN2OLabel.TabIndex = 72
        CGN2OLabel.Text = "CGN2O:"
        CGN2OLabel.AutoSize = False
        '
        'txtCGN2O
        '
        Me.txtCGN2O.Location = New System.Drawing.Point(80, 152)
        Me.txtCGN2O.Name = "txtCGN2O"
        Me.txtCGN2O.Size = New System.Drawing.Size(100, 20)
        Me.txtCGN2O.TabIndex = 73
        '
        'CGCO2Label
        '
        CGCO2Label.Location = New System.Drawing.Point(198, 155)
        CGCO2Label.Name = "CGCO2Label"
        CGCO2Label.Size = New System.Drawing.Size(70, 13)
        CGCO2Label.TabIndex = 74
        CGCO2Label.Text = "CGCO2:"
        CGCO2Label.AutoSize = False
        '
        'txtCGCO2
        '
        Me.txtCGCO2.Location = New System.Drawing.Point(270, 152)
        Me.txtCGCO2.Name = "txtCGCO2"
        Me.txtCGCO2.Size = New System.Drawing.Size(100, 20)
        Me.txtCGCO2.TabIndex = 75
        '
        'CGO2Label
        '
        CGO2Label.Location = New System.Drawing.Point(388, 155)
        CGO2Label.Name = "CGO2Label"
        CGO2Label.Size = New System.Drawing.Size(70, 13)
        CGO2Label.TabIndex = 76
        CGO2Label.Text = "CGO2:"
        CGO2Label.AutoSize = False
        '
        'txtCGO2
        '
        Me.txtCGO2.Location = New System.Drawing.Point(460, 152)
        Me.txtCGO2.Name = "txtCGO2"
        Me.txtCGO2.Size = New System.Drawing.Size(100, 20)
        Me.txtCGO2.TabIndex = 77
        '
        'ASHZLabel
        '
        ASHZLabel.Location = New System.Drawing.Point(578, 155)
        ASHZLabel.Name = "ASHZLabel"
        ASHZLabel.Size = New System.Drawing.Size(70, 13)
        ASHZLabel.TabIndex = 78
        ASHZLabel.Text = "ASHZ:"
        ASHZLabel.AutoSize = False
        '
        'txtASHZ
        '
        Me.txtASHZ.Location = New System.Drawing.Point(650, 152)
        Me.txtASHZ.Name = "txtASHZ"
        Me.txtASHZ.Size = New System.Drawing.Size(100, 20)
        Me.txtASHZ.TabIndex = 79
        '
        'SULFLabel
        '
        SULFLabel.Location = New System.Drawing.Point(768, 155)
        SULFLabel.Name = "SULFLabel"
        SULFLabel.Size = New System.Drawing.Size(70, 13)
        SULFLabel.TabIndex = 80
        SULFLabel.Text = "SULF:"
        SULFLabel.AutoSize = False
        '
        'txtSULF
        '
        Me.txtSULF.Location = New System.Drawing.Point(840, 152)
        Me.txtSULF.Name = "txtSULF"
        Me.txtSULF.Size = New System.Drawing.Size(100, 20)
        Me.txtSULF.TabIndex = 81
        '
        'FE26Label
        '
        FE26Label.Location = New System.Drawing.Point(8, 181)
        FE26Label.Name = "FE26Label"
        FE26Label.Size = New System.Drawing.Size(70, 13)
        FE26Label.TabIndex = 82
        FE26Label.Text = "FE26:"
        FE26Label.AutoSize = False
        '
        'txtFE26
        '
        Me.txtFE26.Location = New System.Drawing.Point(80, 178)
        Me.txtFE26.Name = "txtFE26"
        Me.txtFE26.Size = New System.Drawing.Size(100, 20)
        Me.txtFE26.TabIndex = 83
        '
        'BDLabel
        '
        BDLabel.Location = New System.Drawing.Point(198, 181)
        BDLabel.Name = "BDLabel"
        BDLabel.Size = New System.Drawing.Size(70, 13)
        BDLabel.TabIndex = 84
        BDLabel.Text = "BD:"
        BDLabel.AutoSize = False
        '
        'txtBD
        '
        Me.txtBD.Location = New System.Drawing.Point(270, 178)
        Me.txtBD.Name = "txtBD"
        Me.txtBD.Size = New System.Drawing.Size(100, 20)
        Me.txtBD.TabIndex = 85
        '
        'ZLabel
        '
        ZLabel.Location = New System.Drawing.Point(388, 181)
        ZLabel.Name = "ZLabel"
        ZLabel.Size = New System.Drawing.Size(70, 13)
        ZLabel.TabIndex = 86
        ZLabel.Text = "Z:"
        ZLabel.AutoSize = False
        '
        'txtZ
        '
        Me.txtZ.Location = New System.Drawing.Point(460, 178)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.Size = New System.Drawing.Size(100, 20)
        Me.txtZ.TabIndex = 87
        '
        'WOCLabel
        '
        WOCLabel.Location = New System.Drawing.Point(578, 181)
        WOCLabel.Name = "WOCLabel"
        WOCLabel.Size = New System.Drawing.Size(70, 13)
        WOCLabel.TabIndex = 88
        WOCLabel.Text = "WOC:"
        WOCLabel.AutoSize = False
        '
        'txtWOC
        '
        Me.txtWOC.Location = New System.Drawing.Point(650, 178)
        Me.txtWOC.Name = "txtWOC"
        Me.txtWOC.Size = New System.Drawing.Size(100, 20)
        Me.txtWOC.TabIndex = 89
        '
        'SMBLabel
        '
        SMBLabel.Location = New System.Drawing.Point(768, 181)
        SMBLabel.Name = "SMBLabel"
        SMBLabel.Size = New System.Drawing.Size(70, 13)
        SMBLabel.TabIndex = 90
        SMBLabel.Text = "SMB:"
        SMBLabel.AutoSize = False
        '
        'txtSMB
        '
        Me.txtSMB.Location = New System.Drawing.Point(840, 178)
        Me.txtSMB.Name = "txtSMB"
        Me.txtSMB.Size = New System.Drawing.Size(100, 20)
        Me.txtSMB.TabIndex = 91
        '
        'PHLabel
        '
        PHLabel.Location = New System.Drawing.Point(8, 207)
        PHLabel.Name = "PHLabel"
        PHLabel.Size = New System.Drawing.Size(70, 13)
        PHLabel.TabIndex = 92
        PHLabel.Text = "PH:"
        PHLabel.AutoSize = False
        '
        'txtPH
        '
        Me.txtPH.Location = New System.Drawing.Point(80, 204)
        Me.txtPH.Name = "txtPH"
        Me.txtPH.Size = New System.Drawing.Size(100, 20)
        Me.txtPH.TabIndex = 93
        '
        'WNLabel
        '
        WNLabel.Location = New System.Drawing.Point(198, 207)
        WNLabel.Name = "WNLabel"
        WNLabel.Size = New System.Drawing.Size(70, 13)
        WNLabel.TabIndex = 94
        WNLabel.Text = "WN:"
        WNLabel.AutoSize = False
        '
        'txtWN
        '
        Me.txtWN.Location = New System.Drawing.Point(270, 204)
        Me.txtWN.Name = "txtWN"
        Me.txtWN.Size = New System.Drawing.Size(100, 20)
        Me.txtWN.TabIndex = 95
        '
        'SILLabel
        '
        SILLabel.Location = New System.Drawing.Point(388, 207)
        SILLabel.Name = "SILLabel"
        SILLabel.Size = New System.Drawing.Size(70, 13)
        SILLabel.TabIndex = 96
        SILLabel.Text = "SIL:"
        SILLabel.AutoSize = False
        '
        'txtSIL
        '
        Me.txtSIL.Location = New System.Drawing.Point(460, 204)
        Me.txtSIL.Name = "txtSIL"
        Me.txtSIL.Size = New System.Drawing.Size(100, 20)
        Me.txtSIL.TabIndex = 97
        '
        'SANLabel
        '
        SANLabel.Location = New System.Drawing.Point(578, 207)
        SANLabel.Name = "SANLabel"
        SANLabel.Size = New System.Drawing.Size(70, 13)
        SANLabel.TabIndex = 98
        SANLabel.Text = "SAN:"
        SANLabel.AutoSize = False
        '
        'txtSAN
        '
        Me.txtSAN.Location = New System.Drawing.Point(650, 204)
        Me.txtSAN.Name = "txtSAN"
        Me.txtSAN.Size = New System.Drawing.Size(100, 20)
        Me.txtSAN.TabIndex = 99
        '
        'FCLabel
        '
        FCLabel.Location = New System.Drawing.Point(768, 207)
        FCLabel.Name = "FCLabel"
        FCLabel.Size = New System.Drawing.Size(70, 13)
        FCLabel.TabIndex = 100
        FCLabel.Text = "FC:"
        FCLabel.AutoSize = False
        '
        'txtFC
        '
        Me.txtFC.Location = New System.Drawing.Point(840, 204)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(100, 20)
        Me.txtFC.TabIndex = 101
        '
        'UWLabel
        '
        UWLabel.Location = New System.Drawing.Point(8, 233)
        UWLabel.Name = "UWLabel"
        UWLabel.Size = New System.Drawing.Size(70, 13)
        UWLabel.TabIndex = 102
        UWLabel.Text = "UW:"
        UWLabel.AutoSize = False
        '
        'txtUW
        '
        Me.txtUW.Location = New System.Drawing.Point(80, 230)
        Me.txtUW.Name = "txtUW"
        Me.txtUW.Size = New System.Drawing.Size(100, 20)
        Me.txtUW.TabIndex = 103
        '
        'ECNDLabel
        '
        ECNDLabel.Location = New System.Drawing.Point(198, 233)
        ECNDLabel.Name = "ECNDLabel"
        ECNDLabel.Size = New System.Drawing.Size(70, 13)
        ECNDLabel.TabIndex = 104
        ECNDLabel.Text = "ECND:"
        ECNDLabel.AutoSize = False
        '
        'txtECND
        '
        Me.txtECND.Location = New System.Drawing.Point(270, 230)
        Me.txtECND.Name = "txtECND"
        Me.txtECND.Size = New System.Drawing.Size(100, 20)
        Me.txtECND.TabIndex = 105
        '
        'EXCKLabel
        '
        EXCKLabel.Location = New System.Drawing.Point(388, 233)
        EXCKLabel.Name = "EXCKLabel"
        EXCKLabel.Size = New System.Drawing.Size(70, 13)
        EXCKLabel.TabIndex = 106
        EXCKLabel.Text = "EXCK:"
        EXCKLabel.AutoSize = False
        '
        'txtEXCK
        '
        Me.txtEXCK.Location = New System.Drawing.Point(460, 230)
        Me.txtEXCK.Name = "txtEXCK"
        Me.txtEXCK.Size = New System.Drawing.Size(100, 20)
        Me.txtEXCK.TabIndex = 107
        '
        'WPOLabel
        '
        WPOLabel.Location = New System.Drawing.Point(578, 233)
        WPOLabel.Name = "WPOLabel"
        WPOLabel.Size = New System.Drawing.Size(70, 13)
        WPOLabel.TabIndex = 108
        WPOLabel.Text = "WPO:"
        WPOLabel.AutoSize = False
        '
        'txtWPO
        '
        Me.txtWPO.Location = New System.Drawing.Point(650, 230)
        Me.txtWPO.Name = "txtWPO"
        Me.txtWPO.Size = New System.Drawing.Size(100, 20)
        Me.txtWPO.TabIndex = 109
        '
        'HCLLabel
        '
        HCLLabel.Location = New System.Drawing.Point(768, 233)
        HCLLabel.Name = "HCLLabel"
        HCLLabel.Size = New System.Drawing.Size(70, 13)
        HCLLabel.TabIndex = 110
        HCLLabel.Text = "HCL:"
        HCLLabel.AutoSize = False
        '
        'txtHCL
        '
        Me.txtHCL.Location = New System.Drawing.Point(840, 230)
        Me.txtHCL.Name = "txtHCL"
        Me.txtHCL.Size = New System.Drawing.Size(100, 20)
        Me.txtHCL.TabIndex = 111
        '
        'SATCLabel
        '
        SATCLabel.Location = New System.Drawing.Point(8, 259)
        SATCLabel.Name = "SATCLabel"
        SATCLabel.Size = New System.Drawing.Size(70, 13)
        SATCLabel.TabIndex = 112
        SATCLabel.Text = "SATC:"
        SATCLabel.AutoSize = False
        '
        'txtSATC
        '
        Me.txtSATC.Location = New System.Drawing.Point(80, 256)
        Me.txtSATC.Name = "txtSATC"
        Me.txtSATC.Size = New System.Drawing.Size(100, 20)
        Me.txtSATC.TabIndex = 113
        '
        'PSPLabel
        '
        PSPLabel.Location = New System.Drawing.Point(198, 259)
        PSPLabel.Name = "PSPLabel"
        PSPLabel.Size = New System.Drawing.Size(70, 13)
        PSPLabel.TabIndex = 114
        PSPLabel.Text = "PSP:"
        PSPLabel.AutoSize = False
        '
        'txtPSP
        '
        Me.txtPSP.Location = New System.Drawing.Point(270, 256)
        Me.txtPSP.Name = "txtPSP"
        Me.txtPSP.Size = New System.Drawing.Size(100, 20)
        Me.txtPSP.TabIndex = 115
        '
        'BDDLabel
        '
        BDDLabel.Location = New System.Drawing.Point(388, 259)
        BDDLabel.Name = "BDDLabel"
        BDDLabel.Size = New System.Drawing.Size(70, 13)
        BDDLabel.TabIndex = 116
        BDDLabel.Text = "BDD:"
        BDDLabel.AutoSize = False
        '
        'txtBDD
        '
        Me.txtBDD.Location = New System.Drawing.Point(460, 256)
        Me.txtBDD.Name = "txtBDD"
        Me.txtBDD.Size = New System.Drawing.Size(100, 20)
        Me.txtBDD.TabIndex = 117
        '
        'RSDLabel
        '
        RSDLabel.Location = New System.Drawing.Point(578, 259)
        RSDLabel.Name = "RSDLabel"
        RSDLabel.Size = New System.Drawing.Size(70, 13)
        RSDLabel.TabIndex = 118
        RSDLabel.Text = "RSD:"
        RSDLabel.AutoSize = False
        '
        'txtRSD
        '
        Me.txtRSD.Location = New System.Drawing.Point(650, 256)
        Me.txtRSD.Name = "txtRSD"
        Me.txtRSD.Size = New System.Drawing.Size(100, 20)
        Me.txtRSD.TabIndex = 119
        '
        'SSFLabel
        '
        SSFLabel.Location = New System.Drawing.Point(768, 259)
        SSFLabel.Name = "SSFLabel"
        SSFLabel.Size = New System.Drawing.Size(70, 13)
        SSFLabel.TabIndex = 120
        SSFLabel.Text = "SSF:"
        SSFLabel.AutoSize = False
        '
        'txtSSF
        '
        Me.txtSSF.Location = New System.Drawing.Point(840, 256)
        Me.txtSSF.Name = "txtSSF"
        Me.txtSSF.Size = New System.Drawing.Size(100, 20)
        Me.txtSSF.TabIndex = 121
        '
        'CNDSLabel
        '
        CNDSLabel.Location = New System.Drawing.Point(8, 285)
        CNDSLabel.Name = "CNDSLabel"
        CNDSLabel.Size = New System.Drawing.Size(70, 13)
        CNDSLabel.TabIndex = 122
        CNDSLabel.Text = "CNDS:"
        CNDSLabel.AutoSize = False
        '
        'txtCNDS
        '
        Me.txtCNDS.Location = New System.Drawing.Point(80, 282)
        Me.txtCNDS.Name = "txtCNDS"
        Me.txtCNDS.Size = New System.Drawing.Size(100, 20)
        Me.txtCNDS.TabIndex = 123
        '
        'ROKLabel
        '
        ROKLabel.Location = New System.Drawing.Point(198, 285)
        ROKLabel.Name = "ROKLabel"
        ROKLabel.Size = New System.Drawing.Size(70, 13)
        ROKLabel.TabIndex = 124
        ROKLabel.Text = "ROK:"
        ROKLabel.AutoSize = False
        '
        'txtROK
        '
        Me.txtROK.Location = New System.Drawing.Point(270, 282)
        Me.txtROK.Name = "txtROK"
        Me.txtROK.Size = New System.Drawing.Size(100, 20)
        Me.txtROK.TabIndex = 125
        '
        'CECLabel
        '
        CECLabel.Location = New System.Drawing.Point(388, 285)
        CECLabel.Name = "CECLabel"
        CECLabel.Size = New System.Drawing.Size(70, 13)
        CECLabel.TabIndex = 126
        CECLabel.Text = "CEC:"
        CECLabel.AutoSize = False
        '
        'txtCEC
        '
        Me.txtCEC.Location = New System.Drawing.Point(460, 282)
        Me.txtCEC.Name = "txtCEC"
        Me.txtCEC.Size = New System.Drawing.Size(100, 20)
        Me.txtCEC.TabIndex = 127
        '
        'grpLayer
        '
        Me.grpLayer.Location = New System.Drawing.Point(170, 128)
        Me.grpLayer.Name = "grpLayer"
        Me.grpLayer.Size = New System.Drawing.Size(966, 318)
        Me.grpLayer.TabIndex = 128
        Me.grpLayer.Text = "Layer"
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(10, 458)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdEdit.TabIndex = 129
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(106, 458)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 28)
        Me.cmdSave.TabIndex = 130
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Location = New System.Drawing.Point(202, 458)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancelEdit.TabIndex = 131
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(298, 458)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancel.TabIndex = 132
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 494)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 13)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Parameter Detail"
        Me.Label5.AutoSize = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(10, 510)
        Me.txtDef.Name = "txtDef"
        Me.txtDef.Size = New System.Drawing.Size(1126, 70)
        Me.txtDef.TabIndex = 134
        Me.txtDef.Multiline = True
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.ReadOnly = True
        Me.grpComp.Controls.Add(HSGLabel)
        Me.grpComp.Controls.Add(Me.cboHSG)
        Me.grpComp.Controls.Add(SIDLabel)
        Me.grpComp.Controls.Add(Me.txtSID)
        Me.grpComp.Controls.Add(NLAYERLabel)
        Me.grpComp.Controls.Add(Me.txtNLAYER)
        Me.grpComp.Controls.Add(SALBLabel)
        Me.grpComp.Controls.Add(Me.txtSALB)
        Me.grpComp.Controls.Add(FFCLabel)
        Me.grpComp.Controls.Add(Me.txtFFC)
        Me.grpComp.Controls.Add(TSLALabel)
        Me.grpComp.Controls.Add(Me.txtTSLA)
        Me.grpComp.Controls.Add(XIDSLabel)
        Me.grpComp.Controls.Add(Me.txtXIDS)
        Me.grpComp.Controls.Add(RTN1Label)
        Me.grpComp.Controls.Add(Me.txtRTN1)
        Me.grpComp.Controls.Add(XIDKLabel)
        Me.grpComp.Controls.Add(Me.txtXIDK)
        Me.grpComp.Controls.Add(ZQTLabel)
        Me.grpComp.Controls.Add(Me.txtZQT)
        Me.grpComp.Controls.Add(ZFLabel)
        Me.grpComp.Controls.Add(Me.txtZF)
        Me.grpComp.Controls.Add(ZTKLabel)
        Me.grpComp.Controls.Add(Me.txtZTK)
        Me.grpComp.Controls.Add(FBMLabel)
        Me.grpComp.Controls.Add(Me.txtFBM)
        Me.grpComp.Controls.Add(FHPLabel)
        Me.grpComp.Controls.Add(Me.txtFHP)
        Me.grpLayer.Controls.Add(LAYERLabel)
        Me.grpLayer.Controls.Add(Me.cboLAYER)
        Me.grpLayer.Controls.Add(CACLabel)
        Me.grpLayer.Controls.Add(Me.txtCAC)
        Me.grpLayer.Controls.Add(WLMNLabel)
        Me.grpLayer.Controls.Add(Me.txtWLMN)
        Me.grpLayer.Controls.Add(WLSNLabel)
        Me.grpLayer.Controls.Add(Me.txtWLSN)
        Me.grpLayer.Controls.Add(WHPCLabel)
        Me.grpLayer.Controls.Add(Me.txtWHPC)
        Me.grpLayer.Controls.Add(WHSCLabel)
        Me.grpLayer.Controls.Add(Me.txtWHSC)
        Me.grpLayer.Controls.Add(WBMCLabel)
        Me.grpLayer.Controls.Add(Me.txtWBMC)
        Me.grpLayer.Controls.Add(WLSLNCLabel)
        Me.grpLayer.Controls.Add(Me.txtWLSLNC)
        Me.grpLayer.Controls.Add(WLSLCLabel)
        Me.grpLayer.Controls.Add(Me.txtWLSLC)
        Me.grpLayer.Controls.Add(WLMCLabel)
        Me.grpLayer.Controls.Add(Me.txtWLMC)
        Me.grpLayer.Controls.Add(WLSCLabel)
        Me.grpLayer.Controls.Add(Me.txtWLSC)
        Me.grpLayer.Controls.Add(WLSLLabel)
        Me.grpLayer.Controls.Add(Me.txtWLSL)
        Me.grpLayer.Controls.Add(WLMLabel)
        Me.grpLayer.Controls.Add(Me.txtWLM)
        Me.grpLayer.Controls.Add(WLSLabel)
        Me.grpLayer.Controls.Add(Me.txtWLS)
        Me.grpLayer.Controls.Add(CPRHLabel)
        Me.grpLayer.Controls.Add(Me.txtCPRH)
        Me.grpLayer.Controls.Add(CPRVLabel)
        Me.grpLayer.Controls.Add(Me.txtCPRV)
        Me.grpLayer.Controls.Add(STLabel)
        Me.grpLayer.Controls.Add(Me.txtST)
        Me.grpLayer.Controls.Add(STFRLabel)
        Me.grpLayer.Controls.Add(Me.txtSTFR)
        Me.grpLayer.Controls.Add(WHPNLabel)
        Me.grpLayer.Controls.Add(Me.txtWHPN)
        Me.grpLayer.Controls.Add(WHSNLabel)
        Me.grpLayer.Controls.Add(Me.txtWHSN)
        Me.grpLayer.Controls.Add(WBMNLabel)
        Me.grpLayer.Controls.Add(Me.txtWBMN)
        Me.grpLayer.Controls.Add(CGN2OLabel)
        Me.grpLayer.Controls.Add(Me.txtCGN2O)
        Me.grpLayer.Controls.Add(CGCO2Label)
        Me.grpLayer.Controls.Add(Me.txtCGCO2)
        Me.grpLayer.Controls.Add(CGO2Label)
        Me.grpLayer.Controls.Add(Me.txtCGO2)
        Me.grpLayer.Controls.Add(ASHZLabel)
        Me.grpLayer.Controls.Add(Me.txtASHZ)
        Me.grpLayer.Controls.Add(SULFLabel)
        Me.grpLayer.Controls.Add(Me.txtSULF)
        Me.grpLayer.Controls.Add(FE26Label)
        Me.grpLayer.Controls.Add(Me.txtFE26)
        Me.grpLayer.Controls.Add(BDLabel)
        Me.grpLayer.Controls.Add(Me.txtBD)
        Me.grpLayer.Controls.Add(ZLabel)
        Me.grpLayer.Controls.Add(Me.txtZ)
        Me.grpLayer.Controls.Add(WOCLabel)
        Me.grpLayer.Controls.Add(Me.txtWOC)
        Me.grpLayer.Controls.Add(SMBLabel)
        Me.grpLayer.Controls.Add(Me.txtSMB)
        Me.grpLayer.Controls.Add(PHLabel)
        Me.grpLayer.Controls.Add(Me.txtPH)
        Me.grpLayer.Controls.Add(WNLabel)
        Me.grpLayer.Controls.Add(Me.txtWN)
        Me.grpLayer.Controls.Add(SILLabel)
        Me.grpLayer.Controls.Add(Me.txtSIL)
        Me.grpLayer.Controls.Add(SANLabel)
        Me.grpLayer.Controls.Add(Me.txtSAN)
        Me.grpLayer.Controls.Add(FCLabel)
        Me.grpLayer.Controls.Add(Me.txtFC)
        Me.grpLayer.Controls.Add(UWLabel)
        Me.grpLayer.Controls.Add(Me.txtUW)
        Me.grpLayer.Controls.Add(ECNDLabel)
        Me.grpLayer.Controls.Add(Me.txtECND)
        Me.grpLayer.Controls.Add(EXCKLabel)
        Me.grpLayer.Controls.Add(Me.txtEXCK)
        Me.grpLayer.Controls.Add(WPOLabel)
        Me.grpLayer.Controls.Add(Me.txtWPO)
        Me.grpLayer.Controls.Add(HCLLabel)
        Me.grpLayer.Controls.Add(Me.txtHCL)
        Me.grpLayer.Controls.Add(SATCLabel)
        Me.grpLayer.Controls.Add(Me.txtSATC)
        Me.grpLayer.Controls.Add(PSPLabel)
        Me.grpLayer.Controls.Add(Me.txtPSP)
        Me.grpLayer.Controls.Add(BDDLabel)
        Me.grpLayer.Controls.Add(Me.txtBDD)
        Me.grpLayer.Controls.Add(RSDLabel)
        Me.grpLayer.Controls.Add(Me.txtRSD)
        Me.grpLayer.Controls.Add(SSFLabel)
        Me.grpLayer.Controls.Add(Me.txtSSF)
        Me.grpLayer.Controls.Add(CNDSLabel)
        Me.grpLayer.Controls.Add(Me.txtCNDS)
        Me.grpLayer.Controls.Add(ROKLabel)
        Me.grpLayer.Controls.Add(Me.txtROK)
        Me.grpLayer.Controls.Add(CECLabel)
        Me.grpLayer.Controls.Add(Me.txtCEC)
        '
        'frmSoilsEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 598)
        Me.Controls.Add(Me.lstSNAM)
        Me.Controls.Add(Me.grpComp)
        Me.Controls.Add(Me.grpLayer)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDef)
        Me.Name = "frmSoilsEdit"
        Me.Text = "Edit APEX Soils"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
