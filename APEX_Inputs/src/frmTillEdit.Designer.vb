<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTillEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lstTIL = New System.Windows.Forms.ListBox
        Me.lblTNUM = New System.Windows.Forms.Label
        Me.txtTNUM = New System.Windows.Forms.TextBox
        Me.lblPCD = New System.Windows.Forms.Label
        Me.txtPCD = New System.Windows.Forms.TextBox
        Me.lblPRIC = New System.Windows.Forms.Label
        Me.txtPRIC = New System.Windows.Forms.TextBox
        Me.lblXLP = New System.Windows.Forms.Label
        Me.txtXLP = New System.Windows.Forms.TextBox
        Me.lblHRY = New System.Windows.Forms.Label
        Me.txtHRY = New System.Windows.Forms.TextBox
        Me.lblHRL = New System.Windows.Forms.Label
        Me.txtHRL = New System.Windows.Forms.TextBox
        Me.lblPWR = New System.Windows.Forms.Label
        Me.txtPWR = New System.Windows.Forms.TextBox
        Me.lblWDT = New System.Windows.Forms.Label
        Me.txtWDT = New System.Windows.Forms.TextBox
        Me.lblSPD = New System.Windows.Forms.Label
        Me.txtSPD = New System.Windows.Forms.TextBox
        Me.lblRC1 = New System.Windows.Forms.Label
        Me.txtRC1 = New System.Windows.Forms.TextBox
        Me.lblRC2 = New System.Windows.Forms.Label
        Me.txtRC2 = New System.Windows.Forms.TextBox
        Me.lblXLB = New System.Windows.Forms.Label
        Me.txtXLB = New System.Windows.Forms.TextBox
        Me.lblFCM = New System.Windows.Forms.Label
        Me.txtFCM = New System.Windows.Forms.TextBox
        Me.lblVR1 = New System.Windows.Forms.Label
        Me.txtVR1 = New System.Windows.Forms.TextBox
        Me.lblVR2 = New System.Windows.Forms.Label
        Me.txtVR2 = New System.Windows.Forms.TextBox
        Me.lblEFM = New System.Windows.Forms.Label
        Me.txtEFM = New System.Windows.Forms.TextBox
        Me.lblRTI = New System.Windows.Forms.Label
        Me.txtRTI = New System.Windows.Forms.TextBox
        Me.lblEMX = New System.Windows.Forms.Label
        Me.txtEMX = New System.Windows.Forms.TextBox
        Me.lblRR = New System.Windows.Forms.Label
        Me.txtRR = New System.Windows.Forms.TextBox
        Me.lblTLD = New System.Windows.Forms.Label
        Me.txtTLD = New System.Windows.Forms.TextBox
        Me.lblRHT = New System.Windows.Forms.Label
        Me.txtRHT = New System.Windows.Forms.TextBox
        Me.lblRIN = New System.Windows.Forms.Label
        Me.txtRIN = New System.Windows.Forms.TextBox
        Me.lblDKH = New System.Windows.Forms.Label
        Me.txtDKH = New System.Windows.Forms.TextBox
        Me.lblDKI = New System.Windows.Forms.Label
        Me.txtDKI = New System.Windows.Forms.TextBox
        Me.lblIHC = New System.Windows.Forms.Label
        Me.txtIHC = New System.Windows.Forms.TextBox
        Me.lblHE = New System.Windows.Forms.Label
        Me.txtHE = New System.Windows.Forms.TextBox
        Me.lblORHI = New System.Windows.Forms.Label
        Me.txtORHI = New System.Windows.Forms.TextBox
        Me.lblFRCP = New System.Windows.Forms.Label
        Me.txtFRCP = New System.Windows.Forms.TextBox
        Me.lblFPOP = New System.Windows.Forms.Label
        Me.txtFPOP = New System.Windows.Forms.TextBox
        Me.lblEQP = New System.Windows.Forms.Label
        Me.txtEQP = New System.Windows.Forms.TextBox
        Me.lblSTIR = New System.Windows.Forms.Label
        Me.txtSTIR = New System.Windows.Forms.TextBox
        Me.lblCFEM = New System.Windows.Forms.Label
        Me.txtCFEM = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdDefault = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancelEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDef = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lstTIL
        '
        Me.lstTIL.Location = New System.Drawing.Point(12, 12)
        Me.lstTIL.Name = "lstTIL"
        Me.lstTIL.Size = New System.Drawing.Size(150, 180)
        Me.lstTIL.TabIndex = 0
        Me.lstTIL.FormattingEnabled = True
        '
        'lblTNUM
        '
        Me.lblTNUM.Location = New System.Drawing.Point(172, 15)
        Me.lblTNUM.Name = "lblTNUM"
        Me.lblTNUM.Size = New System.Drawing.Size(70, 13)
        Me.lblTNUM.TabIndex = 1
        Me.lblTNUM.Text = "TNUM:"
        '
        'txtTNUM
        '
        Me.txtTNUM.Location = New System.Drawing.Point(244, 12)
        Me.txtTNUM.Name = "txtTNUM"
        Me.txtTNUM.Size = New System.Drawing.Size(110, 20)
        Me.txtTNUM.TabIndex = 2
        Me.txtTNUM.Enabled = False
        '
        'lblPCD
        '
        Me.lblPCD.Location = New System.Drawing.Point(372, 15)
        Me.lblPCD.Name = "lblPCD"
        Me.lblPCD.Size = New System.Drawing.Size(70, 13)
        Me.lblPCD.TabIndex = 3
        Me.lblPCD.Text = "PCD:"
        '
        'txtPCD
        '
        Me.txtPCD.Location = New System.Drawing.Point(444, 12)
        Me.txtPCD.Name = "txtPCD"
        Me.txtPCD.Size = New System.Drawing.Size(110, 20)
        Me.txtPCD.TabIndex = 4
        '
        'lblPRIC
        '
        Me.lblPRIC.Location = New System.Drawing.Point(572, 15)
        Me.lblPRIC.Name = "lblPRIC"
        Me.lblPRIC.Size = New System.Drawing.Size(70, 13)
        Me.lblPRIC.TabIndex = 5
        Me.lblPRIC.Text = "PRIC:"
        '
        'txtPRIC
        '
        Me.txtPRIC.Location = New System.Drawing.Point(644, 12)
        Me.txtPRIC.Name = "txtPRIC"
        Me.txtPRIC.Size = New System.Drawing.Size(110, 20)
        Me.txtPRIC.TabIndex = 6
        '
        'lblXLP
        '
        Me.lblXLP.Location = New System.Drawing.Point(172, 41)
        Me.lblXLP.Name = "lblXLP"
        Me.lblXLP.Size = New System.Drawing.Size(70, 13)
        Me.lblXLP.TabIndex = 7
        Me.lblXLP.Text = "XLP:"
        '
        'txtXLP
        '
        Me.txtXLP.Location = New System.Drawing.Point(244, 38)
        Me.txtXLP.Name = "txtXLP"
        Me.txtXLP.Size = New System.Drawing.Size(110, 20)
        Me.txtXLP.TabIndex = 8
        '
        'lblHRY
        '
        Me.lblHRY.Location = New System.Drawing.Point(372, 41)
        Me.lblHRY.Name = "lblHRY"
        Me.lblHRY.Size = New System.Drawing.Size(70, 13)
        Me.lblHRY.TabIndex = 9
        Me.lblHRY.Text = "HRY:"
        '
        'txtHRY
        '
        Me.txtHRY.Location = New System.Drawing.Point(444, 38)
        Me.txtHRY.Name = "txtHRY"
        Me.txtHRY.Size = New System.Drawing.Size(110, 20)
        Me.txtHRY.TabIndex = 10
        '
        'lblHRL
        '
        Me.lblHRL.Location = New System.Drawing.Point(572, 41)
        Me.lblHRL.Name = "lblHRL"
        Me.lblHRL.Size = New System.Drawing.Size(70, 13)
        Me.lblHRL.TabIndex = 11
        Me.lblHRL.Text = "HRL:"
        '
        'txtHRL
        '
        Me.txtHRL.Location = New System.Drawing.Point(644, 38)
        Me.txtHRL.Name = "txtHRL"
        Me.txtHRL.Size = New System.Drawing.Size(110, 20)
        Me.txtHRL.TabIndex = 12
        '
        'lblPWR
        '
        Me.lblPWR.Location = New System.Drawing.Point(172, 67)
        Me.lblPWR.Name = "lblPWR"
        Me.lblPWR.Size = New System.Drawing.Size(70, 13)
        Me.lblPWR.TabIndex = 13
        Me.lblPWR.Text = "PWR:"
        '
        'txtPWR
        '
        Me.txtPWR.Location = New System.Drawing.Point(244, 64)
        Me.txtPWR.Name = "txtPWR"
        Me.txtPWR.Size = New System.Drawing.Size(110, 20)
        Me.txtPWR.TabIndex = 14
        '
        'lblWDT
        '
        Me.lblWDT.Location = New System.Drawing.Point(372, 67)
        Me.lblWDT.Name = "lblWDT"
        Me.lblWDT.Size = New System.Drawing.Size(70, 13)
        Me.lblWDT.TabIndex = 15
        Me.lblWDT.Text = "WDT:"
        '
        'txtWDT
        '
        Me.txtWDT.Location = New System.Drawing.Point(444, 64)
        Me.txtWDT.Name = "txtWDT"
        Me.txtWDT.Size = New System.Drawing.Size(110, 20)
        Me.txtWDT.TabIndex = 16
        '
        'lblSPD
        '
        Me.lblSPD.Location = New System.Drawing.Point(572, 67)
        Me.lblSPD.Name = "lblSPD"
        Me.lblSPD.Size = New System.Drawing.Size(70, 13)
        Me.lblSPD.TabIndex = 17
        Me.lblSPD.Text = "SPD:"
        '
        'txtSPD
        '
        Me.txtSPD.Location = New System.Drawing.Point(644, 64)
        Me.txtSPD.Name = "txtSPD"
        Me.txtSPD.Size = New System.Drawing.Size(110, 20)
        Me.txtSPD.TabIndex = 18
        '
        'lblRC1
        '
        Me.lblRC1.Location = New System.Drawing.Point(172, 93)
        Me.lblRC1.Name = "lblRC1"
        Me.lblRC1.Size = New System.Drawing.Size(70, 13)
        Me.lblRC1.TabIndex = 19
        Me.lblRC1.Text = "RC1:"
        '
        'txtRC1
        '
        Me.txtRC1.Location = New System.Drawing.Point(244, 90)
        Me.txtRC1.Name = "txtRC1"
        Me.txtRC1.Size = New System.Drawing.Size(110, 20)
        Me.txtRC1.TabIndex = 20
        '
        'lblRC2
        '
        Me.lblRC2.Location = New System.Drawing.Point(372, 93)
        Me.lblRC2.Name = "lblRC2"
        Me.lblRC2.Size = New System.Drawing.Size(70, 13)
        Me.lblRC2.TabIndex = 21
        Me.lblRC2.Text = "RC2:"
        '
        'txtRC2
        '
        Me.txtRC2.Location = New System.Drawing.Point(444, 90)
        Me.txtRC2.Name = "txtRC2"
        Me.txtRC2.Size = New System.Drawing.Size(110, 20)
        Me.txtRC2.TabIndex = 22
        '
        'lblXLB
        '
        Me.lblXLB.Location = New System.Drawing.Point(572, 93)
        Me.lblXLB.Name = "lblXLB"
        Me.lblXLB.Size = New System.Drawing.Size(70, 13)
        Me.lblXLB.TabIndex = 23
        Me.lblXLB.Text = "XLB:"
        '
        'txtXLB
        '
        Me.txtXLB.Location = New System.Drawing.Point(644, 90)
        Me.txtXLB.Name = "txtXLB"
        Me.txtXLB.Size = New System.Drawing.Size(110, 20)
        Me.txtXLB.TabIndex = 24
        '
        'lblFCM
        '
        Me.lblFCM.Location = New System.Drawing.Point(172, 119)
        Me.lblFCM.Name = "lblFCM"
        Me.lblFCM.Size = New System.Drawing.Size(70, 13)
        Me.lblFCM.TabIndex = 25
        Me.lblFCM.Text = "FCM:"
        '
        'txtFCM
        '
        Me.txtFCM.Location = New System.Drawing.Point(244, 116)
        Me.txtFCM.Name = "txtFCM"
        Me.txtFCM.Size = New System.Drawing.Size(110, 20)
        Me.txtFCM.TabIndex = 26
        '
        'lblVR1
        '
        Me.lblVR1.Location = New System.Drawing.Point(372, 119)
        Me.lblVR1.Name = "lblVR1"
        Me.lblVR1.Size = New System.Drawing.Size(70, 13)
        Me.lblVR1.TabIndex = 27
        Me.lblVR1.Text = "VR1:"
        '
        'txtVR1
        '
        Me.txtVR1.Location = New System.Drawing.Point(444, 116)
        Me.txtVR1.Name = "txtVR1"
        Me.txtVR1.Size = New System.Drawing.Size(110, 20)
        Me.txtVR1.TabIndex = 28
        '
        'lblVR2
        '
        Me.lblVR2.Location = New System.Drawing.Point(572, 119)
        Me.lblVR2.Name = "lblVR2"
        Me.lblVR2.Size = New System.Drawing.Size(70, 13)
        Me.lblVR2.TabIndex = 29
        Me.lblVR2.Text = "VR2:"
        '
        'txtVR2
        '
        Me.txtVR2.Location = New System.Drawing.Point(644, 116)
        Me.txtVR2.Name = "txtVR2"
        Me.txtVR2.Size = New System.Drawing.Size(110, 20)
        Me.txtVR2.TabIndex = 30
        '
        'lblEFM
        '
        Me.lblEFM.Location = New System.Drawing.Point(172, 145)
        Me.lblEFM.Name = "lblEFM"
        Me.lblEFM.Size = New System.Drawing.Size(70, 13)
        Me.lblEFM.TabIndex = 31
        Me.lblEFM.Text = "EFM:"
        '
        'txtEFM
        '
        Me.txtEFM.Location = New System.Drawing.Point(244, 142)
        Me.txtEFM.Name = "txtEFM"
        Me.txtEFM.Size = New System.Drawing.Size(110, 20)
        Me.txtEFM.TabIndex = 32
        '
        'lblRTI
        '
        Me.lblRTI.Location = New System.Drawing.Point(372, 145)
        Me.lblRTI.Name = "lblRTI"
        Me.lblRTI.Size = New System.Drawing.Size(70, 13)
        Me.lblRTI.TabIndex = 33
        Me.lblRTI.Text = "RTI:"
        '
        'txtRTI
        '
        Me.txtRTI.Location = New System.Drawing.Point(444, 142)
        Me.txtRTI.Name = "txtRTI"
        Me.txtRTI.Size = New System.Drawing.Size(110, 20)
        Me.txtRTI.TabIndex = 34
        '
        'lblEMX
        '
        Me.lblEMX.Location = New System.Drawing.Point(572, 145)
        Me.lblEMX.Name = "lblEMX"
        Me.lblEMX.Size = New System.Drawing.Size(70, 13)
        Me.lblEMX.TabIndex = 35
        Me.lblEMX.Text = "EMX:"
        '
        'txtEMX
        '
        Me.txtEMX.Location = New System.Drawing.Point(644, 142)
        Me.txtEMX.Name = "txtEMX"
        Me.txtEMX.Size = New System.Drawing.Size(110, 20)
        Me.txtEMX.TabIndex = 36
        '
        'lblRR
        '
        Me.lblRR.Location = New System.Drawing.Point(172, 171)
        Me.lblRR.Name = "lblRR"
        Me.lblRR.Size = New System.Drawing.Size(70, 13)
        Me.lblRR.TabIndex = 37
        Me.lblRR.Text = "RR:"
        '
        'txtRR
        '
        Me.txtRR.Location = New System.Drawing.Point(244, 168)
        Me.txtRR.Name = "txtRR"
        Me.txtRR.Size = New System.Drawing.Size(110, 20)
        Me.txtRR.TabIndex = 38
        '
        'lblTLD
        '
        Me.lblTLD.Location = New System.Drawing.Point(372, 171)
        Me.lblTLD.Name = "lblTLD"
        Me.lblTLD.Size = New System.Drawing.Size(70, 13)
        Me.lblTLD.TabIndex = 39
        Me.lblTLD.Text = "TLD:"
        '
        'txtTLD
        '
        Me.txtTLD.Location = New System.Drawing.Point(444, 168)
        Me.txtTLD.Name = "txtTLD"
        Me.txtTLD.Size = New System.Drawing.Size(110, 20)
        Me.txtTLD.TabIndex = 40
        '
        'lblRHT
        '
        Me.lblRHT.Location = New System.Drawing.Point(572, 171)
        Me.lblRHT.Name = "lblRHT"
        Me.lblRHT.Size = New System.Drawing.Size(70, 13)
        Me.lblRHT.TabIndex = 41
        Me.lblRHT.Text = "RHT:"
        '
        'txtRHT
        '
        Me.txtRHT.Location = New System.Drawing.Point(644, 168)
        Me.txtRHT.Name = "txtRHT"
        Me.txtRHT.Size = New System.Drawing.Size(110, 20)
        Me.txtRHT.TabIndex = 42
        '
        'lblRIN
        '
        Me.lblRIN.Location = New System.Drawing.Point(172, 197)
        Me.lblRIN.Name = "lblRIN"
        Me.lblRIN.Size = New System.Drawing.Size(70, 13)
        Me.lblRIN.TabIndex = 43
        Me.lblRIN.Text = "RIN:"
        '
        'txtRIN
        '
        Me.txtRIN.Location = New System.Drawing.Point(244, 194)
        Me.txtRIN.Name = "txtRIN"
        Me.txtRIN.Size = New System.Drawing.Size(110, 20)
        Me.txtRIN.TabIndex = 44
        '
        'lblDKH
        '
        Me.lblDKH.Location = New System.Drawing.Point(372, 197)
        Me.lblDKH.Name = "lblDKH"
        Me.lblDKH.Size = New System.Drawing.Size(70, 13)
        Me.lblDKH.TabIndex = 45
        Me.lblDKH.Text = "DKH:"
        '
        'txtDKH
        '
        Me.txtDKH.Location = New System.Drawing.Point(444, 194)
        Me.txtDKH.Name = "txtDKH"
        Me.txtDKH.Size = New System.Drawing.Size(110, 20)
        Me.txtDKH.TabIndex = 46
        '
        'lblDKI
        '
        Me.lblDKI.Location = New System.Drawing.Point(572, 197)
        Me.lblDKI.Name = "lblDKI"
        Me.lblDKI.Size = New System.Drawing.Size(70, 13)
        Me.lblDKI.TabIndex = 47
        Me.lblDKI.Text = "DKI:"
        '
        'txtDKI
        '
        Me.txtDKI.Location = New System.Drawing.Point(644, 194)
        Me.txtDKI.Name = "txtDKI"
        Me.txtDKI.Size = New System.Drawing.Size(110, 20)
        Me.txtDKI.TabIndex = 48
        '
        'lblIHC
        '
        Me.lblIHC.Location = New System.Drawing.Point(172, 223)
        Me.lblIHC.Name = "lblIHC"
        Me.lblIHC.Size = New System.Drawing.Size(70, 13)
        Me.lblIHC.TabIndex = 49
        Me.lblIHC.Text = "IHC:"
        '
        'txtIHC
        '
        Me.txtIHC.Location = New System.Drawing.Point(244, 220)
        Me.txtIHC.Name = "txtIHC"
        Me.txtIHC.Size = New System.Drawing.Size(110, 20)
        Me.txtIHC.TabIndex = 50
        '
        'lblHE
        '
        Me.lblHE.Location = New System.Drawing.Point(372, 223)
        Me.lblHE.Name = "lblHE"
        Me.lblHE.Size = New System.Drawing.Size(70, 13)
        Me.lblHE.TabIndex = 51
        Me.lblHE.Text = "HE:"
        '
        'txtHE
        '
        Me.txtHE.Location = New System.Drawing.Point(444, 220)
        Me.txtHE.Name = "txtHE"
        Me.txtHE.Size = New System.Drawing.Size(110, 20)
        Me.txtHE.TabIndex = 52
        '
        'lblORHI
        '
        Me.lblORHI.Location = New System.Drawing.Point(572, 223)
        Me.lblORHI.Name = "lblORHI"
        Me.lblORHI.Size = New System.Drawing.Size(70, 13)
        Me.lblORHI.TabIndex = 53
        Me.lblORHI.Text = "ORHI:"
        '
        'txtORHI
        '
        Me.txtORHI.Location = New System.Drawing.Point(644, 220)
        Me.txtORHI.Name = "txtORHI"
        Me.txtORHI.Size = New System.Drawing.Size(110, 20)
        Me.txtORHI.TabIndex = 54
        '
        'lblFRCP
        '
        Me.lblFRCP.Location = New System.Drawing.Point(172, 249)
        Me.lblFRCP.Name = "lblFRCP"
        Me.lblFRCP.Size = New System.Drawing.Size(70, 13)
        Me.lblFRCP.TabIndex = 55
        Me.lblFRCP.Text = "FRCP:"
        '
        'txtFRCP
        '
        Me.txtFRCP.Location = New System.Drawing.Point(244, 246)
        Me.txtFRCP.Name = "txtFRCP"
        Me.txtFRCP.Size = New System.Drawing.Size(110, 20)
        Me.txtFRCP.TabIndex = 56
        '
        'lblFPOP
        '
        Me.lblFPOP.Location = New System.Drawing.Point(372, 249)
        Me.lblFPOP.Name = "lblFPOP"
        Me.lblFPOP.Size = New System.Drawing.Size(70, 13)
        Me.lblFPOP.TabIndex = 57
        Me.lblFPOP.Text = "FPOP:"
        '
        'txtFPOP
        '
        Me.txtFPOP.Location = New System.Drawing.Point(444, 246)
        Me.txtFPOP.Name = "txtFPOP"
        Me.txtFPOP.Size = New System.Drawing.Size(110, 20)
        Me.txtFPOP.TabIndex = 58
        '
        'lblEQP
        '
        Me.lblEQP.Location = New System.Drawing.Point(572, 249)
        Me.lblEQP.Name = "lblEQP"
        Me.lblEQP.Size = New System.Drawing.Size(70, 13)
        Me.lblEQP.TabIndex = 59
        Me.lblEQP.Text = "EQP:"
        '
        'txtEQP
        '
        Me.txtEQP.Location = New System.Drawing.Point(644, 246)
        Me.txtEQP.Name = "txtEQP"
        Me.txtEQP.Size = New System.Drawing.Size(110, 20)
        Me.txtEQP.TabIndex = 60
        '
        'lblSTIR
        '
        Me.lblSTIR.Location = New System.Drawing.Point(172, 275)
        Me.lblSTIR.Name = "lblSTIR"
        Me.lblSTIR.Size = New System.Drawing.Size(70, 13)
        Me.lblSTIR.TabIndex = 61
        Me.lblSTIR.Text = "STIR:"
        '
        'txtSTIR
        '
        Me.txtSTIR.Location = New System.Drawing.Point(244, 272)
        Me.txtSTIR.Name = "txtSTIR"
        Me.txtSTIR.Size = New System.Drawing.Size(110, 20)
        Me.txtSTIR.TabIndex = 62
        '
        'lblCFEM
        '
        Me.lblCFEM.Location = New System.Drawing.Point(372, 275)
        Me.lblCFEM.Name = "lblCFEM"
        Me.lblCFEM.Size = New System.Drawing.Size(70, 13)
        Me.lblCFEM.TabIndex = 63
        Me.lblCFEM.Text = "CFEM:"
        '
        'txtCFEM
        '
        Me.txtCFEM.Location = New System.Drawing.Point(444, 272)
        Me.txtCFEM.Name = "txtCFEM"
        Me.txtCFEM.Size = New System.Drawing.Size(110, 20)
        Me.txtCFEM.TabIndex = 64
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(12, 306)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(80, 28)
        Me.cmdAdd.TabIndex = 65
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(96, 306)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 28)
        Me.cmdDelete.TabIndex = 66
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdDefault
        '
        Me.cmdDefault.Location = New System.Drawing.Point(180, 306)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(80, 28)
        Me.cmdDefault.TabIndex = 67
        Me.cmdDefault.Text = "Set Default"
        Me.cmdDefault.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(264, 306)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(80, 28)
        Me.cmdEdit.TabIndex = 68
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(348, 306)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 28)
        Me.cmdSave.TabIndex = 69
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancelEdit
        '
        Me.cmdCancelEdit.Location = New System.Drawing.Point(432, 306)
        Me.cmdCancelEdit.Name = "cmdCancelEdit"
        Me.cmdCancelEdit.Size = New System.Drawing.Size(80, 28)
        Me.cmdCancelEdit.TabIndex = 70
        Me.cmdCancelEdit.Text = "Cancel Edits"
        Me.cmdCancelEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(516, 306)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 28)
        Me.cmdCancel.TabIndex = 71
        Me.cmdCancel.Text = "Exit"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 342)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 13)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Parameter Detail"
        Me.Label4.AutoSize = True
        '
        'txtDef
        '
        Me.txtDef.Location = New System.Drawing.Point(12, 358)
        Me.txtDef.Name = "txtDef"
        Me.txtDef.Size = New System.Drawing.Size(584, 70)
        Me.txtDef.TabIndex = 73
        Me.txtDef.Multiline = True
        Me.txtDef.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'frmTillEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 436)
        Me.Controls.Add(Me.lstTIL)
        Me.Controls.Add(Me.lblTNUM)
        Me.Controls.Add(Me.txtTNUM)
        Me.Controls.Add(Me.lblPCD)
        Me.Controls.Add(Me.txtPCD)
        Me.Controls.Add(Me.lblPRIC)
        Me.Controls.Add(Me.txtPRIC)
        Me.Controls.Add(Me.lblXLP)
        Me.Controls.Add(Me.txtXLP)
        Me.Controls.Add(Me.lblHRY)
        Me.Controls.Add(Me.txtHRY)
        Me.Controls.Add(Me.lblHRL)
        Me.Controls.Add(Me.txtHRL)
        Me.Controls.Add(Me.lblPWR)
        Me.Controls.Add(Me.txtPWR)
        Me.Controls.Add(Me.lblWDT)
        Me.Controls.Add(Me.txtWDT)
        Me.Controls.Add(Me.lblSPD)
        Me.Controls.Add(Me.txtSPD)
        Me.Controls.Add(Me.lblRC1)
        Me.Controls.Add(Me.txtRC1)
        Me.Controls.Add(Me.lblRC2)
        Me.Controls.Add(Me.txtRC2)
        Me.Controls.Add(Me.lblXLB)
        Me.Controls.Add(Me.txtXLB)
        Me.Controls.Add(Me.lblFCM)
        Me.Controls.Add(Me.txtFCM)
        Me.Controls.Add(Me.lblVR1)
        Me.Controls.Add(Me.txtVR1)
        Me.Controls.Add(Me.lblVR2)
        Me.Controls.Add(Me.txtVR2)
        Me.Controls.Add(Me.lblEFM)
        Me.Controls.Add(Me.txtEFM)
        Me.Controls.Add(Me.lblRTI)
        Me.Controls.Add(Me.txtRTI)
        Me.Controls.Add(Me.lblEMX)
        Me.Controls.Add(Me.txtEMX)
        Me.Controls.Add(Me.lblRR)
        Me.Controls.Add(Me.txtRR)
        Me.Controls.Add(Me.lblTLD)
        Me.Controls.Add(Me.txtTLD)
        Me.Controls.Add(Me.lblRHT)
        Me.Controls.Add(Me.txtRHT)
        Me.Controls.Add(Me.lblRIN)
        Me.Controls.Add(Me.txtRIN)
        Me.Controls.Add(Me.lblDKH)
        Me.Controls.Add(Me.txtDKH)
        Me.Controls.Add(Me.lblDKI)
        Me.Controls.Add(Me.txtDKI)
        Me.Controls.Add(Me.lblIHC)
        Me.Controls.Add(Me.txtIHC)
        Me.Controls.Add(Me.lblHE)
        Me.Controls.Add(Me.txtHE)
        Me.Controls.Add(Me.lblORHI)
        Me.Controls.Add(Me.txtORHI)
        Me.Controls.Add(Me.lblFRCP)
        Me.Controls.Add(Me.txtFRCP)
        Me.Controls.Add(Me.lblFPOP)
        Me.Controls.Add(Me.txtFPOP)
        Me.Controls.Add(Me.lblEQP)
        Me.Controls.Add(Me.txtEQP)
        Me.Controls.Add(Me.lblSTIR)
        Me.Controls.Add(Me.txtSTIR)
        Me.Controls.Add(Me.lblCFEM)
        Me.Controls.Add(Me.txtCFEM)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdDefault)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancelEdit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDef)
        Me.Name = "frmTillEdit"
        Me.Text = "Edit Tillage Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstTIL As System.Windows.Forms.ListBox
    Friend WithEvents lblTNUM As System.Windows.Forms.Label
    Friend WithEvents txtTNUM As System.Windows.Forms.TextBox
    Friend WithEvents lblPCD As System.Windows.Forms.Label
    Friend WithEvents txtPCD As System.Windows.Forms.TextBox
    Friend WithEvents lblPRIC As System.Windows.Forms.Label
    Friend WithEvents txtPRIC As System.Windows.Forms.TextBox
    Friend WithEvents lblXLP As System.Windows.Forms.Label
    Friend WithEvents txtXLP As System.Windows.Forms.TextBox
    Friend WithEvents lblHRY As System.Windows.Forms.Label
    Friend WithEvents txtHRY As System.Windows.Forms.TextBox
    Friend WithEvents lblHRL As System.Windows.Forms.Label
    Friend WithEvents txtHRL As System.Windows.Forms.TextBox
    Friend WithEvents lblPWR As System.Windows.Forms.Label
    Friend WithEvents txtPWR As System.Windows.Forms.TextBox
    Friend WithEvents lblWDT As System.Windows.Forms.Label
    Friend WithEvents txtWDT As System.Windows.Forms.TextBox
    Friend WithEvents lblSPD As System.Windows.Forms.Label
    Friend WithEvents txtSPD As System.Windows.Forms.TextBox
    Friend WithEvents lblRC1 As System.Windows.Forms.Label
    Friend WithEvents txtRC1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRC2 As System.Windows.Forms.Label
    Friend WithEvents txtRC2 As System.Windows.Forms.TextBox
    Friend WithEvents lblXLB As System.Windows.Forms.Label
    Friend WithEvents txtXLB As System.Windows.Forms.TextBox
    Friend WithEvents lblFCM As System.Windows.Forms.Label
    Friend WithEvents txtFCM As System.Windows.Forms.TextBox
    Friend WithEvents lblVR1 As System.Windows.Forms.Label
    Friend WithEvents txtVR1 As System.Windows.Forms.TextBox
    Friend WithEvents lblVR2 As System.Windows.Forms.Label
    Friend WithEvents txtVR2 As System.Windows.Forms.TextBox
    Friend WithEvents lblEFM As System.Windows.Forms.Label
    Friend WithEvents txtEFM As System.Windows.Forms.TextBox
    Friend WithEvents lblRTI As System.Windows.Forms.Label
    Friend WithEvents txtRTI As System.Windows.Forms.TextBox
    Friend WithEvents lblEMX As System.Windows.Forms.Label
    Friend WithEvents txtEMX As System.Windows.Forms.TextBox
    Friend WithEvents lblRR As System.Windows.Forms.Label
    Friend WithEvents txtRR As System.Windows.Forms.TextBox
    Friend WithEvents lblTLD As System.Windows.Forms.Label
    Friend WithEvents txtTLD As System.Windows.Forms.TextBox
    Friend WithEvents lblRHT As System.Windows.Forms.Label
    Friend WithEvents txtRHT As System.Windows.Forms.TextBox
    Friend WithEvents lblRIN As System.Windows.Forms.Label
    Friend WithEvents txtRIN As System.Windows.Forms.TextBox
    Friend WithEvents lblDKH As System.Windows.Forms.Label
    Friend WithEvents txtDKH As System.Windows.Forms.TextBox
    Friend WithEvents lblDKI As System.Windows.Forms.Label
    Friend WithEvents txtDKI As System.Windows.Forms.TextBox
    Friend WithEvents lblIHC As System.Windows.Forms.Label
    Friend WithEvents txtIHC As System.Windows.Forms.TextBox
    Friend WithEvents lblHE As System.Windows.Forms.Label
    Friend WithEvents txtHE As System.Windows.Forms.TextBox
    Friend WithEvents lblORHI As System.Windows.Forms.Label
    Friend WithEvents txtORHI As System.Windows.Forms.TextBox
    Friend WithEvents lblFRCP As System.Windows.Forms.Label
    Friend WithEvents txtFRCP As System.Windows.Forms.TextBox
    Friend WithEvents lblFPOP As System.Windows.Forms.Label
    Friend WithEvents txtFPOP As System.Windows.Forms.TextBox
    Friend WithEvents lblEQP As System.Windows.Forms.Label
    Friend WithEvents txtEQP As System.Windows.Forms.TextBox
    Friend WithEvents lblSTIR As System.Windows.Forms.Label
    Friend WithEvents txtSTIR As System.Windows.Forms.TextBox
    Friend WithEvents lblCFEM As System.Windows.Forms.Label
    Friend WithEvents txtCFEM As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDef As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
