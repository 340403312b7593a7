Partial Class frmContEdit

    ''' <summary>
    ''' Creates the declared controls, each named as its field, in a plain layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FLLabel As System.Windows.Forms.Label
        Dim SATOLabel As System.Windows.Forms.Label
        Dim RFPOLabel As System.Windows.Forms.Label
        Dim RFTOLabel As System.Windows.Forms.Label
        Dim GWSOLabel As System.Windows.Forms.Label
        Dim FPSCLabel As System.Windows.Forms.Label
        Dim FCWLabel As System.Windows.Forms.Label
        Dim BWDLabel As System.Windows.Forms.Label
        Dim CHSOLabel As System.Windows.Forms.Label
        Dim QCFLabel As System.Windows.Forms.Label
        Dim QGLabel As System.Windows.Forms.Label
        Dim EXPKLabel As System.Windows.Forms.Label
        Dim BTALabel As System.Windows.Forms.Label
        Dim YWILabel As System.Windows.Forms.Label
        Dim PSTXLabel As System.Windows.Forms.Label
        Dim CQNLabel As System.Windows.Forms.Label
        Dim CSLTLabel As System.Windows.Forms.Label
        Dim PCO0Label As System.Windows.Forms.Label
        Dim STNDLabel As System.Windows.Forms.Label
        Dim QTHLabel As System.Windows.Forms.Label
        Dim DTHYLabel As System.Windows.Forms.Label
        Dim BYCTLabel As System.Windows.Forms.Label
        Dim BXCTLabel As System.Windows.Forms.Label
        Dim RTNOLabel As System.Windows.Forms.Label
        Dim DZDNLabel As System.Windows.Forms.Label
        Dim CPH0Label As System.Windows.Forms.Label
        Dim CPV0Label As System.Windows.Forms.Label
        Dim RCO0Label As System.Windows.Forms.Label
        Dim DRVLabel As System.Windows.Forms.Label
        Dim ISAPLabel As System.Windows.Forms.Label
        Dim CO20Label As System.Windows.Forms.Label
        Dim RCN0Label As System.Windows.Forms.Label
        Dim IMWLabel As System.Windows.Forms.Label
        Dim IHRDLabel As System.Windows.Forms.Label
        Dim IPATLabel As System.Windows.Forms.Label
        Dim IAZMLabel As System.Windows.Forms.Label
        Dim IETLabel As System.Windows.Forms.Label
        Dim LPYRLabel As System.Windows.Forms.Label
        Dim IGSDLabel As System.Windows.Forms.Label
        Dim IGNLabel As System.Windows.Forms.Label
        Dim NGNLabel As System.Windows.Forms.Label
        Dim IPDLabel As System.Windows.Forms.Label
        Dim IDALabel As System.Windows.Forms.Label
        Dim IMOLabel As System.Windows.Forms.Label
        Dim IYRLabel As System.Windows.Forms.Label
        Dim NBYRLabel As System.Windows.Forms.Label
        Dim NUPCLabel As System.Windows.Forms.Label
        Dim LBPLabel As System.Windows.Forms.Label
        Dim IERTLabel As System.Windows.Forms.Label
        Dim MASPLabel As System.Windows.Forms.Label
        Dim INFLLabel As System.Windows.Forms.Label
        Dim NVCNLabel As System.Windows.Forms.Label
        Dim IHUSLabel As System.Windows.Forms.Label
        Dim ISTALabel As System.Windows.Forms.Label
        Dim ITYPLabel As System.Windows.Forms.Label
        Dim ISCNLabel As System.Windows.Forms.Label
        Dim LPDLabel As System.Windows.Forms.Label
        Dim MNULLabel As System.Windows.Forms.Label
        Dim IDIRLabel As System.Windows.Forms.Label
        Dim IGMXLabel As System.Windows.Forms.Label
        Dim ISWLabel As System.Windows.Forms.Label
        Dim ICO2Label As System.Windows.Forms.Label
        Dim IHYLabel As System.Windows.Forms.Label
        Dim NAQLabel As System.Windows.Forms.Label
        Dim ISLFLabel As System.Windows.Forms.Label
        Dim MSCPLabel As System.Windows.Forms.Label
        Dim GZLOLabel As System.Windows.Forms.Label
        Dim ACWLabel As System.Windows.Forms.Label
        Dim DIAMLabel As System.Windows.Forms.Label
        Dim UXPLabel As System.Windows.Forms.Label
        Dim ANGLabel As System.Windows.Forms.Label
        Dim FWLabel As System.Windows.Forms.Label
        Dim IDNTLabel As System.Windows.Forms.Label
        Dim IOXLabel As System.Windows.Forms.Label
        Dim IWTBLabel As System.Windows.Forms.Label
        Dim ICPLabel As System.Windows.Forms.Label
        Dim IPRKLabel As System.Windows.Forms.Label
        Dim NTVLabel As System.Windows.Forms.Label
        Dim DTGLabel As System.Windows.Forms.Label
        Me.txtFL = New System.Windows.Forms.TextBox
        Me.txtSATO = New System.Windows.Forms.TextBox
        Me.txtRFPO = New System.Windows.Forms.TextBox
        Me.txtRFTO = New System.Windows.Forms.TextBox
        Me.txtGWSO = New System.Windows.Forms.TextBox
        Me.txtFPSC = New System.Windows.Forms.TextBox
        Me.txtFCW = New System.Windows.Forms.TextBox
        Me.txtBWD = New System.Windows.Forms.TextBox
        Me.txtCHSO = New System.Windows.Forms.TextBox
        Me.txtQCF = New System.Windows.Forms.TextBox
        Me.txtQG = New System.Windows.Forms.TextBox
        Me.txtEXPK = New System.Windows.Forms.TextBox
        Me.txtBTA = New System.Windows.Forms.TextBox
        Me.txtYWI = New System.Windows.Forms.TextBox
        Me.txtPSTX = New System.Windows.Forms.TextBox
        Me.txtCQN = New System.Windows.Forms.TextBox
        Me.txtCSLT = New System.Windows.Forms.TextBox
        Me.txtPCO0 = New System.Windows.Forms.TextBox
        Me.txtSTND = New System.Windows.Forms.TextBox
        Me.txtQTH = New System.Windows.Forms.TextBox
        Me.txtDTHY = New System.Windows.Forms.TextBox
        Me.txtBYCT = New System.Windows.Forms.TextBox
        Me.txtBXCT = New System.Windows.Forms.TextBox
        Me.txtRTNO = New System.Windows.Forms.TextBox
        Me.txtDZDN = New System.Windows.Forms.TextBox
        Me.txtCPH0 = New System.Windows.Forms.TextBox
        Me.txtCPV0 = New System.Windows.Forms.TextBox
        Me.txtRCO0 = New System.Windows.Forms.TextBox
        Me.cboDRV = New System.Windows.Forms.ComboBox
        Me.txtISAP = New System.Windows.Forms.TextBox
        Me.txtCO20 = New System.Windows.Forms.TextBox
        Me.txtRCN0 = New System.Windows.Forms.TextBox
        Me.txtIMW = New System.Windows.Forms.TextBox
        Me.cboIHRD = New System.Windows.Forms.ComboBox
        Me.cboIPAT = New System.Windows.Forms.ComboBox
        Me.txtIAZM = New System.Windows.Forms.TextBox
        Me.cboIET = New System.Windows.Forms.ComboBox
        Me.cboLPYR = New System.Windows.Forms.ComboBox
        Me.txtIGSD = New System.Windows.Forms.TextBox
        Me.txtIGN = New System.Windows.Forms.TextBox
        Me.txtNGN = New System.Windows.Forms.TextBox
        Me.cboIPD = New System.Windows.Forms.ComboBox
        Me.txtIDA = New System.Windows.Forms.TextBox
        Me.txtIMO = New System.Windows.Forms.TextBox
        Me.txtIYR = New System.Windows.Forms.TextBox
        Me.txtNBYR = New System.Windows.Forms.TextBox
        Me.cboNUPC = New System.Windows.Forms.ComboBox
        Me.cboLBP = New System.Windows.Forms.ComboBox
        Me.cboIERT = New System.Windows.Forms.ComboBox
        Me.txtMASP = New System.Windows.Forms.TextBox
        Me.cboINFL = New System.Windows.Forms.ComboBox
        Me.cboNVCN = New System.Windows.Forms.ComboBox
        Me.cboIHUS = New System.Windows.Forms.ComboBox
        Me.cboISTA = New System.Windows.Forms.ComboBox
        Me.cboITYP = New System.Windows.Forms.ComboBox
        Me.txtISCN = New System.Windows.Forms.TextBox
        Me.cboLPD = New System.Windows.Forms.TextBox
        Me.cboMNUL = New System.Windows.Forms.ComboBox
        Me.cboIDIR = New System.Windows.Forms.ComboBox
        Me.txtIGMX = New System.Windows.Forms.TextBox
        Me.cboISW = New System.Windows.Forms.ComboBox
        Me.cboICO2 = New System.Windows.Forms.ComboBox
        Me.cboIHY = New System.Windows.Forms.ComboBox
        Me.cboNAQ = New System.Windows.Forms.ComboBox
        Me.txtISLF = New System.Windows.Forms.TextBox
        Me.txtMSCP = New System.Windows.Forms.TextBox
        Me.txtGZLO = New System.Windows.Forms.TextBox
        Me.txtACW = New System.Windows.Forms.TextBox
        Me.txtDIAM = New System.Windows.Forms.TextBox
        Me.txtUXP = New System.Windows.Forms.TextBox
        Me.txtANG = New System.Windows.Forms.TextBox
        Me.txtFW = New System.Windows.Forms.TextBox
        Me.txtIDNT = New System.Windows.Forms.TextBox
        Me.txtIOX = New System.Windows.Forms.TextBox
        Me.txtIWTB = New System.Windows.Forms.TextBox
        Me.txtICP = New System.Windows.Forms.TextBox
        Me.txtIPRK = New System.Windows.Forms.TextBox
        Me.txtNTV = New System.Windows.Forms.TextBox
        Me.txtDTG = New System.Windows.Forms.TextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        FLLabel = New System.Windows.Forms.Label
        SATOLabel = New System.Windows.Forms.Label
        RFPOLabel = New System.Windows.Forms.Label
        RFTOLabel = New System.Windows.Forms.Label
        GWSOLabel = New System.Windows.Forms.Label
        FPSCLabel = New System.Windows.Forms.Label
        FCWLabel = New System.Windows.Forms.Label
        BWDLabel = New System.Windows.Forms.Label
        CHSOLabel = New System.Windows.Forms.Label
        QCFLabel = New System.Windows.Forms.Label
        QGLabel = New System.Windows.Forms.Label
        EXPKLabel = New System.Windows.Forms.Label
        BTALabel = New System.Windows.Forms.Label
        YWILabel = New System.Windows.Forms.Label
        PSTXLabel = New System.Windows.Forms.Label
        CQNLabel = New System.Windows.Forms.Label
        CSLTLabel = New System.Windows.Forms.Label
        PCO0Label = New System.Windows.Forms.Label
        STNDLabel = New System.Windows.Forms.Label
        QTHLabel = New System.Windows.Forms.Label
        DTHYLabel = New System.Windows.Forms.Label
        BYCTLabel = New System.Windows.Forms.Label
        BXCTLabel = New System.Windows.Forms.Label
        RTNOLabel = New System.Windows.Forms.Label
        DZDNLabel = New System.Windows.Forms.Label
        CPH0Label = New System.Windows.Forms.Label
        CPV0Label = New System.Windows.Forms.Label
        RCO0Label = New System.Windows.Forms.Label
        DRVLabel = New System.Windows.Forms.Label
        ISAPLabel = New System.Windows.Forms.Label
        CO20Label = New System.Windows.Forms.Label
        RCN0Label = New System.Windows.Forms.Label
        IMWLabel = New System.Windows.Forms.Label
        IHRDLabel = New System.Windows.Forms.Label
        IPATLabel = New System.Windows.Forms.Label
        IAZMLabel = New System.Windows.Forms.Label
        IETLabel = New System.Windows.Forms.Label
        LPYRLabel = New System.Windows.Forms.Label
        IGSDLabel = New System.Windows.Forms.Label
        IGNLabel = New System.Windows.Forms.Label
        NGNLabel = New System.Windows.Forms.Label
        IPDLabel = New System.Windows.Forms.Label
        IDALabel = New System.Windows.Forms.Label
        IMOLabel = New System.Windows.Forms.Label
        IYRLabel = New System.Windows.Forms.Label
        NBYRLabel = New System.Windows.Forms.Label
        NUPCLabel = New System.Windows.Forms.Label
        LBPLabel = New System.Windows.Forms.Label
        IERTLabel = New System.Windows.Forms.Label
        MASPLabel = New System.Windows.Forms.Label
        INFLLabel = New System.Windows.Forms.Label
        NVCNLabel = New System.Windows.Forms.Label
        IHUSLabel = New System.Windows.Forms.Label
        ISTALabel = New System.Windows.Forms.Label
        ITYPLabel = New System.Windows.Forms.Label
        ISCNLabel = New System.Windows.Forms.Label
        LPDLabel = New System.Windows.Forms.Label
        MNULLabel = New System.Windows.Forms.Label
        IDIRLabel = New System.Windows.Forms.Label
        IGMXLabel = New System.Windows.Forms.Label
        ISWLabel = New System.Windows.Forms.Label
        ICO2Label = New System.Windows.Forms.Label
        IHYLabel = New System.Windows.Forms.Label
        NAQLabel = New System.Windows.Forms.Label
        ISLFLabel = New System.Windows.Forms.Label
        MSCPLabel = New System.Windows.Forms.Label
        GZLOLabel = New System.Windows.Forms.Label
        ACWLabel = New System.Windows.Forms.Label
        DIAMLabel = New System.Windows.Forms.Label
        UXPLabel = New System.Windows.Forms.Label
        ANGLabel = New System.Windows.Forms.Label
        FWLabel = New System.Windows.Forms.Label
        IDNTLabel = New System.Windows.Forms.Label
        IOXLabel = New System.Windows.Forms.Label
        IWTBLabel = New System.Windows.Forms.Label
        ICPLabel = New System.Windows.Forms.Label
        IPRKLabel = New System.Windows.Forms.Label
        NTVLabel = New System.Windows.Forms.Label
        DTGLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'FLLabel
        '
        FLLabel.Location = New System.Drawing.Point(8, 11)
        FLLabel.Name = "FLLabel"
        FLLabel.Size = New System.Drawing.Size(70, 13)
        FLLabel.TabIndex = 0
        FLLabel.Text = "FL:"
        FLLabel.AutoSize = False
        '
        'txtFL
        '
        Me.txtFL.Location = New System.Drawing.Point(80, 8)
        Me.txtFL.Name = "txtFL"
        Me.txtFL.Size = New System.Drawing.Size(100, 20)
        Me.txtFL.TabIndex = 1
        '
        'SATOLabel
        '
        SATOLabel.Location = New System.Drawing.Point(198, 11)
        SATOLabel.Name = "SATOLabel"
        SATOLabel.Size = New System.Drawing.Size(70, 13)
        SATOLabel.TabIndex = 2
        SATOLabel.Text = "SATO:"
        SATOLabel.AutoSize = False
        '
        'txtSATO
        '
        Me.txtSATO.Location = New System.Drawing.Point(270, 8)
        Me.txtSATO.Name = "txtSATO"
        Me.txtSATO.Size = New System.Drawing.Size(100, 20)
        Me.txtSATO.TabIndex = 3
        '
        'RFPOLabel
        '
        RFPOLabel.Location = New System.Drawing.Point(388, 11)
        RFPOLabel.Name = "RFPOLabel"
        RFPOLabel.Size = New System.Drawing.Size(70, 13)
        RFPOLabel.TabIndex = 4
        RFPOLabel.Text = "RFPO:"
        RFPOLabel.AutoSize = False
        '
        'txtRFPO
        '
        Me.txtRFPO.Location = New System.Drawing.Point(460, 8)
        Me.txtRFPO.Name = "txtRFPO"
        Me.txtRFPO.Size = New System.Drawing.Size(100, 20)
        Me.txtRFPO.TabIndex = 5
        '
        'RFTOLabel
        '
        RFTOLabel.Location = New System.Drawing.Point(578, 11)
        RFTOLabel.Name = "RFTOLabel"
        RFTOLabel.Size = New System.Drawing.Size(70, 13)
        RFTOLabel.TabIndex = 6
        RFTOLabel.Text = "RFTO:"
        RFTOLabel.AutoSize = False
        '
        'txtRFTO
        '
        Me.txtRFTO.Location = New System.Drawing.Point(650, 8)
        Me.txtRFTO.Name = "txtRFTO"
        Me.txtRFTO.Size = New System.Drawing.Size(100, 20)
        Me.txtRFTO.TabIndex = 7
        '
        'GWSOLabel
        '
        GWSOLabel.Location = New System.Drawing.Point(8, 37)
        GWSOLabel.Name = "GWSOLabel"
        GWSOLabel.Size = New System.Drawing.Size(70, 13)
        GWSOLabel.TabIndex = 8
        GWSOLabel.Text = "GWSO:"
        GWSOLabel.AutoSize = False
        '
        'txtGWSO
        '
        Me.txtGWSO.Location = New System.Drawing.Point(80, 34)
        Me.txtGWSO.Name = "txtGWSO"
        Me.txtGWSO.Size = New System.Drawing.Size(100, 20)
        Me.txtGWSO.TabIndex = 9
        '
        'FPSCLabel
        '
        FPSCLabel.Location = New System.Drawing.Point(198, 37)
        FPSCLabel.Name = "FPSCLabel"
        FPSCLabel.Size = New System.Drawing.Size(70, 13)
        FPSCLabel.TabIndex = 10
        FPSCLabel.Text = "FPSC:"
        FPSCLabel.AutoSize = False
        '
        'txtFPSC
        '
        Me.txtFPSC.Location = New System.Drawing.Point(270, 34)
        Me.txtFPSC.Name = "txtFPSC"
        Me.txtFPSC.Size = New System.Drawing.Size(100, 20)
        Me.txtFPSC.TabIndex = 11
        '
        'FCWLabel
        '
        FCWLabel.Location = New System.Drawing.Point(388, 37)
        FCWLabel.Name = "FCWLabel"
        FCWLabel.Size = New System.Drawing.Size(70, 13)
        FCWLabel.TabIndex = 12
        FCWLabel.Text = "FCW:"
        FCWLabel.AutoSize = False
        '
        'txtFCW
        '
        Me.txtFCW.Location = New System.Drawing.Point(460, 34)
        Me.txtFCW.Name = "txtFCW"
        Me.txtFCW.Size = New System.Drawing.Size(100, 20)
        Me.txtFCW.TabIndex = 13
        '
        'BWDLabel
        '
        BWDLabel.Location = New System.Drawing.Point(578, 37)
        BWDLabel.Name = "BWDLabel"
        BWDLabel.Size = New System.Drawing.Size(70, 13)
        BWDLabel.TabIndex = 14
        BWDLabel.Text = "BWD:"
        BWDLabel.AutoSize = False
        '
        'txtBWD
        '
        Me.txtBWD.Location = New System.Drawing.Point(650, 34)
        Me.txtBWD.Name = "txtBWD"
        Me.txtBWD.Size = New System.Drawing.Size(100, 20)
        Me.txtBWD.TabIndex = 15
        '
        'CHSOLabel
        '
        CHSOLabel.Location = New System.Drawing.Point(8, 63)
        CHSOLabel.Name = "CHSOLabel"
        CHSOLabel.Size = New System.Drawing.Size(70, 13)
        CHSOLabel.TabIndex = 16
        CHSOLabel.Text = "CHSO:"
        CHSOLabel.AutoSize = False
        '
        'txtCHSO
        '
        Me.txtCHSO.Location = New System.Drawing.Point(80, 60)
        Me.txtCHSO.Name = "txtCHSO"
        Me.txtCHSO.Size = New System.Drawing.Size(100, 20)
        Me.txtCHSO.TabIndex = 17
        '
        'QCFLabel
        '
        QCFLabel.Location = New System.Drawing.Point(198, 63)
        QCFLabel.Name = "QCFLabel"
        QCFLabel.Size = New System.Drawing.Size(70, 13)
        QCFLabel.TabIndex = 18
        QCFLabel.Text = "QCF:"
        QCFLabel.AutoSize = False
        '
        'txtQCF
        '
        Me.txtQCF.Location = New System.Drawing.Point(270, 60)
        Me.txtQCF.Name = "txtQCF"
        Me.txtQCF.Size = New System.Drawing.Size(100, 20)
        Me.txtQCF.TabIndex = 19
        '
        'QGLabel
        '
        QGLabel.Location = New System.Drawing.Point(388, 63)
        QGLabel.Name = "QGLabel"
        QGLabel.Size = New System.Drawing.Size(70, 13)
        QGLabel.TabIndex = 20
        QGLabel.Text = "QG:"
        QGLabel.AutoSize = False
        '
        'txtQG
        '
        Me.txtQG.Location = New System.Drawing.Point(460, 60)
        Me.txtQG.Name = "txtQG"
        Me.txtQG.Size = New System.Drawing.Size(100, 20)
        Me.txtQG.TabIndex = 21
        '
        'EXPKLabel
        '
        EXPKLabel.Location = New System.Drawing.Point(578, 63)
        EXPKLabel.Name = "EXPKLabel"
        EXPKLabel.Size = New System.Drawing.Size(70, 13)
        EXPKLabel.TabIndex = 22
        EXPKLabel.Text = "EXPK:"
        EXPKLabel.AutoSize = False
        '
        'txtEXPK
        '
        Me.txtEXPK.Location = New System.Drawing.Point(650, 60)
        Me.txtEXPK.Name = "txtEXPK"
        Me.txtEXPK.Size = New System.Drawing.Size(100, 20)
        Me.txtEXPK.TabIndex = 23
        '
        'BTALabel
        '
        BTALabel.Location = New System.Drawing.Point(8, 89)
        BTALabel.Name = "BTALabel"
        BTALabel.Size = New System.Drawing.Size(70, 13)
        BTALabel.TabIndex = 24
        BTALabel.Text = "BTA:"
        BTALabel.AutoSize = False
        '
        'txtBTA
        '
        Me.txtBTA.Location = New System.Drawing.Point(80, 86)
        Me.txtBTA.Name = "txtBTA"
        Me.txtBTA.Size = New System.Drawing.Size(100, 20)
        Me.txtBTA.TabIndex = 25
        '
        'YWILabel
        '
        YWILabel.Location = New System.Drawing.Point(198, 89)
        YWILabel.Name = "YWILabel"
        YWILabel.Size = New System.Drawing.Size(70, 13)
        YWILabel.TabIndex = 26
        YWILabel.Text = "YWI:"
        YWILabel.AutoSize = False
        '
        'txtYWI
        '
        Me.txtYWI.Location = New System.Drawing.Point(270, 86)
        Me.txtYWI.Name = "txtYWI"
        Me.txtYWI.Size = New System.Drawing.Size(100, 20)
        Me.txtYWI.TabIndex = 27
        '
        'PSTXLabel
        '
        PSTXLabel.Location = New System.Drawing.Point(388, 89)
        PSTXLabel.Name = "PSTXLabel"
        PSTXLabel.Size = New System.Drawing.Size(70, 13)
        PSTXLabel.TabIndex = 28
        PSTXLabel.Text = "PSTX:"
        PSTXLabel.AutoSize = False
        '
        'txtPSTX
        '
        Me.txtPSTX.Location = New System.Drawing.Point(460, 86)
        Me.txtPSTX.Name = "txtPSTX"
        Me.txtPSTX.Size = New System.Drawing.Size(100, 20)
        Me.txtPSTX.TabIndex = 29
        '
        'CQNLabel
        '
        CQNLabel.Location = New System.Drawing.Point(578, 89)
        CQNLabel.Name = "CQNLabel"
        CQNLabel.Size = New System.Drawing.Size(70, 13)
        CQNLabel.TabIndex = 30
        CQNLabel.Text = "CQN:"
        CQNLabel.AutoSize = False
        '
        'txtCQN
        '
        Me.txtCQN.Location = New System.Drawing.Point(650, 86)
        Me.txtCQN.Name = "txtCQN"
        Me.txtCQN.Size = New System.Drawing.Size(100, 20)
        Me.txtCQN.TabIndex = 31
        '
        'CSLTLabel
        '
        CSLTLabel.Location = New System.Drawing.Point(8, 115)
        CSLTLabel.Name = "CSLTLabel"
        CSLTLabel.Size = New System.Drawing.Size(70, 13)
        CSLTLabel.TabIndex = 32
        CSLTLabel.Text = "CSLT:"
        CSLTLabel.AutoSize = False
        '
        'txtCSLT
        '
        Me.txtCSLT.Location = New System.Drawing.Point(80, 112)
        Me.txtCSLT.Name = "txtCSLT"
        Me.txtCSLT.Size = New System.Drawing.Size(100, 20)
        Me.txtCSLT.TabIndex = 33
        '
        'PCO0Label
        '
        PCO0Label.Location = New System.Drawing.Point(198, 115)
        PCO0Label.Name = "PCO0Label"
        PCO0Label.Size = New System.Drawing.Size(70, 13)
        PCO0Label.TabIndex = 34
        PCO0Label.Text = "PCO0:"
        PCO0Label.AutoSize = False
        '
        'txtPCO0
        '
        Me.txtPCO0.Location = New System.Drawing.Point(270, 112)
        Me.txtPCO0.Name = "txtPCO0"
        Me.txtPCO0.Size = New System.Drawing.Size(100, 20)
        Me.txtPCO0.TabIndex = 35
        '
        'STNDLabel
        '
        STNDLabel.Location = New System.Drawing.Point(388, 115)
        STNDLabel.Name = "STNDLabel"
        STNDLabel.Size = New System.Drawing.Size(70, 13)
        STNDLabel.TabIndex = 36
        STNDLabel.Text = "STND:"
        STNDLabel.AutoSize = False
        '
        'txtSTND
        '
        Me.txtSTND.Location = New System.Drawing.Point(460, 112)
        Me.txtSTND.Name = "txtSTND"
        Me.txtSTND.Size = New System.Drawing.Size(100, 20)
        Me.txtSTND.TabIndex = 37
        '
        'QTHLabel
        '
        QTHLabel.Location = New System.Drawing.Point(578, 115)
        QTHLabel.Name = "QTHLabel"
        QTHLabel.Size = New System.Drawing.Size(70, 13)
        QTHLabel.TabIndex = 38
        QTHLabel.Text = "QTH:"
        QTHLabel.AutoSize = False
        '
        'txtQTH
        '
        Me.txtQTH.Location = New System.Drawing.Point(650, 112)
        Me.txtQTH.Name = "txtQTH"
        Me.txtQTH.Size = New System.Drawing.Size(100, 20)
        Me.txtQTH.TabIndex = 39
        '
        'DTHYLabel
        '
        DTHYLabel.Location = New System.Drawing.Point(8, 141)
        DTHYLabel.Name = "DTHYLabel"
        DTHYLabel.Size = New System.Drawing.Size(70, 13)
        DTHYLabel.TabIndex = 40
        DTHYLabel.Text = "DTHY:"
        DTHYLabel.AutoSize = False
        '
        'txtDTHY
        '
        Me.txtDTHY.Location = New System.Drawing.Point(80, 138)
        Me.txtDTHY.Name = "txtDTHY"
        Me.txtDTHY.Size = New System.Drawing.Size(100, 20)
        Me.txtDTHY.TabIndex = 41
        '
        'BYCTLabel
        '
        BYCTLabel.Location = New System.Drawing.Point(198, 141)
        BYCTLabel.Name = "BYCTLabel"
        BYCTLabel.Size = New System.Drawing.Size(70, 13)
        BYCTLabel.TabIndex = 42
        BYCTLabel.Text = "BYCT:"
        BYCTLabel.AutoSize = False
        '
        'txtBYCT
        '
        Me.txtBYCT.Location = New System.Drawing.Point(270, 138)
        Me.txtBYCT.Name = "txtBYCT"
        Me.txtBYCT.Size = New System.Drawing.Size(100, 20)
        Me.txtBYCT.TabIndex = 43
        '
        'BXCTLabel
        '
        BXCTLabel.Location = New System.Drawing.Point(388, 141)
        BXCTLabel.Name = "BXCTLabel"
        BXCTLabel.Size = New System.Drawing.Size(70, 13)
        BXCTLabel.TabIndex = 44
        BXCTLabel.Text = "BXCT:"
        BXCTLabel.AutoSize = False
        '
        'txtBXCT
        '
        Me.txtBXCT.Location = New System.Drawing.Point(460, 138)
        Me.txtBXCT.Name = "txtBXCT"
        Me.txtBXCT.Size = New System.Drawing.Size(100, 20)
        Me.txtBXCT.TabIndex = 45
        '
        'RTNOLabel
        '
        RTNOLabel.Location = New System.Drawing.Point(578, 141)
        RTNOLabel.Name = "RTNOLabel"
        RTNOLabel.Size = New System.Drawing.Size(70, 13)
        RTNOLabel.TabIndex = 46
        RTNOLabel.Text = "RTNO:"
        RTNOLabel.AutoSize = False
        '
        'txtRTNO
        '
        Me.txtRTNO.Location = New System.Drawing.Point(650, 138)
        Me.txtRTNO.Name = "txtRTNO"
        Me.txtRTNO.Size = New System.Drawing.Size(100, 20)
        Me.txtRTNO.TabIndex = 47
        '
        'DZDNLabel
        '
        DZDNLabel.Location = New System.Drawing.Point(8, 167)
        DZDNLabel.Name = "DZDNLabel"
        DZDNLabel.Size = New System.Drawing.Size(70, 13)
        DZDNLabel.TabIndex = 48
        DZDNLabel.Text = "DZDN:"
        DZDNLabel.AutoSize = False
        '
        'txtDZDN
        '
        Me.txtDZDN.Location = New System.Drawing.Point(80, 164)
        Me.txtDZDN.Name = "txtDZDN"
        Me.txtDZDN.Size = New System.Drawing.Size(100, 20)
        Me.txtDZDN.TabIndex = 49
        '
        'CPH0Label
        '
        CPH0Label.Location = New System.Drawing.Point(198, 167)
        CPH0Label.Name = "CPH0Label"
        CPH0Label.Size = New System.Drawing.Size(70, 13)
        CPH0Label.TabIndex = 50
        CPH0Label.Text = "CPH0:"
        CPH0Label.AutoSize = False
        '
        'txtCPH0
        '
        Me.txtCPH0.Location = New System.Drawing.Point(270, 164)
        Me.txtCPH0.Name = "txtCPH0"
        Me.txtCPH0.Size = New System.Drawing.Size(100, 20)
        Me.txtCPH0.TabIndex = 51
        '
        'CPV0Label
        '
        CPV0Label.Location = New System.Drawing.Point(388, 167)
        CPV0Label.Name = "CPV0Label"
        CPV0Label.Size = New System.Drawing.Size(70, 13)
        CPV0Label.TabIndex = 52
        CPV0Label.Text = "CPV0:"
        CPV0Label.AutoSize = False
        '
        'txtCPV0
        '
        Me.txtCPV0.Location = New System.Drawing.Point(460, 164)
        Me.txtCPV0.Name = "txtCPV0"
        Me.txtCPV0.Size = New System.Drawing.Size(100, 20)
        Me.txtCPV0.TabIndex = 53
        '
        'RCO0Label
        '
        RCO0Label.Location = New System.Drawing.Point(578, 167)
        RCO0Label.Name = "RCO0Label"
        RCO0Label.Size = New System.Drawing.Size(70, 13)
        RCO0Label.TabIndex = 54
        RCO0Label.Text = "RCO0:"
        RCO0Label.AutoSize = False
        '
        'txtRCO0
        '
        Me.txtRCO0.Location = New System.Drawing.Point(650, 164)
        Me.txtRCO0.Name = "txtRCO0"
        Me.txtRCO0.Size = New System.Drawing.Size(100, 20)
        Me.txtRCO0.TabIndex = 55
        '
        'DRVLabel
        '
        DRVLabel.Location = New System.Drawing.Point(8, 193)
        DRVLabel.Name = "DRVLabel"
        DRVLabel.Size = New System.Drawing.Size(70, 13)
        DRVLabel.TabIndex = 56
        DRVLabel.Text = "DRV:"
        DRVLabel.AutoSize = False
        '
        'cboDRV
        '
        Me.cboDRV.Location = New System.Drawing.Point(80, 190)
        Me.cboDRV.Name = "cboDRV"
        Me.cboDRV.Size = New System.Drawing.Size(100, 20)
        Me.cboDRV.TabIndex = 57
        '
        'ISAPLabel
        '
        ISAPLabel.Location = New System.Drawing.Point(198, 193)
        ISAPLabel.Name = "ISAPLabel"
        ISAPLabel.Size = New System.Drawing.Size(70, 13)
        ISAPLabel.TabIndex = 58
        ISAPLabel.Text = "ISAP:"
        ISAPLabel.AutoSize = False
        '
        'txtISAP
        '
        Me.txtISAP.Location = New System.Drawing.Point(270, 190)
        Me.txtISAP.Name = "txtISAP"
        Me.txtISAP.Size = New System.Drawing.Size(100, 20)
        Me.txtISAP.TabIndex = 59
        '
        'CO20Label
        '
        CO20Label.Location = New System.Drawing.Point(388, 193)
        CO20Label.Name = "CO20Label"
        CO20Label.Size = New System.Drawing.Size(70, 13)
        CO20Label.TabIndex = 60
        CO20Label.Text = "CO20:"
        CO20Label.AutoSize = False
        '
        'txtCO20
        '
        Me.txtCO20.Location = New System.Drawing.Point(460, 190)
        Me.txtCO20.Name = "txtCO20"
        Me.txtCO20.Size = New System.Drawing.Size(100, 20)
        Me.txtCO20.TabIndex = 61
        '
        'RCN0Label
        '
        RCN0Label.Location = New System.Drawing.Point(578, 193)
        RCN0Label.Name = "RCN0Label"
        RCN0Label.Size = New System.Drawing.Size(70, 13)
        RCN0Label.TabIndex = 62
        RCN0Label.Text = "RCN0:"
        RCN0Label.AutoSize = False
        '
        'txtRCN0
        '
        Me.txtRCN0.Location = New System.Drawing.Point(650, 190)
        Me.txtRCN0.Name = "txtRCN0"
        Me.txtRCN0.Size = New System.Drawing.Size(100, 20)
        Me.txtRCN0.TabIndex = 63
        '
        'IMWLabel
        '
        IMWLabel.Location = New System.Drawing.Point(8, 219)
        IMWLabel.Name = "IMWLabel"
        IMWLabel.Size = New System.Drawing.Size(70, 13)
        IMWLabel.TabIndex = 64
        IMWLabel.Text = "IMW:"
        IMWLabel.AutoSize = False
        '
        'txtIMW
        '
        Me.txtIMW.Location = New System.Drawing.Point(80, 216)
        Me.txtIMW.Name = "txtIMW"
        Me.txtIMW.Size = New System.Drawing.Size(100, 20)
        Me.txtIMW.TabIndex = 65
        '
        'IHRDLabel
        '
        IHRDLabel.Location = New System.Drawing.Point(198, 219)
        IHRDLabel.Name = "IHRDLabel"
        IHRDLabel.Size = New System.Drawing.Size(70, 13)
        IHRDLabel.TabIndex = 66
        IHRDLabel.Text = "IHRD:"
        IHRDLabel.AutoSize = False
        '
        'cboIHRD
        '
        Me.cboIHRD.Location = New System.Drawing.Point(270, 216)
        Me.cboIHRD.Name = "cboIHRD"
        Me.cboIHRD.Size = New System.Drawing.Size(100, 20)
        Me.cboIHRD.TabIndex = 67
        '
        'IPATLabel
        '
        IPATLabel.Location = New System.Drawing.Point(388, 219)
        IPATLabel.Name = "IPATLabel"
        IPATLabel.Size = New System.Drawing.Size(70, 13)
        IPATLabel.TabIndex = 68
        IPATLabel.Text = "IPAT:"
        IPATLabel.AutoSize = False
        '
        'cboIPAT
        '
        Me.cboIPAT.Location = New System.Drawing.Point(460, 216)
        Me.cboIPAT.Name = "cboIPAT"
        Me.cboIPAT.Size = New System.Drawing.Size(100, 20)
        Me.cboIPAT.TabIndex = 69
        '
        'IAZMLabel
        '
        IAZMLabel.Location = New System.Drawing.Point(578, 219)
        IAZMLabel.Name = "IAZMLabel"
        IAZMLabel.Size = New System.Drawing.Size(70, 13)
        IAZMLabel.TabIndex = 70
        IAZMLabel.Text = "IAZM:"
        IAZMLabel.AutoSize = False
        '
        'txtIAZM
        '
        Me.txtIAZM.Location = New System.Drawing.Point(650, 216)
        Me.txtIAZM.Name = "txtIAZM"
        Me.txtIAZM.Size = New System.Drawing.Size(100, 20)
        Me.txtIAZM.TabIndex = 71
        '
        'IETLabel
        '
        IETLabel.Location = New System.Drawing.Point(8, 245)
        IETLabel.Name = "IETLabel"
        IETLabel.Size = New System.Drawing.Size(70, 13)
        IETLabel.TabIndex = 72
        IETLabel.Text = "IET:"
        IETLabel.AutoSize = False
        '
        'cboIET
        '
        Me.cboIET.Location = New System.Drawing.Point(80, 242)
        Me.cboIET.Name = "cboIET"
        Me.cboIET.Size = New System.Drawing.Size(100, 20)
        Me.cboIET.TabIndex = 73
        '
        'LPYRLabel
        '
        LPYRLabel.Location = New System.Drawing.Point(198, 245)
        LPYRLabel.Name = "LPYRLabel"
        LPYRLabel.Size = New System.Drawing.Size(70, 13)
        LPYRLabel.TabIndex = 74
        LPYRLabel.Text = "LPYR:"
        LPYRLabel.AutoSize = False
        '
        'cboLPYR
        '
        Me.cboLPYR.Location = New System.Drawing.Point(270, 242)
        Me.cboLPYR.Name = "cboLPYR"
        Me.cboLPYR.Size = New System.Drawing.Size(100, 20)
        Me.cboLPYR.TabIndex = 75
        '
        'IGSDLabel
        '
        IGSDLabel.Location = New System.Drawing.Point(388, 245)
        IGSDLabel.Name = "IGSDLabel"
        IGSDLabel.Size = New System.Drawing.Size(70, 13)
        IGSDLabel.TabIndex = 76
        IGSDLabel.Text = "IGSD:"
        IGSDLabel.AutoSize = False
        '
        'txtIGSD
        '
        Me.txtIGSD.Location = New System.Drawing.Point(460, 242)
        Me.txtIGSD.Name = "txtIGSD"
        Me.txtIGSD.Size = New System.Drawing.Size(100, 20)
        Me.txtIGSD.TabIndex = 77
        '
        'IGNLabel
        '
        IGNLabel.Location = New System.Drawing.Point(578, 245)
        IGNLabel.Name = "IGNLabel"
        IGNLabel.Size = New System.Drawing.Size(70, 13)
        IGNLabel.TabIndex = 78
        IGNLabel.Text = "IGN:"
        IGNLabel.AutoSize = False
        '
        'txtIGN
        '
        Me.txtIGN.Location = New System.Drawing.Point(650, 242)
        Me.txtIGN.Name = "txtIGN"
        Me.txtIGN.Size = New System.Drawing.Size(100, 20)
        Me.txtIGN.TabIndex = 79
        '
        'NGNLabel
        '
        NGNLabel.Location = New System.Drawing.Point(8, 11)
        NGNLabel.Name = "NGNLabel"
        NGNLabel.Size = New System.Drawing.Size(70, 13)
        NGNLabel.TabIndex = 80
        NGNLabel.Text = "NGN:"
        NGNLabel.AutoSize = False
        '
        'txtNGN
        '
        Me.txtNGN.Location = New System.Drawing.Point(80, 8)
        Me.txtNGN.Name = "txtNGN"
        Me.txtNGN.Size = New System.Drawing.Size(100, 20)
        Me.txtNGN.TabIndex = 81
        '
        'IPDLabel
        '
        IPDLabel.Location = New System.Drawing.Point(198, 11)
        IPDLabel.Name = "IPDLabel"
        IPDLabel.Size = New System.Drawing.Size(70, 13)
        IPDLabel.TabIndex = 82
        IPDLabel.Text = "IPD:"
        IPDLabel.AutoSize = False
        '
        'cboIPD
        '
        Me.cboIPD.Location = New System.Drawing.Point(270, 8)
        Me.cboIPD.Name = "cboIPD"
        Me.cboIPD.Size = New System.Drawing.Size(100, 20)
        Me.cboIPD.TabIndex = 83
        '
        'IDALabel
        '
        IDALabel.Location = New System.Drawing.Point(388, 11)
        IDALabel.Name = "IDALabel"
        IDALabel.Size = New System.Drawing.Size(70, 13)
        IDALabel.TabIndex = 84
        IDALabel.Text = "IDA:"
        IDALabel.AutoSize = False
        '
        'txtIDA
        '
        Me.txtIDA.Location = New System.Drawing.Point(460, 8)
        Me.txtIDA.Name = "txtIDA"
        Me.txtIDA.Size = New System.Drawing.Size(100, 20)
        Me.txtIDA.TabIndex = 85
        '
        'IMOLabel
        '
        IMOLabel.Location = New System.Drawing.Point(578, 11)
        IMOLabel.Name = "IMOLabel"
        IMOLabel.Size = New System.Drawing.Size(70, 13)
        IMOLabel.TabIndex = 86
        IMOLabel.Text = "IMO:"
        IMOLabel.AutoSize = False
        '
        'txtIMO
        '
        Me.txtIMO.Location = New System.Drawing.Point(650, 8)
        Me.txtIMO.Name = "txtIMO"
        Me.txtIMO.Size = New System.Drawing.Size(100, 20)
        Me.txtIMO.TabIndex = 87
        '
        'IYRLabel
        '
        IYRLabel.Location = New System.Drawing.Point(8, 37)
        IYRLabel.Name = "IYRLabel"
        IYRLabel.Size = New System.Drawing.Size(70, 13)
        IYRLabel.TabIndex = 88
        IYRLabel.Text = "IYR:"
        IYRLabel.AutoSize = False
        '
        'txtIYR
        '
        Me.txtIYR.Location = New System.Drawing.Point(80, 34)
        Me.txtIYR.Name = "txtIYR"
        Me.txtIYR.Size = New System.Drawing.Size(100, 20)
        Me.txtIYR.TabIndex = 89
        '
        'NBYRLabel
        '
        NBYRLabel.Location = New System.Drawing.Point(198, 37)
        NBYRLabel.Name = "NBYRLabel"
        NBYRLabel.Size = New System.Drawing.Size(70, 13)
        NBYRLabel.TabIndex = 90
        NBYRLabel.Text = "NBYR:"
        NBYRLabel.AutoSize = False
        '
        'txtNBYR
        '
        Me.txtNBYR.Location = New System.Drawing.Point(270, 34)
        Me.txtNBYR.Name = "txtNBYR"
        Me.txtNBYR.Size = New System.Drawing.Size(100, 20)
        Me.txtNBYR.TabIndex = 91
        '
        'NUPCLabel
        '
        NUPCLabel.Location = New System.Drawing.Point(388, 37)
        NUPCLabel.Name = "NUPCLabel"
        NUPCLabel.Size = New System.Drawing.Size(70, 13)
        NUPCLabel.TabIndex = 92
        NUPCLabel.Text = "NUPC:"
        NUPCLabel.AutoSize = False
        '
        'cboNUPC
        '
        Me.cboNUPC.Location = New System.Drawing.Point(460, 34)
        Me.cboNUPC.Name = "cboNUPC"
        Me.cboNUPC.Size = New System.Drawing.Size(100, 20)
        Me.cboNUPC.TabIndex = 93
        '
        'LBPLabel
        '
        LBPLabel.Location = New System.Drawing.Point(578, 37)
        LBPLabel.Name = "LBPLabel"
        LBPLabel.Size = New System.Drawing.Size(70, 13)
        LBPLabel.TabIndex = 94
        LBPLabel.Text = "LBP:"
        LBPLabel.AutoSize = False
        '
        'cboLBP
        '
        Me.cboLBP.Location = New System.Drawing.Point(650, 34)
        Me.cboLBP.Name = "cboLBP"
        Me.cboLBP.Size = New System.Drawing.Size(100, 20)
        Me.cboLBP.TabIndex = 95
        '
        'IERTLabel
        '
        IERTLabel.Location = New System.Drawing.Point(8, 63)
        IERTLabel.Name = "IERTLabel"
        IERTLabel.Size = New System.Drawing.Size(70, 13)
        IERTLabel.TabIndex = 96
        IERTLabel.Text = "IERT:"
        IERTLabel.AutoSize = False
        '
        'cboIERT
        '
        Me.cboIERT.Location = New System.Drawing.Point(80, 60)
        Me.cboIERT.Name = "cboIERT"
        Me.cboIERT.Size = New System.Drawing.Size(100, 20)
        Me.cboIERT.TabIndex = 97
        '
        'MASPLabel
        '
        MASPLabel.Location = New System.Drawing.Point(198, 63)
        MASPLabel.Name = "MASPLabel"
        MASPLabel.Size = New System.Drawing.Size(70, 13)
        MASPLabel.TabIndex = 98
        MASPLabel.Text = "MASP:"
        MASPLabel.AutoSize = False
        '
        'txtMASP
        '
        Me.txtMASP.Location = New System.Drawing.Point(270, 60)
        Me.txtMASP.Name = "txtMASP"
        Me.txtMASP.Size = New System.Drawing.Size(100, 20)
        Me.txtMASP.TabIndex = 99
        '
        'INFLLabel
        '
        INFLLabel.Location = New System.Drawing.Point(388, 63)
        INFLLabel.Name = "INFLLabel"
        INFLLabel.Size = New System.Drawing.Size(70, 13)
        INFLLabel.TabIndex = 100
        INFLLabel.Text = "INFL:"
        INFLLabel.AutoSize = False
        '
        'cboINFL
        '
        Me.cboINFL.Location = New System.Drawing.Point(460, 60)
        Me.cboINFL.Name = "cboINFL"
        Me.cboINFL.Size = New System.Drawing.Size(100, 20)
        Me.cboINFL.TabIndex = 101
        '
        'NVCNLabel
        '
        NVCNLabel.Location = New System.Drawing.Point(578, 63)
        NVCNLabel.Name = "NVCNLabel"
        NVCNLabel.Size = New System.Drawing.Size(70, 13)
        NVCNLabel.TabIndex = 102
        NVCNLabel.Text = "NVCN:"
        NVCNLabel.AutoSize = False
        '
        'cboNVCN
        '
        Me.cboNVCN.Location = New System.Drawing.Point(650, 60)
        Me.cboNVCN.Name = "cboNVCN"
        Me.cboNVCN.Size = New System.Drawing.Size(100, 20)
        Me.cboNVCN.TabIndex = 103
        '
        'IHUSLabel
        '
        IHUSLabel.Location = New System.Drawing.Point(8, 89)
        IHUSLabel.Name = "IHUSLabel"
        IHUSLabel.Size = New System.Drawing.Size(70, 13)
        IHUSLabel.TabIndex = 104
        IHUSLabel.Text = "IHUS:"
        IHUSLabel.AutoSize = False
        '
        'cboIHUS
        '
        Me.cboIHUS.Location = New System.Drawing.Point(80, 86)
        Me.cboIHUS.Name = "cboIHUS"
        Me.cboIHUS.Size = New System.Drawing.Size(100, 20)
        Me.cboIHUS.TabIndex = 105
        '
        'ISTALabel
        '
        ISTALabel.Location = New System.Drawing.Point(198, 89)
        ISTALabel.Name = "ISTALabel"
        ISTALabel.Size = New System.Drawing.Size(70, 13)
        ISTALabel.TabIndex = 106
        ISTALabel.Text = "ISTA:"
        ISTALabel.AutoSize = False
        '
        'cboISTA
        '
        Me.cboISTA.Location = New System.Drawing.Point(270, 86)
        Me.cboISTA.Name = "cboISTA"
        Me.cboISTA.Size = New System.Drawing.Size(100, 20)
        Me.cboISTA.TabIndex = 107
        '
        'ITYPLabel
        '
        ITYPLabel.Location = New System.Drawing.Point(388, 89)
        ITYPLabel.Name = "ITYPLabel"
        ITYPLabel.Size = New System.Drawing.Size(70, 13)
        ITYPLabel.TabIndex = 108
        ITYPLabel.Text = "ITYP:"
        ITYPLabel.AutoSize = False
        '
        'cboITYP
        '
        Me.cboITYP.Location = New System.Drawing.Point(460, 86)
        Me.cboITYP.Name = "cboITYP"
        Me.cboITYP.Size = New System.Drawing.Size(100, 20)
        Me.cboITYP.TabIndex = 109
        '
        'ISCNLabel
        '
        ISCNLabel.Location = New System.Drawing.Point(578, 89)
        ISCNLabel.Name = "ISCNLabel"
        ISCNLabel.Size = New System.Drawing.Size(70, 13)
        ISCNLabel.TabIndex = 110
        ISCNLabel.Text = "ISCN:"
        ISCNLabel.AutoSize = False
        '
        'txtISCN
        '
        Me.txtISCN.Location = New System.Drawing.Point(650, 86)
        Me.txtISCN.Name = "txtISCN"
        Me.txtISCN.Size = New System.Drawing.Size(100, 20)
        Me.txtISCN.TabIndex = 111
        '
        'LPDLabel
        '
        LPDLabel.Location = New System.Drawing.Point(8, 115)
        LPDLabel.Name = "LPDLabel"
        LPDLabel.Size = New System.Drawing.Size(70, 13)
        LPDLabel.TabIndex = 112
        LPDLabel.Text = "LPD:"
        LPDLabel.AutoSize = False
        '
        'cboLPD
        '
        Me.cboLPD.Location = New System.Drawing.Point(80, 112)
        Me.cboLPD.Name = "cboLPD"
        Me.cboLPD.Size = New System.Drawing.Size(100, 20)
        Me.cboLPD.TabIndex = 113
        '
        'MNULLabel
        '
        MNULLabel.Location = New System.Drawing.Point(198, 115)
        MNULLabel.Name = "MNULLabel"
        MNULLabel.Size = New System.Drawing.Size(70, 13)
        MNULLabel.TabIndex = 114
        MNULLabel.Text = "MNUL:"
        MNULLabel.AutoSize = False
        '
        'cboMNUL
        '
        Me.cboMNUL.Location = New System.Drawing.Point(270, 112)
        Me.cboMNUL.Name = "cboMNUL"
        Me.cboMNUL.Size = New System.Drawing.Size(100, 20)
        Me.cboMNUL.TabIndex = 115
        '
        'IDIRLabel
        '
        IDIRLabel.Location = New System.Drawing.Point(388, 115)
        IDIRLabel.Name = "IDIRLabel"
        IDIRLabel.Size = New System.Drawing.Size(70, 13)
        IDIRLabel.TabIndex = 116
        IDIRLabel.Text = "IDIR:"
        IDIRLabel.AutoSize = False
        '
        'cboIDIR
        '
        Me.cboIDIR.Location = New System.Drawing.Point(460, 112)
        Me.cboIDIR.Name = "cboIDIR"
        Me.cboIDIR.Size = New System.Drawing.Size(100, 20)
        Me.cboIDIR.TabIndex = 117
        '
        'IGMXLabel
        '
        IGMXLabel.Location = New System.Drawing.Point(578, 115)
        IGMXLabel.Name = "IGMXLabel"
        IGMXLabel.Size = New System.Drawing.Size(70, 13)
        IGMXLabel.TabIndex = 118
        IGMXLabel.Text = "IGMX:"
        IGMXLabel.AutoSize = False
        '
        'txtIGMX
        '
        Me.txtIGMX.Location = New System.Drawing.Point(650, 112)
        Me.txtIGMX.Name = "txtIGMX"
        Me.txtIGMX.Size = New System.Drawing.Size(100, 20)
        Me.txtIGMX.TabIndex = 119
        '
        'ISWLabel
        '
        ISWLabel.Location = New System.Drawing.Point(8, 141)
        ISWLabel.Name = "ISWLabel"
        ISWLabel.Size = New System.Drawing.Size(70, 13)
        ISWLabel.TabIndex = 120
        ISWLabel.Text = "ISW:"
        ISWLabel.AutoSize = False
        '
        'cboISW
        '
        Me.cboISW.Location = New System.Drawing.Point(80, 138)
        Me.cboISW.Name = "cboISW"
        Me.cboISW.Size = New System.Drawing.Size(100, 20)
        Me.cboISW.TabIndex = 121
        '
        'ICO2Label
        '
        ICO2Label.Location = New System.Drawing.Point(198, 141)
        ICO2Label.Name = "ICO2Label"
        ICO2Label.Size = New System.Drawing.Size(70, 13)
        ICO2Label.TabIndex = 122
        ICO2Label.Text = "ICO2:"
        ICO2Label.AutoSize = False
        '
        'cboICO2
        '
        Me.cboICO2.Location = New System.Drawing.Point(270, 138)
        Me.cboICO2.Name = "cboICO2"
        Me.cboICO2.Size = New System.Drawing.Size(100, 20)
        Me.cboICO2.TabIndex = 123
        '
        'IHYLabel
        '
        IHYLabel.Location = New System.Drawing.Point(388, 141)
        IHYLabel.Name = "IHYLabel"
        IHYLabel.Size = New System.Drawing.Size(70, 13)
        IHYLabel.TabIndex = 124
        IHYLabel.Text = "IHY:"
        IHYLabel.AutoSize = False
        '
        'cboIHY
        '
        Me.cboIHY.Location = New System.Drawing.Point(460, 138)
        Me.cboIHY.Name = "cboIHY"
        Me.cboIHY.Size = New System.Drawing.Size(100, 20)
        Me.cboIHY.TabIndex = 125
        '
        'NAQLabel
        '
        NAQLabel.Location = New System.Drawing.Point(578, 141)
        NAQLabel.Name = "NAQLabel"
        NAQLabel.Size = New System.Drawing.Size(70, 13)
        NAQLabel.TabIndex = 126
        NAQLabel.Text = "NAQ:"
        NAQLabel.AutoSize = False
        '
        'cboNAQ
        '
        Me.cboNAQ.Location = New System.Drawing.Point(650, 138)
        Me.cboNAQ.Name = "cboNAQ"
        Me.cboNAQ.Size = New System.Drawing.Size(100, 20)
        Me.cboNAQ.TabIndex = 127
        '
        'ISLFLabel
        '
        ISLFLabel.Location = New System.Drawing.Point(8, 167)
        ISLFLabel.Name = "ISLFLabel"
        ISLFLabel.Size = New System.Drawing.Size(70, 13)
        ISLFLabel.TabIndex = 128
        ISLFLabel.Text = "ISLF:"
        ISLFLabel.AutoSize = False
        '
        'txtISLF
        '
        Me.txtISLF.Location = New System.Drawing.Point(80, 164)
        Me.txtISLF.Name = "txtISLF"
        Me.txtISLF.Size = New System.Drawing.Size(100, 20)
        Me.txtISLF.TabIndex = 129
        '
        'MSCPLabel
        '
        MSCPLabel.Location = New System.Drawing.Point(198, 167)
        MSCPLabel.Name = "MSCPLabel"
        MSCPLabel.Size = New System.Drawing.Size(70, 13)
        MSCPLabel.TabIndex = 130
        MSCPLabel.Text = "MSCP:"
        MSCPLabel.AutoSize = False
        '
        'txtMSCP
        '
        Me.txtMSCP.Location = New System.Drawing.Point(270, 164)
        Me.txtMSCP.Name = "txtMSCP"
        Me.txtMSCP.Size = New System.Drawing.Size(100, 20)
        Me.txtMSCP.TabIndex = 131
        '
        'GZLOLabel
        '
        GZLOLabel.Location = New System.Drawing.Point(388, 167)
        GZLOLabel.Name = "GZLOLabel"
        GZLOLabel.Size = New System.Drawing.Size(70, 13)
        GZLOLabel.TabIndex = 132
        GZLOLabel.Text = "GZLO:"
        GZLOLabel.AutoSize = False
        '
        'txtGZLO
        '
        Me.txtGZLO.Location = New System.Drawing.Point(460, 164)
        Me.txtGZLO.Name = "txtGZLO"
        Me.txtGZLO.Size = New System.Drawing.Size(100, 20)
        Me.txtGZLO.TabIndex = 133
        '
        'ACWLabel
        '
        ACWLabel.Location = New System.Drawing.Point(578, 167)
        ACWLabel.Name = "ACWLabel"
        ACWLabel.Size = New System.Drawing.Size(70, 13)
        ACWLabel.TabIndex = 134
        ACWLabel.Text = "ACW:"
        ACWLabel.AutoSize = False
        '
        'txtACW
        '
        Me.txtACW.Location = New System.Drawing.Point(650, 164)
        Me.txtACW.Name = "txtACW"
        Me.txtACW.Size = New System.Drawing.Size(100, 20)
        Me.txtACW.TabIndex = 135
        '
        'DIAMLabel
        '
        DIAMLabel.Location = New System.Drawing.Point(8, 193)
        DIAMLabel.Name = "DIAMLabel"
        DIAMLabel.Size = New System.Drawing.Size(70, 13)
        DIAMLabel.TabIndex = 136
        DIAMLabel.Text = "DIAM:"
        DIAMLabel.AutoSize = False
        '
        'txtDIAM
        '
        Me.txtDIAM.Location = New System.Drawing.Point(80, 190)
        Me.txtDIAM.Name = "txtDIAM"
        Me.txtDIAM.Size = New System.Drawing.Size(100, 20)
        Me.txtDIAM.TabIndex = 137
        '
        'UXPLabel
        '
        UXPLabel.Location = New System.Drawing.Point(198, 193)
        UXPLabel.Name = "UXPLabel"
        UXPLabel.Size = New System.Drawing.Size(70, 13)
        UXPLabel.TabIndex = 138
        UXPLabel.Text = "UXP:"
        UXPLabel.AutoSize = False
        '
        'txtUXP
        '
        Me.txtUXP.Location = New System.Drawing.Point(270, 190)
        Me.txtUXP.Name = "txtUXP"
        Me.txtUXP.Size = New System.Drawing.Size(100, 20)
        Me.txtUXP.TabIndex = 139
        '
        'ANGLabel
        '
        ANGLabel.Location = New System.Drawing.Point(388, 193)
        ANGLabel.Name = "ANGLabel"
        ANGLabel.Size = New System.Drawing.Size(70, 13)
        ANGLabel.TabIndex = 140
        ANGLabel.Text = "ANG:"
        ANGLabel.AutoSize = False
        '
        'txtANG
        '
        Me.txtANG.Location = New System.Drawing.Point(460, 190)
        Me.txtANG.Name = "txtANG"
        Me.txtANG.Size = New System.Drawing.Size(100, 20)
        Me.txtANG.TabIndex = 141
        '
        'FWLabel
        '
        FWLabel.Location = New System.Drawing.Point(578, 193)
        FWLabel.Name = "FWLabel"
        FWLabel.Size = New System.Drawing.Size(70, 13)
        FWLabel.TabIndex = 142
        FWLabel.Text = "FW:"
        FWLabel.AutoSize = False
        '
        'txtFW
        '
        Me.txtFW.Location = New System.Drawing.Point(650, 190)
        Me.txtFW.Name = "txtFW"
        Me.txtFW.Size = New System.Drawing.Size(100, 20)
        Me.txtFW.TabIndex = 143
        '
        'IDNTLabel
        '
        IDNTLabel.Location = New System.Drawing.Point(8, 219)
        IDNTLabel.Name = "IDNTLabel"
        IDNTLabel.Size = New System.Drawing.Size(70, 13)
        IDNTLabel.TabIndex = 144
        IDNTLabel.Text = "IDNT:"
        IDNTLabel.AutoSize = False
        '
        'txtIDNT
        '
        Me.txtIDNT.Location = New System.Drawing.Point(80, 216)
        Me.txtIDNT.Name = "txtIDNT"
        Me.txtIDNT.Size = New System.Drawing.Size(100, 20)
        Me.txtIDNT.TabIndex = 145
        '
        'IOXLabel
        '
        IOXLabel.Location = New System.Drawing.Point(198, 219)
        IOXLabel.Name = "IOXLabel"
        IOXLabel.Size = New System.Drawing.Size(70, 13)
        IOXLabel.TabIndex = 146
        IOXLabel.Text = "IOX:"
        IOXLabel.AutoSize = False
        '
        'txtIOX
        '
        Me.txtIOX.Location = New System.Drawing.Point(270, 216)
        Me.txtIOX.Name = "txtIOX"
        Me.txtIOX.Size = New System.Drawing.Size(100, 20)
        Me.txtIOX.TabIndex = 147
        '
        'IWTBLabel
        '
        IWTBLabel.Location = New System.Drawing.Point(388, 219)
        IWTBLabel.Name = "IWTBLabel"
        IWTBLabel.Size = New System.Drawing.Size(70, 13)
        IWTBLabel.TabIndex = 148
        IWTBLabel.Text = "IWTB:"
        IWTBLabel.AutoSize = False
        '
        'txtIWTB
        '
        Me.txtIWTB.Location = New System.Drawing.Point(460, 216)
        Me.txtIWTB.Name = "txtIWTB"
        Me.txtIWTB.Size = New System.Drawing.Size(100, 20)
        Me.txtIWTB.TabIndex = 149
        '
        'ICPLabel
        '
        ICPLabel.Location = New System.Drawing.Point(578, 219)
        ICPLabel.Name = "ICPLabel"
        ICPLabel.Size = New System.Drawing.Size(70, 13)
        ICPLabel.TabIndex = 150
        ICPLabel.Text = "ICP:"
        ICPLabel.AutoSize = False
        '
        'txtICP
        '
        Me.txtICP.Location = New System.Drawing.Point(650, 216)
        Me.txtICP.Name = "txtICP"
        Me.txtICP.Size = New System.Drawing.Size(100, 20)
        Me.txtICP.TabIndex = 151
        '
        'IPRKLabel
        '
        IPRKLabel.Location = New System.Drawing.Point(8, 245)
        IPRKLabel.Name = "IPRKLabel"
        IPRKLabel.Size = New System.Drawing.Size(70, 13)
        IPRKLabel.TabIndex = 152
        IPRKLabel.Text = "IPRK:"
        IPRKLabel.AutoSize = False
        '
        'txtIPRK
        '
        Me.txtIPRK.Location = New System.Drawing.Point(80, 242)
        Me.txtIPRK.Name = "txtIPRK"
        Me.txtIPRK.Size = New System.Drawing.Size(100, 20)
        Me.txtIPRK.TabIndex = 153
        '
        'NTVLabel
        '
        NTVLabel.Location = New System.Drawing.Point(198, 245)
        NTVLabel.Name = "NTVLabel"
        NTVLabel.Size = New System.Drawing.Size(70, 13)
        NTVLabel.TabIndex = 154
        NTVLabel.Text = "NTV:"
        NTVLabel.AutoSize = False
        '
        'txtNTV
        '
        Me.txtNTV.Location = New System.Drawing.Point(270, 242)
        Me.txtNTV.Name = "txtNTV"
        Me.txtNTV.Size = New System.Drawing.Size(100, 20)
        Me.txtNTV.TabIndex = 155
        '
        'DTGLabel
        '
        DTGLabel.Location = New System.Drawing.Point(388, 245)
        DTGLabel.Name = "DTGLabel"
        DTGLabel.Size = New System.Drawing.Size(70, 13)
        DTGLabel.TabIndex = 156
        DTGLabel.Text = "DTG:"
        DTGLabel.AutoSize = False
        '
        'txtDTG
        '
        Me.txtDTG.Location = New System.Drawing.Point(460, 242)
        Me.txtDTG.Name = "txtDTG"
        Me.txtDTG.Size = New System.Drawing.Size(100, 20)
        Me.txtDTG.TabIndex = 157
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(782, 284)
        Me.TabPage1.TabIndex = 158
        Me.TabPage1.Text = "Run Control"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(782, 284)
        Me.TabPage2.TabIndex = 159
        Me.TabPage2.Text = "Parameters"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(10, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(790, 310)
        Me.TabControl1.TabIndex = 160
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(10, 330)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdEdit.TabIndex = 161
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(106, 330)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 28)
        Me.cmdSave.TabIndex = 162
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Location = New System.Drawing.Point(202, 330)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancelEdit.TabIndex = 163
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(298, 330)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancel.TabIndex = 164
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 366)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 13)
        Me.Label5.TabIndex = 165
        Me.Label5.Text = "Parameter Detail"
        Me.Label5.AutoSize = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(10, 382)
        Me.txtDef.Name = "txtDef"
        Me.txtDef.Size = New System.Drawing.Size(790, 70)
        Me.txtDef.TabIndex = 166
        Me.txtDef.Multiline = True
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.ReadOnly = True
        Me.TabPage1.Controls.Add(FLLabel)
        Me.TabPage1.Controls.Add(Me.txtFL)
        Me.TabPage1.Controls.Add(SATOLabel)
        Me.TabPage1.Controls.Add(Me.txtSATO)
        Me.TabPage1.Controls.Add(RFPOLabel)
        Me.TabPage1.Controls.Add(Me.txtRFPO)
        Me.TabPage1.Controls.Add(RFTOLabel)
        Me.TabPage1.Controls.Add(Me.txtRFTO)
        Me.TabPage1.Controls.Add(GWSOLabel)
        Me.TabPage1.Controls.Add(Me.txtGWSO)
        Me.TabPage1.Controls.Add(FPSCLabel)
        Me.TabPage1.Controls.Add(Me.txtFPSC)
        Me.TabPage1.Controls.Add(FCWLabel)
        Me.TabPage1.Controls.Add(Me.txtFCW)
        Me.TabPage1.Controls.Add(BWDLabel)
        Me.TabPage1.Controls.Add(Me.txtBWD)
        Me.TabPage1.Controls.Add(CHSOLabel)
        Me.TabPage1.Controls.Add(Me.txtCHSO)
        Me.TabPage1.Controls.Add(QCFLabel)
        Me.TabPage1.Controls.Add(Me.txtQCF)
        Me.TabPage1.Controls.Add(QGLabel)
        Me.TabPage1.Controls.Add(Me.txtQG)
        Me.TabPage1.Controls.Add(EXPKLabel)
        Me.TabPage1.Controls.Add(Me.txtEXPK)
        Me.TabPage1.Controls.Add(BTALabel)
        Me.TabPage1.Controls.Add(Me.txtBTA)
        Me.TabPage1.Controls.Add(YWILabel)
        Me.TabPage1.Controls.Add(Me.txtYWI)
        Me.TabPage1.Controls.Add(PSTXLabel)
        Me.TabPage1.Controls.Add(Me.txtPSTX)
        Me.TabPage1.Controls.Add(CQNLabel)
        Me.TabPage1.Controls.Add(Me.txtCQN)
        Me.TabPage1.Controls.Add(CSLTLabel)
        Me.TabPage1.Controls.Add(Me.txtCSLT)
        Me.TabPage1.Controls.Add(PCO0Label)
        Me.TabPage1.Controls.Add(Me.txtPCO0)
        Me.TabPage1.Controls.Add(STNDLabel)
        Me.TabPage1.Controls.Add(Me.txtSTND)
        Me.TabPage1.Controls.Add(QTHLabel)
        Me.TabPage1.Controls.Add(Me.txtQTH)
        Me.TabPage1.Controls.Add(DTHYLabel)
        Me.TabPage1.Controls.Add(Me.txtDTHY)
        Me.TabPage1.Controls.Add(BYCTLabel)
        Me.TabPage1.Controls.Add(Me.txtBYCT)
        Me.TabPage1.Controls.Add(BXCTLabel)
        Me.TabPage1.Controls.Add(Me.txtBXCT)
        Me.TabPage1.Controls.Add(RTNOLabel)
        Me.TabPage1.Controls.Add(Me.txtRTNO)
        Me.TabPage1.Controls.Add(DZDNLabel)
        Me.TabPage1.Controls.Add(Me.txtDZDN)
        Me.TabPage1.Controls.Add(CPH0Label)
        Me.TabPage1.Controls.Add(Me.txtCPH0)
        Me.TabPage1.Controls.Add(CPV0Label)
        Me.TabPage1.Controls.Add(Me.txtCPV0)
        Me.TabPage1.Controls.Add(RCO0Label)
        Me.TabPage1.Controls.Add(Me.txtRCO0)
        Me.TabPage1.Controls.Add(DRVLabel)
        Me.TabPage1.Controls.Add(Me.cboDRV)
        Me.TabPage1.Controls.Add(ISAPLabel)
        Me.TabPage1.Controls.Add(Me.txtISAP)
        Me.TabPage1.Controls.Add(CO20Label)
        Me.TabPage1.Controls.Add(Me.txtCO20)
        Me.TabPage1.Controls.Add(RCN0Label)
        Me.TabPage1.Controls.Add(Me.txtRCN0)
        Me.TabPage1.Controls.Add(IMWLabel)
        Me.TabPage1.Controls.Add(Me.txtIMW)
        Me.TabPage1.Controls.Add(IHRDLabel)
        Me.TabPage1.Controls.Add(Me.cboIHRD)
        Me.TabPage1.Controls.Add(IPATLabel)
        Me.TabPage1.Controls.Add(Me.cboIPAT)
        Me.TabPage1.Controls.Add(IAZMLabel)
        Me.TabPage1.Controls.Add(Me.txtIAZM)
        Me.TabPage1.Controls.Add(IETLabel)
        Me.TabPage1.Controls.Add(Me.cboIET)
        Me.TabPage1.Controls.Add(LPYRLabel)
        Me.TabPage1.Controls.Add(Me.cboLPYR)
        Me.TabPage1.Controls.Add(IGSDLabel)
        Me.TabPage1.Controls.Add(Me.txtIGSD)
        Me.TabPage1.Controls.Add(IGNLabel)
        Me.TabPage1.Controls.Add(Me.txtIGN)
        Me.TabPage2.Controls.Add(NGNLabel)
        Me.TabPage2.Controls.Add(Me.txtNGN)
        Me.TabPage2.Controls.Add(IPDLabel)
        Me.TabPage2.Controls.Add(Me.cboIPD)
        Me.TabPage2.Controls.Add(IDALabel)
        Me.TabPage2.Controls.Add(Me.txtIDA)
        Me.TabPage2.Controls.Add(IMOLabel)
        Me.TabPage2.Controls.Add(Me.txtIMO)
        Me.TabPage2.Controls.Add(IYRLabel)
        Me.TabPage2.Controls.Add(Me.txtIYR)
        Me.TabPage2.Controls.Add(NBYRLabel)
        Me.TabPage2.Controls.Add(Me.txtNBYR)
        Me.TabPage2.Controls.Add(NUPCLabel)
        Me.TabPage2.Controls.Add(Me.cboNUPC)
        Me.TabPage2.Controls.Add(LBPLabel)
        Me.TabPage2.Controls.Add(Me.cboLBP)
        Me.TabPage2.Controls.Add(IERTLabel)
        Me.TabPage2.Controls.Add(Me.cboIERT)
        Me.TabPage2.Controls.Add(MASPLabel)
        Me.TabPage2.Controls.Add(Me.txtMASP)
        Me.TabPage2.Controls.Add(INFLLabel)
        Me.TabPage2.Controls.Add(Me.cboINFL)
        Me.TabPage2.Controls.Add(NVCNLabel)
        Me.TabPage2.Controls.Add(Me.cboNVCN)
        Me.TabPage2.Controls.Add(IHUSLabel)
        Me.TabPage2.Controls.Add(Me.cboIHUS)
        Me.TabPage2.Controls.Add(ISTALabel)
        Me.TabPage2.Controls.Add(Me.cboISTA)
        Me.TabPage2.Controls.Add(ITYPLabel)
        Me.TabPage2.Controls.Add(Me.cboITYP)
        Me.TabPage2.Controls.Add(ISCNLabel)
        Me.TabPage2.Controls.Add(Me.txtISCN)
        Me.TabPage2.Controls.Add(LPDLabel)
        Me.TabPage2.Controls.Add(Me.cboLPD)
        Me.TabPage2.Controls.Add(MNULLabel)
        Me.TabPage2.Controls.Add(Me.cboMNUL)
        Me.TabPage2.Controls.Add(IDIRLabel)
        Me.TabPage2.Controls.Add(Me.cboIDIR)
        Me.TabPage2.Controls.Add(IGMXLabel)
        Me.TabPage2.Controls.Add(Me.txtIGMX)
        Me.TabPage2.Controls.Add(ISWLabel)
        Me.TabPage2.Controls.Add(Me.cboISW)
        Me.TabPage2.Controls.Add(ICO2Label)
        Me.TabPage2.Controls.Add(Me.cboICO2)
        Me.TabPage2.Controls.Add(IHYLabel)
        Me.TabPage2.Controls.Add(Me.cboIHY)
        Me.TabPage2.Controls.Add(NAQLabel)
        Me.TabPage2.Controls.Add(Me.cboNAQ)
        Me.TabPage2.Controls.Add(ISLFLabel)
        Me.TabPage2.Controls.Add(Me.txtISLF)
        Me.TabPage2.Controls.Add(MSCPLabel)
        Me.TabPage2.Controls.Add(Me.txtMSCP)
        Me.TabPage2.Controls.Add(GZLOLabel)
        Me.TabPage2.Controls.Add(Me.txtGZLO)
        Me.TabPage2.Controls.Add(ACWLabel)
        Me.TabPage2.Controls.Add(Me.txtACW)
        Me.TabPage2.Controls.Add(DIAMLabel)
        Me.TabPage2.Controls.Add(Me.txtDIAM)
        Me.TabPage2.Controls.Add(UXPLabel)
        Me.TabPage2.Controls.Add(Me.txtUXP)
        Me.TabPage2.Controls.Add(ANGLabel)
        Me.TabPage2.Controls.Add(Me.txtANG)
        Me.TabPage2.Controls.Add(FWLabel)
        Me.TabPage2.Controls.Add(Me.txtFW)
        Me.TabPage2.Controls.Add(IDNTLabel)
        Me.TabPage2.Controls.Add(Me.txtIDNT)
        Me.TabPage2.Controls.Add(IOXLabel)
        Me.TabPage2.Controls.Add(Me.txtIOX)
        Me.TabPage2.Controls.Add(IWTBLabel)
        Me.TabPage2.Controls.Add(Me.txtIWTB)
        Me.TabPage2.Controls.Add(ICPLabel)
        Me.TabPage2.Controls.Add(Me.txtICP)
        Me.TabPage2.Controls.Add(IPRKLabel)
        Me.TabPage2.Controls.Add(Me.txtIPRK)
        Me.TabPage2.Controls.Add(NTVLabel)
        Me.TabPage2.Controls.Add(Me.txtNTV)
        Me.TabPage2.Controls.Add(DTGLabel)
        Me.TabPage2.Controls.Add(Me.txtDTG)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        '
        'frmContEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 470)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDef)
        Me.Name = "frmContEdit"
        Me.Text = "Edit APEX Control File"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
