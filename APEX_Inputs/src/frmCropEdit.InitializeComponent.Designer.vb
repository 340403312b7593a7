Partial Class frmCropEdit

    ''' <summary>
    ''' Creates the declared controls, each named as its field, in a plain layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BK2Label As System.Windows.Forms.Label
        Dim BK3Label As System.Windows.Forms.Label
        Dim BW1Label As System.Windows.Forms.Label
        Dim BW2Label As System.Windows.Forms.Label
        Dim BW3Label As System.Windows.Forms.Label
        Dim IDCLabel As System.Windows.Forms.Label
        Dim FRST1Label As System.Windows.Forms.Label
        Dim FRST2Label As System.Windows.Forms.Label
        Dim WAVPLabel As System.Windows.Forms.Label
        Dim VPTHLabel As System.Windows.Forms.Label
        Dim VPD2Label As System.Windows.Forms.Label
        Dim RWPC1Label As System.Windows.Forms.Label
        Dim RWPC2Label As System.Windows.Forms.Label
        Dim GMHULabel As System.Windows.Forms.Label
        Dim PPLP1Label As System.Windows.Forms.Label
        Dim PPLP2Label As System.Windows.Forms.Label
        Dim STX1Label As System.Windows.Forms.Label
        Dim STX2Label As System.Windows.Forms.Label
        Dim BLG1Label As System.Windows.Forms.Label
        Dim BLG2Label As System.Windows.Forms.Label
        Dim WUBLabel As System.Windows.Forms.Label
        Dim FTOLabel As System.Windows.Forms.Label
        Dim FLTLabel As System.Windows.Forms.Label
        Dim OPS_NAMELabel As System.Windows.Forms.Label
        Dim CNUMLabel As System.Windows.Forms.Label
        Dim CPNMLabel As System.Windows.Forms.Label
        Dim WALabel As System.Windows.Forms.Label
        Dim HILabel As System.Windows.Forms.Label
        Dim TOPLabel As System.Windows.Forms.Label
        Dim TBSLabel As System.Windows.Forms.Label
        Dim DMLALabel As System.Windows.Forms.Label
        Dim DLAILabel As System.Windows.Forms.Label
        Dim DLAP1Label As System.Windows.Forms.Label
        Dim DLAP2Label As System.Windows.Forms.Label
        Dim RLADLabel As System.Windows.Forms.Label
        Dim RBMDLabel As System.Windows.Forms.Label
        Dim ALTLabel As System.Windows.Forms.Label
        Dim GSILabel As System.Windows.Forms.Label
        Dim CAFLabel As System.Windows.Forms.Label
        Dim SDWLabel As System.Windows.Forms.Label
        Dim HMXLabel As System.Windows.Forms.Label
        Dim RDMXLabel As System.Windows.Forms.Label
        Dim WAC2Label As System.Windows.Forms.Label
        Dim CNYLabel As System.Windows.Forms.Label
        Dim CPYLabel As System.Windows.Forms.Label
        Dim CKYLabel As System.Windows.Forms.Label
        Dim WSYFLabel As System.Windows.Forms.Label
        Dim PSTLabel As System.Windows.Forms.Label
        Dim COSDLabel As System.Windows.Forms.Label
        Dim PRYGLabel As System.Windows.Forms.Label
        Dim PRYFLabel As System.Windows.Forms.Label
        Dim WCYLabel As System.Windows.Forms.Label
        Dim BN1Label As System.Windows.Forms.Label
        Dim BN2Label As System.Windows.Forms.Label
        Dim BN3Label As System.Windows.Forms.Label
        Dim BP1Label As System.Windows.Forms.Label
        Dim BP2Label As System.Windows.Forms.Label
        Dim BP3Label As System.Windows.Forms.Label
        Dim BK1Label As System.Windows.Forms.Label
        Me.lstCROPNAME = New System.Windows.Forms.ListBox
        Me.txtBK2 = New System.Windows.Forms.TextBox
        Me.txtBK3 = New System.Windows.Forms.TextBox
        Me.txtBW1 = New System.Windows.Forms.TextBox
        Me.txtBW2 = New System.Windows.Forms.TextBox
        Me.txtBW3 = New System.Windows.Forms.TextBox
        Me.txtIDC = New System.Windows.Forms.TextBox
        Me.txtFRST1 = New System.Windows.Forms.TextBox
        Me.txtFRST2 = New System.Windows.Forms.TextBox
        Me.txtWAVP = New System.Windows.Forms.TextBox
        Me.txtVPTH = New System.Windows.Forms.TextBox
        Me.txtVPD2 = New System.Windows.Forms.TextBox
        Me.txtRWPC1 = New System.Windows.Forms.TextBox
        Me.txtRWPC2 = New System.Windows.Forms.TextBox
        Me.txtGMHU = New System.Windows.Forms.TextBox
        Me.txtPPLP1 = New System.Windows.Forms.TextBox
        Me.txtPPLP2 = New System.Windows.Forms.TextBox
        Me.txtSTX1 = New System.Windows.Forms.TextBox
        Me.txtSTX2 = New System.Windows.Forms.TextBox
        Me.txtBLG1 = New System.Windows.Forms.TextBox
        Me.txtBLG2 = New System.Windows.Forms.TextBox
        Me.txtWUB = New System.Windows.Forms.TextBox
        Me.txtFTO = New System.Windows.Forms.TextBox
        Me.txtFLT = New System.Windows.Forms.TextBox
        Me.txtOPS_NAME = New System.Windows.Forms.TextBox
        Me.cmdOPS_NAME = New System.Windows.Forms.Button
        Me.txtCNUM = New System.Windows.Forms.TextBox
        Me.txtCPNM = New System.Windows.Forms.TextBox
        Me.txtWA = New System.Windows.Forms.TextBox
        Me.txtHI = New System.Windows.Forms.TextBox
        Me.txtTOP = New System.Windows.Forms.TextBox
        Me.txtTBS = New System.Windows.Forms.TextBox
        Me.txtDMLA = New System.Windows.Forms.TextBox
        Me.txtDLAI = New System.Windows.Forms.TextBox
        Me.txtDLAP1 = New System.Windows.Forms.TextBox
        Me.txtDLAP2 = New System.Windows.Forms.TextBox
        Me.txtRLAD = New System.Windows.Forms.TextBox
        Me.txtRBMD = New System.Windows.Forms.TextBox
        Me.txtALT = New System.Windows.Forms.TextBox
        Me.txtGSI = New System.Windows.Forms.TextBox
        Me.txtCAF = New System.Windows.Forms.TextBox
        Me.txtSDW = New System.Windows.Forms.TextBox
        Me.txtHMX = New System.Windows.Forms.TextBox
        Me.txtRDMX = New System.Windows.Forms.TextBox
        Me.txtWAC2 = New System.Windows.Forms.TextBox
        Me.txtCNY = New System.Windows.Forms.TextBox
        Me.txtCPY = New System.Windows.Forms.TextBox
        Me.txtCKY = New System.Windows.Forms.TextBox
        Me.txtWSYF = New System.Windows.Forms.TextBox
        Me.txtPST = New System.Windows.Forms.TextBox
        Me.txtCOSD = New System.Windows.Forms.TextBox
        Me.txtPRYG = New System.Windows.Forms.TextBox
        Me.txtPRYF = New System.Windows.Forms.TextBox
        Me.txtWCY = New System.Windows.Forms.TextBox
        Me.txtBN1 = New System.Windows.Forms.TextBox
        Me.txtBN2 = New System.Windows.Forms.TextBox
        Me.txtBN3 = New System.Windows.Forms.TextBox
        Me.txtBP1 = New System.Windows.Forms.TextBox
        Me.txtBP2 = New System.Windows.Forms.TextBox
        Me.txtBP3 = New System.Windows.Forms.TextBox
        Me.txtBK1 = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        BK2Label = New System.Windows.Forms.Label
        BK3Label = New System.Windows.Forms.Label
        BW1Label = New System.Windows.Forms.Label
        BW2Label = New System.Windows.Forms.Label
        BW3Label = New System.Windows.Forms.Label
        IDCLabel = New System.Windows.Forms.Label
        FRST1Label = New System.Windows.Forms.Label
        FRST2Label = New System.Windows.Forms.Label
        WAVPLabel = New System.Windows.Forms.Label
        VPTHLabel = New System.Windows.Forms.Label
        VPD2Label = New System.Windows.Forms.Label
        RWPC1Label = New System.Windows.Forms.Label
        RWPC2Label = New System.Windows.Forms.Label
        GMHULabel = New System.Windows.Forms.Label
        PPLP1Label = New System.Windows.Forms.Label
        PPLP2Label = New System.Windows.Forms.Label
        STX1Label = New System.Windows.Forms.Label
        STX2Label = New System.Windows.Forms.Label
        BLG1Label = New System.Windows.Forms.Label
        BLG2Label = New System.Windows.Forms.Label
        WUBLabel = New System.Windows.Forms.Label
        FTOLabel = New System.Windows.Forms.Label
        FLTLabel = New System.Windows.Forms.Label
        OPS_NAMELabel = New System.Windows.Forms.Label
        CNUMLabel = New System.Windows.Forms.Label
        CPNMLabel = New System.Windows.Forms.Label
        WALabel = New System.Windows.Forms.Label
        HILabel = New System.Windows.Forms.Label
        TOPLabel = New System.Windows.Forms.Label
        TBSLabel = New System.Windows.Forms.Label
        DMLALabel = New System.Windows.Forms.Label
        DLAILabel = New System.Windows.Forms.Label
        DLAP1Label = New System.Windows.Forms.Label
        DLAP2Label = New System.Windows.Forms.Label
        RLADLabel = New System.Windows.Forms.Label
        RBMDLabel = New System.Windows.Forms.Label
        ALTLabel = New System.Windows.Forms.Label
        GSILabel = New System.Windows.Forms.Label
        CAFLabel = New System.Windows.Forms.Label
        SDWLabel = New System.Windows.Forms.Label
        HMXLabel = New System.Windows.Forms.Label
        RDMXLabel = New System.Windows.Forms.Label
        WAC2Label = New System.Windows.Forms.Label
        CNYLabel = New System.Windows.Forms.Label
        CPYLabel = New System.Windows.Forms.Label
        CKYLabel = New System.Windows.Forms.Label
        WSYFLabel = New System.Windows.Forms.Label
        PSTLabel = New System.Windows.Forms.Label
        COSDLabel = New System.Windows.Forms.Label
        PRYGLabel = New System.Windows.Forms.Label
        PRYFLabel = New System.Windows.Forms.Label
        WCYLabel = New System.Windows.Forms.Label
        BN1Label = New System.Windows.Forms.Label
        BN2Label = New System.Windows.Forms.Label
        BN3Label = New System.Windows.Forms.Label
        BP1Label = New System.Windows.Forms.Label
        BP2Label = New System.Windows.Forms.Label
        BP3Label = New System.Windows.Forms.Label
        BK1Label = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lstCROPNAME
        '
        Me.lstCROPNAME.Location = New System.Drawing.Point(10, 10)
        Me.lstCROPNAME.Name = "lstCROPNAME"
        Me.lstCROPNAME.Size = New System.Drawing.Size(150, 420)
        Me.lstCROPNAME.TabIndex = 0
        Me.lstCROPNAME.FormattingEnabled = True
        '
        'BK2Label
        '
        BK2Label.Location = New System.Drawing.Point(170, 13)
        BK2Label.Name = "BK2Label"
        BK2Label.Size = New System.Drawing.Size(70, 13)
        BK2Label.TabIndex = 1
        BK2Label.Text = "BK2:"
        BK2Label.AutoSize = False
        '
        'txtBK2
        '
        Me.txtBK2.Location = New System.Drawing.Point(242, 10)
        Me.txtBK2.Name = "txtBK2"
        Me.txtBK2.Size = New System.Drawing.Size(100, 20)
        Me.txtBK2.TabIndex = 2
        '
        'BK3Label
        '
        BK3Label.Location = New System.Drawing.Point(430, 13)
        BK3Label.Name = "BK3Label"
        BK3Label.Size = New System.Drawing.Size(70, 13)
        BK3Label.TabIndex = 3
        BK3Label.Text = "BK3:"
        BK3Label.AutoSize = False
        '
        'txtBK3
        '
        Me.txtBK3.Location = New System.Drawing.Point(502, 10)
        Me.txtBK3.Name = "txtBK3"
        Me.txtBK3.Size = New System.Drawing.Size(100, 20)
        Me.txtBK3.TabIndex = 4
        '
        'BW1Label
        '
        BW1Label.Location = New System.Drawing.Point(690, 13)
        BW1Label.Name = "BW1Label"
        BW1Label.Size = New System.Drawing.Size(70, 13)
        BW1Label.TabIndex = 5
        BW1Label.Text = "BW1:"
        BW1Label.AutoSize = False
        '
        'txtBW1
        '
        Me.txtBW1.Location = New System.Drawing.Point(762, 10)
        Me.txtBW1.Name = "txtBW1"
        Me.txtBW1.Size = New System.Drawing.Size(100, 20)
        Me.txtBW1.TabIndex = 6
        '
        'BW2Label
        '
        BW2Label.Location = New System.Drawing.Point(950, 13)
        BW2Label.Name = "BW2Label"
        BW2Label.Size = New System.Drawing.Size(70, 13)
        BW2Label.TabIndex = 7
        BW2Label.Text = "BW2:"
        BW2Label.AutoSize = False
        '
        'txtBW2
        '
        Me.txtBW2.Location = New System.Drawing.Point(1022, 10)
        Me.txtBW2.Name = "txtBW2"
        Me.txtBW2.Size = New System.Drawing.Size(100, 20)
        Me.txtBW2.TabIndex = 8
        '
        'BW3Label
        '
        BW3Label.Location = New System.Drawing.Point(1210, 13)
        BW3Label.Name = "BW3Label"
        BW3Label.Size = New System.Drawing.Size(70, 13)
        BW3Label.TabIndex = 9
        BW3Label.Text = "BW3:"
        BW3Label.AutoSize = False
        '
        'txtBW3
        '
        Me.txtBW3.Location = New System.Drawing.Point(1282, 10)
        Me.txtBW3.Name = "txtBW3"
        Me.txtBW3.Size = New System.Drawing.Size(100, 20)
        Me.txtBW3.TabIndex = 10
        '
        'IDCLabel
        '
        IDCLabel.Location = New System.Drawing.Point(170, 39)
        IDCLabel.Name = "IDCLabel"
        IDCLabel.Size = New System.Drawing.Size(70, 13)
        IDCLabel.TabIndex = 11
        IDCLabel.Text = "IDC:"
        IDCLabel.AutoSize = False
        '
        'txtIDC
        '
        Me.txtIDC.Location = New System.Drawing.Point(242, 36)
        Me.txtIDC.Name = "txtIDC"
        Me.txtIDC.Size = New System.Drawing.Size(100, 20)
        Me.txtIDC.TabIndex = 12
        '
        'FRST1Label
        '
        FRST1Label.Location = New System.Drawing.Point(430, 39)
        FRST1Label.Name = "FRST1Label"
        FRST1Label.Size = New System.Drawing.Size(70, 13)
        FRST1Label.TabIndex = 13
        FRST1Label.Text = "FRST1:"
        FRST1Label.AutoSize = False
        '
        'txtFRST1
        '
        Me.txtFRST1.Location = New System.Drawing.Point(502, 36)
        Me.txtFRST1.Name = "txtFRST1"
        Me.txtFRST1.Size = New System.Drawing.Size(100, 20)
        Me.txtFRST1.TabIndex = 14
        '
        'FRST2Label
        '
        FRST2Label.Location = New System.Drawing.Point(690, 39)
        FRST2Label.Name = "FRST2Label"
        FRST2Label.Size = New System.Drawing.Size(70, 13)
        FRST2Label.TabIndex = 15
        FRST2Label.Text = "FRST2:"
        FRST2Label.AutoSize = False
        '
        'txtFRST2
        '
        Me.txtFRST2.Location = New System.Drawing.Point(762, 36)
        Me.txtFRST2.Name = "txtFRST2"
        Me.txtFRST2.Size = New System.Drawing.Size(100, 20)
        Me.txtFRST2.TabIndex = 16
        '
        'WAVPLabel
        '
        WAVPLabel.Location = New System.Drawing.Point(950, 39)
        WAVPLabel.Name = "WAVPLabel"
        WAVPLabel.Size = New System.Drawing.Size(70, 13)
        WAVPLabel.TabIndex = 17
        WAVPLabel.Text = "WAVP:"
        WAVPLabel.AutoSize = False
        '
        'txtWAVP
        '
        Me.txtWAVP.Location = New System.Drawing.Point(1022, 36)
        Me.txtWAVP.Name = "txtWAVP"
        Me.txtWAVP.Size = New System.Drawing.Size(100, 20)
        Me.txtWAVP.TabIndex = 18
        '
        'VPTHLabel
        '
        VPTHLabel.Location = New System.Drawing.Point(1210, 39)
        VPTHLabel.Name = "VPTHLabel"
        VPTHLabel.Size = New System.Drawing.Size(70, 13)
        VPTHLabel.TabIndex = 19
        VPTHLabel.Text = "VPTH:"
        VPTHLabel.AutoSize = False
        '
        'txtVPTH
        '
        Me.txtVPTH.Location = New System.Drawing.Point(1282, 36)
        Me.txtVPTH.Name = "txtVPTH"
        Me.txtVPTH.Size = New System.Drawing.Size(100, 20)
        Me.txtVPTH.TabIndex = 20
        '
        'VPD2Label
        '
        VPD2Label.Location = New System.Drawing.Point(170, 65)
        VPD2Label.Name = "VPD2Label"
        VPD2Label.Size = New System.Drawing.Size(70, 13)
        VPD2Label.TabIndex = 21
        VPD2Label.Text = "VPD2:"
        VPD2Label.AutoSize = False
        '
        'txtVPD2
        '
        Me.txtVPD2.Location = New System.Drawing.Point(242, 62)
        Me.txtVPD2.Name = "txtVPD2"
        Me.txtVPD2.Size = New System.Drawing.Size(100, 20)
        Me.txtVPD2.TabIndex = 22
        '
        'RWPC1Label
        '
        RWPC1Label.Location = New System.Drawing.Point(430, 65)
        RWPC1Label.Name = "RWPC1Label"
        RWPC1Label.Size = New System.Drawing.Size(70, 13)
        RWPC1Label.TabIndex = 23
        RWPC1Label.Text = "RWPC1:"
        RWPC1Label.AutoSize = False
        '
        'txtRWPC1
        '
        Me.txtRWPC1.Location = New System.Drawing.Point(502, 62)
        Me.txtRWPC1.Name = "txtRWPC1"
        Me.txtRWPC1.Size = New System.Drawing.Size(100, 20)
        Me.txtRWPC1.TabIndex = 24
        '
        'RWPC2Label
        '
        RWPC2Label.Location = New System.Drawing.Point(690, 65)
        RWPC2Label.Name = "RWPC2Label"
        RWPC2Label.Size = New System.Drawing.Size(70, 13)
        RWPC2Label.TabIndex = 25
        RWPC2Label.Text = "RWPC2:"
        RWPC2Label.AutoSize = False
        '
        'txtRWPC2
        '
        Me.txtRWPC2.Location = New System.Drawing.Point(762, 62)
        Me.txtRWPC2.Name = "txtRWPC2"
        Me.txtRWPC2.Size = New System.Drawing.Size(100, 20)
        Me.txtRWPC2.TabIndex = 26
        '
        'GMHULabel
        '
        GMHULabel.Location = New System.Drawing.Point(950, 65)
        GMHULabel.Name = "GMHULabel"
        GMHULabel.Size = New System.Drawing.Size(70, 13)
        GMHULabel.TabIndex = 27
        GMHULabel.Text = "GMHU:"
        GMHULabel.AutoSize = False
        '
        'txtGMHU
        '
        Me.txtGMHU.Location = New System.Drawing.Point(1022, 62)
        Me.txtGMHU.Name = "txtGMHU"
        Me.txtGMHU.Size = New System.Drawing.Size(100, 20)
        Me.txtGMHU.TabIndex = 28
        '
        'PPLP1Label
        '
        PPLP1Label.Location = New System.Drawing.Point(1210, 65)
        PPLP1Label.Name = "PPLP1Label"
        PPLP1Label.Size = New System.Drawing.Size(70, 13)
        PPLP1Label.TabIndex = 29
        PPLP1Label.Text = "PPLP1:"
        PPLP1Label.AutoSize = False
        '
        'txtPPLP1
        '
        Me.txtPPLP1.Location = New System.Drawing.Point(1282, 62)
        Me.txtPPLP1.Name = "txtPPLP1"
        Me.txtPPLP1.Size = New System.Drawing.Size(100, 20)
        Me.txtPPLP1.TabIndex = 30
        '
        'PPLP2Label
        '
        PPLP2Label.Location = New System.Drawing.Point(170, 91)
        PPLP2Label.Name = "PPLP2Label"
        PPLP2Label.Size = New System.Drawing.Size(70, 13)
        PPLP2Label.TabIndex = 31
        PPLP2Label.Text = "PPLP2:"
        PPLP2Label.AutoSize = False
        '
        'txtPPLP2
        '
        Me.txtPPLP2.Location = New System.Drawing.Point(242, 88)
        Me.txtPPLP2.Name = "txtPPLP2"
        Me.txtPPLP2.Size = New System.Drawing.Size(100, 20)
        Me.txtPPLP2.TabIndex = 32
        '
        'STX1Label
        '
        STX1Label.Location = New System.Drawing.Point(430, 91)
        STX1Label.Name = "STX1Label"
        STX1Label.Size = New System.Drawing.Size(70, 13)
        STX1Label.TabIndex = 33
        STX1Label.Text = "STX1:"
        STX1Label.AutoSize = False
        '
        'txtSTX1
        '
        Me.txtSTX1.Location = New System.Drawing.Point(502, 88)
        Me.txtSTX1.Name = "txtSTX1"
        Me.txtSTX1.Size = New System.Drawing.Size(100, 20)
        Me.txtSTX1.TabIndex = 34
        '
        'STX2Label
        '
        STX2Label.Location = New System.Drawing.Point(690, 91)
        STX2Label.Name = "STX2Label"
        STX2Label.Size = New System.Drawing.Size(70, 13)
        STX2Label.TabIndex = 35
        STX2Label.Text = "STX2:"
        STX2Label.AutoSize = False
        '
        'txtSTX2
        '
        Me.txtSTX2.Location = New System.Drawing.Point(762, 88)
        Me.txtSTX2.Name = "txtSTX2"
        Me.txtSTX2.Size = New System.Drawing.Size(100, 20)
        Me.txtSTX2.TabIndex = 36
        '
        'BLG1Label
        '
        BLG1Label.Location = New System.Drawing.Point(950, 91)
        BLG1Label.Name = "BLG1Label"
        BLG1Label.Size = New System.Drawing.Size(70, 13)
        BLG1Label.TabIndex = 37
        BLG1Label.Text = "BLG1:"
        BLG1Label.AutoSize = False
        '
        'txtBLG1
        '
        Me.txtBLG1.Location = New System.Drawing.Point(1022, 88)
        Me.txtBLG1.Name = "txtBLG1"
        Me.txtBLG1.Size = New System.Drawing.Size(100, 20)
        Me.txtBLG1.TabIndex = 38
        '
        'BLG2Label
        '
        BLG2Label.Location = New System.Drawing.Point(1210, 91)
        BLG2Label.Name = "BLG2Label"
        BLG2Label.Size = New System.Drawing.Size(70, 13)
        BLG2Label.TabIndex = 39
        BLG2Label.Text = "BLG2:"
        BLG2Label.AutoSize = False
        '
        'txtBLG2
        '
        Me.txtBLG2.Location = New System.Drawing.Point(1282, 88)
        Me.txtBLG2.Name = "txtBLG2"
        Me.txtBLG2.Size = New System.Drawing.Size(100, 20)
        Me.txtBLG2.TabIndex = 40
        '
        'WUBLabel
        '
        WUBLabel.Location = New System.Drawing.Point(170, 117)
        WUBLabel.Name = "WUBLabel"
        WUBLabel.Size = New System.Drawing.Size(70, 13)
        WUBLabel.TabIndex = 41
        WUBLabel.Text = "WUB:"
        WUBLabel.AutoSize = False
        '
        'txtWUB
        '
        Me.txtWUB.Location = New System.Drawing.Point(242, 114)
        Me.txtWUB.Name = "txtWUB"
        Me.txtWUB.Size = New System.Drawing.Size(100, 20)
        Me.txtWUB.TabIndex = 42
        '
        'FTOLabel
        '
        FTOLabel.Location = New System.Drawing.Point(430, 117)
        FTOLabel.Name = "FTOLabel"
        FTOLabel.Size = New System.Drawing.Size(70, 13)
        FTOLabel.TabIndex = 43
        FTOLabel.Text = "FTO:"
        FTOLabel.AutoSize = False
        '
        'txtFTO
        '
        Me.txtFTO.Location = New System.Drawing.Point(502, 114)
        Me.txtFTO.Name = "txtFTO"
        Me.txtFTO.Size = New System.Drawing.Size(100, 20)
        Me.txtFTO.TabIndex = 44
        '
        'FLTLabel
        '
        FLTLabel.Location = New System.Drawing.Point(690, 117)
        FLTLabel.Name = "FLTLabel"
        FLTLabel.Size = New System.Drawing.Size(70, 13)
        FLTLabel.TabIndex = 45
        FLTLabel.Text = "FLT:"
        FLTLabel.AutoSize = False
        '
        'txtFLT
        '
        Me.txtFLT.Location = New System.Drawing.Point(762, 114)
        Me.txtFLT.Name = "txtFLT"
        Me.txtFLT.Size = New System.Drawing.Size(100, 20)
        Me.txtFLT.TabIndex = 46
        '
        'OPS_NAMELabel
        '
        OPS_NAMELabel.Location = New System.Drawing.Point(950, 117)
        OPS_NAMELabel.Name = "OPS_NAMELabel"
        OPS_NAMELabel.Size = New System.Drawing.Size(70, 13)
        OPS_NAMELabel.TabIndex = 47
        OPS_NAMELabel.Text = "OPS_NAME:"
        OPS_NAMELabel.AutoSize = False
        '
        'txtOPS_NAME
        '
        Me.txtOPS_NAME.Location = New System.Drawing.Point(1022, 114)
        Me.txtOPS_NAME.Name = "txtOPS_NAME"
        Me.txtOPS_NAME.Size = New System.Drawing.Size(100, 20)
        Me.txtOPS_NAME.TabIndex = 48
        '
        'cmdOPS_NAME
        '
        Me.cmdOPS_NAME.Location = New System.Drawing.Point(1126, 113)
        Me.cmdOPS_NAME.Name = "cmdOPS_NAME"
        Me.cmdOPS_NAME.Size = New System.Drawing.Size(30, 22)
        Me.cmdOPS_NAME.TabIndex = 49
        Me.cmdOPS_NAME.Text = "..."
        Me.cmdOPS_NAME.UseVisualStyleBackColor = True
        '
        'CNUMLabel
        '
        CNUMLabel.Location = New System.Drawing.Point(1210, 117)
        CNUMLabel.Name = "CNUMLabel"
        CNUMLabel.Size = New System.Drawing.Size(70, 13)
        CNUMLabel.TabIndex = 50
        CNUMLabel.Text = "CNUM:"
        CNUMLabel.AutoSize = False
        '
        'txtCNUM
        '
        Me.txtCNUM.Location = New System.Drawing.Point(1282, 114)
        Me.txtCNUM.Name = "txtCNUM"
        Me.txtCNUM.Size = New System.Drawing.Size(100, 20)
        Me.txtCNUM.TabIndex = 51
        '
        'CPNMLabel
        '
        CPNMLabel.Location = New System.Drawing.Point(170, 143)
        CPNMLabel.Name = "CPNMLabel"
        CPNMLabel.Size = New System.Drawing.Size(70, 13)
        CPNMLabel.TabIndex = 52
        CPNMLabel.Text = "CPNM:"
        CPNMLabel.AutoSize = False
        '
        'txtCPNM
        '
        Me.txtCPNM.Location = New System.Drawing.Point(242, 140)
        Me.txtCPNM.Name = "txtCPNM"
        Me.txtCPNM.Size = New System.Drawing.Size(100, 20)
        Me.txtCPNM.TabIndex = 53
        '
        'WALabel
        '
        WALabel.Location = New System.Drawing.Point(430, 143)
        WALabel.Name = "WALabel"
        WALabel.Size = New System.Drawing.Size(70, 13)
        WALabel.TabIndex = 54
        WALabel.Text = "WA:"
        WALabel.AutoSize = False
        '
        'txtWA
        '
        Me.txtWA.Location = New System.Drawing.Point(502, 140)
        Me.txtWA.Name = "txtWA"
        Me.txtWA.Size = New System.Drawing.Size(100, 20)
        Me.txtWA.TabIndex = 55
        '
        'HILabel
        '
        HILabel.Location = New System.Drawing.Point(690, 143)
        HILabel.Name = "HILabel"
        HILabel.Size = New System.Drawing.Size(70, 13)
        HILabel.TabIndex = 56
        HILabel.Text = "HI:"
        HILabel.AutoSize = False
        '
        'txtHI
        '
        Me.txtHI.Location = New System.Drawing.Point(762, 140)
        Me.txtHI.Name = "txtHI"
        Me.txtHI.Size = New System.Drawing.Size(100, 20)
        Me.txtHI.TabIndex = 57
        '
        'TOPLabel
        '
        TOPLabel.Location = New System.Drawing.Point(950, 143)
        TOPLabel.Name = "TOPLabel"
        TOPLabel.Size = New System.Drawing.Size(70, 13)
        TOPLabel.TabIndex = 58
        TOPLabel.Text = "TOP:"
        TOPLabel.AutoSize = False
        '
        'txtTOP
        '
        Me.txtTOP.Location = New System.Drawing.Point(1022, 140)
        Me.txtTOP.Name = "txtTOP"
        Me.txtTOP.Size = New System.Drawing.Size(100, 20)
        Me.txtTOP.TabIndex = 59
        '
        'TBSLabel
        '
        TBSLabel.Location = New System.Drawing.Point(1210, 143)
        TBSLabel.Name = "TBSLabel"
        TBSLabel.Size = New System.Drawing.Size(70, 13)
        TBSLabel.TabIndex = 60
        TBSLabel.Text = "TBS:"
        TBSLabel.AutoSize = False
        '
        'txtTBS
        '
        Me.txtTBS.Location = New System.Drawing.Point(1282, 140)
        Me.txtTBS.Name = "txtTBS"
        Me.txtTBS.Size = New System.Drawing.Size(100, 20)
        Me.txtTBS.TabIndex = 61
        '
        'DMLALabel
        '
        DMLALabel.Location = New System.Drawing.Point(170, 169)
        DMLALabel.Name = "DMLALabel"
        DMLALabel.Size = New System.Drawing.Size(70, 13)
        DMLALabel.TabIndex = 62
        DMLALabel.Text = "DMLA:"
        DMLALabel.AutoSize = False
        '
        'txtDMLA
        '
        Me.txtDMLA.Location = New System.Drawing.Point(242, 166)
        Me.txtDMLA.Name = "txtDMLA"
        Me.txtDMLA.Size = New System.Drawing.Size(100, 20)
        Me.txtDMLA.TabIndex = 63
        '
        'DLAILabel
        '
        DLAILabel.Location = New System.Drawing.Point(430, 169)
        DLAILabel.Name = "DLAILabel"
        DLAILabel.Size = New System.Drawing.Size(70, 13)
        DLAILabel.TabIndex = 64
        DLAILabel.Text = "DLAI:"
        DLAILabel.AutoSize = False
        '
        'txtDLAI
        '
        Me.txtDLAI.Location = New System.Drawing.Point(502, 166)
        Me.txtDLAI.Name = "txtDLAI"
        Me.txtDLAI.Size = New System.Drawing.Size(100, 20)
        Me.txtDLAI.TabIndex = 65
        '
        'DLAP1Label
        '
        DLAP1Label.Location = New System.Drawing.Point(690, 169)
        DLAP1Label.Name = "DLAP1Label"
        DLAP1Label.Size = New System.Drawing.Size(70, 13)
        DLAP1Label.TabIndex = 66
        DLAP1Label.Text = "DLAP1:"
        DLAP1Label.AutoSize = False
        '
        'txtDLAP1
        '
        Me.txtDLAP1.Location = New System.Drawing.Point(762, 166)
        Me.txtDLAP1.Name = "txtDLAP1"
        Me.txtDLAP1.Size = New System.Drawing.Size(100, 20)
        Me.txtDLAP1.TabIndex = 67
        '
        'DLAP2Label
        '
        DLAP2Label.Location = New System.Drawing.Point(950, 169)
        DLAP2Label.Name = "DLAP2Label"
        DLAP2Label.Size = New System.Drawing.Size(70, 13)
        DLAP2Label.TabIndex = 68
        DLAP2Label.Text = "DLAP2:"
        DLAP2Label.AutoSize = False
        '
        'txtDLAP2
        '
        Me.txtDLAP2.Location = New System.Drawing.Point(1022, 166)
        Me.txtDLAP2.Name = "txtDLAP2"
        Me.txtDLAP2.Size = New System.Drawing.Size(100, 20)
        Me.txtDLAP2.TabIndex = 69
        '
        'RLADLabel
        '
        RLADLabel.Location = New System.Drawing.Point(1210, 169)
        RLADLabel.Name = "RLADLabel"
        RLADLabel.Size = New System.Drawing.Size(70, 13)
        RLADLabel.TabIndex = 70
        RLADLabel.Text = "RLAD:"
        RLADLabel.AutoSize = False
        '
        'txtRLAD
        '
        Me.txtRLAD.Location = New System.Drawing.Point(1282, 166)
        Me.txtRLAD.Name = "txtRLAD"
        Me.txtRLAD.Size = New System.Drawing.Size(100, 20)
        Me.txtRLAD.TabIndex = 71
        '
        'RBMDLabel
        '
        RBMDLabel.Location = New System.Drawing.Point(170, 195)
        RBMDLabel.Name = "RBMDLabel"
        RBMDLabel.Size = New System.Drawing.Size(70, 13)
        RBMDLabel.TabIndex = 72
        RBMDLabel.Text = "RBMD:"
        RBMDLabel.AutoSize = False
        '
        'txtRBMD
        '
        Me.txtRBMD.Location = New System.Drawing.Point(242, 192)
        Me.txtRBMD.Name = "txtRBMD"
        Me.txtRBMD.Size = New System.Drawing.Size(100, 20)
        Me.txtRBMD.TabIndex = 73
        '
        'ALTLabel
        '
        ALTLabel.Location = New System.Drawing.Point(430, 195)
        ALTLabel.Name = "ALTLabel"
        ALTLabel.Size = New System.Drawing.Size(70, 13)
        ALTLabel.TabIndex = 74
        ALTLabel.Text = "ALT:"
        ALTLabel.AutoSize = False
        '
        'txtALT
        '
        Me.txtALT.Location = New System.Drawing.Point(502, 192)
        Me.txtALT.Name = "txtALT"
        Me.txtALT.Size = New System.Drawing.Size(100, 20)
        Me.txtALT.TabIndex = 75
        '
        'GSILabel
        '
        GSILabel.Location = New System.Drawing.Point(690, 195)
        GSILabel.Name = "GSILabel"
        GSILabel.Size = New System.Drawing.Size(70, 13)
        GSILabel.TabIndex = 76
        GSILabel.Text = "GSI:"
        GSILabel.AutoSize = False
        '
        'txtGSI
        '
        Me.txtGSI.Location = New System.Drawing.Point(762, 192)
        Me.txtGSI.Name = "txtGSI"
        Me.txtGSI.Size = New System.Drawing.Size(100, 20)
        Me.txtGSI.TabIndex = 77
        '
        'CAFLabel
        '
        CAFLabel.Location = New System.Drawing.Point(950, 195)
        CAFLabel.Name = "CAFLabel"
        CAFLabel.Size = New System.Drawing.Size(70, 13)
        CAFLabel.TabIndex = 78
        CAFLabel.Text = "CAF:"
        CAFLabel.AutoSize = False
        '
        'txtCAF
        '
        Me.txtCAF.Location = New System.Drawing.Point(1022, 192)
        Me.txtCAF.Name = "txtCAF"
        Me.txtCAF.Size = New System.Drawing.Size(100, 20)
        Me.txtCAF.TabIndex = 79
        '
        'SDWLabel
        '
        SDWLabel.Location = New System.Drawing.Point(1210, 195)
        SDWLabel.Name = "SDWLabel"
        SDWLabel.Size = New System.Drawing.Size(70, 13)
        SDWLabel.TabIndex = 80
        SDWLabel.Text = "SDW:"
        SDWLabel.AutoSize = False
        '
        'txtSDW
        '
        Me.txtSDW.Location = New System.Drawing.Point(1282, 192)
        Me.txtSDW.Name = "txtSDW"
        Me.txtSDW.Size = New System.Drawing.Size(100, 20)
        Me.txtSDW.TabIndex = 81
        '
        'HMXLabel
        '
        HMXLabel.Location = New System.Drawing.Point(170, 221)
        HMXLabel.Name = "HMXLabel"
        HMXLabel.Size = New System.Drawing.Size(70, 13)
        HMXLabel.TabIndex = 82
        HMXLabel.Text = "HMX:"
        HMXLabel.AutoSize = False
        '
        'txtHMX
        '
        Me.txtHMX.Location = New System.Drawing.Point(242, 218)
        Me.txtHMX.Name = "txtHMX"
        Me.txtHMX.Size = New System.Drawing.Size(100, 20)
        Me.txtHMX.TabIndex = 83
        '
        'RDMXLabel
        '
        RDMXLabel.Location = New System.Drawing.Point(430, 221)
        RDMXLabel.Name = "RDMXLabel"
        RDMXLabel.Size = New System.Drawing.Size(70, 13)
        RDMXLabel.TabIndex = 84
        RDMXLabel.Text = "RDMX:"
        RDMXLabel.AutoSize = False
        '
        'txtRDMX
        '
        Me.txtRDMX.Location = New System.Drawing.Point(502, 218)
        Me.txtRDMX.Name = "txtRDMX"
        Me.txtRDMX.Size = New System.Drawing.Size(100, 20)
        Me.txtRDMX.TabIndex = 85
        '
        'WAC2Label
        '
        WAC2Label.Location = New System.Drawing.Point(690, 221)
        WAC2Label.Name = "WAC2Label"
        WAC2Label.Size = New System.Drawing.Size(70, 13)
        WAC2Label.TabIndex = 86
        WAC2Label.Text = "WAC2:"
        WAC2Label.AutoSize = False
        '
        'txtWAC2
        '
        Me.txtWAC2.Location = New System.Drawing.Point(762, 218)
        Me.txtWAC2.Name = "txtWAC2"
        Me.txtWAC2.Size = New System.Drawing.Size(100, 20)
        Me.txtWAC2.TabIndex = 87
        '
        'CNYLabel
        '
        CNYLabel.Location = New System.Drawing.Point(950, 221)
        CNYLabel.Name = "CNYLabel"
        CNYLabel.Size = New System.Drawing.Size(70, 13)
        CNYLabel.TabIndex = 88
        CNYLabel.Text = "CNY:"
        CNYLabel.AutoSize = False
        '
        'txtCNY
        '
        Me.txtCNY.Location = New System.Drawing.Point(1022, 218)
        Me.txtCNY.Name = "txtCNY"
        Me.txtCNY.Size = New System.Drawing.Size(100, 20)
        Me.txtCNY.TabIndex = 89
        '
        'CPYLabel
        '
        CPYLabel.Location = New System.Drawing.Point(1210, 221)
        CPYLabel.Name = "CPYLabel"
        CPYLabel.Size = New System.Drawing.Size(70, 13)
        CPYLabel.TabIndex = 90
        CPYLabel.Text = "CPY:"
        CPYLabel.AutoSize = False
        '
        'txtCPY
        '
        Me.txtCPY.Location = New System.Drawing.Point(1282, 218)
        Me.txtCPY.Name = "txtCPY"
        Me.txtCPY.Size = New System.Drawing.Size(100, 20)
        Me.txtCPY.TabIndex = 91
        '
        'CKYLabel
        '
        CKYLabel.Location = New System.Drawing.Point(170, 247)
        CKYLabel.Name = "CKYLabel"
        CKYLabel.Size = New System.Drawing.Size(70, 13)
        CKYLabel.TabIndex = 92
        CKYLabel.Text = "CKY:"
        CKYLabel.AutoSize = False
        '
        'txtCKY
        '
        Me.txtCKY.Location = New System.Drawing.Point(242, 244)
        Me.txtCKY.Name = "txtCKY"
        Me.txtCKY.Size = New System.Drawing.Size(100, 20)
        Me.txtCKY.TabIndex = 93
        '
        'WSYFLabel
        '
        WSYFLabel.Location = New System.Drawing.Point(430, 247)
        WSYFLabel.Name = "WSYFLabel"
        WSYFLabel.Size = New System.Drawing.Size(70, 13)
        WSYFLabel.TabIndex = 94
        WSYFLabel.Text = "WSYF:"
        WSYFLabel.AutoSize = False
        '
        'txtWSYF
        '
        Me.txtWSYF.Location = New System.Drawing.Point(502, 244)
        Me.txtWSYF.Name = "txtWSYF"
        Me.txtWSYF.Size = New System.Drawing.Size(100, 20)
        Me.txtWSYF.TabIndex = 95
        '
        'PSTLabel
        '
        PSTLabel.Location = New System.Drawing.Point(690, 247)
        PSTLabel.Name = "PSTLabel"
        PSTLabel.Size = New System.Drawing.Size(70, 13)
        PSTLabel.TabIndex = 96
        PSTLabel.Text = "PST:"
        PSTLabel.AutoSize = False
        '
        'txtPST
        '
        Me.txtPST.Location = New System.Drawing.Point(762, 244)
        Me.txtPST.Name = "txtPST"
        Me.txtPST.Size = New System.Drawing.Size(100, 20)
        Me.txtPST.TabIndex = 97
        '
        'COSDLabel
        '
        COSDLabel.Location = New System.Drawing.Point(950, 247)
        COSDLabel.Name = "COSDLabel"
        COSDLabel.Size = New System.Drawing.Size(70, 13)
        COSDLabel.TabIndex = 98
        COSDLabel.Text = "COSD:"
        COSDLabel.AutoSize = False
        '
        'txtCOSD
        '
        Me.txtCOSD.Location = New System.Drawing.Point(1022, 244)
        Me.txtCOSD.Name = "txtCOSD"
        Me.txtCOSD.Size = New System.Drawing.Size(100, 20)
        Me.txtCOSD.TabIndex = 99
        '
        'PRYGLabel
        '
        PRYGLabel.Location = New System.Drawing.Point(1210, 247)
        PRYGLabel.Name = "PRYGLabel"
        PRYGLabel.Size = New System.Drawing.Size(70, 13)
        PRYGLabel.TabIndex = 100
        PRYGLabel.Text = "PRYG:"
        PRYGLabel.AutoSize = False
        '
        'txtPRYG
        '
        Me.txtPRYG.Location = New System.Drawing.Point(1282, 244)
        Me.txtPRYG.Name = "txtPRYG"
        Me.txtPRYG.Size = New System.Drawing.Size(100, 20)
        Me.txtPRYG.TabIndex = 101
        '
        'PRYFLabel
        '
        PRYFLabel.Location = New System.Drawing.Point(170, 273)
        PRYFLabel.Name = "PRYFLabel"
        PRYFLabel.Size = New System.Drawing.Size(70, 13)
        PRYFLabel.TabIndex = 102
        PRYFLabel.Text = "PRYF:"
        PRYFLabel.AutoSize = False
        '
        'txtPRYF
        '
        Me.txtPRYF.Location = New System.Drawing.Point(242, 270)
        Me.txtPRYF.Name = "txtPRYF"
        Me.txtPRYF.Size = New System.Drawing.Size(100, 20)
        Me.txtPRYF.TabIndex = 103
        '
        'WCYLabel
        '
        WCYLabel.Location = New System.Drawing.Point(430, 273)
        WCYLabel.Name = "WCYLabel"
        WCYLabel.Size = New System.Drawing.Size(70, 13)
        WCYLabel.TabIndex = 104
        WCYLabel.Text = "WCY:"
        WCYLabel.AutoSize = False
        '
        'txtWCY
        '
        Me.txtWCY.Location = New System.Drawing.Point(502, 270)
        Me.txtWCY.Name = "txtWCY"
        Me.txtWCY.Size = New System.Drawing.Size(100, 20)
        Me.txtWCY.TabIndex = 105
        '
        'BN1Label
        '
        BN1Label.Location = New System.Drawing.Point(690, 273)
        BN1Label.Name = "BN1Label"
        BN1Label.Size = New System.Drawing.Size(70, 13)
        BN1Label.TabIndex = 106
        BN1Label.Text = "BN1:"
        BN1Label.AutoSize = False
        '
        'txtBN1
        '
        Me.txtBN1.Location = New System.Drawing.Point(762, 270)
        Me.txtBN1.Name = "txtBN1"
        Me.txtBN1.Size = New System.Drawing.Size(100, 20)
        Me.txtBN1.TabIndex = 107
        '
        'BN2Label
        '
        BN2Label.Location = New System.Drawing.Point(950, 273)
        BN2Label.Name = "BN2Label"
        BN2Label.Size = New System.Drawing.Size(70, 13)
        BN2Label.TabIndex = 108
        BN2Label.Text = "BN2:"
        BN2Label.AutoSize = False
        '
        'txtBN2
        '
        Me.txtBN2.Location = New System.Drawing.Point(1022, 270)
        Me.txtBN2.Name = "txtBN2"
        Me.txtBN2.Size = New System.Drawing.Size(100, 20)
        Me.txtBN2.TabIndex = 109
        '
        'BN3Label
        '
        BN3Label.Location = New System.Drawing.Point(1210, 273)
        BN3Label.Name = "BN3Label"
        BN3Label.Size = New System.Drawing.Size(70, 13)
        BN3Label.TabIndex = 110
        BN3Label.Text = "BN3:"
        BN3Label.AutoSize = False
        '
        'txtBN3
        '
        Me.txtBN3.Location = New System.Drawing.Point(1282, 270)
        Me.txtBN3.Name = "txtBN3"
        Me.txtBN3.Size = New System.Drawing.Size(100, 20)
        Me.txtBN3.TabIndex = 111
        '
        'BP1Label
        '
        BP1Label.Location = New System.Drawing.Point(170, 299)
        BP1Label.Name = "BP1Label"
        BP1Label.Size = New System.Drawing.Size(70, 13)
        BP1Label.TabIndex = 112
        BP1Label.Text = "BP1:"
        BP1Label.AutoSize = False
        '
        'txtBP1
        '
        Me.txtBP1.Location = New System.Drawing.Point(242, 296)
        Me.txtBP1.Name = "txtBP1"
        Me.txtBP1.Size = New System.Drawing.Size(100, 20)
        Me.txtBP1.TabIndex = 113
        '
        'BP2Label
        '
        BP2Label.Location = New System.Drawing.Point(430, 299)
        BP2Label.Name = "BP2Label"
        BP2Label.Size = New System.Drawing.Size(70, 13)
        BP2Label.TabIndex = 114
        BP2Label.Text = "BP2:"
        BP2Label.AutoSize = False
        '
        'txtBP2
        '
        Me.txtBP2.Location = New System.Drawing.Point(502, 296)
        Me.txtBP2.Name = "txtBP2"
        Me.txtBP2.Size = New System.Drawing.Size(100, 20)
        Me.txtBP2.TabIndex = 115
        '
        'BP3Label
        '
        BP3Label.Location = New System.Drawing.Point(690, 299)
        BP3Label.Name = "BP3Label"
        BP3Label.Size = New System.Drawing.Size(70, 13)
        BP3Label.TabIndex = 116
        BP3Label.Text = "BP3:"
        BP3Label.AutoSize = False
        '
        'txtBP3
        '
        Me.txtBP3.Location = New System.Drawing.Point(762, 296)
        Me.txtBP3.Name = "txtBP3"
        Me.txtBP3.Size = New System.Drawing.Size(100, 20)
        Me.txtBP3.TabIndex = 117
        '
        'BK1Label
        '
        BK1Label.Location = New System.Drawing.Point(950, 299)
        BK1Label.Name = "BK1Label"
        BK1Label.Size = New System.Drawing.Size(70, 13)
        BK1Label.TabIndex = 118
        BK1Label.Text = "BK1:"
        BK1Label.AutoSize = False
        '
        'txtBK1
        '
        Me.txtBK1.Location = New System.Drawing.Point(1022, 296)
        Me.txtBK1.Name = "txtBK1"
        Me.txtBK1.Size = New System.Drawing.Size(100, 20)
        Me.txtBK1.TabIndex = 119
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(10, 450)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(90, 28)
        Me.cmdAdd.TabIndex = 120
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(106, 450)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(90, 28)
        Me.cmdDelete.TabIndex = 121
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdDefault
        '
        Me.cmdDefault.Location = New System.Drawing.Point(202, 450)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(90, 28)
        Me.cmdDefault.TabIndex = 122
        Me.cmdDefault.Text = "Set Default"
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(298, 450)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdEdit.TabIndex = 123
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(394, 450)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 28)
        Me.cmdSave.TabIndex = 124
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Location = New System.Drawing.Point(490, 450)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancelEdit.TabIndex = 125
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(586, 450)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 28)
        Me.cmdCancel.TabIndex = 126
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 486)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 13)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "Parameter Detail"
        Me.Label2.AutoSize = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(10, 502)
        Me.txtDef.Name = "txtDef"
        Me.txtDef.Size = New System.Drawing.Size(1460, 70)
        Me.txtDef.TabIndex = 128
        Me.txtDef.Multiline = True
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDef.ReadOnly = True
        '
        'frmCropEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1490, 590)
        Me.Controls.Add(Me.lstCROPNAME)
        Me.Controls.Add(BK2Label)
        Me.Controls.Add(Me.txtBK2)
        Me.Controls.Add(BK3Label)
        Me.Controls.Add(Me.txtBK3)
        Me.Controls.Add(BW1Label)
        Me.Controls.Add(Me.txtBW1)
        Me.Controls.Add(BW2Label)
        Me.Controls.Add(Me.txtBW2)
        Me.Controls.Add(BW3Label)
        Me.Controls.Add(Me.txtBW3)
        Me.Controls.Add(IDCLabel)
        Me.Controls.Add(Me.txtIDC)
        Me.Controls.Add(FRST1Label)
        Me.Controls.Add(Me.txtFRST1)
        Me.Controls.Add(FRST2Label)
        Me.Controls.Add(Me.txtFRST2)
        Me.Controls.Add(WAVPLabel)
        Me.Controls.Add(Me.txtWAVP)
        Me.Controls.Add(VPTHLabel)
        Me.Controls.Add(Me.txtVPTH)
        Me.Controls.Add(VPD2Label)
        Me.Controls.Add(Me.txtVPD2)
        Me.Controls.Add(RWPC1Label)
        Me.Controls.Add(Me.txtRWPC1)
        Me.Controls.Add(RWPC2Label)
        Me.Controls.Add(Me.txtRWPC2)
        Me.Controls.Add(GMHULabel)
        Me.Controls.Add(Me.txtGMHU)
        Me.Controls.Add(PPLP1Label)
        Me.Controls.Add(Me.txtPPLP1)
        Me.Controls.Add(PPLP2Label)
        Me.Controls.Add(Me.txtPPLP2)
        Me.Controls.Add(STX1Label)
        Me.Controls.Add(Me.txtSTX1)
        Me.Controls.Add(STX2Label)
        Me.Controls.Add(Me.txtSTX2)
        Me.Controls.Add(BLG1Label)
        Me.Controls.Add(Me.txtBLG1)
        Me.Controls.Add(BLG2Label)
        Me.Controls.Add(Me.txtBLG2)
        Me.Controls.Add(WUBLabel)
        Me.Controls.Add(Me.txtWUB)
        Me.Controls.Add(FTOLabel)
        Me.Controls.Add(Me.txtFTO)
        Me.Controls.Add(FLTLabel)
        Me.Controls.Add(Me.txtFLT)
        Me.Controls.Add(OPS_NAMELabel)
        Me.Controls.Add(Me.txtOPS_NAME)
        Me.Controls.Add(Me.cmdOPS_NAME)
        Me.Controls.Add(CNUMLabel)
        Me.Controls.Add(Me.txtCNUM)
        Me.Controls.Add(CPNMLabel)
        Me.Controls.Add(Me.txtCPNM)
        Me.Controls.Add(WALabel)
        Me.Controls.Add(Me.txtWA)
        Me.Controls.Add(HILabel)
        Me.Controls.Add(Me.txtHI)
        Me.Controls.Add(TOPLabel)
        Me.Controls.Add(Me.txtTOP)
        Me.Controls.Add(TBSLabel)
        Me.Controls.Add(Me.txtTBS)
        Me.Controls.Add(DMLALabel)
        Me.Controls.Add(Me.txtDMLA)
        Me.Controls.Add(DLAILabel)
        Me.Controls.Add(Me.txtDLAI)
        Me.Controls.Add(DLAP1Label)
        Me.Controls.Add(Me.txtDLAP1)
        Me.Controls.Add(DLAP2Label)
        Me.Controls.Add(Me.txtDLAP2)
        Me.Controls.Add(RLADLabel)
        Me.Controls.Add(Me.txtRLAD)
        Me.Controls.Add(RBMDLabel)
        Me.Controls.Add(Me.txtRBMD)
        Me.Controls.Add(ALTLabel)
        Me.Controls.Add(Me.txtALT)
        Me.Controls.Add(GSILabel)
        Me.Controls.Add(Me.txtGSI)
        Me.Controls.Add(CAFLabel)
        Me.Controls.Add(Me.txtCAF)
        Me.Controls.Add(SDWLabel)
        Me.Controls.Add(Me.txtSDW)
        Me.Controls.Add(HMXLabel)
        Me.Controls.Add(Me.txtHMX)
        Me.Controls.Add(RDMXLabel)
        Me.Controls.Add(Me.txtRDMX)
        Me.Controls.Add(WAC2Label)
        Me.Controls.Add(Me.txtWAC2)
        Me.Controls.Add(CNYLabel)
        Me.Controls.Add(Me.txtCNY)
        Me.Controls.Add(CPYLabel)
        Me.Controls.Add(Me.txtCPY)
        Me.Controls.Add(CKYLabel)
        Me.Controls.Add(Me.txtCKY)
        Me.Controls.Add(WSYFLabel)
        Me.Controls.Add(Me.txtWSYF)
        Me.Controls.Add(PSTLabel)
        Me.Controls.Add(Me.txtPST)
        Me.Controls.Add(COSDLabel)
        Me.Controls.Add(Me.txtCOSD)
        Me.Controls.Add(PRYGLabel)
        Me.Controls.Add(Me.txtPRYG)
        Me.Controls.Add(PRYFLabel)
        Me.Controls.Add(Me.txtPRYF)
        Me.Controls.Add(WCYLabel)
        Me.Controls.Add(Me.txtWCY)
        Me.Controls.Add(BN1Label)
        Me.Controls.Add(Me.txtBN1)
        Me.Controls.Add(BN2Label)
        Me.Controls.Add(Me.txtBN2)
        Me.Controls.Add(BN3Label)
        Me.Controls.Add(Me.txtBN3)
        Me.Controls.Add(BP1Label)
        Me.Controls.Add(Me.txtBP1)
        Me.Controls.Add(BP2Label)
        Me.Controls.Add(Me.txtBP2)
        Me.Controls.Add(BP3Label)
        Me.Controls.Add(Me.txtBP3)
        Me.Controls.Add(BK1Label)
        Me.Controls.Add(Me.txtBK1)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDef)
        Me.Name = "frmCropEdit"
        Me.Text = "Edit Crop Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
