Partial Class frmSubAreaEdit

    ''' <summary>
    ''' Creates the declared controls, each named as its field, in a plain layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim RSAPLabel As System.Windows.Forms.Label
        Dim RSEPLabel As System.Windows.Forms.Label
        Dim RSVELabel As System.Windows.Forms.Label
        Dim RSAELabel As System.Windows.Forms.Label
        Dim RSEELabel As System.Windows.Forms.Label
        Dim IFDLabel As System.Windows.Forms.Label
        Dim IRRLabel As System.Windows.Forms.Label
        Dim NIRRLabel As System.Windows.Forms.Label
        Dim IRILabel As System.Windows.Forms.Label
        Dim ARMXLabel As System.Windows.Forms.Label
        Dim ARMNLabel As System.Windows.Forms.Label
        Dim VIMXLabel As System.Windows.Forms.Label
        Dim EFILabel As System.Windows.Forms.Label
        Dim BIRLabel As System.Windows.Forms.Label
        Dim LMLabel As System.Windows.Forms.Label
        Dim IFALabel As System.Windows.Forms.Label
        Dim FDSFLabel As System.Windows.Forms.Label
        Dim DRTLabel As System.Windows.Forms.Label
        Dim FMXLabel As System.Windows.Forms.Label
        Dim FNP4Label As System.Windows.Forms.Label
        Dim BFTLabel As System.Windows.Forms.Label
        Dim FNP5Label As System.Windows.Forms.Label
        Dim FNP2Label As System.Windows.Forms.Label
        Dim SFLGLabel As System.Windows.Forms.Label
        Dim SOLQLabel As System.Windows.Forms.Label
        Dim DDLGLabel As System.Windows.Forms.Label
        Dim COWWLabel As System.Windows.Forms.Label
        Dim VLGNLabel As System.Windows.Forms.Label
        Dim DALGLabel As System.Windows.Forms.Label
        Dim PECLabel As System.Windows.Forms.Label
        Dim IFLSLabel As System.Windows.Forms.Label
        Dim NVCNLabel As System.Windows.Forms.Label
        Dim IDRLabel As System.Windows.Forms.Label
        Dim IAPLLabel As System.Windows.Forms.Label
        Dim IOWLabel As System.Windows.Forms.Label
        Dim IOPSLabel As System.Windows.Forms.Label
        Dim IWTHLabel As System.Windows.Forms.Label
        Dim LUNSLabel As System.Windows.Forms.Label
        Dim IILabel As System.Windows.Forms.Label
        Dim IDF4Label As System.Windows.Forms.Label
        Dim IDF5Label As System.Windows.Forms.Label
        Dim IDF2Label As System.Windows.Forms.Label
        Dim IDF1Label As System.Windows.Forms.Label
        Dim SNAMLabel As System.Windows.Forms.Label
        Dim INPSLabel As System.Windows.Forms.Label
        Dim LANDUSELabel As System.Windows.Forms.Label
        Dim BCOFLabel As System.Windows.Forms.Label
        Dim URBFLabel As System.Windows.Forms.Label
        Dim BFFLLabel As System.Windows.Forms.Label
        Dim FPS1Label As System.Windows.Forms.Label
        Dim WTMNLabel As System.Windows.Forms.Label
        Dim WTMXLabel As System.Windows.Forms.Label
        Dim WTBLLabel As System.Windows.Forms.Label
        Dim GWSTLabel As System.Windows.Forms.Label
        Dim RFPKLabel As System.Windows.Forms.Label
        Dim GWMXLabel As System.Windows.Forms.Label
        Dim RFTTLabel As System.Windows.Forms.Label
        Dim IRRWLabel As System.Windows.Forms.Label
        Dim IRRSLabel As System.Windows.Forms.Label
        Dim IDF3Label As System.Windows.Forms.Label
        Dim IDF6Label As System.Windows.Forms.Label
        Dim SAT1Label As System.Windows.Forms.Label
        Dim UPNLabel As System.Windows.Forms.Label
        Dim SPLGLabel As System.Windows.Forms.Label
        Dim SLPLabel As System.Windows.Forms.Label
        Dim SAELLabel As System.Windows.Forms.Label
        Dim WSALabel As System.Windows.Forms.Label
        Dim YCTLabel As System.Windows.Forms.Label
        Dim XCTLabel As System.Windows.Forms.Label
        Dim FWLabel As System.Windows.Forms.Label
        Dim ANGLLabel As System.Windows.Forms.Label
        Dim FLLabel As System.Windows.Forms.Label
        Dim AZMLabel As System.Windows.Forms.Label
        Dim SORDERLabel As System.Windows.Forms.Label
        Dim TITLELabel As System.Windows.Forms.Label
        Dim IPTSLabel As System.Windows.Forms.Label
        Dim ISAOLabel As System.Windows.Forms.Label
        Dim SNOLabel As System.Windows.Forms.Label
        Dim STDOLabel As System.Windows.Forms.Label
        Dim IMWLabel As System.Windows.Forms.Label
        Dim RCHLLabel As System.Windows.Forms.Label
        Dim FFPQLabel As System.Windows.Forms.Label
        Dim CHNLabel As System.Windows.Forms.Label
        Dim CHSLabel As System.Windows.Forms.Label
        Dim CHDLabel As System.Windows.Forms.Label
        Dim CHLLabel As System.Windows.Forms.Label
        Dim RFPLLabel As System.Windows.Forms.Label
        Dim RFPWLabel As System.Windows.Forms.Label
        Dim RCHKLabel As System.Windows.Forms.Label
        Dim RCHCLabel As System.Windows.Forms.Label
        Dim RCHNLabel As System.Windows.Forms.Label
        Dim RCHSLabel As System.Windows.Forms.Label
        Dim RCTWLabel As System.Windows.Forms.Label
        Dim RCBWLabel As System.Windows.Forms.Label
        Dim RCHDLabel As System.Windows.Forms.Label
        Dim PCOFLabel As System.Windows.Forms.Label
        Dim RSBDLabel As System.Windows.Forms.Label
        Dim RSDPLabel As System.Windows.Forms.Label
        Dim RSHCLabel As System.Windows.Forms.Label
        Dim RSYNLabel As System.Windows.Forms.Label
        Dim RSYSLabel As System.Windows.Forms.Label
        Dim RSRRLabel As System.Windows.Forms.Label
        Dim RSVLabel As System.Windows.Forms.Label
        Dim RSVPLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboSite = New System.Windows.Forms.ComboBox
        Me.lstSNUM = New System.Windows.Forms.ListBox
        Me.optCurrSub = New System.Windows.Forms.RadioButton
        Me.optSelSub = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optSub = New System.Windows.Forms.RadioButton
        Me.optLu = New System.Windows.Forms.RadioButton
        Me.lstSelSubs = New System.Windows.Forms.ListBox
        Me.grpSelSubs = New System.Windows.Forms.GroupBox
        Me.txtRSAP = New System.Windows.Forms.TextBox
        Me.txtRSEP = New System.Windows.Forms.TextBox
        Me.txtRSVE = New System.Windows.Forms.TextBox
        Me.txtRSAE = New System.Windows.Forms.TextBox
        Me.txtRSEE = New System.Windows.Forms.TextBox
        Me.cboIFD = New System.Windows.Forms.ComboBox
        Me.cboIRR = New System.Windows.Forms.ComboBox
        Me.cboNIRR = New System.Windows.Forms.ComboBox
        Me.txtIRI = New System.Windows.Forms.TextBox
        Me.txtARMX = New System.Windows.Forms.TextBox
        Me.txtARMN = New System.Windows.Forms.TextBox
        Me.txtVIMX = New System.Windows.Forms.TextBox
        Me.txtEFI = New System.Windows.Forms.TextBox
        Me.txtBIR = New System.Windows.Forms.TextBox
        Me.cboLM = New System.Windows.Forms.ComboBox
        Me.txtIFA = New System.Windows.Forms.TextBox
        Me.txtFDSF = New System.Windows.Forms.TextBox
        Me.txtDRT = New System.Windows.Forms.TextBox
        Me.txtFMX = New System.Windows.Forms.TextBox
        Me.txtFNP4 = New System.Windows.Forms.TextBox
        Me.txtBFT = New System.Windows.Forms.TextBox
        Me.txtFNP5 = New System.Windows.Forms.TextBox
        Me.txtFNP2 = New System.Windows.Forms.TextBox
        Me.txtSFLG = New System.Windows.Forms.TextBox
        Me.txtSOLQ = New System.Windows.Forms.TextBox
        Me.txtDDLG = New System.Windows.Forms.TextBox
        Me.txtCOWW = New System.Windows.Forms.TextBox
        Me.txtVLGN = New System.Windows.Forms.TextBox
        Me.txtDALG = New System.Windows.Forms.TextBox
        Me.txtPEC = New System.Windows.Forms.TextBox
        Me.cboIFLS = New System.Windows.Forms.ComboBox
        Me.cboNVCN = New System.Windows.Forms.ComboBox
        Me.txtIDR = New System.Windows.Forms.TextBox
        Me.txtIAPL = New System.Windows.Forms.TextBox
        Me.txtIOW = New System.Windows.Forms.TextBox
        Me.cmdIOW = New System.Windows.Forms.Button
        Me.txtIOPS = New System.Windows.Forms.TextBox
        Me.cmdIOPS = New System.Windows.Forms.Button
        Me.lblIOPS = New System.Windows.Forms.Label
        Me.txtIWTH = New System.Windows.Forms.TextBox
        Me.cmdIWTH = New System.Windows.Forms.Button
        Me.lblIWTH = New System.Windows.Forms.Label
        Me.txtLUNS = New System.Windows.Forms.TextBox
        Me.cmdLUNS = New System.Windows.Forms.Button
        Me.lblLUNS = New System.Windows.Forms.Label
        Me.txtII = New System.Windows.Forms.TextBox
        Me.cmdII = New System.Windows.Forms.Button
        Me.txtIDF4 = New System.Windows.Forms.TextBox
        Me.cmdIDF4 = New System.Windows.Forms.Button
        Me.lblIDF4 = New System.Windows.Forms.Label
        Me.txtIDF5 = New System.Windows.Forms.TextBox
        Me.cmdIDF5 = New System.Windows.Forms.Button
        Me.lblIDF5 = New System.Windows.Forms.Label
        Me.txtIDF2 = New System.Windows.Forms.TextBox
        Me.cmdIDF2 = New System.Windows.Forms.Button
        Me.lblIDF2 = New System.Windows.Forms.Label
        Me.txtIDF1 = New System.Windows.Forms.TextBox
        Me.cmdIDF1 = New System.Windows.Forms.Button
        Me.lblIDF1 = New System.Windows.Forms.Label
        Me.txtSNAM = New System.Windows.Forms.TextBox
        Me.txtINPS = New System.Windows.Forms.TextBox
        Me.txtLANDUSE = New System.Windows.Forms.TextBox
        Me.txtBCOF = New System.Windows.Forms.TextBox
        Me.txtURBF = New System.Windows.Forms.TextBox
        Me.txtBFFL = New System.Windows.Forms.TextBox
        Me.txtFPS1 = New System.Windows.Forms.TextBox
        Me.txtWTMN = New System.Windows.Forms.TextBox
        Me.txtWTMX = New System.Windows.Forms.TextBox
        Me.txtWTBL = New System.Windows.Forms.TextBox
        Me.txtGWST = New System.Windows.Forms.TextBox
        Me.txtRFPK = New System.Windows.Forms.TextBox
        Me.txtGWMX = New System.Windows.Forms.TextBox
        Me.txtRFTT = New System.Windows.Forms.TextBox
        Me.txtIRRW = New System.Windows.Forms.TextBox
        Me.txtIRRS = New System.Windows.Forms.TextBox
        Me.txtIDF3 = New System.Windows.Forms.TextBox
        Me.cmdIDF3 = New System.Windows.Forms.Button
        Me.lblIDF3 = New System.Windows.Forms.Label
        Me.txtIDF6 = New System.Windows.Forms.TextBox
        Me.cmdIDF6 = New System.Windows.Forms.Button
        Me.lblIDF6 = New System.Windows.Forms.Label
        Me.txtSAT1 = New System.Windows.Forms.TextBox
        Me.txtUPN = New System.Windows.Forms.TextBox
        Me.txtSPLG = New System.Windows.Forms.TextBox
        Me.txtSLP = New System.Windows.Forms.TextBox
        Me.txtSAEL = New System.Windows.Forms.TextBox
        Me.txtWSA = New System.Windows.Forms.TextBox
        Me.txtYCT = New System.Windows.Forms.TextBox
        Me.txtXCT = New System.Windows.Forms.TextBox
        Me.txtFW = New System.Windows.Forms.TextBox
        Me.txtANGL = New System.Windows.Forms.TextBox
        Me.txtFL = New System.Windows.Forms.TextBox
        Me.txtAZM = New System.Windows.Forms.TextBox
        Me.txtSORDER = New System.Windows.Forms.TextBox
        Me.txtTITLE = New System.Windows.Forms.TextBox
        Me.txtIPTS = New System.Windows.Forms.TextBox
        Me.txtISAO = New System.Windows.Forms.TextBox
        Me.txtSNO = New System.Windows.Forms.TextBox
        Me.txtSTDO = New System.Windows.Forms.TextBox
        Me.txtIMW = New System.Windows.Forms.TextBox
        Me.txtRCHL = New System.Windows.Forms.TextBox
        Me.txtFFPQ = New System.Windows.Forms.TextBox
        Me.txtCHN = New System.Windows.Forms.TextBox
        Me.txtCHS = New System.Windows.Forms.TextBox
        Me.txtCHD = New System.Windows.Forms.TextBox
        Me.txtCHL = New System.Windows.Forms.TextBox
        Me.txtRFPL = New System.Windows.Forms.TextBox
        Me.txtRFPW = New System.Windows.Forms.TextBox
        Me.txtRCHK = New System.Windows.Forms.TextBox
        Me.txtRCHC = New System.Windows.Forms.TextBox
        Me.txtRCHN = New System.Windows.Forms.TextBox
        Me.txtRCHS = New System.Windows.Forms.TextBox
        Me.txtRCTW = New System.Windows.Forms.TextBox
        Me.txtRCBW = New System.Windows.Forms.TextBox
        Me.txtRCHD = New System.Windows.Forms.TextBox
        Me.txtPCOF = New System.Windows.Forms.TextBox
        Me.txtRSBD = New System.Windows.Forms.TextBox
        Me.txtRSDP = New System.Windows.Forms.TextBox
        Me.txtRSHC = New System.Windows.Forms.TextBox
        Me.txtRSYN = New System.Windows.Forms.TextBox
        Me.txtRSYS = New System.Windows.Forms.TextBox
        Me.txtRSRR = New System.Windows.Forms.TextBox
        Me.txtRSV = New System.Windows.Forms.TextBox
        Me.txtRSVP = New System.Windows.Forms.TextBox
        Me.Geometry = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.lstHerds = New System.Windows.Forms.ListBox
        Me.cmdAddHerd = New System.Windows.Forms.Button
        Me.cmdDelHerd = New System.Windows.Forms.Button
        Me.dgHerds = New System.Windows.Forms.DataGridView
        Me.HerdID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrazingLimit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        RSAPLabel = New System.Windows.Forms.Label
        RSEPLabel = New System.Windows.Forms.Label
        RSVELabel = New System.Windows.Forms.Label
        RSAELabel = New System.Windows.Forms.Label
        RSEELabel = New System.Windows.Forms.Label
        IFDLabel = New System.Windows.Forms.Label
        IRRLabel = New System.Windows.Forms.Label
        NIRRLabel = New System.Windows.Forms.Label
        IRILabel = New System.Windows.Forms.Label
        ARMXLabel = New System.Windows.Forms.Label
        ARMNLabel = New System.Windows.Forms.Label
        VIMXLabel = New System.Windows.Forms.Label
        EFILabel = New System.Windows.Forms.Label
        BIRLabel = New System.Windows.Forms.Label
        LMLabel = New System.Windows.Forms.Label
        IFALabel = New System.Windows.Forms.Label
        FDSFLabel = New System.Windows.Forms.Label
        DRTLabel = New System.Windows.Forms.Label
        FMXLabel = New System.Windows.Forms.Label
        FNP4Label = New System.Windows.Forms.Label
        BFTLabel = New System.Windows.Forms.Label
        FNP5Label = New System.Windows.Forms.Label
        FNP2Label = New System.Windows.Forms.Label
        SFLGLabel = New System.Windows.Forms.Label
        SOLQLabel = New System.Windows.Forms.Label
        DDLGLabel = New System.Windows.Forms.Label
        COWWLabel = New System.Windows.Forms.Label
        VLGNLabel = New System.Windows.Forms.Label
        DALGLabel = New System.Windows.Forms.Label
        PECLabel = New System.Windows.Forms.Label
        IFLSLabel = New System.Windows.Forms.Label
        NVCNLabel = New System.Windows.Forms.Label
        IDRLabel = New System.Windows.Forms.Label
        IAPLLabel = New System.Windows.Forms.Label
        IOWLabel = New System.Windows.Forms.Label
        IOPSLabel = New System.Windows.Forms.Label
        IWTHLabel = New System.Windows.Forms.Label
        LUNSLabel = New System.Windows.Forms.Label
        IILabel = New System.Windows.Forms.Label
        IDF4Label = New System.Windows.Forms.Label
        IDF5Label = New System.Windows.Forms.Label
        IDF2Label = New System.Windows.Forms.Label
        IDF1Label = New System.Windows.Forms.Label
        SNAMLabel = New System.Windows.Forms.Label
        INPSLabel = New System.Windows.Forms.Label
        LANDUSELabel = New System.Windows.Forms.Label
        BCOFLabel = New System.Windows.Forms.Label
        URBFLabel = New System.Windows.Forms.Label
        BFFLLabel = New System.Windows.Forms.Label
        FPS1Label = New System.Windows.Forms.Label
        WTMNLabel = New System.Windows.Forms.Label
        WTMXLabel = New System.Windows.Forms.Label
        WTBLLabel = New System.Windows.Forms.Label
        GWSTLabel = New System.Windows.Forms.Label
        RFPKLabel = New System.Windows.Forms.Label
        GWMXLabel = New System.Windows.Forms.Label
        RFTTLabel = New System.Windows.Forms.Label
        IRRWLabel = New System.Windows.Forms.Label
        IRRSLabel = New System.Windows.Forms.Label
        IDF3Label = New System.Windows.Forms.Label
        IDF6Label = New System.Windows.Forms.Label
        SAT1Label = New System.Windows.Forms.Label
        UPNLabel = New System.Windows.Forms.Label
        SPLGLabel = New System.Windows.Forms.Label
        SLPLabel = New System.Windows.Forms.Label
        SAELLabel = New System.Windows.Forms.Label
        WSALabel = New System.Windows.Forms.Label
        YCTLabel = New System.Windows.Forms.Label
        XCTLabel = New System.Windows.Forms.Label
        FWLabel = New System.Windows.Forms.Label
        ANGLLabel = New System.Windows.Forms.Label
        FLLabel = New System.Windows.Forms.Label
        AZMLabel = New System.Windows.Forms.Label
        SORDERLabel = New System.Windows.Forms.Label
        TITLELabel = New System.Windows.Forms.Label
        IPTSLabel = New System.Windows.Forms.Label
        ISAOLabel = New System.Windows.Forms.Label
        SNOLabel = New System.Windows.Forms.Label
        STDOLabel = New System.Windows.Forms.Label
        IMWLabel = New System.Windows.Forms.Label
        RCHLLabel = New System.Windows.Forms.Label
        FFPQLabel = New System.Windows.Forms.Label
        CHNLabel = New System.Windows.Forms.Label
        CHSLabel = New System.Windows.Forms.Label
        CHDLabel = New System.Windows.Forms.Label
        CHLLabel = New System.Windows.Forms.Label
        RFPLLabel = New System.Windows.Forms.Label
        RFPWLabel = New System.Windows.Forms.Label
        RCHKLabel = New System.Windows.Forms.Label
        RCHCLabel = New System.Windows.Forms.Label
        RCHNLabel = New System.Windows.Forms.Label
        RCHSLabel = New System.Windows.Forms.Label
        RCTWLabel = New System.Windows.Forms.Label
        RCBWLabel = New System.Windows.Forms.Label
        RCHDLabel = New System.Windows.Forms.Label
        PCOFLabel = New System.Windows.Forms.Label
        RSBDLabel = New System.Windows.Forms.Label
        RSDPLabel = New System.Windows.Forms.Label
        RSHCLabel = New System.Windows.Forms.Label
        RSYNLabel = New System.Windows.Forms.Label
        RSYSLabel = New System.Windows.Forms.Label
        RSRRLabel = New System.Windows.Forms.Label
        RSVLabel = New System.Windows.Forms.Label
        RSVPLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Site"
        Me.Label1.AutoSize = True
        '
        'cboSite
        '
        Me.cboSite.Location = New System.Drawing.Point(10, 26)
        Me.cboSite.Name = "cboSite"
        Me.cboSite.Size = New System.Drawing.Size(150, 21)
        Me.cboSite.TabIndex = 1
        '
        'lstSNUM
        '
        Me.lstSNUM.Location = New System.Drawing.Point(10, 54)
        Me.lstSNUM.Name = "lstSNUM"
        Me.lstSNUM.Size = New System.Drawing.Size(150, 160)
        Me.lstSNUM.TabIndex = 2
        Me.lstSNUM.FormattingEnabled = True
        '
        'optCurrSub
        '
        Me.optCurrSub.Location = New System.Drawing.Point(8, 18)
        Me.optCurrSub.Name = "optCurrSub"
        Me.optCurrSub.Size = New System.Drawing.Size(140, 20)
        Me.optCurrSub.TabIndex = 3
        Me.optCurrSub.Text = "Current subarea"
        Me.optCurrSub.Checked = True
        '
        'optSelSub
        '
        Me.optSelSub.Location = New System.Drawing.Point(8, 40)
        Me.optSelSub.Name = "optSelSub"
        Me.optSelSub.Size = New System.Drawing.Size(140, 20)
        Me.optSelSub.TabIndex = 4
        Me.optSelSub.Text = "Selected subareas"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 220)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 66)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.Text = "Save to"
        '
        'optSub
        '
        Me.optSub.Location = New System.Drawing.Point(8, 18)
        Me.optSub.Name = "optSub"
        Me.optSub.Size = New System.Drawing.Size(140, 20)
        Me.optSub.TabIndex = 6
        Me.optSub.Text = "By subarea"
        '
        'optLu
        '
        Me.optLu.Location = New System.Drawing.Point(8, 40)
        Me.optLu.Name = "optLu"
        Me.optLu.Size = New System.Drawing.Size(140, 20)
        Me.optLu.TabIndex = 7
        Me.optLu.Text = "By land use"
        '
        'lstSelSubs
        '
        Me.lstSelSubs.Location = New System.Drawing.Point(8, 64)
        Me.lstSelSubs.Name = "lstSelSubs"
        Me.lstSelSubs.Size = New System.Drawing.Size(134, 120)
        Me.lstSelSubs.TabIndex = 8
        Me.lstSelSubs.FormattingEnabled = True
        Me.lstSelSubs.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstSelSubs.Enabled = False
        '
        'grpSelSubs
        '
        Me.grpSelSubs.Location = New System.Drawing.Point(10, 292)
        Me.grpSelSubs.Name = "grpSelSubs"
        Me.grpSelSubs.Size = New System.Drawing.Size(150, 192)
        Me.grpSelSubs.TabIndex = 9
        Me.grpSelSubs.Text = "Select"
        Me.grpSelSubs.Enabled = False
        '
        'RSAPLabel
        '
        RSAPLabel.Location = New System.Drawing.Point(8, 11)
        RSAPLabel.Name = "RSAPLabel"
        RSAPLabel.Size = New System.Drawing.Size(70, 13)
        RSAPLabel.TabIndex = 10
        RSAPLabel.Text = "RSAP:"
        RSAPLabel.AutoSize = False
        '
        'txtRSAP
        '
        Me.txtRSAP.Location = New System.Drawing.Point(80, 8)
        Me.txtRSAP.Name = "txtRSAP"
        Me.txtRSAP.Size = New System.Drawing.Size(100, 20)
        Me.txtRSAP.TabIndex = 11
        '
        'RSEPLabel
        '
        RSEPLabel.Location = New System.Drawing.Point(268, 11)
        RSEPLabel.Name = "RSEPLabel"
        RSEPLabel.Size = New System.Drawing.Size(70, 13)
        RSEPLabel.TabIndex = 12
        RSEPLabel.Text = "RSEP:"
        RSEPLabel.AutoSize = False
        '
        'txtRSEP
        '
        Me.txtRSEP.Location = New System.Drawing.Point(340, 8)
        Me.txtRSEP.Name = "txtRSEP"
        Me.txtRSEP.Size = New System.Drawing.Size(100, 20)
        Me.txtRSEP.TabIndex = 13
        '
        'RSVELabel
        '
        RSVELabel.Location = New System.Drawing.Point(528, 11)
        RSVELabel.Name = "RSVELabel"
        RSVELabel.Size = New System.Drawing.Size(70, 13)
        RSVELabel.TabIndex = 14
        RSVELabel.Text = "RSVE:"
        RSVELabel.AutoSize = False
        '
        'txtRSVE
        '
        Me.txtRSVE.Location = New System.Drawing.Point(600, 8)
        Me.txtRSVE.Name = "txtRSVE"
        Me.txtRSVE.Size = New System.Drawing.Size(100, 20)
        Me.txtRSVE.TabIndex = 15
        '
        'RSAELabel
        '
        RSAELabel.Location = New System.Drawing.Point(8, 37)
        RSAELabel.Name = "RSAELabel"
        RSAELabel.Size = New System.Drawing.Size(70, 13)
        RSAELabel.TabIndex = 16
        RSAELabel.Text = "RSAE:"
        RSAELabel.AutoSize = False
        '
        'txtRSAE
        '
        Me.txtRSAE.Location = New System.Drawing.Point(80, 34)
        Me.txtRSAE.Name = "txtRSAE"
        Me.txtRSAE.Size = New System.Drawing.Size(100, 20)
        Me.txtRSAE.TabIndex = 17
        '
        'RSEELabel
        '
        RSEELabel.Location = New System.Drawing.Point(268, 37)
        RSEELabel.Name = "RSEELabel"
        RSEELabel.Size = New System.Drawing.Size(70, 13)
        RSEELabel.TabIndex = 18
        RSEELabel.Text = "RSEE:"
        RSEELabel.AutoSize = False
        '
        'txtRSEE
        '
        Me.txtRSEE.Location = New System.Drawing.Point(340, 34)
        Me.txtRSEE.Name = "txtRSEE"
        Me.txtRSEE.Size = New System.Drawing.Size(100, 20)
        Me.txtRSEE.TabIndex = 19
        '
        'IFDLabel
        '
        IFDLabel.Location = New System.Drawing.Point(528, 37)
        IFDLabel.Name = "IFDLabel"
        IFDLabel.Size = New System.Drawing.Size(70, 13)
        IFDLabel.TabIndex = 20
        IFDLabel.Text = "IFD:"
        IFDLabel.AutoSize = False
        '
        'cboIFD
        '
        Me.cboIFD.Location = New System.Drawing.Point(600, 34)
        Me.cboIFD.Name = "cboIFD"
        Me.cboIFD.Size = New System.Drawing.Size(100, 20)
        Me.cboIFD.TabIndex = 21
        '
        'IRRLabel
        '
        IRRLabel.Location = New System.Drawing.Point(8, 63)
        IRRLabel.Name = "IRRLabel"
        IRRLabel.Size = New System.Drawing.Size(70, 13)
        IRRLabel.TabIndex = 22
        IRRLabel.Text = "IRR:"
        IRRLabel.AutoSize = False
        '
        'cboIRR
        '
        Me.cboIRR.Location = New System.Drawing.Point(80, 60)
        Me.cboIRR.Name = "cboIRR"
        Me.cboIRR.Size = New System.Drawing.Size(100, 20)
        Me.cboIRR.TabIndex = 23
        '
        'NIRRLabel
        '
        NIRRLabel.Location = New System.Drawing.Point(268, 63)
        NIRRLabel.Name = "NIRRLabel"
        NIRRLabel.Size = New System.Drawing.Size(70, 13)
        NIRRLabel.TabIndex = 24
        NIRRLabel.Text = "NIRR:"
        NIRRLabel.AutoSize = False
        '
        'cboNIRR
        '
        Me.cboNIRR.Location = New System.Drawing.Point(340, 60)
        Me.cboNIRR.Name = "cboNIRR"
        Me.cboNIRR.Size = New System.Drawing.Size(100, 20)
        Me.cboNIRR.TabIndex = 25
        '
        'IRILabel
        '
        IRILabel.Location = New System.Drawing.Point(528, 63)
        IRILabel.Name = "IRILabel"
        IRILabel.Size = New System.Drawing.Size(70, 13)
        IRILabel.TabIndex = 26
        IRILabel.Text = "IRI:"
        IRILabel.AutoSize = False
        '
        'txtIRI
        '
        Me.txtIRI.Location = New System.Drawing.Point(600, 60)
        Me.txtIRI.Name = "txtIRI"
        Me.txtIRI.Size = New System.Drawing.Size(100, 20)
        Me.txtIRI.TabIndex = 27
        '
        'ARMXLabel
        '
        ARMXLabel.Location = New System.Drawing.Point(8, 89)
        ARMXLabel.Name = "ARMXLabel"
        ARMXLabel.Size = New System.Drawing.Size(70, 13)
        ARMXLabel.TabIndex = 28
        ARMXLabel.Text = "ARMX:"
        ARMXLabel.AutoSize = False
        '
        'txtARMX
        '
        Me.txtARMX.Location = New System.Drawing.Point(80, 86)
        Me.txtARMX.Name = "txtARMX"
        Me.txtARMX.Size = New System.Drawing.Size(100, 20)
        Me.txtARMX.TabIndex = 29
        '
        'ARMNLabel
        '
        ARMNLabel.Location = New System.Drawing.Point(268, 89)
        ARMNLabel.Name = "ARMNLabel"
        ARMNLabel.Size = New System.Drawing.Size(70, 13)
        ARMNLabel.TabIndex = 30
        ARMNLabel.Text = "ARMN:"
        ARMNLabel.AutoSize = False
        '
        'txtARMN
        '
        Me.txtARMN.Location = New System.Drawing.Point(340, 86)
        Me.txtARMN.Name = "txtARMN"
        Me.txtARMN.Size = New System.Drawing.Size(100, 20)
        Me.txtARMN.TabIndex = 31
        '
        'VIMXLabel
        '
        VIMXLabel.Location = New System.Drawing.Point(528, 89)
        VIMXLabel.Name = "VIMXLabel"
        VIMXLabel.Size = New System.Drawing.Size(70, 13)
        VIMXLabel.TabIndex = 32
        VIMXLabel.Text = "VIMX:"
        VIMXLabel.AutoSize = False
        '
        'txtVIMX
        '
        Me.txtVIMX.Location = New System.Drawing.Point(600, 86)
        Me.txtVIMX.Name = "txtVIMX"
        Me.txtVIMX.Size = New System.Drawing.Size(100, 20)
        Me.txtVIMX.TabIndex = 33
        '
        'EFILabel
        '
        EFILabel.Location = New System.Drawing.Point(8, 11)
        EFILabel.Name = "EFILabel"
        EFILabel.Size = New System.Drawing.Size(70, 13)
        EFILabel.TabIndex = 34
        EFILabel.Text = "EFI:"
        EFILabel.AutoSize = False
        '
        'txtEFI
        '
        Me.txtEFI.Location = New System.Drawing.Point(80, 8)
        Me.txtEFI.Name = "txtEFI"
        Me.txtEFI.Size = New System.Drawing.Size(100, 20)
        Me.txtEFI.TabIndex = 35
        '
        'BIRLabel
        '
        BIRLabel.Location = New System.Drawing.Point(268, 11)
        BIRLabel.Name = "BIRLabel"
        BIRLabel.Size = New System.Drawing.Size(70, 13)
        BIRLabel.TabIndex = 36
        BIRLabel.Text = "BIR:"
        BIRLabel.AutoSize = False
        '
        'txtBIR
        '
        Me.txtBIR.Location = New System.Drawing.Point(340, 8)
        Me.txtBIR.Name = "txtBIR"
        Me.txtBIR.Size = New System.Drawing.Size(100, 20)
        Me.txtBIR.TabIndex = 37
        '
        'LMLabel
        '
        LMLabel.Location = New System.Drawing.Point(528, 11)
        LMLabel.Name = "LMLabel"
        LMLabel.Size = New System.Drawing.Size(70, 13)
        LMLabel.TabIndex = 38
        LMLabel.Text = "LM:"
        LMLabel.AutoSize = False
        '
        'cboLM
        '
        Me.cboLM.Location = New System.Drawing.Point(600, 8)
        Me.cboLM.Name = "cboLM"
        Me.cboLM.Size = New System.Drawing.Size(100, 20)
        Me.cboLM.TabIndex = 39
        '
        'IFALabel
        '
        IFALabel.Location = New System.Drawing.Point(8, 37)
        IFALabel.Name = "IFALabel"
        IFALabel.Size = New System.Drawing.Size(70, 13)
        IFALabel.TabIndex = 40
        IFALabel.Text = "IFA:"
        IFALabel.AutoSize = False
        '
        'txtIFA
        '
        Me.txtIFA.Location = New System.Drawing.Point(80, 34)
        Me.txtIFA.Name = "txtIFA"
        Me.txtIFA.Size = New System.Drawing.Size(100, 20)
        Me.txtIFA.TabIndex = 41
        '
        'FDSFLabel
        '
        FDSFLabel.Location = New System.Drawing.Point(268, 37)
        FDSFLabel.Name = "FDSFLabel"
        FDSFLabel.Size = New System.Drawing.Size(70, 13)
        FDSFLabel.TabIndex = 42
        FDSFLabel.Text = "FDSF:"
        FDSFLabel.AutoSize = False
        '
        'txtFDSF
        '
        Me.txtFDSF.Location = New System.Drawing.Point(340, 34)
        Me.txtFDSF.Name = "txtFDSF"
        Me.txtFDSF.Size = New System.Drawing.Size(100, 20)
        Me.txtFDSF.TabIndex = 43
        '
        'DRTLabel
        '
        DRTLabel.Location = New System.Drawing.Point(528, 37)
        DRTLabel.Name = "DRTLabel"
        DRTLabel.Size = New System.Drawing.Size(70, 13)
        DRTLabel.TabIndex = 44
        DRTLabel.Text = "DRT:"
        DRTLabel.AutoSize = False
        '
        'txtDRT
        '
        Me.txtDRT.Location = New System.Drawing.Point(600, 34)
        Me.txtDRT.Name = "txtDRT"
        Me.txtDRT.Size = New System.Drawing.Size(100, 20)
        Me.txtDRT.TabIndex = 45
        '
        'FMXLabel
        '
        FMXLabel.Location = New System.Drawing.Point(8, 63)
        FMXLabel.Name = "FMXLabel"
        FMXLabel.Size = New System.Drawing.Size(70, 13)
        FMXLabel.TabIndex = 46
        FMXLabel.Text = "FMX:"
        FMXLabel.AutoSize = False
        '
        'txtFMX
        '
        Me.txtFMX.Location = New System.Drawing.Point(80, 60)
        Me.txtFMX.Name = "txtFMX"
        Me.txtFMX.Size = New System.Drawing.Size(100, 20)
        Me.txtFMX.TabIndex = 47
        '
        'FNP4Label
        '
        FNP4Label.Location = New System.Drawing.Point(268, 63)
        FNP4Label.Name = "FNP4Label"
        FNP4Label.Size = New System.Drawing.Size(70, 13)
        FNP4Label.TabIndex = 48
        FNP4Label.Text = "FNP4:"
        FNP4Label.AutoSize = False
        '
        'txtFNP4
        '
        Me.txtFNP4.Location = New System.Drawing.Point(340, 60)
        Me.txtFNP4.Name = "txtFNP4"
        Me.txtFNP4.Size = New System.Drawing.Size(100, 20)
        Me.txtFNP4.TabIndex = 49
        '
        'BFTLabel
        '
        BFTLabel.Location = New System.Drawing.Point(528, 63)
        BFTLabel.Name = "BFTLabel"
        BFTLabel.Size = New System.Drawing.Size(70, 13)
        BFTLabel.TabIndex = 50
        BFTLabel.Text = "BFT:"
        BFTLabel.AutoSize = False
        '
        'txtBFT
        '
        Me.txtBFT.Location = New System.Drawing.Point(600, 60)
        Me.txtBFT.Name = "txtBFT"
        Me.txtBFT.Size = New System.Drawing.Size(100, 20)
        Me.txtBFT.TabIndex = 51
        '
        'FNP5Label
        '
        FNP5Label.Location = New System.Drawing.Point(8, 89)
        FNP5Label.Name = "FNP5Label"
        FNP5Label.Size = New System.Drawing.Size(70, 13)
        FNP5Label.TabIndex = 52
        FNP5Label.Text = "FNP5:"
        FNP5Label.AutoSize = False
        '
        'txtFNP5
        '
        Me.txtFNP5.Location = New System.Drawing.Point(80, 86)
        Me.txtFNP5.Name = "txtFNP5"
        Me.txtFNP5.Size = New System.Drawing.Size(100, 20)
        Me.txtFNP5.TabIndex = 53
        '
        'FNP2Label
        '
        FNP2Label.Location = New System.Drawing.Point(268, 89)
        FNP2Label.Name = "FNP2Label"
        FNP2Label.Size = New System.Drawing.Size(70, 13)
        FNP2Label.TabIndex = 54
        FNP2Label.Text = "FNP2:"
        FNP2Label.AutoSize = False
        '
        'txtFNP2
        '
        Me.txtFNP2.Location = New System.Drawing.Point(340, 86)
        Me.txtFNP2.Name = "txtFNP2"
        Me.txtFNP2.Size = New System.Drawing.Size(100, 20)
        Me.txtFNP2.TabIndex = 55
        '
        'SFLGLabel
        '
        SFLGLabel.Location = New System.Drawing.Point(528, 89)
        SFLGLabel.Name = "SFLGLabel"
        SFLGLabel.Size = New System.Drawing.Size(70, 13)
        SFLGLabel.TabIndex = 56
        SFLGLabel.Text = "SFLG:"
        SFLGLabel.AutoSize = False
        '
        'txtSFLG
        '
        Me.txtSFLG.Location = New System.Drawing.Point(600, 86)
        Me.txtSFLG.Name = "txtSFLG"
        Me.txtSFLG.Size = New System.Drawing.Size(100, 20)
        Me.txtSFLG.TabIndex = 57
        '
        'SOLQLabel
        '
        SOLQLabel.Location = New System.Drawing.Point(8, 11)
        SOLQLabel.Name = "SOLQLabel"
        SOLQLabel.Size = New System.Drawing.Size(70, 13)
        SOLQLabel.TabIndex = 58
        SOLQLabel.Text = "SOLQ:"
        SOLQLabel.AutoSize = False
        '
        'txtSOLQ
        '
        Me.txtSOLQ.Location = New System.Drawing.Point(80, 8)
        Me.txtSOLQ.Name = "txtSOLQ"
        Me.txtSOLQ.Size = New System.Drawing.Size(100, 20)
        Me.txtSOLQ.TabIndex = 59
        '
        'DDLGLabel
        '
        DDLGLabel.Location = New System.Drawing.Point(268, 11)
        DDLGLabel.Name = "DDLGLabel"
        DDLGLabel.Size = New System.Drawing.Size(70, 13)
        DDLGLabel.TabIndex = 60
        DDLGLabel.Text = "DDLG:"
        DDLGLabel.AutoSize = False
        '
        'txtDDLG
        '
        Me.txtDDLG.Location = New System.Drawing.Point(340, 8)
        Me.txtDDLG.Name = "txtDDLG"
        Me.txtDDLG.Size = New System.Drawing.Size(100, 20)
        Me.txtDDLG.TabIndex = 61
        '
        'COWWLabel
        '
        COWWLabel.Location = New System.Drawing.Point(528, 11)
        COWWLabel.Name = "COWWLabel"
        COWWLabel.Size = New System.Drawing.Size(70, 13)
        COWWLabel.TabIndex = 62
        COWWLabel.Text = "COWW:"
        COWWLabel.AutoSize = False
        '
        'txtCOWW
        '
        Me.txtCOWW.Location = New System.Drawing.Point(600, 8)
        Me.txtCOWW.Name = "txtCOWW"
        Me.txtCOWW.Size = New System.Drawing.Size(100, 20)
        Me.txtCOWW.TabIndex = 63
        '
        'VLGNLabel
        '
        VLGNLabel.Location = New System.Drawing.Point(8, 37)
        VLGNLabel.Name = "VLGNLabel"
        VLGNLabel.Size = New System.Drawing.Size(70, 13)
        VLGNLabel.TabIndex = 64
        VLGNLabel.Text = "VLGN:"
        VLGNLabel.AutoSize = False
        '
        'txtVLGN
        '
        Me.txtVLGN.Location = New System.Drawing.Point(80, 34)
        Me.txtVLGN.Name = "txtVLGN"
        Me.txtVLGN.Size = New System.Drawing.Size(100, 20)
        Me.txtVLGN.TabIndex = 65
        '
        'DALGLabel
        '
        DALGLabel.Location = New System.Drawing.Point(268, 37)
        DALGLabel.Name = "DALGLabel"
        DALGLabel.Size = New System.Drawing.Size(70, 13)
        DALGLabel.TabIndex = 66
        DALGLabel.Text = "DALG:"
        DALGLabel.AutoSize = False
        '
        'txtDALG
        '
        Me.txtDALG.Location = New System.Drawing.Point(340, 34)
        Me.txtDALG.Name = "txtDALG"
        Me.txtDALG.Size = New System.Drawing.Size(100, 20)
        Me.txtDALG.TabIndex = 67
        '
        'PECLabel
        '
        PECLabel.Location = New System.Drawing.Point(528, 37)
        PECLabel.Name = "PECLabel"
        PECLabel.Size = New System.Drawing.Size(70, 13)
        PECLabel.TabIndex = 68
        PECLabel.Text = "PEC:"
        PECLabel.AutoSize = False
        '
        'txtPEC
        '
        Me.txtPEC.Location = New System.Drawing.Point(600, 34)
        Me.txtPEC.Name = "txtPEC"
        Me.txtPEC.Size = New System.Drawing.Size(100, 20)
        Me.txtPEC.TabIndex = 69
        '
        'IFLSLabel
        '
        IFLSLabel.Location = New System.Drawing.Point(8, 63)
        IFLSLabel.Name = "IFLSLabel"
        IFLSLabel.Size = New System.Drawing.Size(70, 13)
        IFLSLabel.TabIndex = 70
        IFLSLabel.Text = "IFLS:"
        IFLSLabel.AutoSize = False
        '
        'cboIFLS
        '
        Me.cboIFLS.Location = New System.Drawing.Point(80, 60)
        Me.cboIFLS.Name = "cboIFLS"
        Me.cboIFLS.Size = New System.Drawing.Size(100, 20)
        Me.cboIFLS.TabIndex = 71
        '
        'NVCNLabel
        '
        NVCNLabel.Location = New System.Drawing.Point(268, 63)
        NVCNLabel.Name = "NVCNLabel"
        NVCNLabel.Size = New System.Drawing.Size(70, 13)
        NVCNLabel.TabIndex = 72
        NVCNLabel.Text = "NVCN:"
        NVCNLabel.AutoSize = False
        '
        'cboNVCN
        '
        Me.cboNVCN.Location = New System.Drawing.Point(340, 60)
        Me.cboNVCN.Name = "cboNVCN"
        Me.cboNVCN.Size = New System.Drawing.Size(100, 20)
        Me.cboNVCN.TabIndex = 73
        '
        'IDRLabel
        '
        IDRLabel.Location = New System.Drawing.Point(528, 63)
        IDRLabel.Name = "IDRLabel"
        IDRLabel.Size = New System.Drawing.Size(70, 13)
        IDRLabel.TabIndex = 74
        IDRLabel.Text = "IDR:"
        IDRLabel.AutoSize = False
        '
        'txtIDR
        '
        Me.txtIDR.Location = New System.Drawing.Point(600, 60)
        Me.txtIDR.Name = "txtIDR"
        Me.txtIDR.Size = New System.Drawing.Size(100, 20)
        Me.txtIDR.TabIndex = 75
        '
        'IAPLLabel
        '
        IAPLLabel.Location = New System.Drawing.Point(8, 89)
        IAPLLabel.Name = "IAPLLabel"
        IAPLLabel.Size = New System.Drawing.Size(70, 13)
        IAPLLabel.TabIndex = 76
        IAPLLabel.Text = "IAPL:"
        IAPLLabel.AutoSize = False
        '
        'txtIAPL
        '
        Me.txtIAPL.Location = New System.Drawing.Point(80, 86)
        Me.txtIAPL.Name = "txtIAPL"
        Me.txtIAPL.Size = New System.Drawing.Size(100, 20)
        Me.txtIAPL.TabIndex = 77
        '
        'IOWLabel
        '
        IOWLabel.Location = New System.Drawing.Point(268, 89)
        IOWLabel.Name = "IOWLabel"
        IOWLabel.Size = New System.Drawing.Size(70, 13)
        IOWLabel.TabIndex = 78
        IOWLabel.Text = "IOW:"
        IOWLabel.AutoSize = False
        '
        'txtIOW
        '
        Me.txtIOW.Location = New System.Drawing.Point(340, 86)
        Me.txtIOW.Name = "txtIOW"
        Me.txtIOW.Size = New System.Drawing.Size(100, 20)
        Me.txtIOW.TabIndex = 79
        '
        'cmdIOW
        '
        Me.cmdIOW.Location = New System.Drawing.Point(444, 85)
        Me.cmdIOW.Name = "cmdIOW"
        Me.cmdIOW.Size = New System.Drawing.Size(30, 22)
        Me.cmdIOW.TabIndex = 80
        Me.cmdIOW.Text = "..."
        Me.cmdIOW.UseVisualStyleBackColor = True
        '
        'IOPSLabel
        '
        IOPSLabel.Location = New System.Drawing.Point(528, 89)
        IOPSLabel.Name = "IOPSLabel"
        IOPSLabel.Size = New System.Drawing.Size(70, 13)
        IOPSLabel.TabIndex = 81
        IOPSLabel.Text = "IOPS:"
        IOPSLabel.AutoSize = False
        '
        'txtIOPS
        '
        Me.txtIOPS.Location = New System.Drawing.Point(600, 86)
        Me.txtIOPS.Name = "txtIOPS"
        Me.txtIOPS.Size = New System.Drawing.Size(100, 20)
        Me.txtIOPS.TabIndex = 82
        '
        'cmdIOPS
        '
        Me.cmdIOPS.Location = New System.Drawing.Point(704, 85)
        Me.cmdIOPS.Name = "cmdIOPS"
        Me.cmdIOPS.Size = New System.Drawing.Size(30, 22)
        Me.cmdIOPS.TabIndex = 83
        Me.cmdIOPS.Text = "..."
        Me.cmdIOPS.UseVisualStyleBackColor = True
        '
        'lblIOPS
        '
        Me.lblIOPS.Location = New System.Drawing.Point(736, 89)
        Me.lblIOPS.Name = "lblIOPS"
        Me.lblIOPS.Size = New System.Drawing.Size(50, 13)
        Me.lblIOPS.TabIndex = 84
        Me.lblIOPS.Text = ""
        '
        'IWTHLabel
        '
        IWTHLabel.Location = New System.Drawing.Point(8, 11)
        IWTHLabel.Name = "IWTHLabel"
        IWTHLabel.Size = New System.Drawing.Size(70, 13)
        IWTHLabel.TabIndex = 85
        IWTHLabel.Text = "IWTH:"
        IWTHLabel.AutoSize = False
        '
        'txtIWTH
        '
        Me.txtIWTH.Location = New System.Drawing.Point(80, 8)
        Me.txtIWTH.Name = "txtIWTH"
        Me.txtIWTH.Size = New System.Drawing.Size(100, 20)
        Me.txtIWTH.TabIndex = 86
        '
        'cmdIWTH
        '
        Me.cmdIWTH.Location = New System.Drawing.Point(184, 7)
        Me.cmdIWTH.Name = "cmdIWTH"
        Me.cmdIWTH.Size = New System.Drawing.Size(30, 22)
        Me.cmdIWTH.TabIndex = 87
        Me.cmdIWTH.Text = "..."
        Me.cmdIWTH.UseVisualStyleBackColor = True
        '
        'lblIWTH
        '
        Me.lblIWTH.Location = New System.Drawing.Point(216, 11)
        Me.lblIWTH.Name = "lblIWTH"
        Me.lblIWTH.Size = New System.Drawing.Size(50, 13)
        Me.lblIWTH.TabIndex = 88
        Me.lblIWTH.Text = ""
        '
        'LUNSLabel
        '
        LUNSLabel.Location = New System.Drawing.Point(268, 11)
        LUNSLabel.Name = "LUNSLabel"
        LUNSLabel.Size = New System.Drawing.Size(70, 13)
        LUNSLabel.TabIndex = 89
        LUNSLabel.Text = "LUNS:"
        LUNSLabel.AutoSize = False
        '
        'txtLUNS
        '
        Me.txtLUNS.Location = New System.Drawing.Point(340, 8)
        Me.txtLUNS.Name = "txtLUNS"
        Me.txtLUNS.Size = New System.Drawing.Size(100, 20)
        Me.txtLUNS.TabIndex = 90
        '
        'cmdLUNS
        '
        Me.cmdLUNS.Location = New System.Drawing.Point(444, 7)
        Me.cmdLUNS.Name = "cmdLUNS"
        Me.cmdLUNS.Size = New System.Drawing.Size(30, 22)
        Me.cmdLUNS.TabIndex = 91
        Me.cmdLUNS.Text = "..."
        Me.cmdLUNS.UseVisualStyleBackColor = True
        '
        'lblLUNS
        '
        Me.lblLUNS.Location = New System.Drawing.Point(476, 11)
        Me.lblLUNS.Name = "lblLUNS"
        Me.lblLUNS.Size = New System.Drawing.Size(50, 13)
        Me.lblLUNS.TabIndex = 92
        Me.lblLUNS.Text = ""
        '
        'IILabel
        '
        IILabel.Location = New System.Drawing.Point(528, 11)
        IILabel.Name = "IILabel"
        IILabel.Size = New System.Drawing.Size(70, 13)
        IILabel.TabIndex = 93
        IILabel.Text = "II:"
        IILabel.AutoSize = False
        '
        'txtII
        '
        Me.txtII.Location = New System.Drawing.Point(600, 8)
        Me.txtII.Name = "txtII"
        Me.txtII.Size = New System.Drawing.Size(100, 20)
        Me.txtII.TabIndex = 94
        '
        'cmdII
        '
        Me.cmdII.Location = New System.Drawing.Point(704, 7)
        Me.cmdII.Name = "cmdII"
        Me.cmdII.Size = New System.Drawing.Size(30, 22)
        Me.cmdII.TabIndex = 95
        Me.cmdII.Text = "..."
        Me.cmdII.UseVisualStyleBackColor = True
        '
        'IDF4Label
        '
        IDF4Label.Location = New System.Drawing.Point(8, 37)
        IDF4Label.Name = "IDF4Label"
        IDF4Label.Size = New System.Drawing.Size(70, 13)
        IDF4Label.TabIndex = 96
        IDF4Label.Text = "IDF4:"
        IDF4Label.AutoSize = False
        '
        'txtIDF4
        '
        Me.txtIDF4.Location = New System.Drawing.Point(80, 34)
        Me.txtIDF4.Name = "txtIDF4"
        Me.txtIDF4.Size = New System.Drawing.Size(100, 20)
        Me.txtIDF4.TabIndex = 97
        '
        'cmdIDF4
        '
        Me.cmdIDF4.Location = New System.Drawing.Point(184, 33)
        Me.cmdIDF4.Name = "cmdIDF4"
        Me.cmdIDF4.Size = New System.Drawing.Size(30, 22)
        Me.cmdIDF4.TabIndex = 98
        Me.cmdIDF4.Text = "..."
        Me.cmdIDF4.UseVisualStyleBackColor = True
        '
        'lblIDF4
        '
        Me.lblIDF4.Location = New System.Drawing.Point(216, 37)
        Me.lblIDF4.Name = "lblIDF4"
        Me.lblIDF4.Size = New System.Drawing.Size(50, 13)
        Me.lblIDF4.TabIndex = 99
        Me.lblIDF4.Text = ""
        '
        'IDF5Label
        '
        IDF5Label.Location = New System.Drawing.Point(268, 37)
        IDF5Label.Name = "IDF5Label"
        IDF5Label.Size = New System.Drawing.Size(70, 13)
        IDF5Label.TabIndex = 100
        IDF5Label.Text = "IDF5:"
        IDF5Label.AutoSize = False
        '
        'txtIDF5
        '
        Me.txtIDF5.Location = New System.Drawing.Point(340, 34)
        Me.txtIDF5.Name = "txtIDF5"
        Me.txtIDF5.Size = New System.Drawing.Size(100, 20)
        Me.txtIDF5.TabIndex = 101
        '
        'cmdIDF5
        '
        Me.cmdIDF5.Location = New System.Drawing.Point(444, 33)
        Me.cmdIDF5.Name = "cmdIDF5"
        Me.cmdIDF5.Size = New System.Drawing.Size(30, 22)
        Me.cmdIDF5.TabIndex = 102
        Me.cmdIDF5.Text = "..."
        Me.cmdIDF5.UseVisualStyleBackColor = True
        '
        'lblIDF5
        '
        Me.lblIDF5.Location = New System.Drawing.Point(476, 37)
        Me.lblIDF5.Name = "lblIDF5"
        Me.lblIDF5.Size = New System.Drawing.Size(50, 13)
        Me.lblIDF5.TabIndex = 103
        Me.lblIDF5.Text = ""
        '
        'IDF2Label
        '
        IDF2Label.Location = New System.Drawing.Point(528, 37)
        IDF2Label.Name = "IDF2Label"
        IDF2Label.Size = New System.Drawing.Size(70, 13)
        IDF2Label.TabIndex = 104
        IDF2Label.Text = "IDF2:"
        IDF2Label.AutoSize = False
        '
        'txtIDF2
        '
        Me.txtIDF2.Location = New System.Drawing.Point(600, 34)
        Me.txtIDF2.Name = "txtIDF2"
        Me.txtIDF2.Size = New System.Drawing.Size(100, 20)
        Me.txtIDF2.TabIndex = 105
        '
        'cmdIDF2
        '
        Me.cmdIDF2.Location = New System.Drawing.Point(704, 33)
        Me.cmdIDF2.Name = "cmdIDF2"
        Me.cmdIDF2.Size = New System.Drawing.Size(30, 22)
        Me.cmdIDF2.TabIndex = 106
        Me.cmdIDF2.Text = "..."
        Me.cmdIDF2.UseVisualStyleBackColor = True
        '
        'lblIDF2
        '
        Me.lblIDF2.Location = New System.Drawing.Point(736, 37)
        Me.lblIDF2.Name = "lblIDF2"
        Me.lblIDF2.Size = New System.Drawing.Size(50, 13)
        Me.lblIDF2.TabIndex = 107
        Me.lblIDF2.Text = ""
        '
        'IDF1Label
        '
        IDF1Label.Location = New System.Drawing.Point(8, 63)
        IDF1Label.Name = "IDF1Label"
        IDF1Label.Size = New System.Drawing.Size(70, 13)
        IDF1Label.TabIndex = 108
        IDF1Label.Text = "IDF1:"
        IDF1Label.AutoSize = False
        '
        'txtIDF1
        '
        Me.txtIDF1.Location = New System.Drawing.Point(80, 60)
        Me.txtIDF1.Name = "txtIDF1"
        Me.txtIDF1.Size = New System.Drawing.Size(100, 20)
        Me.txtIDF1.TabIndex = 109
        '
        'cmdIDF1
        '
        Me.cmdIDF1.Location = New System.Drawing.Point(184, 59)
        Me.cmdIDF1.Name = "cmdIDF1"
        Me.cmdIDF1.Size = New System.Drawing.Size(30, 22)
        Me.cmdIDF1.TabIndex = 110
        Me.cmdIDF1.Text = "..."
        Me.cmdIDF1.UseVisualStyleBackColor = True
        '
        'lblIDF1
        '
        Me.lblIDF1.Location = New System.Drawing.Point(216, 63)
        Me.lblIDF1.Name = "lblIDF1"
        Me.lblIDF1.Size = New System.Drawing.Size(50, 13)
        Me.lblIDF1.TabIndex = 111
        Me.lblIDF1.Text = ""
        '
        'SNAMLabel
        '
        SNAMLabel.Location = New System.Drawing.Point(268, 63)
        SNAMLabel.Name = "SNAMLabel"
        SNAMLabel.Size = New System.Drawing.Size(70, 13)
        SNAMLabel.TabIndex = 112
        SNAMLabel.Text = "SNAM:"
        SNAMLabel.AutoSize = False
        '
        'txtSNAM
        '
        Me.txtSNAM.Location = New System.Drawing.Point(340, 60)
        Me.txtSNAM.Name = "txtSNAM"
        Me.txtSNAM.Size = New System.Drawing.Size(100, 20)
        Me.txtSNAM.TabIndex = 113
        '
        'INPSLabel
        '
        INPSLabel.Location = New System.Drawing.Point(528, 63)
        INPSLabel.Name = "INPSLabel"
        INPSLabel.Size = New System.Drawing.Size(70, 13)
        INPSLabel.TabIndex = 114
        INPSLabel.Text = "INPS:"
        INPSLabel.AutoSize = False
        '
        'txtINPS
        '
        Me.txtINPS.Location = New System.Drawing.Point(600, 60)
        Me.txtINPS.Name = "txtINPS"
        Me.txtINPS.Size = New System.Drawing.Size(100, 20)
        Me.txtINPS.TabIndex = 115
        '
        'LANDUSELabel
        '
        LANDUSELabel.Location = New System.Drawing.Point(8, 89)
        LANDUSELabel.Name = "LANDUSELabel"
        LANDUSELabel.Size = New System.Drawing.Size(70, 13)
        LANDUSELabel.TabIndex = 116
        LANDUSELabel.Text = "LANDUSE:"
        LANDUSELabel.AutoSize = False
        '
        'txtLANDUSE
        '
        Me.txtLANDUSE.Location = New System.Drawing.Point(80, 86)
        Me.txtLANDUSE.Name = "txtLANDUSE"
        Me.txtLANDUSE.Size = New System.Drawing.Size(100, 20)
        Me.txtLANDUSE.TabIndex = 117
        '
        'BCOFLabel
        '
        BCOFLabel.Location = New System.Drawing.Point(268, 89)
        BCOFLabel.Name = "BCOFLabel"
        BCOFLabel.Size = New System.Drawing.Size(70, 13)
        BCOFLabel.TabIndex = 118
        BCOFLabel.Text = "BCOF:"
        BCOFLabel.AutoSize = False
        '
        'txtBCOF
        '
        Me.txtBCOF.Location = New System.Drawing.Point(340, 86)
        Me.txtBCOF.Name = "txtBCOF"
        Me.txtBCOF.Size = New System.Drawing.Size(100, 20)
        Me.txtBCOF.TabIndex = 119
        '
        'URBFLabel
        '
        URBFLabel.Location = New System.Drawing.Point(528, 89)
        URBFLabel.Name = "URBFLabel"
        URBFLabel.Size = New System.Drawing.Size(70, 13)
        URBFLabel.TabIndex = 120
        URBFLabel.Text = "URBF:"
        URBFLabel.AutoSize = False
        '
        'txtURBF
        '
        Me.txtURBF.Location = New System.Drawing.Point(600, 86)
        Me.txtURBF.Name = "txtURBF"
        Me.txtURBF.Size = New System.Drawing.Size(100, 20)
        Me.txtURBF.TabIndex = 121
        '
        'BFFLLabel
        '
        BFFLLabel.Location = New System.Drawing.Point(8, 11)
        BFFLLabel.Name = "BFFLLabel"
        BFFLLabel.Size = New System.Drawing.Size(70, 13)
        BFFLLabel.TabIndex = 122
        BFFLLabel.Text = "BFFL:"
        BFFLLabel.AutoSize = False
        '
        'txtBFFL
        '
        Me.txtBFFL.Location = New System.Drawing.Point(80, 8)
        Me.txtBFFL.Name = "txtBFFL"
        Me.txtBFFL.Size = New System.Drawing.Size(100, 20)
        Me.txtBFFL.TabIndex = 123
        '
        'FPS1Label
        '
        FPS1Label.Location = New System.Drawing.Point(268, 11)
        FPS1Label.Name = "FPS1Label"
        FPS1Label.Size = New System.Drawing.Size(70, 13)
        FPS1Label.TabIndex = 124
        FPS1Label.Text = "FPS1:"
        FPS1Label.AutoSize = False
        '
        'txtFPS1
        '
        Me.txtFPS1.Location = New System.Drawing.Point(340, 8)
        Me.txtFPS1.Name = "txtFPS1"
        Me.txtFPS1.Size = New System.Drawing.Size(100, 20)
        Me.txtFPS1.TabIndex = 125
        '
        'WTMNLabel
        '
        WTMNLabel.Location = New System.Drawing.Point(528, 11)
        WTMNLabel.Name = "WTMNLabel"
        WTMNLabel.Size = New System.Drawing.Size(70, 13)
        WTMNLabel.TabIndex = 126
        WTMNLabel.Text = "WTMN:"
        WTMNLabel.AutoSize = False
        '
        'txtWTMN
        '
        Me.txtWTMN.Location = New System.Drawing.Point(600, 8)
        Me.txtWTMN.Name = "txtWTMN"
        Me.txtWTMN.Size = New System.Drawing.Size(100, 20)
        Me.txtWTMN.TabIndex = 127
        '
        'WTMXLabel
        '
        WTMXLabel.Location = New System.Drawing.Point(8, 37)
        WTMXLabel.Name = "WTMXLabel"
        WTMXLabel.Size = New System.Drawing.Size(70, 13)
        WTMXLabel.TabIndex = 128
        WTMXLabel.Text = "WTMX:"
        WTMXLabel.AutoSize = False
        '
        'txtWTMX
        '
        Me.txtWTMX.Location = New System.Drawing.Point(80, 34)
        Me.txtWTMX.Name = "txtWTMX"
        Me.txtWTMX.Size = New System.Drawing.Size(100, 20)
        Me.txtWTMX.TabIndex = 129
        '
        'WTBLLabel
        '
        WTBLLabel.Location = New System.Drawing.Point(268, 37)
        WTBLLabel.Name = "WTBLLabel"
        WTBLLabel.Size = New System.Drawing.Size(70, 13)
        WTBLLabel.TabIndex = 130
        WTBLLabel.Text = "WTBL:"
        WTBLLabel.AutoSize = False
        '
        'txtWTBL
        '
        Me.txtWTBL.Location = New System.Drawing.Point(340, 34)
        Me.txtWTBL.Name = "txtWTBL"
        Me.txtWTBL.Size = New System.Drawing.Size(100, 20)
        Me.txtWTBL.TabIndex = 131
        '
        'GWSTLabel
        '
        GWSTLabel.Location = New System.Drawing.Point(528, 37)
        GWSTLabel.Name = "GWSTLabel"
        GWSTLabel.Size = New System.Drawing.Size(70, 13)
        GWSTLabel.TabIndex = 132
        GWSTLabel.Text = "GWST:"
        GWSTLabel.AutoSize = False
        '
        'txtGWST
        '
        Me.txtGWST.Location = New System.Drawing.Point(600, 34)
        Me.txtGWST.Name = "txtGWST"
        Me.txtGWST.Size = New System.Drawing.Size(100, 20)
        Me.txtGWST.TabIndex = 133
        '
        'RFPKLabel
        '
        RFPKLabel.Location = New System.Drawing.Point(8, 63)
        RFPKLabel.Name = "RFPKLabel"
        RFPKLabel.Size = New System.Drawing.Size(70, 13)
        RFPKLabel.TabIndex = 134
        RFPKLabel.Text = "RFPK:"
        RFPKLabel.AutoSize = False
        '
        'txtRFPK
        '
        Me.txtRFPK.Location = New System.Drawing.Point(80, 60)
        Me.txtRFPK.Name = "txtRFPK"
        Me.txtRFPK.Size = New System.Drawing.Size(100, 20)
        Me.txtRFPK.TabIndex = 135
        '
        'GWMXLabel
        '
        GWMXLabel.Location = New System.Drawing.Point(268, 63)
        GWMXLabel.Name = "GWMXLabel"
        GWMXLabel.Size = New System.Drawing.Size(70, 13)
        GWMXLabel.TabIndex = 136
        GWMXLabel.Text = "GWMX:"
        GWMXLabel.AutoSize = False
        '
        'txtGWMX
        '
        Me.txtGWMX.Location = New System.Drawing.Point(340, 60)
        Me.txtGWMX.Name = "txtGWMX"
        Me.txtGWMX.Size = New System.Drawing.Size(100, 20)
        Me.txtGWMX.TabIndex = 137
        '
        'RFTTLabel
        '
        RFTTLabel.Location = New System.Drawing.Point(528, 63)
        RFTTLabel.Name = "RFTTLabel"
        RFTTLabel.Size = New System.Drawing.Size(70, 13)
        RFTTLabel.TabIndex = 138
        RFTTLabel.Text = "RFTT:"
        RFTTLabel.AutoSize = False
        '
        'txtRFTT
        '
        Me.txtRFTT.Location = New System.Drawing.Point(600, 60)
        Me.txtRFTT.Name = "txtRFTT"
        Me.txtRFTT.Size = New System.Drawing.Size(100, 20)
        Me.txtRFTT.TabIndex = 139
        '
        'IRRWLabel
        '
        IRRWLabel.Location = New System.Drawing.Point(8, 89)
        IRRWLabel.Name = "IRRWLabel"
        IRRWLabel.Size = New System.Drawing.Size(70, 13)
        IRRWLabel.TabIndex = 140
        IRRWLabel.Text = "IRRW:"
        IRRWLabel.AutoSize = False
        '
        'txtIRRW
        '
        Me.txtIRRW.Location = New System.Drawing.Point(80, 86)
        Me.txtIRRW.Name = "txtIRRW"
        Me.txtIRRW.Size = New System.Drawing.Size(100, 20)
        Me.txtIRRW.TabIndex = 141
        '
        'IRRSLabel
        '
        IRRSLabel.Location = New System.Drawing.Point(268, 89)
        IRRSLabel.Name = "IRRSLabel"
        IRRSLabel.Size = New System.Drawing.Size(70, 13)
        IRRSLabel.TabIndex = 142
        IRRSLabel.Text = "IRRS:"
        IRRSLabel.AutoSize = False
        '
        'txtIRRS
        '
        Me.txtIRRS.Location = New System.Drawing.Point(340, 86)
        Me.txtIRRS.Name = "txtIRRS"
        Me.txtIRRS.Size = New System.Drawing.Size(100, 20)
        Me.txtIRRS.TabIndex = 143
        '
        'IDF3Label
        '
        IDF3Label.Location = New System.Drawing.Point(528, 89)
        IDF3Label.Name = "IDF3Label"
        IDF3Label.Size = New System.Drawing.Size(70, 13)
        IDF3Label.TabIndex = 144
        IDF3Label.Text = "IDF3:"
        IDF3Label.AutoSize = False
        '
        'txtIDF3
        '
        Me.txtIDF3.Location = New System.Drawing.Point(600, 86)
        Me.txtIDF3.Name = "txtIDF3"
        Me.txtIDF3.Size = New System.Drawing.Size(100, 20)
        Me.txtIDF3.TabIndex = 145
        '
        'cmdIDF3
        '
        Me.cmdIDF3.Location = New System.Drawing.Point(704, 85)
        Me.cmdIDF3.Name = "cmdIDF3"
        Me.cmdIDF3.Size = New System.Drawing.Size(30, 22)
        Me.cmdIDF3.TabIndex = 146
        Me.cmdIDF3.Text = "..."
        Me.cmdIDF3.UseVisualStyleBackColor = True
        '
        'lblIDF3
        '
        Me.lblIDF3.Location = New System.Drawing.Point(736, 89)
        Me.lblIDF3.Name = "lblIDF3"
        Me.lblIDF3.Size = New System.Drawing.Size(50, 13)
        Me.lblIDF3.TabIndex = 147
        Me.lblIDF3.Text = ""
        '
        'IDF6Label
        '
        IDF6Label.Location = New System.Drawing.Point(8, 11)
        IDF6Label.Name = "IDF6Label"
        IDF6Label.Size = New System.Drawing.Size(70, 13)
        IDF6Label.TabIndex = 148
        IDF6Label.Text = "IDF6:"
        IDF6Label.AutoSize = False
        '
        'txtIDF6
        '
        Me.txtIDF6.Location = New System.Drawing.Point(80, 8)
        Me.txtIDF6.Name = "txtIDF6"
        Me.txtIDF6.Size = New System.Drawing.Size(100, 20)
        Me.txtIDF6.TabIndex = 149
        '
        'cmdIDF6
        '
        Me.cmdIDF6.Location = New System.Drawing.Point(184, 7)
        Me.cmdIDF6.Name = "cmdIDF6"
        Me.cmdIDF6.Size = New System.Drawing.Size(30, 22)
        Me.cmdIDF6.TabIndex = 150
        Me.cmdIDF6.Text = "..."
        Me.cmdIDF6.UseVisualStyleBackColor = True
        '
        'lblIDF6
        '
        Me.lblIDF6.Location = New System.Drawing.Point(216, 11)
        Me.lblIDF6.Name = "lblIDF6"
        Me.lblIDF6.Size = New System.Drawing.Size(50, 13)
        Me.lblIDF6.TabIndex = 151
        Me.lblIDF6.Text = ""
        '
        'SAT1Label
        '
        SAT1Label.Location = New System.Drawing.Point(268, 11)
        SAT1Label.Name = "SAT1Label"
        SAT1Label.Size = New System.Drawing.Size(70, 13)
        SAT1Label.TabIndex = 152
        SAT1Label.Text = "SAT1:"
        SAT1Label.AutoSize = False
        '
        'txtSAT1
        '
        Me.txtSAT1.Location = New System.Drawing.Point(340, 8)
        Me.txtSAT1.Name = "txtSAT1"
        Me.txtSAT1.Size = New System.Drawing.Size(100, 20)
        Me.txtSAT1.TabIndex = 153
        '
        'UPNLabel
        '
        UPNLabel.Location = New System.Drawing.Point(528, 11)
        UPNLabel.Name = "UPNLabel"
        UPNLabel.Size = New System.Drawing.Size(70, 13)
        UPNLabel.TabIndex = 154
        UPNLabel.Text = "UPN:"
        UPNLabel.AutoSize = False
        '
        'txtUPN
        '
        Me.txtUPN.Location = New System.Drawing.Point(600, 8)
        Me.txtUPN.Name = "txtUPN"
        Me.txtUPN.Size = New System.Drawing.Size(100, 20)
        Me.txtUPN.TabIndex = 155
        '
        'SPLGLabel
        '
        SPLGLabel.Location = New System.Drawing.Point(8, 37)
        SPLGLabel.Name = "SPLGLabel"
        SPLGLabel.Size = New System.Drawing.Size(70, 13)
        SPLGLabel.TabIndex = 156
        SPLGLabel.Text = "SPLG:"
        SPLGLabel.AutoSize = False
        '
        'txtSPLG
        '
        Me.txtSPLG.Location = New System.Drawing.Point(80, 34)
        Me.txtSPLG.Name = "txtSPLG"
        Me.txtSPLG.Size = New System.Drawing.Size(100, 20)
        Me.txtSPLG.TabIndex = 157
        '
        'SLPLabel
        '
        SLPLabel.Location = New System.Drawing.Point(268, 37)
        SLPLabel.Name = "SLPLabel"
        SLPLabel.Size = New System.Drawing.Size(70, 13)
        SLPLabel.TabIndex = 158
        SLPLabel.Text = "SLP:"
        SLPLabel.AutoSize = False
        '
        'txtSLP
        '
        Me.txtSLP.Location = New System.Drawing.Point(340, 34)
        Me.txtSLP.Name = "txtSLP"
        Me.txtSLP.Size = New System.Drawing.Size(100, 20)
        Me.txtSLP.TabIndex = 159
        '
        'SAELLabel
        '
        SAELLabel.Location = New System.Drawing.Point(528, 37)
        SAELLabel.Name = "SAELLabel"
        SAELLabel.Size = New System.Drawing.Size(70, 13)
        SAELLabel.TabIndex = 160
        SAELLabel.Text = "SAEL:"
        SAELLabel.AutoSize = False
        '
        'txtSAEL
        '
        Me.txtSAEL.Location = New System.Drawing.Point(600, 34)
        Me.txtSAEL.Name = "txtSAEL"
        Me.txtSAEL.Size = New System.Drawing.Size(100, 20)
        Me.txtSAEL.TabIndex = 161
        '
        'WSALabel
        '
        WSALabel.Location = New System.Drawing.Point(8, 63)
        WSALabel.Name = "WSALabel"
        WSALabel.Size = New System.Drawing.Size(70, 13)
        WSALabel.TabIndex = 162
        WSALabel.Text = "WSA:"
        WSALabel.AutoSize = False
        '
        'txtWSA
        '
        Me.txtWSA.Location = New System.Drawing.Point(80, 60)
        Me.txtWSA.Name = "txtWSA"
        Me.txtWSA.Size = New System.Drawing.Size(100, 20)
        Me.txtWSA.TabIndex = 163
        '
        'YCTLabel
        '
        YCTLabel.Location = New System.Drawing.Point(268, 63)
        YCTLabel.Name = "YCTLabel"
        YCTLabel.Size = New System.Drawing.Size(70, 13)
        YCTLabel.TabIndex = 164
        YCTLabel.Text = "YCT:"
        YCTLabel.AutoSize = False
        '
        'txtYCT
        '
        Me.txtYCT.Location = New System.Drawing.Point(340, 60)
        Me.txtYCT.Name = "txtYCT"
        Me.txtYCT.Size = New System.Drawing.Size(100, 20)
        Me.txtYCT.TabIndex = 165
        '
        'XCTLabel
        '
        XCTLabel.Location = New System.Drawing.Point(528, 63)
        XCTLabel.Name = "XCTLabel"
        XCTLabel.Size = New System.Drawing.Size(70, 13)
        XCTLabel.TabIndex = 166
        XCTLabel.Text = "XCT:"
        XCTLabel.AutoSize = False
        '
        'txtXCT
        '
        Me.txtXCT.Location = New System.Drawing.Point(600, 60)
        Me.txtXCT.Name = "txtXCT"
        Me.txtXCT.Size = New System.Drawing.Size(100, 20)
        Me.txtXCT.TabIndex = 167
        '
        'FWLabel
        '
        FWLabel.Location = New System.Drawing.Point(8, 89)
        FWLabel.Name = "FWLabel"
        FWLabel.Size = New System.Drawing.Size(70, 13)
        FWLabel.TabIndex = 168
        FWLabel.Text = "FW:"
        FWLabel.AutoSize = False
        '
        'txtFW
        '
        Me.txtFW.Location = New System.Drawing.Point(80, 86)
        Me.txtFW.Name = "txtFW"
        Me.txtFW.Size = New System.Drawing.Size(100, 20)
        Me.txtFW.TabIndex = 169
        '
        'ANGLLabel
        '
        ANGLLabel.Location = New System.Drawing.Point(268, 89)
        ANGLLabel.Name = "ANGLLabel"
        ANGLLabel.Size = New System.Drawing.Size(70, 13)
        ANGLLabel.TabIndex = 170
        ANGLLabel.Text = "ANGL:"
        ANGLLabel.AutoSize = False
        '
        'txtANGL
        '
        Me.txtANGL.Location = New System.Drawing.Point(340, 86)
        Me.txtANGL.Name = "txtANGL"
        Me.txtANGL.Size = New System.Drawing.Size(100, 20)
        Me.txtANGL.TabIndex = 171
        '
        'FLLabel
        '
        FLLabel.Location = New System.Drawing.Point(528, 89)
        FLLabel.Name = "FLLabel"
        FLLabel.Size = New System.Drawing.Size(70, 13)
        FLLabel.TabIndex = 172
        FLLabel.Text = "FL:"
        FLLabel.AutoSize = False
        '
        'txtFL
        '
        Me.txtFL.Location = New System.Drawing.Point(600, 86)
        Me.txtFL.Name = "txtFL"
        Me.txtFL.Size = New System.Drawing.Size(100, 20)
        Me.txtFL.TabIndex = 173
        '
        'AZMLabel
        '
        AZMLabel.Location = New System.Drawing.Point(8, 11)
        AZMLabel.Name = "AZMLabel"
        AZMLabel.Size = New System.Drawing.Size(70, 13)
        AZMLabel.TabIndex = 174
        AZMLabel.Text = "AZM:"
        AZMLabel.AutoSize = False
        '
        'txtAZM
        '
        Me.txtAZM.Location = New System.Drawing.Point(80, 8)
        Me.txtAZM.Name = "txtAZM"
        Me.txtAZM.Size = New System.Drawing.Size(100, 20)
        Me.txtAZM.TabIndex = 175
        '
        'SORDERLabel
        '
        SORDERLabel.Location = New System.Drawing.Point(268, 11)
        SORDERLabel.Name = "SORDERLabel"
        SORDERLabel.Size = New System.Drawing.Size(70, 13)
        SORDERLabel.TabIndex = 176
        SORDERLabel.Text = "SORDER:"
        SORDERLabel.AutoSize = False
        '
        'txtSORDER
        '
        Me.txtSORDER.Location = New System.Drawing.Point(340, 8)
        Me.txtSORDER.Name = "txtSORDER"
        Me.txtSORDER.Size = New System.Drawing.Size(100, 20)
        Me.txtSORDER.TabIndex = 177
        '
        'TITLELabel
        '
        TITLELabel.Location = New System.Drawing.Point(528, 11)
        TITLELabel.Name = "TITLELabel"
        TITLELabel.Size = New System.Drawing.Size(70, 13)
        TITLELabel.TabIndex = 178
        TITLELabel.Text = "TITLE:"
        TITLELabel.AutoSize = False
        '
        'txtTITLE
        '
        Me.txtTITLE.Location = New System.Drawing.Point(600, 8)
        Me.txtTITLE.Name = "txtTITLE"
        Me.txtTITLE.Size = New System.Drawing.Size(100, 20)
        Me.txtTITLE.TabIndex = 179
        '
        'IPTSLabel
        '
        IPTSLabel.Location = New System.Drawing.Point(8, 37)
        IPTSLabel.Name = "IPTSLabel"
        IPTSLabel.Size = New System.Drawing.Size(70, 13)
        IPTSLabel.TabIndex = 180
        IPTSLabel.Text = "IPTS:"
        IPTSLabel.AutoSize = False
        '
        'txtIPTS
        '
        Me.txtIPTS.Location = New System.Drawing.Point(80, 34)
        Me.txtIPTS.Name = "txtIPTS"
        Me.txtIPTS.Size = New System.Drawing.Size(100, 20)
        Me.txtIPTS.TabIndex = 181
        '
        'ISAOLabel
        '
        ISAOLabel.Location = New System.Drawing.Point(268, 37)
        ISAOLabel.Name = "ISAOLabel"
        ISAOLabel.Size = New System.Drawing.Size(70, 13)
        ISAOLabel.TabIndex = 182
        ISAOLabel.Text = "ISAO:"
        ISAOLabel.AutoSize = False
        '
        'txtISAO
        '
        Me.txtISAO.Location = New System.Drawing.Point(340, 34)
        Me.txtISAO.Name = "txtISAO"
        Me.txtISAO.Size = New System.Drawing.Size(100, 20)
        Me.txtISAO.TabIndex = 183
        '
        'SNOLabel
        '
        SNOLabel.Location = New System.Drawing.Point(528, 37)
        SNOLabel.Name = "SNOLabel"
        SNOLabel.Size = New System.Drawing.Size(70, 13)
        SNOLabel.TabIndex = 184
        SNOLabel.Text = "SNO:"
        SNOLabel.AutoSize = False
        '
        'txtSNO
        '
        Me.txtSNO.Location = New System.Drawing.Point(600, 34)
        Me.txtSNO.Name = "txtSNO"
        Me.txtSNO.Size = New System.Drawing.Size(100, 20)
        Me.txtSNO.TabIndex = 185
        '
        'STDOLabel
        '
        STDOLabel.Location = New System.Drawing.Point(8, 63)
        STDOLabel.Name = "STDOLabel"
        STDOLabel.Size = New System.Drawing.Size(70, 13)
        STDOLabel.TabIndex = 186
        STDOLabel.Text = "STDO:"
        STDOLabel.AutoSize = False
        '
        'txtSTDO
        '
        Me.txtSTDO.Location = New System.Drawing.Point(80, 60)
        Me.txtSTDO.Name = "txtSTDO"
        Me.txtSTDO.Size = New System.Drawing.Size(100, 20)
        Me.txtSTDO.TabIndex = 187
        '
        'IMWLabel
        '
        IMWLabel.Location = New System.Drawing.Point(268, 63)
        IMWLabel.Name = "IMWLabel"
        IMWLabel.Size = New System.Drawing.Size(70, 13)
        IMWLabel.TabIndex = 188
        IMWLabel.Text = "IMW:"
        IMWLabel.AutoSize = False
        '
        'txtIMW
        '
        Me.txtIMW.Location = New System.Drawing.Point(340, 60)
        Me.txtIMW.Name = "txtIMW"
        Me.txtIMW.Size = New System.Drawing.Size(100, 20)
        Me.txtIMW.TabIndex = 189
        '
        'RCHLLabel
        '
        RCHLLabel.Location = New System.Drawing.Point(528, 63)
        RCHLLabel.Name = "RCHLLabel"
        RCHLLabel.Size = New System.Drawing.Size(70, 13)
        RCHLLabel.TabIndex = 190
        RCHLLabel.Text = "RCHL:"
        RCHLLabel.AutoSize = False
        '
        'txtRCHL
        '
        Me.txtRCHL.Location = New System.Drawing.Point(600, 60)
        Me.txtRCHL.Name = "txtRCHL"
        Me.txtRCHL.Size = New System.Drawing.Size(100, 20)
        Me.txtRCHL.TabIndex = 191
        '
        'FFPQLabel
        '
        FFPQLabel.Location = New System.Drawing.Point(8, 89)
        FFPQLabel.Name = "FFPQLabel"
        FFPQLabel.Size = New System.Drawing.Size(70, 13)
        FFPQLabel.TabIndex = 192
        FFPQLabel.Text = "FFPQ:"
        FFPQLabel.AutoSize = False
        '
        'txtFFPQ
        '
        Me.txtFFPQ.Location = New System.Drawing.Point(80, 86)
        Me.txtFFPQ.Name = "txtFFPQ"
        Me.txtFFPQ.Size = New System.Drawing.Size(100, 20)
        Me.txtFFPQ.TabIndex = 193
        '
        'CHNLabel
        '
        CHNLabel.Location = New System.Drawing.Point(268, 89)
        CHNLabel.Name = "CHNLabel"
        CHNLabel.Size = New System.Drawing.Size(70, 13)
        CHNLabel.TabIndex = 194
        CHNLabel.Text = "CHN:"
        CHNLabel.AutoSize = False
        '
        'txtCHN
        '
        Me.txtCHN.Location = New System.Drawing.Point(340, 86)
        Me.txtCHN.Name = "txtCHN"
        Me.txtCHN.Size = New System.Drawing.Size(100, 20)
        Me.txtCHN.TabIndex = 195
        '
        'CHSLabel
        '
        CHSLabel.Location = New System.Drawing.Point(528, 89)
        CHSLabel.Name = "CHSLabel"
        CHSLabel.Size = New System.Drawing.Size(70, 13)
        CHSLabel.TabIndex = 196
        CHSLabel.Text = "CHS:"
        CHSLabel.AutoSize = False
        '
        'txtCHS
        '
        Me.txtCHS.Location = New System.Drawing.Point(600, 86)
        Me.txtCHS.Name = "txtCHS"
        Me.txtCHS.Size = New System.Drawing.Size(100, 20)
        Me.txtCHS.TabIndex = 197
        '
        'CHDLabel
        '
        CHDLabel.Location = New System.Drawing.Point(8, 11)
        CHDLabel.Name = "CHDLabel"
        CHDLabel.Size = New System.Drawing.Size(70, 13)
        CHDLabel.TabIndex = 198
        CHDLabel.Text = "CHD:"
        CHDLabel.AutoSize = False
        '
        'txtCHD
        '
        Me.txtCHD.Location = New System.Drawing.Point(80, 8)
        Me.txtCHD.Name = "txtCHD"
        Me.txtCHD.Size = New System.Drawing.Size(100, 20)
        Me.txtCHD.TabIndex = 199
        '
        'CHLLabel
        '
        CHLLabel.Location = New System.Drawing.Point(268, 11)
        CHLLabel.Name = "CHLLabel"
        CHLLabel.Size = New System.Drawing.Size(70, 13)
        CHLLabel.TabIndex = 200
        CHLLabel.Text = "CHL:"
        CHLLabel.AutoSize = False
        '
        'txtCHL
        '
        Me.txtCHL.Location = New System.Drawing.Point(340, 8)
        Me.txtCHL.Name = "txtCHL"
        Me.txtCHL.Size = New System.Drawing.Size(100, 20)
        Me.txtCHL.TabIndex = 201
        '
        'RFPLLabel
        '
        RFPLLabel.Location = New System.Drawing.Point(528, 11)
        RFPLLabel.Name = "RFPLLabel"
        RFPLLabel.Size = New System.Drawing.Size(70, 13)
        RFPLLabel.TabIndex = 202
        RFPLLabel.Text = "RFPL:"
        RFPLLabel.AutoSize = False
        '
        'txtRFPL
        '
        Me.txtRFPL.Location = New System.Drawing.Point(600, 8)
        Me.txtRFPL.Name = "txtRFPL"
        Me.txtRFPL.Size = New System.Drawing.Size(100, 20)
        Me.txtRFPL.TabIndex = 203
        '
        'RFPWLabel
        '
        RFPWLabel.Location = New System.Drawing.Point(8, 37)
        RFPWLabel.Name = "RFPWLabel"
        RFPWLabel.Size = New System.Drawing.Size(70, 13)
        RFPWLabel.TabIndex = 204
        RFPWLabel.Text = "RFPW:"
        RFPWLabel.AutoSize = False
        '
        'txtRFPW
        '
        Me.txtRFPW.Location = New System.Drawing.Point(80, 34)
        Me.txtRFPW.Name = "txtRFPW"
        Me.txtRFPW.Size = New System.Drawing.Size(100, 20)
        Me.txtRFPW.TabIndex = 205
        '
        'RCHKLabel
        '
        RCHKLabel.Location = New System.Drawing.Point(268, 37)
        RCHKLabel.Name = "RCHKLabel"
        RCHKLabel.Size = New System.Drawing.Size(70, 13)
        RCHKLabel.TabIndex = 206
        RCHKLabel.Text = "RCHK:"
        RCHKLabel.AutoSize = False
        '
        'txtRCHK
        '
        Me.txtRCHK.Location = New System.Drawing.Point(340, 34)
        Me.txtRCHK.Name = "txtRCHK"
        Me.txtRCHK.Size = New System.Drawing.Size(100, 20)
        Me.txtRCHK.TabIndex = 207
        '
        'RCHCLabel
        '
        RCHCLabel.Location = New System.Drawing.Point(528, 37)
        RCHCLabel.Name = "RCHCLabel"
        RCHCLabel.Size = New System.Drawing.Size(70, 13)
        RCHCLabel.TabIndex = 208
        RCHCLabel.Text = "RCHC:"
        RCHCLabel.AutoSize = False
        '
        'txtRCHC
        '
        Me.txtRCHC.Location = New System.Drawing.Point(600, 34)
        Me.txtRCHC.Name = "txtRCHC"
        Me.txtRCHC.Size = New System.Drawing.Size(100, 20)
        Me.txtRCHC.TabIndex = 209
        '
        'RCHNLabel
        '
        RCHNLabel.Location = New System.Drawing.Point(8, 63)
        RCHNLabel.Name = "RCHNLabel"
        RCHNLabel.Size = New System.Drawing.Size(70, 13)
        RCHNLabel.TabIndex = 210
        RCHNLabel.Text = "RCHN:"
        RCHNLabel.AutoSize = False
        '
        'txtRCHN
        '
        Me.txtRCHN.Location = New System.Drawing.Point(80, 60)
        Me.txtRCHN.Name = "txtRCHN"
        Me.txtRCHN.Size = New System.Drawing.Size(100, 20)
        Me.txtRCHN.TabIndex = 211
        '
        'RCHSLabel
        '
        RCHSLabel.Location = New System.Drawing.Point(268, 63)
        RCHSLabel.Name = "RCHSLabel"
        RCHSLabel.Size = New System.Drawing.Size(70, 13)
        RCHSLabel.TabIndex = 212
        RCHSLabel.Text = "RCHS:"
        RCHSLabel.AutoSize = False
        '
        'txtRCHS
        '
        Me.txtRCHS.Location = New System.Drawing.Point(340, 60)
        Me.txtRCHS.Name = "txtRCHS"
        Me.txtRCHS.Size = New System.Drawing.Size(100, 20)
        Me.txtRCHS.TabIndex = 213
        '
        'RCTWLabel
        '
        RCTWLabel.Location = New System.Drawing.Point(528, 63)
        RCTWLabel.Name = "RCTWLabel"
        RCTWLabel.Size = New System.Drawing.Size(70, 13)
        RCTWLabel.TabIndex = 214
        RCTWLabel.Text = "RCTW:"
        RCTWLabel.AutoSize = False
        '
        'txtRCTW
        '
        Me.txtRCTW.Location = New System.Drawing.Point(600, 60)
        Me.txtRCTW.Name = "txtRCTW"
        Me.txtRCTW.Size = New System.Drawing.Size(100, 20)
        Me.txtRCTW.TabIndex = 215
        '
        'RCBWLabel
        '
        RCBWLabel.Location = New System.Drawing.Point(8, 89)
        RCBWLabel.Name = "RCBWLabel"
        RCBWLabel.Size = New System.Drawing.Size(70, 13)
        RCBWLabel.TabIndex = 216
        RCBWLabel.Text = "RCBW:"
        RCBWLabel.AutoSize = False
        '
        'txtRCBW
        '
        Me.txtRCBW.Location = New System.Drawing.Point(80, 86)
        Me.txtRCBW.Name = "txtRCBW"
        Me.txtRCBW.Size = New System.Drawing.Size(100, 20)
        Me.txtRCBW.TabIndex = 217
        '
        'RCHDLabel
        '
        RCHDLabel.Location = New System.Drawing.Point(268, 89)
        RCHDLabel.Name = "RCHDLabel"
        RCHDLabel.Size = New System.Drawing.Size(70, 13)
        RCHDLabel.TabIndex = 218
        RCHDLabel.Text = "RCHD:"
        RCHDLabel.AutoSize = False
        '
        'txtRCHD
        '
        Me.txtRCHD.Location = New System.Drawing.Point(340, 86)
        Me.txtRCHD.Name = "txtRCHD"
        Me.txtRCHD.Size = New System.Drawing.Size(100, 20)
        Me.txtRCHD.TabIndex = 219
        '
        'PCOFLabel
        '
        PCOFLabel.Location = New System.Drawing.Point(528, 89)
        PCOFLabel.Name = "PCOFLabel"
        PCOFLabel.Size = New System.Drawing.Size(70, 13)
        PCOFLabel.TabIndex = 220
        PCOFLabel.Text = "PCOF:"
        PCOFLabel.AutoSize = False
        '
        'txtPCOF
        '
        Me.txtPCOF.Location = New System.Drawing.Point(600, 86)
        Me.txtPCOF.Name = "txtPCOF"
        Me.txtPCOF.Size = New System.Drawing.Size(100, 20)
        Me.txtPCOF.TabIndex = 221
        '
        'RSBDLabel
        '
        RSBDLabel.Location = New System.Drawing.Point(8, 11)
        RSBDLabel.Name = "RSBDLabel"
        RSBDLabel.Size = New System.Drawing.Size(70, 13)
        RSBDLabel.TabIndex = 222
        RSBDLabel.Text = "RSBD:"
        RSBDLabel.AutoSize = False
        '
        'txtRSBD
        '
        Me.txtRSBD.Location = New System.Drawing.Point(80, 8)
        Me.txtRSBD.Name = "txtRSBD"
        Me.txtRSBD.Size = New System.Drawing.Size(100, 20)
        Me.txtRSBD.TabIndex = 223
        '
        'RSDPLabel
        '
        RSDPLabel.Location = New System.Drawing.Point(268, 11)
        RSDPLabel.Name = "RSDPLabel"
        RSDPLabel.Size = New System.Drawing.Size(70, 13)
        RSDPLabel.TabIndex = 224
        RSDPLabel.Text = "RSDP:"
        RSDPLabel.AutoSize = False
        '
        'txtRSDP
        '
        Me.txtRSDP.Location = New System.Drawing.Point(340, 8)
        Me.txtRSDP.Name = "txtRSDP"
        Me.txtRSDP.Size = New System.Drawing.Size(100, 20)
        Me.txtRSDP.TabIndex = 225
        '
        'RSHCLabel
        '
        RSHCLabel.Location = New System.Drawing.Point(528, 11)
        RSHCLabel.Name = "RSHCLabel"
        RSHCLabel.Size = New System.Drawing.Size(70, 13)
        RSHCLabel.TabIndex = 226
        RSHCLabel.Text = "RSHC:"
        RSHCLabel.AutoSize = False
        '
        'txtRSHC
        '
        Me.txtRSHC.Location = New System.Drawing.Point(600, 8)
        Me.txtRSHC.Name = "txtRSHC"
        Me.txtRSHC.Size = New System.Drawing.Size(100, 20)
        Me.txtRSHC.TabIndex = 227
        '
        'RSYNLabel
        '
        RSYNLabel.Location = New System.Drawing.Point(8, 37)
        RSYNLabel.Name = "RSYNLabel"
        RSYNLabel.Size = New System.Drawing.Size(70, 13)
        RSYNLabel.TabIndex = 228
        RSYNLabel.Text = "RSYN:"
        RSYNLabel.AutoSize = False
        '
        'txtRSYN
        '
        Me.txtRSYN.Location = New System.Drawing.Point(80, 34)
        Me.txtRSYN.Name = "txtRSYN"
        Me.txtRSYN.Size = New System.Drawing.Size(100, 20)
        Me.txtRSYN.TabIndex = 229
        '
        'RSYSLabel
        '
        RSYSLabel.Location = New System.Drawing.Point(268, 37)
        RSYSLabel.Name = "RSYSLabel"
        RSYSLabel.Size = New System.Drawing.Size(70, 13)
        RSYSLabel.TabIndex = 230
        RSYSLabel.Text = "RSYS:"
        RSYSLabel.AutoSize = False
        '
        'txtRSYS
        '
        Me.txtRSYS.Location = New System.Drawing.Point(340, 34)
        Me.txtRSYS.Name = "txtRSYS"
        Me.txtRSYS.Size = New System.Drawing.Size(100, 20)
        Me.txtRSYS.TabIndex = 231
        '
        'RSRRLabel
        '
        RSRRLabel.Location = New System.Drawing.Point(528, 37)
        RSRRLabel.Name = "RSRRLabel"
        RSRRLabel.Size = New System.Drawing.Size(70, 13)
        RSRRLabel.TabIndex = 232
        RSRRLabel.Text = "RSRR:"
        RSRRLabel.AutoSize = False
        '
        'txtRSRR
        '
        Me.txtRSRR.Location = New System.Drawing.Point(600, 34)
        Me.txtRSRR.Name = "txtRSRR"
        Me.txtRSRR.Size = New System.Drawing.Size(100, 20)
        Me.txtRSRR.TabIndex = 233
        '
        'RSVLabel
        '
        RSVLabel.Location = New System.Drawing.Point(8, 63)
        RSVLabel.Name = "RSVLabel"
        RSVLabel.Size = New System.Drawing.Size(70, 13)
        RSVLabel.TabIndex = 234
        RSVLabel.Text = "RSV:"
        RSVLabel.AutoSize = False
        '
        'txtRSV
        '
        Me.txtRSV.Location = New System.Drawing.Point(80, 60)
        Me.txtRSV.Name = "txtRSV"
        Me.txtRSV.Size = New System.Drawing.Size(100, 20)
        Me.txtRSV.TabIndex = 235
        '
        'RSVPLabel
        '
        RSVPLabel.Location = New System.Drawing.Point(268, 63)
        RSVPLabel.Name = "RSVPLabel"
        RSVPLabel.Size = New System.Drawing.Size(70, 13)
        RSVPLabel.TabIndex = 236
        RSVPLabel.Text = "RSVP:"
        RSVPLabel.AutoSize = False
        '
        'txtRSVP
        '
        Me.txtRSVP.Location = New System.Drawing.Point(340, 60)
        Me.txtRSVP.Name = "txtRSVP"
        Me.txtRSVP.Size = New System.Drawing.Size(100, 20)
        Me.txtRSVP.TabIndex = 237
        '
        'Geometry
        '
        Me.Geometry.Location = New System.Drawing.Point(4, 22)
        Me.Geometry.Name = "Geometry"
        Me.Geometry.Size = New System.Drawing.Size(802, 128)
        Me.Geometry.TabIndex = 238
        Me.Geometry.Text = "Geometry"
        Me.Geometry.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(802, 128)
        Me.TabPage1.TabIndex = 239
        Me.TabPage1.Text = "Page 2"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(802, 128)
        Me.TabPage2.TabIndex = 240
        Me.TabPage2.Text = "Page 3"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(802, 128)
        Me.TabPage3.TabIndex = 241
        Me.TabPage3.Text = "Page 4"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(802, 128)
        Me.TabPage4.TabIndex = 242
        Me.TabPage4.Text = "Page 5"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(802, 128)
        Me.TabPage5.TabIndex = 243
        Me.TabPage5.Text = "Page 6"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(802, 128)
        Me.TabPage6.TabIndex = 244
        Me.TabPage6.Text = "Page 7"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(802, 128)
        Me.TabPage7.TabIndex = 245
        Me.TabPage7.Text = "Page 8"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(802, 128)
        Me.TabPage8.TabIndex = 246
        Me.TabPage8.Text = "Herds"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(170, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(810, 154)
        Me.TabControl1.TabIndex = 247
        '
        'lstHerds
        '
        Me.lstHerds.Location = New System.Drawing.Point(170, 500)
        Me.lstHerds.Name = "lstHerds"
        Me.lstHerds.Size = New System.Drawing.Size(200, 95)
        Me.lstHerds.TabIndex = 248
        Me.lstHerds.FormattingEnabled = True
        '
        'cmdAddHerd
        '
        Me.cmdAddHerd.Location = New System.Drawing.Point(376, 500)
        Me.cmdAddHerd.Name = "cmdAddHerd"
        Me.cmdAddHerd.Size = New System.Drawing.Size(90, 28)
        Me.cmdAddHerd.TabIndex = 249
        Me.cmdAddHerd.Text = "Add Herd"
        Me.cmdAddHerd.UseVisualStyleBackColor = True
        '
        'cmdDelHerd
        '
        Me.cmdDelHerd.Location = New System.Drawing.Point(376, 532)
        Me.cmdDelHerd.Name = "cmdDelHerd"
        Me.cmdDelHerd.Size = New System.Drawing.Size(90, 28)
        Me.cmdDelHerd.TabIndex = 250
        Me.cmdDelHerd.Text = "Delete Herd"
        Me.cmdDelHerd.UseVisualStyleBackColor = True
        '
        'dgHerds
        '
        Me.dgHerds.Location = New System.Drawing.Point(472, 500)
        Me.dgHerds.Name = "dgHerds"
        Me.dgHerds.Size = New System.Drawing.Size(300, 95)
        Me.dgHerds.TabIndex = 251
        Me.dgHerds.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HerdID, Me.GrazingLimit})
        Me.dgHerds.AllowUserToAddRows = False
        Me.HerdID.HeaderText = "Herd"
        Me.HerdID.Name = "HerdID"
        Me.GrazingLimit.HeaderText = "Grazing Limit"
        Me.GrazingLimit.Name = "GrazingLimit"
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(170, 604)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdEdit.TabIndex = 252
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(266, 604)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 28)
        Me.cmdSave.TabIndex = 253
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Location = New System.Drawing.Point(362, 604)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancelEdit.TabIndex = 254
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(458, 604)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancel.TabIndex = 255
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 640)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 13)
        Me.Label5.TabIndex = 256
        Me.Label5.Text = "Parameter Detail"
        Me.Label5.AutoSize = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(10, 656)
        Me.txtDef.Name = "txtDef"
        Me.txtDef.Size = New System.Drawing.Size(970, 70)
        Me.txtDef.TabIndex = 257
        Me.txtDef.Multiline = True
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.ReadOnly = True
        Me.GroupBox1.Controls.Add(Me.optCurrSub)
        Me.GroupBox1.Controls.Add(Me.optSelSub)
        Me.grpSelSubs.Controls.Add(Me.optSub)
        Me.grpSelSubs.Controls.Add(Me.optLu)
        Me.grpSelSubs.Controls.Add(Me.lstSelSubs)
        Me.Geometry.Controls.Add(RSAPLabel)
        Me.Geometry.Controls.Add(Me.txtRSAP)
        Me.Geometry.Controls.Add(RSEPLabel)
        Me.Geometry.Controls.Add(Me.txtRSEP)
        Me.Geometry.Controls.Add(RSVELabel)
        Me.Geometry.Controls.Add(Me.txtRSVE)
        Me.Geometry.Controls.Add(RSAELabel)
        Me.Geometry.Controls.Add(Me.txtRSAE)
        Me.Geometry.Controls.Add(RSEELabel)
        Me.Geometry.Controls.Add(Me.txtRSEE)
        Me.Geometry.Controls.Add(IFDLabel)
        Me.Geometry.Controls.Add(Me.cboIFD)
        Me.Geometry.Controls.Add(IRRLabel)
        Me.Geometry.Controls.Add(Me.cboIRR)
        Me.Geometry.Controls.Add(NIRRLabel)
        Me.Geometry.Controls.Add(Me.cboNIRR)
        Me.Geometry.Controls.Add(IRILabel)
        Me.Geometry.Controls.Add(Me.txtIRI)
        Me.Geometry.Controls.Add(ARMXLabel)
        Me.Geometry.Controls.Add(Me.txtARMX)
        Me.Geometry.Controls.Add(ARMNLabel)
        Me.Geometry.Controls.Add(Me.txtARMN)
        Me.Geometry.Controls.Add(VIMXLabel)
        Me.Geometry.Controls.Add(Me.txtVIMX)
        Me.TabPage1.Controls.Add(EFILabel)
        Me.TabPage1.Controls.Add(Me.txtEFI)
        Me.TabPage1.Controls.Add(BIRLabel)
        Me.TabPage1.Controls.Add(Me.txtBIR)
        Me.TabPage1.Controls.Add(LMLabel)
        Me.TabPage1.Controls.Add(Me.cboLM)
        Me.TabPage1.Controls.Add(IFALabel)
        Me.TabPage1.Controls.Add(Me.txtIFA)
        Me.TabPage1.Controls.Add(FDSFLabel)
        Me.TabPage1.Controls.Add(Me.txtFDSF)
        Me.TabPage1.Controls.Add(DRTLabel)
        Me.TabPage1.Controls.Add(Me.txtDRT)
        Me.TabPage1.Controls.Add(FMXLabel)
        Me.TabPage1.Controls.Add(Me.txtFMX)
        Me.TabPage1.Controls.Add(FNP4Label)
        Me.TabPage1.Controls.Add(Me.txtFNP4)
        Me.TabPage1.Controls.Add(BFTLabel)
        Me.TabPage1.Controls.Add(Me.txtBFT)
        Me.TabPage1.Controls.Add(FNP5Label)
        Me.TabPage1.Controls.Add(Me.txtFNP5)
        Me.TabPage1.Controls.Add(FNP2Label)
        Me.TabPage1.Controls.Add(Me.txtFNP2)
        Me.TabPage1.Controls.Add(SFLGLabel)
        Me.TabPage1.Controls.Add(Me.txtSFLG)
        Me.TabPage2.Controls.Add(SOLQLabel)
        Me.TabPage2.Controls.Add(Me.txtSOLQ)
        Me.TabPage2.Controls.Add(DDLGLabel)
        Me.TabPage2.Controls.Add(Me.txtDDLG)
        Me.TabPage2.Controls.Add(COWWLabel)
        Me.TabPage2.Controls.Add(Me.txtCOWW)
        Me.TabPage2.Controls.Add(VLGNLabel)
        Me.TabPage2.Controls.Add(Me.txtVLGN)
        Me.TabPage2.Controls.Add(DALGLabel)
        Me.TabPage2.Controls.Add(Me.txtDALG)
        Me.TabPage2.Controls.Add(PECLabel)
        Me.TabPage2.Controls.Add(Me.txtPEC)
        Me.TabPage2.Controls.Add(IFLSLabel)
        Me.TabPage2.Controls.Add(Me.cboIFLS)
        Me.TabPage2.Controls.Add(NVCNLabel)
        Me.TabPage2.Controls.Add(Me.cboNVCN)
        Me.TabPage2.Controls.Add(IDRLabel)
        Me.TabPage2.Controls.Add(Me.txtIDR)
        Me.TabPage2.Controls.Add(IAPLLabel)
        Me.TabPage2.Controls.Add(Me.txtIAPL)
        Me.TabPage2.Controls.Add(IOWLabel)
        Me.TabPage2.Controls.Add(Me.txtIOW)
        Me.TabPage2.Controls.Add(Me.cmdIOW)
        Me.TabPage2.Controls.Add(IOPSLabel)
        Me.TabPage2.Controls.Add(Me.txtIOPS)
        Me.TabPage2.Controls.Add(Me.cmdIOPS)
        Me.TabPage2.Controls.Add(Me.lblIOPS)
        Me.TabPage3.Controls.Add(IWTHLabel)
        Me.TabPage3.Controls.Add(Me.txtIWTH)
        Me.TabPage3.Controls.Add(Me.cmdIWTH)
        Me.TabPage3.Controls.Add(Me.lblIWTH)
        Me.TabPage3.Controls.Add(LUNSLabel)
        Me.TabPage3.Controls.Add(Me.txtLUNS)
        Me.TabPage3.Controls.Add(Me.cmdLUNS)
        Me.TabPage3.Controls.Add(Me.lblLUNS)
        Me.TabPage3.Controls.Add(IILabel)
        Me.TabPage3.Controls.Add(Me.txtII)
        Me.TabPage3.Controls.Add(Me.cmdII)
        Me.TabPage3.Controls.Add(IDF4Label)
        Me.TabPage3.Controls.Add(Me.txtIDF4)
        Me.TabPage3.Controls.Add(Me.cmdIDF4)
        Me.TabPage3.Controls.Add(Me.lblIDF4)
        Me.TabPage3.Controls.Add(IDF5Label)
        Me.TabPage3.Controls.Add(Me.txtIDF5)
        Me.TabPage3.Controls.Add(Me.cmdIDF5)
        Me.TabPage3.Controls.Add(Me.lblIDF5)
        Me.TabPage3.Controls.Add(IDF2Label)
        Me.TabPage3.Controls.Add(Me.txtIDF2)
        Me.TabPage3.Controls.Add(Me.cmdIDF2)
        Me.TabPage3.Controls.Add(Me.lblIDF2)
        Me.TabPage3.Controls.Add(IDF1Label)
        Me.TabPage3.Controls.Add(Me.txtIDF1)
        Me.TabPage3.Controls.Add(Me.cmdIDF1)
        Me.TabPage3.Controls.Add(Me.lblIDF1)
        Me.TabPage3.Controls.Add(SNAMLabel)
        Me.TabPage3.Controls.Add(Me.txtSNAM)
        Me.TabPage3.Controls.Add(INPSLabel)
        Me.TabPage3.Controls.Add(Me.txtINPS)
        Me.TabPage3.Controls.Add(LANDUSELabel)
        Me.TabPage3.Controls.Add(Me.txtLANDUSE)
        Me.TabPage3.Controls.Add(BCOFLabel)
        Me.TabPage3.Controls.Add(Me.txtBCOF)
        Me.TabPage3.Controls.Add(URBFLabel)
        Me.TabPage3.Controls.Add(Me.txtURBF)
        Me.TabPage4.Controls.Add(BFFLLabel)
        Me.TabPage4.Controls.Add(Me.txtBFFL)
        Me.TabPage4.Controls.Add(FPS1Label)
        Me.TabPage4.Controls.Add(Me.txtFPS1)
        Me.TabPage4.Controls.Add(WTMNLabel)
        Me.TabPage4.Controls.Add(Me.txtWTMN)
        Me.TabPage4.Controls.Add(WTMXLabel)
        Me.TabPage4.Controls.Add(Me.txtWTMX)
        Me.TabPage4.Controls.Add(WTBLLabel)
        Me.TabPage4.Controls.Add(Me.txtWTBL)
        Me.TabPage4.Controls.Add(GWSTLabel)
        Me.TabPage4.Controls.Add(Me.txtGWST)
        Me.TabPage4.Controls.Add(RFPKLabel)
        Me.TabPage4.Controls.Add(Me.txtRFPK)
        Me.TabPage4.Controls.Add(GWMXLabel)
        Me.TabPage4.Controls.Add(Me.txtGWMX)
        Me.TabPage4.Controls.Add(RFTTLabel)
        Me.TabPage4.Controls.Add(Me.txtRFTT)
        Me.TabPage4.Controls.Add(IRRWLabel)
        Me.TabPage4.Controls.Add(Me.txtIRRW)
        Me.TabPage4.Controls.Add(IRRSLabel)
        Me.TabPage4.Controls.Add(Me.txtIRRS)
        Me.TabPage4.Controls.Add(IDF3Label)
        Me.TabPage4.Controls.Add(Me.txtIDF3)
        Me.TabPage4.Controls.Add(Me.cmdIDF3)
        Me.TabPage4.Controls.Add(Me.lblIDF3)
        Me.TabPage5.Controls.Add(IDF6Label)
        Me.TabPage5.Controls.Add(Me.txtIDF6)
        Me.TabPage5.Controls.Add(Me.cmdIDF6)
        Me.TabPage5.Controls.Add(Me.lblIDF6)
        Me.TabPage5.Controls.Add(SAT1Label)
        Me.TabPage5.Controls.Add(Me.txtSAT1)
        Me.TabPage5.Controls.Add(UPNLabel)
        Me.TabPage5.Controls.Add(Me.txtUPN)
        Me.TabPage5.Controls.Add(SPLGLabel)
        Me.TabPage5.Controls.Add(Me.txtSPLG)
        Me.TabPage5.Controls.Add(SLPLabel)
        Me.TabPage5.Controls.Add(Me.txtSLP)
        Me.TabPage5.Controls.Add(SAELLabel)
        Me.TabPage5.Controls.Add(Me.txtSAEL)
        Me.TabPage5.Controls.Add(WSALabel)
        Me.TabPage5.Controls.Add(Me.txtWSA)
        Me.TabPage5.Controls.Add(YCTLabel)
        Me.TabPage5.Controls.Add(Me.txtYCT)
        Me.TabPage5.Controls.Add(XCTLabel)
        Me.TabPage5.Controls.Add(Me.txtXCT)
        Me.TabPage5.Controls.Add(FWLabel)
        Me.TabPage5.Controls.Add(Me.txtFW)
        Me.TabPage5.Controls.Add(ANGLLabel)
        Me.TabPage5.Controls.Add(Me.txtANGL)
        Me.TabPage5.Controls.Add(FLLabel)
        Me.TabPage5.Controls.Add(Me.txtFL)
        Me.TabPage6.Controls.Add(AZMLabel)
        Me.TabPage6.Controls.Add(Me.txtAZM)
        Me.TabPage6.Controls.Add(SORDERLabel)
        Me.TabPage6.Controls.Add(Me.txtSORDER)
        Me.TabPage6.Controls.Add(TITLELabel)
        Me.TabPage6.Controls.Add(Me.txtTITLE)
        Me.TabPage6.Controls.Add(IPTSLabel)
        Me.TabPage6.Controls.Add(Me.txtIPTS)
        Me.TabPage6.Controls.Add(ISAOLabel)
        Me.TabPage6.Controls.Add(Me.txtISAO)
        Me.TabPage6.Controls.Add(SNOLabel)
        Me.TabPage6.Controls.Add(Me.txtSNO)
        Me.TabPage6.Controls.Add(STDOLabel)
        Me.TabPage6.Controls.Add(Me.txtSTDO)
        Me.TabPage6.Controls.Add(IMWLabel)
        Me.TabPage6.Controls.Add(Me.txtIMW)
        Me.TabPage6.Controls.Add(RCHLLabel)
        Me.TabPage6.Controls.Add(Me.txtRCHL)
        Me.TabPage6.Controls.Add(FFPQLabel)
        Me.TabPage6.Controls.Add(Me.txtFFPQ)
        Me.TabPage6.Controls.Add(CHNLabel)
        Me.TabPage6.Controls.Add(Me.txtCHN)
        Me.TabPage6.Controls.Add(CHSLabel)
        Me.TabPage6.Controls.Add(Me.txtCHS)
        Me.TabPage7.Controls.Add(CHDLabel)
        Me.TabPage7.Controls.Add(Me.txtCHD)
        Me.TabPage7.Controls.Add(CHLLabel)
        Me.TabPage7.Controls.Add(Me.txtCHL)
        Me.TabPage7.Controls.Add(RFPLLabel)
        Me.TabPage7.Controls.Add(Me.txtRFPL)
        Me.TabPage7.Controls.Add(RFPWLabel)
        Me.TabPage7.Controls.Add(Me.txtRFPW)
        Me.TabPage7.Controls.Add(RCHKLabel)
        Me.TabPage7.Controls.Add(Me.txtRCHK)
        Me.TabPage7.Controls.Add(RCHCLabel)
        Me.TabPage7.Controls.Add(Me.txtRCHC)
        Me.TabPage7.Controls.Add(RCHNLabel)
        Me.TabPage7.Controls.Add(Me.txtRCHN)
        Me.TabPage7.Controls.Add(RCHSLabel)
        Me.TabPage7.Controls.Add(Me.txtRCHS)
        Me.TabPage7.Controls.Add(RCTWLabel)
        Me.TabPage7.Controls.Add(Me.txtRCTW)
        Me.TabPage7.Controls.Add(RCBWLabel)
        Me.TabPage7.Controls.Add(Me.txtRCBW)
        Me.TabPage7.Controls.Add(RCHDLabel)
        Me.TabPage7.Controls.Add(Me.txtRCHD)
        Me.TabPage7.Controls.Add(PCOFLabel)
        Me.TabPage7.Controls.Add(Me.txtPCOF)
        Me.TabPage8.Controls.Add(RSBDLabel)
        Me.TabPage8.Controls.Add(Me.txtRSBD)
        Me.TabPage8.Controls.Add(RSDPLabel)
        Me.TabPage8.Controls.Add(Me.txtRSDP)
        Me.TabPage8.Controls.Add(RSHCLabel)
        Me.TabPage8.Controls.Add(Me.txtRSHC)
        Me.TabPage8.Controls.Add(RSYNLabel)
        Me.TabPage8.Controls.Add(Me.txtRSYN)
        Me.TabPage8.Controls.Add(RSYSLabel)
        Me.TabPage8.Controls.Add(Me.txtRSYS)
        Me.TabPage8.Controls.Add(RSRRLabel)
        Me.TabPage8.Controls.Add(Me.txtRSRR)
        Me.TabPage8.Controls.Add(RSVLabel)
        Me.TabPage8.Controls.Add(Me.txtRSV)
        Me.TabPage8.Controls.Add(RSVPLabel)
        Me.TabPage8.Controls.Add(Me.txtRSVP)
        Me.TabControl1.Controls.Add(Me.Geometry)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        '
        'frmSubAreaEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 740)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboSite)
        Me.Controls.Add(Me.lstSNUM)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpSelSubs)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lstHerds)
        Me.Controls.Add(Me.cmdAddHerd)
        Me.Controls.Add(Me.cmdDelHerd)
        Me.Controls.Add(Me.dgHerds)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDef)
        Me.Name = "frmSubAreaEdit"
        Me.Text = "Edit APEX Subarea File"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
