Partial Class frmUsrSoilEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents grpLayer As System.Windows.Forms.GroupBox
    Friend WithEvents cboLayer As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents grpComp As System.Windows.Forms.GroupBox
    Friend WithEvents txtTEXTURE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSOL_CRK As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtANION_EXCL As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtSOL_ZMX As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtHYDGRP As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtSNAM As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtNLAYERS As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lstSoils As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents txtSOL_EC1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSOL_K1 As System.Windows.Forms.TextBox
    Friend WithEvents txtUSLE_K1 As System.Windows.Forms.TextBox
    Friend WithEvents txtROCK1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSOL_ALB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSAND1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSILT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSOL_CBN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCLAY1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSOL_AWC1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSOL_BD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSOL_Z1 As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmUsrSoilEdit))
        Me.grpLayer = New System.Windows.Forms.GroupBox
        Me.cboLayer = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtSOL_EC1 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtSOL_K1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtUSLE_K1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtROCK1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtSOL_ALB1 = New System.Windows.Forms.TextBox
        Me.txtSAND1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtSILT1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSOL_CBN1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCLAY1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSOL_AWC1 = New System.Windows.Forms.TextBox
        Me.txtSOL_BD1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSOL_Z1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.grpComp = New System.Windows.Forms.GroupBox
        Me.txtTEXTURE = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSOL_CRK = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtANION_EXCL = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtSOL_ZMX = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtHYDGRP = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtSNAM = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtNLAYERS = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.lstSoils = New System.Windows.Forms.ListBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.grpLayer.SuspendLayout()
        Me.grpComp.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpLayer
        '
        Me.grpLayer.Controls.Add(Me.cboLayer)
        Me.grpLayer.Controls.Add(Me.Label8)
        Me.grpLayer.Controls.Add(Me.Label14)
        Me.grpLayer.Controls.Add(Me.txtSOL_EC1)
        Me.grpLayer.Controls.Add(Me.Label15)
        Me.grpLayer.Controls.Add(Me.txtSOL_K1)
        Me.grpLayer.Controls.Add(Me.Label2)
        Me.grpLayer.Controls.Add(Me.txtUSLE_K1)
        Me.grpLayer.Controls.Add(Me.Label10)
        Me.grpLayer.Controls.Add(Me.txtROCK1)
        Me.grpLayer.Controls.Add(Me.Label11)
        Me.grpLayer.Controls.Add(Me.txtSOL_ALB1)
        Me.grpLayer.Controls.Add(Me.txtSAND1)
        Me.grpLayer.Controls.Add(Me.Label12)
        Me.grpLayer.Controls.Add(Me.txtSILT1)
        Me.grpLayer.Controls.Add(Me.Label13)
        Me.grpLayer.Controls.Add(Me.Label5)
        Me.grpLayer.Controls.Add(Me.txtSOL_CBN1)
        Me.grpLayer.Controls.Add(Me.Label7)
        Me.grpLayer.Controls.Add(Me.txtCLAY1)
        Me.grpLayer.Controls.Add(Me.Label4)
        Me.grpLayer.Controls.Add(Me.txtSOL_AWC1)
        Me.grpLayer.Controls.Add(Me.txtSOL_BD1)
        Me.grpLayer.Controls.Add(Me.Label3)
        Me.grpLayer.Controls.Add(Me.txtSOL_Z1)
        Me.grpLayer.Controls.Add(Me.Label6)
        Me.grpLayer.Enabled = False
        Me.grpLayer.Location = New System.Drawing.Point(240, 192)
        Me.grpLayer.Name = "grpLayer"
        Me.grpLayer.Size = New System.Drawing.Size(384, 248)
        Me.grpLayer.TabIndex = 43
        Me.grpLayer.TabStop = False
        Me.grpLayer.Text = "Soil Layer Parameters"
        '
        'cboLayer
        '
        Me.cboLayer.Location = New System.Drawing.Point(72, 20)
        Me.cboLayer.Name = "cboLayer"
        Me.cboLayer.Size = New System.Drawing.Size(88, 21)
        Me.cboLayer.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Soil Layer:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(256, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 16)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "SOL_EC (dS/m)"
        '
        'txtSOL_EC1
        '
        Me.txtSOL_EC1.Location = New System.Drawing.Point(256, 216)
        Me.txtSOL_EC1.Name = "txtSOL_EC1"
        Me.txtSOL_EC1.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_EC1.TabIndex = 20
        Me.txtSOL_EC1.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(136, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "SOL_K (mm/hr)"
        '
        'txtSOL_K1
        '
        Me.txtSOL_K1.Location = New System.Drawing.Point(136, 120)
        Me.txtSOL_K1.Name = "txtSOL_K1"
        Me.txtSOL_K1.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_K1.TabIndex = 13
        Me.txtSOL_K1.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "SAND (% wt.)"
        '
        'txtUSLE_K1
        '
        Me.txtUSLE_K1.Location = New System.Drawing.Point(136, 216)
        Me.txtUSLE_K1.Name = "txtUSLE_K1"
        Me.txtUSLE_K1.Size = New System.Drawing.Size(112, 20)
        Me.txtUSLE_K1.TabIndex = 19
        Me.txtUSLE_K1.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(256, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 16)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "ROCK (% wt,)"
        '
        'txtROCK1
        '
        Me.txtROCK1.Location = New System.Drawing.Point(256, 168)
        Me.txtROCK1.Name = "txtROCK1"
        Me.txtROCK1.Size = New System.Drawing.Size(112, 20)
        Me.txtROCK1.TabIndex = 17
        Me.txtROCK1.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "SOL_ALB (fraction)"
        '
        'txtSOL_ALB1
        '
        Me.txtSOL_ALB1.Location = New System.Drawing.Point(16, 216)
        Me.txtSOL_ALB1.Name = "txtSOL_ALB1"
        Me.txtSOL_ALB1.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_ALB1.TabIndex = 18
        Me.txtSOL_ALB1.Text = ""
        '
        'txtSAND1
        '
        Me.txtSAND1.Location = New System.Drawing.Point(136, 168)
        Me.txtSAND1.Name = "txtSAND1"
        Me.txtSAND1.Size = New System.Drawing.Size(112, 20)
        Me.txtSAND1.TabIndex = 16
        Me.txtSAND1.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 152)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "SILT (% wt.)"
        '
        'txtSILT1
        '
        Me.txtSILT1.Location = New System.Drawing.Point(16, 168)
        Me.txtSILT1.Name = "txtSILT1"
        Me.txtSILT1.Size = New System.Drawing.Size(112, 20)
        Me.txtSILT1.TabIndex = 15
        Me.txtSILT1.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(136, 200)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "USLE_K "
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(136, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "SOL_BD (g/ cm3)"
        '
        'txtSOL_CBN1
        '
        Me.txtSOL_CBN1.Location = New System.Drawing.Point(16, 120)
        Me.txtSOL_CBN1.Name = "txtSOL_CBN1"
        Me.txtSOL_CBN1.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_CBN1.TabIndex = 12
        Me.txtSOL_CBN1.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(256, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "CLAY (% wt.)"
        '
        'txtCLAY1
        '
        Me.txtCLAY1.Location = New System.Drawing.Point(256, 120)
        Me.txtCLAY1.Name = "txtCLAY1"
        Me.txtCLAY1.Size = New System.Drawing.Size(112, 20)
        Me.txtCLAY1.TabIndex = 14
        Me.txtCLAY1.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(256, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "SOL_AWC (mm/mm)"
        '
        'txtSOL_AWC1
        '
        Me.txtSOL_AWC1.Location = New System.Drawing.Point(256, 72)
        Me.txtSOL_AWC1.Name = "txtSOL_AWC1"
        Me.txtSOL_AWC1.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_AWC1.TabIndex = 11
        Me.txtSOL_AWC1.Text = ""
        '
        'txtSOL_BD1
        '
        Me.txtSOL_BD1.Location = New System.Drawing.Point(136, 72)
        Me.txtSOL_BD1.Name = "txtSOL_BD1"
        Me.txtSOL_BD1.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_BD1.TabIndex = 10
        Me.txtSOL_BD1.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "SOL_Z (mm)"
        '
        'txtSOL_Z1
        '
        Me.txtSOL_Z1.Location = New System.Drawing.Point(16, 72)
        Me.txtSOL_Z1.Name = "txtSOL_Z1"
        Me.txtSOL_Z1.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_Z1.TabIndex = 9
        Me.txtSOL_Z1.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "SOL_CBN (% wt.)"
        '
        'grpComp
        '
        Me.grpComp.Controls.Add(Me.txtTEXTURE)
        Me.grpComp.Controls.Add(Me.Label1)
        Me.grpComp.Controls.Add(Me.txtSOL_CRK)
        Me.grpComp.Controls.Add(Me.Label20)
        Me.grpComp.Controls.Add(Me.txtANION_EXCL)
        Me.grpComp.Controls.Add(Me.Label21)
        Me.grpComp.Controls.Add(Me.txtSOL_ZMX)
        Me.grpComp.Controls.Add(Me.Label22)
        Me.grpComp.Controls.Add(Me.txtHYDGRP)
        Me.grpComp.Controls.Add(Me.Label23)
        Me.grpComp.Controls.Add(Me.txtSNAM)
        Me.grpComp.Controls.Add(Me.Label24)
        Me.grpComp.Controls.Add(Me.txtNLAYERS)
        Me.grpComp.Controls.Add(Me.Label25)
        Me.grpComp.Enabled = False
        Me.grpComp.Location = New System.Drawing.Point(240, 16)
        Me.grpComp.Name = "grpComp"
        Me.grpComp.Size = New System.Drawing.Size(384, 168)
        Me.grpComp.TabIndex = 42
        Me.grpComp.TabStop = False
        Me.grpComp.Text = "Soil Component Parameters"
        '
        'txtTEXTURE
        '
        Me.txtTEXTURE.Location = New System.Drawing.Point(16, 136)
        Me.txtTEXTURE.Name = "txtTEXTURE"
        Me.txtTEXTURE.Size = New System.Drawing.Size(232, 20)
        Me.txtTEXTURE.TabIndex = 7
        Me.txtTEXTURE.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "TEXTURE"
        '
        'txtSOL_CRK
        '
        Me.txtSOL_CRK.Location = New System.Drawing.Point(256, 88)
        Me.txtSOL_CRK.Name = "txtSOL_CRK"
        Me.txtSOL_CRK.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_CRK.TabIndex = 6
        Me.txtSOL_CRK.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(256, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 16)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "SOL_CRK (m3/m3)"
        '
        'txtANION_EXCL
        '
        Me.txtANION_EXCL.Location = New System.Drawing.Point(136, 88)
        Me.txtANION_EXCL.Name = "txtANION_EXCL"
        Me.txtANION_EXCL.Size = New System.Drawing.Size(112, 20)
        Me.txtANION_EXCL.TabIndex = 5
        Me.txtANION_EXCL.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(136, 72)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 16)
        Me.Label21.TabIndex = 60
        Me.Label21.Text = "ANION_EXCL (fraction)"
        '
        'txtSOL_ZMX
        '
        Me.txtSOL_ZMX.Location = New System.Drawing.Point(16, 88)
        Me.txtSOL_ZMX.Name = "txtSOL_ZMX"
        Me.txtSOL_ZMX.Size = New System.Drawing.Size(112, 20)
        Me.txtSOL_ZMX.TabIndex = 4
        Me.txtSOL_ZMX.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(16, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 16)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "SOL_ZMX (mm)"
        '
        'txtHYDGRP
        '
        Me.txtHYDGRP.Location = New System.Drawing.Point(256, 40)
        Me.txtHYDGRP.Name = "txtHYDGRP"
        Me.txtHYDGRP.Size = New System.Drawing.Size(112, 20)
        Me.txtHYDGRP.TabIndex = 3
        Me.txtHYDGRP.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 16)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "SNAM"
        '
        'txtSNAM
        '
        Me.txtSNAM.Location = New System.Drawing.Point(16, 40)
        Me.txtSNAM.Name = "txtSNAM"
        Me.txtSNAM.Size = New System.Drawing.Size(112, 20)
        Me.txtSNAM.TabIndex = 1
        Me.txtSNAM.Text = ""
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(136, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 16)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "NLAYERS"
        '
        'txtNLAYERS
        '
        Me.txtNLAYERS.Location = New System.Drawing.Point(136, 40)
        Me.txtNLAYERS.Name = "txtNLAYERS"
        Me.txtNLAYERS.Size = New System.Drawing.Size(112, 20)
        Me.txtNLAYERS.TabIndex = 2
        Me.txtNLAYERS.Text = ""
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(256, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 16)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "HYDGRP"
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(632, 408)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(80, 32)
        Me.cmdExit.TabIndex = 50
        Me.cmdExit.Text = "Exit"
        '
        'cmdCancel
        '
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Location = New System.Drawing.Point(632, 288)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 32)
        Me.cmdCancel.TabIndex = 49
        Me.cmdCancel.Text = "Cancel Edits"
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(632, 328)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 32)
        Me.cmdSave.TabIndex = 48
        Me.cmdSave.Text = "Save Edits"
        '
        'lstSoils
        '
        Me.lstSoils.Location = New System.Drawing.Point(8, 16)
        Me.lstSoils.Name = "lstSoils"
        Me.lstSoils.Size = New System.Drawing.Size(216, 420)
        Me.lstSoils.TabIndex = 51
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(632, 248)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(80, 32)
        Me.cmdAdd.TabIndex = 52
        Me.cmdAdd.Text = "Add New"
        '
        'cmdDelete
        '
        Me.cmdDelete.Enabled = False
        Me.cmdDelete.Location = New System.Drawing.Point(632, 368)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 32)
        Me.cmdDelete.TabIndex = 53
        Me.cmdDelete.Text = "Delete"
        '
        'frmUsrSoilEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(720, 450)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.lstSoils)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.grpLayer)
        Me.Controls.Add(Me.grpComp)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUsrSoilEdit"
        Me.Text = "User Soils Edit"
        Me.grpLayer.ResumeLayout(False)
        Me.grpComp.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
